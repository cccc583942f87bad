<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpFichaCliente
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpFichaCliente))
        Me.txtCedClie = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsFichaCliente = New BRIMETIA.dsFichaCliente()
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsFichaCliente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtCedClie
        '
        Me.txtCedClie.Location = New System.Drawing.Point(525, 48)
        Me.txtCedClie.Name = "txtCedClie"
        Me.txtCedClie.Size = New System.Drawing.Size(100, 20)
        Me.txtCedClie.TabIndex = 1
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.DATOCLIEBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.FichaCliente.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(731, 261)
        Me.ReportViewer1.TabIndex = 2
        '
        'dsFichaCliente
        '
        Me.dsFichaCliente.DataSetName = "dsFichaCliente"
        Me.dsFichaCliente.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DATOCLIEBindingSource
        '
        Me.DATOCLIEBindingSource.DataMember = "DATOCLIE"
        Me.DATOCLIEBindingSource.DataSource = Me.dsFichaCliente
        '
        'rpFichaCliente
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(731, 261)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtCedClie)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpFichaCliente"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ".:. Cliente .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsFichaCliente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCedClie As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFichaCliente As BRIMETIA.dsFichaCliente
End Class
