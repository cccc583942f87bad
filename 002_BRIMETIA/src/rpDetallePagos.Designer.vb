<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpDetallePagos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpDetallePagos))
        Me.txtOrden = New System.Windows.Forms.TextBox()
        Me.txtCedula = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtTpoVta = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsAbonos = New BRIMETIA.dsAbonos()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAGOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsAbonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtOrden
        '
        Me.txtOrden.Location = New System.Drawing.Point(509, 150)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.Size = New System.Drawing.Size(63, 20)
        Me.txtOrden.TabIndex = 20
        '
        'txtCedula
        '
        Me.txtCedula.Location = New System.Drawing.Point(509, 124)
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New System.Drawing.Size(148, 20)
        Me.txtCedula.TabIndex = 19
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(509, 98)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 18
        '
        'txtTpoVta
        '
        Me.txtTpoVta.Location = New System.Drawing.Point(509, 176)
        Me.txtTpoVta.Name = "txtTpoVta"
        Me.txtTpoVta.Size = New System.Drawing.Size(71, 20)
        Me.txtTpoVta.TabIndex = 22
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.DATOCLIEBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.PAGOSBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.DetallePagos.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(710, 430)
        Me.ReportViewer1.TabIndex = 23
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
        'PAGOSBindingSource
        '
        Me.PAGOSBindingSource.DataMember = "PAGOS"
        Me.PAGOSBindingSource.DataSource = Me.dsAbonos
        '
        'rpDetallePagos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 430)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtTpoVta)
        Me.Controls.Add(Me.txtOrden)
        Me.Controls.Add(Me.txtCedula)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "rpDetallePagos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Detalles de pagos .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsAbonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAGOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOrden As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtTpoVta As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsAbonos As BRIMETIA.dsAbonos
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PAGOSBindingSource As System.Windows.Forms.BindingSource
End Class
