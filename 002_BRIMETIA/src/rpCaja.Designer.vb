<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpCaja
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpCaja))
        Me.txtCodEmpresa = New System.Windows.Forms.TextBox()
        Me.txtId = New System.Windows.Forms.TextBox()
        Me.txtNroCta = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsCaja = New BRIMETIA.dsCaja()
        Me.GEMPRESABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ITCAJABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUBANBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GEMPRESABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ITCAJABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUBANBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCodEmpresa
        '
        Me.txtCodEmpresa.Location = New System.Drawing.Point(443, 82)
        Me.txtCodEmpresa.Name = "txtCodEmpresa"
        Me.txtCodEmpresa.Size = New System.Drawing.Size(100, 20)
        Me.txtCodEmpresa.TabIndex = 1
        '
        'txtId
        '
        Me.txtId.Location = New System.Drawing.Point(443, 122)
        Me.txtId.Name = "txtId"
        Me.txtId.Size = New System.Drawing.Size(100, 20)
        Me.txtId.TabIndex = 2
        '
        'txtNroCta
        '
        Me.txtNroCta.Location = New System.Drawing.Point(443, 159)
        Me.txtNroCta.Name = "txtNroCta"
        Me.txtNroCta.Size = New System.Drawing.Size(100, 20)
        Me.txtNroCta.TabIndex = 3
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.GEMPRESABindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.ITCAJABindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.SUBANBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.Caja.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(694, 391)
        Me.ReportViewer1.TabIndex = 4
        '
        'dsCaja
        '
        Me.dsCaja.DataSetName = "dsCaja"
        Me.dsCaja.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsCaja.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GEMPRESABindingSource
        '
        Me.GEMPRESABindingSource.DataMember = "GEMPRESA"
        Me.GEMPRESABindingSource.DataSource = Me.dsCaja
        '
        'ITCAJABindingSource
        '
        Me.ITCAJABindingSource.DataMember = "ITCAJA"
        Me.ITCAJABindingSource.DataSource = Me.dsCaja
        '
        'SUBANBindingSource
        '
        Me.SUBANBindingSource.DataMember = "SUBAN"
        Me.SUBANBindingSource.DataSource = Me.dsCaja
        '
        'rpCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 391)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtNroCta)
        Me.Controls.Add(Me.txtId)
        Me.Controls.Add(Me.txtCodEmpresa)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpCaja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Egreso .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GEMPRESABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ITCAJABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUBANBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodEmpresa As System.Windows.Forms.TextBox
    Friend WithEvents txtId As System.Windows.Forms.TextBox
    Friend WithEvents txtNroCta As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents GEMPRESABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsCaja As BRIMETIA.dsCaja
    Friend WithEvents ITCAJABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUBANBindingSource As System.Windows.Forms.BindingSource
End Class
