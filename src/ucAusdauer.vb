''' <summary>
''' Edits one AusdauerÜbung through AusdauerÜbungBindingSource and leaves storing it to the host,
''' which handles Datenspeichern. Setting AusdauerDaten rebinds the source. The save button, Ctrl+S
''' in the fields, and Enter through the form's AcceptButton all raise the same event. The link
''' label copies planned values into actual ones.
''' </summary>
Public Class ucAusdauer

    Public Event Datenspeichern()

    Private WithEvents _daten As AusdauerÜbung

    Public Property AusdauerDaten() As AusdauerÜbung

        Get
            Return _daten
        End Get

        Set(ByVal value As AusdauerÜbung)


            _daten = value
            AusdauerÜbungBindingSource.DataSource = _daten
            ' Makes the bound controls reread their values from the newly assigned object.
            AusdauerÜbungBindingSource.ResetCurrentItem()

        End Set

    End Property

#Region "privateMethoden"


    Private Sub btnAusdauerspeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click

        RaiseEvent Datenspeichern()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' A missing planned value sets both planned and actual to empty strings, so neither stays
        ' Nothing.
        If IsNothing(_daten.Dauer_soll) Then
            _daten.Dauer_ist = ""
            _daten.Dauer_soll = ""
        Else
            _daten.Dauer_ist = _daten.Dauer_soll
        End If

        If IsNothing(_daten.Leistung_soll) Then
            _daten.Leistung_ist = ""
            _daten.Leistung_soll = ""
        Else
            _daten.Leistung_ist = _daten.Leistung_soll
        End If

        btnSpeichern.Select()

    End Sub

    Private Sub ucAusdauer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        If TypeOf Me.TopLevelControl Is Form Then DirectCast(Me.TopLevelControl, Form).AcceptButton = btnSpeichern

    End Sub

    Private Sub SaveData(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BemerkungTextBox.KeyDown, Dauer_istTextBox.KeyDown, Dauer_sollTextBox.KeyDown, Leistung_istTextBox.KeyDown, Leistung_sollTextBox.KeyDown, btnSpeichern.KeyDown

        ' ModifierKeys must equal Keys.Control exactly, so Ctrl+Shift+S does not save.
        If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then

            ' Moving focus off a text box lets it validate, so a binding that updates on
            ' validation writes the pending edit before the host saves.
            btnSpeichern.Focus()
            RaiseEvent Datenspeichern()

        End If

    End Sub

    Private Sub lblEinheit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEinheit.Click

    End Sub

#End Region



End Class
