<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpAbonos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpAbonos))
        Me.txtCodMoneda = New System.Windows.Forms.TextBox()
        Me.txtEmpleado = New System.Windows.Forms.TextBox()
        Me.txtFecPago = New System.Windows.Forms.TextBox()
        Me.txtTpoVta = New System.Windows.Forms.TextBox()
        Me.txtOrden = New System.Windows.Forms.TextBox()
        Me.txtCedula = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsAbonos = New BRIMETIA.dsAbonos()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUORDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAGOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUMONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUORD_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CONFIGFISCALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsAbonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUORDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUORD_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCodMoneda
        '
        Me.txtCodMoneda.Location = New System.Drawing.Point(501, 301)
        Me.txtCodMoneda.Name = "txtCodMoneda"
        Me.txtCodMoneda.Size = New System.Drawing.Size(63, 20)
        Me.txtCodMoneda.TabIndex = 17
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(501, 275)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(63, 20)
        Me.txtEmpleado.TabIndex = 15
        '
        'txtFecPago
        '
        Me.txtFecPago.Location = New System.Drawing.Point(501, 249)
        Me.txtFecPago.Name = "txtFecPago"
        Me.txtFecPago.Size = New System.Drawing.Size(63, 20)
        Me.txtFecPago.TabIndex = 14
        '
        'txtTpoVta
        '
        Me.txtTpoVta.Location = New System.Drawing.Point(501, 223)
        Me.txtTpoVta.Name = "txtTpoVta"
        Me.txtTpoVta.Size = New System.Drawing.Size(63, 20)
        Me.txtTpoVta.TabIndex = 13
        '
        'txtOrden
        '
        Me.txtOrden.Location = New System.Drawing.Point(501, 197)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.Size = New System.Drawing.Size(63, 20)
        Me.txtOrden.TabIndex = 12
        '
        'txtCedula
        '
        Me.txtCedula.Location = New System.Drawing.Point(501, 171)
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New System.Drawing.Size(148, 20)
        Me.txtCedula.TabIndex = 11
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(501, 145)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 10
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
        ReportDataSource5.Value = Me.PAGOSBindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.SUMONBindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.SUORD_1BindingSource
        ReportDataSource8.Name = "DataSet8"
        ReportDataSource8.Value = Me.CONFIGFISCALBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.Abonos.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(710, 430)
        Me.ReportViewer1.TabIndex = 18
        '
        'dsAbonos
        '
        Me.dsAbonos.DataSetName = "dsAbonos"
        Me.dsAbonos.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsAbonos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsAbonos
        '
        'DATOCLIEBindingSource
        '
        Me.DATOCLIEBindingSource.DataMember = "DATOCLIE"
        Me.DATOCLIEBindingSource.DataSource = Me.dsAbonos
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsAbonos
        '
        'SUORDBindingSource
        '
        Me.SUORDBindingSource.DataMember = "SUORD"
        Me.SUORDBindingSource.DataSource = Me.dsAbonos
        '
        'PAGOSBindingSource
        '
        Me.PAGOSBindingSource.DataMember = "PAGOS"
        Me.PAGOSBindingSource.DataSource = Me.dsAbonos
        '
        'SUMONBindingSource
        '
        Me.SUMONBindingSource.DataMember = "SUMON"
        Me.SUMONBindingSource.DataSource = Me.dsAbonos
        '
        'SUORD_1BindingSource
        '
        Me.SUORD_1BindingSource.DataMember = "SUORD_1"
        Me.SUORD_1BindingSource.DataSource = Me.dsAbonos
        '
        'CONFIGFISCALBindingSource
        '
        Me.CONFIGFISCALBindingSource.DataMember = "CONFIGFISCAL"
        Me.CONFIGFISCALBindingSource.DataSource = Me.dsAbonos
        '
        'rpAbonos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 430)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtCodMoneda)
        Me.Controls.Add(Me.txtEmpleado)
        Me.Controls.Add(Me.txtFecPago)
        Me.Controls.Add(Me.txtTpoVta)
        Me.Controls.Add(Me.txtOrden)
        Me.Controls.Add(Me.txtCedula)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpAbonos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Abonos .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsAbonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUORDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUORD_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodMoneda As System.Windows.Forms.TextBox
    Friend WithEvents txtEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents txtFecPago As System.Windows.Forms.TextBox
    Friend WithEvents txtTpoVta As System.Windows.Forms.TextBox
    Friend WithEvents txtOrden As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsAbonos As BRIMETIA.dsAbonos
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUORDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAGOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUMONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUORD_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CONFIGFISCALBindingSource As System.Windows.Forms.BindingSource
End Class
