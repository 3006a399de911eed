Imports System.Text.RegularExpressions
Imports System.ComponentModel

''' <summary>
''' Edits a Trainingseinheit through TrainingseinheitBindingSource but never saves it; it raises
''' Datenspeichern so the host persists the data.
''' </summary>
Public Class ucTrainingseinheit
    Public Event Datenspeichern()
    Private WithEvents _daten As Trainingseinheit


    Property TEDaten() As Trainingseinheit
        Get
            Return _daten
        End Get
        Set(ByVal value As Trainingseinheit)
            _daten = value
            TrainingseinheitBindingSource.ResetCurrentItem()
            ' Rebinding makes all bound controls show and edit the new object, which the
            ' start-time handler also writes to through _daten.
            TrainingseinheitBindingSource.DataSource = _daten
        End Set
    End Property
    Private Sub btnTEspeichern_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
        RaiseEvent Datenspeichern()
    End Sub

    Private Sub txtstartzeit_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtstartzeit.Validating
        ' Accepts only two-digit hours 00 to 23; for example "07" becomes 07:00, while "7", "24"
        ' or "07:30" leave Startzeit unchanged without cancelling validation.
        Dim pattern As String = "^(([0-1][0-9])|([2][0-3]))$"
        Dim re As Regex = New Regex(pattern, RegexOptions.IgnorePatternWhitespace)
        Dim match As Match
        match = re.Match(txtstartzeit.Text)
        If match.Success Then
            _daten.Startzeit = CDate(txtstartzeit.Text & ":00")
        End If
    End Sub

    Private Sub ucTrainingseinheit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '# Beim Hinzufügen per Direct Access ist TopLevelControl null
        If TypeOf TopLevelControl Is Form Then
            ' Enter in the host form then triggers the save button.
            CType(TopLevelControl, Form).AcceptButton = btnSpeichern
        End If
    End Sub

    Private Sub SaveData(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtstartzeit.KeyDown, BemerkungTextBox.KeyDown, btnSpeichern.KeyDown
        If ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then
            ' Moving focus to the button validates the text box being left, so a typed start hour
            ' reaches _daten before the event is raised.
            btnSpeichern.Focus()
            RaiseEvent Datenspeichern()
        End If
    End Sub
End Class
