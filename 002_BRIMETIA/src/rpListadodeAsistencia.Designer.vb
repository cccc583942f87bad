<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpListadodeAsistencia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpListadodeAsistencia))
        Me.tmpASISTENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsListadodeAsistencia = New BRIMETIA.dsListadodeAsistencia()
        Me.tmpASISTEN_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.tmpASISTENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsListadodeAsistencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmpASISTEN_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tmpASISTENBindingSource
        '
        Me.tmpASISTENBindingSource.DataMember = "tmpASISTEN"
        Me.tmpASISTENBindingSource.DataSource = Me.dsListadodeAsistencia
        '
        'dsListadodeAsistencia
        '
        Me.dsListadodeAsistencia.DataSetName = "dsListadodeAsistencia"
        Me.dsListadodeAsistencia.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsListadodeAsistencia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tmpASISTEN_1BindingSource
        '
        Me.tmpASISTEN_1BindingSource.DataMember = "tmpASISTEN_1"
        Me.tmpASISTEN_1BindingSource.DataSource = Me.dsListadodeAsistencia
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.tmpASISTENBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.tmpASISTEN_1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.ListadodeAsistencia.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 0
        '
        'rpListadodeAsistencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpListadodeAsistencia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Listado de asistencia .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.tmpASISTENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsListadodeAsistencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmpASISTEN_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents tmpASISTENBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsListadodeAsistencia As BRIMETIA.dsListadodeAsistencia
    Friend WithEvents tmpASISTEN_1BindingSource As System.Windows.Forms.BindingSource
End Class
