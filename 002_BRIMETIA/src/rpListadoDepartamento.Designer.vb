<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpListadoDepartamento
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpListadoDepartamento))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsListadoDepartamento = New BRIMETIA.dsListadoDepartamento()
        Me.controlBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TIPOPROBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsListadoDepartamento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.controlBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TIPOPROBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.controlBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.TIPOPROBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.ListadoDepartamento.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsListadoDepartamento
        '
        Me.dsListadoDepartamento.DataSetName = "dsListadoDepartamento"
        Me.dsListadoDepartamento.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'controlBindingSource
        '
        Me.controlBindingSource.DataMember = "control"
        Me.controlBindingSource.DataSource = Me.dsListadoDepartamento
        '
        'TIPOPROBindingSource
        '
        Me.TIPOPROBindingSource.DataMember = "TIPOPRO"
        Me.TIPOPROBindingSource.DataSource = Me.dsListadoDepartamento
        '
        'rpListadoDepartamento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpListadoDepartamento"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Listado de Tipo de Producto .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsListadoDepartamento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.controlBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TIPOPROBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents controlBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsListadoDepartamento As dsListadoDepartamento
    Friend WithEvents TIPOPROBindingSource As System.Windows.Forms.BindingSource
End Class
