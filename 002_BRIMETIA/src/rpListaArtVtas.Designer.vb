<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpListaArtVtas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpListaArtVtas))
        Me.Cab_ArtiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsListaArtVtas = New BRIMETIA.dsListaArtVtas()
        Me.VENTEMPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.txtNroRec = New System.Windows.Forms.TextBox()
        CType(Me.Cab_ArtiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsListaArtVtas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VENTEMPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cab_ArtiBindingSource
        '
        Me.Cab_ArtiBindingSource.DataMember = "Cab_Arti"
        Me.Cab_ArtiBindingSource.DataSource = Me.dsListaArtVtas
        '
        'dsListaArtVtas
        '
        Me.dsListaArtVtas.DataSetName = "dsListaArtVtas"
        Me.dsListaArtVtas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VENTEMPBindingSource
        '
        Me.VENTEMPBindingSource.DataMember = "VENTEMP"
        Me.VENTEMPBindingSource.DataSource = Me.dsListaArtVtas
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Cab_ArtiBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.VENTEMPBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.ListadoArtVtas.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(651, 280)
        Me.ReportViewer1.TabIndex = 0
        '
        'txtNroRec
        '
        Me.txtNroRec.Location = New System.Drawing.Point(496, 76)
        Me.txtNroRec.Name = "txtNroRec"
        Me.txtNroRec.Size = New System.Drawing.Size(100, 20)
        Me.txtNroRec.TabIndex = 1
        '
        'rpListaArtVtas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(651, 280)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtNroRec)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = true
        Me.Name = "rpListaArtVtas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Listado de producto mas vendido.:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Cab_ArtiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsListaArtVtas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VENTEMPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Cab_ArtiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsListaArtVtas As BRIMETIA.dsListaArtVtas
    Friend WithEvents VENTEMPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtNroRec As System.Windows.Forms.TextBox
End Class
