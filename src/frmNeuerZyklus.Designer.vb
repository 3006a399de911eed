Partial Class frmNeuerZyklus
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNeuerZyklus))
        Me.dtStart = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.numAnzahl = New System.Windows.Forms.NumericUpDown
        Me.btnweiter = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtZykusname = New System.Windows.Forms.TextBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lblStatuspage1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtBemerkung = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.rtbTemp = New System.Windows.Forms.RichTextBox
        Me.txtGewicht = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnZyklusAnlegen = New System.Windows.Forms.Button
        Me.dgrTage = New System.Windows.Forms.DataGridView
        Me.Label7 = New System.Windows.Forms.Label
        Me.numWiederholungen = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.lblInfoPage2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.trvEinheitenZyklus = New System.Windows.Forms.TreeView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lsbÜbungenZyklus = New System.Windows.Forms.ListBox
        Me.TrainingseinheitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVorlagen = New Peak_Log.dsVorlagen
        Me.tbErrorZyklus = New System.Windows.Forms.TextBox
        Me.btnZyklusSpeichern = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Errorlabel_Minus = New System.Windows.Forms.Label
        Me.lblInfoPage3 = New System.Windows.Forms.Label
        Me.btnAbschließen = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lblMaximumWert = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.dgrErnährung = New System.Windows.Forms.DataGridView
        Me.TagesKategorie = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KategoriesollDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ErnährungsKatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErnährungkcalSollDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KohlenhydrategsollDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EiweißgkgSollDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ErnährungsDatenReihenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.lbl_Durchschnitt_EW = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblGesamt_KH = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblGesamt_Eiweiß = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.lblGesamt_Fett = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblGesamt_kcal = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblDurchschnitt_KH = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblDurchschnitt_Eiweiß = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblDurchschnitt_Fett = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblDurchschnitt_Ernährung = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lsvBerechnet = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.lblInfoPage4 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lsbSupplemente = New System.Windows.Forms.ListBox
        Me.SupplementeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.trvSupplementeTag = New System.Windows.Forms.TreeView
        Me.btnFertig = New System.Windows.Forms.Button
        Me.TagesKatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kategorie_soll = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.KohlenhydrategsollDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ErnährungkcalSollDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EiweißgkgSollDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EiweißkcalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Fett_g_soll = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EiweißgDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.KohlenhydratekcalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DsData = New Peak_Log.dsData
        Me.TageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider4 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.DataGridViewComboBoxColumn1 = CType(New System.Windows.Forms.DataGridViewComboBoxColumn, System.Windows.Forms.DataGridViewComboBoxColumn)
        Me.DataGridViewComboBoxColumn2 = CType(New System.Windows.Forms.DataGridViewComboBoxColumn, System.Windows.Forms.DataGridViewComboBoxColumn)
        Me.Ernährung_kcal_Soll = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Eiweiß_g_kg_Soll = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Kohlenhydrate_g_soll = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMenuEinheiten = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CMenuSupplemente = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LöschenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.numAnzahl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgrTage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWiederholungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrainingseinheitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVorlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgrErnährung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErnährungsKatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErnährungsDatenReihenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.SupplementeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.TagesKatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMenuEinheiten.SuspendLayout()
        Me.CMenuSupplemente.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtStart
        '
        Me.dtStart.Location = New System.Drawing.Point(174, 79)
        Me.dtStart.Margin = New System.Windows.Forms.Padding(2)
        Me.dtStart.Name = "dtStart"
        Me.dtStart.Size = New System.Drawing.Size(184, 20)
        Me.dtStart.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(100, 83)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Datum Start:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(96, 110)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Anzahl Tage:"
        '
        'numAnzahl
        '
        Me.numAnzahl.Location = New System.Drawing.Point(174, 108)
        Me.numAnzahl.Margin = New System.Windows.Forms.Padding(2)
        Me.numAnzahl.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numAnzahl.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAnzahl.Name = "numAnzahl"
        Me.numAnzahl.Size = New System.Drawing.Size(39, 20)
        Me.numAnzahl.TabIndex = 4
        Me.numAnzahl.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'btnweiter
        '
        Me.btnweiter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnweiter.Enabled = False
        Me.btnweiter.Location = New System.Drawing.Point(611, 528)
        Me.btnweiter.Margin = New System.Windows.Forms.Padding(2)
        Me.btnweiter.Name = "btnweiter"
        Me.btnweiter.Size = New System.Drawing.Size(109, 29)
        Me.btnweiter.TabIndex = 4
        Me.btnweiter.Text = "weiter"
        Me.btnweiter.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(99, 19)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Zyklusname:"
        '
        'txtZykusname
        '
        Me.txtZykusname.Location = New System.Drawing.Point(174, 16)
        Me.txtZykusname.Margin = New System.Windows.Forms.Padding(2)
        Me.txtZykusname.MaxLength = 40
        Me.txtZykusname.Name = "txtZykusname"
        Me.txtZykusname.Size = New System.Drawing.Size(304, 20)
        Me.txtZykusname.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.AllowDrop = True
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(735, 590)
        Me.TabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.lblStatuspage1)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtBemerkung)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.rtbTemp)
        Me.TabPage1.Controls.Add(Me.txtGewicht)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.btnZyklusAnlegen)
        Me.TabPage1.Controls.Add(Me.dgrTage)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.numWiederholungen)
        Me.TabPage1.Controls.Add(Me.btnweiter)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.dtStart)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtZykusname)
        Me.TabPage1.Controls.Add(Me.numAnzahl)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(727, 564)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "1. Zyklus anlegen"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lblStatuspage1
        '
        Me.lblStatuspage1.AutoSize = True
        Me.lblStatuspage1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblStatuspage1.ForeColor = System.Drawing.Color.Blue
        Me.lblStatuspage1.Location = New System.Drawing.Point(2, 549)
        Me.lblStatuspage1.Name = "lblStatuspage1"
        Me.lblStatuspage1.Size = New System.Drawing.Size(356, 13)
        Me.lblStatuspage1.TabIndex = 17
        Me.lblStatuspage1.Text = "Daten wurden übernommen und können hier nicht mehr geändert werden."
        Me.lblStatuspage1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "des Eiweißbedarfs:"
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Location = New System.Drawing.Point(173, 162)
        Me.txtBemerkung.MaxLength = 201
        Me.txtBemerkung.Multiline = True
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(305, 73)
        Me.txtBemerkung.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(102, 162)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Bemerkung:"
        '
        'rtbTemp
        '
        Me.rtbTemp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtbTemp.Location = New System.Drawing.Point(538, 444)
        Me.rtbTemp.Name = "rtbTemp"
        Me.rtbTemp.Size = New System.Drawing.Size(40, 28)
        Me.rtbTemp.TabIndex = 12
        Me.rtbTemp.Text = ""
        Me.rtbTemp.Visible = False
        '
        'txtGewicht
        '
        Me.txtGewicht.Location = New System.Drawing.Point(174, 50)
        Me.txtGewicht.Name = "txtGewicht"
        Me.txtGewicht.Size = New System.Drawing.Size(59, 20)
        Me.txtGewicht.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Körpergewicht zur Berechnung"
        '
        'btnZyklusAnlegen
        '
        Me.btnZyklusAnlegen.Location = New System.Drawing.Point(387, 241)
        Me.btnZyklusAnlegen.Name = "btnZyklusAnlegen"
        Me.btnZyklusAnlegen.Size = New System.Drawing.Size(91, 23)
        Me.btnZyklusAnlegen.TabIndex = 6
        Me.btnZyklusAnlegen.Text = "anlegen"
        Me.btnZyklusAnlegen.UseVisualStyleBackColor = True
        '
        'dgrTage
        '
        Me.dgrTage.AllowUserToAddRows = False
        Me.dgrTage.AllowUserToDeleteRows = False
        Me.dgrTage.AllowUserToResizeColumns = False
        Me.dgrTage.AllowUserToResizeRows = False
        Me.dgrTage.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgrTage.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrTage.Location = New System.Drawing.Point(16, 241)
        Me.dgrTage.MultiSelect = False
        Me.dgrTage.Name = "dgrTage"
        Me.dgrTage.RowHeadersVisible = False
        Me.dgrTage.Size = New System.Drawing.Size(342, 198)
        Me.dgrTage.TabIndex = 9
        Me.dgrTage.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(89, 138)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Anzahl Zyklen:"
        '
        'numWiederholungen
        '
        Me.numWiederholungen.Location = New System.Drawing.Point(174, 136)
        Me.numWiederholungen.Margin = New System.Windows.Forms.Padding(2)
        Me.numWiederholungen.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numWiederholungen.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numWiederholungen.Name = "numWiederholungen"
        Me.numWiederholungen.Size = New System.Drawing.Size(39, 20)
        Me.numWiederholungen.TabIndex = 5
        Me.numWiederholungen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lblInfoPage2)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.tbErrorZyklus)
        Me.TabPage2.Controls.Add(Me.btnZyklusSpeichern)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(727, 564)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "2. Einheiten einfügen"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lblInfoPage2
        '
        Me.lblInfoPage2.AutoSize = True
        Me.lblInfoPage2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInfoPage2.ForeColor = System.Drawing.Color.Blue
        Me.lblInfoPage2.Location = New System.Drawing.Point(2, 549)
        Me.lblInfoPage2.Name = "lblInfoPage2"
        Me.lblInfoPage2.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoPage2.TabIndex = 17
        Me.lblInfoPage2.Text = "  "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.trvEinheitenZyklus)
        Me.GroupBox3.Location = New System.Drawing.Point(42, 17)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(229, 300)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Trainingstage"
        '
        'trvEinheitenZyklus
        '
        Me.trvEinheitenZyklus.AllowDrop = True
        Me.trvEinheitenZyklus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvEinheitenZyklus.FullRowSelect = True
        Me.trvEinheitenZyklus.Location = New System.Drawing.Point(3, 16)
        Me.trvEinheitenZyklus.Margin = New System.Windows.Forms.Padding(2)
        Me.trvEinheitenZyklus.Name = "trvEinheitenZyklus"
        Me.trvEinheitenZyklus.Size = New System.Drawing.Size(223, 281)
        Me.trvEinheitenZyklus.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lsbÜbungenZyklus)
        Me.GroupBox1.Location = New System.Drawing.Point(327, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 300)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Trainingseinheiten"
        '
        'lsbÜbungenZyklus
        '
        Me.lsbÜbungenZyklus.DataSource = Me.TrainingseinheitenBindingSource
        Me.lsbÜbungenZyklus.DisplayMember = "Name"
        Me.lsbÜbungenZyklus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsbÜbungenZyklus.FormattingEnabled = True
        Me.lsbÜbungenZyklus.Location = New System.Drawing.Point(3, 16)
        Me.lsbÜbungenZyklus.Margin = New System.Windows.Forms.Padding(2)
        Me.lsbÜbungenZyklus.Name = "lsbÜbungenZyklus"
        Me.lsbÜbungenZyklus.Size = New System.Drawing.Size(223, 277)
        Me.lsbÜbungenZyklus.TabIndex = 1
        Me.lsbÜbungenZyklus.ValueMember = "Einheits_ID"
        '
        'TrainingseinheitenBindingSource
        '
        Me.TrainingseinheitenBindingSource.DataMember = "Trainingseinheiten"
        Me.TrainingseinheitenBindingSource.DataSource = Me.DsVorlagen
        '
        'DsVorlagen
        '
        Me.DsVorlagen.DataSetName = "dsVorlagen"
        Me.DsVorlagen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbErrorZyklus
        '
        Me.tbErrorZyklus.BackColor = System.Drawing.SystemColors.Control
        Me.tbErrorZyklus.Location = New System.Drawing.Point(45, 323)
        Me.tbErrorZyklus.Multiline = True
        Me.tbErrorZyklus.Name = "tbErrorZyklus"
        Me.tbErrorZyklus.ReadOnly = True
        Me.tbErrorZyklus.Size = New System.Drawing.Size(511, 43)
        Me.tbErrorZyklus.TabIndex = 13
        Me.tbErrorZyklus.Text = "Trainingseinheiten können per Drag and Drop eingefügt werden oder mit der rechten " & _
            "Mouse-Taste gelöscht werden. Neue Trainingseinheiten können im Konfigurationsmod" & _
            "us (Menü ""Modus"") angelegt werden."
        '
        'btnZyklusSpeichern
        '
        Me.btnZyklusSpeichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZyklusSpeichern.Location = New System.Drawing.Point(611, 528)
        Me.btnZyklusSpeichern.Margin = New System.Windows.Forms.Padding(2)
        Me.btnZyklusSpeichern.Name = "btnZyklusSpeichern"
        Me.btnZyklusSpeichern.Size = New System.Drawing.Size(109, 29)
        Me.btnZyklusSpeichern.TabIndex = 8
        Me.btnZyklusSpeichern.Text = "weiter"
        Me.btnZyklusSpeichern.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.Errorlabel_Minus)
        Me.TabPage3.Controls.Add(Me.lblInfoPage3)
        Me.TabPage3.Controls.Add(Me.btnAbschließen)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(727, 564)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "3. Ernährung definieren"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Errorlabel_Minus
        '
        Me.Errorlabel_Minus.AutoSize = True
        Me.Errorlabel_Minus.ForeColor = System.Drawing.Color.Red
        Me.Errorlabel_Minus.Location = New System.Drawing.Point(14, 524)
        Me.Errorlabel_Minus.Name = "Errorlabel_Minus"
        Me.Errorlabel_Minus.Size = New System.Drawing.Size(37, 13)
        Me.Errorlabel_Minus.TabIndex = 17
        Me.Errorlabel_Minus.Text = "11111"
        '
        'lblInfoPage3
        '
        Me.lblInfoPage3.AutoSize = True
        Me.lblInfoPage3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInfoPage3.ForeColor = System.Drawing.Color.Blue
        Me.lblInfoPage3.Location = New System.Drawing.Point(3, 548)
        Me.lblInfoPage3.Name = "lblInfoPage3"
        Me.lblInfoPage3.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoPage3.TabIndex = 16
        Me.lblInfoPage3.Text = "  "
        '
        'btnAbschließen
        '
        Me.btnAbschließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAbschließen.Location = New System.Drawing.Point(610, 527)
        Me.btnAbschließen.Name = "btnAbschließen"
        Me.btnAbschließen.Size = New System.Drawing.Size(109, 29)
        Me.btnAbschließen.TabIndex = 5
        Me.btnAbschließen.Text = "weiter"
        Me.btnAbschließen.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.lblMaximumWert)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.dgrErnährung)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(694, 248)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sollwerte"
        '
        'lblMaximumWert
        '
        Me.lblMaximumWert.AutoSize = True
        Me.lblMaximumWert.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaximumWert.ForeColor = System.Drawing.Color.Red
        Me.lblMaximumWert.Location = New System.Drawing.Point(266, 223)
        Me.lblMaximumWert.Name = "lblMaximumWert"
        Me.lblMaximumWert.Size = New System.Drawing.Size(0, 13)
        Me.lblMaximumWert.TabIndex = 18
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 223)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(186, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Schritt 3: Kohlenhydrate in g festlegen"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 210)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(253, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Schritt 2: Eiweiß in g pro kg Körpergewicht festlegen"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 197)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(204, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Schritt 1: Gesamt-Tageskalorien festlegen"
        '
        'dgrErnährung
        '
        Me.dgrErnährung.AllowUserToAddRows = False
        Me.dgrErnährung.AllowUserToDeleteRows = False
        Me.dgrErnährung.AllowUserToResizeColumns = False
        Me.dgrErnährung.AllowUserToResizeRows = False
        Me.dgrErnährung.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgrErnährung.AutoGenerateColumns = False
        Me.dgrErnährung.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgrErnährung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrErnährung.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TagesKategorie, Me.KategoriesollDataGridViewTextBoxColumn, Me.ErnährungkcalSollDataGridViewTextBoxColumn1, Me.KohlenhydrategsollDataGridViewTextBoxColumn1, Me.EiweißgkgSollDataGridViewTextBoxColumn1})
        Me.dgrErnährung.DataSource = Me.ErnährungsDatenReihenBindingSource
        Me.dgrErnährung.Location = New System.Drawing.Point(6, 19)
        Me.dgrErnährung.Name = "dgrErnährung"
        Me.dgrErnährung.RowHeadersWidth = 10
        Me.dgrErnährung.Size = New System.Drawing.Size(674, 175)
        Me.dgrErnährung.TabIndex = 0
        '
        'TagesKategorie
        '
        Me.TagesKategorie.DataPropertyName = "TagesKategorie"
        Me.TagesKategorie.HeaderText = "Trainingstag"
        Me.TagesKategorie.Name = "TagesKategorie"
        '
        'KategoriesollDataGridViewTextBoxColumn
        '
        Me.KategoriesollDataGridViewTextBoxColumn.DataPropertyName = "Kategorie_soll"
        Me.KategoriesollDataGridViewTextBoxColumn.DataSource = Me.ErnährungsKatBindingSource
        Me.KategoriesollDataGridViewTextBoxColumn.DisplayMember = "Kategorie"
        Me.KategoriesollDataGridViewTextBoxColumn.HeaderText = "Ernährungskategorie"
        Me.KategoriesollDataGridViewTextBoxColumn.Name = "KategoriesollDataGridViewTextBoxColumn"
        Me.KategoriesollDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.KategoriesollDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.KategoriesollDataGridViewTextBoxColumn.ValueMember = "Kategorie"
        '
        'ErnährungsKatBindingSource
        '
        Me.ErnährungsKatBindingSource.DataMember = "ErnährungsKat"
        Me.ErnährungsKatBindingSource.DataSource = Me.DsVorlagen
        '
        'ErnährungkcalSollDataGridViewTextBoxColumn1
        '
        Me.ErnährungkcalSollDataGridViewTextBoxColumn1.DataPropertyName = "Ernährung_kcal_Soll"
        Me.ErnährungkcalSollDataGridViewTextBoxColumn1.HeaderText = "Energiezufuhr in kcal"
        Me.ErnährungkcalSollDataGridViewTextBoxColumn1.Name = "ErnährungkcalSollDataGridViewTextBoxColumn1"
        '
        'KohlenhydrategsollDataGridViewTextBoxColumn1
        '
        Me.KohlenhydrategsollDataGridViewTextBoxColumn1.DataPropertyName = "Kohlenhydrate_g_soll"
        Me.KohlenhydrategsollDataGridViewTextBoxColumn1.HeaderText = "Kohlenhydrate in g"
        Me.KohlenhydrategsollDataGridViewTextBoxColumn1.Name = "KohlenhydrategsollDataGridViewTextBoxColumn1"
        '
        'EiweißgkgSollDataGridViewTextBoxColumn1
        '
        Me.EiweißgkgSollDataGridViewTextBoxColumn1.DataPropertyName = "Eiweiß_g_kg_Soll"
        Me.EiweißgkgSollDataGridViewTextBoxColumn1.HeaderText = "Eiweiß in g pro kg Körpergewicht"
        Me.EiweißgkgSollDataGridViewTextBoxColumn1.MinimumWidth = 130
        Me.EiweißgkgSollDataGridViewTextBoxColumn1.Name = "EiweißgkgSollDataGridViewTextBoxColumn1"
        '
        'ErnährungsDatenReihenBindingSource
        '
        Me.ErnährungsDatenReihenBindingSource.DataSource = GetType(Peak_Log.ErnährungDaten)
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.lbl_Durchschnitt_EW)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.lblGesamt_KH)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.lblGesamt_Eiweiß)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.lblGesamt_Fett)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.lblGesamt_kcal)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.lblDurchschnitt_KH)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.lblDurchschnitt_Eiweiß)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.lblDurchschnitt_Fett)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.lblDurchschnitt_Ernährung)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lsvBerechnet)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 270)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(694, 251)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Berechnete Werte:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(107, 218)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Eiweiß in g:"
        '
        'lbl_Durchschnitt_EW
        '
        Me.lbl_Durchschnitt_EW.AutoSize = True
        Me.lbl_Durchschnitt_EW.Location = New System.Drawing.Point(253, 218)
        Me.lbl_Durchschnitt_EW.Name = "lbl_Durchschnitt_EW"
        Me.lbl_Durchschnitt_EW.Size = New System.Drawing.Size(13, 13)
        Me.lbl_Durchschnitt_EW.TabIndex = 25
        Me.lbl_Durchschnitt_EW.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(418, 218)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 13)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "Kohlenhydrate in g:"
        '
        'lblGesamt_KH
        '
        Me.lblGesamt_KH.AutoSize = True
        Me.lblGesamt_KH.Location = New System.Drawing.Point(564, 218)
        Me.lblGesamt_KH.Name = "lblGesamt_KH"
        Me.lblGesamt_KH.Size = New System.Drawing.Size(13, 13)
        Me.lblGesamt_KH.TabIndex = 23
        Me.lblGesamt_KH.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(418, 205)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(61, 13)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "Eiweiß in g:"
        '
        'lblGesamt_Eiweiß
        '
        Me.lblGesamt_Eiweiß.AutoSize = True
        Me.lblGesamt_Eiweiß.Location = New System.Drawing.Point(564, 205)
        Me.lblGesamt_Eiweiß.Name = "lblGesamt_Eiweiß"
        Me.lblGesamt_Eiweiß.Size = New System.Drawing.Size(13, 13)
        Me.lblGesamt_Eiweiß.TabIndex = 21
        Me.lblGesamt_Eiweiß.Text = "0"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(418, 192)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 13)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "Fett in g:"
        '
        'lblGesamt_Fett
        '
        Me.lblGesamt_Fett.AutoSize = True
        Me.lblGesamt_Fett.Location = New System.Drawing.Point(564, 192)
        Me.lblGesamt_Fett.Name = "lblGesamt_Fett"
        Me.lblGesamt_Fett.Size = New System.Drawing.Size(13, 13)
        Me.lblGesamt_Fett.TabIndex = 19
        Me.lblGesamt_Fett.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(418, 179)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(109, 13)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Energiezufuhr in kcal:"
        '
        'lblGesamt_kcal
        '
        Me.lblGesamt_kcal.AutoSize = True
        Me.lblGesamt_kcal.Location = New System.Drawing.Point(564, 179)
        Me.lblGesamt_kcal.Name = "lblGesamt_kcal"
        Me.lblGesamt_kcal.Size = New System.Drawing.Size(13, 13)
        Me.lblGesamt_kcal.TabIndex = 17
        Me.lblGesamt_kcal.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(316, 179)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(106, 13)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Gesamtwerte Zyklus:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(107, 231)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 13)
        Me.Label14.TabIndex = 15
        Me.Label14.Text = "Kohlenhydrate in g:"
        '
        'lblDurchschnitt_KH
        '
        Me.lblDurchschnitt_KH.AutoSize = True
        Me.lblDurchschnitt_KH.Location = New System.Drawing.Point(253, 231)
        Me.lblDurchschnitt_KH.Name = "lblDurchschnitt_KH"
        Me.lblDurchschnitt_KH.Size = New System.Drawing.Size(13, 13)
        Me.lblDurchschnitt_KH.TabIndex = 14
        Me.lblDurchschnitt_KH.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(107, 205)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(149, 13)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Eiweiß in g/kg Körpergewicht:"
        '
        'lblDurchschnitt_Eiweiß
        '
        Me.lblDurchschnitt_Eiweiß.AutoSize = True
        Me.lblDurchschnitt_Eiweiß.Location = New System.Drawing.Point(253, 205)
        Me.lblDurchschnitt_Eiweiß.Name = "lblDurchschnitt_Eiweiß"
        Me.lblDurchschnitt_Eiweiß.Size = New System.Drawing.Size(13, 13)
        Me.lblDurchschnitt_Eiweiß.TabIndex = 12
        Me.lblDurchschnitt_Eiweiß.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(107, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Fett in g:"
        '
        'lblDurchschnitt_Fett
        '
        Me.lblDurchschnitt_Fett.AutoSize = True
        Me.lblDurchschnitt_Fett.Location = New System.Drawing.Point(253, 192)
        Me.lblDurchschnitt_Fett.Name = "lblDurchschnitt_Fett"
        Me.lblDurchschnitt_Fett.Size = New System.Drawing.Size(13, 13)
        Me.lblDurchschnitt_Fett.TabIndex = 10
        Me.lblDurchschnitt_Fett.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(107, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Energiezufuhr in kcal:"
        '
        'lblDurchschnitt_Ernährung
        '
        Me.lblDurchschnitt_Ernährung.AutoSize = True
        Me.lblDurchschnitt_Ernährung.Location = New System.Drawing.Point(253, 179)
        Me.lblDurchschnitt_Ernährung.Name = "lblDurchschnitt_Ernährung"
        Me.lblDurchschnitt_Ernährung.Size = New System.Drawing.Size(13, 13)
        Me.lblDurchschnitt_Ernährung.TabIndex = 8
        Me.lblDurchschnitt_Ernährung.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(9, 179)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Durchschnittswerte:"
        '
        'lsvBerechnet
        '
        Me.lsvBerechnet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lsvBerechnet.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lsvBerechnet.FullRowSelect = True
        Me.lsvBerechnet.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvBerechnet.Location = New System.Drawing.Point(6, 19)
        Me.lsvBerechnet.MultiSelect = False
        Me.lsvBerechnet.Name = "lsvBerechnet"
        Me.lsvBerechnet.Size = New System.Drawing.Size(674, 156)
        Me.lsvBerechnet.TabIndex = 6
        Me.lsvBerechnet.UseCompatibleStateImageBehavior = False
        Me.lsvBerechnet.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Fett in g"
        Me.ColumnHeader1.Width = 138
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Fett in kcal"
        Me.ColumnHeader2.Width = 138
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Eiweiß in g"
        Me.ColumnHeader3.Width = 126
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Eiweiß in kcal"
        Me.ColumnHeader4.Width = 151
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Kohlenhydrate in kcal"
        Me.ColumnHeader5.Width = 124
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TextBox1)
        Me.TabPage4.Controls.Add(Me.lblInfoPage4)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.btnFertig)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(727, 564)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "4. Supplemente definieren"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(47, 323)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(447, 43)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.Text = "Supplemente können per Drag and Drop eingefügt werden oder mit der rechten Mouse-" & _
            "Taste gelöscht werden. Neue Supplemente können im Konfigurationsmodus (Menü ""Mod" & _
            "us"") angelegt werden."
        '
        'lblInfoPage4
        '
        Me.lblInfoPage4.AutoSize = True
        Me.lblInfoPage4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblInfoPage4.ForeColor = System.Drawing.Color.Blue
        Me.lblInfoPage4.Location = New System.Drawing.Point(3, 548)
        Me.lblInfoPage4.Name = "lblInfoPage4"
        Me.lblInfoPage4.Size = New System.Drawing.Size(13, 13)
        Me.lblInfoPage4.TabIndex = 8
        Me.lblInfoPage4.Text = "  "
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lsbSupplemente)
        Me.GroupBox6.Location = New System.Drawing.Point(328, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(229, 300)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Supplemente"
        '
        'lsbSupplemente
        '
        Me.lsbSupplemente.AllowDrop = True
        Me.lsbSupplemente.DataSource = Me.SupplementeBindingSource
        Me.lsbSupplemente.DisplayMember = "Produktname"
        Me.lsbSupplemente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsbSupplemente.FormattingEnabled = True
        Me.lsbSupplemente.Location = New System.Drawing.Point(3, 16)
        Me.lsbSupplemente.Name = "lsbSupplemente"
        Me.lsbSupplemente.Size = New System.Drawing.Size(223, 277)
        Me.lsbSupplemente.TabIndex = 1
        Me.lsbSupplemente.ValueMember = "Einheit"
        '
        'SupplementeBindingSource
        '
        Me.SupplementeBindingSource.DataMember = "Supplemente"
        Me.SupplementeBindingSource.DataSource = Me.DsVorlagen
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.trvSupplementeTag)
        Me.GroupBox5.Location = New System.Drawing.Point(44, 20)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(229, 300)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Trainingstage"
        '
        'trvSupplementeTag
        '
        Me.trvSupplementeTag.AllowDrop = True
        Me.trvSupplementeTag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.trvSupplementeTag.Location = New System.Drawing.Point(3, 16)
        Me.trvSupplementeTag.Name = "trvSupplementeTag"
        Me.trvSupplementeTag.Size = New System.Drawing.Size(223, 281)
        Me.trvSupplementeTag.TabIndex = 0
        '
        'btnFertig
        '
        Me.btnFertig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFertig.Location = New System.Drawing.Point(586, 527)
        Me.btnFertig.Name = "btnFertig"
        Me.btnFertig.Size = New System.Drawing.Size(133, 29)
        Me.btnFertig.TabIndex = 2
        Me.btnFertig.Text = "speichern und schließen"
        Me.btnFertig.UseVisualStyleBackColor = True
        '
        'TagesKatBindingSource
        '
        Me.TagesKatBindingSource.DataMember = "TagesKat"
        Me.TagesKatBindingSource.DataSource = Me.DsVorlagen
        '
        'Kategorie_soll
        '
        Me.Kategorie_soll.DataPropertyName = "Kategorie_soll"
        Me.Kategorie_soll.DataSource = Me.ErnährungsKatBindingSource
        Me.Kategorie_soll.DisplayMember = "Kategorie"
        Me.Kategorie_soll.FillWeight = 58.19452!
        Me.Kategorie_soll.HeaderText = "Kategorie"
        Me.Kategorie_soll.Name = "Kategorie_soll"
        Me.Kategorie_soll.ValueMember = "Kategorie"
        '
        'KohlenhydrategsollDataGridViewTextBoxColumn
        '
        Me.KohlenhydrategsollDataGridViewTextBoxColumn.Name = "KohlenhydrategsollDataGridViewTextBoxColumn"
        '
        'ErnährungkcalSollDataGridViewTextBoxColumn
        '
        Me.ErnährungkcalSollDataGridViewTextBoxColumn.Name = "ErnährungkcalSollDataGridViewTextBoxColumn"
        '
        'EiweißgkgSollDataGridViewTextBoxColumn
        '
        Me.EiweißgkgSollDataGridViewTextBoxColumn.Name = "EiweißgkgSollDataGridViewTextBoxColumn"
        '
        'EiweißkcalDataGridViewTextBoxColumn
        '
        Me.EiweißkcalDataGridViewTextBoxColumn.Name = "EiweißkcalDataGridViewTextBoxColumn"
        '
        'Fett_g_soll
        '
        Me.Fett_g_soll.DataPropertyName = "Fett_g_soll"
        Me.Fett_g_soll.HeaderText = "Fett in g"
        Me.Fett_g_soll.Name = "Fett_g_soll"
        Me.Fett_g_soll.ReadOnly = True
        '
        'EiweißgDataGridViewTextBoxColumn
        '
        Me.EiweißgDataGridViewTextBoxColumn.Name = "EiweißgDataGridViewTextBoxColumn"
        '
        'KohlenhydratekcalDataGridViewTextBoxColumn
        '
        Me.KohlenhydratekcalDataGridViewTextBoxColumn.Name = "KohlenhydratekcalDataGridViewTextBoxColumn"
        '
        'DsData
        '
        Me.DsData.DataSetName = "dsData"
        Me.DsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TageBindingSource
        '
        Me.TageBindingSource.DataMember = "tbl_Tage"
        Me.TageBindingSource.DataSource = Me.DsData
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'ErrorProvider3
        '
        Me.ErrorProvider3.ContainerControl = Me
        '
        'ErrorProvider4
        '
        Me.ErrorProvider4.ContainerControl = Me
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.DataPropertyName = "Kategorie_soll"
        Me.DataGridViewComboBoxColumn1.HeaderText = "Kategorie_soll"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.DataPropertyName = "Kategorie_soll"
        Me.DataGridViewComboBoxColumn2.HeaderText = "Kategorie_soll"
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        '
        'Ernährung_kcal_Soll
        '
        Me.Ernährung_kcal_Soll.DataPropertyName = "Ernährung_kcal_Soll"
        Me.Ernährung_kcal_Soll.HeaderText = "Ernährung_kcal_Soll"
        Me.Ernährung_kcal_Soll.Name = "Ernährung_kcal_Soll"
        '
        'Eiweiß_g_kg_Soll
        '
        Me.Eiweiß_g_kg_Soll.DataPropertyName = "Eiweiß_g_kg_Soll"
        Me.Eiweiß_g_kg_Soll.HeaderText = "Eiweiß_g_kg_Soll"
        Me.Eiweiß_g_kg_Soll.Name = "Eiweiß_g_kg_Soll"
        '
        'Kohlenhydrate_g_soll
        '
        Me.Kohlenhydrate_g_soll.DataPropertyName = "Kohlenhydrate_g_soll"
        Me.Kohlenhydrate_g_soll.HeaderText = "Kohlenhydrate_g_soll"
        Me.Kohlenhydrate_g_soll.Name = "Kohlenhydrate_g_soll"
        '
        'CMenuEinheiten
        '
        Me.CMenuEinheiten.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LöschenToolStripMenuItem})
        Me.CMenuEinheiten.Name = "ContextMenuStrip1"
        Me.CMenuEinheiten.Size = New System.Drawing.Size(116, 26)
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Image = My.Resources.Resources.del_kl
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.LöschenToolStripMenuItem.Text = "löschen"
        Me.LöschenToolStripMenuItem.ToolTipText = "Trainingseinheit löschen"
        '
        'CMenuSupplemente
        '
        Me.CMenuSupplemente.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LöschenToolStripMenuItem1})
        Me.CMenuSupplemente.Name = "CMenuSupplemente"
        Me.CMenuSupplemente.Size = New System.Drawing.Size(116, 26)
        '
        'LöschenToolStripMenuItem1
        '
        Me.LöschenToolStripMenuItem1.Image = My.Resources.Resources.del_kl
        Me.LöschenToolStripMenuItem1.Name = "LöschenToolStripMenuItem1"
        Me.LöschenToolStripMenuItem1.Size = New System.Drawing.Size(115, 22)
        Me.LöschenToolStripMenuItem1.Text = "löschen"
        '
        'frmNeuerZyklus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(735, 590)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNeuerZyklus"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Neuer Trainingszyklus"
        CType(Me.numAnzahl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.dgrTage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWiederholungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.TrainingseinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVorlagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.dgrErnährung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErnährungsKatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErnährungsDatenReihenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.SupplementeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.TagesKatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMenuEinheiten.ResumeLayout(False)
        Me.CMenuSupplemente.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
