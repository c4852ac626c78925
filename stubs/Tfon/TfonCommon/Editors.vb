' Stand-in for TfonCommon.Tfon.Editors: message boxes and the saved grid layout.
Namespace TfonCommon.Tfon.Editors
    Public Class Messages
        Private ReadOnly caption As String
        Public ReadOnly AskSave As String = "Değişiklikler kaydedilsin mi ?"
        Public ReadOnly AskCloseSave As String = "Değişiklikler kaydedilmedi. Yine de kapatılsın mı ?"
        Public ReadOnly Saved As String = "Kaydedildi."

        Public Sub New(caption As String)
            Me.caption = caption
        End Sub

        Public Sub Mesaj(text As String, isError As Boolean)
            MessageBox.Show(text, caption, MessageBoxButtons.OK, If(isError, MessageBoxIcon.Error, MessageBoxIcon.Information))
        End Sub

        Public Sub Hata(ex As Exception)
            MessageBox.Show(ex.Message, caption, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        ''' <summary>OK/Cancel question; warning shows the warning icon instead of the question mark.</summary>
        Public Function Sor(text As String, warning As Boolean) As DialogResult
            Return MessageBox.Show(text, caption, MessageBoxButtons.OKCancel, If(warning, MessageBoxIcon.Warning, MessageBoxIcon.Question))
        End Function
    End Class

    ''' <summary>
    ''' Keeps a grid view's column layout per user and form in a file under layoutPath, one line per
    ''' column: FieldName;VisibleIndex;Width;Visible.
    ''' </summary>
    Public Class SaveRestore
        Private ReadOnly layoutPath As String
        Private ReadOnly userCode As String

        Public Sub New(layoutPath As String, userCode As String)
            Me.layoutPath = layoutPath
            Me.userCode = userCode
        End Sub

        ''' <summary>Restores the saved layout now and saves it when the view's form closes.</summary>
        Public Sub EventObject(view As DevExpress.XtraGrid.Views.Grid.GridView, formName As String)
            Dim file As String = IO.Path.Combine(If(layoutPath, ""), formName & "_" & view.Name & "_" & userCode & ".layout")
            Restore(view, file)
            Dim form As Form = view.GridControl.FindForm()
            If form IsNot Nothing Then AddHandler form.FormClosed, Sub() Save(view, file)
        End Sub

        Private Sub Restore(view As DevExpress.XtraGrid.Views.Grid.GridView, file As String)
            If Not IO.File.Exists(file) Then Return
            Dim rows = IO.File.ReadAllLines(file).Select(Function(l) l.Split(";"c)).Where(Function(p) p.Length = 4).OrderBy(Function(p) CInt(p(1)))
            For Each p In rows
                For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                    If col.FieldName = p(0) Then
                        col.Width = CInt(p(2))
                        col.Visible = CBool(p(3))
                        If col.Visible Then col.VisibleIndex = CInt(p(1))
                    End If
                Next
            Next
        End Sub

        Private Sub Save(view As DevExpress.XtraGrid.Views.Grid.GridView, file As String)
            If layoutPath <> "" Then IO.Directory.CreateDirectory(layoutPath)
            Dim lines As New List(Of String)
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                lines.Add(col.FieldName & ";" & col.VisibleIndex & ";" & col.Width & ";" & col.Visible)
            Next
            IO.File.WriteAllLines(file, lines)
        End Sub
    End Class
End Namespace
