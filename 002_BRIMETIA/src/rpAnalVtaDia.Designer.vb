<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpAnalVtaDia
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpAnalVtaDia))
        Me.txtFecCierre = New System.Windows.Forms.TextBox
        Me.txtCodSuc = New System.Windows.Forms.TextBox
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.dsAnalisisVtaDia = New BRIMETIA.dsAnalisisVtaDia
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VENTEMPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsAnalisisVtaDia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VENTEMPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFecCierre
        '
        Me.txtFecCierre.Location = New System.Drawing.Point(315, 95)
        Me.txtFecCierre.Name = "txtFecCierre"
        Me.txtFecCierre.Size = New System.Drawing.Size(100, 20)
        Me.txtFecCierre.TabIndex = 2
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(315, 52)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(100, 20)
        Me.txtCodSuc.TabIndex = 4
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.VENTEMPBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.AnalVtaDia.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(464, 269)
        Me.ReportViewer1.TabIndex = 5
        '
        'dsAnalisisVtaDia
        '
        Me.dsAnalisisVtaDia.DataSetName = "dsAnalisisVtaDia"
        Me.dsAnalisisVtaDia.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsAnalisisVtaDia.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsAnalisisVtaDia
        '
        'VENTEMPBindingSource
        '
        Me.VENTEMPBindingSource.DataMember = "VENTEMP"
        Me.VENTEMPBindingSource.DataSource = Me.dsAnalisisVtaDia
        '
        'rpAnalVtaDia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(464, 269)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Controls.Add(Me.txtFecCierre)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpAnalVtaDia"
        Me.Text = ".:. Análisis del resumen de ventas diarias   .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsAnalisisVtaDia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VENTEMPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFecCierre As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsAnalisisVtaDia As BRIMETIA.dsAnalisisVtaDia
    Friend WithEvents VENTEMPBindingSource As System.Windows.Forms.BindingSource
End Class
