<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAusdauer
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.AusdauerÜbungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnSpeichern = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.pnlAusdauerinfo = New System.Windows.Forms.Panel()
        Me.lblÜbung = New System.Windows.Forms.Label()
        Me.lblKategorie = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblEinheit = New System.Windows.Forms.Label()
        Me.Dauer_sollTextBox = New System.Windows.Forms.TextBox()
        Me.Leistung_sollTextBox = New System.Windows.Forms.TextBox()
        Me.Dauer_istTextBox = New System.Windows.Forms.TextBox()
        Me.Leistung_istTextBox = New System.Windows.Forms.TextBox()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.AusdauerÜbungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAusdauerinfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(68, 95)
        Label7.Name = "Dauer_sollLabel"
        Label7.Size = New System.Drawing.Size(39, 13)
        Label7.TabIndex = 2
        Label7.Text = "Dauer:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(43, 173)
        Label8.Name = "BemerkungLabel"
        Label8.Size = New System.Drawing.Size(64, 13)
        Label8.TabIndex = 13
        Label8.Text = "Bemerkung:"
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.AcceptsReturn = True
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AusdauerÜbungBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(108, 173)
        Me.BemerkungTextBox.MaxLength = 500
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemerkungTextBox.Size = New System.Drawing.Size(304, 110)
        Me.BemerkungTextBox.TabIndex = 14
        '
        'AusdauerÜbungBindingSource
        '
        Me.AusdauerÜbungBindingSource.DataSource = GetType(Peak_Log.AusdauerÜbung)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(265, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 13)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Ist:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(105, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Soll:"
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Location = New System.Drawing.Point(337, 289)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(75, 23)
        Me.btnSpeichern.TabIndex = 21
        Me.btnSpeichern.Text = "speichern"
        Me.btnSpeichern.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.DataSource = Me.AusdauerÜbungBindingSource
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(296, 141)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(112, 13)
        Me.LinkLabel1.TabIndex = 24
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Sollwerte übernehmen"
        '
        'pnlAusdauerinfo
        '
        Me.pnlAusdauerinfo.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pnlAusdauerinfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAusdauerinfo.Controls.Add(Me.lblÜbung)
        Me.pnlAusdauerinfo.Controls.Add(Me.lblKategorie)
        Me.pnlAusdauerinfo.Controls.Add(Me.Label4)
        Me.pnlAusdauerinfo.Controls.Add(Me.Label1)
        Me.pnlAusdauerinfo.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlAusdauerinfo.Location = New System.Drawing.Point(0, 0)
        Me.pnlAusdauerinfo.Name = "pnlAusdauerinfo"
        Me.pnlAusdauerinfo.Size = New System.Drawing.Size(586, 51)
        Me.pnlAusdauerinfo.TabIndex = 33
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Übung:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kategorie:"
        '
        'lblEinheit
        '
        Me.lblEinheit.Location = New System.Drawing.Point(6, 118)
        Me.lblEinheit.Name = "lblEinheit"
        Me.lblEinheit.Size = New System.Drawing.Size(101, 20)
        Me.lblEinheit.TabIndex = 34
        Me.lblEinheit.Text = "Leistung/Intervalle:"
        Me.lblEinheit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Dauer_sollTextBox
        '
        Me.Dauer_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AusdauerÜbungBindingSource, "Dauer_soll", True))
        Me.Dauer_sollTextBox.Location = New System.Drawing.Point(108, 92)
        Me.Dauer_sollTextBox.MaxLength = 100
        Me.Dauer_sollTextBox.Name = "Dauer_sollTextBox"
        Me.Dauer_sollTextBox.Size = New System.Drawing.Size(144, 20)
        Me.Dauer_sollTextBox.TabIndex = 35
        '
        'Leistung_sollTextBox
        '
        Me.Leistung_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AusdauerÜbungBindingSource, "Leistung_soll", True))
        Me.Leistung_sollTextBox.Location = New System.Drawing.Point(108, 118)
        Me.Leistung_sollTextBox.MaxLength = 100
        Me.Leistung_sollTextBox.Name = "Leistung_sollTextBox"
        Me.Leistung_sollTextBox.Size = New System.Drawing.Size(144, 20)
        Me.Leistung_sollTextBox.TabIndex = 36
        '
        'Dauer_istTextBox
        '
        Me.Dauer_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AusdauerÜbungBindingSource, "Dauer_ist", True))
        Me.Dauer_istTextBox.Location = New System.Drawing.Point(268, 92)
        Me.Dauer_istTextBox.MaxLength = 100
        Me.Dauer_istTextBox.Name = "Dauer_istTextBox"
        Me.Dauer_istTextBox.Size = New System.Drawing.Size(144, 20)
        Me.Dauer_istTextBox.TabIndex = 37
        '
        'Leistung_istTextBox
        '
        Me.Leistung_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AusdauerÜbungBindingSource, "Leistung_ist", True))
        Me.Leistung_istTextBox.Location = New System.Drawing.Point(268, 118)
        Me.Leistung_istTextBox.MaxLength = 100
        Me.Leistung_istTextBox.Name = "Leistung_istTextBox"
        Me.Leistung_istTextBox.Size = New System.Drawing.Size(144, 20)
        Me.Leistung_istTextBox.TabIndex = 38
        '
        'ucAusdauer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Leistung_istTextBox)
        Me.Controls.Add(Me.Dauer_istTextBox)
        Me.Controls.Add(Me.Leistung_sollTextBox)
        Me.Controls.Add(Me.Dauer_sollTextBox)
        Me.Controls.Add(Me.lblEinheit)
        Me.Controls.Add(Me.pnlAusdauerinfo)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.btnSpeichern)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Controls.Add(Label7)
        Me.Name = "ucAusdauer"
        Me.Size = New System.Drawing.Size(586, 359)
        CType(Me.AusdauerÜbungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAusdauerinfo.ResumeLayout(False)
        Me.pnlAusdauerinfo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AusdauerÜbungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnSpeichern As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlAusdauerinfo As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblÜbung As System.Windows.Forms.Label
    Friend WithEvents lblKategorie As System.Windows.Forms.Label
    Friend WithEvents lblEinheit As System.Windows.Forms.Label
    Friend WithEvents Leistung_istTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dauer_istTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Leistung_sollTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dauer_sollTextBox As System.Windows.Forms.TextBox

End Class
