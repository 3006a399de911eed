<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSonstige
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Me.SonstigeÜbungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Dauer_sollTextBox = New System.Windows.Forms.TextBox()
        Me.Dauer_istTextBox = New System.Windows.Forms.TextBox()
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.btnSpeichern = New System.Windows.Forms.Button()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        CType(Me.SonstigeÜbungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(68, 95)
        Label7.Name = "Dauer_sollLabel"
        Label7.Text = "Dauer:"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(43, 173)
        Label8.Name = "BemerkungLabel"
        Label8.Text = "Bemerkung:"
        '
        'SonstigeÜbungBindingSource
        '
        Me.SonstigeÜbungBindingSource.DataSource = GetType(Peak_Log.SonstigeÜbung)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(105, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Soll:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(265, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Ist:"
        '
        'Dauer_sollTextBox
        '
        Me.Dauer_sollTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SonstigeÜbungBindingSource, "Dauer_soll", True))
        Me.Dauer_sollTextBox.Location = New System.Drawing.Point(108, 92)
        Me.Dauer_sollTextBox.MaxLength = 100
        Me.Dauer_sollTextBox.Name = "Dauer_sollTextBox"
        Me.Dauer_sollTextBox.Size = New System.Drawing.Size(144, 20)
        Me.Dauer_sollTextBox.TabIndex = 1
        '
        'Dauer_istTextBox
        '
        Me.Dauer_istTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SonstigeÜbungBindingSource, "Dauer_ist", True))
        Me.Dauer_istTextBox.Location = New System.Drawing.Point(268, 92)
        Me.Dauer_istTextBox.MaxLength = 100
        Me.Dauer_istTextBox.Name = "Dauer_istTextBox"
        Me.Dauer_istTextBox.Size = New System.Drawing.Size(144, 20)
        Me.Dauer_istTextBox.TabIndex = 2
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.AcceptsReturn = True
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SonstigeÜbungBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(108, 173)
        Me.BemerkungTextBox.MaxLength = 500
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemerkungTextBox.Size = New System.Drawing.Size(304, 110)
        Me.BemerkungTextBox.TabIndex = 3
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Location = New System.Drawing.Point(337, 289)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(75, 23)
        Me.btnSpeichern.TabIndex = 4
        Me.btnSpeichern.Text = "speichern"
        Me.btnSpeichern.UseVisualStyleBackColor = True
        '
        'ucSonstige
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnSpeichern)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Controls.Add(Me.Dauer_istTextBox)
        Me.Controls.Add(Me.Dauer_sollTextBox)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Label8)
        Me.Controls.Add(Label7)
        Me.Name = "ucSonstige"
        Me.Size = New System.Drawing.Size(586, 359)
        CType(Me.SonstigeÜbungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SonstigeÜbungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Dauer_sollTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dauer_istTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnSpeichern As System.Windows.Forms.Button

End Class
