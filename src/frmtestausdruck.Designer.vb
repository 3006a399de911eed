<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmtestausdruck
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsData = New Peak_Log.dsData()
        Me.tbl_ZyklenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbl_TageBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbl_TrainingseinheitBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbl_SupplementeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbl_ErnährungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KraftBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AusdauerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SonstigeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tbl_Supplemente_istBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbl_ZyklenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbl_TageBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbl_TrainingseinheitBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbl_SupplementeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbl_ErnährungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KraftBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AusdauerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SonstigeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbl_Supplemente_istBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsData_tbl_Zyklen"
        ReportDataSource1.Value = Me.tbl_ZyklenBindingSource
        ReportDataSource2.Name = "dsData_tbl_Tage"
        ReportDataSource2.Value = Me.tbl_TageBindingSource
        ReportDataSource3.Name = "dsData_tbl_Trainingseinheit"
        ReportDataSource3.Value = Me.tbl_TrainingseinheitBindingSource
        ReportDataSource4.Name = "dsData_tbl_Supplemente"
        ReportDataSource4.Value = Me.tbl_SupplementeBindingSource
        ReportDataSource5.Name = "dsData_tbl_Ernährung"
        ReportDataSource5.Value = Me.tbl_ErnährungBindingSource
        ReportDataSource6.Name = "dsData_Kraft"
        ReportDataSource6.Value = Me.KraftBindingSource
        ReportDataSource7.Name = "dsData_Ausdauer"
        ReportDataSource7.Value = Me.AusdauerBindingSource
        ReportDataSource8.Name = "dsData_Sonstige"
        ReportDataSource8.Value = Me.SonstigeBindingSource
        ReportDataSource9.Name = "dsData_tbl_Supplemente_ist"
        ReportDataSource9.Value = Me.tbl_Supplemente_istBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Peak_Log.Export.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(26, 28)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(738, 572)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsData
        '
        Me.dsData.DataSetName = "dsData"
        Me.dsData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tbl_ZyklenBindingSource
        '
        Me.tbl_ZyklenBindingSource.DataMember = "tbl_Zyklen"
        Me.tbl_ZyklenBindingSource.DataSource = Me.dsData
        '
        'tbl_TageBindingSource
        '
        Me.tbl_TageBindingSource.DataMember = "tbl_Tage"
        Me.tbl_TageBindingSource.DataSource = Me.dsData
        '
        'tbl_TrainingseinheitBindingSource
        '
        Me.tbl_TrainingseinheitBindingSource.DataMember = "tbl_Trainingseinheit"
        Me.tbl_TrainingseinheitBindingSource.DataSource = Me.dsData
        '
        'tbl_SupplementeBindingSource
        '
        Me.tbl_SupplementeBindingSource.DataMember = "tbl_Supplemente"
        Me.tbl_SupplementeBindingSource.DataSource = Me.dsData
        '
        'tbl_ErnährungBindingSource
        '
        Me.tbl_ErnährungBindingSource.DataMember = "tbl_Ernährung"
        Me.tbl_ErnährungBindingSource.DataSource = Me.dsData
        '
        'KraftBindingSource
        '
        Me.KraftBindingSource.DataMember = "Kraft"
        Me.KraftBindingSource.DataSource = Me.dsData
        '
        'AusdauerBindingSource
        '
        Me.AusdauerBindingSource.DataMember = "Ausdauer"
        Me.AusdauerBindingSource.DataSource = Me.dsData
        '
        'SonstigeBindingSource
        '
        Me.SonstigeBindingSource.DataMember = "Sonstige"
        Me.SonstigeBindingSource.DataSource = Me.dsData
        '
        'tbl_Supplemente_istBindingSource
        '
        Me.tbl_Supplemente_istBindingSource.DataMember = "tbl_Supplemente_ist"
        Me.tbl_Supplemente_istBindingSource.DataSource = Me.dsData
        '
        'frmtestausdruck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(791, 740)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "frmtestausdruck"
        Me.Text = "frmtestausdruck"
        CType(Me.dsData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbl_ZyklenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbl_TageBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbl_TrainingseinheitBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbl_SupplementeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbl_ErnährungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KraftBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AusdauerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SonstigeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbl_Supplemente_istBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tbl_ZyklenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsData As Peak_Log.dsData
    Friend WithEvents tbl_TageBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbl_TrainingseinheitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbl_SupplementeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbl_ErnährungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KraftBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AusdauerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SonstigeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tbl_Supplemente_istBindingSource As System.Windows.Forms.BindingSource

End Class
