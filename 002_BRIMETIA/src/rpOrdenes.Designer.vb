<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpOrdenes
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
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpOrdenes))
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtCedula = New System.Windows.Forms.TextBox()
        Me.txtCodVend = New System.Windows.Forms.TextBox()
        Me.txtNroOrden = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsVtaOrden = New BRIMETIA.dsVtaOrden()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUORDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUORD_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VEHICULOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CONFIGFISCALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsVtaOrden, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUORDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUORD_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VEHICULOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Enabled = False
        Me.txtCodSuc.Location = New System.Drawing.Point(509, 69)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(100, 20)
        Me.txtCodSuc.TabIndex = 1
        '
        'txtCedula
        '
        Me.txtCedula.Enabled = False
        Me.txtCedula.Location = New System.Drawing.Point(509, 95)
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New System.Drawing.Size(100, 20)
        Me.txtCedula.TabIndex = 2
        '
        'txtCodVend
        '
        Me.txtCodVend.Enabled = False
        Me.txtCodVend.Location = New System.Drawing.Point(509, 225)
        Me.txtCodVend.Name = "txtCodVend"
        Me.txtCodVend.Size = New System.Drawing.Size(100, 20)
        Me.txtCodVend.TabIndex = 7
        '
        'txtNroOrden
        '
        Me.txtNroOrden.Enabled = False
        Me.txtNroOrden.Location = New System.Drawing.Point(509, 251)
        Me.txtNroOrden.Name = "txtNroOrden"
        Me.txtNroOrden.Size = New System.Drawing.Size(100, 20)
        Me.txtNroOrden.TabIndex = 8
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.SUORDBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.SUORD_1BindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.EMPLBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.VEHICULOBindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.DATOCLIEBindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.CONFIGFISCALBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.Ordenes.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(637, 351)
        Me.ReportViewer1.TabIndex = 9
        '
        'dsVtaOrden
        '
        Me.dsVtaOrden.DataSetName = "dsVtaOrden"
        Me.dsVtaOrden.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsVtaOrden.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsVtaOrden
        '
        'SUORDBindingSource
        '
        Me.SUORDBindingSource.DataMember = "SUORD"
        Me.SUORDBindingSource.DataSource = Me.dsVtaOrden
        '
        'SUORD_1BindingSource
        '
        Me.SUORD_1BindingSource.DataMember = "SUORD_1"
        Me.SUORD_1BindingSource.DataSource = Me.dsVtaOrden
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsVtaOrden
        '
        'VEHICULOBindingSource
        '
        Me.VEHICULOBindingSource.DataMember = "VEHICULO"
        Me.VEHICULOBindingSource.DataSource = Me.dsVtaOrden
        '
        'DATOCLIEBindingSource
        '
        Me.DATOCLIEBindingSource.DataMember = "DATOCLIE"
        Me.DATOCLIEBindingSource.DataSource = Me.dsVtaOrden
        '
        'CONFIGFISCALBindingSource
        '
        Me.CONFIGFISCALBindingSource.DataMember = "CONFIGFISCAL"
        Me.CONFIGFISCALBindingSource.DataSource = Me.dsVtaOrden
        '
        'rpOrdenes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 351)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtNroOrden)
        Me.Controls.Add(Me.txtCodVend)
        Me.Controls.Add(Me.txtCedula)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpOrdenes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ".:. Ordenes de Servicio .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsVtaOrden, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUORDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUORD_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VEHICULOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents txtCodVend As System.Windows.Forms.TextBox
    Friend WithEvents txtNroOrden As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsVtaOrden As BRIMETIA.dsVtaOrden
    Friend WithEvents SUORDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUORD_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VEHICULOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONFIGFISCALBindingSource As System.Windows.Forms.BindingSource
End Class
