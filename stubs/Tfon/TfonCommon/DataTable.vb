' Stand-in for TfonCommon.Tfon.DataTable: a DataTable whose rows are reached by index, as in dt(0)("Column").
Namespace TfonCommon.Tfon
    Public Class DataTable
        Inherits System.Data.DataTable

        Default Public ReadOnly Property Item(index As Integer) As DataRow
            Get
                Return Rows(index)
            End Get
        End Property
    End Class
End Namespace
