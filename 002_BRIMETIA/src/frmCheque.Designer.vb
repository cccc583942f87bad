<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheque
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
        Me.cmbBanco = New System.Windows.Forms.ComboBox()
        Me.lblEstado = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblMon = New System.Windows.Forms.Label()
        Me.txtMonX = New System.Windows.Forms.TextBox()
        Me.txtMonY = New System.Windows.Forms.TextBox()
        Me.txtMonF = New System.Windows.Forms.TextBox()
        Me.lblBen = New System.Windows.Forms.Label()
        Me.txtBenX = New System.Windows.Forms.TextBox()
        Me.txtBenY = New System.Windows.Forms.TextBox()
        Me.txtBenF = New System.Windows.Forms.TextBox()
        Me.lblCan = New System.Windows.Forms.Label()
        Me.txtCanX = New System.Windows.Forms.TextBox()
        Me.txtCanY = New System.Windows.Forms.TextBox()
        Me.txtCanF = New System.Windows.Forms.TextBox()
        Me.lblFec = New System.Windows.Forms.Label()
        Me.txtFecX = New System.Windows.Forms.TextBox()
        Me.txtFecY = New System.Windows.Forms.TextBox()
        Me.txtFecF = New System.Windows.Forms.TextBox()
        Me.lblCad = New System.Windows.Forms.Label()
        Me.txtCadX = New System.Windows.Forms.TextBox()
        Me.txtCadY = New System.Windows.Forms.TextBox()
        Me.txtCadF = New System.Windows.Forms.TextBox()
        Me.lblEnd = New System.Windows.Forms.Label()
        Me.txtEndX = New System.Windows.Forms.TextBox()
        Me.txtEndY = New System.Windows.Forms.TextBox()
        Me.txtEndF = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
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
        Me.Panel1.Size = New System.Drawing.Size(378, 28)
        Me.Panel1.TabIndex = 0
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(13, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(348, 20)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Formato de cheque"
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
        Me.Label1.Text = "Banco"
        Me.Label1.AutoSize = True
        '
        'cmbBanco
        '
        Me.cmbBanco.Location = New System.Drawing.Point(60, 45)
        Me.cmbBanco.Name = "cmbBanco"
        Me.cmbBanco.Size = New System.Drawing.Size(230, 21)
        Me.cmbBanco.TabIndex = 1
        Me.cmbBanco.FormattingEnabled = True
        Me.cmbBanco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(300, 48)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.TabIndex = 0
        Me.lblEstado.Text = ""
        Me.lblEstado.AutoSize = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Campo"
        Me.Label2.AutoSize = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(150, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "X"
        Me.Label3.AutoSize = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(220, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Y"
        Me.Label4.AutoSize = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(290, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Letra"
        Me.Label5.AutoSize = True
        '
        'lblMon
        '
        Me.lblMon.Location = New System.Drawing.Point(12, 103)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.TabIndex = 0
        Me.lblMon.Text = "Monto"
        Me.lblMon.AutoSize = True
        '
        'txtMonX
        '
        Me.txtMonX.Location = New System.Drawing.Point(150, 100)
        Me.txtMonX.Name = "txtMonX"
        Me.txtMonX.Size = New System.Drawing.Size(60, 20)
        Me.txtMonX.TabIndex = 2
        Me.txtMonX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMonY
        '
        Me.txtMonY.Location = New System.Drawing.Point(220, 100)
        Me.txtMonY.Name = "txtMonY"
        Me.txtMonY.Size = New System.Drawing.Size(60, 20)
        Me.txtMonY.TabIndex = 3
        Me.txtMonY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMonF
        '
        Me.txtMonF.Location = New System.Drawing.Point(290, 100)
        Me.txtMonF.Name = "txtMonF"
        Me.txtMonF.Size = New System.Drawing.Size(60, 20)
        Me.txtMonF.TabIndex = 4
        Me.txtMonF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBen
        '
        Me.lblBen.Location = New System.Drawing.Point(12, 131)
        Me.lblBen.Name = "lblBen"
        Me.lblBen.TabIndex = 0
        Me.lblBen.Text = "Beneficiario"
        Me.lblBen.AutoSize = True
        '
        'txtBenX
        '
        Me.txtBenX.Location = New System.Drawing.Point(150, 128)
        Me.txtBenX.Name = "txtBenX"
        Me.txtBenX.Size = New System.Drawing.Size(60, 20)
        Me.txtBenX.TabIndex = 5
        Me.txtBenX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBenY
        '
        Me.txtBenY.Location = New System.Drawing.Point(220, 128)
        Me.txtBenY.Name = "txtBenY"
        Me.txtBenY.Size = New System.Drawing.Size(60, 20)
        Me.txtBenY.TabIndex = 6
        Me.txtBenY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBenF
        '
        Me.txtBenF.Location = New System.Drawing.Point(290, 128)
        Me.txtBenF.Name = "txtBenF"
        Me.txtBenF.Size = New System.Drawing.Size(60, 20)
        Me.txtBenF.TabIndex = 7
        Me.txtBenF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCan
        '
        Me.lblCan.Location = New System.Drawing.Point(12, 159)
        Me.lblCan.Name = "lblCan"
        Me.lblCan.TabIndex = 0
        Me.lblCan.Text = "Cantidad en letras"
        Me.lblCan.AutoSize = True
        '
        'txtCanX
        '
        Me.txtCanX.Location = New System.Drawing.Point(150, 156)
        Me.txtCanX.Name = "txtCanX"
        Me.txtCanX.Size = New System.Drawing.Size(60, 20)
        Me.txtCanX.TabIndex = 8
        Me.txtCanX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCanY
        '
        Me.txtCanY.Location = New System.Drawing.Point(220, 156)
        Me.txtCanY.Name = "txtCanY"
        Me.txtCanY.Size = New System.Drawing.Size(60, 20)
        Me.txtCanY.TabIndex = 9
        Me.txtCanY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCanF
        '
        Me.txtCanF.Location = New System.Drawing.Point(290, 156)
        Me.txtCanF.Name = "txtCanF"
        Me.txtCanF.Size = New System.Drawing.Size(60, 20)
        Me.txtCanF.TabIndex = 10
        Me.txtCanF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFec
        '
        Me.lblFec.Location = New System.Drawing.Point(12, 187)
        Me.lblFec.Name = "lblFec"
        Me.lblFec.TabIndex = 0
        Me.lblFec.Text = "Fecha"
        Me.lblFec.AutoSize = True
        '
        'txtFecX
        '
        Me.txtFecX.Location = New System.Drawing.Point(150, 184)
        Me.txtFecX.Name = "txtFecX"
        Me.txtFecX.Size = New System.Drawing.Size(60, 20)
        Me.txtFecX.TabIndex = 11
        Me.txtFecX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFecY
        '
        Me.txtFecY.Location = New System.Drawing.Point(220, 184)
        Me.txtFecY.Name = "txtFecY"
        Me.txtFecY.Size = New System.Drawing.Size(60, 20)
        Me.txtFecY.TabIndex = 12
        Me.txtFecY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFecF
        '
        Me.txtFecF.Location = New System.Drawing.Point(290, 184)
        Me.txtFecF.Name = "txtFecF"
        Me.txtFecF.Size = New System.Drawing.Size(60, 20)
        Me.txtFecF.TabIndex = 13
        Me.txtFecF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCad
        '
        Me.lblCad.Location = New System.Drawing.Point(12, 215)
        Me.lblCad.Name = "lblCad"
        Me.lblCad.TabIndex = 0
        Me.lblCad.Text = "Caducidad"
        Me.lblCad.AutoSize = True
        '
        'txtCadX
        '
        Me.txtCadX.Location = New System.Drawing.Point(150, 212)
        Me.txtCadX.Name = "txtCadX"
        Me.txtCadX.Size = New System.Drawing.Size(60, 20)
        Me.txtCadX.TabIndex = 14
        Me.txtCadX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCadY
        '
        Me.txtCadY.Location = New System.Drawing.Point(220, 212)
        Me.txtCadY.Name = "txtCadY"
        Me.txtCadY.Size = New System.Drawing.Size(60, 20)
        Me.txtCadY.TabIndex = 15
        Me.txtCadY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCadF
        '
        Me.txtCadF.Location = New System.Drawing.Point(290, 212)
        Me.txtCadF.Name = "txtCadF"
        Me.txtCadF.Size = New System.Drawing.Size(60, 20)
        Me.txtCadF.TabIndex = 16
        Me.txtCadF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEnd
        '
        Me.lblEnd.Location = New System.Drawing.Point(12, 243)
        Me.lblEnd.Name = "lblEnd"
        Me.lblEnd.TabIndex = 0
        Me.lblEnd.Text = "No endosable"
        Me.lblEnd.AutoSize = True
        '
        'txtEndX
        '
        Me.txtEndX.Location = New System.Drawing.Point(150, 240)
        Me.txtEndX.Name = "txtEndX"
        Me.txtEndX.Size = New System.Drawing.Size(60, 20)
        Me.txtEndX.TabIndex = 17
        Me.txtEndX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEndY
        '
        Me.txtEndY.Location = New System.Drawing.Point(220, 240)
        Me.txtEndY.Name = "txtEndY"
        Me.txtEndY.Size = New System.Drawing.Size(60, 20)
        Me.txtEndY.TabIndex = 18
        Me.txtEndY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtEndF
        '
        Me.txtEndF.Location = New System.Drawing.Point(290, 240)
        Me.txtEndF.Name = "txtEndF"
        Me.txtEndF.Size = New System.Drawing.Size(60, 20)
        Me.txtEndF.TabIndex = 19
        Me.txtEndF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btGuarda)
        Me.Panel3.Controls.Add(Me.btSalir)
        Me.Panel3.Location = New System.Drawing.Point(6, 280)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(378, 52)
        Me.Panel3.TabIndex = 40
        '
        'btGuarda
        '
        Me.btGuarda.Location = New System.Drawing.Point(212, 6)
        Me.btGuarda.Name = "btGuarda"
        Me.btGuarda.Size = New System.Drawing.Size(78, 38)
        Me.btGuarda.TabIndex = 0
        Me.btGuarda.Text = "[F10] Guardar"
        Me.btGuarda.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGuarda.Image = My.Resources.Resources.Ok
        Me.btGuarda.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btGuarda.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btGuarda.UseVisualStyleBackColor = True
        '
        'btSalir
        '
        Me.btSalir.Location = New System.Drawing.Point(294, 6)
        Me.btSalir.Name = "btSalir"
        Me.btSalir.Size = New System.Drawing.Size(78, 38)
        Me.btSalir.TabIndex = 1
        Me.btSalir.Text = "[Esc] Salir"
        Me.btSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSalir.Image = My.Resources.Resources.Salir
        Me.btSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btSalir.UseVisualStyleBackColor = True
        '
        'frmCheque
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 340)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbBanco)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblMon)
        Me.Controls.Add(Me.txtMonX)
        Me.Controls.Add(Me.txtMonY)
        Me.Controls.Add(Me.txtMonF)
        Me.Controls.Add(Me.lblBen)
        Me.Controls.Add(Me.txtBenX)
        Me.Controls.Add(Me.txtBenY)
        Me.Controls.Add(Me.txtBenF)
        Me.Controls.Add(Me.lblCan)
        Me.Controls.Add(Me.txtCanX)
        Me.Controls.Add(Me.txtCanY)
        Me.Controls.Add(Me.txtCanF)
        Me.Controls.Add(Me.lblFec)
        Me.Controls.Add(Me.txtFecX)
        Me.Controls.Add(Me.txtFecY)
        Me.Controls.Add(Me.txtFecF)
        Me.Controls.Add(Me.lblCad)
        Me.Controls.Add(Me.txtCadX)
        Me.Controls.Add(Me.txtCadY)
        Me.Controls.Add(Me.txtCadF)
        Me.Controls.Add(Me.lblEnd)
        Me.Controls.Add(Me.txtEndX)
        Me.Controls.Add(Me.txtEndY)
        Me.Controls.Add(Me.txtEndF)
        Me.Controls.Add(Me.Panel3)
        Me.KeyPreview = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmCheque"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " .:. Formato de cheque .:."
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbBanco As System.Windows.Forms.ComboBox
    Friend WithEvents lblEstado As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMon As System.Windows.Forms.Label
    Friend WithEvents txtMonX As System.Windows.Forms.TextBox
    Friend WithEvents txtMonY As System.Windows.Forms.TextBox
    Friend WithEvents txtMonF As System.Windows.Forms.TextBox
    Friend WithEvents lblBen As System.Windows.Forms.Label
    Friend WithEvents txtBenX As System.Windows.Forms.TextBox
    Friend WithEvents txtBenY As System.Windows.Forms.TextBox
    Friend WithEvents txtBenF As System.Windows.Forms.TextBox
    Friend WithEvents lblCan As System.Windows.Forms.Label
    Friend WithEvents txtCanX As System.Windows.Forms.TextBox
    Friend WithEvents txtCanY As System.Windows.Forms.TextBox
    Friend WithEvents txtCanF As System.Windows.Forms.TextBox
    Friend WithEvents lblFec As System.Windows.Forms.Label
    Friend WithEvents txtFecX As System.Windows.Forms.TextBox
    Friend WithEvents txtFecY As System.Windows.Forms.TextBox
    Friend WithEvents txtFecF As System.Windows.Forms.TextBox
    Friend WithEvents lblCad As System.Windows.Forms.Label
    Friend WithEvents txtCadX As System.Windows.Forms.TextBox
    Friend WithEvents txtCadY As System.Windows.Forms.TextBox
    Friend WithEvents txtCadF As System.Windows.Forms.TextBox
    Friend WithEvents lblEnd As System.Windows.Forms.Label
    Friend WithEvents txtEndX As System.Windows.Forms.TextBox
    Friend WithEvents txtEndY As System.Windows.Forms.TextBox
    Friend WithEvents txtEndF As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btGuarda As System.Windows.Forms.Button
    Friend WithEvents btSalir As System.Windows.Forms.Button
End Class
