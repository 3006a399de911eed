Public Class ucSonstige

    Public Event Datenspeichern()

    Private WithEvents _daten As SonstigeÜbung

    Public Property SonstigeDaten() As SonstigeÜbung

        Get
            Return _daten
        End Get

        Set(ByVal value As SonstigeÜbung)

            _daten = value
            SonstigeÜbungBindingSource.DataSource = _daten
            SonstigeÜbungBindingSource.ResetCurrentItem()

        End Set

    End Property

#Region "privateMethoden"

    Private Sub btnSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click

        RaiseEvent Datenspeichern()

    End Sub

    Private Sub SaveData(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BemerkungTextBox.KeyDown, Dauer_istTextBox.KeyDown, Dauer_sollTextBox.KeyDown, btnSpeichern.KeyDown

        If Control.ModifierKeys = Keys.Control And e.KeyCode = Keys.S Then

            ' Moving the focus writes the typed text into _daten before the save event.
            btnSpeichern.Focus()
            RaiseEvent Datenspeichern()

        End If

    End Sub

#End Region

End Class
