Partial Class ucTraining
    Inherits System.Windows.Forms.UserControl

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Eiweiß_g_istLabel As System.Windows.Forms.Label
        Dim Eiweiß_g_kg_SollLabel As System.Windows.Forms.Label
        Dim Ernährung_kcal_SollLabel As System.Windows.Forms.Label
        Dim Feld1Label As System.Windows.Forms.Label
        Dim Feld2Label As System.Windows.Forms.Label
        Dim Feld3Label As System.Windows.Forms.Label
        Dim Feld4Label As System.Windows.Forms.Label
        Dim Feld5Label As System.Windows.Forms.Label
        Dim Fett_g_sollLabel As System.Windows.Forms.Label
        Dim Kategorie_sollLabel As System.Windows.Forms.Label
        Dim Kohlenhydrate_g_sollLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTraining))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.Kalender = New System.Windows.Forms.MonthCalendar
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NeuerTrRainingszyklusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainingszyklusLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VorhandenenZyklusKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TagEinfügenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TagLöschenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainingseinheitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainingseinheitEinfügenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.TrainingseinheitLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ÜbungToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ÜbungEinfügenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ÜbungLöschenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboZyklen = New System.Windows.Forms.ComboBox
        Me.ZyklenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.trvTE = New System.Windows.Forms.TreeView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.lblSollzustand = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblAktuellerTag = New System.Windows.Forms.Label
        Me.lblBeschriftung = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageTraining = New System.Windows.Forms.TabPage
        Me.TabPageErnaehrung = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblError = New System.Windows.Forms.Label
        Me.KörpergewichtTextBox = New System.Windows.Forms.TextBox
        Me.ErnährungDatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eiweiß_g_istTextBox = New System.Windows.Forms.TextBox
        Me.Fett_g_istTextBox = New System.Windows.Forms.TextBox
        Me.Fett_g_sollTextBox = New System.Windows.Forms.TextBox
        Me.Ernährung_kcal_SollTextBox = New System.Windows.Forms.TextBox
        Me.Eiweiß_g_kg_SollTextBox = New System.Windows.Forms.TextBox
        Me.Kohlenhydrate_g_sollTextBox = New System.Windows.Forms.TextBox
        Me.Eiweiß_g_sollTextBox = New System.Windows.Forms.TextBox
        Me.Kategorie_sollTextBox = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Ernährung_kcal_IstTextBox = New System.Windows.Forms.TextBox
        Me.Eiweiß_g_kg_IstTextBox1 = New System.Windows.Forms.TextBox
        Me.Kohlenhydrate_g_IstTextBox1 = New System.Windows.Forms.TextBox
        Me.Kategorie_istComboBox1 = New System.Windows.Forms.ComboBox
        Me.ErnährungsKatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVorlagen = New Peak_Log.dsVorlagen
        Me.btnErnaehrungSpeichern = New System.Windows.Forms.Button
        Me.BemerkungTextBox1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPageSupplemente = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtBemerkung_Supplement = New System.Windows.Forms.TextBox
        Me.TageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label17 = New System.Windows.Forms.Label
        Me.btnSpeichernBemerk_Supp = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cboSupplemente = New System.Windows.Forms.ComboBox
        Me.SupplementeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnSupplementHinzufügen = New System.Windows.Forms.Button
        Me.lblSuppEinheit = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtSuppMenge = New System.Windows.Forms.TextBox
        Me.btnLöscheSupplement = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lsvSupplemente_ist = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lsvSupplemente_soll = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.TabPageMental = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Allgemeine_VerfassungNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.PicAllgemein = New System.Windows.Forms.PictureBox
        Me.PicSchlaf = New System.Windows.Forms.PictureBox
        Me.SchlafqualitätNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.EntspannungTextBox = New System.Windows.Forms.TextBox
        Me.NachtruheTextBox = New System.Windows.Forms.TextBox
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.picUnter = New System.Windows.Forms.PictureBox
        Me.Feld5TextBox = New System.Windows.Forms.TextBox
        Me.Feld4TextBox = New System.Windows.Forms.TextBox
        Me.Feld3TextBox = New System.Windows.Forms.TextBox
        Me.Feld2TextBox = New System.Windows.Forms.TextBox
        Me.Feld1TextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnErfolgsjounalSpeichern = New System.Windows.Forms.Button
        Me.TabPageTagebuch = New System.Windows.Forms.TabPage
        Me.btnaktiverTag = New System.Windows.Forms.Button
        Me.btnTagebuchSpeichern = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.imgListTraining = New System.Windows.Forms.ImageList(Me.components)
        Me.SupplementReiheBindingSource_ist = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ImgSmilies = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Produktname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Einheit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ErrorProvider3 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ProduktnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel
        Eiweiß_g_kg_SollLabel = New System.Windows.Forms.Label
        Ernährung_kcal_SollLabel = New System.Windows.Forms.Label
        Kohlenhydrate_g_sollLabel = New System.Windows.Forms.Label
        Kategorie_sollLabel = New System.Windows.Forms.Label
        Feld1Label = New System.Windows.Forms.Label
        Feld2Label = New System.Windows.Forms.Label
        Feld3Label = New System.Windows.Forms.Label
        Feld4Label = New System.Windows.Forms.Label
        Feld5Label = New System.Windows.Forms.Label
        Fett_g_sollLabel = New System.Windows.Forms.Label
        Eiweiß_g_istLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ZyklenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageErnaehrung.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErnährungDatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErnährungsKatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVorlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSupplemente.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.SupplementeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageMental.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Allgemeine_VerfassungNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicAllgemein, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSchlaf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchlafqualitätNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.picUnter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageTagebuch.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.SupplementReiheBindingSource_ist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Eiweiß_g_kg_SollLabel
        '
        Eiweiß_g_kg_SollLabel.AutoSize = True
        Eiweiß_g_kg_SollLabel.Location = New System.Drawing.Point(13, 142)
        Eiweiß_g_kg_SollLabel.Name = "Eiweiß_g_kg_SollLabel"
        Eiweiß_g_kg_SollLabel.Size = New System.Drawing.Size(157, 15)
        Eiweiß_g_kg_SollLabel.TabIndex = 3
        Eiweiß_g_kg_SollLabel.Text = "Eiweiß in g pro kg Körperg.:"
        '
        'Ernährung_kcal_SollLabel
        '
        Ernährung_kcal_SollLabel.AutoSize = True
        Ernährung_kcal_SollLabel.Location = New System.Drawing.Point(100, 170)
        Ernährung_kcal_SollLabel.Name = "Ernährung_kcal_SollLabel"
        Ernährung_kcal_SollLabel.Size = New System.Drawing.Size(70, 15)
        Ernährung_kcal_SollLabel.TabIndex = 6
        Ernährung_kcal_SollLabel.Text = "Tages-kcal:"
        '
        'Kohlenhydrate_g_sollLabel
        '
        Kohlenhydrate_g_sollLabel.AutoSize = True
        Kohlenhydrate_g_sollLabel.Location = New System.Drawing.Point(65, 114)
        Kohlenhydrate_g_sollLabel.Name = "Kohlenhydrate_g_sollLabel"
        Kohlenhydrate_g_sollLabel.Size = New System.Drawing.Size(105, 15)
        Kohlenhydrate_g_sollLabel.TabIndex = 10
        Kohlenhydrate_g_sollLabel.Text = "Kohlehydrate in g:"
        '
        'Kategorie_sollLabel
        '
        Kategorie_sollLabel.AutoSize = True
        Kategorie_sollLabel.Location = New System.Drawing.Point(107, 58)
        Kategorie_sollLabel.Name = "Kategorie_sollLabel"
        Kategorie_sollLabel.Size = New System.Drawing.Size(63, 15)
        Kategorie_sollLabel.TabIndex = 12
        Kategorie_sollLabel.Text = "Kategorie:"
        '
        'Feld1Label
        '
        Feld1Label.AutoSize = True
        Feld1Label.Location = New System.Drawing.Point(7, 60)
        Feld1Label.Name = "Feld1Label"
        Feld1Label.Size = New System.Drawing.Size(17, 15)
        Feld1Label.TabIndex = 1
        Feld1Label.Text = "1:"
        '
        'Feld2Label
        '
        Feld2Label.AutoSize = True
        Feld2Label.Location = New System.Drawing.Point(7, 88)
        Feld2Label.Name = "Feld2Label"
        Feld2Label.Size = New System.Drawing.Size(17, 15)
        Feld2Label.TabIndex = 3
        Feld2Label.Text = "2:"
        '
        'Feld3Label
        '
        Feld3Label.AutoSize = True
        Feld3Label.Location = New System.Drawing.Point(7, 112)
        Feld3Label.Name = "Feld3Label"
        Feld3Label.Size = New System.Drawing.Size(17, 15)
        Feld3Label.TabIndex = 5
        Feld3Label.Text = "3:"
        '
        'Feld4Label
        '
        Feld4Label.AutoSize = True
        Feld4Label.Location = New System.Drawing.Point(7, 139)
        Feld4Label.Name = "Feld4Label"
        Feld4Label.Size = New System.Drawing.Size(17, 15)
        Feld4Label.TabIndex = 7
        Feld4Label.Text = "4:"
        '
        'Feld5Label
        '
        Feld5Label.AutoSize = True
        Feld5Label.Location = New System.Drawing.Point(7, 166)
        Feld5Label.Name = "Feld5Label"
        Feld5Label.Size = New System.Drawing.Size(17, 15)
        Feld5Label.TabIndex = 9
        Feld5Label.Text = "5:"
        '
        'Fett_g_sollLabel
        '
        Fett_g_sollLabel.AutoSize = True
        Fett_g_sollLabel.Location = New System.Drawing.Point(117, 198)
        Fett_g_sollLabel.Name = "Fett_g_sollLabel"
        Fett_g_sollLabel.Size = New System.Drawing.Size(53, 15)
        Fett_g_sollLabel.TabIndex = 20
        Fett_g_sollLabel.Text = "Fett in g:"
        '
        'Eiweiß_g_istLabel
        '
        Eiweiß_g_istLabel.AutoSize = True
        Eiweiß_g_istLabel.Location = New System.Drawing.Point(100, 86)
        Eiweiß_g_istLabel.Name = "Eiweiß_g_istLabel"
        Eiweiß_g_istLabel.Size = New System.Drawing.Size(70, 15)
        Eiweiß_g_istLabel.TabIndex = 43
        Eiweiß_g_istLabel.Text = "Eiweiß in g:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1109, 636)
        Me.SplitContainer1.SplitterDistance = 320
        Me.SplitContainer1.SplitterWidth = 3
        Me.SplitContainer1.TabIndex = 8
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Kalender)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.MenuStrip1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label15)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cboZyklen)
        Me.SplitContainer2.Panel2.Controls.Add(Me.trvTE)
        Me.SplitContainer2.Size = New System.Drawing.Size(320, 636)
        Me.SplitContainer2.SplitterDistance = 179
        Me.SplitContainer2.TabIndex = 15
        '
        'Kalender
        '
        Me.Kalender.Location = New System.Drawing.Point(12, 12)
        Me.Kalender.Margin = New System.Windows.Forms.Padding(12)
        Me.Kalender.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.Kalender.MaxSelectionCount = 1
        Me.Kalender.MinDate = New Date(2006, 1, 1, 0, 0, 0, 0)
        Me.Kalender.Name = "Kalender"
        Me.Kalender.ShowWeekNumbers = True
        Me.Kalender.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.TagToolStripMenuItem, Me.TrainingseinheitToolStripMenuItem, Me.ÜbungToolStripMenuItem2, Me.ToolStripMenuItem8})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(310, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuerTrRainingszyklusToolStripMenuItem, Me.TrainingszyklusLöschenToolStripMenuItem, Me.VorhandenenZyklusKopierenToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripMenuItem1.Text = "Zyklus"
        '
        'NeuerTrRainingszyklusToolStripMenuItem
        '
        Me.NeuerTrRainingszyklusToolStripMenuItem.Enabled = False
        Me.NeuerTrRainingszyklusToolStripMenuItem.Image = My.Resources.Resources.add
        Me.NeuerTrRainingszyklusToolStripMenuItem.Name = "NeuerTrRainingszyklusToolStripMenuItem"
        Me.NeuerTrRainingszyklusToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.NeuerTrRainingszyklusToolStripMenuItem.Text = "Neuer Trainingszyklus"
        '
        'TrainingszyklusLöschenToolStripMenuItem
        '
        Me.TrainingszyklusLöschenToolStripMenuItem.Enabled = False
        Me.TrainingszyklusLöschenToolStripMenuItem.Image = My.Resources.Resources.del_kl
        Me.TrainingszyklusLöschenToolStripMenuItem.Name = "TrainingszyklusLöschenToolStripMenuItem"
        Me.TrainingszyklusLöschenToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.TrainingszyklusLöschenToolStripMenuItem.Text = "Trainingszyklus löschen"
        '
        'VorhandenenZyklusKopierenToolStripMenuItem
        '
        Me.VorhandenenZyklusKopierenToolStripMenuItem.Enabled = False
        Me.VorhandenenZyklusKopierenToolStripMenuItem.Image = My.Resources.Resources.add
        Me.VorhandenenZyklusKopierenToolStripMenuItem.Name = "VorhandenenZyklusKopierenToolStripMenuItem"
        Me.VorhandenenZyklusKopierenToolStripMenuItem.Size = New System.Drawing.Size(242, 22)
        Me.VorhandenenZyklusKopierenToolStripMenuItem.Text = "Vorhandenen Zyklus als Vorlage"
        '
        'TagToolStripMenuItem
        '
        Me.TagToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TagToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TagEinfügenToolStripMenuItem1, Me.TagLöschenToolStripMenuItem1})
        Me.TagToolStripMenuItem.Enabled = False
        Me.TagToolStripMenuItem.Name = "TagToolStripMenuItem"
        Me.TagToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.TagToolStripMenuItem.Text = "Tag"
        '
        'TagEinfügenToolStripMenuItem1
        '
        Me.TagEinfügenToolStripMenuItem1.Enabled = False
        Me.TagEinfügenToolStripMenuItem1.Image = My.Resources.Resources.add
        Me.TagEinfügenToolStripMenuItem1.Name = "TagEinfügenToolStripMenuItem1"
        Me.TagEinfügenToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.TagEinfügenToolStripMenuItem1.Text = "Tag einfügen"
        '
        'TagLöschenToolStripMenuItem1
        '
        Me.TagLöschenToolStripMenuItem1.Enabled = False
        Me.TagLöschenToolStripMenuItem1.Image = My.Resources.Resources.del_kl
        Me.TagLöschenToolStripMenuItem1.Name = "TagLöschenToolStripMenuItem1"
        Me.TagLöschenToolStripMenuItem1.Size = New System.Drawing.Size(144, 22)
        Me.TagLöschenToolStripMenuItem1.Text = "Tag löschen"
        '
        'TrainingseinheitToolStripMenuItem
        '
        Me.TrainingseinheitToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.TrainingseinheitToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TrainingseinheitEinfügenToolStripMenuItem1, Me.TrainingseinheitLöschenToolStripMenuItem})
        Me.TrainingseinheitToolStripMenuItem.Enabled = False
        Me.TrainingseinheitToolStripMenuItem.Name = "TrainingseinheitToolStripMenuItem"
        Me.TrainingseinheitToolStripMenuItem.Size = New System.Drawing.Size(104, 20)
        Me.TrainingseinheitToolStripMenuItem.Text = "Trainingseinheit"
        '
        'TrainingseinheitEinfügenToolStripMenuItem1
        '
        Me.TrainingseinheitEinfügenToolStripMenuItem1.Enabled = False
        Me.TrainingseinheitEinfügenToolStripMenuItem1.Image = My.Resources.Resources.add
        Me.TrainingseinheitEinfügenToolStripMenuItem1.Name = "TrainingseinheitEinfügenToolStripMenuItem1"
        Me.TrainingseinheitEinfügenToolStripMenuItem1.Size = New System.Drawing.Size(209, 22)
        Me.TrainingseinheitEinfügenToolStripMenuItem1.Text = "Trainingseinheit einfügen"
        '
        'TrainingseinheitLöschenToolStripMenuItem
        '
        Me.TrainingseinheitLöschenToolStripMenuItem.Enabled = False
        Me.TrainingseinheitLöschenToolStripMenuItem.Image = My.Resources.Resources.del_kl
        Me.TrainingseinheitLöschenToolStripMenuItem.Name = "TrainingseinheitLöschenToolStripMenuItem"
        Me.TrainingseinheitLöschenToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.TrainingseinheitLöschenToolStripMenuItem.Text = "Trainingseinheit löschen"
        '
        'ÜbungToolStripMenuItem2
        '
        Me.ÜbungToolStripMenuItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ÜbungToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÜbungEinfügenToolStripMenuItem1, Me.ÜbungLöschenToolStripMenuItem1})
        Me.ÜbungToolStripMenuItem2.Enabled = False
        Me.ÜbungToolStripMenuItem2.Name = "ÜbungToolStripMenuItem2"
        Me.ÜbungToolStripMenuItem2.Size = New System.Drawing.Size(55, 20)
        Me.ÜbungToolStripMenuItem2.Text = "Übung"
        '
        'ÜbungEinfügenToolStripMenuItem1
        '
        Me.ÜbungEinfügenToolStripMenuItem1.Enabled = False
        Me.ÜbungEinfügenToolStripMenuItem1.Image = My.Resources.Resources.add
        Me.ÜbungEinfügenToolStripMenuItem1.Name = "ÜbungEinfügenToolStripMenuItem1"
        Me.ÜbungEinfügenToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.ÜbungEinfügenToolStripMenuItem1.Text = "Übung einfügen"
        '
        'ÜbungLöschenToolStripMenuItem1
        '
        Me.ÜbungLöschenToolStripMenuItem1.Enabled = False
        Me.ÜbungLöschenToolStripMenuItem1.Image = My.Resources.Resources.del_kl
        Me.ÜbungLöschenToolStripMenuItem1.Name = "ÜbungLöschenToolStripMenuItem1"
        Me.ÜbungLöschenToolStripMenuItem1.Size = New System.Drawing.Size(160, 22)
        Me.ÜbungLöschenToolStripMenuItem1.Text = "Übung löschen"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(51, 20)
        Me.ToolStripMenuItem8.Text = "Suche"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Trainingszyklen"
        '
        'cboZyklen
        '
        Me.cboZyklen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboZyklen.DataSource = Me.ZyklenBindingSource
        Me.cboZyklen.DisplayMember = "Zyklusname"
        Me.cboZyklen.FormattingEnabled = True
        Me.cboZyklen.Location = New System.Drawing.Point(3, 61)
        Me.cboZyklen.Name = "cboZyklen"
        Me.cboZyklen.Size = New System.Drawing.Size(315, 21)
        Me.cboZyklen.TabIndex = 14
        Me.cboZyklen.ValueMember = "Zyklus_ID"
        '
        'ZyklenBindingSource
        '
        Me.ZyklenBindingSource.DataSource = GetType(Peak_Log.Zyklen)
        '
        'trvTE
        '
        Me.trvTE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.trvTE.FullRowSelect = True
        Me.trvTE.HideSelection = False
        Me.trvTE.Location = New System.Drawing.Point(2, 87)
        Me.trvTE.Margin = New System.Windows.Forms.Padding(2)
        Me.trvTE.Name = "trvTE"
        Me.trvTE.ShowNodeToolTips = True
        Me.trvTE.Size = New System.Drawing.Size(316, 341)
        Me.trvTE.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.lblSollzustand)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.lblAktuellerTag)
        Me.Panel1.Controls.Add(Me.lblBeschriftung)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(786, 71)
        Me.Panel1.TabIndex = 11
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Button2.Location = New System.Drawing.Point(679, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 49)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Tagesplan drucken"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lblSollzustand
        '
        Me.lblSollzustand.AutoSize = True
        Me.lblSollzustand.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSollzustand.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblSollzustand.Location = New System.Drawing.Point(282, 41)
        Me.lblSollzustand.Name = "lblSollzustand"
        Me.lblSollzustand.Size = New System.Drawing.Size(0, 20)
        Me.lblSollzustand.TabIndex = 3
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(133, 41)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(154, 20)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "Tagessollzustand:"
        '
        'lblAktuellerTag
        '
        Me.lblAktuellerTag.AutoSize = True
        Me.lblAktuellerTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAktuellerTag.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblAktuellerTag.Location = New System.Drawing.Point(133, 12)
        Me.lblAktuellerTag.Name = "lblAktuellerTag"
        Me.lblAktuellerTag.Size = New System.Drawing.Size(0, 20)
        Me.lblAktuellerTag.TabIndex = 1
        '
        'lblBeschriftung
        '
        Me.lblBeschriftung.AutoSize = True
        Me.lblBeschriftung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeschriftung.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblBeschriftung.Location = New System.Drawing.Point(7, 12)
        Me.lblBeschriftung.Name = "lblBeschriftung"
        Me.lblBeschriftung.Size = New System.Drawing.Size(120, 20)
        Me.lblBeschriftung.TabIndex = 0
        Me.lblBeschriftung.Text = "Aktueller Tag:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(214, -36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Trainingszyklen"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPageTraining)
        Me.TabControl1.Controls.Add(Me.TabPageErnaehrung)
        Me.TabControl1.Controls.Add(Me.TabPageSupplemente)
        Me.TabControl1.Controls.Add(Me.TabPageMental)
        Me.TabControl1.Controls.Add(Me.TabPageTagebuch)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ImageList = Me.imgListTraining
        Me.TabControl1.ItemSize = New System.Drawing.Size(120, 25)
        Me.TabControl1.Location = New System.Drawing.Point(3, 77)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(780, 539)
        Me.TabControl1.TabIndex = 2
        '
        'TabPageTraining
        '
        Me.TabPageTraining.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageTraining.Location = New System.Drawing.Point(4, 29)
        Me.TabPageTraining.Name = "TabPageTraining"
        Me.TabPageTraining.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTraining.Size = New System.Drawing.Size(772, 506)
        Me.TabPageTraining.TabIndex = 0
        Me.TabPageTraining.Text = "Training"
        Me.TabPageTraining.UseVisualStyleBackColor = True
        '
        'TabPageErnaehrung
        '
        Me.TabPageErnaehrung.AutoScroll = True
        Me.TabPageErnaehrung.Controls.Add(Me.GroupBox1)
        Me.TabPageErnaehrung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageErnaehrung.Location = New System.Drawing.Point(4, 29)
        Me.TabPageErnaehrung.Name = "TabPageErnaehrung"
        Me.TabPageErnaehrung.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageErnaehrung.Size = New System.Drawing.Size(772, 506)
        Me.TabPageErnaehrung.TabIndex = 1
        Me.TabPageErnaehrung.Text = "Ernährung"
        Me.TabPageErnaehrung.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblError)
        Me.GroupBox1.Controls.Add(Me.KörpergewichtTextBox)
        Me.GroupBox1.Controls.Add(Me.Eiweiß_g_istTextBox)
        Me.GroupBox1.Controls.Add(Me.Fett_g_istTextBox)
        Me.GroupBox1.Controls.Add(Me.Fett_g_sollTextBox)
        Me.GroupBox1.Controls.Add(Me.Ernährung_kcal_SollTextBox)
        Me.GroupBox1.Controls.Add(Me.Eiweiß_g_kg_SollTextBox)
        Me.GroupBox1.Controls.Add(Me.Kohlenhydrate_g_sollTextBox)
        Me.GroupBox1.Controls.Add(Me.Eiweiß_g_sollTextBox)
        Me.GroupBox1.Controls.Add(Me.Kategorie_sollTextBox)
        Me.GroupBox1.Controls.Add(Eiweiß_g_istLabel)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Ernährung_kcal_IstTextBox)
        Me.GroupBox1.Controls.Add(Me.Eiweiß_g_kg_IstTextBox1)
        Me.GroupBox1.Controls.Add(Me.Kohlenhydrate_g_IstTextBox1)
        Me.GroupBox1.Controls.Add(Me.Kategorie_istComboBox1)
        Me.GroupBox1.Controls.Add(Me.btnErnaehrungSpeichern)
        Me.GroupBox1.Controls.Add(Me.BemerkungTextBox1)
        Me.GroupBox1.Controls.Add(Fett_g_sollLabel)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Kategorie_sollLabel)
        Me.GroupBox1.Controls.Add(Kohlenhydrate_g_sollLabel)
        Me.GroupBox1.Controls.Add(Ernährung_kcal_SollLabel)
        Me.GroupBox1.Controls.Add(Eiweiß_g_kg_SollLabel)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(766, 500)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ernährung"
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.ForeColor = System.Drawing.Color.Red
        Me.lblError.Location = New System.Drawing.Point(394, 198)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(282, 15)
        Me.lblError.TabIndex = 53
        Me.lblError.Text = "Passen Sie die Makronährstoffe entsprechend an !"
        Me.lblError.Visible = False
        '
        'KörpergewichtTextBox
        '
        Me.KörpergewichtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Körpergewicht", True))
        Me.KörpergewichtTextBox.Enabled = False
        Me.KörpergewichtTextBox.ForeColor = System.Drawing.Color.Black
        Me.KörpergewichtTextBox.Location = New System.Drawing.Point(559, 139)
        Me.KörpergewichtTextBox.Name = "KörpergewichtTextBox"
        Me.KörpergewichtTextBox.Size = New System.Drawing.Size(58, 21)
        Me.KörpergewichtTextBox.TabIndex = 52
        Me.KörpergewichtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ErnährungDatenBindingSource
        '
        Me.ErnährungDatenBindingSource.DataSource = GetType(Peak_Log.ErnährungDaten)
        '
        'Eiweiß_g_istTextBox
        '
        Me.Eiweiß_g_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Eiweiß_g_ist", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
        Me.Eiweiß_g_istTextBox.Enabled = False
        Me.Eiweiß_g_istTextBox.ForeColor = System.Drawing.Color.Black
        Me.Eiweiß_g_istTextBox.Location = New System.Drawing.Point(313, 83)
        Me.Eiweiß_g_istTextBox.Name = "Eiweiß_g_istTextBox"
        Me.Eiweiß_g_istTextBox.Size = New System.Drawing.Size(52, 21)
        Me.Eiweiß_g_istTextBox.TabIndex = 51
        Me.Eiweiß_g_istTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fett_g_istTextBox
        '
        Me.Fett_g_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Fett_g_ist", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.Fett_g_istTextBox.Enabled = False
        Me.Fett_g_istTextBox.ForeColor = System.Drawing.Color.Black
        Me.Fett_g_istTextBox.Location = New System.Drawing.Point(313, 195)
        Me.Fett_g_istTextBox.Name = "Fett_g_istTextBox"
        Me.Fett_g_istTextBox.Size = New System.Drawing.Size(52, 21)
        Me.Fett_g_istTextBox.TabIndex = 5
        Me.Fett_g_istTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Fett_g_sollTextBox
        '
        Me.Fett_g_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Fett_g_soll", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.Fett_g_sollTextBox.Enabled = False
        Me.Fett_g_sollTextBox.ForeColor = System.Drawing.Color.Black
        Me.Fett_g_sollTextBox.Location = New System.Drawing.Point(176, 195)
        Me.Fett_g_sollTextBox.Name = "Fett_g_sollTextBox"
        Me.Fett_g_sollTextBox.Size = New System.Drawing.Size(58, 21)
        Me.Fett_g_sollTextBox.TabIndex = 49
        Me.Fett_g_sollTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ernährung_kcal_SollTextBox
        '
        Me.Ernährung_kcal_SollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Ernährung_kcal_Soll", True))
        Me.Ernährung_kcal_SollTextBox.Enabled = False
        Me.Ernährung_kcal_SollTextBox.ForeColor = System.Drawing.Color.Black
        Me.Ernährung_kcal_SollTextBox.Location = New System.Drawing.Point(176, 166)
        Me.Ernährung_kcal_SollTextBox.Name = "Ernährung_kcal_SollTextBox"
        Me.Ernährung_kcal_SollTextBox.Size = New System.Drawing.Size(58, 21)
        Me.Ernährung_kcal_SollTextBox.TabIndex = 48
        Me.Ernährung_kcal_SollTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Eiweiß_g_kg_SollTextBox
        '
        Me.Eiweiß_g_kg_SollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Eiweiß_g_kg_Soll", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N1"))
        Me.Eiweiß_g_kg_SollTextBox.Enabled = False
        Me.Eiweiß_g_kg_SollTextBox.ForeColor = System.Drawing.Color.Black
        Me.Eiweiß_g_kg_SollTextBox.Location = New System.Drawing.Point(176, 139)
        Me.Eiweiß_g_kg_SollTextBox.Name = "Eiweiß_g_kg_SollTextBox"
        Me.Eiweiß_g_kg_SollTextBox.Size = New System.Drawing.Size(58, 21)
        Me.Eiweiß_g_kg_SollTextBox.TabIndex = 47
        Me.Eiweiß_g_kg_SollTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Kohlenhydrate_g_sollTextBox
        '
        Me.Kohlenhydrate_g_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Kohlenhydrate_g_soll", True))
        Me.Kohlenhydrate_g_sollTextBox.Enabled = False
        Me.Kohlenhydrate_g_sollTextBox.ForeColor = System.Drawing.Color.Black
        Me.Kohlenhydrate_g_sollTextBox.Location = New System.Drawing.Point(176, 111)
        Me.Kohlenhydrate_g_sollTextBox.Name = "Kohlenhydrate_g_sollTextBox"
        Me.Kohlenhydrate_g_sollTextBox.Size = New System.Drawing.Size(58, 21)
        Me.Kohlenhydrate_g_sollTextBox.TabIndex = 46
        Me.Kohlenhydrate_g_sollTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Eiweiß_g_sollTextBox
        '
        Me.Eiweiß_g_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Eiweiß_g_soll", True))
        Me.Eiweiß_g_sollTextBox.Enabled = False
        Me.Eiweiß_g_sollTextBox.ForeColor = System.Drawing.Color.Black
        Me.Eiweiß_g_sollTextBox.Location = New System.Drawing.Point(176, 83)
        Me.Eiweiß_g_sollTextBox.Name = "Eiweiß_g_sollTextBox"
        Me.Eiweiß_g_sollTextBox.Size = New System.Drawing.Size(58, 21)
        Me.Eiweiß_g_sollTextBox.TabIndex = 45
        Me.Eiweiß_g_sollTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Kategorie_sollTextBox
        '
        Me.Kategorie_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Kategorie_soll", True))
        Me.Kategorie_sollTextBox.Enabled = False
        Me.Kategorie_sollTextBox.ForeColor = System.Drawing.Color.Black
        Me.Kategorie_sollTextBox.Location = New System.Drawing.Point(176, 55)
        Me.Kategorie_sollTextBox.Name = "Kategorie_sollTextBox"
        Me.Kategorie_sollTextBox.Size = New System.Drawing.Size(131, 21)
        Me.Kategorie_sollTextBox.TabIndex = 44
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(394, 142)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(159, 15)
        Me.Label19.TabIndex = 43
        Me.Label19.Text = "Berechnungsbasis Gewicht:"
        '
        'Ernährung_kcal_IstTextBox
        '
        Me.Ernährung_kcal_IstTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Ernährung_kcal_Ist", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N0"))
        Me.Ernährung_kcal_IstTextBox.Location = New System.Drawing.Point(313, 166)
        Me.Ernährung_kcal_IstTextBox.Name = "Ernährung_kcal_IstTextBox"
        Me.Ernährung_kcal_IstTextBox.Size = New System.Drawing.Size(52, 21)
        Me.Ernährung_kcal_IstTextBox.TabIndex = 4
        Me.Ernährung_kcal_IstTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Eiweiß_g_kg_IstTextBox1
        '
        Me.Eiweiß_g_kg_IstTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Eiweiß_g_kg_Ist", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N1"))
        Me.Eiweiß_g_kg_IstTextBox1.Location = New System.Drawing.Point(313, 139)
        Me.Eiweiß_g_kg_IstTextBox1.Name = "Eiweiß_g_kg_IstTextBox1"
        Me.Eiweiß_g_kg_IstTextBox1.Size = New System.Drawing.Size(52, 21)
        Me.Eiweiß_g_kg_IstTextBox1.TabIndex = 3
        Me.Eiweiß_g_kg_IstTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Kohlenhydrate_g_IstTextBox1
        '
        Me.Kohlenhydrate_g_IstTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Kohlenhydrate_g_Ist", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "00", "N0"))
        Me.Kohlenhydrate_g_IstTextBox1.Location = New System.Drawing.Point(313, 111)
        Me.Kohlenhydrate_g_IstTextBox1.Name = "Kohlenhydrate_g_IstTextBox1"
        Me.Kohlenhydrate_g_IstTextBox1.Size = New System.Drawing.Size(52, 21)
        Me.Kohlenhydrate_g_IstTextBox1.TabIndex = 2
        Me.Kohlenhydrate_g_IstTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Kategorie_istComboBox1
        '
        Me.Kategorie_istComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Kategorie_ist", True))
        Me.Kategorie_istComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ErnährungDatenBindingSource, "Kategorie_ist", True))
        Me.Kategorie_istComboBox1.DataSource = Me.ErnährungsKatBindingSource
        Me.Kategorie_istComboBox1.DisplayMember = "Kategorie"
        Me.Kategorie_istComboBox1.FormattingEnabled = True
        Me.Kategorie_istComboBox1.Location = New System.Drawing.Point(313, 55)
        Me.Kategorie_istComboBox1.Name = "Kategorie_istComboBox1"
        Me.Kategorie_istComboBox1.Size = New System.Drawing.Size(173, 23)
        Me.Kategorie_istComboBox1.TabIndex = 1
        Me.Kategorie_istComboBox1.ValueMember = "Kategorie"
        '
        'ErnährungsKatBindingSource
        '
        Me.ErnährungsKatBindingSource.DataMember = "ErnährungsKat"
        Me.ErnährungsKatBindingSource.DataSource = Me.DsVorlagen
        '
        'DsVorlagen
        '
        Me.DsVorlagen.DataSetName = "dsVorlagen"
        Me.DsVorlagen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnErnaehrungSpeichern
        '
        Me.btnErnaehrungSpeichern.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnErnaehrungSpeichern.Enabled = False
        Me.btnErnaehrungSpeichern.Location = New System.Drawing.Point(646, 359)
        Me.btnErnaehrungSpeichern.Name = "btnErnaehrungSpeichern"
        Me.btnErnaehrungSpeichern.Size = New System.Drawing.Size(115, 33)
        Me.btnErnaehrungSpeichern.TabIndex = 7
        Me.btnErnaehrungSpeichern.Text = "speichern"
        Me.btnErnaehrungSpeichern.UseVisualStyleBackColor = True
        '
        'BemerkungTextBox1
        '
        Me.BemerkungTextBox1.AcceptsReturn = True
        Me.BemerkungTextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BemerkungTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ErnährungDatenBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox1.Location = New System.Drawing.Point(16, 246)
        Me.BemerkungTextBox1.MaxLength = 500
        Me.BemerkungTextBox1.Multiline = True
        Me.BemerkungTextBox1.Name = "BemerkungTextBox1"
        Me.BemerkungTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemerkungTextBox1.Size = New System.Drawing.Size(349, 129)
        Me.BemerkungTextBox1.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 15)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Bemerkung:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(310, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Istwerte:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(173, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 15)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Sollwerte:"
        '
        'TabPageSupplemente
        '
        Me.TabPageSupplemente.AutoScroll = True
        Me.TabPageSupplemente.Controls.Add(Me.GroupBox2)
        Me.TabPageSupplemente.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageSupplemente.Location = New System.Drawing.Point(4, 29)
        Me.TabPageSupplemente.Name = "TabPageSupplemente"
        Me.TabPageSupplemente.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSupplemente.Size = New System.Drawing.Size(772, 506)
        Me.TabPageSupplemente.TabIndex = 3
        Me.TabPageSupplemente.Text = "Supplemente"
        Me.TabPageSupplemente.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtBemerkung_Supplement)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.btnSpeichernBemerk_Supp)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.btnLöscheSupplement)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.lsvSupplemente_ist)
        Me.GroupBox2.Controls.Add(Me.lsvSupplemente_soll)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(766, 500)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Supplemente"
        '
        'txtBemerkung_Supplement
        '
        Me.txtBemerkung_Supplement.AcceptsReturn = True
        Me.txtBemerkung_Supplement.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Bemerkung_Supplement", True))
        Me.txtBemerkung_Supplement.Location = New System.Drawing.Point(401, 179)
        Me.txtBemerkung_Supplement.MaxLength = 500
        Me.txtBemerkung_Supplement.Multiline = True
        Me.txtBemerkung_Supplement.Name = "txtBemerkung_Supplement"
        Me.txtBemerkung_Supplement.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBemerkung_Supplement.Size = New System.Drawing.Size(230, 97)
        Me.txtBemerkung_Supplement.TabIndex = 16
        '
        'TageBindingSource
        '
        Me.TageBindingSource.DataMember = "Tage"
        Me.TageBindingSource.DataSource = Me.ZyklenBindingSource
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(398, 161)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 15)
        Me.Label17.TabIndex = 15
        Me.Label17.Text = "Bemerkung"
        '
        'btnSpeichernBemerk_Supp
        '
        Me.btnSpeichernBemerk_Supp.Enabled = False
        Me.btnSpeichernBemerk_Supp.Location = New System.Drawing.Point(556, 282)
        Me.btnSpeichernBemerk_Supp.Name = "btnSpeichernBemerk_Supp"
        Me.btnSpeichernBemerk_Supp.Size = New System.Drawing.Size(75, 23)
        Me.btnSpeichernBemerk_Supp.TabIndex = 14
        Me.btnSpeichernBemerk_Supp.Text = "speichern"
        Me.btnSpeichernBemerk_Supp.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cboSupplemente)
        Me.GroupBox6.Controls.Add(Me.btnSupplementHinzufügen)
        Me.GroupBox6.Controls.Add(Me.lblSuppEinheit)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.txtSuppMenge)
        Me.GroupBox6.Location = New System.Drawing.Point(21, 331)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(354, 114)
        Me.GroupBox6.TabIndex = 13
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Supplement hinzufügen"
        '
        'cboSupplemente
        '
        Me.cboSupplemente.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboSupplemente.DataSource = Me.SupplementeBindingSource
        Me.cboSupplemente.DisplayMember = "Produktname"
        Me.cboSupplemente.FormattingEnabled = True
        Me.cboSupplemente.Location = New System.Drawing.Point(100, 34)
        Me.cboSupplemente.Name = "cboSupplemente"
        Me.cboSupplemente.Size = New System.Drawing.Size(204, 23)
        Me.cboSupplemente.TabIndex = 2
        Me.cboSupplemente.ValueMember = "Produktname"
        '
        'SupplementeBindingSource
        '
        Me.SupplementeBindingSource.DataMember = "Supplemente"
        Me.SupplementeBindingSource.DataSource = Me.DsVorlagen
        '
        'btnSupplementHinzufügen
        '
        Me.btnSupplementHinzufügen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSupplementHinzufügen.Enabled = False
        Me.btnSupplementHinzufügen.Location = New System.Drawing.Point(219, 65)
        Me.btnSupplementHinzufügen.Name = "btnSupplementHinzufügen"
        Me.btnSupplementHinzufügen.Size = New System.Drawing.Size(85, 23)
        Me.btnSupplementHinzufügen.TabIndex = 1
        Me.btnSupplementHinzufügen.Text = "hinzufügen"
        Me.btnSupplementHinzufügen.UseVisualStyleBackColor = True
        '
        'lblSuppEinheit
        '
        Me.lblSuppEinheit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSuppEinheit.AutoSize = True
        Me.lblSuppEinheit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SupplementeBindingSource, "Einheit", True))
        Me.lblSuppEinheit.Location = New System.Drawing.Point(176, 69)
        Me.lblSuppEinheit.Name = "lblSuppEinheit"
        Me.lblSuppEinheit.Size = New System.Drawing.Size(0, 15)
        Me.lblSuppEinheit.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Produktname:"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(45, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 15)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Menge:"
        '
        'txtSuppMenge
        '
        Me.txtSuppMenge.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSuppMenge.Location = New System.Drawing.Point(100, 66)
        Me.txtSuppMenge.Name = "txtSuppMenge"
        Me.txtSuppMenge.Size = New System.Drawing.Size(59, 21)
        Me.txtSuppMenge.TabIndex = 5
        Me.txtSuppMenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnLöscheSupplement
        '
        Me.btnLöscheSupplement.Enabled = False
        Me.btnLöscheSupplement.Location = New System.Drawing.Point(300, 282)
        Me.btnLöscheSupplement.Name = "btnLöscheSupplement"
        Me.btnLöscheSupplement.Size = New System.Drawing.Size(75, 23)
        Me.btnLöscheSupplement.TabIndex = 12
        Me.btnLöscheSupplement.Text = "löschen"
        Me.btnLöscheSupplement.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 161)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(19, 15)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Ist"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(28, 15)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Soll"
        '
        'lsvSupplemente_ist
        '
        Me.lsvSupplemente_ist.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lsvSupplemente_ist.FullRowSelect = True
        Me.lsvSupplemente_ist.Location = New System.Drawing.Point(21, 179)
        Me.lsvSupplemente_ist.Name = "lsvSupplemente_ist"
        Me.lsvSupplemente_ist.Size = New System.Drawing.Size(354, 97)
        Me.lsvSupplemente_ist.TabIndex = 8
        Me.lsvSupplemente_ist.UseCompatibleStateImageBehavior = False
        Me.lsvSupplemente_ist.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Produktname"
        Me.ColumnHeader4.Width = 231
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Menge"
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Einheit"
        Me.ColumnHeader6.Width = 58
        '
        'lsvSupplemente_soll
        '
        Me.lsvSupplemente_soll.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lsvSupplemente_soll.Location = New System.Drawing.Point(21, 45)
        Me.lsvSupplemente_soll.Name = "lsvSupplemente_soll"
        Me.lsvSupplemente_soll.Size = New System.Drawing.Size(354, 97)
        Me.lsvSupplemente_soll.TabIndex = 7
        Me.lsvSupplemente_soll.UseCompatibleStateImageBehavior = False
        Me.lsvSupplemente_soll.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Produktname"
        Me.ColumnHeader1.Width = 230
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Menge"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Einheit"
        '
        'TabPageMental
        '
        Me.TabPageMental.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPageMental.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPageMental.Location = New System.Drawing.Point(4, 29)
        Me.TabPageMental.Name = "TabPageMental"
        Me.TabPageMental.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMental.Size = New System.Drawing.Size(772, 506)
        Me.TabPageMental.TabIndex = 2
        Me.TabPageMental.Text = "Mental-Power"
        Me.TabPageMental.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnErfolgsjounalSpeichern, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(766, 500)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Allgemeine_VerfassungNumericUpDown)
        Me.GroupBox4.Controls.Add(Me.PicAllgemein)
        Me.GroupBox4.Controls.Add(Me.PicSchlaf)
        Me.GroupBox4.Controls.Add(Me.SchlafqualitätNumericUpDown)
        Me.GroupBox4.Controls.Add(Me.EntspannungTextBox)
        Me.GroupBox4.Controls.Add(Me.NachtruheTextBox)
        Me.GroupBox4.Controls.Add(Me.BemerkungTextBox)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox4.Location = New System.Drawing.Point(386, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(377, 464)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Mein Tag"
        '
        'Allgemeine_VerfassungNumericUpDown
        '
        Me.Allgemeine_VerfassungNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TageBindingSource, "Allgemeine_Verfassung", True))
        Me.Allgemeine_VerfassungNumericUpDown.Location = New System.Drawing.Point(253, 83)
        Me.Allgemeine_VerfassungNumericUpDown.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Allgemeine_VerfassungNumericUpDown.Name = "Allgemeine_VerfassungNumericUpDown"
        Me.Allgemeine_VerfassungNumericUpDown.Size = New System.Drawing.Size(32, 21)
        Me.Allgemeine_VerfassungNumericUpDown.TabIndex = 8
        Me.Allgemeine_VerfassungNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PicAllgemein
        '
        Me.PicAllgemein.Location = New System.Drawing.Point(216, 82)
        Me.PicAllgemein.Name = "PicAllgemein"
        Me.PicAllgemein.Size = New System.Drawing.Size(23, 23)
        Me.PicAllgemein.TabIndex = 15
        Me.PicAllgemein.TabStop = False
        '
        'PicSchlaf
        '
        Me.PicSchlaf.Location = New System.Drawing.Point(216, 25)
        Me.PicSchlaf.Name = "PicSchlaf"
        Me.PicSchlaf.Size = New System.Drawing.Size(23, 24)
        Me.PicSchlaf.TabIndex = 14
        Me.PicSchlaf.TabStop = False
        '
        'SchlafqualitätNumericUpDown
        '
        Me.SchlafqualitätNumericUpDown.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TageBindingSource, "Schlafqualitaet", True))
        Me.SchlafqualitätNumericUpDown.Location = New System.Drawing.Point(253, 25)
        Me.SchlafqualitätNumericUpDown.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.SchlafqualitätNumericUpDown.Name = "SchlafqualitätNumericUpDown"
        Me.SchlafqualitätNumericUpDown.Size = New System.Drawing.Size(32, 21)
        Me.SchlafqualitätNumericUpDown.TabIndex = 6
        Me.SchlafqualitätNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'EntspannungTextBox
        '
        Me.EntspannungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Entspannung", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.EntspannungTextBox.Location = New System.Drawing.Point(253, 112)
        Me.EntspannungTextBox.Name = "EntspannungTextBox"
        Me.EntspannungTextBox.Size = New System.Drawing.Size(32, 21)
        Me.EntspannungTextBox.TabIndex = 9
        Me.EntspannungTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NachtruheTextBox
        '
        Me.NachtruheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Nachtruhe", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.NachtruheTextBox.Location = New System.Drawing.Point(253, 54)
        Me.NachtruheTextBox.Name = "NachtruheTextBox"
        Me.NachtruheTextBox.Size = New System.Drawing.Size(32, 21)
        Me.NachtruheTextBox.TabIndex = 7
        Me.NachtruheTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.AcceptsReturn = True
        Me.BemerkungTextBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(9, 181)
        Me.BemerkungTextBox.MaxLength = 500
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemerkungTextBox.Size = New System.Drawing.Size(362, 123)
        Me.BemerkungTextBox.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 163)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(125, 15)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Bemerkung zum Tag:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(49, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(171, 15)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Entspannung / Mentaltraining:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(213, 15)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Allgemeine Verfassung / Energielevel:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(144, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 15)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Schlafdauer:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(136, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Schlafqualität:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.picUnter)
        Me.GroupBox3.Controls.Add(Feld5Label)
        Me.GroupBox3.Controls.Add(Me.Feld5TextBox)
        Me.GroupBox3.Controls.Add(Feld4Label)
        Me.GroupBox3.Controls.Add(Me.Feld4TextBox)
        Me.GroupBox3.Controls.Add(Feld3Label)
        Me.GroupBox3.Controls.Add(Me.Feld3TextBox)
        Me.GroupBox3.Controls.Add(Feld2Label)
        Me.GroupBox3.Controls.Add(Me.Feld2TextBox)
        Me.GroupBox3.Controls.Add(Feld1Label)
        Me.GroupBox3.Controls.Add(Me.Feld1TextBox)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(377, 464)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Erfolgsjournal"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(27, 227)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 15)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Unterschrift:"
        '
        'picUnter
        '
        Me.picUnter.Image = CType(resources.GetObject("picUnter.Image"), System.Drawing.Image)
        Me.picUnter.Location = New System.Drawing.Point(30, 245)
        Me.picUnter.Name = "picUnter"
        Me.picUnter.Size = New System.Drawing.Size(160, 120)
        Me.picUnter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picUnter.TabIndex = 16
        Me.picUnter.TabStop = False
        '
        'Feld5TextBox
        '
        Me.Feld5TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Feld5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Feld5", True))
        Me.Feld5TextBox.Location = New System.Drawing.Point(30, 163)
        Me.Feld5TextBox.MaxLength = 40
        Me.Feld5TextBox.Name = "Feld5TextBox"
        Me.Feld5TextBox.Size = New System.Drawing.Size(325, 21)
        Me.Feld5TextBox.TabIndex = 5
        '
        'Feld4TextBox
        '
        Me.Feld4TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Feld4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Feld4", True))
        Me.Feld4TextBox.Location = New System.Drawing.Point(30, 136)
        Me.Feld4TextBox.MaxLength = 40
        Me.Feld4TextBox.Name = "Feld4TextBox"
        Me.Feld4TextBox.Size = New System.Drawing.Size(325, 21)
        Me.Feld4TextBox.TabIndex = 4
        '
        'Feld3TextBox
        '
        Me.Feld3TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Feld3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Feld3", True))
        Me.Feld3TextBox.Location = New System.Drawing.Point(30, 109)
        Me.Feld3TextBox.MaxLength = 40
        Me.Feld3TextBox.Name = "Feld3TextBox"
        Me.Feld3TextBox.Size = New System.Drawing.Size(325, 21)
        Me.Feld3TextBox.TabIndex = 3
        '
        'Feld2TextBox
        '
        Me.Feld2TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Feld2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Feld2", True))
        Me.Feld2TextBox.Location = New System.Drawing.Point(30, 82)
        Me.Feld2TextBox.MaxLength = 40
        Me.Feld2TextBox.Name = "Feld2TextBox"
        Me.Feld2TextBox.Size = New System.Drawing.Size(325, 21)
        Me.Feld2TextBox.TabIndex = 2
        '
        'Feld1TextBox
        '
        Me.Feld1TextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Feld1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TageBindingSource, "Feld1", True))
        Me.Feld1TextBox.Location = New System.Drawing.Point(30, 57)
        Me.Feld1TextBox.MaxLength = 40
        Me.Feld1TextBox.Name = "Feld1TextBox"
        Me.Feld1TextBox.Size = New System.Drawing.Size(325, 21)
        Me.Feld1TextBox.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(202, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Meine 5 größten Erfolge des Tages:"
        '
        'btnErfolgsjounalSpeichern
        '
        Me.btnErfolgsjounalSpeichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnErfolgsjounalSpeichern.Enabled = False
        Me.btnErfolgsjounalSpeichern.Location = New System.Drawing.Point(671, 473)
        Me.btnErfolgsjounalSpeichern.Name = "btnErfolgsjounalSpeichern"
        Me.btnErfolgsjounalSpeichern.Size = New System.Drawing.Size(92, 24)
        Me.btnErfolgsjounalSpeichern.TabIndex = 18
        Me.btnErfolgsjounalSpeichern.Text = "speichern"
        Me.btnErfolgsjounalSpeichern.UseVisualStyleBackColor = True
        '
        'TabPageTagebuch
        '
        Me.TabPageTagebuch.Controls.Add(Me.btnaktiverTag)
        Me.TabPageTagebuch.Controls.Add(Me.btnTagebuchSpeichern)
        Me.TabPageTagebuch.Controls.Add(Me.Button1)
        Me.TabPageTagebuch.Controls.Add(Me.GroupBox5)
        Me.TabPageTagebuch.Location = New System.Drawing.Point(4, 29)
        Me.TabPageTagebuch.Name = "TabPageTagebuch"
        Me.TabPageTagebuch.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageTagebuch.Size = New System.Drawing.Size(772, 506)
        Me.TabPageTagebuch.TabIndex = 4
        Me.TabPageTagebuch.Text = "Tagebuch"
        Me.TabPageTagebuch.UseVisualStyleBackColor = True
        '
        'btnaktiverTag
        '
        Me.btnaktiverTag.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnaktiverTag.Location = New System.Drawing.Point(529, 443)
        Me.btnaktiverTag.Name = "btnaktiverTag"
        Me.btnaktiverTag.Size = New System.Drawing.Size(144, 23)
        Me.btnaktiverTag.TabIndex = 6
        Me.btnaktiverTag.Text = "gehe zum aktiven Tag"
        Me.btnaktiverTag.UseVisualStyleBackColor = True
        '
        'btnTagebuchSpeichern
        '
        Me.btnTagebuchSpeichern.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTagebuchSpeichern.Location = New System.Drawing.Point(679, 443)
        Me.btnTagebuchSpeichern.Name = "btnTagebuchSpeichern"
        Me.btnTagebuchSpeichern.Size = New System.Drawing.Size(87, 23)
        Me.btnTagebuchSpeichern.TabIndex = 5
        Me.btnTagebuchSpeichern.Text = "speichern"
        Me.btnTagebuchSpeichern.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(9, 444)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(251, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "mit externem Programm bearbeiten"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.RichTextBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(760, 432)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Tagebuch:"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(3, 17)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(754, 412)
        Me.RichTextBox1.TabIndex = 2
        Me.RichTextBox1.Text = ""
        '
        'imgListTraining
        '
        Me.imgListTraining.ImageStream = CType(resources.GetObject("imgListTraining.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListTraining.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListTraining.Images.SetKeyName(0, "rot_aufweiss.gif")
        Me.imgListTraining.Images.SetKeyName(1, "orange_aufweiss.gif")
        Me.imgListTraining.Images.SetKeyName(2, "blau_aufweiss.gif")
        Me.imgListTraining.Images.SetKeyName(3, "gruen_aufweiss.gif")
        Me.imgListTraining.Images.SetKeyName(4, "trainingseinheit.gif")
        Me.imgListTraining.Images.SetKeyName(5, "blind.gif")
        Me.imgListTraining.Images.SetKeyName(6, "tag.gif")
        Me.imgListTraining.Images.SetKeyName(7, "folder_zu.png")
        Me.imgListTraining.Images.SetKeyName(8, "folder_offen.png")
        '
        'SupplementReiheBindingSource_ist
        '
        Me.SupplementReiheBindingSource_ist.DataSource = GetType(Peak_Log.SupplementReihe)
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'ImgSmilies
        '
        Me.ImgSmilies.ImageStream = CType(resources.GetObject("ImgSmilies.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgSmilies.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgSmilies.Images.SetKeyName(0, "cheesy.gif")
        Me.ImgSmilies.Images.SetKeyName(1, "kiss.gif")
        Me.ImgSmilies.Images.SetKeyName(2, "3 tongue.gif")
        Me.ImgSmilies.Images.SetKeyName(3, "4 undecided.gif")
        Me.ImgSmilies.Images.SetKeyName(4, "embarassed.gif")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.DataSource = Me.TageBindingSource
        '
        'Produktname
        '
        Me.Produktname.Name = "Produktname"
        '
        'Einheit
        '
        Me.Einheit.Name = "Einheit"
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'ErrorProvider3
        '
        Me.ErrorProvider3.ContainerControl = Me
        Me.ErrorProvider3.DataSource = Me.ErnährungDatenBindingSource
        '
        'ProduktnameDataGridViewTextBoxColumn1
        '
        Me.ProduktnameDataGridViewTextBoxColumn1.DataPropertyName = "Produktname"
        Me.ProduktnameDataGridViewTextBoxColumn1.HeaderText = "Produktname"
        Me.ProduktnameDataGridViewTextBoxColumn1.Name = "ProduktnameDataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Produktname"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Produktname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'CMenuStrip1
        '
        Me.CMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.CMenuStrip1.Name = "CMenuStrip1"
        Me.CMenuStrip1.Size = New System.Drawing.Size(210, 158)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Enabled = False
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.add
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem2.Text = "Tag einfügen"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Enabled = False
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.del_kl
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem3.Text = "Tag löschen"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Enabled = False
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.add
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem4.Text = "Trainingseinheit einfügen"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Enabled = False
        Me.ToolStripMenuItem5.Image = My.Resources.Resources.del_kl
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem5.Text = "Trainingseinheit löschen"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Enabled = False
        Me.ToolStripMenuItem6.Image = My.Resources.Resources.add
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem6.Text = "Übung einfügen"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Enabled = False
        Me.ToolStripMenuItem7.Image = My.Resources.Resources.del_kl
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(209, 22)
        Me.ToolStripMenuItem7.Text = "Übung löschen"
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.Size = New System.Drawing.Size(594, 483)
        '
        'ucTraining
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "ucTraining"
        Me.Size = New System.Drawing.Size(1109, 636)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        Me.SplitContainer2.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ZyklenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageErnaehrung.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErnährungDatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErnährungsKatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVorlagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSupplemente.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.TageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.SupplementeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageMental.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Allgemeine_VerfassungNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicAllgemein, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSchlaf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchlafqualitätNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.picUnter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageTagebuch.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.SupplementReiheBindingSource_ist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
