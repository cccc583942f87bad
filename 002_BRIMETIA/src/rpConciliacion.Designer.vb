<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpConciliacion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpConciliacion))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsConciliacion = New BRIMETIA.dsConciliacion()
        Me.TempConBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EdoCtaLBanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsConciliacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempConBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EdoCtaLBanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.TempConBBindingSource
        ReportDataSource4.Name = "DataSet2"
        ReportDataSource4.Value = Me.EdoCtaLBanBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.Conciliancion.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsConciliacion
        '
        Me.dsConciliacion.DataSetName = "dsConciliacion"
        Me.dsConciliacion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TempConBBindingSource
        '
        Me.TempConBBindingSource.DataMember = "TempConB"
        Me.TempConBBindingSource.DataSource = Me.dsConciliacion
        '
        'EdoCtaLBanBindingSource
        '
        Me.EdoCtaLBanBindingSource.DataMember = "EdoCtaLBan"
        Me.EdoCtaLBanBindingSource.DataSource = Me.dsConciliacion
        '
        'rpConciliacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 369)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpConciliacion"
        Me.Text = ".:. Conciliación .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsConciliacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TempConBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EdoCtaLBanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TempConBBindingSource As BindingSource
    Friend WithEvents dsConciliacion As BRIMETIA.dsConciliacion
    Friend WithEvents EdoCtaLBanBindingSource As BindingSource
End Class
