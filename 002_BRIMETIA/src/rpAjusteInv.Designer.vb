<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rpAjusteInv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpAjusteInv))
        Me.txtNom_Cate = New System.Windows.Forms.TextBox()
        Me.txtsalida = New System.Windows.Forms.TextBox()
        Me.txtEmpleado = New System.Windows.Forms.TextBox()
        Me.txtCodSuc = New System.Windows.Forms.TextBox()
        Me.txtDocumento = New System.Windows.Forms.TextBox()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsAjusteInv = New BRIMETIA.dsAjusteInv()
        Me.CONTROLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EMPLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AJUSTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsAjusteInv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AJUSTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNom_Cate
        '
        Me.txtNom_Cate.Location = New System.Drawing.Point(521, 224)
        Me.txtNom_Cate.Name = "txtNom_Cate"
        Me.txtNom_Cate.Size = New System.Drawing.Size(63, 20)
        Me.txtNom_Cate.TabIndex = 61
        '
        'txtsalida
        '
        Me.txtsalida.Location = New System.Drawing.Point(521, 181)
        Me.txtsalida.Name = "txtsalida"
        Me.txtsalida.Size = New System.Drawing.Size(63, 20)
        Me.txtsalida.TabIndex = 60
        '
        'txtEmpleado
        '
        Me.txtEmpleado.Location = New System.Drawing.Point(521, 83)
        Me.txtEmpleado.Name = "txtEmpleado"
        Me.txtEmpleado.Size = New System.Drawing.Size(81, 20)
        Me.txtEmpleado.TabIndex = 58
        '
        'txtCodSuc
        '
        Me.txtCodSuc.Location = New System.Drawing.Point(521, 26)
        Me.txtCodSuc.Name = "txtCodSuc"
        Me.txtCodSuc.Size = New System.Drawing.Size(148, 20)
        Me.txtCodSuc.TabIndex = 57
        '
        'txtDocumento
        '
        Me.txtDocumento.Location = New System.Drawing.Point(521, 139)
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Size = New System.Drawing.Size(63, 20)
        Me.txtDocumento.TabIndex = 59
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.CONTROLBindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.EMPLBindingSource
        ReportDataSource3.Name = "DataSet3"
        ReportDataSource3.Value = Me.AJUSTEBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "BRIMETIA.AjusteInv.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(741, 369)
        Me.ReportViewer1.TabIndex = 62
        '
        'dsAjusteInv
        '
        Me.dsAjusteInv.DataSetName = "dsAjusteInv"
        Me.dsAjusteInv.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CONTROLBindingSource
        '
        Me.CONTROLBindingSource.DataMember = "CONTROL"
        Me.CONTROLBindingSource.DataSource = Me.dsAjusteInv
        '
        'EMPLBindingSource
        '
        Me.EMPLBindingSource.DataMember = "EMPL"
        Me.EMPLBindingSource.DataSource = Me.dsAjusteInv
        '
        'AJUSTEBindingSource
        '
        Me.AJUSTEBindingSource.DataMember = "AJUSTE"
        Me.AJUSTEBindingSource.DataSource = Me.dsAjusteInv
        '
        'rpAjusteInv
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
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "rpAjusteInv"
        Me.Text = ".:. Ajustes de Inventario .:."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dsAjusteInv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CONTROLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EMPLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AJUSTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNom_Cate As System.Windows.Forms.TextBox
    Friend WithEvents txtsalida As System.Windows.Forms.TextBox
    Friend WithEvents txtEmpleado As System.Windows.Forms.TextBox
    Friend WithEvents txtCodSuc As System.Windows.Forms.TextBox
    Friend WithEvents txtDocumento As System.Windows.Forms.TextBox
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents CONTROLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsAjusteInv As BRIMETIA.dsAjusteInv
    Friend WithEvents EMPLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AJUSTEBindingSource As System.Windows.Forms.BindingSource
End Class
