Imports System.IO
Imports System.Reflection

''' <summary>
''' Shared set-up: the data folder the program reads (HOME/Peak-Log under Mono), the default
''' templates in it and a training file, and access to a form's private fields.
''' </summary>
Friend Module TestData

    Friend ReadOnly Property Settings As Global.Peak_Log.My.MySettings
        Get
            Return Global.Peak_Log.My.MySettings.Default
        End Get
    End Property

    Friend Function DataFolder() As String
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Peak-Log")
        Directory.CreateDirectory(folder)
        For Each name As String In {"Vorlagen.xml", "Tagebuch.rtf"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Daten", name), Path.Combine(folder, name), True)
        Next
        Return folder
    End Function

    ''' <summary>Writes a training file with one cycle and points the settings at it.</summary>
    Friend Function TrainingFile(ByVal lastMode As String) As String
        Dim file As String = Path.Combine(DataFolder(), "Test_" & Guid.NewGuid().ToString("N") & ".xml")
        Dim ds As New dsData
        ds.tbl_Zyklen.Addtbl_ZyklenRow("Aufbau", 80D, "")
        ds.WriteXml(file)
        Settings.Datendatei = file
        Settings.lastMode = lastMode
        Settings.Kennwort = ""
        Settings.rememberSettings = False
        Return file
    End Function

    ''' <summary>Brings the button's tab pages to the front, as a user would, then clicks it.</summary>
    Friend Sub Klick(ByVal btn As Windows.Forms.Button)
        Dim c As Windows.Forms.Control = btn
        While c IsNot Nothing
            If TypeOf c Is Windows.Forms.TabPage Then DirectCast(c.Parent, Windows.Forms.TabControl).SelectedTab = DirectCast(c, Windows.Forms.TabPage)
            c = c.Parent
        End While
        btn.PerformClick()
    End Sub

    ''' <summary>Types a value and leaves the field, so its binding writes the value.</summary>
    Friend Sub Eingabe(ByVal ctrl As Windows.Forms.Control, ByVal text As String)
        ctrl.Text = text
        ctrl.DataBindings(0).WriteValue()
    End Sub

    ''' <summary>Joins the training page as MainForm does, templates first, then the data, on a shown form.</summary>
    Friend Function Trainingsseite(ByVal host As Windows.Forms.Form, ByVal daten As dsData, ByVal vorlagen As dsVorlagen) As ucTraining
        Dim page As New ucTraining
        page.Parent = host
        page.Dock = Windows.Forms.DockStyle.Fill
        page.DatasetVorlagen = vorlagen
        page.Dataset = daten
        host.Show()
        Return page
    End Function

    Friend Sub Aufruf(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object)
        target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub

    Friend Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    Friend Sub SetzeFeld(ByVal target As Object, ByVal name As String, ByVal value As Object)
        target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(target, value)
    End Sub
End Module

''' <summary>A training file with one cycle of three days; the first day holds a unit with one
''' exercise of each kind in the order Ausdauer, Kraft, Sonstige.</summary>
Friend Class TrainingsDaten
    Friend ReadOnly Daten As New dsData
    Friend ReadOnly Datei As String
    Friend ReadOnly Zyklus As dsData.tbl_ZyklenRow
    Friend ReadOnly Tage As New List(Of dsData.tbl_TageRow)
    Friend ReadOnly Einheit As dsData.tbl_TrainingseinheitRow

    Friend Sub New()
        Datei = TrainingFile("Trainingsmodus")
        Zyklus = Daten.tbl_Zyklen.Addtbl_ZyklenRow("Aufbau", 80D, "")
        For i As Integer = 0 To 2
            ' only the columns the cycle wizard fills in
            Dim tag As dsData.tbl_TageRow = Daten.tbl_Tage.Newtbl_TageRow()
            tag.Datum = New Date(2026, 3, 2).AddDays(i)
            tag.Uhrzeit_d_Messung = New Date(2026, 3, 2, 8, 0, 0)
            tag.Zyklus_ID = Zyklus.Zyklus_ID
            tag.Schlafqualität = 1
            tag.Allgemeine_Verfassung = 1
            tag.Kategorie = "Training"
            tag.Tagessollzustand = "normal"
            Daten.tbl_Tage.Addtbl_TageRow(tag)
            Dim ernährung As dsData.tbl_ErnährungRow = Daten.tbl_Ernährung.Newtbl_ErnährungRow()
            ernährung.Gewicht = 80D
            ernährung.Tag_ID = tag.Tag_ID
            Daten.tbl_Ernährung.Addtbl_ErnährungRow(ernährung)
            Tage.Add(tag)
        Next
        Einheit = Daten.tbl_Trainingseinheit.Addtbl_TrainingseinheitRow(Tage(0), "Beine", "", New Date(2026, 3, 2, 9, 0, 0), 1, "")
        Daten.Kraft.AddKraftRow("Kraft", "", Einheit.Trainingseinheit_ID, "Kniebeuge", "kg", 2, "", "", "10", "", "", "3", "", "")
        Daten.Ausdauer.AddAusdauerRow("Ausdauer", Einheit.Trainingseinheit_ID, "", "Laufen", "km", 1, "20", "", "", "")
        Daten.Sonstige.AddSonstigeRow("", Einheit.Trainingseinheit_ID, "Dehnen", "", "Sonstige", 3, "10", "")
        Daten.AcceptChanges()
        Daten.WriteXml(Datei)
    End Sub

    ''' <summary>The training file as the program wrote it.</summary>
    Friend Function Gelesen() As dsData
        Dim ds As New dsData
        ds.ReadXml(Datei)
        Return ds
    End Function
End Class
