<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpReintegro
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
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpReintegro))
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReintegro = New BRIMETIA.dsReintegro()
        Me.SUCONNOCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NcDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAGOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUNOCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtNota = New System.Windows.Forms.TextBox()
        Me.txtTpoVta = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtDocu = New System.Windows.Forms.TextBox()
        Me.txtCodPago = New System.Windows.Forms.TextBox()
        Me.txtNroPago = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReintegro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUCONNOCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NcDetalleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUNOCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsReintegro
        '
        'dsReintegro
        '
        Me.dsReintegro.DataSetName = "dsReintegro"
        Me.dsReintegro.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SUCONNOCBindingSource
        '
        Me.SUCONNOCBindingSource.DataMember = "SUCONNOC"
        Me.SUCONNOCBindingSource.DataSource = Me.dsReintegro
        '
        'NcDetalleBindingSource
        '
        Me.NcDetalleBindingSource.DataMember = "NcDetalle"
        Me.NcDetalleBindingSource.DataSource = Me.dsReintegro
        '
        'PAGOSBindingSource
        '
        Me.PAGOSBindingSource.DataMember = "PAGOS"
        Me.PAGOSBindingSource.DataSource = Me.dsReintegro
        '
        'SUNOCBindingSource
        '
        Me.SUNOCBindingSource.DataMember = "SUNOC"
        Me.SUNOCBindingSource.DataSource = Me.dsReintegro
        '
        'txtNota
        '
        Me.txtNota.Location = New System.Drawing.Point(479, 38)
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New System.Drawing.Size(63, 20)
        Me.txtNota.TabIndex = 32
        '
        'txtTpoVta
        '
        Me.txtTpoVta.Location = New System.Drawing.Point(479, 90)
        Me.txtTpoVta.Name = "txtTpoVta"
        Me.txtTpoVta.Size = New System.Drawing.Size(63, 20)
        Me.txtTpoVta.TabIndex = 31
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(479, 12)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 30
        '
        'txtDocu
        '
        Me.txtDocu.Location = New System.Drawing.Point(479, 64)
        Me.txtDocu.Name = "txtDocu"
        Me.txtDocu.Size = New System.Drawing.Size(63, 20)
        Me.txtDocu.TabIndex = 38
        '
        'txtCodPago
        '
        Me.txtCodPago.Location = New System.Drawing.Point(479, 116)
        Me.txtCodPago.Name = "txtCodPago"
        Me.txtCodPago.Size = New System.Drawing.Size(63, 20)
        Me.txtCodPago.TabIndex = 39
        '
        'txtNroPago
        '
        Me.txtNroPago.Location = New System.Drawing.Point(479, 142)
        Me.txtNroPago.Name = "txtNroPago"
        Me.txtNroPago.Size = New System.Drawing.Size(63, 20)
        Me.txtNroPago.TabIndex = 40
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.SUCONNOCBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.NcDetalleBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.PAGOSBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.SUNOCBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.Reintegro.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 41
        '
        'rpReintegro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtNroPago)
        Me.Controls.Add(Me.txtCodPago)
        Me.Controls.Add(Me.txtDocu)
        Me.Controls.Add(Me.txtNota)
        Me.Controls.Add(Me.txtTpoVta)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpReintegro"
        Me.Text = ".:. Reintegro de dinero .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReintegro, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUCONNOCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NcDetalleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUNOCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNota As System.Windows.Forms.TextBox
    Friend WithEvents txtTpoVta As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtDocu As System.Windows.Forms.TextBox
    Friend WithEvents txtCodPago As System.Windows.Forms.TextBox
    Friend WithEvents txtNroPago As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReintegro As BRIMETIA.dsReintegro
    Friend WithEvents SUCONNOCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NcDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAGOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUNOCBindingSource As System.Windows.Forms.BindingSource
End Class
