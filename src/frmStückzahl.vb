Public Class frmStückzahl

    Private Sub frmStückzahl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBox1.Text = ""
        TextBox1.Select()
    End Sub

End Class
