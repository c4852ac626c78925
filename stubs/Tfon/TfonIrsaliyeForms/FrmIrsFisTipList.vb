' Stand-in for TfonIrsaliyeForms.FrmIrsFisTipList: the dialog choosing a delivery-note slip type.
Namespace TfonIrsaliyeForms
    ''' <summary>
    ''' Lists the delivery-note slip types of the master database's FISTIP table. Tamam (or a double
    ''' click) puts the selected row into Result and closes with DialogResult.OK.
    ''' </summary>
    Public Class FrmIrsFisTipList
        Inherits Form

        Public ReadOnly Grid As New DataGridView With {
            .Dock = DockStyle.Fill, .AutoGenerateColumns = False, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False,
            .RowHeadersVisible = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
        Public ReadOnly BtnTamam As New Button With {.Text = "Tamam"}
        Public ReadOnly BtnIptal As New Button With {.Text = "İptal", .DialogResult = DialogResult.Cancel}
        Public ReadOnly Result As New List(Of TfonCommon.Tfon.Data.Eta.Models.MdlFisTip.IrsaliyeGenel)
        Private ReadOnly Msg As New TfonCommon.Tfon.Editors.Messages(TfonCommon.Islemler.ApplicationName)

        Public Sub New()
            Text = "İrsaliye Fiş Tipleri"
            Name = "FrmIrsFisTipList"
            Size = New Size(420, 320)
            StartPosition = FormStartPosition.CenterParent
            Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "FisTipNo", .HeaderText = "Fiş Tipi No", .FillWeight = 30})
            Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "FisTipAdi", .HeaderText = "Fiş Tipi Adı", .FillWeight = 70})
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
            buttons.Controls.Add(BtnIptal)
            buttons.Controls.Add(BtnTamam)
            Controls.Add(Grid)
            Controls.Add(buttons)
            AcceptButton = BtnTamam
            CancelButton = BtnIptal
            AddHandler BtnTamam.Click, AddressOf Tamam
            AddHandler Grid.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then Tamam(s, e)
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            Try
                Dim list As New List(Of TfonCommon.Tfon.Data.Eta.Models.MdlFisTip.IrsaliyeGenel)
                Using con As New SqlConnection(TfonCommon.Islemler.Command.Connection.ConnectionString)
                    Using cmd As New SqlCommand("SELECT FISTIPNO, FISTIPADI FROM " & TfonCommon.Islemler.MasterName & "..FISTIP WHERE FISTIPMODUL=@MODUL ORDER BY FISTIPNO", con)
                        cmd.Parameters.AddWithValue("@MODUL", CInt(TfonCommon.Tfon.Enums.Moduller.MODUL_IRSALIYE))
                        con.Open()
                        Using r As SqlDataReader = cmd.ExecuteReader()
                            While r.Read()
                                list.Add(New TfonCommon.Tfon.Data.Eta.Models.MdlFisTip.IrsaliyeGenel With {.FisTipNo = CInt(r(0)), .FisTipAdi = r(1).ToString()})
                            End While
                        End Using
                    End Using
                End Using
                Grid.DataSource = list
            Catch ex As Exception
                Msg.Hata(ex)
            End Try
        End Sub

        Private Sub Tamam(sender As Object, e As EventArgs)
            Result.Clear()
            For Each row As DataGridViewRow In Grid.SelectedRows
                Result.Add(CType(row.DataBoundItem, TfonCommon.Tfon.Data.Eta.Models.MdlFisTip.IrsaliyeGenel))
            Next
            If Result.Count = 0 Then
                Msg.Mesaj("Lütfen Fiş Tipi Seçiniz ...", True)
                Return
            End If
            DialogResult = DialogResult.OK
        End Sub
    End Class
End Namespace
