<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpNcAbonos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpNcAbonos))
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsNcAbonos = New BRIMETIA.dsNcAbonos()
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUNOCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUMONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SIMOTIVOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NcDetalleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtCodMoneda = New System.Windows.Forms.TextBox()
        Me.txtEmpleado = New System.Windows.Forms.TextBox()
        Me.txtMotivo = New System.Windows.Forms.TextBox()
        Me.txtNota = New System.Windows.Forms.TextBox()
        Me.txtCedula = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsNcAbonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUNOCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SIMOTIVOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NcDetalleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'txtCodMoneda
        '
        Me.txtCodMoneda.Location = New System.Drawing.Point(513, 206)
        Me.txtCodMoneda.Name = "txtCodMoneda"
        Me.txtCodMoneda.Size = New System.Drawing.Size(63, 20)
        Me.txtCodMoneda.TabIndex = 24
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(513, 180)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(63, 20)
        Me.txtEmpleado.TabIndex = 23
        '
        'txtMotivo
        '
        Me.txtMotivo.Location = New System.Drawing.Point(513, 128)
        Me.txtMotivo.Name = "txtMotivo"
        Me.txtMotivo.Size = New System.Drawing.Size(63, 20)
        Me.txtMotivo.TabIndex = 21
        '
        'txtNota
        '
        Me.txtNota.Location = New System.Drawing.Point(513, 102)
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New System.Drawing.Size(63, 20)
        Me.txtNota.TabIndex = 20
        '
        'txtCedula
        '
        Me.txtCedula.Location = New System.Drawing.Point(513, 76)
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New System.Drawing.Size(148, 20)
        Me.txtCedula.TabIndex = 19
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(513, 50)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 18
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
        ReportDataSource6.Name = "DataSet5"
        ReportDataSource6.Value = Me.SIMOTIVOBindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.NcDetalleBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.NcAbonos.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(710, 430)
        Me.ReportViewer1.TabIndex = 25
        '
        'rpNcAbonos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 430)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtCodMoneda)
        Me.Controls.Add(Me.txtEmpleado)
        Me.Controls.Add(Me.txtMotivo)
        Me.Controls.Add(Me.txtNota)
        Me.Controls.Add(Me.txtCedula)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpNcAbonos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Notas de Crédito para Abonos .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsNcAbonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUNOCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SIMOTIVOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NcDetalleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtCodMoneda As System.Windows.Forms.TextBox
    Friend WithEvents txtEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents txtMotivo As System.Windows.Forms.TextBox
    Friend WithEvents txtNota As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsNcAbonos As BRIMETIA.dsNcAbonos
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUNOCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUMONBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SIMOTIVOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NcDetalleBindingSource As System.Windows.Forms.BindingSource
End Class
