<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpDesincorpora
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpDesincorpora))
        Me.txtOrden = New System.Windows.Forms.TextBox()
        Me.txtCedula = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsDesincorporaOT = New BRIMETIA.dsDesincorporaOT()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DATOCLIEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUDESSOBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUDESSO1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsDesincorporaOT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUDESSOBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUDESSO1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtOrden
        '
        Me.txtOrden.Location = New System.Drawing.Point(553, 74)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.Size = New System.Drawing.Size(63, 20)
        Me.txtOrden.TabIndex = 20
        '
        'txtCedula
        '
        Me.txtCedula.Location = New System.Drawing.Point(553, 48)
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New System.Drawing.Size(148, 20)
        Me.txtCedula.TabIndex = 19
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(553, 22)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 18
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.DATOCLIEBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.SUDESSOBBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.SUDESSO1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.DesincorporaOT.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 21
        '
        'dsDesincorporaOT
        '
        Me.dsDesincorporaOT.DataSetName = "dsDesincorporaOT"
        Me.dsDesincorporaOT.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsDesincorporaOT.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsDesincorporaOT
        '
        'DATOCLIEBindingSource
        '
        Me.DATOCLIEBindingSource.DataMember = "DATOCLIE"
        Me.DATOCLIEBindingSource.DataSource = Me.dsDesincorporaOT
        '
        'SUDESSOBBindingSource
        '
        Me.SUDESSOBBindingSource.DataMember = "SUDESSOB"
        Me.SUDESSOBBindingSource.DataSource = Me.dsDesincorporaOT
        '
        'SUDESSO1BindingSource
        '
        Me.SUDESSO1BindingSource.DataMember = "SUDESSO1"
        Me.SUDESSO1BindingSource.DataSource = Me.dsDesincorporaOT
        '
        'rpDesincorpora
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 369)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtOrden)
        Me.Controls.Add(Me.txtCedula)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpDesincorpora"
        Me.Text = ".:. Desincorporación .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsDesincorporaOT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATOCLIEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUDESSOBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUDESSO1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOrden As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsDesincorporaOT As BRIMETIA.dsDesincorporaOT
    Friend WithEvents DATOCLIEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUDESSOBBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SUDESSO1BindingSource As System.Windows.Forms.BindingSource
End Class
