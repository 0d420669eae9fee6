<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReportChecksEcheancier
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReportChecksEcheancier))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.CheckbookTrackingDataSet = New CheckbookTracking.CheckbookTrackingDataSet()
        Me.QueryCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QueryCheckTableAdapter = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.QueryCheckTableAdapter()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "CheckbookTrackingDataSet_QueryCheck"
        ReportDataSource1.Value = Me.QueryCheckBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "CheckbookTracking.RptChecksEcheancier.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(840, 571)
        Me.ReportViewer1.TabIndex = 0
        '
        'CheckbookTrackingDataSet
        '
        Me.CheckbookTrackingDataSet.DataSetName = "CheckbookTrackingDataSet"
        Me.CheckbookTrackingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QueryCheckBindingSource
        '
        Me.QueryCheckBindingSource.DataMember = "QueryCheck"
        Me.QueryCheckBindingSource.DataSource = Me.CheckbookTrackingDataSet
        '
        'QueryCheckTableAdapter
        '
        Me.QueryCheckTableAdapter.ClearBeforeFill = True
        '
        'FrmReportChecksEcheancier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 571)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "FrmReportChecksEcheancier"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "État des chèques échéancier"
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QueryCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents QueryCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckbookTrackingDataSet As CheckbookTracking.CheckbookTrackingDataSet
    Friend WithEvents QueryCheckTableAdapter As CheckbookTracking.CheckbookTrackingDataSetTableAdapters.QueryCheckTableAdapter
End Class
