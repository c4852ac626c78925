' Stand-in for TfonCommon.Tfon.Data.Eta.Manage: writes ERP rows through the SqlCommand it is given,
' so inside that command's transaction. Cards go to the session's company database (Islemler.SirketName).
Namespace TfonCommon.Tfon.Data.Eta.Manage
    Public Class ManageIslemler
        Protected ReadOnly Cmd As SqlCommand
        Protected ReadOnly MasterName As String
        Protected ReadOnly KulKod As String

        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String)
            Me.Cmd = cmd
            Me.MasterName = masterName
            Me.KulKod = kulKod
        End Sub

        ''' <summary>Inserts one row: each non-list property of the model goes to the column of the same name.</summary>
        Protected Sub InsertRow(table As String, model As Object)
            Dim props = model.GetType().GetProperties().Where(Function(p) Not p.PropertyType.IsGenericType).ToList()
            Cmd.Parameters.Clear()
            For Each p In props
                Cmd.Parameters.AddWithValue("@" & p.Name, If(p.GetValue(model, Nothing), ""))
            Next
            Cmd.CommandText = "INSERT INTO " & table & " (" & String.Join(", ", props.Select(Function(p) p.Name)) & ") VALUES (" &
                              String.Join(", ", props.Select(Function(p) "@" & p.Name)) & ")"
            Cmd.ExecuteNonQuery()
            Cmd.Parameters.Clear()
        End Sub

        ''' <summary>Runs a one-value query; args are parameter name, value, name, value, ...</summary>
        Protected Function Scalar(sql As String, ParamArray args() As Object) As Object
            Cmd.Parameters.Clear()
            For i As Integer = 0 To args.Length - 2 Step 2
                Cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            Cmd.CommandText = sql
            Dim value As Object = Cmd.ExecuteScalar()
            Cmd.Parameters.Clear()
            Return value
        End Function
    End Class

    Public Class ManageCari
        Inherits ManageIslemler

        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String)
            MyBase.New(cmd, masterName, kulKod)
        End Sub

        ''' <summary>Writes each customer card with its address and identity rows.</summary>
        Public Sub InsertCari(list As List(Of Models.ModelCariGrup.CARKART))
            For Each cari In list
                InsertRow(Islemler.SirketName & "..CARKART", cari)
                For Each adres In cari.LISTADRESLER
                    InsertRow(Islemler.SirketName & "..ADRESLER", adres)
                Next
                For Each kimlik In cari.LISTKIMLIKLER
                    InsertRow(Islemler.SirketName & "..KIMLIKLER", kimlik)
                Next
            Next
        End Sub
    End Class

    Public Class ManageStok
        Inherits ManageIslemler

        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String)
            MyBase.New(cmd, masterName, kulKod)
        End Sub

        Public Sub CreateStok(list As List(Of Models.ModelStokGrup.STKKART))
            For Each stok In list
                InsertRow(Islemler.SirketName & "..STKKART", stok)
            Next
        End Sub
    End Class

    Public Class ManageHizmet
        Inherits ManageIslemler

        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String)
            MyBase.New(cmd, masterName, kulKod)
        End Sub

        Public Sub InsertHizmet(list As List(Of Models.ModelHizmetGrup.HIZMET))
            For Each hizmet In list
                InsertRow(Islemler.SirketName & "..HIZMET", hizmet)
            Next
        End Sub
    End Class

    Public Class ManageIrsaliye
        Inherits ManageIslemler

        Public Class Result
            Public Property RefNo As Integer
            Public Property FisNo As Integer
        End Class

        Public Sub New(cmd As SqlCommand, masterName As String, kulKod As String, kulSevNo As Integer)
            ' kulSevNo is not needed: each note carries its own IRSFISSEVNO.
            MyBase.New(cmd, masterName, kulKod)
        End Sub

        ''' <summary>
        ''' Writes each delivery note into the company database sirket: the next RefNo and the next
        ''' note number of its slip type, the header, the lines (numbered from 1), the VAT totals (from
        ''' the lines when none are given) and the description rows, all under the new RefNo.
        ''' </summary>
        Public Function CreateIrsaliye(sirket As String, list As List(Of Models.ModelIrsaliyeGrup.IRSFIS)) As List(Of Result)
            Dim results As New List(Of Result)
            For Each fis In list
                fis.IRSFISREFNO = CInt(Scalar("SELECT COALESCE(MAX(IRSFISREFNO), 0) + 1 FROM " & sirket & "..IRSFIS"))
                fis.IRSFISFISNO = CInt(Scalar("SELECT COALESCE(MAX(IRSFISFISNO), 0) + 1 FROM " & sirket & "..IRSFIS WHERE IRSFISTIPI=@TIP", "@TIP", fis.IRSFISTIPI))
                InsertRow(sirket & "..IRSFIS", fis)

                For i As Integer = 0 To fis.IRSHAREKET.Count - 1
                    fis.IRSHAREKET(i).IRSHARREFNO = fis.IRSFISREFNO
                    fis.IRSHAREKET(i).IRSHARSIRANO = i + 1
                    InsertRow(sirket & "..IRSHAR", fis.IRSHAREKET(i))
                Next

                Dim toplamlar As List(Of Models.ModelIrsaliyeGrup.IRSFISTOPLAM) = fis.IRSTOPLAM
                If toplamlar.Count = 0 Then
                    toplamlar = fis.IRSHAREKET.GroupBy(Function(h) h.IRSHARKDVYUZ).Select(Function(g) New Models.ModelIrsaliyeGrup.IRSFISTOPLAM With {
                        .IRSTOPKDVYUZ = g.Key,
                        .IRSTOPMATRAH = g.Sum(Function(h) h.IRSHARKDVMATRAH),
                        .IRSTOPKDVTUTAR = g.Sum(Function(h) h.IRSHARKDVTUTAR)}).ToList()
                End If
                For Each toplam In toplamlar
                    toplam.IRSTOPREFNO = fis.IRSFISREFNO
                    InsertRow(sirket & "..IRSFISTOPLAM", toplam)
                Next

                For Each aciklama In fis.IRSACIKLAMALAR
                    aciklama.ACIKREFNO = fis.IRSFISREFNO
                    InsertRow(sirket & "..ACIKLAMALAR", aciklama)
                Next

                results.Add(New Result With {.RefNo = fis.IRSFISREFNO, .FisNo = fis.IRSFISFISNO})
            Next
            Return results
        End Function
    End Class

    ''' <summary>Reads one slip type's row from the master database's FISTIP table.</summary>
    Public Class ManageFisTip
        Inherits ManageIslemler

        Private ReadOnly fisTipNo As Integer
        Private ReadOnly modul As Enums.Moduller

        Public Sub New(cmd As SqlCommand, fisTipNo As Integer, modul As Enums.Moduller, masterName As String)
            MyBase.New(cmd, masterName, "")
            Me.fisTipNo = fisTipNo
            Me.modul = modul
        End Sub

        ''' <summary>Opens the command's connection for the read when it is closed, and closes it again.</summary>
        Public Function ParamFisTip() As Models.MdlFisTip.FisTip
            Dim acik As Boolean = Cmd.Connection.State = ConnectionState.Open
            If Not acik Then Cmd.Connection.Open()
            Try
                Cmd.Parameters.Clear()
                Cmd.Parameters.AddWithValue("@MODUL", CInt(modul))
                Cmd.Parameters.AddWithValue("@TIP", fisTipNo)
                Cmd.CommandText = "SELECT FISTIPNO, FISTIPADI, FISTIPIRSTUR FROM " & MasterName & "..FISTIP WHERE FISTIPMODUL=@MODUL AND FISTIPNO=@TIP"
                Using r As SqlDataReader = Cmd.ExecuteReader()
                    If Not r.Read() Then Throw New Exception("Fiş tipi bulunamadı : " & fisTipNo)
                    Return New Models.MdlFisTip.FisTip With {
                        .IrsaliyeGenel = New Models.MdlFisTip.IrsaliyeGenel With {.FisTipNo = CInt(r(0)), .FisTipAdi = r(1).ToString()},
                        .Irsaliye = New Models.MdlFisTip.Irsaliye With {.IrsTuru = CInt(r(2))}}
                End Using
            Finally
                Cmd.Parameters.Clear()
                If Not acik Then Cmd.Connection.Close()
            End Try
        End Function
    End Class
End Namespace
