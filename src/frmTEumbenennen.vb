''' <summary>
''' Dialog that binds a caller-supplied Trainingseinheit to its controls through
''' TrainingseinheitBindingSource and returns OK when Button1 is clicked.
''' </summary>
Public Class frmTEumbenennen
    Private _TE As Trainingseinheit

    ''' <summary>
    ''' Set this before showing the form, because Load reads it once.
    ''' </summary>
    Public Property TE() As Trainingseinheit
        Get
            Return _TE
        End Get
        Set(ByVal value As Trainingseinheit)
            _TE = value
        End Set
    End Property

    Private Sub frmTEumbenennen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TrainingseinheitBindingSource.DataSource = _TE
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' On a form shown with ShowDialog, setting DialogResult closes it and makes ShowDialog
        ' return OK.
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
