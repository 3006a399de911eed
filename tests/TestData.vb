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

    Friend Function Field(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function
End Module
