''' <summary>
''' Edits a name in a modal dialog: the caller sets Übungsname, which fills the text box, then shows
''' the form and reads Übungsname back after OK. Button1 accepts any non-empty text; otherwise it
''' flags the box and keeps the dialog open.
''' </summary>
Public Class frmÜbungumbenennen

    Private _Übungsname As String

    Public Property Übungsname() As String
        Get
            Return _Übungsname
        End Get
        Set(ByVal value As String)
            _Übungsname = value
            txtÜbungsname.Text = _Übungsname
        End Set
    End Property

    Private Sub frmÜbungumbenennen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only length is checked, so text of spaces alone is accepted.
        If txtÜbungsname.Text.Length > 0 Then
            ' The field is updated only here, so text typed without passing this check never
            ' reaches the property.
            _Übungsname = txtÜbungsname.Text
            ErrorProvider1.SetError(txtÜbungsname, "")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            ErrorProvider1.SetError(txtÜbungsname, "Bitte Übungsnamen angeben!")
            txtÜbungsname.Focus()
        End If

    End Sub
End Class
