<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpIngresoCajaDetalle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpIngresoCajaDetalle))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsIngresoCaja = New BRIMETIA.dsIngresoCaja()
        Me.Cab_Ord1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PAGTE1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsIngresoCaja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cab_Ord1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAGTE1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Cab_Ord1BindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.PAGTE1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.IngresoCajaDetalle.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(536, 275)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsIngresoCaja
        '
        Me.dsIngresoCaja.DataSetName = "dsIngresoCaja"
        Me.dsIngresoCaja.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsIngresoCaja.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Cab_Ord1BindingSource
        '
        Me.Cab_Ord1BindingSource.DataMember = "Cab_Ord1"
        Me.Cab_Ord1BindingSource.DataSource = Me.dsIngresoCaja
        '
        'PAGTE1BindingSource
        '
        Me.PAGTE1BindingSource.DataMember = "PAGTE1"
        Me.PAGTE1BindingSource.DataSource = Me.dsIngresoCaja
        '
        'rpIngresoCajaDetalle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 275)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpIngresoCajaDetalle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Reporte Ingreso .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsIngresoCaja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cab_Ord1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAGTE1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Cab_Ord1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsIngresoCaja As BRIMETIA.dsIngresoCaja
    Friend WithEvents PAGTE1BindingSource As System.Windows.Forms.BindingSource
End Class
