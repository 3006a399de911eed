<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZyklusvonVorlage
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZyklusvonVorlage))
        Me.lsbZyklen = New System.Windows.Forms.ListBox
        Me.TblZyklenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsData = New Peak_Log.dsData
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnÜbernehmen = New System.Windows.Forms.Button
        Me.Kalender1 = New System.Windows.Forms.MonthCalendar
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtZyklusname = New System.Windows.Forms.TextBox
        Me.txtBemerkung = New System.Windows.Forms.TextBox
        Me.chkuebernehmen = New System.Windows.Forms.CheckBox
        Me.txtGewicht = New System.Windows.Forms.TextBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        CType(Me.TblZyklenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lsbZyklen
        '
        Me.lsbZyklen.DataSource = Me.TblZyklenBindingSource
        Me.lsbZyklen.DisplayMember = "Zyklusname"
        Me.lsbZyklen.FormattingEnabled = True
        Me.lsbZyklen.Location = New System.Drawing.Point(12, 52)
        Me.lsbZyklen.Name = "lsbZyklen"
        Me.lsbZyklen.Size = New System.Drawing.Size(203, 225)
        Me.lsbZyklen.TabIndex = 1
        Me.lsbZyklen.ValueMember = "Zyklus_ID"
        '
        'TblZyklenBindingSource
        '
        Me.TblZyklenBindingSource.DataMember = "tbl_Zyklen"
        Me.TblZyklenBindingSource.DataSource = Me.DsData
        '
        'DsData
        '
        Me.DsData.DataSetName = "dsData"
        Me.DsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Vorhandene Zyklen:"
        '
        'btnÜbernehmen
        '
        Me.btnÜbernehmen.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnÜbernehmen.Location = New System.Drawing.Point(343, 437)
        Me.btnÜbernehmen.Name = "btnÜbernehmen"
        Me.btnÜbernehmen.Size = New System.Drawing.Size(101, 32)
        Me.btnÜbernehmen.TabIndex = 11
        Me.btnÜbernehmen.Text = "&speichern"
        Me.btnÜbernehmen.UseVisualStyleBackColor = True
        '
        'Kalender1
        '
        Me.Kalender1.Location = New System.Drawing.Point(12, 314)
        Me.Kalender1.Name = "Kalender1"
        Me.Kalender1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 296)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Startdatum:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(238, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Zyklusname:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(238, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Bemerkung:"
        '
        'txtZyklusname
        '
        Me.txtZyklusname.Enabled = False
        Me.txtZyklusname.Location = New System.Drawing.Point(241, 90)
        Me.txtZyklusname.MaxLength = 40
        Me.txtZyklusname.Name = "txtZyklusname"
        Me.txtZyklusname.Size = New System.Drawing.Size(203, 20)
        Me.txtZyklusname.TabIndex = 8
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Enabled = False
        Me.txtBemerkung.Location = New System.Drawing.Point(241, 181)
        Me.txtBemerkung.MaxLength = 201
        Me.txtBemerkung.Multiline = True
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(203, 105)
        Me.txtBemerkung.TabIndex = 10
        '
        'chkuebernehmen
        '
        Me.chkuebernehmen.AutoSize = True
        Me.chkuebernehmen.Checked = True
        Me.chkuebernehmen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkuebernehmen.Location = New System.Drawing.Point(241, 52)
        Me.chkuebernehmen.Name = "chkuebernehmen"
        Me.chkuebernehmen.Size = New System.Drawing.Size(200, 17)
        Me.chkuebernehmen.TabIndex = 7
        Me.chkuebernehmen.Text = "Namen und Bemerkung übernehmen"
        Me.chkuebernehmen.UseVisualStyleBackColor = True
        '
        'txtGewicht
        '
        Me.txtGewicht.Enabled = False
        Me.txtGewicht.Location = New System.Drawing.Point(241, 142)
        Me.txtGewicht.MaxLength = 6
        Me.txtGewicht.Name = "txtGewicht"
        Me.txtGewicht.Size = New System.Drawing.Size(61, 20)
        Me.txtGewicht.TabIndex = 9
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(304, 145)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "kg"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(238, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "des Eiweißbedarfs:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(238, 113)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Körpergewicht zur Berechnung"
        '
        'frmZyklusvonVorlage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(456, 484)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtGewicht)
        Me.Controls.Add(Me.chkuebernehmen)
        Me.Controls.Add(Me.txtBemerkung)
        Me.Controls.Add(Me.txtZyklusname)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Kalender1)
        Me.Controls.Add(Me.btnÜbernehmen)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lsbZyklen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZyklusvonVorlage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Zyklus übernehmen"
        CType(Me.TblZyklenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lsbZyklen As System.Windows.Forms.ListBox
    Friend WithEvents TblZyklenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsData As Peak_Log.dsData
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnÜbernehmen As System.Windows.Forms.Button
    Friend WithEvents Kalender1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtZyklusname As System.Windows.Forms.TextBox
    Friend WithEvents txtBemerkung As System.Windows.Forms.TextBox
    Friend WithEvents chkuebernehmen As System.Windows.Forms.CheckBox
    Friend WithEvents txtGewicht As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
