<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpAnalVtaMes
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpAnalVtaMes))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.dsAnalVtasMensual = New BRIMETIA.dsAnalVtasMensual
        Me.Cab_Ven1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUPRGANABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsAnalVtasMensual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cab_Ven1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUPRGANABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.Cab_Ven1BindingSource
        ReportDataSource4.Name = "DataSet2"
        ReportDataSource4.Value = Me.SUPRGANABindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.AnalVtaMes.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(536, 275)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsAnalVtasMensual
        '
        Me.dsAnalVtasMensual.DataSetName = "dsAnalVtasMensual"
        Me.dsAnalVtasMensual.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsAnalVtasMensual.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Cab_Ven1BindingSource
        '
        Me.Cab_Ven1BindingSource.DataMember = "Cab_Ven1"
        Me.Cab_Ven1BindingSource.DataSource = Me.dsAnalVtasMensual
        '
        'SUPRGANABindingSource
        '
        Me.SUPRGANABindingSource.DataMember = "SUPRGANA"
        Me.SUPRGANABindingSource.DataSource = Me.dsAnalVtasMensual
        '
        'rpAnalVtaMes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 275)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpAnalVtaMes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Reporte analisis ventas mensual .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsAnalVtasMensual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cab_Ven1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUPRGANABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Cab_Ven1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsAnalVtasMensual As BRIMETIA.dsAnalVtasMensual
    Friend WithEvents SUPRGANABindingSource As System.Windows.Forms.BindingSource
End Class
