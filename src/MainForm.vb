''' <summary>
''' Main window that loads training data and templates from XML files in the user's
''' Documents\Peak-Log folder and shows one of two editing controls in Panel1, chosen by the saved
''' mode setting. Startup runs Load, then checkPW when a password is stored, then LoadData, which
''' calls loadXML and CheckXMLFile before ShowTraining or ShowVorbereitung builds the control. Mode
''' switches, opening or creating a file, exit and closing all call SaveData. The fields daten,
''' datenVorlagen, loaderror and reloadDataset are shared by these methods: loaderror, set by
''' loadXML, decides whether SaveData writes, and reloadDataset changes what LoadData does in
''' configuration mode.
''' </summary>
Public Class MainForm
    'Vars for Handling of the dataset
    Private daten As dsData
    ''' <summary>
    ''' Templates, always read from and written to Vorlagen.xml in the Peak-Log folder, whichever
    ''' training file is chosen.
    ''' </summary>
    Private datenVorlagen As dsVorlagen
    'Active training
    Private act_Zyklus_ID As Integer
    Private act_Tag_ID As Integer
    Private act_RTF_ID As Integer
    'Instance von control to edit traingsdata
    Private ctrlTraining As ucTraining
    'Instance von control to configure traingsdata
    Private ctrlVorbereitung As ucVorbereitung
    'Ladefehler wie z.B. falsche XML-Datei
    Private loaderror As Boolean = False
    'Reload if databasefile has changed?
    Private reloadDataset As Boolean

    'Beim Schliessen
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only the position is stored here; the size is stored in ResizeEnd.
        If My.Settings.rememberSettings Then My.Settings.screenpos = Me.Location
        My.Settings.Save()
        SaveData()
        ' The data is saved: a failed validation of a bound field must not keep the window open.
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' Returns True only when both files were read; when CheckXMLFile rejects the data file the
    ''' result keeps its default False. The templates are read first, so a missing Vorlagen.xml
    ''' raises FileNotFoundException before the data file is checked.
    ''' </summary>
    Private Function loadXML() As Boolean
        'Laden der Trainingsdaten
        daten = New dsData
        ' The old instances stay bound to the current controls until ShowTraining,
        ' ShowVorbereitung or the reload branch of LoadData passes the new ones on.
        datenVorlagen = New dsVorlagen
        loaderror = False
        Try
            'Laden der Vorlagen
            datenVorlagen.ReadXml(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Peak-Log\Vorlagen.xml")
            If CheckXMLFile(My.Settings.Datendatei) Then
                ' Reads the setting after the check, because CheckXMLFile may have pointed it to a
                ' newly created file.
                daten.ReadXml(My.Settings.Datendatei)
                loadXML = True
            Else
                loaderror = True
            End If
        Catch ex As Exception
            If TypeOf ex Is System.IO.FileNotFoundException Then
                MessageBox.Show(ex.Message, "Datenfehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox.Show("Datendatei für Vorlagen konnte nicht geladen werden!", "Datenfehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

            loadXML = False
            loaderror = True
        End Try

    End Function

    ''' <summary>
    ''' Reads the file into an untyped DataSet and compares its DataSetName with "dsData" before the
    ''' typed dataset reads it. Example: a file saved from dsVorlagen has DataSetName "dsVorlagen",
    ''' so a warning is shown and False is returned. A missing file also yields True once a new file
    ''' is created.
    ''' </summary>
    Private Function CheckXMLFile(ByVal Dateiname As String) As Boolean
        Dim testDS As DataSet
        CheckXMLFile = False
        'check for right name
        Try
            testDS = New DataSet
            testDS.ReadXml(Dateiname)
            If testDS.DataSetName <> "dsData" Then
                MessageBox.Show("Datei hat das falsche Format. Bitte wählen Sie eine korrekte Datei aus!", "Falsche Trainingsdatei", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                CheckXMLFile = True
            End If
        Catch ex As Exception
            If TypeOf ex Is System.IO.FileNotFoundException Then
                MessageBox.Show(ex.Message + vbCr + "Es wird eine neue Datei angelegt!", "Datenfehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' A missing file is replaced by Trainingsdaten_neu.xml, filled with the current
                ' daten (empty when called from loadXML, which has just created it). The settings
                ' are saved so the next start uses the new path.
                My.Settings.Datendatei = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Peak-Log\Trainingsdaten_neu.xml"
                daten.WriteXml(My.Settings.Datendatei)
                My.Settings.Save()
                CheckXMLFile = True
            Else
                MessageBox.Show("Datei konnte nicht geladen werden. Bitte wählen Sie eine korrekte Datei aus!", "Falsche Trainingsdatei", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If

        End Try
    End Function
    ''' <summary>
    ''' Only an OK result from the login dialog counts as success; any other result fails.
    ''' </summary>
    Private Function checkPW() As Boolean
        If frmAnmeldung.ShowDialog = Windows.Forms.DialogResult.OK Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty path setting falls back to Trainingsdaten.xml in the Peak-Log folder.
        If My.Settings.Datendatei.Length = 0 Then
            My.Settings.Datendatei = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Peak-Log\Trainingsdaten.xml"
        End If
        If My.Application.CommandLineArgs.Count > 0 Then
            ' A first argument of /delpwd, compared in lower case, clears the stored password, so
            ' the login check below is skipped.
            If My.Application.CommandLineArgs(0).ToLower = "/delpwd" Then
                My.Settings.Kennwort = ""
            End If
        End If
        ' The login dialog appears only for a stored password of six or more characters. On
        ' failure the form closes, and Exit Sub keeps any data from loading.
        If My.Settings.Kennwort.Length >= 6 Then
            If checkPW() = False Then
                Me.Close()
                Exit Sub
            End If
        End If

        LoadData()

    End Sub

    Private Sub LoadData()
        ' Nothing is shown when loading fails. Any lastMode other than "Trainingsmodus", including
        ' an empty or unknown value, opens configuration mode.
        If loadXML() Then
            ' This title is overwritten right away by ShowTraining or ShowVorbereitung, except in
            ' the reload branch.
            Me.Text = "Peak-Log  -  " + My.Settings.lastMode
            Select Case My.Settings.lastMode
                Case "Trainingsmodus"
                    ' The training control is always rebuilt, because it needs both new datasets.
                    ShowTraining()
                    Me.TrainingToolStripMenuItem.Checked = True
                    Me.VorbereitungToolStripMenuItem.Checked = False
                    reloadDataset = False
                Case Else
                    If Not reloadDataset Then
                        ShowVorbereitung()
                        Me.TrainingToolStripMenuItem.Checked = False
                        Me.VorbereitungToolStripMenuItem.Checked = True
                    Else
                        ' Expects ucVorbereitung to exist already, as it does when a file is
                        ' opened while configuration mode is active.
                        ctrlVorbereitung.Dataset = datenVorlagen
                        reloadDataset = False
                    End If
            End Select
            If My.Settings.rememberSettings Then
                Me.Location = My.Settings.screenpos
                Me.Size = My.Settings.screensize
            End If
        End If
    End Sub
    ''' <summary>
    ''' Settings are saved first, so they persist even when loaderror blocks the data files.
    ''' AcceptChanges marks all rows unchanged before both datasets are written.
    ''' </summary>
    Private Sub SaveData()
        My.Settings.Save()
        If loaderror Then
            Exit Sub
        Else
            If Not IsNothing(datenVorlagen) Or Not IsNothing(daten) Then
                datenVorlagen.AcceptChanges()
                daten.AcceptChanges()
                datenVorlagen.WriteXml(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Peak-Log\Vorlagen.xml")
                daten.WriteXml(My.Settings.Datendatei)
            End If

        End If

    End Sub

    Private Sub TrainingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrainingToolStripMenuItem.Click
        ' Clicking the mode that is already active does nothing. Otherwise the data is saved
        ' before the old control is disposed.
        If My.Settings.lastMode <> "Trainingsmodus" Then
            My.Settings.lastMode = "Trainingsmodus"
            Me.TrainingToolStripMenuItem.Checked = True
            Me.VorbereitungToolStripMenuItem.Checked = False
            SaveData()
            ShowTraining()
        End If
    End Sub
    Private Sub VorbereitungToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VorbereitungToolStripMenuItem.Click
        If My.Settings.lastMode <> "Konfiguration" Then
            My.Settings.lastMode = "Konfiguration"
            Me.TrainingToolStripMenuItem.Checked = False
            Me.VorbereitungToolStripMenuItem.Checked = True
            SaveData()
            ShowVorbereitung()
        End If

    End Sub
    ''' <summary>
    ''' Builds a fresh training control docked in Panel1 with both datasets, then disposes the
    ''' configuration control, so only one control is in the panel at a time.
    ''' </summary>
    Private Sub ShowTraining()

        If Not IsNothing(ctrlTraining) Then ctrlTraining.Dispose()
        ctrlTraining = New ucTraining
        ctrlTraining.Parent = Me.Panel1
        ctrlTraining.Dock = DockStyle.Fill
        ctrlTraining.DatasetVorlagen = datenVorlagen
        ctrlTraining.Dataset = daten

        ' Also set here when called from LoadData; it is persisted on the next settings save.
        My.Settings.lastMode = "Trainingsmodus"
        Me.Text = "Peak-Log  -  " + My.Settings.Vorname + " " + My.Settings.Nachname + " - " + My.Settings.lastMode
        If Not IsNothing(ctrlVorbereitung) Then
            ctrlVorbereitung.Dispose()
            ctrlVorbereitung = Nothing
        End If
        ctrlTraining.Show()


    End Sub

    ''' <summary>
    ''' Same pattern as ShowTraining, but the configuration control receives only the templates.
    ''' </summary>
    Private Sub ShowVorbereitung()
        If Not IsNothing(ctrlVorbereitung) Then ctrlVorbereitung.Dispose()
        ctrlVorbereitung = New ucVorbereitung
        ctrlVorbereitung.Parent = Me.Panel1
        ctrlVorbereitung.Dock = DockStyle.Fill
        ctrlVorbereitung.Dataset = datenVorlagen

        My.Settings.lastMode = "Konfiguration"
        Me.Text = "Peak-Log  -  " + My.Settings.Vorname + " " + My.Settings.Nachname + " - " + My.Settings.lastMode
        If Not IsNothing(ctrlTraining) Then
            ctrlTraining.Dispose()
            ctrlTraining = Nothing
        End If
        ctrlVorbereitung.Show()

    End Sub

    Private Sub BeendenToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Close raises FormClosing, which calls SaveData again, so both files are written twice on
        ' exit.
        SaveData()
        Me.Close()
    End Sub

    Private Sub MainForm_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
        If My.Settings.rememberSettings Then
            ' Recorded only when a resize drag ends, and only when remembering is enabled.
            My.Settings.screensize = Me.Size
        End If
    End Sub

    Private Sub InfoToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem1.Click
        AboutBox1.ShowDialog()
    End Sub

    Private Sub DasPeakPrinzipImInternetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DasPeakPrinzipImInternetToolStripMenuItem.Click
        Try
            Dim p As New Process
            p.StartInfo.FileName = "http:\\www.trainingsmethode.example"
            p.Start()
        Catch ex As Exception
            MessageBox.Show("Die Internetseite konnte nicht geöffnet werden." + vbCrLf + " Kontrollieren Sie ob ein Browser installiert ist!", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        ' The print form gets the current training dataset before it opens.
        frmAusdruck.Daten = daten
        frmAusdruck.ShowDialog()
    End Sub

    Private Sub SuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The search form works on the same in-memory dataset as the main window.
        frmSuche.Übungsdaten = daten
        frmSuche.ShowDialog()
    End Sub


    Private Sub OnlinesupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlinesupportToolStripMenuItem.Click
        Support.ShowDialog()
    End Sub

    Private Sub PeakLogHandbuchToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PeakLogHandbuchToolStripMenuItem.Click
        ' The manual must sit at Documents\Peak-Log\Handbuch.pdf and is opened through
        ' Process.Start. A missing file and a failed start give different messages.
        If My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Peak-Log\Handbuch.pdf") Then
            Try
                Dim p As New Process
                p.StartInfo.FileName = (Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Peak-Log\Handbuch.pdf")
                p.Start()
            Catch ex As Exception
                MessageBox.Show("Handbuch konnte nicht geöffnet werden." + vbCrLf + " Kontrollieren Sie ob der Acrobat Reader installiert ist!", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
        Else
            MessageBox.Show("Handbuch konnte nicht gefunden werden.")
        End If
    End Sub

    Private Sub TrainingsdatenÖffnenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrainingsdatenÖffnenToolStripMenuItem.Click
        OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Peak-Log\"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen file is checked before anything changes. The current data is then saved
            ' to the old path, the path is switched, and reloadDataset makes LoadData read the new
            ' file.
            If CheckXMLFile(OpenFileDialog1.FileName) Then
                SaveData()
                My.Settings.Datendatei = OpenFileDialog1.FileName
                reloadDataset = True
                LoadData()
            End If

        End If

    End Sub

    Private Sub NeueTrainingsdateiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NeueTrainingsdateiToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\Peak-Log\"
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Saves to the old path first. After the switch, daten.Clear empties the rows, the
            ' second SaveData writes an empty file at the new path, and LoadData reads it back
            ' together with the templates.
            SaveData()
            My.Settings.Datendatei = SaveFileDialog1.FileName
            daten.Clear()
            SaveData()
            LoadData()
        End If
    End Sub

End Class
