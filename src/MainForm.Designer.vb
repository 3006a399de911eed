<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TblZyklenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsData = New Peak_Log.dsData()
        Me.dsVorlagen = New Peak_Log.dsVorlagen()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrainingsdatenÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NeueTrainingsdateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrainingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VorbereitungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlinesupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PeakLogHandbuchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DasPeakPrinzipImInternetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.TblZyklenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsVorlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(971, 602)
        Me.Panel1.TabIndex = 2
        '
        'TblZyklenBindingSource
        '
        Me.TblZyklenBindingSource.DataMember = "tbl_Zyklen"
        Me.TblZyklenBindingSource.DataSource = Me.dsData
        '
        'dsData
        '
        Me.dsData.DataSetName = "dsData"
        Me.dsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsVorlagen
        '
        Me.dsVorlagen.DataSetName = "dsVorlagen"
        Me.dsVorlagen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ModusToolStripMenuItem, Me.DruckenToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(971, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrainingsdatenÖffnenToolStripMenuItem, Me.NeueTrainingsdateiToolStripMenuItem, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'TrainingsdatenÖffnenToolStripMenuItem
        '
        Me.TrainingsdatenÖffnenToolStripMenuItem.Enabled = False
        Me.TrainingsdatenÖffnenToolStripMenuItem.Image = My.Resources.Resources.application_go
        Me.TrainingsdatenÖffnenToolStripMenuItem.Name = "TrainingsdatenÖffnenToolStripMenuItem"
        Me.TrainingsdatenÖffnenToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.TrainingsdatenÖffnenToolStripMenuItem.Text = "Trainingsdatei öffnen"
        '
        'NeueTrainingsdateiToolStripMenuItem
        '
        Me.NeueTrainingsdateiToolStripMenuItem.Enabled = False
        Me.NeueTrainingsdateiToolStripMenuItem.Image = My.Resources.Resources.application_add
        Me.NeueTrainingsdateiToolStripMenuItem.Name = "NeueTrainingsdateiToolStripMenuItem"
        Me.NeueTrainingsdateiToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.NeueTrainingsdateiToolStripMenuItem.Text = "Neue Trainingsdatei"
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = My.Resources.Resources.stock_stop
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.BeendenToolStripMenuItem.Text = "&beenden"
        '
        'ModusToolStripMenuItem
        '
        Me.ModusToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrainingToolStripMenuItem, Me.VorbereitungToolStripMenuItem})
        Me.ModusToolStripMenuItem.Name = "ModusToolStripMenuItem"
        Me.ModusToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ModusToolStripMenuItem.Text = "&Modus"
        '
        'TrainingToolStripMenuItem
        '
        Me.TrainingToolStripMenuItem.Name = "TrainingToolStripMenuItem"
        Me.TrainingToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.TrainingToolStripMenuItem.Text = "Training"
        '
        'VorbereitungToolStripMenuItem
        '
        Me.VorbereitungToolStripMenuItem.Name = "VorbereitungToolStripMenuItem"
        Me.VorbereitungToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.VorbereitungToolStripMenuItem.Text = "Konfiguration"
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.DruckenToolStripMenuItem.Text = "D&rucken"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem1, Me.OnlinesupportToolStripMenuItem, Me.PeakLogHandbuchToolStripMenuItem, Me.DasPeakPrinzipImInternetToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "&Info"
        '
        'InfoToolStripMenuItem1
        '
        Me.InfoToolStripMenuItem1.Image = My.Resources.Resources.user
        Me.InfoToolStripMenuItem1.Name = "InfoToolStripMenuItem1"
        Me.InfoToolStripMenuItem1.Size = New System.Drawing.Size(223, 22)
        Me.InfoToolStripMenuItem1.Text = "Info"
        '
        'OnlinesupportToolStripMenuItem
        '
        Me.OnlinesupportToolStripMenuItem.Image = My.Resources.Resources.wrench_orange
        Me.OnlinesupportToolStripMenuItem.Name = "OnlinesupportToolStripMenuItem"
        Me.OnlinesupportToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.OnlinesupportToolStripMenuItem.Text = "Support"
        '
        'PeakLogHandbuchToolStripMenuItem
        '
        Me.PeakLogHandbuchToolStripMenuItem.Image = My.Resources.Resources.page_white_acrobat
        Me.PeakLogHandbuchToolStripMenuItem.Name = "PeakLogHandbuchToolStripMenuItem"
        Me.PeakLogHandbuchToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PeakLogHandbuchToolStripMenuItem.Text = "Peak-Log Handbuch"
        '
        'DasPeakPrinzipImInternetToolStripMenuItem
        '
        Me.DasPeakPrinzipImInternetToolStripMenuItem.Image = My.Resources.Resources.world_link
        Me.DasPeakPrinzipImInternetToolStripMenuItem.Name = "DasPeakPrinzipImInternetToolStripMenuItem"
        Me.DasPeakPrinzipImInternetToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.DasPeakPrinzipImInternetToolStripMenuItem.Text = "Das Peak-Prinzip im Internet"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Trainingsdaten|*.xml"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Trainingsdaten|*.xml"
        Me.SaveFileDialog1.Title = "Neue Trainingsdatei anlegen"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 626)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.Text = "Peak-Log Demo"
        CType(Me.TblZyklenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsVorlagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsVorlagen As Peak_Log.dsVorlagen
    Friend WithEvents dsData As Peak_Log.dsData
    Friend WithEvents TblZyklenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VorbereitungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlinesupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PeakLogHandbuchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DasPeakPrinzipImInternetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainingsdatenÖffnenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeueTrainingsdateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

End Class
