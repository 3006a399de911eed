<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTrainingsdaten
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
		Dim GewichtLabel As System.Windows.Forms.Label
		Dim CPKLabel As System.Windows.Forms.Label
		Dim RuhepulsLabel As System.Windows.Forms.Label
		Dim Uhrzeit_d_MessungLabel As System.Windows.Forms.Label
		Dim BemerkungLabel As System.Windows.Forms.Label
		Dim KörperfettLabel As System.Windows.Forms.Label
		Me.GewichtTextBox = New System.Windows.Forms.TextBox()
		Me.TrainingstagBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.CPKTextBox = New System.Windows.Forms.TextBox()
		Me.RuhepulsTextBox = New System.Windows.Forms.TextBox()
		Me.Uhrzeit_d_MessungTextBox = New System.Windows.Forms.TextBox()
		Me.BemerkungTextBox = New System.Windows.Forms.TextBox()
		Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
		Me.btnSpeichern = New System.Windows.Forms.Button()
		Me.KörperfettTextBox = New System.Windows.Forms.TextBox()
		GewichtLabel = New System.Windows.Forms.Label()
		CPKLabel = New System.Windows.Forms.Label()
		RuhepulsLabel = New System.Windows.Forms.Label()
		Uhrzeit_d_MessungLabel = New System.Windows.Forms.Label()
		BemerkungLabel = New System.Windows.Forms.Label()
		KörperfettLabel = New System.Windows.Forms.Label()
		CType(Me.TrainingstagBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'GewichtLabel
		'
		GewichtLabel.AutoSize = True
		GewichtLabel.Location = New System.Drawing.Point(12, 19)
		GewichtLabel.Name = "GewichtLabel"
		GewichtLabel.Size = New System.Drawing.Size(104, 13)
		GewichtLabel.TabIndex = 10
		GewichtLabel.Text = "Körpergewicht in kg:"
		'
		'CPKLabel
		'
		CPKLabel.AutoSize = True
		CPKLabel.Location = New System.Drawing.Point(85, 45)
		CPKLabel.Name = "CPKLabel"
		CPKLabel.Size = New System.Drawing.Size(31, 13)
		CPKLabel.TabIndex = 11
		CPKLabel.Text = "CPK:"
		'
		'RuhepulsLabel
		'
		RuhepulsLabel.AutoSize = True
		RuhepulsLabel.Location = New System.Drawing.Point(61, 97)
		RuhepulsLabel.Name = "RuhepulsLabel"
		RuhepulsLabel.Size = New System.Drawing.Size(55, 13)
		RuhepulsLabel.TabIndex = 12
		RuhepulsLabel.Text = "Ruhepuls:"
		'
		'Uhrzeit_d_MessungLabel
		'
		Uhrzeit_d_MessungLabel.AutoSize = True
		Uhrzeit_d_MessungLabel.Location = New System.Drawing.Point(9, 123)
		Uhrzeit_d_MessungLabel.Name = "Uhrzeit_d_MessungLabel"
		Uhrzeit_d_MessungLabel.Size = New System.Drawing.Size(107, 13)
		Uhrzeit_d_MessungLabel.TabIndex = 13
		Uhrzeit_d_MessungLabel.Text = "Uhrzeit der Messung:"
		'
		'BemerkungLabel
		'
		BemerkungLabel.AutoSize = True
		BemerkungLabel.Location = New System.Drawing.Point(52, 149)
		BemerkungLabel.Name = "BemerkungLabel"
		BemerkungLabel.Size = New System.Drawing.Size(64, 13)
		BemerkungLabel.TabIndex = 14
		BemerkungLabel.Text = "Bemerkung:"
		'
		'KörperfettLabel
		'
		KörperfettLabel.AutoSize = True
		KörperfettLabel.Location = New System.Drawing.Point(38, 71)
		KörperfettLabel.Name = "KörperfettLabel"
		KörperfettLabel.Size = New System.Drawing.Size(78, 13)
		KörperfettLabel.TabIndex = 14
		KörperfettLabel.Text = "Körperfett in %:"
		'
		'GewichtTextBox
		'
		Me.GewichtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingstagBindingSource, "Gewicht", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
		Me.GewichtTextBox.Location = New System.Drawing.Point(122, 16)
		Me.GewichtTextBox.Name = "GewichtTextBox"
		Me.GewichtTextBox.Size = New System.Drawing.Size(62, 20)
		Me.GewichtTextBox.TabIndex = 1
		Me.GewichtTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'TrainingstagBindingSource
		'
		Me.TrainingstagBindingSource.DataSource = GetType(Peak_Log.Trainingstag)
		'
		'CPKTextBox
		'
		Me.CPKTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingstagBindingSource, "CPK", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
		Me.CPKTextBox.Location = New System.Drawing.Point(122, 42)
		Me.CPKTextBox.Name = "CPKTextBox"
		Me.CPKTextBox.Size = New System.Drawing.Size(62, 20)
		Me.CPKTextBox.TabIndex = 2
		Me.CPKTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'RuhepulsTextBox
		'
		Me.RuhepulsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingstagBindingSource, "Ruhepuls", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
		Me.RuhepulsTextBox.Location = New System.Drawing.Point(122, 94)
		Me.RuhepulsTextBox.Name = "RuhepulsTextBox"
		Me.RuhepulsTextBox.Size = New System.Drawing.Size(62, 20)
		Me.RuhepulsTextBox.TabIndex = 4
		Me.RuhepulsTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Uhrzeit_d_MessungTextBox
		'
		Me.Uhrzeit_d_MessungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingstagBindingSource, "Uhrzeit_der_Messung", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "t"))
		Me.Uhrzeit_d_MessungTextBox.Location = New System.Drawing.Point(122, 120)
		Me.Uhrzeit_d_MessungTextBox.MaxLength = 5
		Me.Uhrzeit_d_MessungTextBox.Name = "Uhrzeit_d_MessungTextBox"
		Me.Uhrzeit_d_MessungTextBox.Size = New System.Drawing.Size(62, 20)
		Me.Uhrzeit_d_MessungTextBox.TabIndex = 5
		Me.Uhrzeit_d_MessungTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'BemerkungTextBox
		'
		Me.BemerkungTextBox.AcceptsReturn = True
		Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingstagBindingSource, "Bemerkung", True))
		Me.BemerkungTextBox.Location = New System.Drawing.Point(120, 148)
		Me.BemerkungTextBox.Multiline = True
		Me.BemerkungTextBox.Name = "BemerkungTextBox"
		Me.BemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.BemerkungTextBox.Size = New System.Drawing.Size(350, 110)
		Me.BemerkungTextBox.TabIndex = 6
		'
		'ErrorProvider1
		'
		Me.ErrorProvider1.ContainerControl = Me
		Me.ErrorProvider1.DataSource = Me.TrainingstagBindingSource
		'
		'btnSpeichern
		'
		Me.btnSpeichern.Location = New System.Drawing.Point(395, 276)
		Me.btnSpeichern.Name = "btnSpeichern"
		Me.btnSpeichern.Size = New System.Drawing.Size(75, 23)
		Me.btnSpeichern.TabIndex = 7
		Me.btnSpeichern.Text = "speichern"
		Me.btnSpeichern.UseVisualStyleBackColor = True
		'
		'KörperfettTextBox
		'
		Me.KörperfettTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrainingstagBindingSource, "Körperfett", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "N2"))
		Me.KörperfettTextBox.Location = New System.Drawing.Point(122, 68)
		Me.KörperfettTextBox.Name = "KörperfettTextBox"
		Me.KörperfettTextBox.Size = New System.Drawing.Size(62, 20)
		Me.KörperfettTextBox.TabIndex = 3
		Me.KörperfettTextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'ucTrainingsdaten
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(KörperfettLabel)
		Me.Controls.Add(Me.KörperfettTextBox)
		Me.Controls.Add(Me.btnSpeichern)
		Me.Controls.Add(BemerkungLabel)
		Me.Controls.Add(Me.BemerkungTextBox)
		Me.Controls.Add(Uhrzeit_d_MessungLabel)
		Me.Controls.Add(Me.Uhrzeit_d_MessungTextBox)
		Me.Controls.Add(RuhepulsLabel)
		Me.Controls.Add(Me.RuhepulsTextBox)
		Me.Controls.Add(CPKLabel)
		Me.Controls.Add(Me.CPKTextBox)
		Me.Controls.Add(GewichtLabel)
		Me.Controls.Add(Me.GewichtTextBox)
		Me.Name = "ucTrainingsdaten"
		Me.Size = New System.Drawing.Size(638, 358)
		CType(Me.TrainingstagBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents GewichtTextBox As System.Windows.Forms.TextBox
	Friend WithEvents CPKTextBox As System.Windows.Forms.TextBox
	Friend WithEvents RuhepulsTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Uhrzeit_d_MessungTextBox As System.Windows.Forms.TextBox
	Friend WithEvents BemerkungTextBox As System.Windows.Forms.TextBox
	Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
	Friend WithEvents TrainingstagBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents btnSpeichern As Button
	Friend WithEvents KörperfettTextBox As TextBox
End Class
