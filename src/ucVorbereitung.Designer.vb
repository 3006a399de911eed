Partial Class ucVorbereitung
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ÜbungsnameLabel As System.Windows.Forms.Label
        Dim RememberSettingsLabel As System.Windows.Forms.Label
        Dim VornameLabel1 As System.Windows.Forms.Label
        Dim NachnameLabel1 As System.Windows.Forms.Label
        Dim StrasseLabel1 As System.Windows.Forms.Label
        Dim PLZLabel1 As System.Windows.Forms.Label
        Dim OrtLabel1 As System.Windows.Forms.Label
        Dim KennwortLabel As System.Windows.Forms.Label
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucVorbereitung))
        Me.txtEinheiten = New System.Windows.Forms.TextBox
        Me.btnEinheitLöschen = New System.Windows.Forms.Button
        Me.btnNeueEinheit = New System.Windows.Forms.Button
        Me.lsbEinheiten = New System.Windows.Forms.ListBox
        Me.EinheitenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVorlagen = New Peak_Log.dsVorlagen
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkAutomatischspeichern = New System.Windows.Forms.CheckBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.chkShowColors = New System.Windows.Forms.CheckBox
        Me.txtTrainingsdatei = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.chkBerechnung = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.btndelUnterschrift = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.chkSplashscreen = New System.Windows.Forms.CheckBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.picUnterschrift = New System.Windows.Forms.PictureBox
        Me.btnUnterschrift = New System.Windows.Forms.Button
        Me.chkLastmode = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnKennwort = New System.Windows.Forms.Button
        Me.txtVorname = New System.Windows.Forms.TextBox
        Me.txtKennwort = New System.Windows.Forms.TextBox
        Me.txtOrt = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtNachname = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtPLZ = New System.Windows.Forms.TextBox
        Me.txtStrasse = New System.Windows.Forms.TextBox
        Me.btnBenutzereinstellungenSpeichern = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtTageszustand = New System.Windows.Forms.TextBox
        Me.btnTageszustandlöschen = New System.Windows.Forms.Button
        Me.btnNeuerTageszustand = New System.Windows.Forms.Button
        Me.lsbTageszustand = New System.Windows.Forms.ListBox
        Me.TageszustandBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.numIntensität = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtErnährungskat = New System.Windows.Forms.TextBox
        Me.btnlöscheErnährungskat = New System.Windows.Forms.Button
        Me.btnErnährungskathizufügen = New System.Windows.Forms.Button
        Me.lsbErnährungskat = New System.Windows.Forms.ListBox
        Me.ErnährungsKatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtTageskat = New System.Windows.Forms.TextBox
        Me.btnTageskatlöschen = New System.Windows.Forms.Button
        Me.btnNeueTageskat = New System.Windows.Forms.Button
        Me.lsbTageskat = New System.Windows.Forms.ListBox
        Me.TagesKatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.Label25 = New System.Windows.Forms.Label
        Me.cboFilter = New System.Windows.Forms.ComboBox
        Me.lsvÜbungen = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.btnLoescheÜbung = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dgrÜbungen = New System.Windows.Forms.DataGridView
        Me.cboEinheiten = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboArt = New System.Windows.Forms.ComboBox
        Me.ÜbungsArtBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtName = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.trvTE = New System.Windows.Forms.TreeView
        Me.btnNeueTE = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnLöscheTE = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.cboFilter1 = New System.Windows.Forms.ComboBox
        Me.lsvÜbungen1 = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.tbErrorZyklus = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ProduktnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EinheitDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SupplementeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnSupplementLöschen = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtSupplementEinheit = New System.Windows.Forms.TextBox
        Me.txtSupplementname = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnSupplementHinzufügen = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.ÜbungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TEKatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ÜbungsKatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KategorieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ofdUnterschrift = New System.Windows.Forms.OpenFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CMenuTE = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TEUmbenennen = New System.Windows.Forms.ToolStripMenuItem
        Me.LöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CMenuÜbung = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TIÜbungumbenennen = New System.Windows.Forms.ToolStripMenuItem
        Me.TIÜbunglöschen = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        ÜbungsnameLabel = New System.Windows.Forms.Label
        RememberSettingsLabel = New System.Windows.Forms.Label
        VornameLabel1 = New System.Windows.Forms.Label
        NachnameLabel1 = New System.Windows.Forms.Label
        StrasseLabel1 = New System.Windows.Forms.Label
        PLZLabel1 = New System.Windows.Forms.Label
        OrtLabel1 = New System.Windows.Forms.Label
        KennwortLabel = New System.Windows.Forms.Label
        CType(Me.EinheitenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVorlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.picUnterschrift, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.TageszustandBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numIntensität, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErnährungsKatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TagesKatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgrÜbungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ÜbungsArtBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SupplementeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.ÜbungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEKatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ÜbungsKatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KategorieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMenuTE.SuspendLayout()
        Me.CMenuÜbung.SuspendLayout()
        Me.SuspendLayout()
        '
        'ÜbungsnameLabel
        '
        ÜbungsnameLabel.AutoSize = True
        ÜbungsnameLabel.Location = New System.Drawing.Point(13, 22)
        ÜbungsnameLabel.Name = "ÜbungsnameLabel"
        ÜbungsnameLabel.Size = New System.Drawing.Size(73, 13)
        ÜbungsnameLabel.TabIndex = 1
        ÜbungsnameLabel.Text = "Übungsname:"
        '
        'RememberSettingsLabel
        '
        RememberSettingsLabel.Location = New System.Drawing.Point(0, 0)
        RememberSettingsLabel.Name = "RememberSettingsLabel"
        RememberSettingsLabel.Size = New System.Drawing.Size(100, 23)
        RememberSettingsLabel.TabIndex = 0
        '
        'VornameLabel1
        '
        VornameLabel1.AutoSize = True
        VornameLabel1.Location = New System.Drawing.Point(22, 27)
        VornameLabel1.Name = "VornameLabel1"
        VornameLabel1.Size = New System.Drawing.Size(52, 13)
        VornameLabel1.TabIndex = 26
        VornameLabel1.Text = "Vorname:"
        '
        'NachnameLabel1
        '
        NachnameLabel1.AutoSize = True
        NachnameLabel1.Location = New System.Drawing.Point(12, 53)
        NachnameLabel1.Name = "NachnameLabel1"
        NachnameLabel1.Size = New System.Drawing.Size(62, 13)
        NachnameLabel1.TabIndex = 27
        NachnameLabel1.Text = "Nachname:"
        '
        'StrasseLabel1
        '
        StrasseLabel1.AutoSize = True
        StrasseLabel1.Location = New System.Drawing.Point(29, 79)
        StrasseLabel1.Name = "StrasseLabel1"
        StrasseLabel1.Size = New System.Drawing.Size(45, 13)
        StrasseLabel1.TabIndex = 28
        StrasseLabel1.Text = "Strasse:"
        '
        'PLZLabel1
        '
        PLZLabel1.AutoSize = True
        PLZLabel1.Location = New System.Drawing.Point(44, 105)
        PLZLabel1.Name = "PLZLabel1"
        PLZLabel1.Size = New System.Drawing.Size(30, 13)
        PLZLabel1.TabIndex = 29
        PLZLabel1.Text = "PLZ:"
        '
        'OrtLabel1
        '
        OrtLabel1.AutoSize = True
        OrtLabel1.Location = New System.Drawing.Point(50, 131)
        OrtLabel1.Name = "OrtLabel1"
        OrtLabel1.Size = New System.Drawing.Size(24, 13)
        OrtLabel1.TabIndex = 30
        OrtLabel1.Text = "Ort:"
        '
        'KennwortLabel
        '
        KennwortLabel.AutoSize = True
        KennwortLabel.Location = New System.Drawing.Point(19, 157)
        KennwortLabel.Name = "KennwortLabel"
        KennwortLabel.Size = New System.Drawing.Size(55, 13)
        KennwortLabel.TabIndex = 31
        KennwortLabel.Text = "Kennwort:"
        '
        'txtEinheiten
        '
        Me.txtEinheiten.Location = New System.Drawing.Point(13, 299)
        Me.txtEinheiten.Margin = New System.Windows.Forms.Padding(2)
        Me.txtEinheiten.MaxLength = 20
        Me.txtEinheiten.Name = "txtEinheiten"
        Me.txtEinheiten.Size = New System.Drawing.Size(152, 20)
        Me.txtEinheiten.TabIndex = 3
        '
        'btnEinheitLöschen
        '
        Me.btnEinheitLöschen.Enabled = False
        Me.btnEinheitLöschen.Location = New System.Drawing.Point(84, 351)
        Me.btnEinheitLöschen.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEinheitLöschen.Name = "btnEinheitLöschen"
        Me.btnEinheitLöschen.Size = New System.Drawing.Size(81, 24)
        Me.btnEinheitLöschen.TabIndex = 2
        Me.btnEinheitLöschen.Text = "löschen"
        Me.btnEinheitLöschen.UseVisualStyleBackColor = True
        '
        'btnNeueEinheit
        '
        Me.btnNeueEinheit.Enabled = False
        Me.btnNeueEinheit.Location = New System.Drawing.Point(84, 323)
        Me.btnNeueEinheit.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNeueEinheit.Name = "btnNeueEinheit"
        Me.btnNeueEinheit.Size = New System.Drawing.Size(81, 24)
        Me.btnNeueEinheit.TabIndex = 1
        Me.btnNeueEinheit.Text = "hinzufügen"
        Me.btnNeueEinheit.UseVisualStyleBackColor = True
        '
        'lsbEinheiten
        '
        Me.lsbEinheiten.DataSource = Me.EinheitenBindingSource
        Me.lsbEinheiten.DisplayMember = "Einheit"
        Me.lsbEinheiten.FormattingEnabled = True
        Me.lsbEinheiten.Location = New System.Drawing.Point(13, 94)
        Me.lsbEinheiten.Margin = New System.Windows.Forms.Padding(2)
        Me.lsbEinheiten.Name = "lsbEinheiten"
        Me.lsbEinheiten.Size = New System.Drawing.Size(152, 186)
        Me.lsbEinheiten.TabIndex = 0
        Me.lsbEinheiten.ValueMember = "Einheit_ID"
        '
        'EinheitenBindingSource
        '
        Me.EinheitenBindingSource.DataMember = "Einheiten"
        Me.EinheitenBindingSource.DataSource = Me.DsVorlagen
        '
        'DsVorlagen
        '
        Me.DsVorlagen.DataSetName = "dsVorlagen"
        Me.DsVorlagen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(852, 565)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.btnBenutzereinstellungenSpeichern)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage1.Size = New System.Drawing.Size(844, 539)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Einstellungen"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkAutomatischspeichern)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.chkShowColors)
        Me.GroupBox4.Controls.Add(Me.txtTrainingsdatei)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.chkBerechnung)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.btndelUnterschrift)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.chkSplashscreen)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.picUnterschrift)
        Me.GroupBox4.Controls.Add(Me.btnUnterschrift)
        Me.GroupBox4.Controls.Add(Me.chkLastmode)
        Me.GroupBox4.Location = New System.Drawing.Point(435, 69)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(404, 389)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Programm"
        '
        'chkAutomatischspeichern
        '
        Me.chkAutomatischspeichern.AutoSize = True
        Me.chkAutomatischspeichern.Checked = Global.Peak_Log.My.MySettings.Default.NachfrageSpeichern
        Me.chkAutomatischspeichern.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.Peak_Log.My.MySettings.Default, "NachfrageSpeichern", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkAutomatischspeichern.Location = New System.Drawing.Point(217, 105)
        Me.chkAutomatischspeichern.Name = "chkAutomatischspeichern"
        Me.chkAutomatischspeichern.Size = New System.Drawing.Size(15, 14)
        Me.chkAutomatischspeichern.TabIndex = 56
        Me.chkAutomatischspeichern.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(76, 105)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(135, 13)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Speichern ohne Nachfrage"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(125, 106)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(86, 13)
        Me.Label28.TabIndex = 55
        Me.Label28.Text = "Farben anzeigen"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(125, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 13)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "Farben anzeigen"
        '
        'chkShowColors
        '
        Me.chkShowColors.AutoSize = True
        Me.chkShowColors.Location = New System.Drawing.Point(217, 84)
        Me.chkShowColors.Name = "chkShowColors"
        Me.chkShowColors.Size = New System.Drawing.Size(15, 14)
        Me.chkShowColors.TabIndex = 54
        Me.chkShowColors.UseVisualStyleBackColor = True
        '
        'txtTrainingsdatei
        '
        Me.txtTrainingsdatei.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTrainingsdatei.Location = New System.Drawing.Point(16, 175)
        Me.txtTrainingsdatei.Name = "txtTrainingsdatei"
        Me.txtTrainingsdatei.ReadOnly = True
        Me.txtTrainingsdatei.Size = New System.Drawing.Size(379, 20)
        Me.txtTrainingsdatei.TabIndex = 53
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(13, 156)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(125, 13)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "Geladene Trainingsdatei:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(35, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(176, 13)
        Me.Label21.TabIndex = 51
        Me.Label21.Text = "Automatische Mittelwertberechnung"
        '
        'chkBerechnung
        '
        Me.chkBerechnung.AutoSize = True
        Me.chkBerechnung.Location = New System.Drawing.Point(217, 63)
        Me.chkBerechnung.Name = "chkBerechnung"
        Me.chkBerechnung.Size = New System.Drawing.Size(15, 14)
        Me.chkBerechnung.TabIndex = 50
        Me.chkBerechnung.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 215)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(298, 13)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Ersetzen Sie diesen Platzhalter durch Ihre eigene Unterschrift."
        '
        'btndelUnterschrift
        '
        Me.btndelUnterschrift.Location = New System.Drawing.Point(135, 357)
        Me.btndelUnterschrift.Name = "btndelUnterschrift"
        Me.btndelUnterschrift.Size = New System.Drawing.Size(129, 23)
        Me.btndelUnterschrift.TabIndex = 48
        Me.btndelUnterschrift.Text = "Unterschrift löschen"
        Me.btndelUnterschrift.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(45, 44)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(166, 13)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "Begrüßungsschirm nicht anzeigen"
        '
        'chkSplashscreen
        '
        Me.chkSplashscreen.AutoSize = True
        Me.chkSplashscreen.Location = New System.Drawing.Point(217, 44)
        Me.chkSplashscreen.Name = "chkSplashscreen"
        Me.chkSplashscreen.Size = New System.Drawing.Size(15, 14)
        Me.chkSplashscreen.TabIndex = 46
        Me.chkSplashscreen.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(13, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(198, 13)
        Me.Label23.TabIndex = 45
        Me.Label23.Text = "Programm mit der letzten Anzeige starten"
        '
        'picUnterschrift
        '
        Me.picUnterschrift.Image = CType(ComponentResourceManager.GetObject("picUnterschrift.Image"), System.Drawing.Image)
        Me.picUnterschrift.InitialImage = CType(ComponentResourceManager.GetObject("picUnterschrift.InitialImage"), System.Drawing.Image)
        Me.picUnterschrift.Location = New System.Drawing.Point(16, 231)
        Me.picUnterschrift.Name = "picUnterschrift"
        Me.picUnterschrift.Size = New System.Drawing.Size(160, 120)
        Me.picUnterschrift.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picUnterschrift.TabIndex = 15
        Me.picUnterschrift.TabStop = False
        '
        'btnUnterschrift
        '
        Me.btnUnterschrift.Location = New System.Drawing.Point(16, 357)
        Me.btnUnterschrift.Name = "btnUnterschrift"
        Me.btnUnterschrift.Size = New System.Drawing.Size(113, 23)
        Me.btnUnterschrift.TabIndex = 9
        Me.btnUnterschrift.Text = "Unterschrift"
        Me.btnUnterschrift.UseVisualStyleBackColor = True
        '
        'chkLastmode
        '
        Me.chkLastmode.AutoSize = True
        Me.chkLastmode.Location = New System.Drawing.Point(217, 26)
        Me.chkLastmode.Name = "chkLastmode"
        Me.chkLastmode.Size = New System.Drawing.Size(15, 14)
        Me.chkLastmode.TabIndex = 42
        Me.chkLastmode.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.btnKennwort)
        Me.GroupBox1.Controls.Add(Me.txtVorname)
        Me.GroupBox1.Controls.Add(VornameLabel1)
        Me.GroupBox1.Controls.Add(NachnameLabel1)
        Me.GroupBox1.Controls.Add(StrasseLabel1)
        Me.GroupBox1.Controls.Add(Me.txtKennwort)
        Me.GroupBox1.Controls.Add(PLZLabel1)
        Me.GroupBox1.Controls.Add(Me.txtOrt)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.txtNachname)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtPLZ)
        Me.GroupBox1.Controls.Add(KennwortLabel)
        Me.GroupBox1.Controls.Add(Me.txtStrasse)
        Me.GroupBox1.Controls.Add(OrtLabel1)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 69)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(391, 389)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Benutzer"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 243)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(244, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = " Wird das Feld leergelassen, erfolgt keine Abfrage."
        '
        'btnKennwort
        '
        Me.btnKennwort.Enabled = False
        Me.btnKennwort.Location = New System.Drawing.Point(232, 180)
        Me.btnKennwort.Name = "btnKennwort"
        Me.btnKennwort.Size = New System.Drawing.Size(100, 23)
        Me.btnKennwort.TabIndex = 42
        Me.btnKennwort.Text = "Kennwort ändern"
        Me.btnKennwort.UseVisualStyleBackColor = True
        '
        'txtVorname
        '
        Me.txtVorname.Location = New System.Drawing.Point(80, 24)
        Me.txtVorname.MaxLength = 20
        Me.txtVorname.Name = "txtVorname"
        Me.txtVorname.Size = New System.Drawing.Size(252, 20)
        Me.txtVorname.TabIndex = 36
        '
        'txtKennwort
        '
        Me.txtKennwort.Enabled = False
        Me.txtKennwort.Location = New System.Drawing.Point(80, 154)
        Me.txtKennwort.MaxLength = 20
        Me.txtKennwort.Name = "txtKennwort"
        Me.txtKennwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtKennwort.Size = New System.Drawing.Size(252, 20)
        Me.txtKennwort.TabIndex = 41
        '
        'txtOrt
        '
        Me.txtOrt.Location = New System.Drawing.Point(80, 128)
        Me.txtOrt.MaxLength = 50
        Me.txtOrt.Name = "txtOrt"
        Me.txtOrt.Size = New System.Drawing.Size(252, 20)
        Me.txtOrt.TabIndex = 40
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(22, 229)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(339, 13)
        Me.Label18.TabIndex = 34
        Me.Label18.Text = "um Ihre persönlichen Daten vor unerwünschten Zugriffen zu schützen."
        '
        'txtNachname
        '
        Me.txtNachname.Location = New System.Drawing.Point(80, 50)
        Me.txtNachname.MaxLength = 30
        Me.txtNachname.Name = "txtNachname"
        Me.txtNachname.Size = New System.Drawing.Size(252, 20)
        Me.txtNachname.TabIndex = 37
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 215)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(242, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Das Kennwort wird beim Programmstart abgefragt,"
        '
        'txtPLZ
        '
        Me.txtPLZ.Location = New System.Drawing.Point(80, 102)
        Me.txtPLZ.MaxLength = 5
        Me.txtPLZ.Name = "txtPLZ"
        Me.txtPLZ.Size = New System.Drawing.Size(58, 20)
        Me.txtPLZ.TabIndex = 39
        '
        'txtStrasse
        '
        Me.txtStrasse.Location = New System.Drawing.Point(80, 76)
        Me.txtStrasse.MaxLength = 50
        Me.txtStrasse.Name = "txtStrasse"
        Me.txtStrasse.Size = New System.Drawing.Size(252, 20)
        Me.txtStrasse.TabIndex = 38
        '
        'btnBenutzereinstellungenSpeichern
        '
        Me.btnBenutzereinstellungenSpeichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBenutzereinstellungenSpeichern.Enabled = False
        Me.btnBenutzereinstellungenSpeichern.Location = New System.Drawing.Point(755, 500)
        Me.btnBenutzereinstellungenSpeichern.Name = "btnBenutzereinstellungenSpeichern"
        Me.btnBenutzereinstellungenSpeichern.Size = New System.Drawing.Size(75, 23)
        Me.btnBenutzereinstellungenSpeichern.TabIndex = 8
        Me.btnBenutzereinstellungenSpeichern.Text = "speichern"
        Me.btnBenutzereinstellungenSpeichern.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(840, 50)
        Me.Panel1.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(41, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(243, 26)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Programmeinstellungen"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtTageszustand)
        Me.TabPage2.Controls.Add(Me.btnTageszustandlöschen)
        Me.TabPage2.Controls.Add(Me.btnNeuerTageszustand)
        Me.TabPage2.Controls.Add(Me.lsbTageszustand)
        Me.TabPage2.Controls.Add(Me.numIntensität)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.txtErnährungskat)
        Me.TabPage2.Controls.Add(Me.btnlöscheErnährungskat)
        Me.TabPage2.Controls.Add(Me.btnErnährungskathizufügen)
        Me.TabPage2.Controls.Add(Me.lsbErnährungskat)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.txtTageskat)
        Me.TabPage2.Controls.Add(Me.btnTageskatlöschen)
        Me.TabPage2.Controls.Add(Me.btnNeueTageskat)
        Me.TabPage2.Controls.Add(Me.lsbTageskat)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.txtEinheiten)
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Controls.Add(Me.btnEinheitLöschen)
        Me.TabPage2.Controls.Add(Me.btnNeueEinheit)
        Me.TabPage2.Controls.Add(Me.lsbEinheiten)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage2.Size = New System.Drawing.Size(844, 539)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Einheiten"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(200, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(157, 13)
        Me.Label11.TabIndex = 48
        Me.Label11.Text = "Einheiten für den Tageszustand"
        '
        'txtTageszustand
        '
        Me.txtTageszustand.Location = New System.Drawing.Point(200, 299)
        Me.txtTageszustand.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTageszustand.MaxLength = 20
        Me.txtTageszustand.Name = "txtTageszustand"
        Me.txtTageszustand.Size = New System.Drawing.Size(152, 20)
        Me.txtTageszustand.TabIndex = 47
        '
        'btnTageszustandlöschen
        '
        Me.btnTageszustandlöschen.Enabled = False
        Me.btnTageszustandlöschen.Location = New System.Drawing.Point(271, 351)
        Me.btnTageszustandlöschen.Margin = New System.Windows.Forms.Padding(2)
        Me.btnTageszustandlöschen.Name = "btnTageszustandlöschen"
        Me.btnTageszustandlöschen.Size = New System.Drawing.Size(81, 24)
        Me.btnTageszustandlöschen.TabIndex = 46
        Me.btnTageszustandlöschen.Text = "löschen"
        Me.btnTageszustandlöschen.UseVisualStyleBackColor = True
        '
        'btnNeuerTageszustand
        '
        Me.btnNeuerTageszustand.Enabled = False
        Me.btnNeuerTageszustand.Location = New System.Drawing.Point(271, 323)
        Me.btnNeuerTageszustand.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNeuerTageszustand.Name = "btnNeuerTageszustand"
        Me.btnNeuerTageszustand.Size = New System.Drawing.Size(81, 24)
        Me.btnNeuerTageszustand.TabIndex = 45
        Me.btnNeuerTageszustand.Text = "hinzufügen"
        Me.btnNeuerTageszustand.UseVisualStyleBackColor = True
        '
        'lsbTageszustand
        '
        Me.lsbTageszustand.DataSource = Me.TageszustandBindingSource
        Me.lsbTageszustand.DisplayMember = "Tagessollzustand"
        Me.lsbTageszustand.FormattingEnabled = True
        Me.lsbTageszustand.Location = New System.Drawing.Point(200, 94)
        Me.lsbTageszustand.Margin = New System.Windows.Forms.Padding(2)
        Me.lsbTageszustand.Name = "lsbTageszustand"
        Me.lsbTageszustand.Size = New System.Drawing.Size(152, 186)
        Me.lsbTageszustand.TabIndex = 44
        Me.lsbTageszustand.ValueMember = "Tagessollzustand"
        '
        'TageszustandBindingSource
        '
        Me.TageszustandBindingSource.DataMember = "Tageszustand"
        Me.TageszustandBindingSource.DataSource = Me.DsVorlagen
        '
        'numIntensität
        '
        Me.numIntensität.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.numIntensität.Location = New System.Drawing.Point(697, 301)
        Me.numIntensität.Name = "numIntensität"
        Me.numIntensität.Size = New System.Drawing.Size(58, 20)
        Me.numIntensität.TabIndex = 43
        Me.numIntensität.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(694, 283)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 13)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "% Intensität"
        '
        'txtErnährungskat
        '
        Me.txtErnährungskat.Location = New System.Drawing.Point(400, 300)
        Me.txtErnährungskat.Margin = New System.Windows.Forms.Padding(2)
        Me.txtErnährungskat.MaxLength = 20
        Me.txtErnährungskat.Name = "txtErnährungskat"
        Me.txtErnährungskat.Size = New System.Drawing.Size(152, 20)
        Me.txtErnährungskat.TabIndex = 39
        '
        'btnlöscheErnährungskat
        '
        Me.btnlöscheErnährungskat.Enabled = False
        Me.btnlöscheErnährungskat.Location = New System.Drawing.Point(471, 352)
        Me.btnlöscheErnährungskat.Margin = New System.Windows.Forms.Padding(2)
        Me.btnlöscheErnährungskat.Name = "btnlöscheErnährungskat"
        Me.btnlöscheErnährungskat.Size = New System.Drawing.Size(81, 24)
        Me.btnlöscheErnährungskat.TabIndex = 38
        Me.btnlöscheErnährungskat.Text = "löschen"
        Me.btnlöscheErnährungskat.UseVisualStyleBackColor = True
        '
        'btnErnährungskathizufügen
        '
        Me.btnErnährungskathizufügen.Enabled = False
        Me.btnErnährungskathizufügen.Location = New System.Drawing.Point(471, 324)
        Me.btnErnährungskathizufügen.Margin = New System.Windows.Forms.Padding(2)
        Me.btnErnährungskathizufügen.Name = "btnErnährungskathizufügen"
        Me.btnErnährungskathizufügen.Size = New System.Drawing.Size(81, 24)
        Me.btnErnährungskathizufügen.TabIndex = 37
        Me.btnErnährungskathizufügen.Text = "hinzufügen"
        Me.btnErnährungskathizufügen.UseVisualStyleBackColor = True
        '
        'lsbErnährungskat
        '
        Me.lsbErnährungskat.DataSource = Me.ErnährungsKatBindingSource
        Me.lsbErnährungskat.DisplayMember = "Kategorie"
        Me.lsbErnährungskat.FormattingEnabled = True
        Me.lsbErnährungskat.Location = New System.Drawing.Point(400, 94)
        Me.lsbErnährungskat.Name = "lsbErnährungskat"
        Me.lsbErnährungskat.Size = New System.Drawing.Size(152, 186)
        Me.lsbErnährungskat.TabIndex = 36
        Me.lsbErnährungskat.ValueMember = "Kategorie_ID"
        '
        'ErnährungsKatBindingSource
        '
        Me.ErnährungsKatBindingSource.DataMember = "ErnährungsKat"
        Me.ErnährungsKatBindingSource.DataSource = Me.DsVorlagen
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(397, 76)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(111, 13)
        Me.Label19.TabIndex = 35
        Me.Label19.Text = "Ernährungskategorien"
        '
        'txtTageskat
        '
        Me.txtTageskat.Location = New System.Drawing.Point(593, 300)
        Me.txtTageskat.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTageskat.MaxLength = 20
        Me.txtTageskat.Name = "txtTageskat"
        Me.txtTageskat.Size = New System.Drawing.Size(99, 20)
        Me.txtTageskat.TabIndex = 29
        '
        'btnTageskatlöschen
        '
        Me.btnTageskatlöschen.Enabled = False
        Me.btnTageskatlöschen.Location = New System.Drawing.Point(674, 352)
        Me.btnTageskatlöschen.Margin = New System.Windows.Forms.Padding(2)
        Me.btnTageskatlöschen.Name = "btnTageskatlöschen"
        Me.btnTageskatlöschen.Size = New System.Drawing.Size(81, 24)
        Me.btnTageskatlöschen.TabIndex = 28
        Me.btnTageskatlöschen.Text = "löschen"
        Me.btnTageskatlöschen.UseVisualStyleBackColor = True
        '
        'btnNeueTageskat
        '
        Me.btnNeueTageskat.Enabled = False
        Me.btnNeueTageskat.Location = New System.Drawing.Point(674, 324)
        Me.btnNeueTageskat.Margin = New System.Windows.Forms.Padding(2)
        Me.btnNeueTageskat.Name = "btnNeueTageskat"
        Me.btnNeueTageskat.Size = New System.Drawing.Size(81, 24)
        Me.btnNeueTageskat.TabIndex = 27
        Me.btnNeueTageskat.Text = "hinzufügen"
        Me.btnNeueTageskat.UseVisualStyleBackColor = True
        '
        'lsbTageskat
        '
        Me.lsbTageskat.DataSource = Me.TagesKatBindingSource
        Me.lsbTageskat.DisplayMember = "Kategorie"
        Me.lsbTageskat.FormattingEnabled = True
        Me.lsbTageskat.Location = New System.Drawing.Point(593, 94)
        Me.lsbTageskat.Name = "lsbTageskat"
        Me.lsbTageskat.Size = New System.Drawing.Size(162, 186)
        Me.lsbTageskat.TabIndex = 26
        Me.lsbTageskat.ValueMember = "Kategorie_ID"
        '
        'TagesKatBindingSource
        '
        Me.TagesKatBindingSource.DataMember = "TagesKat"
        Me.TagesKatBindingSource.DataSource = Me.DsVorlagen
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(590, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 13)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Tageskategorien"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(113, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Einheiten für Übungen"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(2, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(840, 50)
        Me.Panel2.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(41, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 26)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Einheiten"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SplitContainer3)
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(844, 539)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Übungen"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer3.Location = New System.Drawing.Point(2, 52)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label25)
        Me.SplitContainer3.Panel1.Controls.Add(Me.cboFilter)
        Me.SplitContainer3.Panel1.Controls.Add(Me.lsvÜbungen)
        Me.SplitContainer3.Panel1.Controls.Add(Me.btnLoescheÜbung)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer3.Size = New System.Drawing.Size(840, 485)
        Me.SplitContainer3.SplitterDistance = 312
        Me.SplitContainer3.TabIndex = 15
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(293, 26)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(32, 13)
        Me.Label25.TabIndex = 22
        Me.Label25.Text = "Filter:"
        '
        'cboFilter
        '
        Me.cboFilter.FormattingEnabled = True
        Me.cboFilter.Items.AddRange(New Object() {"alle", "Kraft", "Kraftausdauer", "Ausdauer", "Sonstige"})
        Me.cboFilter.Location = New System.Drawing.Point(331, 23)
        Me.cboFilter.Name = "cboFilter"
        Me.cboFilter.Size = New System.Drawing.Size(121, 21)
        Me.cboFilter.TabIndex = 21
        Me.cboFilter.Text = "alle"
        '
        'lsvÜbungen
        '
        Me.lsvÜbungen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lsvÜbungen.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lsvÜbungen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsvÜbungen.FullRowSelect = True
        Me.lsvÜbungen.GridLines = True
        Me.lsvÜbungen.Location = New System.Drawing.Point(21, 50)
        Me.lsvÜbungen.MultiSelect = False
        Me.lsvÜbungen.Name = "lsvÜbungen"
        Me.lsvÜbungen.Size = New System.Drawing.Size(431, 222)
        Me.lsvÜbungen.TabIndex = 14
        Me.lsvÜbungen.UseCompatibleStateImageBehavior = False
        Me.lsvÜbungen.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Übungsname"
        Me.ColumnHeader1.Width = 375
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Art"
        Me.ColumnHeader2.Width = 129
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Einheit"
        '
        'btnLoescheÜbung
        '
        Me.btnLoescheÜbung.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLoescheÜbung.Enabled = False
        Me.btnLoescheÜbung.Location = New System.Drawing.Point(377, 286)
        Me.btnLoescheÜbung.Name = "btnLoescheÜbung"
        Me.btnLoescheÜbung.Size = New System.Drawing.Size(75, 23)
        Me.btnLoescheÜbung.TabIndex = 13
        Me.btnLoescheÜbung.Text = "löschen"
        Me.btnLoescheÜbung.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.dgrÜbungen)
        Me.GroupBox2.Controls.Add(Me.cboEinheiten)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cboArt)
        Me.GroupBox2.Controls.Add(Me.txtName)
        Me.GroupBox2.Controls.Add(ÜbungsnameLabel)
        Me.GroupBox2.Controls.Add(Me.btnSave)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(347, 116)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Neue Übung"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Einheit:"
        '
        'dgrÜbungen
        '
        Me.dgrÜbungen.AllowUserToAddRows = False
        Me.dgrÜbungen.AllowUserToDeleteRows = False
        Me.dgrÜbungen.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgrÜbungen.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dgrÜbungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgrÜbungen.Location = New System.Drawing.Point(-369, -6)
        Me.dgrÜbungen.MultiSelect = False
        Me.dgrÜbungen.Name = "dgrÜbungen"
        Me.dgrÜbungen.ReadOnly = True
        Me.dgrÜbungen.RowHeadersVisible = False
        Me.dgrÜbungen.RowTemplate.Height = 24
        Me.dgrÜbungen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgrÜbungen.Size = New System.Drawing.Size(355, 200)
        Me.dgrÜbungen.TabIndex = 8
        '
        'cboEinheiten
        '
        Me.cboEinheiten.DataSource = Me.EinheitenBindingSource
        Me.cboEinheiten.DisplayMember = "Einheit"
        Me.cboEinheiten.FormattingEnabled = True
        Me.cboEinheiten.Location = New System.Drawing.Point(89, 73)
        Me.cboEinheiten.Name = "cboEinheiten"
        Me.cboEinheiten.Size = New System.Drawing.Size(102, 21)
        Me.cboEinheiten.TabIndex = 3
        Me.cboEinheiten.ValueMember = "Einheit"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(63, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Art:"
        '
        'cboArt
        '
        Me.cboArt.DataSource = Me.ÜbungsArtBindingSource
        Me.cboArt.DisplayMember = "Art"
        Me.cboArt.FormattingEnabled = True
        Me.cboArt.Location = New System.Drawing.Point(89, 45)
        Me.cboArt.Name = "cboArt"
        Me.cboArt.Size = New System.Drawing.Size(102, 21)
        Me.cboArt.TabIndex = 2
        Me.cboArt.ValueMember = "Art"
        '
        'ÜbungsArtBindingSource
        '
        Me.ÜbungsArtBindingSource.DataMember = "ÜbungsArt"
        Me.ÜbungsArtBindingSource.DataSource = Me.DsVorlagen
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(89, 19)
        Me.txtName.MaxLength = 30
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(223, 20)
        Me.txtName.TabIndex = 1
        '
        'btnSave
        '
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(237, 71)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "hinzufügen"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(2, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(840, 50)
        Me.Panel3.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(41, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 26)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Übungen"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SplitContainer1)
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage4.Size = New System.Drawing.Size(844, 539)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Trainingseinheiten"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 52)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.trvTE)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnNeueTE)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnLöscheTE)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label27)
        Me.SplitContainer1.Panel2.Controls.Add(Me.cboFilter1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.lsvÜbungen1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.tbErrorZyklus)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Size = New System.Drawing.Size(840, 485)
        Me.SplitContainer1.SplitterDistance = 240
        Me.SplitContainer1.TabIndex = 22
        '
        'trvTE
        '
        Me.trvTE.AllowDrop = True
        Me.trvTE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trvTE.FullRowSelect = True
        Me.trvTE.HideSelection = False
        Me.trvTE.HotTracking = True
        Me.trvTE.Location = New System.Drawing.Point(4, 28)
        Me.trvTE.Name = "trvTE"
        Me.trvTE.ShowNodeToolTips = True
        Me.trvTE.Size = New System.Drawing.Size(227, 338)
        Me.trvTE.TabIndex = 11
        '
        'btnNeueTE
        '
        Me.btnNeueTE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNeueTE.Enabled = False
        Me.btnNeueTE.Location = New System.Drawing.Point(3, 402)
        Me.btnNeueTE.Name = "btnNeueTE"
        Me.btnNeueTE.Size = New System.Drawing.Size(130, 23)
        Me.btnNeueTE.TabIndex = 12
        Me.btnNeueTE.Text = "hinzufügen"
        Me.btnNeueTE.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(4, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Trainingseinheiten"
        '
        'btnLöscheTE
        '
        Me.btnLöscheTE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnLöscheTE.Enabled = False
        Me.btnLöscheTE.Location = New System.Drawing.Point(3, 372)
        Me.btnLöscheTE.Name = "btnLöscheTE"
        Me.btnLöscheTE.Size = New System.Drawing.Size(130, 23)
        Me.btnLöscheTE.TabIndex = 17
        Me.btnLöscheTE.Text = "löschen"
        Me.btnLöscheTE.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(382, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 13)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "Filter:"
        '
        'cboFilter1
        '
        Me.cboFilter1.FormattingEnabled = True
        Me.cboFilter1.Items.AddRange(New Object() {"alle", "Kraft", "Kraftausdauer", "Ausdauer", "Sonstige"})
        Me.cboFilter1.Location = New System.Drawing.Point(420, 6)
        Me.cboFilter1.Name = "cboFilter1"
        Me.cboFilter1.Size = New System.Drawing.Size(116, 21)
        Me.cboFilter1.TabIndex = 24
        Me.cboFilter1.Text = "alle"
        '
        'lsvÜbungen1
        '
        Me.lsvÜbungen1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lsvÜbungen1.FullRowSelect = True
        Me.lsvÜbungen1.GridLines = True
        Me.lsvÜbungen1.Location = New System.Drawing.Point(9, 33)
        Me.lsvÜbungen1.MultiSelect = False
        Me.lsvÜbungen1.Name = "lsvÜbungen1"
        Me.lsvÜbungen1.Size = New System.Drawing.Size(527, 334)
        Me.lsvÜbungen1.TabIndex = 23
        Me.lsvÜbungen1.UseCompatibleStateImageBehavior = False
        Me.lsvÜbungen1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Übungsname"
        Me.ColumnHeader4.Width = 486
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Art"
        Me.ColumnHeader5.Width = 145
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Einheit"
        '
        'tbErrorZyklus
        '
        Me.tbErrorZyklus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbErrorZyklus.Location = New System.Drawing.Point(3, 375)
        Me.tbErrorZyklus.Multiline = True
        Me.tbErrorZyklus.Name = "tbErrorZyklus"
        Me.tbErrorZyklus.ReadOnly = True
        Me.tbErrorZyklus.Size = New System.Drawing.Size(274, 21)
        Me.tbErrorZyklus.TabIndex = 21
        Me.tbErrorZyklus.Text = "Übungen können per Drag and Drop eingefügt werden" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(3, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Übungskatalog"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(2, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(840, 50)
        Me.Panel4.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(41, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(188, 26)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Trainingseinheiten"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SplitContainer2)
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(844, 539)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Supplemente"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 53)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.DataGridView1)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnSupplementLöschen)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.GroupBox3)
        Me.SplitContainer2.Size = New System.Drawing.Size(838, 483)
        Me.SplitContainer2.SplitterDistance = 267
        Me.SplitContainer2.TabIndex = 27
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ProduktnameDataGridViewTextBoxColumn, Me.EinheitDataGridViewTextBoxColumn2})
        Me.DataGridView1.DataSource = Me.SupplementeBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(37, 18)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(467, 217)
        Me.DataGridView1.TabIndex = 24
        '
        'ProduktnameDataGridViewTextBoxColumn
        '
        Me.ProduktnameDataGridViewTextBoxColumn.DataPropertyName = "Produktname"
        Me.ProduktnameDataGridViewTextBoxColumn.FillWeight = 80.0!
        Me.ProduktnameDataGridViewTextBoxColumn.HeaderText = "Produktname"
        Me.ProduktnameDataGridViewTextBoxColumn.Name = "ProduktnameDataGridViewTextBoxColumn"
        Me.ProduktnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EinheitDataGridViewTextBoxColumn2
        '
        Me.EinheitDataGridViewTextBoxColumn2.DataPropertyName = "Einheit"
        Me.EinheitDataGridViewTextBoxColumn2.FillWeight = 20.0!
        Me.EinheitDataGridViewTextBoxColumn2.HeaderText = "Einheit"
        Me.EinheitDataGridViewTextBoxColumn2.Name = "EinheitDataGridViewTextBoxColumn2"
        Me.EinheitDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'SupplementeBindingSource
        '
        Me.SupplementeBindingSource.DataMember = "Supplemente"
        Me.SupplementeBindingSource.DataSource = Me.DsVorlagen
        '
        'btnSupplementLöschen
        '
        Me.btnSupplementLöschen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSupplementLöschen.Enabled = False
        Me.btnSupplementLöschen.Location = New System.Drawing.Point(419, 241)
        Me.btnSupplementLöschen.Name = "btnSupplementLöschen"
        Me.btnSupplementLöschen.Size = New System.Drawing.Size(85, 23)
        Me.btnSupplementLöschen.TabIndex = 26
        Me.btnSupplementLöschen.Text = "löschen"
        Me.btnSupplementLöschen.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtSupplementEinheit)
        Me.GroupBox3.Controls.Add(Me.txtSupplementname)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.btnSupplementHinzufügen)
        Me.GroupBox3.Location = New System.Drawing.Point(37, 36)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(467, 142)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Neues Supplement"
        '
        'txtSupplementEinheit
        '
        Me.txtSupplementEinheit.Location = New System.Drawing.Point(106, 59)
        Me.txtSupplementEinheit.MaxLength = 10
        Me.txtSupplementEinheit.Name = "txtSupplementEinheit"
        Me.txtSupplementEinheit.Size = New System.Drawing.Size(100, 20)
        Me.txtSupplementEinheit.TabIndex = 2
        '
        'txtSupplementname
        '
        Me.txtSupplementname.Location = New System.Drawing.Point(106, 33)
        Me.txtSupplementname.MaxLength = 30
        Me.txtSupplementname.Name = "txtSupplementname"
        Me.txtSupplementname.Size = New System.Drawing.Size(208, 20)
        Me.txtSupplementname.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(34, 62)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(42, 13)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Einheit:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(31, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(73, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Produktname:"
        '
        'btnSupplementHinzufügen
        '
        Me.btnSupplementHinzufügen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSupplementHinzufügen.Enabled = False
        Me.btnSupplementHinzufügen.Location = New System.Drawing.Point(386, 113)
        Me.btnSupplementHinzufügen.Name = "btnSupplementHinzufügen"
        Me.btnSupplementHinzufügen.Size = New System.Drawing.Size(75, 23)
        Me.btnSupplementHinzufügen.TabIndex = 3
        Me.btnSupplementHinzufügen.Text = "hinzufügen"
        Me.btnSupplementHinzufügen.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(838, 50)
        Me.Panel5.TabIndex = 21
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(41, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(141, 26)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Supplemente"
        '
        'ÜbungenBindingSource
        '
        Me.ÜbungenBindingSource.DataMember = "Übungen"
        Me.ÜbungenBindingSource.DataSource = Me.DsVorlagen
        '
        'TEKatBindingSource
        '
        Me.TEKatBindingSource.DataMember = "TEKat"
        Me.TEKatBindingSource.DataSource = Me.DsVorlagen
        '
        'ÜbungsKatBindingSource
        '
        Me.ÜbungsKatBindingSource.DataMember = "ÜbungsKat"
        Me.ÜbungsKatBindingSource.DataSource = Me.DsVorlagen
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KategorieBindingSource
        '
        Me.KategorieBindingSource.DataMember = "ÜbungsKat"
        Me.KategorieBindingSource.DataSource = Me.DsVorlagen
        '
        'ofdUnterschrift
        '
        Me.ofdUnterschrift.CheckFileExists = False
        Me.ofdUnterschrift.Filter = "jpg-Dateien|*.jpg"
        Me.ofdUnterschrift.Title = "Unterschrift laden"
        '
        'CMenuTE
        '
        Me.CMenuTE.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TEUmbenennen, Me.LöschenToolStripMenuItem})
        Me.CMenuTE.Name = "ContextMenuStrip1"
        Me.CMenuTE.Size = New System.Drawing.Size(147, 48)
        '
        'TEUmbenennen
        '
        Me.TEUmbenennen.Image = Global.Peak_Log.My.Resources.Resources.pencil_go
        Me.TEUmbenennen.Name = "TEUmbenennen"
        Me.TEUmbenennen.Size = New System.Drawing.Size(146, 22)
        Me.TEUmbenennen.Text = "Umbenennen"
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Image = Global.Peak_Log.My.Resources.Resources.del_kl
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.LöschenToolStripMenuItem.Text = "löschen"
        '
        'CMenuÜbung
        '
        Me.CMenuÜbung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TIÜbungumbenennen, Me.TIÜbunglöschen})
        Me.CMenuÜbung.Name = "ContextMenuStrip1"
        Me.CMenuÜbung.Size = New System.Drawing.Size(147, 48)
        '
        'TIÜbungumbenennen
        '
        Me.TIÜbungumbenennen.Image = Global.Peak_Log.My.Resources.Resources.pencil_go
        Me.TIÜbungumbenennen.Name = "TIÜbungumbenennen"
        Me.TIÜbungumbenennen.Size = New System.Drawing.Size(146, 22)
        Me.TIÜbungumbenennen.Text = "Umbenennen"
        '
        'TIÜbunglöschen
        '
        Me.TIÜbunglöschen.Image = Global.Peak_Log.My.Resources.Resources.del_kl
        Me.TIÜbunglöschen.Name = "TIÜbunglöschen"
        Me.TIÜbunglöschen.Size = New System.Drawing.Size(146, 22)
        Me.TIÜbunglöschen.Text = "löschen"
        '
        'ucVorbereitung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "ucVorbereitung"
        Me.Size = New System.Drawing.Size(852, 565)
        CType(Me.EinheitenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVorlagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.picUnterschrift, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.TageszustandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numIntensität, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErnährungsKatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TagesKatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.dgrÜbungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ÜbungsArtBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SupplementeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.ÜbungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEKatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ÜbungsKatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KategorieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMenuTE.ResumeLayout(False)
        Me.CMenuÜbung.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
