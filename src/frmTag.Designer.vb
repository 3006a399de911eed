<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTag
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.lblTag = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cboKategorie = New System.Windows.Forms.ComboBox()
        Me.TagesKatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsVorlagen = New Peak_Log.dsVorlagen()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cboSollzustand = New System.Windows.Forms.ComboBox()
        Me.TageszustandBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblStatusNeuerTag = New System.Windows.Forms.Label()
        CType(Me.TagesKatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVorlagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TageszustandBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTag
        '
        Me.lblTag.AutoSize = True
        Me.lblTag.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTag.Location = New System.Drawing.Point(111, 27)
        Me.lblTag.Name = "lblTag"
        Me.lblTag.Size = New System.Drawing.Size(11, 13)
        Me.lblTag.TabIndex = 8
        Me.lblTag.Text = " "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(63, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Datum:"
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(244, 224)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "abbrechen"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(163, 224)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cboKategorie
        '
        Me.cboKategorie.DataSource = Me.TagesKatBindingSource
        Me.cboKategorie.DisplayMember = "Kategorie"
        Me.cboKategorie.FormattingEnabled = True
        Me.cboKategorie.Location = New System.Drawing.Point(110, 44)
        Me.cboKategorie.Name = "cboKategorie"
        Me.cboKategorie.Size = New System.Drawing.Size(121, 21)
        Me.cboKategorie.TabIndex = 10
        Me.cboKategorie.ValueMember = "Kategorie"
        '
        'TagesKatBindingSource
        '
        Me.TagesKatBindingSource.DataMember = "TagesKat"
        Me.TagesKatBindingSource.DataSource = Me.DsVorlagen
        '
        'DsVorlagen
        '
        Me.DsVorlagen.DataSetName = "dsVorlagen"
        Me.DsVorlagen.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(49, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Kategorie:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboSollzustand)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cboKategorie)
        Me.GroupBox1.Controls.Add(Me.lblTag)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 127)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Neuer Tag"
        '
        'cboSollzustand
        '
        Me.cboSollzustand.DataSource = Me.TageszustandBindingSource
        Me.cboSollzustand.DisplayMember = "Tagessollzustand"
        Me.cboSollzustand.FormattingEnabled = True
        Me.cboSollzustand.Location = New System.Drawing.Point(110, 69)
        Me.cboSollzustand.Name = "cboSollzustand"
        Me.cboSollzustand.Size = New System.Drawing.Size(121, 21)
        Me.cboSollzustand.TabIndex = 13
        Me.cboSollzustand.ValueMember = "Tagessollzustand"
        '
        'TageszustandBindingSource
        '
        Me.TageszustandBindingSource.DataMember = "Tageszustand"
        Me.TageszustandBindingSource.DataSource = Me.DsVorlagen
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Tagessollzustand:"
        '
        'lblStatusNeuerTag
        '
        Me.lblStatusNeuerTag.AutoSize = True
        Me.lblStatusNeuerTag.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblStatusNeuerTag.Location = New System.Drawing.Point(0, 259)
        Me.lblStatusNeuerTag.Name = "lblStatusNeuerTag"
        Me.lblStatusNeuerTag.Size = New System.Drawing.Size(0, 13)
        Me.lblStatusNeuerTag.TabIndex = 13
        '
        'frmTag
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(325, 272)
        Me.Controls.Add(Me.lblStatusNeuerTag)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTag"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Neuen Trainingstag einfügen"
        CType(Me.TagesKatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVorlagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TageszustandBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTag As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents cboKategorie As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboSollzustand As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TagesKatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsVorlagen As Peak_Log.dsVorlagen
    Friend WithEvents TageszustandBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents lblStatusNeuerTag As System.Windows.Forms.Label
End Class
