<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpPresupuesto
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
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpPresupuesto))
        Me.txtNroPresu = New System.Windows.Forms.TextBox()
        Me.txtCodEmp = New System.Windows.Forms.TextBox()
        Me.txtCodMoneda = New System.Windows.Forms.TextBox()
        Me.txtTpo_Imp = New System.Windows.Forms.TextBox()
        Me.txtDscto = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtImpu = New System.Windows.Forms.TextBox()
        Me.txtGrab = New System.Windows.Forms.TextBox()
        Me.txtExen = New System.Windows.Forms.TextBox()
        Me.txttaller = New System.Windows.Forms.TextBox()
        Me.txtPlaca = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsPresupuesto = New BRIMETIA.dsPresupuesto()
        Me.SUPREBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUPRE_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUMONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TotalizaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.IVABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CONFIGFISCALBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SUVEHIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsPresupuesto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUPREBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUPRE_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SUVEHIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNroPresu
        '
        Me.txtNroPresu.Enabled = False
        Me.txtNroPresu.Location = New System.Drawing.Point(592, 26)
        Me.txtNroPresu.Name = "txtNroPresu"
        Me.txtNroPresu.Size = New System.Drawing.Size(100, 20)
        Me.txtNroPresu.TabIndex = 1
        '
        'txtCodEmp
        '
        Me.txtCodEmp.Enabled = False
        Me.txtCodEmp.Location = New System.Drawing.Point(592, 52)
        Me.txtCodEmp.Name = "txtCodEmp"
        Me.txtCodEmp.Size = New System.Drawing.Size(100, 20)
        Me.txtCodEmp.TabIndex = 2
        '
        'txtCodMoneda
        '
        Me.txtCodMoneda.Enabled = False
        Me.txtCodMoneda.Location = New System.Drawing.Point(592, 78)
        Me.txtCodMoneda.Name = "txtCodMoneda"
        Me.txtCodMoneda.Size = New System.Drawing.Size(100, 20)
        Me.txtCodMoneda.TabIndex = 3
        '
        'txtTpo_Imp
        '
        Me.txtTpo_Imp.Location = New System.Drawing.Point(592, 104)
        Me.txtTpo_Imp.Name = "txtTpo_Imp"
        Me.txtTpo_Imp.Size = New System.Drawing.Size(100, 20)
        Me.txtTpo_Imp.TabIndex = 5
        '
        'txtDscto
        '
        Me.txtDscto.Location = New System.Drawing.Point(592, 186)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(100, 20)
        Me.txtDscto.TabIndex = 32
        Me.txtDscto.Text = "0"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(592, 296)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 31
        Me.txtTotal.Text = "0"
        '
        'txtImpu
        '
        Me.txtImpu.Location = New System.Drawing.Point(592, 270)
        Me.txtImpu.Name = "txtImpu"
        Me.txtImpu.Size = New System.Drawing.Size(100, 20)
        Me.txtImpu.TabIndex = 30
        Me.txtImpu.Text = "0"
        '
        'txtGrab
        '
        Me.txtGrab.Location = New System.Drawing.Point(592, 244)
        Me.txtGrab.Name = "txtGrab"
        Me.txtGrab.Size = New System.Drawing.Size(100, 20)
        Me.txtGrab.TabIndex = 29
        Me.txtGrab.Text = "0"
        '
        'txtExen
        '
        Me.txtExen.Location = New System.Drawing.Point(592, 212)
        Me.txtExen.Name = "txtExen"
        Me.txtExen.Size = New System.Drawing.Size(100, 20)
        Me.txtExen.TabIndex = 28
        Me.txtExen.Text = "0"
        '
        'txttaller
        '
        Me.txttaller.Location = New System.Drawing.Point(592, 130)
        Me.txttaller.Name = "txttaller"
        Me.txttaller.Size = New System.Drawing.Size(100, 20)
        Me.txttaller.TabIndex = 34
        '
        'txtPlaca
        '
        Me.txtPlaca.Location = New System.Drawing.Point(592, 156)
        Me.txtPlaca.Name = "txtPlaca"
        Me.txtPlaca.Size = New System.Drawing.Size(100, 20)
        Me.txtPlaca.TabIndex = 35
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.SUPREBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.SUPRE_1BindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.EMPLBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.SUMONBindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.TotalizaBindingSource
        ReportDataSource6.Name = "DataSet6"
        ReportDataSource6.Value = Me.IVABindingSource
        ReportDataSource7.Name = "DataSet7"
        ReportDataSource7.Value = Me.CONFIGFISCALBindingSource
        ReportDataSource8.Name = "DataSet8"
        ReportDataSource8.Value = Me.SUVEHIBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.Presupuesto.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(753, 330)
        Me.ReportViewer1.TabIndex = 36
        '
        'dsPresupuesto
        '
        Me.dsPresupuesto.DataSetName = "dsPresupuesto"
        Me.dsPresupuesto.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SUPREBindingSource
        '
        Me.SUPREBindingSource.DataMember = "SUPRE"
        Me.SUPREBindingSource.DataSource = Me.dsPresupuesto
        '
        'SUPRE_1BindingSource
        '
        Me.SUPRE_1BindingSource.DataMember = "SUPRE_1"
        Me.SUPRE_1BindingSource.DataSource = Me.dsPresupuesto
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsPresupuesto
        '
        'SUMONBindingSource
        '
        Me.SUMONBindingSource.DataMember = "SUMON"
        Me.SUMONBindingSource.DataSource = Me.dsPresupuesto
        '
        'TotalizaBindingSource
        '
        Me.TotalizaBindingSource.DataMember = "Totaliza"
        Me.TotalizaBindingSource.DataSource = Me.dsPresupuesto
        '
        'IVABindingSource
        '
        Me.IVABindingSource.DataMember = "IVA"
        Me.IVABindingSource.DataSource = Me.dsPresupuesto
        '
        'CONFIGFISCALBindingSource
        '
        Me.CONFIGFISCALBindingSource.DataMember = "CONFIGFISCAL"
        Me.CONFIGFISCALBindingSource.DataSource = Me.dsPresupuesto
        '
        'SUVEHIBindingSource
        '
        Me.SUVEHIBindingSource.DataMember = "SUVEHI"
        Me.SUVEHIBindingSource.DataSource = Me.dsPresupuesto
        '
        'rpPresupuesto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 330)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtPlaca)
        Me.Controls.Add(Me.txttaller)
        Me.Controls.Add(Me.txtCodMoneda)
        Me.Controls.Add(Me.txtCodEmp)
        Me.Controls.Add(Me.txtNroPresu)
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtImpu)
        Me.Controls.Add(Me.txtGrab)
        Me.Controls.Add(Me.txtExen)
        Me.Controls.Add(Me.txtTpo_Imp)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpPresupuesto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = ".:. Presupuesto de Venta .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsPresupuesto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUPREBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUPRE_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUMONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalizaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IVABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONFIGFISCALBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SUVEHIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

  End Sub
  Friend WithEvents txtNroPresu As System.Windows.Forms.TextBox
  Friend WithEvents txtCodEmp As System.Windows.Forms.TextBox
  Friend WithEvents txtCodMoneda As System.Windows.Forms.TextBox
  Friend WithEvents txtTpo_Imp As System.Windows.Forms.TextBox
  Friend WithEvents txtDscto As System.Windows.Forms.TextBox
  Friend WithEvents txtTotal As System.Windows.Forms.TextBox
  Friend WithEvents txtImpu As System.Windows.Forms.TextBox
  Friend WithEvents txtGrab As System.Windows.Forms.TextBox
  Friend WithEvents txtExen As System.Windows.Forms.TextBox
  Friend WithEvents txttaller As System.Windows.Forms.TextBox
  Friend WithEvents txtPlaca As System.Windows.Forms.TextBox
  Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
  Friend WithEvents SUPREBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents dsPresupuesto As BRIMETIA.dsPresupuesto
  Friend WithEvents SUPRE_1BindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents SUMONBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents TotalizaBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents IVABindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents CONFIGFISCALBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents SUVEHIBindingSource As System.Windows.Forms.BindingSource
End Class
