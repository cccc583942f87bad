<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpResumenIVAProveedor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpResumenIVAProveedor))
        Me.GEMPRESABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsIvaProveedor = New BRIMETIA.dsIvaProveedor()
        Me.DECLARABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalizaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtCodEmpresa = New System.Windows.Forms.TextBox()
        Me.txtExen = New System.Windows.Forms.TextBox()
        Me.txtGrab = New System.Windows.Forms.TextBox()
        Me.txtImpu = New System.Windows.Forms.TextBox()
        Me.txtTota = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.GEMPRESABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsIvaProveedor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DECLARABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GEMPRESABindingSource
        '
        Me.GEMPRESABindingSource.DataMember = "GEMPRESA"
        Me.GEMPRESABindingSource.DataSource = Me.dsIvaProveedor
        '
        'dsIvaProveedor
        '
        Me.dsIvaProveedor.DataSetName = "dsIvaProveedor"
        Me.dsIvaProveedor.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsIvaProveedor.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DECLARABindingSource
        '
        Me.DECLARABindingSource.DataMember = "DECLARA"
        Me.DECLARABindingSource.DataSource = Me.dsIvaProveedor
        '
        'TotalizaBindingSource
        '
        Me.TotalizaBindingSource.DataMember = "Totaliza"
        Me.TotalizaBindingSource.DataSource = Me.dsIvaProveedor
        '
        'txtCodEmpresa
        '
        Me.txtCodEmpresa.Location = New System.Drawing.Point(582, 28)
        Me.txtCodEmpresa.Name = "txtCodEmpresa"
        Me.txtCodEmpresa.Size = New System.Drawing.Size(100, 20)
        Me.txtCodEmpresa.TabIndex = 0
        '
        'txtExen
        '
        Me.txtExen.Location = New System.Drawing.Point(519, 126)
        Me.txtExen.Name = "txtExen"
        Me.txtExen.Size = New System.Drawing.Size(100, 20)
        Me.txtExen.TabIndex = 2
        '
        'txtGrab
        '
        Me.txtGrab.Location = New System.Drawing.Point(519, 152)
        Me.txtGrab.Name = "txtGrab"
        Me.txtGrab.Size = New System.Drawing.Size(100, 20)
        Me.txtGrab.TabIndex = 3
        '
        'txtImpu
        '
        Me.txtImpu.Location = New System.Drawing.Point(519, 178)
        Me.txtImpu.Name = "txtImpu"
        Me.txtImpu.Size = New System.Drawing.Size(100, 20)
        Me.txtImpu.TabIndex = 4
        '
        'txtTota
        '
        Me.txtTota.Location = New System.Drawing.Point(519, 204)
        Me.txtTota.Name = "txtTota"
        Me.txtTota.Size = New System.Drawing.Size(100, 20)
        Me.txtTota.TabIndex = 5
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.GEMPRESABindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.DECLARABindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.TotalizaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.ResumenIVAProveedor.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(710, 430)
        Me.ReportViewer1.TabIndex = 6
        '
        'rpResumenIVAProveedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 430)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtTota)
        Me.Controls.Add(Me.txtImpu)
        Me.Controls.Add(Me.txtGrab)
        Me.Controls.Add(Me.txtExen)
        Me.Controls.Add(Me.txtCodEmpresa)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpResumenIVAProveedor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Resumen de IVA (proveedores) .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GEMPRESABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsIvaProveedor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DECLARABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents txtExen As System.Windows.Forms.TextBox
    Friend WithEvents txtGrab As System.Windows.Forms.TextBox
    Friend WithEvents txtImpu As System.Windows.Forms.TextBox
    Friend WithEvents txtTota As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents GEMPRESABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsIvaProveedor As BRIMETIA.dsIvaProveedor
    Friend WithEvents DECLARABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TotalizaBindingSource As System.Windows.Forms.BindingSource
End Class
