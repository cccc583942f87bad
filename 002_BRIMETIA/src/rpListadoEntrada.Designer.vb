<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpListadoEntrada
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpListadoEntrada))
        Me.Cab_OrdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsEntradas = New BRIMETIA.dsEntradas()
        Me.SIPTEMPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.Cab_OrdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsEntradas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SIPTEMPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cab_OrdBindingSource
        '
        Me.Cab_OrdBindingSource.DataMember = "Cab_Ord"
        Me.Cab_OrdBindingSource.DataSource = Me.dsEntradas
        '
        'dsEntradas
        '
        Me.dsEntradas.DataSetName = "dsEntradas"
        Me.dsEntradas.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsEntradas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SIPTEMPBindingSource
        '
        Me.SIPTEMPBindingSource.DataMember = "SIPTEMP"
        Me.SIPTEMPBindingSource.DataSource = Me.dsEntradas
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.Cab_OrdBindingSource
        ReportDataSource4.Name = "DataSet2"
        ReportDataSource4.Value = Me.SIPTEMPBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.ListadoEntradas.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 0
        '
        'rpListadoEntrada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpListadoEntrada"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Listado de entradas al inventario .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Cab_OrdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsEntradas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SIPTEMPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Cab_OrdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsEntradas As BRIMETIA.dsEntradas
    Friend WithEvents SIPTEMPBindingSource As System.Windows.Forms.BindingSource

End Class
