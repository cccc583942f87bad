<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpFactura_SerieOT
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpFactura_SerieOT))
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFacturaSerieOT = New BRIMETIA.dsFacturaSerieOT
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUORDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUORD_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAGOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUMONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IVABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalizaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CONFIGFISCALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VEHICULOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtCodSuc = New System.Windows.Forms.TextBox
        Me.txtCedula = New System.Windows.Forms.TextBox
        Me.txtOrden = New System.Windows.Forms.TextBox
        Me.txtTpoVta = New System.Windows.Forms.TextBox
        Me.txtFecPago = New System.Windows.Forms.TextBox
        Me.txtEmpleado = New System.Windows.Forms.TextBox
        Me.txtTpo_Imp = New System.Windows.Forms.TextBox
        Me.txtCodMoneda = New System.Windows.Forms.TextBox
        Me.txtExen = New System.Windows.Forms.TextBox
        Me.txtGrab = New System.Windows.Forms.TextBox
        Me.txtImpu = New System.Windows.Forms.TextBox
        Me.txtTotal = New System.Windows.Forms.TextBox
        Me.txtDscto = New System.Windows.Forms.TextBox
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.txtIGTF = New System.Windows.Forms.TextBox
        Me.txtPagoIGTF = New System.Windows.Forms.TextBox
        Me.txtTotal2 = New System.Windows.Forms.TextBox
        Me.txtImpu2 = New System.Windows.Forms.TextBox
        Me.txtDscto2 = New System.Windows.Forms.TextBox
        Me.txtGrab2 = New System.Windows.Forms.TextBox
        Me.txtExen2 = New System.Windows.Forms.TextBox
        Me.txtTasa = New System.Windows.Forms.TextBox
        Me.txtIGTFDolar = New System.Windows.Forms.TextBox
        Me.txtPagoIGTFDolar = New System.Windows.Forms.TextBox
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFacturaSerieOT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUORDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUORD_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VEHICULOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'dsFacturaSerieOT
        '
        Me.dsFacturaSerieOT.DataSetName = "dsFacturaSerieOT"
        Me.dsFacturaSerieOT.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsFacturaSerieOT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DATOCLIEBindingSource
        '
        Me.DATOCLIEBindingSource.DataMember = "DATOCLIE"
        Me.DATOCLIEBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'SUORDBindingSource
        '
        Me.SUORDBindingSource.DataMember = "SUORD"
        Me.SUORDBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'SUORD_1BindingSource
        '
        Me.SUORD_1BindingSource.DataMember = "SUORD_1"
        Me.SUORD_1BindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'PAGOSBindingSource
        '
        Me.PAGOSBindingSource.DataMember = "PAGOS"
        Me.PAGOSBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'SUMONBindingSource
        '
        Me.SUMONBindingSource.DataMember = "SUMON"
        Me.SUMONBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'IVABindingSource
        '
        Me.IVABindingSource.DataMember = "IVA"
        Me.IVABindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'TotalizaBindingSource
        '
        Me.TotalizaBindingSource.DataMember = "Totaliza"
        Me.TotalizaBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'CONFIGFISCALBindingSource
        '
        Me.CONFIGFISCALBindingSource.DataMember = "CONFIGFISCAL"
        Me.CONFIGFISCALBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'VEHICULOBindingSource
        '
        Me.VEHICULOBindingSource.DataMember = "VEHICULO"
        Me.VEHICULOBindingSource.DataSource = Me.dsFacturaSerieOT
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(520, 6)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 1
        '
        'txtCedula
        '
        Me.txtCedula.Location = New System.Drawing.Point(520, 32)
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New System.Drawing.Size(148, 20)
        Me.txtCedula.TabIndex = 2
        '
        'txtOrden
        '
        Me.txtOrden.Location = New System.Drawing.Point(520, 58)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.Size = New System.Drawing.Size(63, 20)
        Me.txtOrden.TabIndex = 3
        '
        'txtTpoVta
        '
        Me.txtTpoVta.Location = New System.Drawing.Point(520, 84)
        Me.txtTpoVta.Name = "txtTpoVta"
        Me.txtTpoVta.Size = New System.Drawing.Size(63, 20)
        Me.txtTpoVta.TabIndex = 4
        '
        'txtFecPago
        '
        Me.txtFecPago.Location = New System.Drawing.Point(520, 110)
        Me.txtFecPago.Name = "txtFecPago"
        Me.txtFecPago.Size = New System.Drawing.Size(63, 20)
        Me.txtFecPago.TabIndex = 5
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(520, 136)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(63, 20)
        Me.txtEmpleado.TabIndex = 6
        '
        'txtTpo_Imp
        '
        Me.txtTpo_Imp.Location = New System.Drawing.Point(520, 162)
        Me.txtTpo_Imp.Name = "txtTpo_Imp"
        Me.txtTpo_Imp.Size = New System.Drawing.Size(63, 20)
        Me.txtTpo_Imp.TabIndex = 8
        '
        'txtCodMoneda
        '
        Me.txtCodMoneda.Location = New System.Drawing.Point(520, 188)
        Me.txtCodMoneda.Name = "txtCodMoneda"
        Me.txtCodMoneda.Size = New System.Drawing.Size(63, 20)
        Me.txtCodMoneda.TabIndex = 9
        '
        'txtExen
        '
        Me.txtExen.Location = New System.Drawing.Point(459, 261)
        Me.txtExen.Name = "txtExen"
        Me.txtExen.Size = New System.Drawing.Size(100, 20)
        Me.txtExen.TabIndex = 10
        Me.txtExen.Text = "0"
        '
        'txtGrab
        '
        Me.txtGrab.Location = New System.Drawing.Point(459, 293)
        Me.txtGrab.Name = "txtGrab"
        Me.txtGrab.Size = New System.Drawing.Size(100, 20)
        Me.txtGrab.TabIndex = 11
        Me.txtGrab.Text = "0"
        '
        'txtImpu
        '
        Me.txtImpu.Location = New System.Drawing.Point(459, 319)
        Me.txtImpu.Name = "txtImpu"
        Me.txtImpu.Size = New System.Drawing.Size(100, 20)
        Me.txtImpu.TabIndex = 12
        Me.txtImpu.Text = "0"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(459, 345)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 13
        Me.txtTotal.Text = "0"
        '
        'txtDscto
        '
        Me.txtDscto.Location = New System.Drawing.Point(459, 235)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(100, 20)
        Me.txtDscto.TabIndex = 14
        Me.txtDscto.Text = "0"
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
        ReportDataSource4.Value = Me.SUORDBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.SUORD_1BindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.PAGOSBindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.SUMONBindingSource
        ReportDataSource8.Name = "DataSet8"
        ReportDataSource8.Value = Me.IVABindingSource
        ReportDataSource9.Name = "DataSet9"
        ReportDataSource9.Value = Me.TotalizaBindingSource
        ReportDataSource10.Name = "DataSet10"
        ReportDataSource10.Value = Me.CONFIGFISCALBindingSource
        ReportDataSource11.Name = "DataSet11"
        ReportDataSource11.Value = Me.VEHICULOBindingSource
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
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.Factura_SerieOT.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 15
        '
        'txtIGTF
        '
        Me.txtIGTF.Location = New System.Drawing.Point(592, 261)
        Me.txtIGTF.Name = "txtIGTF"
        Me.txtIGTF.Size = New System.Drawing.Size(100, 20)
        Me.txtIGTF.TabIndex = 16
        Me.txtIGTF.Text = "0"
        '
        'txtPagoIGTF
        '
        Me.txtPagoIGTF.Location = New System.Drawing.Point(459, 209)
        Me.txtPagoIGTF.Name = "txtPagoIGTF"
        Me.txtPagoIGTF.Size = New System.Drawing.Size(100, 20)
        Me.txtPagoIGTF.TabIndex = 33
        Me.txtPagoIGTF.Text = "0"
        '
        'txtTotal2
        '
        Me.txtTotal2.Location = New System.Drawing.Point(414, 145)
        Me.txtTotal2.Name = "txtTotal2"
        Me.txtTotal2.Size = New System.Drawing.Size(86, 20)
        Me.txtTotal2.TabIndex = 42
        Me.txtTotal2.Text = "0"
        '
        'txtImpu2
        '
        Me.txtImpu2.Location = New System.Drawing.Point(415, 119)
        Me.txtImpu2.Name = "txtImpu2"
        Me.txtImpu2.Size = New System.Drawing.Size(86, 20)
        Me.txtImpu2.TabIndex = 41
        Me.txtImpu2.Text = "0"
        '
        'txtDscto2
        '
        Me.txtDscto2.Location = New System.Drawing.Point(415, 93)
        Me.txtDscto2.Name = "txtDscto2"
        Me.txtDscto2.Size = New System.Drawing.Size(86, 20)
        Me.txtDscto2.TabIndex = 40
        Me.txtDscto2.Text = "0"
        '
        'txtGrab2
        '
        Me.txtGrab2.Location = New System.Drawing.Point(414, 67)
        Me.txtGrab2.Name = "txtGrab2"
        Me.txtGrab2.Size = New System.Drawing.Size(87, 20)
        Me.txtGrab2.TabIndex = 39
        Me.txtGrab2.Text = "0"
        '
        'txtExen2
        '
        Me.txtExen2.Location = New System.Drawing.Point(414, 41)
        Me.txtExen2.Name = "txtExen2"
        Me.txtExen2.Size = New System.Drawing.Size(87, 20)
        Me.txtExen2.TabIndex = 38
        Me.txtExen2.Text = "0"
        '
        'txtTasa
        '
        Me.txtTasa.Location = New System.Drawing.Point(592, 319)
        Me.txtTasa.Name = "txtTasa"
        Me.txtTasa.Size = New System.Drawing.Size(87, 20)
        Me.txtTasa.TabIndex = 43
        Me.txtTasa.Text = "0"
        '
        'txtIGTFDolar
        '
        Me.txtIGTFDolar.Location = New System.Drawing.Point(604, 145)
        Me.txtIGTFDolar.Name = "txtIGTFDolar"
        Me.txtIGTFDolar.Size = New System.Drawing.Size(100, 20)
        Me.txtIGTFDolar.TabIndex = 47
        Me.txtIGTFDolar.Text = "0"
        '
        'txtPagoIGTFDolar
        '
        Me.txtPagoIGTFDolar.Location = New System.Drawing.Point(604, 119)
        Me.txtPagoIGTFDolar.Name = "txtPagoIGTFDolar"
        Me.txtPagoIGTFDolar.Size = New System.Drawing.Size(100, 20)
        Me.txtPagoIGTFDolar.TabIndex = 46
        Me.txtPagoIGTFDolar.Text = "0"
        '
        'rpFactura_SerieOT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 369)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtIGTFDolar)
        Me.Controls.Add(Me.txtPagoIGTFDolar)
        Me.Controls.Add(Me.txtTasa)
        Me.Controls.Add(Me.txtTotal2)
        Me.Controls.Add(Me.txtImpu2)
        Me.Controls.Add(Me.txtDscto2)
        Me.Controls.Add(Me.txtGrab2)
        Me.Controls.Add(Me.txtExen2)
        Me.Controls.Add(Me.txtIGTF)
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtImpu)
        Me.Controls.Add(Me.txtGrab)
        Me.Controls.Add(Me.txtExen)
        Me.Controls.Add(Me.txtCodMoneda)
        Me.Controls.Add(Me.txtTpo_Imp)
        Me.Controls.Add(Me.txtEmpleado)
        Me.Controls.Add(Me.txtFecPago)
        Me.Controls.Add(Me.txtTpoVta)
        Me.Controls.Add(Me.txtOrden)
        Me.Controls.Add(Me.txtCedula)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Controls.Add(Me.txtPagoIGTF)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpFactura_SerieOT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Factura de Orden .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFacturaSerieOT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUORDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUORD_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VEHICULOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents txtOrden As System.Windows.Forms.TextBox
    Friend WithEvents txtTpoVta As System.Windows.Forms.TextBox
    Friend WithEvents txtFecPago As System.Windows.Forms.TextBox
    Friend WithEvents txtEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents txtTpo_Imp As System.Windows.Forms.TextBox
    Friend WithEvents txtCodMoneda As System.Windows.Forms.TextBox
    Friend WithEvents txtExen As System.Windows.Forms.TextBox
    Friend WithEvents txtGrab As System.Windows.Forms.TextBox
    Friend WithEvents txtImpu As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtDscto As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFacturaSerieOT As BRIMETIA.dsFacturaSerieOT
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUORDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUORD_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAGOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUMONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IVABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TotalizaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONFIGFISCALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VEHICULOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtIGTF As System.Windows.Forms.TextBox
    Friend WithEvents txtPagoIGTF As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal2 As System.Windows.Forms.TextBox
    Friend WithEvents txtImpu2 As System.Windows.Forms.TextBox
    Friend WithEvents txtDscto2 As System.Windows.Forms.TextBox
    Friend WithEvents txtGrab2 As System.Windows.Forms.TextBox
    Friend WithEvents txtExen2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTasa As System.Windows.Forms.TextBox
    Friend WithEvents txtIGTFDolar As System.Windows.Forms.TextBox
    Friend WithEvents txtPagoIGTFDolar As System.Windows.Forms.TextBox
End Class
