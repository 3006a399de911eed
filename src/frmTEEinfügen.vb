''' <summary>
''' Inserts a training-unit template into a day through Helper.TE_einfügen, with its three
''' options: this day only, every day of the cycle with the same category, or the same from this
''' day on.
''' </summary>
Public Class frmTEEinfügen
    Private clshelper As Helper
    Private _datenVorlagen As dsVorlagen
    Private _daten As dsData
    Private _Tag_Id As Integer

    Public WriteOnly Property DatenVorlagen() As dsVorlagen
        Set(ByVal value As dsVorlagen)
            _datenVorlagen = value
        End Set
    End Property
    Public WriteOnly Property Daten() As dsData
        Set(ByVal value As dsData)
            _daten = value
        End Set
    End Property
    Public WriteOnly Property Tag_ID() As Integer
        Set(ByVal value As Integer)
            _Tag_Id = value
        End Set
    End Property

    Private Sub frmTEEinfügen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioButton1.Checked = True
        clshelper = New Helper(_daten, _datenVorlagen)
        lsbTrainingseinheiten.DataSource = _datenVorlagen.Trainingseinheiten
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If lsbTrainingseinheiten.SelectedValue Is Nothing Then Exit Sub
        Dim value As Integer = 0
        If RadioButton2.Checked Then value = 1
        If RadioButton3.Checked Then value = 2
        clshelper.TE_einfügen(CInt(lsbTrainingseinheiten.SelectedValue), _Tag_Id, value)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
