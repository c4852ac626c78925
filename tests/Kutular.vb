''' <summary>
''' Answers the program's message boxes and dialogs the way a user would, while an action runs:
''' each open message box gets the next answer's button clicked (OK when none is left) and its
''' text noted; an open slip-type dialog gets its first row chosen and Tamam clicked.
''' </summary>
Public Class Kutular
    Public ReadOnly Metinler As New List(Of String)
    Private ReadOnly cevaplar As Queue(Of DialogResult)
    Private WithEvents zaman As New Timer With {.Interval = 30}

    Public Sub New(ParamArray cevaplar() As DialogResult)
        Me.cevaplar = New Queue(Of DialogResult)(cevaplar)
    End Sub

    Public Shared Function Calistir(action As Action, ParamArray cevaplar() As DialogResult) As List(Of String)
        Dim k As New Kutular(cevaplar)
        k.zaman.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            k.zaman.Stop()
        End Try
        Return k.Metinler
    End Function

    Private Sub zaman_Tick(sender As Object, e As EventArgs) Handles zaman.Tick
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim alan = Function(n As String) f.GetType().GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                Metinler.Add(CStr(alan("msgbox_text")))
                Dim istenen = If(cevaplar.Count > 0, cevaplar.Dequeue(), DialogResult.OK)
                CType(alan("buttons"), Button()).First(Function(b) b IsNot Nothing AndAlso b.Text = istenen.ToString()).PerformClick()
            ElseIf TypeOf f Is TfonIrsaliyeForms.FrmIrsFisTipList AndAlso f.Visible Then
                Dim dialog = CType(f, TfonIrsaliyeForms.FrmIrsFisTipList)
                If dialog.Grid.Rows.Count = 0 Then Continue For
                dialog.Grid.Rows(0).Selected = True
                dialog.BtnTamam.PerformClick()
            End If
        Next
    End Sub
End Class
