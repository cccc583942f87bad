<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpLibroVENFl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpLibroVENFl))
        Me.CabeceraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsLibros = New BRIMETIA.dsLibros()
        Me.LibrVenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsLibros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LibrVenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CabeceraBindingSource
        '
        Me.CabeceraBindingSource.DataMember = "Cabecera"
        Me.CabeceraBindingSource.DataSource = Me.dsLibros
        '
        'dsLibros
        '
        Me.dsLibros.DataSetName = "dsLibros"
        Me.dsLibros.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsLibros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LibrVenBindingSource
        '
        Me.LibrVenBindingSource.DataMember = "LibrVen"
        Me.LibrVenBindingSource.DataSource = Me.dsLibros
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CabeceraBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.LibrVenBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.LibroVENFl.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 0
        '
        'rpLibroVENFl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = true
        Me.Name = "rpLibroVENFl"
        Me.Text = ".:. Libro de ventas .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsLibros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LibrVenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CabeceraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsLibros As BRIMETIA.dsLibros
    Friend WithEvents LibrVenBindingSource As System.Windows.Forms.BindingSource

End Class
