' A user control that edits one KraftÜbung through a binding source and asks its host to save by
' raising Datenspeichern. That event fires from the save button, from Ctrl+S in the listed fields,
' and from Enter, because Load makes the button the form's accept button. The link label copies
' each planned (soll) value into its actual (ist) field. KraftDaten must be set before Load runs,
' since Load reads the exercise's Art.
Imports System.Windows.Forms

Public Class ucKraft
    Public Event Datenspeichern()
    Private WithEvents _daten As KraftÜbung
    Public Property KraftDaten() As KraftÜbung
        Get
            Return _daten
        End Get
        Set(ByVal value As KraftÜbung)
            _daten = value
            KraftÜbungBindingSource.DataSource = _daten
            ' Resetting the current item makes the bound text boxes reread their values from the
            ' newly assigned object.
            KraftÜbungBindingSource.ResetCurrentItem()
        End Set
    End Property

    Private Sub btnKraftübungspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
        RaiseEvent Datenspeichern()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Each pair follows one rule: a Nothing planned value turns both fields into empty
        ' strings, otherwise the actual value takes the planned one, so Satz_soll "3" gives
        ' Satz_ist "3".
        If IsNothing(_daten.Pause_soll) Then
            _daten.Pause_ist = ""
            _daten.Pause_soll = ""
        Else
            _daten.Pause_ist = _daten.Pause_soll
        End If
        If IsNothing(_daten.Satz_soll) Then
            _daten.Satz_ist = ""
            _daten.Satz_soll = ""
        Else
            _daten.Satz_ist = _daten.Satz_soll
        End If
        If IsNothing(_daten.Wh_soll) Then
            _daten.Wh_ist = ""
            _daten.Wh_soll = ""
        Else
            _daten.Wh_ist = _daten.Wh_soll
        End If
        If IsNothing(_daten.Leistung_soll) Then
            _daten.Leistung_ist = ""
            _daten.Leistung_soll = ""
        Else
            _daten.Leistung_ist = _daten.Leistung_soll
        End If

        btnSpeichern.Select()
    End Sub

    Private Sub ucKraft_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the exact text "Kraftausdauer" selects the endurance colour; every other Art,
        ' including Nothing, gets the plain strength colour.
        If _daten.Art = "Kraftausdauer" Then
            pnlKraftinfo.BackColor = My.Settings.ColorKraftAusdauer
        Else
            pnlKraftinfo.BackColor = My.Settings.ColorKraft
        End If

        'Enter drücken löst den Button aus
        If TypeOf TopLevelControl Is Form Then
            Dim parentForm As Form = DirectCast(TopLevelControl, Form)
            parentForm.AcceptButton = btnSpeichern

        End If
    End Sub

    Private Sub SaveData(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BemerkungTextBox.KeyDown, btnSpeichern.KeyDown, Satz_istTextBox.KeyDown, Satz_sollTextBox.KeyDown, Pause_sollTextBox.KeyDown, Pause_istTextBox.KeyDown, Wh_sollTextBox.KeyDown, Wh_istTextBox.KeyDown, Leistung_sollTextBox.KeyDown, Leistung_istTextBox.KeyDown
        ' Focus leaves the edited text box before the event is raised, giving its binding a chance
        ' to write the typed value first.
        If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then
            btnSpeichern.Focus()
            RaiseEvent Datenspeichern()
        End If
    End Sub

End Class
