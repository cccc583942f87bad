Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.Picture6 = New System.Windows.Forms.PictureBox()
        Me.Razon = New System.Windows.Forms.TextBox()
        Me.Cedula = New System.Windows.Forms.TextBox()
        Me.Entregado = New System.Windows.Forms.Label()
        Me.Atendido = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Pago = New System.Windows.Forms.TextBox()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Frame22 = New System.Windows.Forms.Panel()
        Me.Frame2 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtEfe = New System.Windows.Forms.TextBox()
        Me.btInsRet = New System.Windows.Forms.Button()
        Me.btInsNot = New System.Windows.Forms.Button()
        Me.btInsDiv = New System.Windows.Forms.Button()
        Me.btInsDep = New System.Windows.Forms.Button()
        Me.btInsTar = New System.Windows.Forms.Button()
        Me.btInsChe = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtRet = New System.Windows.Forms.TextBox()
        Me.txtNot = New System.Windows.Forms.TextBox()
        Me.txtDiv = New System.Windows.Forms.TextBox()
        Me.txtDep = New System.Windows.Forms.TextBox()
        Me.txtTar = New System.Windows.Forms.TextBox()
        Me.txtChe = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Frame8 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Control = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Int16 = New System.Windows.Forms.PictureBox()
        Me.Int24 = New System.Windows.Forms.PictureBox()
        Me.Igtf = New System.Windows.Forms.Label()
        Me.Saldo = New System.Windows.Forms.Label()
        Me.Total = New System.Windows.Forms.Label()
        Me.Impuesto = New System.Windows.Forms.Label()
        Me.Gravable = New System.Windows.Forms.Label()
        Me.Exento = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Frame6 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Frame5 = New System.Windows.Forms.Panel()
        Me.lblCab4 = New System.Windows.Forms.Label()
        Me.lblCab3 = New System.Windows.Forms.Label()
        Me.lblCab2 = New System.Windows.Forms.Label()
        Me.lblCab1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtmonto = New System.Windows.Forms.TextBox()
        Me.txtcod_valid = New System.Windows.Forms.TextBox()
        Me.txtdoc_finan = New System.Windows.Forms.TextBox()
        Me.Combo3 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Combo10 = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ConVta = New System.Windows.Forms.Label()
        Me.Salir = New System.Windows.Forms.Button()
        Me.btActualiza = New System.Windows.Forms.Button()
        Me.btzcmdNotaEntr = New System.Windows.Forms.Button()
        Me.txtDscto = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtImpu = New System.Windows.Forms.TextBox()
        Me.txtGrab = New System.Windows.Forms.TextBox()
        Me.txtExen = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame22.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me.Frame3.SuspendLayout()
        CType(Me.Int16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Int24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame6.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(485, 28)
        Me.Panel1.TabIndex = 40
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(13, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(277, 20)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Documento pendiente por pago #"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame1.Controls.Add(Me.Picture6)
        Me.Frame1.Controls.Add(Me.Razon)
        Me.Frame1.Controls.Add(Me.Cedula)
        Me.Frame1.Controls.Add(Me.Entregado)
        Me.Frame1.Controls.Add(Me.Atendido)
        Me.Frame1.Controls.Add(Me.Label30)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Combo1)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label46)
        Me.Frame1.Controls.Add(Me.ShapeContainer1)
        Me.Frame1.Location = New System.Drawing.Point(5, 35)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(486, 125)
        Me.Frame1.TabIndex = 41
        '
        'Picture6
        '
        Me.Picture6.Image = My.Resources.Resources.advertencia
        Me.Picture6.Location = New System.Drawing.Point(101, 26)
        Me.Picture6.Name = "Picture6"
        Me.Picture6.Size = New System.Drawing.Size(19, 21)
        Me.Picture6.TabIndex = 55
        Me.Picture6.TabStop = False
        '
        'Razon
        '
        Me.Razon.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Razon.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Razon.Location = New System.Drawing.Point(129, 53)
        Me.Razon.Name = "Razon"
        Me.Razon.Size = New System.Drawing.Size(351, 13)
        Me.Razon.TabIndex = 1
        '
        'Cedula
        '
        Me.Cedula.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Cedula.Location = New System.Drawing.Point(127, 28)
        Me.Cedula.Name = "Cedula"
        Me.Cedula.Size = New System.Drawing.Size(351, 13)
        Me.Cedula.TabIndex = 0
        '
        'Entregado
        '
        Me.Entregado.AutoSize = True
        Me.Entregado.ForeColor = System.Drawing.Color.Blue
        Me.Entregado.Location = New System.Drawing.Point(337, 76)
        Me.Entregado.Name = "Entregado"
        Me.Entregado.Size = New System.Drawing.Size(0, 13)
        Me.Entregado.TabIndex = 52
        '
        'Atendido
        '
        Me.Atendido.AutoSize = True
        Me.Atendido.ForeColor = System.Drawing.Color.Blue
        Me.Atendido.Location = New System.Drawing.Point(128, 76)
        Me.Atendido.Name = "Atendido"
        Me.Atendido.Size = New System.Drawing.Size(0, 13)
        Me.Atendido.TabIndex = 51
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(10, 77)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 13)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "Vendedor 1:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 13)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Nombre | Razón Social"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "Cedula/Rif."
        '
        'Combo1
        '
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(126, 94)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(266, 21)
        Me.Combo1.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "Vendedor 2:"
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(-13, -1)
        Me.Label46.Name = "Label46"
        Me.Label46.Padding = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label46.Size = New System.Drawing.Size(505, 21)
        Me.Label46.TabIndex = 40
        Me.Label46.Text = "      Información del cliente"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape2, Me.LineShape1, Me.LineShape3})
        Me.ShapeContainer1.Size = New System.Drawing.Size(484, 123)
        Me.ShapeContainer1.TabIndex = 50
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 127
        Me.LineShape4.X2 = 478
        Me.LineShape4.Y1 = 117
        Me.LineShape4.Y2 = 117
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 127
        Me.LineShape2.X2 = 478
        Me.LineShape2.Y1 = 92
        Me.LineShape2.Y2 = 92
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 127
        Me.LineShape1.X2 = 478
        Me.LineShape1.Y1 = 69
        Me.LineShape1.Y2 = 69
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 126
        Me.LineShape3.X2 = 477
        Me.LineShape3.Y1 = 46
        Me.LineShape3.Y2 = 46
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 34)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Monto Pago"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 60)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(86, 13)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "Tipo Documento"
        '
        'Pago
        '
        Me.Pago.Location = New System.Drawing.Point(102, 31)
        Me.Pago.Name = "Pago"
        Me.Pago.Size = New System.Drawing.Size(159, 20)
        Me.Pago.TabIndex = 3
        Me.Pago.Text = "0.00"
        Me.Pago.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Combo2
        '
        Me.Combo2.FormattingEnabled = True
        Me.Combo2.Location = New System.Drawing.Point(102, 57)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.Size = New System.Drawing.Size(159, 21)
        Me.Combo2.TabIndex = 4
        '
        'Frame22
        '
        Me.Frame22.BackColor = System.Drawing.Color.White
        Me.Frame22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame22.Controls.Add(Me.Frame2)
        Me.Frame22.Controls.Add(Me.txtEfe)
        Me.Frame22.Controls.Add(Me.btInsRet)
        Me.Frame22.Controls.Add(Me.btInsNot)
        Me.Frame22.Controls.Add(Me.btInsDiv)
        Me.Frame22.Controls.Add(Me.btInsDep)
        Me.Frame22.Controls.Add(Me.btInsTar)
        Me.Frame22.Controls.Add(Me.btInsChe)
        Me.Frame22.Controls.Add(Me.Label21)
        Me.Frame22.Controls.Add(Me.txtRet)
        Me.Frame22.Controls.Add(Me.txtNot)
        Me.Frame22.Controls.Add(Me.txtDiv)
        Me.Frame22.Controls.Add(Me.txtDep)
        Me.Frame22.Controls.Add(Me.txtTar)
        Me.Frame22.Controls.Add(Me.txtChe)
        Me.Frame22.Controls.Add(Me.Label19)
        Me.Frame22.Controls.Add(Me.Label11)
        Me.Frame22.Controls.Add(Me.Label10)
        Me.Frame22.Controls.Add(Me.Label9)
        Me.Frame22.Controls.Add(Me.Label8)
        Me.Frame22.Controls.Add(Me.Label7)
        Me.Frame22.Controls.Add(Me.Label6)
        Me.Frame22.Controls.Add(Me.Label4)
        Me.Frame22.Controls.Add(Me.Label47)
        Me.Frame22.Controls.Add(Me.Combo2)
        Me.Frame22.Controls.Add(Me.Pago)
        Me.Frame22.Controls.Add(Me.Label22)
        Me.Frame22.Controls.Add(Me.Label26)
        Me.Frame22.Controls.Add(Me.ShapeContainer2)
        Me.Frame22.Location = New System.Drawing.Point(5, 162)
        Me.Frame22.Name = "Frame22"
        Me.Frame22.Size = New System.Drawing.Size(279, 282)
        Me.Frame22.TabIndex = 42
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.White
        Me.Frame2.Controls.Add(Me.Label36)
        Me.Frame2.Controls.Add(Me.Label35)
        Me.Frame2.Controls.Add(Me.Label38)
        Me.Frame2.Controls.Add(Me.Label34)
        Me.Frame2.Controls.Add(Me.Label37)
        Me.Frame2.Location = New System.Drawing.Point(6, 270)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(266, 248)
        Me.Frame2.TabIndex = 51
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(14, 143)
        Me.Label36.Name = "Label36"
        Me.Label36.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label36.Size = New System.Drawing.Size(239, 69)
        Me.Label36.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(14, 108)
        Me.Label35.Name = "Label35"
        Me.Label35.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label35.Size = New System.Drawing.Size(239, 26)
        Me.Label35.TabIndex = 3
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(7, 87)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(104, 13)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Cliente Responsable"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(15, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label34.Size = New System.Drawing.Size(239, 26)
        Me.Label34.TabIndex = 1
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(7, 35)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(54, 13)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Condición"
        '
        'txtEfe
        '
        Me.txtEfe.Location = New System.Drawing.Point(102, 97)
        Me.txtEfe.Name = "txtEfe"
        Me.txtEfe.Size = New System.Drawing.Size(159, 20)
        Me.txtEfe.TabIndex = 5
        Me.txtEfe.Text = "0.00"
        Me.txtEfe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btInsRet
        '
        Me.btInsRet.Location = New System.Drawing.Point(101, 211)
        Me.btInsRet.Name = "btInsRet"
        Me.btInsRet.Size = New System.Drawing.Size(20, 20)
        Me.btInsRet.TabIndex = 79
        Me.btInsRet.Text = ">"
        Me.btInsRet.UseVisualStyleBackColor = True
        '
        'btInsNot
        '
        Me.btInsNot.Location = New System.Drawing.Point(101, 192)
        Me.btInsNot.Name = "btInsNot"
        Me.btInsNot.Size = New System.Drawing.Size(20, 20)
        Me.btInsNot.TabIndex = 78
        Me.btInsNot.Text = ">"
        Me.btInsNot.UseVisualStyleBackColor = True
        '
        'btInsDiv
        '
        Me.btInsDiv.Location = New System.Drawing.Point(101, 173)
        Me.btInsDiv.Name = "btInsDiv"
        Me.btInsDiv.Size = New System.Drawing.Size(20, 20)
        Me.btInsDiv.TabIndex = 77
        Me.btInsDiv.Text = ">"
        Me.btInsDiv.UseVisualStyleBackColor = True
        '
        'btInsDep
        '
        Me.btInsDep.Location = New System.Drawing.Point(101, 154)
        Me.btInsDep.Name = "btInsDep"
        Me.btInsDep.Size = New System.Drawing.Size(20, 20)
        Me.btInsDep.TabIndex = 76
        Me.btInsDep.Text = ">"
        Me.btInsDep.UseVisualStyleBackColor = True
        '
        'btInsTar
        '
        Me.btInsTar.Location = New System.Drawing.Point(101, 135)
        Me.btInsTar.Name = "btInsTar"
        Me.btInsTar.Size = New System.Drawing.Size(20, 20)
        Me.btInsTar.TabIndex = 75
        Me.btInsTar.Text = ">"
        Me.btInsTar.UseVisualStyleBackColor = True
        '
        'btInsChe
        '
        Me.btInsChe.Location = New System.Drawing.Point(101, 116)
        Me.btInsChe.Name = "btInsChe"
        Me.btInsChe.Size = New System.Drawing.Size(20, 20)
        Me.btInsChe.TabIndex = 74
        Me.btInsChe.Text = ">"
        Me.btInsChe.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(102, 243)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(159, 21)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "Bs"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRet
        '
        Me.txtRet.Location = New System.Drawing.Point(121, 211)
        Me.txtRet.Name = "txtRet"
        Me.txtRet.Size = New System.Drawing.Size(140, 20)
        Me.txtRet.TabIndex = 11
        Me.txtRet.Text = "0.00"
        Me.txtRet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNot
        '
        Me.txtNot.Location = New System.Drawing.Point(121, 192)
        Me.txtNot.Name = "txtNot"
        Me.txtNot.Size = New System.Drawing.Size(140, 20)
        Me.txtNot.TabIndex = 10
        Me.txtNot.Text = "0.00"
        Me.txtNot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDiv
        '
        Me.txtDiv.Location = New System.Drawing.Point(121, 173)
        Me.txtDiv.Name = "txtDiv"
        Me.txtDiv.Size = New System.Drawing.Size(140, 20)
        Me.txtDiv.TabIndex = 9
        Me.txtDiv.Text = "0.00"
        Me.txtDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDep
        '
        Me.txtDep.Location = New System.Drawing.Point(121, 154)
        Me.txtDep.Name = "txtDep"
        Me.txtDep.Size = New System.Drawing.Size(140, 20)
        Me.txtDep.TabIndex = 8
        Me.txtDep.Text = "0.00"
        Me.txtDep.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTar
        '
        Me.txtTar.Location = New System.Drawing.Point(121, 135)
        Me.txtTar.Name = "txtTar"
        Me.txtTar.Size = New System.Drawing.Size(140, 20)
        Me.txtTar.TabIndex = 7
        Me.txtTar.Text = "0.00"
        Me.txtTar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChe
        '
        Me.txtChe.Location = New System.Drawing.Point(121, 116)
        Me.txtChe.Name = "txtChe"
        Me.txtChe.Size = New System.Drawing.Size(140, 20)
        Me.txtChe.TabIndex = 6
        Me.txtChe.Text = "0.00"
        Me.txtChe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 247)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(98, 13)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "Diferencia a cliente"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 214)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "Retenciones"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 195)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 13)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Notas de crédito"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Divisa"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 157)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Trans/Deposito"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 138)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "Tarjeta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Cheque"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Efectivo"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(-3, -4)
        Me.Label47.Name = "Label47"
        Me.Label47.Padding = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.Label47.Size = New System.Drawing.Size(326, 21)
        Me.Label47.TabIndex = 40
        Me.Label47.Text = "      Forma de pago"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5})
        Me.ShapeContainer2.Size = New System.Drawing.Size(277, 280)
        Me.ShapeContainer2.TabIndex = 46
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = -24
        Me.LineShape5.X2 = 327
        Me.LineShape5.Y1 = 86
        Me.LineShape5.Y2 = 86
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.Color.White
        Me.Frame8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame8.Controls.Add(Me.Label41)
        Me.Frame8.Controls.Add(Me.Control)
        Me.Frame8.Controls.Add(Me.Label40)
        Me.Frame8.Controls.Add(Me.Label20)
        Me.Frame8.Controls.Add(Me.Label27)
        Me.Frame8.Location = New System.Drawing.Point(286, 162)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Size = New System.Drawing.Size(205, 110)
        Me.Frame8.TabIndex = 43
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(15, 43)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(166, 21)
        Me.Label41.TabIndex = 62
        Me.Label41.Text = "Bs"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Control
        '
        Me.Control.Enabled = False
        Me.Control.Location = New System.Drawing.Point(13, 86)
        Me.Control.Name = "Control"
        Me.Control.Size = New System.Drawing.Size(168, 20)
        Me.Control.TabIndex = 12
        Me.Control.Text = "0"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(-3, -4)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(208, 21)
        Me.Label40.TabIndex = 40
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(65, 13)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "Monto Pago"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 68)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 13)
        Me.Label27.TabIndex = 42
        Me.Label27.Text = "Control Factura"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.White
        Me.Frame3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame3.Controls.Add(Me.Label12)
        Me.Frame3.Controls.Add(Me.Int16)
        Me.Frame3.Controls.Add(Me.Int24)
        Me.Frame3.Controls.Add(Me.Igtf)
        Me.Frame3.Controls.Add(Me.Saldo)
        Me.Frame3.Controls.Add(Me.Total)
        Me.Frame3.Controls.Add(Me.Impuesto)
        Me.Frame3.Controls.Add(Me.Gravable)
        Me.Frame3.Controls.Add(Me.Exento)
        Me.Frame3.Controls.Add(Me.Label13)
        Me.Frame3.Controls.Add(Me.Label15)
        Me.Frame3.Controls.Add(Me.Label16)
        Me.Frame3.Controls.Add(Me.Label14)
        Me.Frame3.Controls.Add(Me.Label17)
        Me.Frame3.Controls.Add(Me.Label18)
        Me.Frame3.Controls.Add(Me.ShapeContainer3)
        Me.Frame3.Location = New System.Drawing.Point(286, 273)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(205, 170)
        Me.Frame3.TabIndex = 44
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(3, 149)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "Monto IGTF"
        '
        'Int16
        '
        Me.Int16.Image = My.Resources.Resources.Interrogacion16
        Me.Int16.Location = New System.Drawing.Point(184, 146)
        Me.Int16.Name = "Int16"
        Me.Int16.Size = New System.Drawing.Size(17, 20)
        Me.Int16.TabIndex = 61
        Me.Int16.TabStop = False
        '
        'Int24
        '
        Me.Int24.Image = My.Resources.Resources.Interrogacion24
        Me.Int24.Location = New System.Drawing.Point(182, 141)
        Me.Int24.Name = "Int24"
        Me.Int24.Size = New System.Drawing.Size(22, 29)
        Me.Int24.TabIndex = 62
        Me.Int24.TabStop = False
        '
        'Igtf
        '
        Me.Igtf.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Igtf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Igtf.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Igtf.Location = New System.Drawing.Point(84, 145)
        Me.Igtf.Name = "Igtf"
        Me.Igtf.Size = New System.Drawing.Size(94, 20)
        Me.Igtf.TabIndex = 60
        Me.Igtf.Text = "0.00"
        '
        'Saldo
        '
        Me.Saldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Saldo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Saldo.Location = New System.Drawing.Point(60, 118)
        Me.Saldo.Name = "Saldo"
        Me.Saldo.Size = New System.Drawing.Size(137, 20)
        Me.Saldo.TabIndex = 59
        Me.Saldo.Text = "0.00"
        Me.Saldo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Total
        '
        Me.Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Total.Location = New System.Drawing.Point(60, 95)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(137, 20)
        Me.Total.TabIndex = 58
        Me.Total.Text = "0.00"
        Me.Total.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Impuesto
        '
        Me.Impuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Impuesto.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Impuesto.Location = New System.Drawing.Point(60, 72)
        Me.Impuesto.Name = "Impuesto"
        Me.Impuesto.Size = New System.Drawing.Size(137, 20)
        Me.Impuesto.TabIndex = 57
        Me.Impuesto.Text = "0.00"
        Me.Impuesto.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Gravable
        '
        Me.Gravable.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gravable.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Gravable.Location = New System.Drawing.Point(60, 48)
        Me.Gravable.Name = "Gravable"
        Me.Gravable.Size = New System.Drawing.Size(137, 20)
        Me.Gravable.TabIndex = 56
        Me.Gravable.Text = "0.00"
        Me.Gravable.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Exento
        '
        Me.Exento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exento.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Exento.Location = New System.Drawing.Point(60, 23)
        Me.Exento.Name = "Exento"
        Me.Exento.Size = New System.Drawing.Size(137, 20)
        Me.Exento.TabIndex = 55
        Me.Exento.Text = "0.00"
        Me.Exento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(3, 118)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "Saldo"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 95)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Total"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(3, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 13)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Impuesto"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 13)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "Gravable"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(3, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "Exento."
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(-3, -1)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(207, 21)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "      Resumen"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6})
        Me.ShapeContainer3.Size = New System.Drawing.Size(203, 168)
        Me.ShapeContainer3.TabIndex = 54
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 60
        Me.LineShape10.X2 = 192
        Me.LineShape10.Y1 = 138
        Me.LineShape10.Y2 = 138
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 59
        Me.LineShape9.X2 = 191
        Me.LineShape9.Y1 = 115
        Me.LineShape9.Y2 = 115
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 59
        Me.LineShape8.X2 = 191
        Me.LineShape8.Y1 = 92
        Me.LineShape8.Y2 = 92
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 59
        Me.LineShape7.X2 = 191
        Me.LineShape7.Y1 = 68
        Me.LineShape7.Y2 = 68
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 60
        Me.LineShape6.X2 = 192
        Me.LineShape6.Y1 = 44
        Me.LineShape6.Y2 = 44
        '
        'Frame6
        '
        Me.Frame6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame6.Controls.Add(Me.Label39)
        Me.Frame6.Controls.Add(Me.DataGridView2)
        Me.Frame6.Location = New System.Drawing.Point(531, 348)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Size = New System.Drawing.Size(222, 137)
        Me.Frame6.TabIndex = 48
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(-3, -4)
        Me.Label39.Name = "Label39"
        Me.Label39.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.Label39.Size = New System.Drawing.Size(250, 21)
        Me.Label39.TabIndex = 41
        Me.Label39.Text = "     Historial de pagos "
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column9, Me.Column10})
        Me.DataGridView2.Location = New System.Drawing.Point(3, 20)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(214, 113)
        Me.DataGridView2.TabIndex = 0
        '
        'Column9
        '
        Me.Column9.HeaderText = "Fec_Pago"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "Monto"
        Me.Column10.Name = "Column10"
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Frame4.Controls.Add(Me.Text2)
        Me.Frame4.Controls.Add(Me.Label51)
        Me.Frame4.Controls.Add(Me.ProgressBar1)
        Me.Frame4.Location = New System.Drawing.Point(545, 12)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(310, 78)
        Me.Frame4.TabIndex = 49
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.ForeColor = System.Drawing.Color.White
        Me.Text2.Location = New System.Drawing.Point(3, 62)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(304, 13)
        Me.Text2.TabIndex = 2
        Me.Text2.Text = "CONEXION"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(19, 10)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(140, 20)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = ".:. Favor Espere...! "
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(22, 34)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(275, 22)
        Me.ProgressBar1.TabIndex = 0
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.White
        Me.Frame5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame5.Controls.Add(Me.lblCab4)
        Me.Frame5.Controls.Add(Me.lblCab3)
        Me.Frame5.Controls.Add(Me.lblCab2)
        Me.Frame5.Controls.Add(Me.lblCab1)
        Me.Frame5.Controls.Add(Me.Button2)
        Me.Frame5.Controls.Add(Me.txtmonto)
        Me.Frame5.Controls.Add(Me.txtcod_valid)
        Me.Frame5.Controls.Add(Me.txtdoc_finan)
        Me.Frame5.Controls.Add(Me.Combo3)
        Me.Frame5.Controls.Add(Me.Label23)
        Me.Frame5.Controls.Add(Me.Label24)
        Me.Frame5.Controls.Add(Me.DataGridView1)
        Me.Frame5.Controls.Add(Me.Label32)
        Me.Frame5.Controls.Add(Me.Combo10)
        Me.Frame5.Controls.Add(Me.Label33)
        Me.Frame5.Controls.Add(Me.Label29)
        Me.Frame5.Location = New System.Drawing.Point(497, 206)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Size = New System.Drawing.Size(451, 308)
        Me.Frame5.TabIndex = 50
        '
        'lblCab4
        '
        Me.lblCab4.AutoSize = True
        Me.lblCab4.Location = New System.Drawing.Point(346, 47)
        Me.lblCab4.Name = "lblCab4"
        Me.lblCab4.Size = New System.Drawing.Size(42, 13)
        Me.lblCab4.TabIndex = 74
        Me.lblCab4.Text = "lblCab4"
        '
        'lblCab3
        '
        Me.lblCab3.AutoSize = True
        Me.lblCab3.Location = New System.Drawing.Point(243, 48)
        Me.lblCab3.Name = "lblCab3"
        Me.lblCab3.Size = New System.Drawing.Size(42, 13)
        Me.lblCab3.TabIndex = 73
        Me.lblCab3.Text = "lblCab3"
        '
        'lblCab2
        '
        Me.lblCab2.AutoSize = True
        Me.lblCab2.Location = New System.Drawing.Point(133, 47)
        Me.lblCab2.Name = "lblCab2"
        Me.lblCab2.Size = New System.Drawing.Size(42, 13)
        Me.lblCab2.TabIndex = 72
        Me.lblCab2.Text = "lblCab2"
        '
        'lblCab1
        '
        Me.lblCab1.AutoSize = True
        Me.lblCab1.Location = New System.Drawing.Point(8, 47)
        Me.lblCab1.Name = "lblCab1"
        Me.lblCab1.Size = New System.Drawing.Size(42, 13)
        Me.lblCab1.TabIndex = 71
        Me.lblCab1.Text = "lblCab1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(424, -1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(20, 20)
        Me.Button2.TabIndex = 70
        Me.Button2.Text = "x"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtmonto
        '
        Me.txtmonto.Location = New System.Drawing.Point(344, 64)
        Me.txtmonto.Name = "txtmonto"
        Me.txtmonto.Size = New System.Drawing.Size(64, 20)
        Me.txtmonto.TabIndex = 68
        '
        'txtcod_valid
        '
        Me.txtcod_valid.Location = New System.Drawing.Point(241, 64)
        Me.txtcod_valid.Name = "txtcod_valid"
        Me.txtcod_valid.Size = New System.Drawing.Size(100, 20)
        Me.txtcod_valid.TabIndex = 67
        '
        'txtdoc_finan
        '
        Me.txtdoc_finan.Location = New System.Drawing.Point(130, 64)
        Me.txtdoc_finan.Name = "txtdoc_finan"
        Me.txtdoc_finan.Size = New System.Drawing.Size(100, 20)
        Me.txtdoc_finan.TabIndex = 66
        '
        'Combo3
        '
        Me.Combo3.FormattingEnabled = True
        Me.Combo3.Location = New System.Drawing.Point(6, 63)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.Size = New System.Drawing.Size(121, 21)
        Me.Combo3.TabIndex = 65
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(316, 26)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(124, 18)
        Me.Label23.TabIndex = 64
        Me.Label23.Text = "0.00"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Gray
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(305, 278)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(135, 21)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = "0"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView1.Location = New System.Drawing.Point(6, 86)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(434, 174)
        Me.DataGridView1.TabIndex = 45
        '
        'Column1
        '
        Me.Column1.HeaderText = "Nro.Pag"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Column2
        '
        Me.Column2.HeaderText = "Cod.Pag"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Descrip Pago"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Tarj|Cheq|CF"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Val|REF"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "Pago"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "saldo"
        Me.Column7.Name = "Column7"
        '
        'Column8
        '
        Me.Column8.HeaderText = "Banco"
        Me.Column8.Name = "Column8"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(223, 282)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(76, 13)
        Me.Label32.TabIndex = 44
        Me.Label32.Text = "Total Cheques"
        '
        'Combo10
        '
        Me.Combo10.FormattingEnabled = True
        Me.Combo10.Location = New System.Drawing.Point(130, 23)
        Me.Combo10.Name = "Combo10"
        Me.Combo10.Size = New System.Drawing.Size(180, 21)
        Me.Combo10.TabIndex = 43
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(6, 26)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 13)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "Operaciones con Divisa"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(-1, -1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(478, 20)
        Me.Label29.TabIndex = 41
        '
        'ConVta
        '
        Me.ConVta.AutoSize = True
        Me.ConVta.Location = New System.Drawing.Point(900, 58)
        Me.ConVta.Name = "ConVta"
        Me.ConVta.Size = New System.Drawing.Size(45, 13)
        Me.ConVta.TabIndex = 52
        Me.ConVta.Text = "Label23"
        '
        'Salir
        '
        Me.Salir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Salir.Image = My.Resources.Resources.Salir
        Me.Salir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Salir.Location = New System.Drawing.Point(406, 450)
        Me.Salir.Name = "Salir"
        Me.Salir.Size = New System.Drawing.Size(76, 37)
        Me.Salir.TabIndex = 47
        Me.Salir.Text = "[Esc] Cerrar"
        Me.Salir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Salir.UseVisualStyleBackColor = True
        '
        'btActualiza
        '
        Me.btActualiza.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btActualiza.Image = My.Resources.Resources.Ok
        Me.btActualiza.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btActualiza.Location = New System.Drawing.Point(324, 449)
        Me.btActualiza.Name = "btActualiza"
        Me.btActualiza.Size = New System.Drawing.Size(76, 37)
        Me.btActualiza.TabIndex = 46
        Me.btActualiza.Text = "Aceptar"
        Me.btActualiza.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btActualiza.UseVisualStyleBackColor = True
        '
        'btzcmdNotaEntr
        '
        Me.btzcmdNotaEntr.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btzcmdNotaEntr.Image = My.Resources.Resources.Nota
        Me.btzcmdNotaEntr.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btzcmdNotaEntr.Location = New System.Drawing.Point(6, 449)
        Me.btzcmdNotaEntr.Name = "btzcmdNotaEntr"
        Me.btzcmdNotaEntr.Size = New System.Drawing.Size(76, 37)
        Me.btzcmdNotaEntr.TabIndex = 45
        Me.btzcmdNotaEntr.Text = "[F8] Nota"
        Me.btzcmdNotaEntr.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btzcmdNotaEntr.UseVisualStyleBackColor = True
        '
        'txtDscto
        '
        Me.txtDscto.Location = New System.Drawing.Point(525, 109)
        Me.txtDscto.Name = "txtDscto"
        Me.txtDscto.Size = New System.Drawing.Size(100, 20)
        Me.txtDscto.TabIndex = 58
        Me.txtDscto.Text = "txtDscto"
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(848, 135)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(100, 20)
        Me.txtTotal.TabIndex = 57
        Me.txtTotal.Text = "txtTotal"
        '
        'txtImpu
        '
        Me.txtImpu.Location = New System.Drawing.Point(848, 109)
        Me.txtImpu.Name = "txtImpu"
        Me.txtImpu.Size = New System.Drawing.Size(100, 20)
        Me.txtImpu.TabIndex = 56
        Me.txtImpu.Text = "txtImpu"
        '
        'txtGrab
        '
        Me.txtGrab.Location = New System.Drawing.Point(742, 109)
        Me.txtGrab.Name = "txtGrab"
        Me.txtGrab.Size = New System.Drawing.Size(100, 20)
        Me.txtGrab.TabIndex = 55
        Me.txtGrab.Text = "txtGrab"
        '
        'txtExen
        '
        Me.txtExen.Location = New System.Drawing.Point(634, 109)
        Me.txtExen.Name = "txtExen"
        Me.txtExen.Size = New System.Drawing.Size(100, 20)
        Me.txtExen.TabIndex = 54
        Me.txtExen.Text = "txtExen"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(127, 410)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(85, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 59
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 492)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtDscto)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtImpu)
        Me.Controls.Add(Me.txtGrab)
        Me.Controls.Add(Me.txtExen)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.ConVta)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Salir)
        Me.Controls.Add(Me.btActualiza)
        Me.Controls.Add(Me.btzcmdNotaEntr)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame8)
        Me.Controls.Add(Me.Frame22)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(512, 531)
        Me.MinimumSize = New System.Drawing.Size(512, 531)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " .:.  Procesos fiscales - Desglose de pago .:."
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.Picture6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame22.ResumeLayout(False)
        Me.Frame22.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        CType(Me.Int16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Int24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame6.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.Frame5.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
