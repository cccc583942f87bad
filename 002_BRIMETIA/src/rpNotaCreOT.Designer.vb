<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpNotaCreOT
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
    'Do not modify it in the code editor.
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
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpNotaCreOT))
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsNcAbonos = New BRIMETIA.dsNcAbonos()
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUNOCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUMONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IVABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalizaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SIMOTIVOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NcDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAGOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtCodMoneda = New System.Windows.Forms.TextBox()
        Me.txtTpo_Imp = New System.Windows.Forms.TextBox()
        Me.txtEmpleado = New System.Windows.Forms.TextBox()
        Me.txtFecPago = New System.Windows.Forms.TextBox()
        Me.txtTpoVta = New System.Windows.Forms.TextBox()
        Me.txtNota = New System.Windows.Forms.TextBox()
        Me.txtCedula = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtMotivo = New System.Windows.Forms.TextBox()
        Me.txtTotal2 = New System.Windows.Forms.TextBox()
        Me.txtImpu2 = New System.Windows.Forms.TextBox()
        Me.txtDscto2 = New System.Windows.Forms.TextBox()
        Me.txtGrab2 = New System.Windows.Forms.TextBox()
        Me.txtExen2 = New System.Windows.Forms.TextBox()
        Me.txtDoc = New System.Windows.Forms.TextBox()
        Me.txtTasa = New System.Windows.Forms.TextBox()
        Me.txtIGTF = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.txtPagoIGTF = New System.Windows.Forms.TextBox()
        Me.txtDscto = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtImpu = New System.Windows.Forms.TextBox()
        Me.txtGrab = New System.Windows.Forms.TextBox()
        Me.txtExen = New System.Windows.Forms.TextBox()
        Me.txtIGTFDolar = New System.Windows.Forms.TextBox()
        Me.txtPagoIGTFDolar = New System.Windows.Forms.TextBox()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNcAbonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUNOCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SIMOTIVOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NcDetalleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsNcAbonos
        '
        'dsNcAbonos
        '
        Me.dsNcAbonos.DataSetName = "dsNcAbonos"
        Me.dsNcAbonos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DATOCLIEBindingSource
        '
        Me.DATOCLIEBindingSource.DataMember = "DATOCLIE"
        Me.DATOCLIEBindingSource.DataSource = Me.dsNcAbonos
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsNcAbonos
        '
        'SUNOCBindingSource
        '
        Me.SUNOCBindingSource.DataMember = "SUNOC"
        Me.SUNOCBindingSource.DataSource = Me.dsNcAbonos
        '
        'SUMONBindingSource
        '
        Me.SUMONBindingSource.DataMember = "SUMON"
        Me.SUMONBindingSource.DataSource = Me.dsNcAbonos
        '
        'IVABindingSource
        '
        Me.IVABindingSource.DataMember = "IVA"
        Me.IVABindingSource.DataSource = Me.dsNcAbonos
        '
        'TotalizaBindingSource
        '
        Me.TotalizaBindingSource.DataMember = "Totaliza"
        Me.TotalizaBindingSource.DataSource = Me.dsNcAbonos
        '
        'SIMOTIVOBindingSource
        '
        Me.SIMOTIVOBindingSource.DataMember = "SIMOTIVO"
        Me.SIMOTIVOBindingSource.DataSource = Me.dsNcAbonos
        '
        'NcDetalleBindingSource
        '
        Me.NcDetalleBindingSource.DataMember = "NcDetalle"
        Me.NcDetalleBindingSource.DataSource = Me.dsNcAbonos
        '
        'PAGOSBindingSource
        '
        Me.PAGOSBindingSource.DataMember = "PAGOS"
        Me.PAGOSBindingSource.DataSource = Me.dsNcAbonos
        '
        'txtCodMoneda
        '
        Me.txtCodMoneda.Location = New System.Drawing.Point(581, 142)
        Me.txtCodMoneda.Name = "txtCodMoneda"
        Me.txtCodMoneda.Size = New System.Drawing.Size(63, 20)
        Me.txtCodMoneda.TabIndex = 22
        '
        'txtTpo_Imp
        '
        Me.txtTpo_Imp.Location = New System.Drawing.Point(581, 116)
        Me.txtTpo_Imp.Name = "txtTpo_Imp"
        Me.txtTpo_Imp.Size = New System.Drawing.Size(63, 20)
        Me.txtTpo_Imp.TabIndex = 21
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(581, 90)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(63, 20)
        Me.txtEmpleado.TabIndex = 20
        '
        'txtFecPago
        '
        Me.txtFecPago.Location = New System.Drawing.Point(21, 54)
        Me.txtFecPago.Name = "txtFecPago"
        Me.txtFecPago.Size = New System.Drawing.Size(63, 20)
        Me.txtFecPago.TabIndex = 19
        '
        'txtTpoVta
        '
        Me.txtTpoVta.Location = New System.Drawing.Point(21, 90)
        Me.txtTpoVta.Name = "txtTpoVta"
        Me.txtTpoVta.Size = New System.Drawing.Size(63, 20)
        Me.txtTpoVta.TabIndex = 18
        '
        'txtNota
        '
        Me.txtNota.Location = New System.Drawing.Point(581, 64)
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New System.Drawing.Size(63, 20)
        Me.txtNota.TabIndex = 17
        '
        'txtCedula
        '
        Me.txtCedula.Location = New System.Drawing.Point(581, 38)
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New System.Drawing.Size(148, 20)
        Me.txtCedula.TabIndex = 16
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(581, 12)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 15
        '
        'txtMotivo
        '
        Me.txtMotivo.Location = New System.Drawing.Point(581, 168)
        Me.txtMotivo.Name = "txtMotivo"
        Me.txtMotivo.Size = New System.Drawing.Size(63, 20)
        Me.txtMotivo.TabIndex = 29
        '
        'txtTotal2
        '
        Me.txtTotal2.Location = New System.Drawing.Point(463, 168)
        Me.txtTotal2.Name = "txtTotal2"
        Me.txtTotal2.Size = New System.Drawing.Size(86, 20)
        Me.txtTotal2.TabIndex = 52
        Me.txtTotal2.Text = "0"
        '
        'txtImpu2
        '
        Me.txtImpu2.Location = New System.Drawing.Point(464, 142)
        Me.txtImpu2.Name = "txtImpu2"
        Me.txtImpu2.Size = New System.Drawing.Size(86, 20)
        Me.txtImpu2.TabIndex = 51
        Me.txtImpu2.Text = "0"
        '
        'txtDscto2
        '
        Me.txtDscto2.Location = New System.Drawing.Point(464, 116)
        Me.txtDscto2.Name = "txtDscto2"
        Me.txtDscto2.Size = New System.Drawing.Size(86, 20)
        Me.txtDscto2.TabIndex = 50
        Me.txtDscto2.Text = "0"
        '
        'txtGrab2
        '
        Me.txtGrab2.Location = New System.Drawing.Point(463, 90)
        Me.txtGrab2.Name = "txtGrab2"
        Me.txtGrab2.Size = New System.Drawing.Size(87, 20)
        Me.txtGrab2.TabIndex = 49
        Me.txtGrab2.Text = "0"
        '
        'txtExen2
        '
        Me.txtExen2.Location = New System.Drawing.Point(463, 64)
        Me.txtExen2.Name = "txtExen2"
        Me.txtExen2.Size = New System.Drawing.Size(87, 20)
        Me.txtExen2.TabIndex = 48
        Me.txtExen2.Text = "0"
        '
        'txtDoc
        '
        Me.txtDoc.Location = New System.Drawing.Point(650, 64)
        Me.txtDoc.Name = "txtDoc"
        Me.txtDoc.Size = New System.Drawing.Size(63, 20)
        Me.txtDoc.TabIndex = 53
        '
        'txtTasa
        '
        Me.txtTasa.Location = New System.Drawing.Point(626, 285)
        Me.txtTasa.Name = "txtTasa"
        Me.txtTasa.Size = New System.Drawing.Size(87, 20)
        Me.txtTasa.TabIndex = 55
        Me.txtTasa.Text = "0"
        '
        'txtIGTF
        '
        Me.txtIGTF.Location = New System.Drawing.Point(626, 227)
        Me.txtIGTF.Name = "txtIGTF"
        Me.txtIGTF.Size = New System.Drawing.Size(100, 20)
        Me.txtIGTF.TabIndex = 54
        Me.txtIGTF.Text = "0"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.DATOCLIEBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.EMPLBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.SUNOCBindingSource
        ReportDataSource5.Name = "DataSet6"
        ReportDataSource5.Value = Me.SUMONBindingSource
        ReportDataSource6.Name = "DataSet7"
        ReportDataSource6.Value = Me.IVABindingSource
        ReportDataSource7.Name = "DataSet8"
        ReportDataSource7.Value = Me.TotalizaBindingSource
        ReportDataSource8.Name = "DataSet9"
        ReportDataSource8.Value = Me.SIMOTIVOBindingSource
        ReportDataSource9.Name = "DataSet5"
        ReportDataSource9.Value = Me.NcDetalleBindingSource
        ReportDataSource10.Name = "DataSet10"
        ReportDataSource10.Value = Me.PAGOSBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.NcFacturas.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 56
        '
        'txtPagoIGTF
        '
        Me.txtPagoIGTF.Location = New System.Drawing.Point(494, 194)
        Me.txtPagoIGTF.Name = "txtPagoIGTF"
        Me.txtPagoIGTF.Size = New System.Drawing.Size(100, 20)
        Me.txtPagoIGTF.TabIndex = 62
        Me.txtPagoIGTF.Text = "0"
        '
        'txtDscto
        '
        Me.txtDscto.Location = New System.Drawing.Point(494, 218)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(100, 20)
        Me.txtDscto.TabIndex = 61
        Me.txtDscto.Text = "0"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(494, 328)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 60
        Me.txtTotal.Text = "0"
        '
        'txtImpu
        '
        Me.txtImpu.Location = New System.Drawing.Point(494, 302)
        Me.txtImpu.Name = "txtImpu"
        Me.txtImpu.Size = New System.Drawing.Size(100, 20)
        Me.txtImpu.TabIndex = 59
        Me.txtImpu.Text = "0"
        '
        'txtGrab
        '
        Me.txtGrab.Location = New System.Drawing.Point(494, 276)
        Me.txtGrab.Name = "txtGrab"
        Me.txtGrab.Size = New System.Drawing.Size(100, 20)
        Me.txtGrab.TabIndex = 58
        Me.txtGrab.Text = "0"
        '
        'txtExen
        '
        Me.txtExen.Location = New System.Drawing.Point(494, 244)
        Me.txtExen.Name = "txtExen"
        Me.txtExen.Size = New System.Drawing.Size(100, 20)
        Me.txtExen.TabIndex = 57
        Me.txtExen.Text = "0"
        '
        'txtIGTFDolar
        '
        Me.txtIGTFDolar.Location = New System.Drawing.Point(320, 187)
        Me.txtIGTFDolar.Name = "txtIGTFDolar"
        Me.txtIGTFDolar.Size = New System.Drawing.Size(100, 20)
        Me.txtIGTFDolar.TabIndex = 64
        Me.txtIGTFDolar.Text = "0"
        '
        'txtPagoIGTFDolar
        '
        Me.txtPagoIGTFDolar.Location = New System.Drawing.Point(320, 161)
        Me.txtPagoIGTFDolar.Name = "txtPagoIGTFDolar"
        Me.txtPagoIGTFDolar.Size = New System.Drawing.Size(100, 20)
        Me.txtPagoIGTFDolar.TabIndex = 63
        Me.txtPagoIGTFDolar.Text = "0"
        '
        'rpNotaCreOT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 369)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtIGTFDolar)
        Me.Controls.Add(Me.txtPagoIGTFDolar)
        Me.Controls.Add(Me.txtPagoIGTF)
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtImpu)
        Me.Controls.Add(Me.txtGrab)
        Me.Controls.Add(Me.txtExen)
        Me.Controls.Add(Me.txtTasa)
        Me.Controls.Add(Me.txtIGTF)
        Me.Controls.Add(Me.txtDoc)
        Me.Controls.Add(Me.txtTotal2)
        Me.Controls.Add(Me.txtImpu2)
        Me.Controls.Add(Me.txtDscto2)
        Me.Controls.Add(Me.txtGrab2)
        Me.Controls.Add(Me.txtExen2)
        Me.Controls.Add(Me.txtMotivo)
        Me.Controls.Add(Me.txtCodMoneda)
        Me.Controls.Add(Me.txtTpo_Imp)
        Me.Controls.Add(Me.txtEmpleado)
        Me.Controls.Add(Me.txtFecPago)
        Me.Controls.Add(Me.txtTpoVta)
        Me.Controls.Add(Me.txtNota)
        Me.Controls.Add(Me.txtCedula)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpNotaCreOT"
        Me.Text = ".:. Nota de Crédito a Facturas de OT .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNcAbonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUNOCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SIMOTIVOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NcDetalleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodMoneda As System.Windows.Forms.TextBox
    Friend WithEvents txtTpo_Imp As System.Windows.Forms.TextBox
    Friend WithEvents txtEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents txtFecPago As System.Windows.Forms.TextBox
    Friend WithEvents txtTpoVta As System.Windows.Forms.TextBox
    Friend WithEvents txtNota As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtMotivo As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal2 As System.Windows.Forms.TextBox
    Friend WithEvents txtImpu2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDscto2 As System.Windows.Forms.TextBox
    Friend WithEvents txtGrab2 As System.Windows.Forms.TextBox
    Friend WithEvents txtExen2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDoc As System.Windows.Forms.TextBox
    Friend WithEvents txtTasa As System.Windows.Forms.TextBox
    Friend WithEvents txtIGTF As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsNcAbonos As BRIMETIA.dsNcAbonos
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUNOCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUMONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IVABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TotalizaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SIMOTIVOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NcDetalleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAGOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtPagoIGTF As System.Windows.Forms.TextBox
    Friend WithEvents txtDscto As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtImpu As System.Windows.Forms.TextBox
    Friend WithEvents txtGrab As System.Windows.Forms.TextBox
    Friend WithEvents txtExen As System.Windows.Forms.TextBox
    Friend WithEvents txtIGTFDolar As System.Windows.Forms.TextBox
    Friend WithEvents txtPagoIGTFDolar As System.Windows.Forms.TextBox
End Class
