<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpListadoAjuste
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpListadoAjuste))
        Me.Cab_OrdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsListadoAjusteSalida = New BRIMETIA.dsListadoAjusteSalida()
        Me.AJUSTEMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.Cab_OrdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsListadoAjusteSalida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AJUSTEMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cab_OrdBindingSource
        '
        Me.Cab_OrdBindingSource.DataMember = "Cab_Ord"
        Me.Cab_OrdBindingSource.DataSource = Me.dsListadoAjusteSalida
        '
        'dsListadoAjusteSalida
        '
        Me.dsListadoAjusteSalida.DataSetName = "dsListadoAjusteSalida"
        Me.dsListadoAjusteSalida.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AJUSTEMBindingSource
        '
        Me.AJUSTEMBindingSource.DataMember = "AJUSTEM"
        Me.AJUSTEMBindingSource.DataSource = Me.dsListadoAjusteSalida
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Cab_OrdBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.AJUSTEMBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.ListadoAjusteSalida.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 0
        '
        'rpListadoAjuste
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpListadoAjuste"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Listado de ajustes al inventario .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Cab_OrdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsListadoAjusteSalida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AJUSTEMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Cab_OrdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsListadoAjusteSalida As BRIMETIA.dsListadoAjusteSalida
    Friend WithEvents AJUSTEMBindingSource As System.Windows.Forms.BindingSource
End Class
