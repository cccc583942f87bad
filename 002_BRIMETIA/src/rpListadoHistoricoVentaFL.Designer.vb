<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpListadoHistoricoVentaFL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpListadoHistoricoVentaFL))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsListadoVentas = New BRIMETIA.dsListadoVentas()
        Me.Cab_ArtiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CostoVe1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsListadoVentas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cab_ArtiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CostoVe1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Cab_ArtiBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.CostoVe1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.ListadoHistoricoVentaFL.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsListadoVentas
        '
        Me.dsListadoVentas.DataSetName = "dsListadoVentas"
        Me.dsListadoVentas.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsListadoVentas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Cab_ArtiBindingSource
        '
        Me.Cab_ArtiBindingSource.DataMember = "Cab_Arti"
        Me.Cab_ArtiBindingSource.DataSource = Me.dsListadoVentas
        '
        'CostoVe1BindingSource
        '
        Me.CostoVe1BindingSource.DataMember = "CostoVe1"
        Me.CostoVe1BindingSource.DataSource = Me.dsListadoVentas
        '
        'rpListadoHistoricoVentaFL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpListadoHistoricoVentaFL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Listado de Historico de venta .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsListadoVentas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cab_ArtiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CostoVe1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Cab_ArtiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsListadoVentas As BRIMETIA.dsListadoVentas
    Friend WithEvents CostoVe1BindingSource As BindingSource
End Class
