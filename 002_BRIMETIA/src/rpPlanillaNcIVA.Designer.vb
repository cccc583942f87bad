<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpPlanillaNcIVA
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpPlanillaNcIVA))
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsComprRetencion = New BRIMETIA.dsComprRetencion()
        Me.PROVEEDOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CTANCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtIdCarga = New System.Windows.Forms.TextBox()
        Me.txtCodProv = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsComprRetencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROVEEDOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTANCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsComprRetencion
        '
        'dsComprRetencion
        '
        Me.dsComprRetencion.DataSetName = "dsComprRetencion"
        Me.dsComprRetencion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PROVEEDOBindingSource
        '
        Me.PROVEEDOBindingSource.DataMember = "PROVEEDO"
        Me.PROVEEDOBindingSource.DataSource = Me.dsComprRetencion
        '
        'CTANCBindingSource
        '
        Me.CTANCBindingSource.DataMember = "CTANC"
        Me.CTANCBindingSource.DataSource = Me.dsComprRetencion
        '
        'txtIdCarga
        '
        Me.txtIdCarga.Location = New System.Drawing.Point(581, 78)
        Me.txtIdCarga.Name = "txtIdCarga"
        Me.txtIdCarga.Size = New System.Drawing.Size(81, 20)
        Me.txtIdCarga.TabIndex = 59
        '
        'txtCodProv
        '
        Me.txtCodProv.Location = New System.Drawing.Point(581, 47)
        Me.txtCodProv.Name = "txtCodProv"
        Me.txtCodProv.Size = New System.Drawing.Size(148, 20)
        Me.txtCodProv.TabIndex = 58
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(581, 21)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 57
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.PROVEEDOBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.CTANCBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.RetencionNcIVA.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 60
        '
        'rpPlanillaNcIVA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 369)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtIdCarga)
        Me.Controls.Add(Me.txtCodProv)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpPlanillaNcIVA"
        Me.Text = ".:. Planilla Retención IVA .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsComprRetencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROVEEDOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTANCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtIdCarga As System.Windows.Forms.TextBox
    Friend WithEvents txtCodProv As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsComprRetencion As BRIMETIA.dsComprRetencion
    Friend WithEvents PROVEEDOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CTANCBindingSource As System.Windows.Forms.BindingSource
End Class
