<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTrainingseinheit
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
        Dim StartzeitLabel As System.Windows.Forms.Label
        Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
        Me.btnSpeichern = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtstartzeit = New System.Windows.Forms.TextBox()
        Me.TrainingseinheitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        BemerkungLabel = New System.Windows.Forms.Label()
        StartzeitLabel = New System.Windows.Forms.Label()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrainingseinheitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BemerkungLabel
        '
        BemerkungLabel.AutoSize = True
        BemerkungLabel.Location = New System.Drawing.Point(21, 52)
        BemerkungLabel.Name = "BemerkungLabel"
        BemerkungLabel.Size = New System.Drawing.Size(64, 13)
        BemerkungLabel.TabIndex = 0
        BemerkungLabel.Text = "Bemerkung:"
        '
        'StartzeitLabel
        '
        StartzeitLabel.AutoSize = True
        StartzeitLabel.Location = New System.Drawing.Point(37, 26)
        StartzeitLabel.Name = "StartzeitLabel"
        StartzeitLabel.Size = New System.Drawing.Size(48, 13)
        StartzeitLabel.TabIndex = 2
        StartzeitLabel.Text = "Startzeit:"
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.AcceptsReturn = True
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingseinheitBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(91, 49)
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemerkungTextBox.Size = New System.Drawing.Size(272, 123)
        Me.BemerkungTextBox.TabIndex = 2
        '
        'btnSpeichern
        '
        Me.btnSpeichern.Location = New System.Drawing.Point(288, 178)
        Me.btnSpeichern.Name = "btnSpeichern"
        Me.btnSpeichern.Size = New System.Drawing.Size(75, 23)
        Me.btnSpeichern.TabIndex = 3
        Me.btnSpeichern.Text = "speichern"
        Me.btnSpeichern.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        Me.ErrorProvider1.DataSource = Me.TrainingseinheitBindingSource
        '
        'txtstartzeit
        '
        Me.txtstartzeit.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingseinheitBindingSource, "Startzeit", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "t"))
        Me.txtstartzeit.Location = New System.Drawing.Point(91, 23)
        Me.txtstartzeit.MaxLength = 5
        Me.txtstartzeit.Name = "txtstartzeit"
        Me.txtstartzeit.Size = New System.Drawing.Size(51, 20)
        Me.txtstartzeit.TabIndex = 1
        Me.txtstartzeit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TrainingseinheitBindingSource
        '
        Me.TrainingseinheitBindingSource.DataSource = GetType(Trainingseinheit)
        '
        'ucTrainingseinheit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtstartzeit)
        Me.Controls.Add(Me.btnSpeichern)
        Me.Controls.Add(StartzeitLabel)
        Me.Controls.Add(BemerkungLabel)
        Me.Controls.Add(Me.BemerkungTextBox)
        Me.Name = "ucTrainingseinheit"
        Me.Size = New System.Drawing.Size(420, 248)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrainingseinheitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TrainingseinheitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnSpeichern As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtstartzeit As System.Windows.Forms.TextBox

End Class
