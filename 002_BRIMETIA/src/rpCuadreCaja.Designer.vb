Imports Microsoft.Reporting.WinForms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpCuadreCaja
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpCuadreCaja))
        Me.txtFecCierre = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsCuadreCaja = New BRIMETIA.dsCuadreCaja()
        Me.CAJABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CAJA_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ORD_PROCEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ORD_CANCEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUFACBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUNOCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.COMISIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsCuadreCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAJABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CAJA_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORD_PROCEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ORD_CANCEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUFACBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUNOCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.COMISIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFecCierre
        '
        Me.txtFecCierre.Location = New System.Drawing.Point(334, 65)
        Me.txtFecCierre.Name = "txtFecCierre"
        Me.txtFecCierre.Size = New System.Drawing.Size(100, 20)
        Me.txtFecCierre.TabIndex = 1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CAJABindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.CAJA_1BindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.ORD_PROCEBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.ORD_CANCEBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.SUFACBindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.SUNOCBindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.COMISIONBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.CuadreCaja.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(464, 269)
        Me.ReportViewer1.TabIndex = 2
        '
        'dsCuadreCaja
        '
        Me.dsCuadreCaja.DataSetName = "dsCuadreCaja"
        Me.dsCuadreCaja.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsCuadreCaja.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CAJABindingSource
        '
        Me.CAJABindingSource.DataMember = "CAJA"
        Me.CAJABindingSource.DataSource = Me.dsCuadreCaja
        '
        'CAJA_1BindingSource
        '
        Me.CAJA_1BindingSource.DataMember = "CAJA_1"
        Me.CAJA_1BindingSource.DataSource = Me.dsCuadreCaja
        '
        'ORD_PROCEBindingSource
        '
        Me.ORD_PROCEBindingSource.DataMember = "ORD_PROCE"
        Me.ORD_PROCEBindingSource.DataSource = Me.dsCuadreCaja
        '
        'ORD_CANCEBindingSource
        '
        Me.ORD_CANCEBindingSource.DataMember = "ORD_CANCE"
        Me.ORD_CANCEBindingSource.DataSource = Me.dsCuadreCaja
        '
        'SUFACBindingSource
        '
        Me.SUFACBindingSource.DataMember = "SUFAC"
        Me.SUFACBindingSource.DataSource = Me.dsCuadreCaja
        '
        'SUNOCBindingSource
        '
        Me.SUNOCBindingSource.DataMember = "SUNOC"
        Me.SUNOCBindingSource.DataSource = Me.dsCuadreCaja
        '
        'COMISIONBindingSource
        '
        Me.COMISIONBindingSource.DataMember = "COMISION"
        Me.COMISIONBindingSource.DataSource = Me.dsCuadreCaja
        '
        'rpCuadreCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 269)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtFecCierre)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpCuadreCaja"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Cuadre de Caja .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsCuadreCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAJABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CAJA_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ORD_PROCEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ORD_CANCEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUFACBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUNOCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.COMISIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFecCierre As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CAJABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsCuadreCaja As BRIMETIA.dsCuadreCaja
    Friend WithEvents CAJA_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ORD_PROCEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ORD_CANCEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUFACBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUNOCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents COMISIONBindingSource As System.Windows.Forms.BindingSource
End Class
