<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAusdruck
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
        Me.cboAuswahl = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dtVon = New System.Windows.Forms.DateTimePicker()
        Me.dtBis = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlReport = New System.Windows.Forms.Panel()
        Me.cboSchatten = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dsPrint = New Peak_Log.dsPrint()
        CType(Me.dsPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboAuswahl
        '
        Me.cboAuswahl.FormattingEnabled = True
        Me.cboAuswahl.Items.AddRange(New Object() {"Periodisierung", "Wochenplan", "Tagesplan", "Ernährungsplan", "Übersichtsjounal"})
        Me.cboAuswahl.Location = New System.Drawing.Point(12, 32)
        Me.cboAuswahl.Name = "cboAuswahl"
        Me.cboAuswahl.Size = New System.Drawing.Size(188, 21)
        Me.cboAuswahl.TabIndex = 1
        Me.cboAuswahl.Text = "Bitte Ausdruck wählen..."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(590, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "erstellen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dtVon
        '
        Me.dtVon.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtVon.Location = New System.Drawing.Point(216, 31)
        Me.dtVon.Name = "dtVon"
        Me.dtVon.Size = New System.Drawing.Size(90, 20)
        Me.dtVon.TabIndex = 3
        '
        'dtBis
        '
        Me.dtBis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtBis.Location = New System.Drawing.Point(329, 31)
        Me.dtBis.Name = "dtBis"
        Me.dtBis.Size = New System.Drawing.Size(91, 20)
        Me.dtBis.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(213, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "von:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(326, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "bis:"
        '
        'pnlReport
        '
        Me.pnlReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlReport.Location = New System.Drawing.Point(12, 86)
        Me.pnlReport.Name = "pnlReport"
        Me.pnlReport.Size = New System.Drawing.Size(849, 489)
        Me.pnlReport.TabIndex = 7
        '
        'cboSchatten
        '
        Me.cboSchatten.AutoSize = True
        Me.cboSchatten.Location = New System.Drawing.Point(437, 34)
        Me.cboSchatten.Name = "cboSchatten"
        Me.cboSchatten.Size = New System.Drawing.Size(119, 17)
        Me.cboSchatten.TabIndex = 9
        Me.cboSchatten.Text = "Schattierungslayout"
        Me.cboSchatten.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(492, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Wählen Sie bitte Ausdruck, Zeitraum und Layout. Die Schaltfläche 'erstellen' zeigt" & _
            " die Druckvoransicht."
        '
        'dsPrint
        '
        Me.dsPrint.DataSetName = "dsPrint"
        Me.dsPrint.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmAusdruck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(873, 587)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboSchatten)
        Me.Controls.Add(Me.pnlReport)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtBis)
        Me.Controls.Add(Me.dtVon)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.cboAuswahl)
        Me.Name = "frmAusdruck"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Drucken"
        CType(Me.dsPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsPrint As Peak_Log.dsPrint
    Friend WithEvents cboAuswahl As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dtVon As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtBis As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlReport As System.Windows.Forms.Panel
    Friend WithEvents cboSchatten As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
