Partial Class frmDevVtas
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDevVtas))
        Me.Frame3 = New System.Windows.Forms.Panel()
        Me.Frame23 = New System.Windows.Forms.Panel()
        Me.txtcontrol = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btNroCont = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtneto0 = New System.Windows.Forms.TextBox()
        Me.txtneto4 = New System.Windows.Forms.TextBox()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmdaceptar = New System.Windows.Forms.Button()
        Me.cmdcancelar = New System.Windows.Forms.Button()
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me.txtneto7 = New System.Windows.Forms.TextBox()
        Me.txtneto6 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtneto5 = New System.Windows.Forms.TextBox()
        Me.txtneto3 = New System.Windows.Forms.TextBox()
        Me.txtneto1 = New System.Windows.Forms.TextBox()
        Me.txtneto2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Frame3.SuspendLayout()
        Me.Frame23.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame3
        '
        Me.Frame3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame3.BackColor = System.Drawing.Color.White
        Me.Frame3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame3.Controls.Add(Me.Frame23)
        Me.Frame3.Controls.Add(Me.DataGridView1)
        Me.Frame3.Controls.Add(Me.txtneto0)
        Me.Frame3.Controls.Add(Me.txtneto4)
        Me.Frame3.Controls.Add(Me.Text7)
        Me.Frame3.Controls.Add(Me.Text5)
        Me.Frame3.Location = New System.Drawing.Point(3, 165)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(988, 280)
        Me.Frame3.TabIndex = 60
        '
        'Frame23
        '
        Me.Frame23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame23.Controls.Add(Me.txtcontrol)
        Me.Frame23.Controls.Add(Me.Label12)
        Me.Frame23.Controls.Add(Me.btNroCont)
        Me.Frame23.Controls.Add(Me.Label7)
        Me.Frame23.Controls.Add(Me.Label6)
        Me.Frame23.ForeColor = System.Drawing.Color.Black
        Me.Frame23.Location = New System.Drawing.Point(321, 59)
        Me.Frame23.Name = "Frame23"
        Me.Frame23.Size = New System.Drawing.Size(289, 80)
        Me.Frame23.TabIndex = 14
        '
        'txtcontrol
        '
        Me.txtcontrol.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtcontrol.Location = New System.Drawing.Point(7, 45)
        Me.txtcontrol.Name = "txtcontrol"
        Me.txtcontrol.Size = New System.Drawing.Size(188, 13)
        Me.txtcontrol.TabIndex = 26
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(4, 51)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(197, 23)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "______________________________-"
        '
        'btNroCont
        '
        Me.btNroCont.Image = My.Resources.Resources.Ok
        Me.btNroCont.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btNroCont.Location = New System.Drawing.Point(207, 35)
        Me.btNroCont.Name = "btNroCont"
        Me.btNroCont.Size = New System.Drawing.Size(74, 28)
        Me.btNroCont.TabIndex = 25
        Me.btNroCont.Text = "Aceptar"
        Me.btNroCont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btNroCont.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Control Nº"
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.Teal
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(0, -4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(296, 21)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Nro. Factura Fiscal"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CheckBoxColumn, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(986, 278)
        Me.DataGridView1.TabIndex = 3
        '
        'txtneto0
        '
        Me.txtneto0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto0.Enabled = False
        Me.txtneto0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto0.Location = New System.Drawing.Point(86, 220)
        Me.txtneto0.Name = "txtneto0"
        Me.txtneto0.Size = New System.Drawing.Size(163, 15)
        Me.txtneto0.TabIndex = 73
        Me.txtneto0.Text = "0"
        Me.txtneto0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtneto4
        '
        Me.txtneto4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto4.Enabled = False
        Me.txtneto4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto4.Location = New System.Drawing.Point(97, 249)
        Me.txtneto4.Name = "txtneto4"
        Me.txtneto4.Size = New System.Drawing.Size(163, 15)
        Me.txtneto4.TabIndex = 74
        Me.txtneto4.Text = "0"
        Me.txtneto4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Text7
        '
        Me.Text7.Location = New System.Drawing.Point(355, 231)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(100, 20)
        Me.Text7.TabIndex = 77
        '
        'Text5
        '
        Me.Text5.Location = New System.Drawing.Point(202, 258)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(100, 20)
        Me.Text5.TabIndex = 75
        '
        'Text8
        '
        Me.Text8.Location = New System.Drawing.Point(200, 424)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(231, 20)
        Me.Text8.TabIndex = 78
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.ComboBox1)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Controls.Add(Me.Combo1)
        Me.Panel8.Controls.Add(Me.Label9)
        Me.Panel8.Location = New System.Drawing.Point(539, 38)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(453, 119)
        Me.Panel8.TabIndex = 72
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Notas de Créditos", "Notas de Débitos"})
        Me.ComboBox1.Location = New System.Drawing.Point(11, 49)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(434, 21)
        Me.ComboBox1.TabIndex = 26
        Me.ComboBox1.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 13)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Tipo documento"
        Me.Label13.Visible = False
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(-4, -5)
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New System.Windows.Forms.Padding(30, 0, 0, 0)
        Me.Label25.Size = New System.Drawing.Size(475, 30)
        Me.Label25.TabIndex = 24
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Combo1
        '
        Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(11, 68)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(434, 21)
        Me.Combo1.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Motivo"
        '
        'cmdaceptar
        '
        Me.cmdaceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdaceptar.Image = My.Resources.Resources.Ok
        Me.cmdaceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdaceptar.Location = New System.Drawing.Point(51, 476)
        Me.cmdaceptar.Name = "cmdaceptar"
        Me.cmdaceptar.Size = New System.Drawing.Size(80, 38)
        Me.cmdaceptar.TabIndex = 38
        Me.cmdaceptar.Text = "Generar"
        Me.cmdaceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdaceptar.UseVisualStyleBackColor = True
        '
        'cmdcancelar
        '
        Me.cmdcancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelar.Image = My.Resources.Resources.Salir
        Me.cmdcancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdcancelar.Location = New System.Drawing.Point(164, 476)
        Me.cmdcancelar.Name = "cmdcancelar"
        Me.cmdcancelar.Size = New System.Drawing.Size(80, 38)
        Me.cmdcancelar.TabIndex = 5
        Me.cmdcancelar.Text = "Salir"
        Me.cmdcancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdcancelar.UseVisualStyleBackColor = True
        '
        'Frame4
        '
        Me.Frame4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame4.BackColor = System.Drawing.Color.White
        Me.Frame4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame4.Controls.Add(Me.txtneto7)
        Me.Frame4.Controls.Add(Me.txtneto6)
        Me.Frame4.Controls.Add(Me.Label5)
        Me.Frame4.Controls.Add(Me.txtneto5)
        Me.Frame4.Controls.Add(Me.txtneto3)
        Me.Frame4.Controls.Add(Me.txtneto1)
        Me.Frame4.Controls.Add(Me.txtneto2)
        Me.Frame4.Controls.Add(Me.Label29)
        Me.Frame4.Controls.Add(Me.Label19)
        Me.Frame4.Controls.Add(Me.Label28)
        Me.Frame4.Controls.Add(Me.Label20)
        Me.Frame4.Controls.Add(Me.Label26)
        Me.Frame4.ForeColor = System.Drawing.Color.Black
        Me.Frame4.Location = New System.Drawing.Point(437, 451)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(554, 77)
        Me.Frame4.TabIndex = 62
        '
        'txtneto7
        '
        Me.txtneto7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtneto7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto7.Enabled = False
        Me.txtneto7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto7.Location = New System.Drawing.Point(361, 50)
        Me.txtneto7.Name = "txtneto7"
        Me.txtneto7.Size = New System.Drawing.Size(163, 15)
        Me.txtneto7.TabIndex = 17
        Me.txtneto7.Text = "0"
        Me.txtneto7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtneto6
        '
        Me.txtneto6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtneto6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto6.Enabled = False
        Me.txtneto6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto6.Location = New System.Drawing.Point(361, 28)
        Me.txtneto6.Name = "txtneto6"
        Me.txtneto6.Size = New System.Drawing.Size(163, 15)
        Me.txtneto6.TabIndex = 16
        Me.txtneto6.Text = "0"
        Me.txtneto6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(297, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Pagos:"
        '
        'txtneto5
        '
        Me.txtneto5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtneto5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto5.Enabled = False
        Me.txtneto5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto5.Location = New System.Drawing.Point(437, 8)
        Me.txtneto5.Name = "txtneto5"
        Me.txtneto5.Size = New System.Drawing.Size(87, 15)
        Me.txtneto5.TabIndex = 10
        Me.txtneto5.Text = "0"
        Me.txtneto5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtneto3
        '
        Me.txtneto3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtneto3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto3.Enabled = False
        Me.txtneto3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto3.Location = New System.Drawing.Point(93, 28)
        Me.txtneto3.Name = "txtneto3"
        Me.txtneto3.Size = New System.Drawing.Size(163, 15)
        Me.txtneto3.TabIndex = 1
        Me.txtneto3.Text = "0"
        Me.txtneto3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtneto1
        '
        Me.txtneto1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtneto1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto1.Enabled = False
        Me.txtneto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto1.Location = New System.Drawing.Point(93, 50)
        Me.txtneto1.Name = "txtneto1"
        Me.txtneto1.Size = New System.Drawing.Size(163, 15)
        Me.txtneto1.TabIndex = 13
        Me.txtneto1.Text = "0"
        Me.txtneto1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtneto2
        '
        Me.txtneto2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtneto2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto2.Enabled = False
        Me.txtneto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto2.Location = New System.Drawing.Point(93, 8)
        Me.txtneto2.Name = "txtneto2"
        Me.txtneto2.Size = New System.Drawing.Size(163, 15)
        Me.txtneto2.TabIndex = 8
        Me.txtneto2.Text = "0"
        Me.txtneto2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(297, 29)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 13)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Neto"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Descuento"
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(297, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Impuesto"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 8)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Gravable"
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 29)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Exento"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(799, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Fecha:"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Text4)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(989, 28)
        Me.Panel1.TabIndex = 68
        '
        'Text4
        '
        Me.Text4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Text4.Location = New System.Drawing.Point(845, 2)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(100, 20)
        Me.Text4.TabIndex = 16
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(13, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(184, 20)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Devolución en Ventas"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "valida"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Cedula/Rif:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Nombre/Cliente:"
        '
        'Frame1
        '
        Me.Frame1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame1.Controls.Add(Me.Text3)
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.Controls.Add(Me.Text2)
        Me.Frame1.Controls.Add(Me.Label10)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Label24)
        Me.Frame1.Location = New System.Drawing.Point(3, 38)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(541, 119)
        Me.Frame1.TabIndex = 70
        '
        'Text3
        '
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Location = New System.Drawing.Point(98, 89)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(355, 13)
        Me.Text3.TabIndex = 53
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(94, 93)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(361, 23)
        Me.Label11.TabIndex = 56
        Me.Label11.Text = "____________________________________________________________-"
        '
        'Text1
        '
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Location = New System.Drawing.Point(98, 42)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(355, 13)
        Me.Text1.TabIndex = 51
        '
        'Text2
        '
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Location = New System.Drawing.Point(98, 65)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(355, 13)
        Me.Text2.TabIndex = 52
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(94, 69)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(361, 23)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "____________________________________________________________-"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(94, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(361, 23)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "____________________________________________________________-"
        '
        'Label24
        '
        Me.Label24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(0, -5)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(540, 30)
        Me.Label24.TabIndex = 9
        '
        'Text6
        '
        Me.Text6.Location = New System.Drawing.Point(312, 420)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(100, 20)
        Me.Text6.TabIndex = 76
        '
        'CheckBoxColumn
        '
        Me.CheckBoxColumn.HeaderText = ""
        Me.CheckBoxColumn.Name = "CheckBoxColumn"
        Me.CheckBoxColumn.Width = 30
        '
        'Column1
        '
        Me.Column1.HeaderText = "CODIGO"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "DESCRIPCION"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "CAN"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "PRECIO/UNI"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "DESCUENTO"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "NETO"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "IMPUESTO"
        Me.Column7.Name = "Column7"
        Me.Column7.Visible = False
        '
        'Column8
        '
        Me.Column8.HeaderText = "P_DESC"
        Me.Column8.Name = "Column8"
        '
        'frmDevVtas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 573)
        Me.Controls.Add(Me.cmdaceptar)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.cmdcancelar)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text8)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1013, 600)
        Me.Name = "frmDevVtas"
        Me.Text = ".:. Devolución en Ventas .:."
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame23.ResumeLayout(False)
        Me.Frame23.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
