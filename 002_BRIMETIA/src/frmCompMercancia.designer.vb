Partial Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompMercancia))
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblTasa = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbMoneda = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtImpuesto = New System.Windows.Forms.TextBox()
        Me.txtGravable = New System.Windows.Forms.TextBox()
        Me.txtDescuento = New System.Windows.Forms.TextBox()
        Me.txtExento = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtControl = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmbtipoent = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtProveedor = New System.Windows.Forms.TextBox()
        Me.txtDiaVence = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtOrden = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtFactura = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCodProv = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtTmpCod_Marca = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblUlt_Recep = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CodArti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BusPro = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Des_Arti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Can_Arti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pvp_Arti = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExFis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dcto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Impuesto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tipo_Pro = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fila = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.erroricono = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cmbTpoBus = New System.Windows.Forms.ComboBox()
        Me.btBusRecepcion = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtRecep = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtTmpProd_Loc = New System.Windows.Forms.TextBox()
        Me.txtTmpxPorc_IVA = New System.Windows.Forms.TextBox()
        Me.txtTmpVtas_Loc = New System.Windows.Forms.TextBox()
        Me.txtTmpComp_Loc = New System.Windows.Forms.TextBox()
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lblcargo = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.btPlantilla = New System.Windows.Forms.Button()
        Me.btImportXML = New System.Windows.Forms.Button()
        Me.btBusRecep = New System.Windows.Forms.Button()
        Me.btSalir = New System.Windows.Forms.Button()
        Me.btNuevo = New System.Windows.Forms.Button()
        Me.btAnular = New System.Windows.Forms.Button()
        Me.btAddProv = New System.Windows.Forms.Button()
        Me.btGuarda = New System.Windows.Forms.Button()
        Me.btPrint = New System.Windows.Forms.Button()
        Me.btBusProv = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btPreCarga = New System.Windows.Forms.Button()
        Me.lblMsgSafe = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btEliminaPreCarga = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.erroricono, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(467, 7)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton1.TabIndex = 67
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(7, 425)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(168, 13)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "Presione:  [ Del ] para eliminar filas"
        '
        'lblTasa
        '
        Me.lblTasa.AutoSize = True
        Me.lblTasa.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTasa.ForeColor = System.Drawing.Color.Blue
        Me.lblTasa.Location = New System.Drawing.Point(399, 58)
        Me.lblTasa.Name = "lblTasa"
        Me.lblTasa.Size = New System.Drawing.Size(0, 16)
        Me.lblTasa.TabIndex = 56
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(247, 36)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 58
        Me.Label15.Text = "Moneda"
        '
        'cmbMoneda
        '
        Me.cmbMoneda.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMoneda.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbMoneda.FormattingEnabled = True
        Me.cmbMoneda.Location = New System.Drawing.Point(250, 53)
        Me.cmbMoneda.Name = "cmbMoneda"
        Me.cmbMoneda.Size = New System.Drawing.Size(143, 21)
        Me.cmbMoneda.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtImpuesto)
        Me.Panel3.Controls.Add(Me.txtGravable)
        Me.Panel3.Controls.Add(Me.txtDescuento)
        Me.Panel3.Controls.Add(Me.txtExento)
        Me.Panel3.Controls.Add(Me.txtTotal)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(349, 418)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(640, 61)
        Me.Panel3.TabIndex = 57
        '
        'txtImpuesto
        '
        Me.txtImpuesto.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtImpuesto.Enabled = False
        Me.txtImpuesto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImpuesto.Location = New System.Drawing.Point(323, 36)
        Me.txtImpuesto.Name = "txtImpuesto"
        Me.txtImpuesto.Size = New System.Drawing.Size(91, 15)
        Me.txtImpuesto.TabIndex = 10
        Me.txtImpuesto.Text = "0"
        Me.txtImpuesto.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGravable
        '
        Me.txtGravable.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGravable.Enabled = False
        Me.txtGravable.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGravable.Location = New System.Drawing.Point(284, 12)
        Me.txtGravable.Name = "txtGravable"
        Me.txtGravable.Size = New System.Drawing.Size(130, 15)
        Me.txtGravable.TabIndex = 1
        Me.txtGravable.Text = "0"
        Me.txtGravable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDescuento
        '
        Me.txtDescuento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDescuento.Enabled = False
        Me.txtDescuento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescuento.Location = New System.Drawing.Point(74, 10)
        Me.txtDescuento.Name = "txtDescuento"
        Me.txtDescuento.Size = New System.Drawing.Size(130, 15)
        Me.txtDescuento.TabIndex = 13
        Me.txtDescuento.Text = "0"
        Me.txtDescuento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtExento
        '
        Me.txtExento.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExento.Enabled = False
        Me.txtExento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExento.Location = New System.Drawing.Point(74, 34)
        Me.txtExento.Name = "txtExento"
        Me.txtExento.Size = New System.Drawing.Size(130, 15)
        Me.txtExento.TabIndex = 8
        Me.txtExento.Text = "0"
        Me.txtExento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotal
        '
        Me.txtTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotal.Enabled = False
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(474, 27)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(152, 24)
        Me.txtTotal.TabIndex = 14
        Me.txtTotal.Text = "0"
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(420, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Total"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Descuento"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(213, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Impuesto"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(213, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Gravable"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Exento"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(133, 51)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(111, 21)
        Me.DateTimePicker1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtControl)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.cmbtipoent)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtProveedor)
        Me.Panel2.Controls.Add(Me.txtDiaVence)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.txtOrden)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txtFactura)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtCodProv)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(3, 77)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(986, 68)
        Me.Panel2.TabIndex = 65
        '
        'txtControl
        '
        Me.txtControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtControl.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtControl.Location = New System.Drawing.Point(669, 38)
        Me.txtControl.Name = "txtControl"
        Me.txtControl.Size = New System.Drawing.Size(120, 21)
        Me.txtControl.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(602, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 13)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "Control Nro."
        '
        'cmbtipoent
        '
        Me.cmbtipoent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtipoent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbtipoent.FormattingEnabled = True
        Me.cmbtipoent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbtipoent.Items.AddRange(New Object() {"Factura", "Nota de Entrega"})
        Me.cmbtipoent.Location = New System.Drawing.Point(82, 38)
        Me.cmbtipoent.Name = "cmbtipoent"
        Me.cmbtipoent.Size = New System.Drawing.Size(122, 21)
        Me.cmbtipoent.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(142, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 13)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "-"
        '
        'txtProveedor
        '
        Me.txtProveedor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtProveedor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProveedor.Enabled = False
        Me.txtProveedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProveedor.Location = New System.Drawing.Point(155, 12)
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Size = New System.Drawing.Size(826, 21)
        Me.txtProveedor.TabIndex = 4
        '
        'txtDiaVence
        '
        Me.txtDiaVence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDiaVence.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiaVence.Location = New System.Drawing.Point(913, 38)
        Me.txtDiaVence.Name = "txtDiaVence"
        Me.txtDiaVence.Size = New System.Drawing.Size(68, 21)
        Me.txtDiaVence.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(804, 39)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Días de vencimiento"
        '
        'txtOrden
        '
        Me.txtOrden.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOrden.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrden.Location = New System.Drawing.Point(471, 38)
        Me.txtOrden.Name = "txtOrden"
        Me.txtOrden.Size = New System.Drawing.Size(120, 21)
        Me.txtOrden.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(406, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "Orden Nro."
        '
        'txtFactura
        '
        Me.txtFactura.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFactura.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFactura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFactura.Location = New System.Drawing.Point(280, 38)
        Me.txtFactura.Name = "txtFactura"
        Me.txtFactura.Size = New System.Drawing.Size(120, 21)
        Me.txtFactura.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(208, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Factura Nro."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = "Código Prov."
        '
        'txtCodProv
        '
        Me.txtCodProv.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCodProv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCodProv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodProv.Location = New System.Drawing.Point(81, 12)
        Me.txtCodProv.Name = "txtCodProv"
        Me.txtCodProv.Size = New System.Drawing.Size(59, 21)
        Me.txtCodProv.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(-32, -4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(1017, 10)
        Me.Label4.TabIndex = 38
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Tipo Entrada"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(130, 36)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 13)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "Fecha Factura"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtTmpCod_Marca)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.lblUlt_Recep)
        Me.Panel1.Location = New System.Drawing.Point(4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(986, 28)
        Me.Panel1.TabIndex = 64
        '
        'txtTmpCod_Marca
        '
        Me.txtTmpCod_Marca.Location = New System.Drawing.Point(684, 4)
        Me.txtTmpCod_Marca.Name = "txtTmpCod_Marca"
        Me.txtTmpCod_Marca.Size = New System.Drawing.Size(63, 20)
        Me.txtTmpCod_Marca.TabIndex = 103
        Me.txtTmpCod_Marca.Visible = False
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(13, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(278, 20)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Proceso de entrada de mercancía"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(632, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 16)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Entrada Nro."
        '
        'lblUlt_Recep
        '
        Me.lblUlt_Recep.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUlt_Recep.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblUlt_Recep.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUlt_Recep.ForeColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(46, Byte), Integer))
        Me.lblUlt_Recep.Location = New System.Drawing.Point(712, 3)
        Me.lblUlt_Recep.Name = "lblUlt_Recep"
        Me.lblUlt_Recep.Size = New System.Drawing.Size(261, 20)
        Me.lblUlt_Recep.TabIndex = 16
        Me.lblUlt_Recep.Text = "Label14"
        Me.lblUlt_Recep.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.DataGridView2)
        Me.Panel4.Controls.Add(Me.DataGridView1)
        Me.Panel4.Location = New System.Drawing.Point(2, 147)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(987, 271)
        Me.Panel4.TabIndex = 55
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(82, 89)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(803, 148)
        Me.DataGridView2.TabIndex = 109
        Me.DataGridView2.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodArti, Me.BusPro, Me.Des_Arti, Me.Can_Arti, Me.Pvp_Arti, Me.ExFis, Me.Dcto, Me.Total, Me.Impuesto, Me.Tipo_Pro, Me.Fila})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(985, 269)
        Me.DataGridView1.TabIndex = 3
        '
        'CodArti
        '
        Me.CodArti.HeaderText = "Codigo"
        Me.CodArti.Name = "CodArti"
        Me.CodArti.Width = 120
        '
        'BusPro
        '
        Me.BusPro.DefaultCellStyle = DataGridViewCellStyle1
        Me.BusPro.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BusPro.HeaderText = ""
        Me.BusPro.MinimumWidth = 10
        Me.BusPro.Name = "BusPro"
        Me.BusPro.ReadOnly = True
        Me.BusPro.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BusPro.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BusPro.Text = ""
        Me.BusPro.UseColumnTextForButtonValue = True
        Me.BusPro.Width = 20
        '
        'Des_Arti
        '
        Me.Des_Arti.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Des_Arti.DefaultCellStyle = DataGridViewCellStyle6
        Me.Des_Arti.HeaderText = "Descripción"
        Me.Des_Arti.Name = "Des_Arti"
        Me.Des_Arti.ReadOnly = True
        '
        'Can_Arti
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = "0"
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Can_Arti.DefaultCellStyle = DataGridViewCellStyle2
        Me.Can_Arti.HeaderText = "Cant."
        Me.Can_Arti.Name = "Can_Arti"
        Me.Can_Arti.Width = 60
        '
        'Pvp_Arti
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.Pvp_Arti.DefaultCellStyle = DataGridViewCellStyle3
        Me.Pvp_Arti.HeaderText = "Costo"
        Me.Pvp_Arti.Name = "Pvp_Arti"
        Me.Pvp_Arti.Width = 130
        '
        'ExFis
        '
        Me.ExFis.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ExFis.HeaderText = ""
        Me.ExFis.Name = "ExFis"
        Me.ExFis.ReadOnly = True
        Me.ExFis.Width = 19
        '
        'Dcto
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle4.Format = "N5"
        DataGridViewCellStyle4.NullValue = "0"
        Me.Dcto.DefaultCellStyle = DataGridViewCellStyle4
        Me.Dcto.HeaderText = "% Dcto"
        Me.Dcto.Name = "Dcto"
        '
        'Total
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = "0"
        Me.Total.DefaultCellStyle = DataGridViewCellStyle19
        Me.Total.HeaderText = "Total"
        Me.Total.Name = "Total"
        Me.Total.ReadOnly = True
        Me.Total.Width = 140
        '
        'Impuesto
        '
        Me.Impuesto.HeaderText = "Impuesto"
        Me.Impuesto.Name = "Impuesto"
        Me.Impuesto.ReadOnly = True
        Me.Impuesto.Visible = False
        '
        'Tipo_Pro
        '
        Me.Tipo_Pro.HeaderText = "Tipo_Pro"
        Me.Tipo_Pro.Name = "Tipo_Pro"
        Me.Tipo_Pro.Visible = False
        '
        'Fila
        '
        Me.Fila.HeaderText = "Fila"
        Me.Fila.Name = "Fila"
        Me.Fila.Visible = False
        '
        'erroricono
        '
        Me.erroricono.ContainerControl = Me
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.cmbTpoBus)
        Me.Panel6.Controls.Add(Me.btBusRecepcion)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.txtRecep)
        Me.Panel6.Controls.Add(Me.Label31)
        Me.Panel6.ForeColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(329, 237)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(284, 62)
        Me.Panel6.TabIndex = 84
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(84, 37)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 13)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "-"
        '
        'cmbTpoBus
        '
        Me.cmbTpoBus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTpoBus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbTpoBus.FormattingEnabled = True
        Me.cmbTpoBus.Items.AddRange(New Object() {"Entrada", "Factura"})
        Me.cmbTpoBus.Location = New System.Drawing.Point(7, 32)
        Me.cmbTpoBus.Name = "cmbTpoBus"
        Me.cmbTpoBus.Size = New System.Drawing.Size(75, 21)
        Me.cmbTpoBus.TabIndex = 23
        '
        'btBusRecepcion
        '
        Me.btBusRecepcion.Image = My.Resources.Resources.Ok
        Me.btBusRecepcion.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btBusRecepcion.Location = New System.Drawing.Point(195, 21)
        Me.btBusRecepcion.Name = "btBusRecepcion"
        Me.btBusRecepcion.Size = New System.Drawing.Size(73, 32)
        Me.btBusRecepcion.TabIndex = 22
        Me.btBusRecepcion.Text = "Aceptar"
        Me.btBusRecepcion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btBusRecepcion.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(4, 16)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(115, 13)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "Introduzca nro Entrada"
        '
        'txtRecep
        '
        Me.txtRecep.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRecep.Location = New System.Drawing.Point(97, 33)
        Me.txtRecep.Name = "txtRecep"
        Me.txtRecep.Size = New System.Drawing.Size(91, 20)
        Me.txtRecep.TabIndex = 20
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(-1, -18)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(360, 24)
        Me.Label31.TabIndex = 19
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtTmpProd_Loc
        '
        Me.txtTmpProd_Loc.Location = New System.Drawing.Point(302, 7)
        Me.txtTmpProd_Loc.Name = "txtTmpProd_Loc"
        Me.txtTmpProd_Loc.Size = New System.Drawing.Size(100, 20)
        Me.txtTmpProd_Loc.TabIndex = 86
        Me.txtTmpProd_Loc.Visible = False
        '
        'txtTmpxPorc_IVA
        '
        Me.txtTmpxPorc_IVA.Location = New System.Drawing.Point(406, 7)
        Me.txtTmpxPorc_IVA.Name = "txtTmpxPorc_IVA"
        Me.txtTmpxPorc_IVA.Size = New System.Drawing.Size(100, 20)
        Me.txtTmpxPorc_IVA.TabIndex = 87
        Me.txtTmpxPorc_IVA.Visible = False
        '
        'txtTmpVtas_Loc
        '
        Me.txtTmpVtas_Loc.Location = New System.Drawing.Point(541, 7)
        Me.txtTmpVtas_Loc.Name = "txtTmpVtas_Loc"
        Me.txtTmpVtas_Loc.Size = New System.Drawing.Size(63, 20)
        Me.txtTmpVtas_Loc.TabIndex = 88
        Me.txtTmpVtas_Loc.Visible = False
        '
        'txtTmpComp_Loc
        '
        Me.txtTmpComp_Loc.Location = New System.Drawing.Point(610, 7)
        Me.txtTmpComp_Loc.Name = "txtTmpComp_Loc"
        Me.txtTmpComp_Loc.Size = New System.Drawing.Size(63, 20)
        Me.txtTmpComp_Loc.TabIndex = 89
        Me.txtTmpComp_Loc.Visible = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Frame4.Controls.Add(Me.Text2)
        Me.Frame4.Controls.Add(Me.Label51)
        Me.Frame4.Controls.Add(Me.ProgressBar1)
        Me.Frame4.Location = New System.Drawing.Point(666, 21)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(310, 78)
        Me.Frame4.TabIndex = 101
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
        Me.Text2.Text = "Preparando lista"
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
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(144, 13)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 104
        Me.Label18.Text = "-"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(156, 9)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(170, 20)
        Me.TextBox2.TabIndex = 103
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextBox1.Location = New System.Drawing.Point(98, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 20)
        Me.TextBox1.TabIndex = 102
        '
        'lblcargo
        '
        Me.lblcargo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblcargo.AutoSize = True
        Me.lblcargo.Location = New System.Drawing.Point(11, 13)
        Me.lblcargo.Name = "lblcargo"
        Me.lblcargo.Size = New System.Drawing.Size(68, 13)
        Me.lblcargo.TabIndex = 105
        Me.lblcargo.Text = "Tipo Entrada"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Controls.Add(Me.lblcargo)
        Me.Panel5.Controls.Add(Me.TextBox1)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.TextBox2)
        Me.Panel5.Location = New System.Drawing.Point(14, 440)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(329, 39)
        Me.Panel5.TabIndex = 106
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(505, 53)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton2.TabIndex = 107
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'btPlantilla
        '
        Me.btPlantilla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btPlantilla.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPlantilla.Image = My.Resources.Resources.importarBlack
        Me.btPlantilla.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btPlantilla.Location = New System.Drawing.Point(215, 424)
        Me.btPlantilla.Name = "btPlantilla"
        Me.btPlantilla.Size = New System.Drawing.Size(65, 42)
        Me.btPlantilla.TabIndex = 109
        Me.btPlantilla.Text = "Plantilla"
        Me.btPlantilla.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btPlantilla.UseVisualStyleBackColor = True
        '
        'btImportXML
        '
        Me.btImportXML.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btImportXML.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btImportXML.Image = My.Resources.Resources.xlsBlack
        Me.btImportXML.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btImportXML.Location = New System.Drawing.Point(280, 424)
        Me.btImportXML.Name = "btImportXML"
        Me.btImportXML.Size = New System.Drawing.Size(65, 42)
        Me.btImportXML.TabIndex = 108
        Me.btImportXML.Text = "Importar"
        Me.btImportXML.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btImportXML.UseVisualStyleBackColor = True
        '
        'btBusRecep
        '
        Me.btBusRecep.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btBusRecep.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBusRecep.Image = My.Resources.Resources.ConsultaReg
        Me.btBusRecep.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btBusRecep.Location = New System.Drawing.Point(456, 485)
        Me.btBusRecep.Name = "btBusRecep"
        Me.btBusRecep.Size = New System.Drawing.Size(83, 40)
        Me.btBusRecep.TabIndex = 83
        Me.btBusRecep.Text = "Buscar Recep"
        Me.btBusRecep.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btBusRecep.UseVisualStyleBackColor = True
        '
        'btSalir
        '
        Me.btSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSalir.Image = My.Resources.Resources.Salir
        Me.btSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btSalir.Location = New System.Drawing.Point(859, 485)
        Me.btSalir.Name = "btSalir"
        Me.btSalir.Size = New System.Drawing.Size(83, 40)
        Me.btSalir.TabIndex = 82
        Me.btSalir.Text = "[Esc] Salir"
        Me.btSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btSalir.UseVisualStyleBackColor = True
        '
        'btNuevo
        '
        Me.btNuevo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btNuevo.Image = My.Resources.Resources.Nuevo
        Me.btNuevo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btNuevo.Location = New System.Drawing.Point(19, 485)
        Me.btNuevo.Name = "btNuevo"
        Me.btNuevo.Size = New System.Drawing.Size(83, 40)
        Me.btNuevo.TabIndex = 81
        Me.btNuevo.Text = "[F2] Nuevo"
        Me.btNuevo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btNuevo.UseVisualStyleBackColor = True
        '
        'btAnular
        '
        Me.btAnular.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btAnular.Image = My.Resources.Resources.Pagos
        Me.btAnular.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btAnular.Location = New System.Drawing.Point(545, 485)
        Me.btAnular.Name = "btAnular"
        Me.btAnular.Size = New System.Drawing.Size(83, 40)
        Me.btAnular.TabIndex = 80
        Me.btAnular.Text = "[F9] Anular"
        Me.btAnular.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btAnular.UseVisualStyleBackColor = True
        '
        'btAddProv
        '
        Me.btAddProv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btAddProv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAddProv.Image = My.Resources.Resources.registrado
        Me.btAddProv.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btAddProv.Location = New System.Drawing.Point(112, 485)
        Me.btAddProv.Name = "btAddProv"
        Me.btAddProv.Size = New System.Drawing.Size(83, 40)
        Me.btAddProv.TabIndex = 79
        Me.btAddProv.Text = "[F3] Provee."
        Me.btAddProv.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btAddProv.UseVisualStyleBackColor = True
        '
        'btGuarda
        '
        Me.btGuarda.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btGuarda.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGuarda.Image = My.Resources.Resources.Incluir
        Me.btGuarda.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btGuarda.Location = New System.Drawing.Point(367, 485)
        Me.btGuarda.Name = "btGuarda"
        Me.btGuarda.Size = New System.Drawing.Size(83, 40)
        Me.btGuarda.TabIndex = 78
        Me.btGuarda.Text = "[F12] Guardar "
        Me.btGuarda.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btGuarda.UseVisualStyleBackColor = True
        '
        'btPrint
        '
        Me.btPrint.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPrint.Image = My.Resources.Resources.Impresora
        Me.btPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btPrint.Location = New System.Drawing.Point(634, 485)
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(83, 40)
        Me.btPrint.TabIndex = 77
        Me.btPrint.Text = "Imprimir"
        Me.btPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btPrint.UseVisualStyleBackColor = True
        '
        'btBusProv
        '
        Me.btBusProv.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btBusProv.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btBusProv.Image = My.Resources.Resources.BusCliente
        Me.btBusProv.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btBusProv.Location = New System.Drawing.Point(201, 485)
        Me.btBusProv.Name = "btBusProv"
        Me.btBusProv.Size = New System.Drawing.Size(83, 40)
        Me.btBusProv.TabIndex = 76
        Me.btBusProv.Text = "Consulta.Prov"
        Me.btBusProv.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btBusProv.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.LogoPrincipal
        Me.PictureBox2.Location = New System.Drawing.Point(4, 36)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 28)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 62
        Me.PictureBox2.TabStop = False
        '
        'btPreCarga
        '
        Me.btPreCarga.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btPreCarga.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPreCarga.Image = My.Resources.Resources.Programar
        Me.btPreCarga.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btPreCarga.Location = New System.Drawing.Point(150, 424)
        Me.btPreCarga.Name = "btPreCarga"
        Me.btPreCarga.Size = New System.Drawing.Size(65, 42)
        Me.btPreCarga.TabIndex = 110
        Me.btPreCarga.Text = "Pre-Carga"
        Me.btPreCarga.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btPreCarga.UseVisualStyleBackColor = True
        '
        'lblMsgSafe
        '
        Me.lblMsgSafe.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMsgSafe.AutoSize = True
        Me.lblMsgSafe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMsgSafe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsgSafe.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblMsgSafe.Location = New System.Drawing.Point(824, 38)
        Me.lblMsgSafe.Name = "lblMsgSafe"
        Me.lblMsgSafe.Size = New System.Drawing.Size(146, 19)
        Me.lblMsgSafe.TabIndex = 111
        Me.lblMsgSafe.Text = "Activo auto-guardado"
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.DataGridView3.Location = New System.Drawing.Point(15, 19)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(599, 147)
        Me.DataGridView3.TabIndex = 113
        '
        'Column1
        '
        Me.Column1.HeaderText = "Pedido"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 60
        '
        'Column2
        '
        Me.Column2.HeaderText = "Fecha"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 70
        '
        'Column3
        '
        Me.Column3.HeaderText = "Factura"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 70
        '
        'Column4
        '
        Me.Column4.HeaderText = "Moneda"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 50
        '
        'Column5
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column5.HeaderText = "Monto Carga"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column6.HeaderText = "Impuesto"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 70
        '
        'Column7
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column7.HeaderText = "Descuento"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 70
        '
        'Column8
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column8.HeaderText = "Total Carga"
        Me.Column8.Name = "Column8"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.btEliminaPreCarga)
        Me.Panel7.Controls.Add(Me.Label20)
        Me.Panel7.Controls.Add(Me.DataGridView3)
        Me.Panel7.Location = New System.Drawing.Point(158, 147)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(619, 212)
        Me.Panel7.TabIndex = 114
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(562, 170)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 23)
        Me.Button2.TabIndex = 117
        Me.Button2.Text = "Volver"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(-218, -2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(1053, 10)
        Me.Label22.TabIndex = 116
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btEliminaPreCarga
        '
        Me.btEliminaPreCarga.Location = New System.Drawing.Point(430, 170)
        Me.btEliminaPreCarga.Name = "btEliminaPreCarga"
        Me.btEliminaPreCarga.Size = New System.Drawing.Size(128, 23)
        Me.btEliminaPreCarga.TabIndex = 115
        Me.btEliminaPreCarga.Text = "Eliminar Transacción"
        Me.btEliminaPreCarga.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(13, 168)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(185, 13)
        Me.Label20.TabIndex = 114
        Me.Label20.Text = "Presione:  Doble clic para seleccionar"
        '
        'frmCompMercancia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 537)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.lblMsgSafe)
        Me.Controls.Add(Me.btPreCarga)
        Me.Controls.Add(Me.btPlantilla)
        Me.Controls.Add(Me.btImportXML)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.txtTmpComp_Loc)
        Me.Controls.Add(Me.txtTmpVtas_Loc)
        Me.Controls.Add(Me.txtTmpxPorc_IVA)
        Me.Controls.Add(Me.txtTmpProd_Loc)
        Me.Controls.Add(Me.btBusRecep)
        Me.Controls.Add(Me.btSalir)
        Me.Controls.Add(Me.btNuevo)
        Me.Controls.Add(Me.btAnular)
        Me.Controls.Add(Me.btAddProv)
        Me.Controls.Add(Me.btGuarda)
        Me.Controls.Add(Me.btPrint)
        Me.Controls.Add(Me.btBusProv)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lblTasa)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cmbMoneda)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmCompMercancia"
        Me.Text = " .:.  Compras por mercancía  .:."
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.erroricono, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
