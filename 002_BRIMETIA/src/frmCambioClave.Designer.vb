<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCambioClave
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCambioClave))
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.TextBox5 = New System.Windows.Forms.TextBox()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.TextBox4 = New System.Windows.Forms.TextBox()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.TextBox3 = New System.Windows.Forms.TextBox()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.TextBox2 = New System.Windows.Forms.TextBox()
    Me.TextBox1 = New System.Windows.Forms.TextBox()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.PictureBox2 = New System.Windows.Forms.PictureBox()
    Me.Label16 = New System.Windows.Forms.Label()
    Me.btActualizar = New System.Windows.Forms.Button()
    Me.btSalir = New System.Windows.Forms.Button()
    Me.RadioButton1 = New System.Windows.Forms.RadioButton()
    Me.erroricono = New System.Windows.Forms.ErrorProvider(Me.components)
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel1.SuspendLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.erroricono, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'PictureBox1
    '
    Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
    Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox1.Location = New System.Drawing.Point(4, 3)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(301, 25)
    Me.PictureBox1.TabIndex = 17
    Me.PictureBox1.TabStop = False
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.White
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Controls.Add(Me.TextBox5)
    Me.Panel1.Controls.Add(Me.Label5)
    Me.Panel1.Controls.Add(Me.TextBox4)
    Me.Panel1.Controls.Add(Me.Label4)
    Me.Panel1.Controls.Add(Me.TextBox3)
    Me.Panel1.Controls.Add(Me.Label3)
    Me.Panel1.Controls.Add(Me.TextBox2)
    Me.Panel1.Controls.Add(Me.TextBox1)
    Me.Panel1.Controls.Add(Me.Label2)
    Me.Panel1.Controls.Add(Me.Label1)
    Me.Panel1.Controls.Add(Me.PictureBox2)
    Me.Panel1.Location = New System.Drawing.Point(4, 34)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(301, 196)
    Me.Panel1.TabIndex = 16
    '
    'TextBox5
    '
    Me.TextBox5.Location = New System.Drawing.Point(10, 161)
    Me.TextBox5.Name = "TextBox5"
    Me.TextBox5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
    Me.TextBox5.Size = New System.Drawing.Size(279, 20)
    Me.TextBox5.TabIndex = 3
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.ForeColor = System.Drawing.Color.Black
    Me.Label5.Location = New System.Drawing.Point(7, 145)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(94, 13)
    Me.Label5.TabIndex = 25
    Me.Label5.Text = "Repite contraseña"
    '
    'TextBox4
    '
    Me.TextBox4.Location = New System.Drawing.Point(11, 122)
    Me.TextBox4.Name = "TextBox4"
    Me.TextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
    Me.TextBox4.Size = New System.Drawing.Size(279, 20)
    Me.TextBox4.TabIndex = 2
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.ForeColor = System.Drawing.Color.Black
    Me.Label4.Location = New System.Drawing.Point(8, 106)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(94, 13)
    Me.Label4.TabIndex = 23
    Me.Label4.Text = "Contraseña nueva"
    '
    'TextBox3
    '
    Me.TextBox3.Location = New System.Drawing.Point(11, 82)
    Me.TextBox3.Name = "TextBox3"
    Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
    Me.TextBox3.Size = New System.Drawing.Size(279, 20)
    Me.TextBox3.TabIndex = 1
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.ForeColor = System.Drawing.Color.Black
    Me.Label3.Location = New System.Drawing.Point(70, 39)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(10, 13)
    Me.Label3.TabIndex = 22
    Me.Label3.Text = "-"
    Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'TextBox2
    '
    Me.TextBox2.Enabled = False
    Me.TextBox2.Location = New System.Drawing.Point(82, 35)
    Me.TextBox2.Name = "TextBox2"
    Me.TextBox2.Size = New System.Drawing.Size(208, 20)
    Me.TextBox2.TabIndex = 19
    '
    'TextBox1
    '
    Me.TextBox1.Location = New System.Drawing.Point(11, 35)
    Me.TextBox1.Name = "TextBox1"
    Me.TextBox1.Size = New System.Drawing.Size(58, 20)
    Me.TextBox1.TabIndex = 0
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.ForeColor = System.Drawing.Color.Black
    Me.Label2.Location = New System.Drawing.Point(8, 66)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(99, 13)
    Me.Label2.TabIndex = 20
    Me.Label2.Text = "Contraseña anterior"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.ForeColor = System.Drawing.Color.Black
    Me.Label1.Location = New System.Drawing.Point(8, 19)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(98, 13)
    Me.Label1.TabIndex = 18
    Me.Label1.Text = "Nombre de Usuario"
    '
    'PictureBox2
    '
    Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
    Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.PictureBox2.Location = New System.Drawing.Point(-107, -8)
    Me.PictureBox2.Name = "PictureBox2"
    Me.PictureBox2.Size = New System.Drawing.Size(478, 16)
    Me.PictureBox2.TabIndex = 16
    Me.PictureBox2.TabStop = False
    '
    'Label16
    '
    Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Label16.AutoSize = True
    Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label16.ForeColor = System.Drawing.Color.White
    Me.Label16.Location = New System.Drawing.Point(11, 8)
    Me.Label16.Name = "Label16"
    Me.Label16.Size = New System.Drawing.Size(125, 16)
    Me.Label16.TabIndex = 18
    Me.Label16.Text = "Cambio de clave"
    '
    'btActualizar
    '
    Me.btActualizar.Anchor = System.Windows.Forms.AnchorStyles.Top
    Me.btActualizar.Image = My.Resources.Resources.Ok
    Me.btActualizar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.btActualizar.ImeMode = System.Windows.Forms.ImeMode.NoControl
    Me.btActualizar.Location = New System.Drawing.Point(137, 236)
    Me.btActualizar.Name = "btActualizar"
    Me.btActualizar.Size = New System.Drawing.Size(80, 40)
    Me.btActualizar.TabIndex = 4
    Me.btActualizar.Text = "Actualizar"
    Me.btActualizar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.btActualizar.UseVisualStyleBackColor = True
    '
    'btSalir
    '
    Me.btSalir.Anchor = System.Windows.Forms.AnchorStyles.Top
    Me.btSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btSalir.Image = My.Resources.Resources.Salir
    Me.btSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.btSalir.Location = New System.Drawing.Point(223, 236)
    Me.btSalir.Name = "btSalir"
    Me.btSalir.Size = New System.Drawing.Size(80, 40)
    Me.btSalir.TabIndex = 135
    Me.btSalir.Text = "[Esc] Cerrar"
    Me.btSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
    Me.btSalir.UseVisualStyleBackColor = True
    '
    'RadioButton1
    '
    Me.RadioButton1.AutoSize = True
    Me.RadioButton1.Location = New System.Drawing.Point(22, 251)
    Me.RadioButton1.Name = "RadioButton1"
    Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
    Me.RadioButton1.TabIndex = 136
    Me.RadioButton1.TabStop = True
    Me.RadioButton1.Text = "RadioButton1"
    Me.RadioButton1.UseVisualStyleBackColor = True
    Me.RadioButton1.Visible = False
    '
    'erroricono
    '
    Me.erroricono.ContainerControl = Me
    '
    'frmCambioClave
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(310, 280)
    Me.Controls.Add(Me.RadioButton1)
    Me.Controls.Add(Me.btActualizar)
    Me.Controls.Add(Me.btSalir)
    Me.Controls.Add(Me.Label16)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.Panel1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.KeyPreview = True
    Me.MaximizeBox = False
    Me.MaximumSize = New System.Drawing.Size(326, 319)
    Me.MinimizeBox = False
    Me.MinimumSize = New System.Drawing.Size(326, 319)
    Me.Name = "frmCambioClave"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = ".:.  Cambio de Clave .:."
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.erroricono, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
  Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
  Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label16 As System.Windows.Forms.Label
  Friend WithEvents btActualizar As System.Windows.Forms.Button
  Friend WithEvents btSalir As System.Windows.Forms.Button
  Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
  Friend WithEvents erroricono As System.Windows.Forms.ErrorProvider
End Class
