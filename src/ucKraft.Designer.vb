<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucKraft
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim BemerkungLabel As System.Windows.Forms.Label
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.KraftÜbungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblEinheit = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSpeichern = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Leistung_istTextBox = New System.Windows.Forms.TextBox()
        Me.Leistung_sollTextBox = New System.Windows.Forms.TextBox()
        Me.Pause_sollTextBox = New System.Windows.Forms.TextBox()
        Me.Pause_istTextBox = New System.Windows.Forms.TextBox()
        Me.Wh_sollTextBox = New System.Windows.Forms.TextBox()
        Me.Wh_istTextBox = New System.Windows.Forms.TextBox()
        Me.Satz_sollTextBox = New System.Windows.Forms.TextBox()
        Me.Satz_istTextBox = New System.Windows.Forms.TextBox()
        Me.pnlKraftinfo = New System.Windows.Forms.Panel()
        Me.lblÜbung = New System.Windows.Forms.Label()
        Me.lblKategorie = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        BemerkungLabel = New System.Windows.Forms.Label()
        CType(Me.KraftÜbungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKraftinfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'BemerkungLabel
        '
        BemerkungLabel.AutoSize = True
        BemerkungLabel.Location = New System.Drawing.Point(88, 222)
        BemerkungLabel.Name = "BemerkungLabel"
        BemerkungLabel.Size = New System.Drawing.Size(64, 13)
        BemerkungLabel.TabIndex = 16
        BemerkungLabel.Text = "Bemerkung:"
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.AcceptsReturn = True
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(156, 222)
        Me.BemerkungTextBox.MaxLength = 500
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemerkungTextBox.Size = New System.Drawing.Size(430, 97)
        Me.BemerkungTextBox.TabIndex = 10
        '
        'KraftÜbungBindingSource
        '
        Me.KraftÜbungBindingSource.DataSource = GetType(Peak_Log.KraftÜbung)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(153, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Soll:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(383, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Ist:"
        '
        'lblEinheit
        '
        Me.lblEinheit.Location = New System.Drawing.Point(23, 111)
        Me.lblEinheit.Name = "lblEinheit"
        Me.lblEinheit.Size = New System.Drawing.Size(126, 15)
        Me.lblEinheit.TabIndex = 19
        Me.lblEinheit.Text = "                                       "
        Me.lblEinheit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(110, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Sätze:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(110, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Pause:"
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Location = New System.Drawing.Point(511, 325)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(75, 23)
        Me.btnSpeichern.TabIndex = 11
        Me.btnSpeichern.Text = "speichern"
        Me.btnSpeichern.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.DataSource = Me.KraftÜbungBindingSource
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(474, 183)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(112, 13)
        Me.LinkLabel1.TabIndex = 9
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Sollwerte übernehmen"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.CausesValidation = False
        Me.Label8.Location = New System.Drawing.Point(13, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(139, 13)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Trainingsgewicht - Leistung:"
        '
        'Leistung_istTextBox
        '
        Me.Leistung_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Leistung_ist", True))
        Me.Leistung_istTextBox.Location = New System.Drawing.Point(386, 160)
        Me.Leistung_istTextBox.MaxLength = 100
        Me.Leistung_istTextBox.Name = "Leistung_istTextBox"
        Me.Leistung_istTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Leistung_istTextBox.TabIndex = 8
        '
        'Leistung_sollTextBox
        '
        Me.Leistung_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Leistung_soll", True))
        Me.Leistung_sollTextBox.Location = New System.Drawing.Point(156, 160)
        Me.Leistung_sollTextBox.MaxLength = 100
        Me.Leistung_sollTextBox.Name = "Leistung_sollTextBox"
        Me.Leistung_sollTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Leistung_sollTextBox.TabIndex = 4
        '
        'Pause_sollTextBox
        '
        Me.Pause_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Pause_soll", True))
        Me.Pause_sollTextBox.Location = New System.Drawing.Point(156, 134)
        Me.Pause_sollTextBox.MaxLength = 100
        Me.Pause_sollTextBox.Name = "Pause_sollTextBox"
        Me.Pause_sollTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Pause_sollTextBox.TabIndex = 3
        '
        'Pause_istTextBox
        '
        Me.Pause_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Pause_ist", True))
        Me.Pause_istTextBox.Location = New System.Drawing.Point(386, 135)
        Me.Pause_istTextBox.MaxLength = 100
        Me.Pause_istTextBox.Name = "Pause_istTextBox"
        Me.Pause_istTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Pause_istTextBox.TabIndex = 7
        '
        'Wh_sollTextBox
        '
        Me.Wh_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Wh_soll", True))
        Me.Wh_sollTextBox.Location = New System.Drawing.Point(156, 108)
        Me.Wh_sollTextBox.MaxLength = 100
        Me.Wh_sollTextBox.Name = "Wh_sollTextBox"
        Me.Wh_sollTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Wh_sollTextBox.TabIndex = 2
        '
        'Wh_istTextBox
        '
        Me.Wh_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Wh_ist", True))
        Me.Wh_istTextBox.Location = New System.Drawing.Point(386, 108)
        Me.Wh_istTextBox.MaxLength = 100
        Me.Wh_istTextBox.Name = "Wh_istTextBox"
        Me.Wh_istTextBox.Size = New System.Drawing.Size(200, 20)
        Me.Wh_istTextBox.TabIndex = 6
        '
        'Satz_sollTextBox
        '
        Me.Satz_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Satz_soll", True))
        Me.Satz_sollTextBox.Location = New System.Drawing.Point(156, 82)
        Me.Satz_sollTextBox.MaxLength = 20
        Me.Satz_sollTextBox.Name = "Satz_sollTextBox"
        Me.Satz_sollTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Satz_sollTextBox.TabIndex = 1
        '
        'Satz_istTextBox
        '
        Me.Satz_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KraftÜbungBindingSource, "Satz_ist", True))
        Me.Satz_istTextBox.Location = New System.Drawing.Point(386, 82)
        Me.Satz_istTextBox.MaxLength = 20
        Me.Satz_istTextBox.Name = "Satz_istTextBox"
        Me.Satz_istTextBox.Size = New System.Drawing.Size(50, 20)
        Me.Satz_istTextBox.TabIndex = 5
        '
        'pnlKraftinfo
        '
        Me.pnlKraftinfo.BackColor = System.Drawing.Color.LightCoral
        Me.pnlKraftinfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKraftinfo.Controls.Add(Me.lblÜbung)
        Me.pnlKraftinfo.Controls.Add(Me.lblKategorie)
        Me.pnlKraftinfo.Controls.Add(Me.Label6)
        Me.pnlKraftinfo.Controls.Add(Me.Label7)
        Me.pnlKraftinfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlKraftinfo.Location = New System.Drawing.Point(0, 0)
        Me.pnlKraftinfo.Name = "pnlKraftinfo"
        Me.pnlKraftinfo.Size = New System.Drawing.Size(754, 51)
        Me.pnlKraftinfo.TabIndex = 35
        '
        'lblÜbung
        '
        Me.lblÜbung.AutoSize = True
        Me.lblÜbung.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblÜbung.Location = New System.Drawing.Point(85, 24)
        Me.lblÜbung.Name = "lblÜbung"
        Me.lblÜbung.Size = New System.Drawing.Size(0, 17)
        Me.lblÜbung.TabIndex = 3
        '
        'lblKategorie
        '
        Me.lblKategorie.AutoSize = True
        Me.lblKategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKategorie.Location = New System.Drawing.Point(85, 2)
        Me.lblKategorie.Name = "lblKategorie"
        Me.lblKategorie.Size = New System.Drawing.Size(0, 17)
        Me.lblKategorie.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Übung:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 17)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Kategorie:"
        '
        'ucKraft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pnlKraftinfo)
        Me.Controls.Add(Me.Satz_istTextBox)
        Me.Controls.Add(Me.Satz_sollTextBox)
        Me.Controls.Add(Me.Wh_istTextBox)
        Me.Controls.Add(Me.Wh_sollTextBox)
        Me.Controls.Add(Me.Pause_istTextBox)
        Me.Controls.Add(Me.Pause_sollTextBox)
        Me.Controls.Add(Me.Leistung_sollTextBox)
        Me.Controls.Add(Me.Leistung_istTextBox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.btnSpeichern)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblEinheit)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(BemerkungLabel)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Name = "ucKraft"
        Me.Size = New System.Drawing.Size(754, 397)
        CType(Me.KraftÜbungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKraftinfo.ResumeLayout(False)
        Me.pnlKraftinfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblEinheit As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents KraftÜbungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Public WithEvents btnSpeichern As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Satz_istTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Satz_sollTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Wh_istTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Wh_sollTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pause_istTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Pause_sollTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Leistung_sollTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Leistung_istTextBox As System.Windows.Forms.TextBox
    Friend WithEvents pnlKraftinfo As System.Windows.Forms.Panel
    Friend WithEvents lblÜbung As System.Windows.Forms.Label
    Friend WithEvents lblKategorie As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
