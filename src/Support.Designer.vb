<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Support
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblSupport = New System.Windows.Forms.Label()
        Me.btnSchliessen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblSupport
        '
        Me.lblSupport.Location = New System.Drawing.Point(12, 12)
        Me.lblSupport.Size = New System.Drawing.Size(336, 100)
        Me.lblSupport.Text = "Fragen und Hinweise zu Peak-Log richten Sie bitte an den Support."
        '
        'btnSchliessen
        '
        Me.btnSchliessen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSchliessen.Location = New System.Drawing.Point(273, 115)
        Me.btnSchliessen.Size = New System.Drawing.Size(75, 23)
        Me.btnSchliessen.TabIndex = 0
        Me.btnSchliessen.Text = "schließen"
        '
        'Support
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 150)
        Me.Controls.Add(Me.btnSchliessen)
        Me.Controls.Add(Me.lblSupport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Support"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Support"
        Me.CancelButton = Me.btnSchliessen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSupport As System.Windows.Forms.Label
    Friend WithEvents btnSchliessen As System.Windows.Forms.Button
End Class
