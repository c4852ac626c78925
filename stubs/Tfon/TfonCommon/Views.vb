' Stand-in for TfonCommon.Tfon.Views.Grid: the standard settings of a list grid.
Namespace TfonCommon.Tfon.Views
    Public Class Grid
        Private ReadOnly view As DevExpress.XtraGrid.Views.Grid.GridView

        Public Sub New(view As DevExpress.XtraGrid.Views.Grid.GridView)
            Me.view = view
        End Sub

        ''' <summary>Widens every column narrower than minWidth; saltOkunur makes every column read-only.</summary>
        Public Sub ListeAyar(minWidth As Integer, saltOkunur As Boolean)
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                If col.Width < minWidth Then col.Width = minWidth
                If saltOkunur Then col.OptionsColumn.AllowEdit = False
            Next
        End Sub
    End Class
End Namespace
