<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpDevolucionProv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpDevolucionProv))
        Me.txtEmpleado = New System.Windows.Forms.TextBox()
        Me.txtCodProv = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtDevolucion = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsDevolProv = New BRIMETIA.dsDevolProv()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PROVEEDOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HIDEV_0BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HIDEV_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsDevolProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PROVEEDOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HIDEV_0BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HIDEV_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(559, 69)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(81, 20)
        Me.txtEmpleado.TabIndex = 45
        '
        'txtCodProv
        '
        Me.txtCodProv.Location = New System.Drawing.Point(559, 38)
        Me.txtCodProv.Name = "txtCodProv"
        Me.txtCodProv.Size = New System.Drawing.Size(148, 20)
        Me.txtCodProv.TabIndex = 44
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(559, 12)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 43
        '
        'txtDevolucion
        '
        Me.txtDevolucion.Location = New System.Drawing.Point(559, 107)
        Me.txtDevolucion.Name = "txtDevolucion"
        Me.txtDevolucion.Size = New System.Drawing.Size(63, 20)
        Me.txtDevolucion.TabIndex = 53
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.PROVEEDOBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.EMPLBindingSource
        ReportDataSource4.Name = "DataSet4"
        ReportDataSource4.Value = Me.HIDEV_0BindingSource
        ReportDataSource5.Name = "DataSet5"
        ReportDataSource5.Value = Me.HIDEV_1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.DevolucionProv.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 54
        '
        'dsDevolProv
        '
        Me.dsDevolProv.DataSetName = "dsDevolProv"
        Me.dsDevolProv.Locale = New System.Globalization.CultureInfo("es-MX")
        Me.dsDevolProv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsDevolProv
        '
        'PROVEEDOBindingSource
        '
        Me.PROVEEDOBindingSource.DataMember = "PROVEEDO"
        Me.PROVEEDOBindingSource.DataSource = Me.dsDevolProv
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsDevolProv
        '
        'HIDEV_0BindingSource
        '
        Me.HIDEV_0BindingSource.DataMember = "HIDEV_0"
        Me.HIDEV_0BindingSource.DataSource = Me.dsDevolProv
        '
        'HIDEV_1BindingSource
        '
        Me.HIDEV_1BindingSource.DataMember = "HIDEV_1"
        Me.HIDEV_1BindingSource.DataSource = Me.dsDevolProv
        '
        'rpDevolucionProv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 369)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtEmpleado)
        Me.Controls.Add(Me.txtCodProv)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Controls.Add(Me.txtDevolucion)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpDevolucionProv"
        Me.Text = ".:. Devolución de mercancía .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsDevolProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PROVEEDOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HIDEV_0BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HIDEV_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents txtCodProv As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtDevolucion As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsDevolProv As BRIMETIA.dsDevolProv
    Friend WithEvents PROVEEDOBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HIDEV_0BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HIDEV_1BindingSource As System.Windows.Forms.BindingSource
End Class
