''' <summary>
''' Login dialog: OK hashes the typed password and compares it with the stored setting. It closes
''' with DialogResult.OK on a match or shows an error label otherwise, and Cancel closes with
''' DialogResult.Cancel for the caller to check.
''' </summary>
Public Class frmAnmeldung
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If Not CBool(checkpw(PasswordTextBox.Text)) Then
            lblerror.Visible = True
            lblerror.Text = "Bitte geben Sie das korrekte Kennwort ein"
        Else
            Dim FrmMeinForm As New MainForm
            lblerror.Text = ""
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Function checkpw(ByVal strg As String)
        Dim check As Boolean = False
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
        ' The password is hashed with MD5 over its bytes in the system default encoding.
        Dim bcheck As Byte() = md5.ComputeHash(System.Text.Encoding.Default.GetBytes(strg))
        ' The hash bytes become a string through the same default encoding, so
        ' My.Settings.Kennwort must hold the hash converted that way, not as hex.
        If My.Settings.Kennwort = System.Text.Encoding.Default.GetString(bcheck) Then check = True
        Return check
    End Function 'checkpw
    Private Sub frmAnmeldung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblerror.Visible = False
    End Sub
End Class
