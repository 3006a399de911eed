<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSuche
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
        Me.tbnSuche = New System.Windows.Forms.Button
        Me.txtSuchbegriff = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lsvErgebnis = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.lblsuche = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'tbnSuche
        '
        Me.tbnSuche.Location = New System.Drawing.Point(200, 60)
        Me.tbnSuche.Name = "tbnSuche"
        Me.tbnSuche.Size = New System.Drawing.Size(75, 23)
        Me.tbnSuche.TabIndex = 0
        Me.tbnSuche.Text = "suchen"
        Me.tbnSuche.UseVisualStyleBackColor = True
        '
        'txtSuchbegriff
        '
        Me.txtSuchbegriff.Location = New System.Drawing.Point(27, 62)
        Me.txtSuchbegriff.Name = "txtSuchbegriff"
        Me.txtSuchbegriff.Size = New System.Drawing.Size(167, 20)
        Me.txtSuchbegriff.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Suchbegriff:"
        '
        'lsvErgebnis
        '
        Me.lsvErgebnis.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lsvErgebnis.FullRowSelect = True
        Me.lsvErgebnis.Location = New System.Drawing.Point(27, 131)
        Me.lsvErgebnis.MultiSelect = False
        Me.lsvErgebnis.Name = "lsvErgebnis"
        Me.lsvErgebnis.Size = New System.Drawing.Size(626, 241)
        Me.lsvErgebnis.TabIndex = 3
        Me.lsvErgebnis.UseCompatibleStateImageBehavior = False
        Me.lsvErgebnis.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Zyklus"
        Me.ColumnHeader1.Width = 93
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Tag"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Trainingseinheit"
        Me.ColumnHeader3.Width = 94
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Kraftübung"
        Me.ColumnHeader4.Width = 87
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Ausdauerübung"
        Me.ColumnHeader5.Width = 101
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Sonstige Übung"
        Me.ColumnHeader6.Width = 100
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Ernährung"
        Me.ColumnHeader7.Width = 75
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Ergebnis:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(578, 391)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "schließen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 375)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(347, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Die Suchfunktion ermöglicht das schnelle Auffinden von Trainingstagen."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 391)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(444, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Dazu werden die Bemerkungsfelder sowie die Felder der 5 größten Tageserfolge durc" & _
            "hsucht."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(27, 406)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(331, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Klicken Sie auf ""Gehe zu..."" um den markierten Tag direkt zu öffnen."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(497, 391)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Gehe zu ..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lblsuche
        '
        Me.lblsuche.AutoSize = True
        Me.lblsuche.Location = New System.Drawing.Point(27, 86)
        Me.lblsuche.Name = "lblsuche"
        Me.lblsuche.Size = New System.Drawing.Size(240, 13)
        Me.lblsuche.TabIndex = 11
        Me.lblsuche.Text = "Unter diesem Suchbegriff wurde nichts gefunden."
        Me.lblsuche.Visible = False
        '
        'frmSuche
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(691, 489)
        Me.Controls.Add(Me.lblsuche)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lsvErgebnis)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSuchbegriff)
        Me.Controls.Add(Me.tbnSuche)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSuche"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Suche"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tbnSuche As System.Windows.Forms.Button
    Friend WithEvents txtSuchbegriff As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lsvErgebnis As System.Windows.Forms.ListView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblsuche As System.Windows.Forms.Label
End Class
