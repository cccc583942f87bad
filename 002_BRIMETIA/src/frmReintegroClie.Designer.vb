<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReintegroClie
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNota = New System.Windows.Forms.TextBox()
        Me.btBuscar = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCliente = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblDocumento = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblMonCred = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMonDisp = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbForma = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCheque = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtBanco = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtMonto = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtMotivo = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btNuevo = New System.Windows.Forms.Button()
        Me.btGuarda = New System.Windows.Forms.Button()
        Me.btSalir = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Location = New System.Drawing.Point(6, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(458, 28)
        Me.Panel1.TabIndex = 0
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(13, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(428, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Reintegro de dinero al cliente"
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Nota de crédito"
        Me.Label1.AutoSize = True
        '
        'txtNota
        '
        Me.txtNota.Location = New System.Drawing.Point(120, 45)
        Me.txtNota.Name = "txtNota"
        Me.txtNota.Size = New System.Drawing.Size(110, 20)
        Me.txtNota.TabIndex = 1
        '
        'btBuscar
        '
        Me.btBuscar.Location = New System.Drawing.Point(240, 42)
        Me.btBuscar.Name = "btBuscar"
        Me.btBuscar.Size = New System.Drawing.Size(70, 25)
        Me.btBuscar.TabIndex = 2
        Me.btBuscar.Text = "Buscar"
        Me.btBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBuscar.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Cliente"
        Me.Label2.AutoSize = True
        '
        'lblCliente
        '
        Me.lblCliente.Location = New System.Drawing.Point(120, 78)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.TabIndex = 0
        Me.lblCliente.Text = ""
        Me.lblCliente.AutoSize = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Documento"
        Me.Label3.AutoSize = True
        '
        'lblDocumento
        '
        Me.lblDocumento.Location = New System.Drawing.Point(120, 100)
        Me.lblDocumento.Name = "lblDocumento"
        Me.lblDocumento.TabIndex = 0
        Me.lblDocumento.Text = ""
        Me.lblDocumento.AutoSize = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Monto nota"
        Me.Label4.AutoSize = True
        '
        'lblMonCred
        '
        Me.lblMonCred.Location = New System.Drawing.Point(120, 122)
        Me.lblMonCred.Name = "lblMonCred"
        Me.lblMonCred.TabIndex = 0
        Me.lblMonCred.Text = ""
        Me.lblMonCred.AutoSize = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(240, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Disponible"
        Me.Label5.AutoSize = True
        '
        'lblMonDisp
        '
        Me.lblMonDisp.Location = New System.Drawing.Point(320, 122)
        Me.lblMonDisp.Name = "lblMonDisp"
        Me.lblMonDisp.TabIndex = 0
        Me.lblMonDisp.Text = ""
        Me.lblMonDisp.AutoSize = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Forma de pago"
        Me.Label6.AutoSize = True
        '
        'cmbForma
        '
        Me.cmbForma.Location = New System.Drawing.Point(120, 147)
        Me.cmbForma.Name = "cmbForma"
        Me.cmbForma.Size = New System.Drawing.Size(110, 21)
        Me.cmbForma.TabIndex = 3
        Me.cmbForma.FormattingEnabled = True
        Me.cmbForma.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 178)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Cheque Nro."
        Me.Label7.AutoSize = True
        '
        'txtCheque
        '
        Me.txtCheque.Location = New System.Drawing.Point(120, 175)
        Me.txtCheque.Name = "txtCheque"
        Me.txtCheque.Size = New System.Drawing.Size(110, 20)
        Me.txtCheque.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(240, 178)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Banco"
        Me.Label8.AutoSize = True
        '
        'txtBanco
        '
        Me.txtBanco.Location = New System.Drawing.Point(290, 175)
        Me.txtBanco.Name = "txtBanco"
        Me.txtBanco.Size = New System.Drawing.Size(170, 20)
        Me.txtBanco.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 206)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Monto"
        Me.Label9.AutoSize = True
        '
        'txtMonto
        '
        Me.txtMonto.Location = New System.Drawing.Point(120, 203)
        Me.txtMonto.Name = "txtMonto"
        Me.txtMonto.Size = New System.Drawing.Size(110, 20)
        Me.txtMonto.TabIndex = 6
        Me.txtMonto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 234)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Motivo"
        Me.Label10.AutoSize = True
        '
        'txtMotivo
        '
        Me.txtMotivo.Location = New System.Drawing.Point(120, 231)
        Me.txtMotivo.Name = "txtMotivo"
        Me.txtMotivo.Size = New System.Drawing.Size(340, 20)
        Me.txtMotivo.TabIndex = 7
        Me.txtMotivo.MaxLength = 100
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btNuevo)
        Me.Panel3.Controls.Add(Me.btGuarda)
        Me.Panel3.Controls.Add(Me.btSalir)
        Me.Panel3.Location = New System.Drawing.Point(6, 270)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(458, 52)
        Me.Panel3.TabIndex = 8
        '
        'btNuevo
        '
        Me.btNuevo.Location = New System.Drawing.Point(210, 6)
        Me.btNuevo.Name = "btNuevo"
        Me.btNuevo.Size = New System.Drawing.Size(78, 38)
        Me.btNuevo.TabIndex = 0
        Me.btNuevo.Text = "[F2] Nuevo"
        Me.btNuevo.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btNuevo.Image = My.Resources.Resources.Refres
        Me.btNuevo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btNuevo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btNuevo.UseVisualStyleBackColor = True
        '
        'btGuarda
        '
        Me.btGuarda.Location = New System.Drawing.Point(292, 6)
        Me.btGuarda.Name = "btGuarda"
        Me.btGuarda.Size = New System.Drawing.Size(78, 38)
        Me.btGuarda.TabIndex = 1
        Me.btGuarda.Text = "[F10] Procesar"
        Me.btGuarda.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGuarda.Image = My.Resources.Resources.Ok
        Me.btGuarda.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btGuarda.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btGuarda.UseVisualStyleBackColor = True
        '
        'btSalir
        '
        Me.btSalir.Location = New System.Drawing.Point(374, 6)
        Me.btSalir.Name = "btSalir"
        Me.btSalir.Size = New System.Drawing.Size(78, 38)
        Me.btSalir.TabIndex = 2
        Me.btSalir.Text = "[Esc] Salir"
        Me.btSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSalir.Image = My.Resources.Resources.Salir
        Me.btSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btSalir.UseVisualStyleBackColor = True
        '
        'frmReintegroClie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 330)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNota)
        Me.Controls.Add(Me.btBuscar)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblCliente)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblDocumento)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblMonCred)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblMonDisp)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbForma)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCheque)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtBanco)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtMonto)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtMotivo)
        Me.Controls.Add(Me.Panel3)
        Me.KeyPreview = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmReintegroClie"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " .:. Reintegro de dinero .:."
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtNota As System.Windows.Forms.TextBox
    Friend WithEvents btBuscar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCliente As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblDocumento As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblMonCred As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMonDisp As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbForma As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCheque As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtBanco As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtMonto As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtMotivo As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btNuevo As System.Windows.Forms.Button
    Friend WithEvents btGuarda As System.Windows.Forms.Button
    Friend WithEvents btSalir As System.Windows.Forms.Button
End Class
