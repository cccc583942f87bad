<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpPlanillaFacIVA
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpPlanillaFacIVA))
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsComprRetencion = New BRIMETIA.dsComprRetencion()
        Me.PROVEEDOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CTAPAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtIdCarga = New System.Windows.Forms.TextBox()
        Me.txtCodProv = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsComprRetencion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROVEEDOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CTAPAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'CTAPAGBindingSource
        '
        Me.CTAPAGBindingSource.DataMember = "CTAPAG"
        Me.CTAPAGBindingSource.DataSource = Me.dsComprRetencion
        '
        'txtIdCarga
        '
        Me.txtIdCarga.Location = New System.Drawing.Point(560, 78)
        Me.txtIdCarga.Name = "txtIdCarga"
        Me.txtIdCarga.Size = New System.Drawing.Size(81, 20)
        Me.txtIdCarga.TabIndex = 56
        '
        'txtCodProv
        '
        Me.txtCodProv.Location = New System.Drawing.Point(560, 47)
        Me.txtCodProv.Name = "txtCodProv"
        Me.txtCodProv.Size = New System.Drawing.Size(148, 20)
        Me.txtCodProv.TabIndex = 55
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(560, 21)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 54
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.PROVEEDOBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.CTAPAGBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.RetencionFacIVA.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 58
        '
        'rpPlanillaFacIVA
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
        Me.Name = "rpPlanillaFacIVA"
        Me.Text = ".:. Planilla Retención IVA .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsComprRetencion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROVEEDOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CTAPAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents CTAPAGBindingSource As System.Windows.Forms.BindingSource
End Class
