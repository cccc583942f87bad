<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpSalidasInv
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpSalidasInv))
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSalidaInv = New BRIMETIA.dsSalidaInv()
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SALIDABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.INVTRABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SALIDASBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NOM_CATEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtEmpleado = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtDocumento = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.txtsalida = New System.Windows.Forms.TextBox()
        Me.txtNom_Cate = New System.Windows.Forms.TextBox()
        Me.txtTransac = New System.Windows.Forms.TextBox()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSalidaInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALIDABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INVTRABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALIDASBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NOM_CATEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsSalidaInv
        '
        'dsSalidaInv
        '
        Me.dsSalidaInv.DataSetName = "dsSalidaInv"
        Me.dsSalidaInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsSalidaInv
        '
        'SALIDABindingSource
        '
        Me.SALIDABindingSource.DataMember = "SALIDA"
        Me.SALIDABindingSource.DataSource = Me.dsSalidaInv
        '
        'INVTRABindingSource
        '
        Me.INVTRABindingSource.DataMember = "INVTRA"
        Me.INVTRABindingSource.DataSource = Me.dsSalidaInv
        '
        'SALIDASBindingSource
        '
        Me.SALIDASBindingSource.DataMember = "SALIDAS"
        Me.SALIDASBindingSource.DataSource = Me.dsSalidaInv
        '
        'NOM_CATEBindingSource
        '
        Me.NOM_CATEBindingSource.DataMember = "NOM_CATE"
        Me.NOM_CATEBindingSource.DataSource = Me.dsSalidaInv
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(554, 78)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(81, 20)
        Me.txtEmpleado.TabIndex = 45
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(554, 21)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 43
        '
        'txtDocumento
        '
        Me.txtDocumento.Location = New System.Drawing.Point(554, 134)
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Size = New System.Drawing.Size(63, 20)
        Me.txtDocumento.TabIndex = 53
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.EMPLBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.SALIDABindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.INVTRABindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.SALIDASBindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.NOM_CATEBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.SalidasInv.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 54
        '
        'txtsalida
        '
        Me.txtsalida.Location = New System.Drawing.Point(554, 176)
        Me.txtsalida.Name = "txtsalida"
        Me.txtsalida.Size = New System.Drawing.Size(63, 20)
        Me.txtsalida.TabIndex = 55
        '
        'txtNom_Cate
        '
        Me.txtNom_Cate.Location = New System.Drawing.Point(554, 219)
        Me.txtNom_Cate.Name = "txtNom_Cate"
        Me.txtNom_Cate.Size = New System.Drawing.Size(63, 20)
        Me.txtNom_Cate.TabIndex = 56
        '
        'txtTransac
        '
        Me.txtTransac.Location = New System.Drawing.Point(559, 274)
        Me.txtTransac.Name = "txtTransac"
        Me.txtTransac.Size = New System.Drawing.Size(100, 20)
        Me.txtTransac.TabIndex = 57
        '
        'rpSalidasInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 369)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtNom_Cate)
        Me.Controls.Add(Me.txtsalida)
        Me.Controls.Add(Me.txtEmpleado)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Controls.Add(Me.txtDocumento)
        Me.Controls.Add(Me.txtTransac)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpSalidasInv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Salidas de Inventario .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSalidaInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALIDABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INVTRABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALIDASBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NOM_CATEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtDocumento As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsSalidaInv As BRIMETIA.dsSalidaInv
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SALIDABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents INVTRABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SALIDASBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NOM_CATEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtsalida As System.Windows.Forms.TextBox
    Friend WithEvents txtNom_Cate As System.Windows.Forms.TextBox
    Friend WithEvents txtTransac As System.Windows.Forms.TextBox
End Class
