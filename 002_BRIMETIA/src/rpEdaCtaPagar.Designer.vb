<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpEdaCtaPagar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpEdaCtaPagar))
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsCtasxPagar = New BRIMETIA.dsCtasxPagar()
        Me.GEMPRESABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tmpCTAPAGBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsCtasxPagar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GEMPRESABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tmpCTAPAGBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(479, 95)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 20
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.GEMPRESABindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.tmpCTAPAGBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.EdoCtaxPagar.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(710, 430)
        Me.ReportViewer1.TabIndex = 21
        '
        'dsCtasxPagar
        '
        Me.dsCtasxPagar.DataSetName = "dsCtasxPagar"
        Me.dsCtasxPagar.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsCtasxPagar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GEMPRESABindingSource
        '
        Me.GEMPRESABindingSource.DataMember = "GEMPRESA"
        Me.GEMPRESABindingSource.DataSource = Me.dsCtasxPagar
        '
        'tmpCTAPAGBindingSource
        '
        Me.tmpCTAPAGBindingSource.DataMember = "tmpCTAPAG"
        Me.tmpCTAPAGBindingSource.DataSource = Me.dsCtasxPagar
        '
        'rpEdaCtaPagar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(710, 430)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpEdaCtaPagar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Estado de cuentas por pagar .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsCtasxPagar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GEMPRESABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tmpCTAPAGBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents GEMPRESABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsCtasxPagar As dsCtasxPagar
    Friend WithEvents tmpCTAPAGBindingSource As System.Windows.Forms.BindingSource
End Class
