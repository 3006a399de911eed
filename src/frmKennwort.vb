Public Class frmKennwort

    Private Sub frmKennwort_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtKennwort.Text = ""
    End Sub

    ''' <summary>
    ''' Stores the MD5 hash of the entry in the form frmAnmeldung.checkpw compares it.
    ''' An empty entry stores an empty password, so no prompt appears at the start.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider()
        My.Settings.Kennwort = If(txtKennwort.Text = "", "", System.Text.Encoding.Default.GetString(md5.ComputeHash(System.Text.Encoding.Default.GetBytes(txtKennwort.Text))))
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
