<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpNotaEntrega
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
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpNotaEntrega))
        Me.txtDscto = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtImpu = New System.Windows.Forms.TextBox()
        Me.txtGrab = New System.Windows.Forms.TextBox()
        Me.txtExen = New System.Windows.Forms.TextBox()
        Me.txtCodMoneda = New System.Windows.Forms.TextBox()
        Me.txtTpo_Imp = New System.Windows.Forms.TextBox()
        Me.txtEmpleado = New System.Windows.Forms.TextBox()
        Me.txtFecPago = New System.Windows.Forms.TextBox()
        Me.txtTpoVta = New System.Windows.Forms.TextBox()
        Me.txtOrden = New System.Windows.Forms.TextBox()
        Me.txtCedula = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsFacturaSerieOT = New BRIMETIA.dsFacturaSerieOT()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUORDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAGOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUMONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IVABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalizaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUORD_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CONFIGFISCALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VEHICULOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsFacturaSerieOT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUORDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUORD_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VEHICULOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDscto
        '
        Me.txtDscto.Location = New System.Drawing.Point(520, 241)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(100, 20)
        Me.txtDscto.TabIndex = 27
        Me.txtDscto.Text = "0"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(520, 351)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 26
        Me.txtTotal.Text = "0"
        '
        'txtImpu
        '
        Me.txtImpu.Location = New System.Drawing.Point(520, 325)
        Me.txtImpu.Name = "txtImpu"
        Me.txtImpu.Size = New System.Drawing.Size(100, 20)
        Me.txtImpu.TabIndex = 25
        Me.txtImpu.Text = "0"
        '
        'txtGrab
        '
        Me.txtGrab.Location = New System.Drawing.Point(520, 299)
        Me.txtGrab.Name = "txtGrab"
        Me.txtGrab.Size = New System.Drawing.Size(100, 20)
        Me.txtGrab.TabIndex = 24
        Me.txtGrab.Text = "0"
        '
        'txtExen
        '
        Me.txtExen.Location = New System.Drawing.Point(520, 267)
        Me.txtExen.Name = "txtExen"
        Me.txtExen.Size = New System.Drawing.Size(100, 20)
        Me.txtExen.TabIndex = 23
        Me.txtExen.Text = "0"
        '
        'txtCodMoneda
        '
        Me.txtCodMoneda.Location = New System.Drawing.Point(581, 194)
        Me.txtCodMoneda.Name = "txtCodMoneda"
        Me.txtCodMoneda.Size = New System.Drawing.Size(63, 20)
        Me.txtCodMoneda.TabIndex = 22
        '
        'txtTpo_Imp
        '
        Me.txtTpo_Imp.Location = New System.Drawing.Point(581, 168)
        Me.txtTpo_Imp.Name = "txtTpo_Imp"
        Me.txtTpo_Imp.Size = New System.Drawing.Size(63, 20)
        Me.txtTpo_Imp.TabIndex = 21
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(581, 142)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(63, 20)
        Me.txtEmpleado.TabIndex = 20
        '
        'txtFecPago
        '
        Me.txtFecPago.Location = New System.Drawing.Point(581, 116)
        Me.txtFecPago.Name = "txtFecPago"
        Me.txtFecPago.Size = New System.Drawing.Size(63, 20)
        Me.txtFecPago.TabIndex = 19
        '
        'txtTpoVta
        '
        Me.txtTpoVta.Location = New System.Drawing.Point(581, 90)
        Me.txtTpoVta.Name = "txtTpoVta"
        Me.txtTpoVta.Size = New System.Drawing.Size(63, 20)
        Me.txtTpoVta.TabIndex = 18
        '
        'txtOrden
        '
        Me.txtOrden.Location = New System.Drawing.Point(581, 64)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.Size = New System.Drawing.Size(63, 20)
        Me.txtOrden.TabIndex = 17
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
        ReportDataSource5.Name = "DataSet6"
        ReportDataSource5.Value = Me.PAGOSBindingSource
        ReportDataSource6.Name = "DataSet7"
        ReportDataSource6.Value = Me.SUMONBindingSource
        ReportDataSource7.Name = "DataSet8"
        ReportDataSource7.Value = Me.IVABindingSource
        ReportDataSource8.Name = "DataSet9"
        ReportDataSource8.Value = Me.TotalizaBindingSource
        ReportDataSource9.Name = "DataSet5"
        ReportDataSource9.Value = Me.SUORD_1BindingSource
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
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.NotaEntrega.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(743, 375)
        Me.ReportViewer1.TabIndex = 28
        '
        'dsFacturaSerieOT
        '
        Me.dsFacturaSerieOT.DataSetName = "dsFacturaSerieOT"
        Me.dsFacturaSerieOT.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsFacturaSerieOT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsFacturaSerieOT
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
        'SUORD_1BindingSource
        '
        Me.SUORD_1BindingSource.DataMember = "SUORD_1"
        Me.SUORD_1BindingSource.DataSource = Me.dsFacturaSerieOT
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
        'rpNotaEntrega
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(743, 375)
        Me.Controls.Add(Me.ReportViewer1)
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpNotaEntrega"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Nota de Entrega .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsFacturaSerieOT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUORDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUORD_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VEHICULOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDscto As System.Windows.Forms.TextBox
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox
    Friend WithEvents txtImpu As System.Windows.Forms.TextBox
    Friend WithEvents txtGrab As System.Windows.Forms.TextBox
    Friend WithEvents txtExen As System.Windows.Forms.TextBox
    Friend WithEvents txtCodMoneda As System.Windows.Forms.TextBox
    Friend WithEvents txtTpo_Imp As System.Windows.Forms.TextBox
    Friend WithEvents txtEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents txtFecPago As System.Windows.Forms.TextBox
    Friend WithEvents txtTpoVta As System.Windows.Forms.TextBox
    Friend WithEvents txtOrden As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFacturaSerieOT As BRIMETIA.dsFacturaSerieOT
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUORDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAGOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUMONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IVABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TotalizaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUORD_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONFIGFISCALBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VEHICULOBindingSource As System.Windows.Forms.BindingSource
End Class
