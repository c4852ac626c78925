Imports System.Data.SqlClient
Imports System.IO
Imports TfonCommon.Tfon.Editors
Imports TfonCommon.Islemler

''' <summary>
''' Edits a small set of login settings kept in an INI-style text file in the application's startup
''' folder. On load, AyarOku reads the file into the five text boxes and also returns the values as
''' a GirisBilgileri object. On save, the fields are validated and the user confirms, then AyarYaz
''' rewrites the whole file with the password encrypted for the current Windows user. The bekle flag
''' tracks unsaved edits, and FormClosing uses it to ask before the form closes.
''' </summary>
Public Class FrmKullaniciBilgileri

#Region "Değişkenler"
    Dim Baglan As New SqlConnection(Command.Connection.ConnectionString)
    Dim Msg As New Messages(TfonCommon.Islemler.ApplicationName)
    ''' <summary>
    ''' Reading and writing share this one path, so each save replaces the file's entire contents.
    ''' </summary>
    Dim path As String = Application.StartupPath & "\" & "BorusanGiris.ini"
    ''' <summary>
    ''' Set by any edit to the five boxes and cleared after loading and after a successful save;
    ''' while it is True, closing asks for confirmation.
    ''' </summary>
    Dim bekle As Boolean = False
#End Region

    Private Sub FrmKullaniciBilgileri_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            AyarOku()
            GroupControl1.Focus()
            ' AyarOku fills the text boxes, which raises TextChanged and sets bekle, so it is
            ' reset here; otherwise opening and then closing the form would prompt.
            bekle = False
        Catch ex As Exception
            bekle = False
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub btnKapat_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKapat.ItemClick
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnKaydet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnKaydet.ItemClick
        Try
            ' Fields are checked in order after trimming, so whitespace-only text counts as empty;
            ' the first empty field stops the save and gets focus.
            If txtUsername.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Username Alanını Doldurun ...", True)
                txtUsername.Focus()
                Exit Sub
            End If
            If txtPassword.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Password Alanını Doldurun ...", True)
                txtPassword.Focus()
                Exit Sub
            End If
            If txtApplicationId.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Application Id Alanını Doldurun ...", True)
                txtApplicationId.Focus()
                Exit Sub
            End If
            If txtBranchCode.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Branch code Alanını Doldurun ...", True)
                txtBranchCode.Focus()
                Exit Sub
            End If
            If txtOtoAktarim.Text.Trim = "" Then
                Msg.Mesaj("Lütfen Oto. Aktarım Zamanlaması Alanını Doldurun ...", True)
                txtOtoAktarim.Focus()
                Exit Sub
            End If

            ' Only an OK answer continues; any other result leaves both the file and the dirty
            ' flag unchanged.
            If (Msg.Sor(Msg.AskSave, False) = DialogResult.OK) Then

            Else
                Exit Sub
            End If
            AyarYaz()
            ' Reached only after the write succeeds; if AyarYaz throws, the catch shows the error
            ' and the flag stays set, so closing still asks.
            bekle = False

            Msg.Mesaj(Msg.Saved, False)
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    Private Sub AyarYaz()
        Try
            ' The StreamWriter creates or overwrites the file, and all five keys are written each
            ' time under one section header in a fixed order.
            Using writer As New StreamWriter(path)
                writer.WriteLine("[GirisBilgileri]")
                writer.WriteLine("Username=" + txtUsername.Text.Trim)
                ' The trimmed password is UTF-8 encoded, protected with DPAPI in CurrentUser scope
                ' with no extra entropy, then Base64 encoded to fit on one text line.
                writer.WriteLine("Password=" + Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(txtPassword.Text.Trim), Nothing, DataProtectionScope.CurrentUser)))
                writer.WriteLine("ApplicationId=" + txtApplicationId.Text.Trim)
                writer.WriteLine("BranchCode=" + txtBranchCode.Text.Trim)
                writer.WriteLine("OtoAktarimZamanlamasi=" + txtOtoAktarim.Text.Trim)
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Lines are matched by key prefix, and the section header and unknown lines are ignored. If
    ''' the file or a key is missing, the returned object keeps its defaults and the boxes are left
    ''' as they were. If a key appears twice, the later line wins.
    ''' </summary>
    Public Function AyarOku() As GirisBilgileri
        Try
            Dim GirisBilgileri As New GirisBilgileri
            If File.Exists(path) Then
                Using reader As New StreamReader(path)
                    While Not reader.EndOfStream
                        Dim line As String = reader.ReadLine()
                        If line.StartsWith("Username=") Then
                            txtUsername.Text = line.Replace("Username=", "")
                            GirisBilgileri.Username = line.Replace("Username=", "")
                        ElseIf line.StartsWith("Password=") Then
                            GirisBilgileri.Password = SifreCoz(line.Replace("Password=", ""))
                            txtPassword.Text = GirisBilgileri.Password
                        ElseIf line.StartsWith("ApplicationId=") Then
                            ' CInt throws on non-numeric text; the exception propagates to the
                            ' caller and no later lines are read. For example, "ApplicationId=12"
                            ' gives 12, which the box shows as "12".
                            txtApplicationId.Text = CInt(line.Replace("ApplicationId=", ""))
                            GirisBilgileri.ApplicationId = CInt(line.Replace("ApplicationId=", ""))
                        ElseIf line.StartsWith("BranchCode=") Then
                            txtBranchCode.Text = line.Replace("BranchCode=", "")
                            GirisBilgileri.BranchCode = line.Replace("BranchCode=", "")
                        ElseIf line.StartsWith("OtoAktarimZamanlamasi=") Then
                            txtOtoAktarim.Text = CInt(line.Replace("OtoAktarimZamanlamasi=", ""))
                            GirisBilgileri.OtoAktarimZamanlamasi = CInt(line.Replace("OtoAktarimZamanlamasi=", ""))
                        End If
                    End While
                End Using
            End If
            Return GirisBilgileri
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' A password saved here is protected for the current user; one written in plain text is read as it is.
    Private Function SifreCoz(deger As String) As String
        Try
            ' Base64 decoding and unprotecting both happen inside the Try. If either fails, for
            ' example on plain text or data protected by another user, the raw value is returned.
            Return Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(deger), Nothing, DataProtectionScope.CurrentUser))
        Catch ex As Exception
            Return deger
        End Try
    End Function

    ''' <summary>
    ''' One handler serves all five boxes, so any change, including assignments made in AyarOku,
    ''' marks the form as edited.
    ''' </summary>
    Private Sub txtUsername_TextChanged(sender As Object, e As EventArgs) Handles txtApplicationId.TextChanged, txtUsername.TextChanged, txtPassword.TextChanged, txtBranchCode.TextChanged, txtOtoAktarim.TextChanged
        Try
            bekle = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmKullaniciBilgileri_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            If bekle = True Then
                ' With unsaved edits, OK lets the form close without saving, and any other answer
                ' cancels the close.
                If (Msg.Sor(Msg.AskCloseSave, True) = DialogResult.OK) Then
                    e.Cancel = False
                Else
                    e.Cancel = True
                End If
            Else
                e.Cancel = False
            End If
        Catch ex As Exception
            Msg.Hata(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the values AyarOku returns; the defaults "" and 0 are what the caller gets for keys
    ''' absent from the file.
    ''' </summary>
    Public Class GirisBilgileri
        Public Property Username As String = ""
        Public Property Password As String = ""
        Public Property BranchCode As String = ""
        Public Property ApplicationId As Integer = 0
        Public Property OtoAktarimZamanlamasi As Integer = 0
    End Class

End Class
