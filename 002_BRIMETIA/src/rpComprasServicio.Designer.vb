<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpComprasServicio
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
        Me.txtDscto = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtImpu = New System.Windows.Forms.TextBox()
        Me.txtGrab = New System.Windows.Forms.TextBox()
        Me.txtExen = New System.Windows.Forms.TextBox()
        Me.txtCodMoneda = New System.Windows.Forms.TextBox()
        Me.txtTpo_Imp = New System.Windows.Forms.TextBox()
        Me.txtEmpleado = New System.Windows.Forms.TextBox()
        Me.txtCodProv = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtPedido = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsCompras = New BRIMETIA.dsCompras()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PROVEEDOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SIPEDSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUMONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IVABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalizaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsCompras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROVEEDOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SIPEDSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDscto
        '
        Me.txtDscto.Location = New System.Drawing.Point(581, 213)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(100, 20)
        Me.txtDscto.TabIndex = 52
        Me.txtDscto.Text = "0"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(581, 323)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 51
        Me.txtTotal.Text = "0"
        '
        'txtImpu
        '
        Me.txtImpu.Location = New System.Drawing.Point(581, 297)
        Me.txtImpu.Name = "txtImpu"
        Me.txtImpu.Size = New System.Drawing.Size(100, 20)
        Me.txtImpu.TabIndex = 50
        Me.txtImpu.Text = "0"
        '
        'txtGrab
        '
        Me.txtGrab.Location = New System.Drawing.Point(581, 271)
        Me.txtGrab.Name = "txtGrab"
        Me.txtGrab.Size = New System.Drawing.Size(100, 20)
        Me.txtGrab.TabIndex = 49
        Me.txtGrab.Text = "0"
        '
        'txtExen
        '
        Me.txtExen.Location = New System.Drawing.Point(581, 239)
        Me.txtExen.Name = "txtExen"
        Me.txtExen.Size = New System.Drawing.Size(100, 20)
        Me.txtExen.TabIndex = 48
        Me.txtExen.Text = "0"
        '
        'txtCodMoneda
        '
        Me.txtCodMoneda.Location = New System.Drawing.Point(581, 121)
        Me.txtCodMoneda.Name = "txtCodMoneda"
        Me.txtCodMoneda.Size = New System.Drawing.Size(63, 20)
        Me.txtCodMoneda.TabIndex = 47
        '
        'txtTpo_Imp
        '
        Me.txtTpo_Imp.Location = New System.Drawing.Point(581, 95)
        Me.txtTpo_Imp.Name = "txtTpo_Imp"
        Me.txtTpo_Imp.Size = New System.Drawing.Size(63, 20)
        Me.txtTpo_Imp.TabIndex = 46
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(581, 69)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(81, 20)
        Me.txtEmpleado.TabIndex = 45
        '
        'txtCodProv
        '
        Me.txtCodProv.Location = New System.Drawing.Point(581, 38)
        Me.txtCodProv.Name = "txtCodProv"
        Me.txtCodProv.Size = New System.Drawing.Size(148, 20)
        Me.txtCodProv.TabIndex = 44
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(581, 12)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 43
        '
        'txtPedido
        '
        Me.txtPedido.Location = New System.Drawing.Point(581, 147)
        Me.txtPedido.Name = "txtPedido"
        Me.txtPedido.Size = New System.Drawing.Size(63, 20)
        Me.txtPedido.TabIndex = 53
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.PROVEEDOBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.EMPLBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.SIPEDSBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.SUMONBindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.IVABindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.TotalizaBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.CompraServicio.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 54
        '
        'dsCompras
        '
        Me.dsCompras.DataSetName = "dsCompras"
        Me.dsCompras.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsCompras.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsCompras
        '
        'PROVEEDOBindingSource
        '
        Me.PROVEEDOBindingSource.DataMember = "PROVEEDO"
        Me.PROVEEDOBindingSource.DataSource = Me.dsCompras
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsCompras
        '
        'SIPEDSBindingSource
        '
        Me.SIPEDSBindingSource.DataMember = "SIPEDS"
        Me.SIPEDSBindingSource.DataSource = Me.dsCompras
        '
        'SUMONBindingSource
        '
        Me.SUMONBindingSource.DataMember = "SUMON"
        Me.SUMONBindingSource.DataSource = Me.dsCompras
        '
        'IVABindingSource
        '
        Me.IVABindingSource.DataMember = "IVA"
        Me.IVABindingSource.DataSource = Me.dsCompras
        '
        'TotalizaBindingSource
        '
        Me.TotalizaBindingSource.DataMember = "Totaliza"
        Me.TotalizaBindingSource.DataSource = Me.dsCompras
        '
        'rpComprasServicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 369)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtImpu)
        Me.Controls.Add(Me.txtGrab)
        Me.Controls.Add(Me.txtExen)
        Me.Controls.Add(Me.txtCodMoneda)
        Me.Controls.Add(Me.txtTpo_Imp)
        Me.Controls.Add(Me.txtEmpleado)
        Me.Controls.Add(Me.txtCodProv)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Controls.Add(Me.txtPedido)
        Me.KeyPreview = True
        Me.Name = "rpComprasServicio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Recepción por servicio .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsCompras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROVEEDOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SIPEDSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents txtCodProv As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtPedido As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsCompras As BRIMETIA.dsCompras
    Friend WithEvents PROVEEDOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SIPEDSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUMONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IVABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TotalizaBindingSource As System.Windows.Forms.BindingSource
End Class
