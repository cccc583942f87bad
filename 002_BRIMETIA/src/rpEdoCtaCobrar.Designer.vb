<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpEdoCtaCobrar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpEdoCtaCobrar))
        Me.txtEmpl = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtCedula = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsCaja1 = New BRIMETIA.dsCaja1()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.S081122BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsCaja1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S081122BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtEmpl
        '
        Me.txtEmpl.Location = New System.Drawing.Point(480, 59)
        Me.txtEmpl.Name = "txtEmpl"
        Me.txtEmpl.Size = New System.Drawing.Size(100, 20)
        Me.txtEmpl.TabIndex = 12
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(480, 33)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(100, 20)
        Me.txtCodSuc.TabIndex = 11
        '
        'txtCedula
        '
        Me.txtCedula.Location = New System.Drawing.Point(480, 85)
        Me.txtCedula.Name = "txtCedula"
        Me.txtCedula.Size = New System.Drawing.Size(100, 20)
        Me.txtCedula.TabIndex = 14
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.EMPLBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.S081122BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.EdoCtaCobrar.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(637, 351)
        Me.ReportViewer1.TabIndex = 15
        '
        'dsCaja1
        '
        Me.dsCaja1.DataSetName = "dsCaja1"
        Me.dsCaja1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsCaja1
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsCaja1
        '
        'S081122BindingSource
        '
        Me.S081122BindingSource.DataMember = "S081122"
        Me.S081122BindingSource.DataSource = Me.dsCaja1
        '
        'rpEdoCtaCobrar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 351)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.txtEmpl)
        Me.Controls.Add(Me.txtCodSuc)
        Me.Controls.Add(Me.txtCedula)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpEdoCtaCobrar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:. Estado de cuentas por cobrar .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsCaja1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S081122BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtEmpl As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtCedula As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsCaja1 As dsCaja1
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents S081122BindingSource As System.Windows.Forms.BindingSource
End Class
