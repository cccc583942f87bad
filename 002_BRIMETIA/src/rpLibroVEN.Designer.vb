<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpLibroVEN
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpLibroVEN))
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsLibros = New BRIMETIA.dsLibros()
        Me.CabeceraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LibrVenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsLibros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LibrVenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.LibroVEN.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 0
        '
        'dsLibros
        '
        Me.dsLibros.DataSetName = "dsLibros"
        Me.dsLibros.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsLibros.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CabeceraBindingSource
        '
        Me.CabeceraBindingSource.DataMember = "Cabecera"
        Me.CabeceraBindingSource.DataSource = Me.dsLibros
        '
        'LibrVenBindingSource
        '
        Me.LibrVenBindingSource.DataMember = "LibrVen"
        Me.LibrVenBindingSource.DataSource = Me.dsLibros
        '
        'rpLibroVEN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpLibroVEN"
        Me.Text = ".:. Libro de ventas .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsLibros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CabeceraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LibrVenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CabeceraBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsLibros As BRIMETIA.dsLibros
    Friend WithEvents LibrVenBindingSource As System.Windows.Forms.BindingSource
End Class
