Partial Class frmOrdenPago
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrdenPago))
        Me.Refresh = New System.Windows.Forms.Button()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.PagMulti = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Check3 = New System.Windows.Forms.CheckBox()
        Me.Check7 = New System.Windows.Forms.CheckBox()
        Me.Check2 = New System.Windows.Forms.CheckBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.Saldo = New System.Windows.Forms.Label()
        Me.Total = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Factura = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Proveedor = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Empresa = New System.Windows.Forms.Label()
        Me.Comprobante = New System.Windows.Forms.Label()
        Me.Plazo = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label266 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.Panel()
        Me.btAddPago = New System.Windows.Forms.Button()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Command4 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MSFlexGrid2 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Check6 = New System.Windows.Forms.CheckBox()
        Me.Check5 = New System.Windows.Forms.CheckBox()
        Me.Check4 = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Combo3 = New System.Windows.Forms.ComboBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Concepto = New System.Windows.Forms.Label()
        Me.Frame5 = New System.Windows.Forms.Label()
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me.Command6 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.MSFlexGrid1 = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Frame3 = New System.Windows.Forms.Panel()
        Me.DataGrid1 = New System.Windows.Forms.DataGridView()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Frame6 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Abortar = New System.Windows.Forms.Button()
        Me.Anular = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.MSFlexGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        CType(Me.MSFlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame3.SuspendLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame6.SuspendLayout()
        Me.SuspendLayout()
        'Refresh
        Me.Refresh.Image = My.Resources.Resources.Impresora
        Me.Refresh.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Refresh.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Refresh.Location = New System.Drawing.Point(465, 455)
        Me.Refresh.Name = "Refresh"
        Me.Refresh.Size = New System.Drawing.Size(83, 40)
        Me.Refresh.TabIndex = 119
        Me.Refresh.Text = "Refrescar"
        Me.Refresh.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Refresh.UseVisualStyleBackColor = True
        'Command5
        Me.Command5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.Command5.Image = My.Resources.Resources.Salir
        Me.Command5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Command5.Location = New System.Drawing.Point(560, 455)
        Me.Command5.Name = "Command5"
        Me.Command5.Size = New System.Drawing.Size(83, 40)
        Me.Command5.TabIndex = 118
        Me.Command5.Text = "[Esc] Salir"
        Me.Command5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command5.UseVisualStyleBackColor = True
        'Command2
        Me.Command2.Image = My.Resources.Resources.Ok
        Me.Command2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Command2.Location = New System.Drawing.Point(14, 455)
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(83, 40)
        Me.Command2.TabIndex = 117
        Me.Command2.Text = "Aceptar"
        Me.Command2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command2.UseVisualStyleBackColor = True
        'Command1
        Me.Command1.Image = My.Resources.Resources.Eliminar
        Me.Command1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Command1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Command1.Location = New System.Drawing.Point(210, 455)
        Me.Command1.Name = "Command1"
        Me.Command1.Size = New System.Drawing.Size(83, 40)
        Me.Command1.TabIndex = 116
        Me.Command1.Text = "Anular"
        Me.Command1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command1.UseVisualStyleBackColor = True
        'PagMulti
        Me.PagMulti.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.PagMulti.Image = My.Resources.Resources.ConsultaReg
        Me.PagMulti.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PagMulti.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PagMulti.Location = New System.Drawing.Point(110, 455)
        Me.PagMulti.Name = "PagMulti"
        Me.PagMulti.Size = New System.Drawing.Size(83, 40)
        Me.PagMulti.TabIndex = 115
        Me.PagMulti.Text = "Lote"
        Me.PagMulti.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PagMulti.UseVisualStyleBackColor = True
        'Frame1
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame1.Controls.Add(Me.Label17)
        Me.Frame1.Controls.Add(Me.Label29)
        Me.Frame1.Controls.Add(Me.Label16)
        Me.Frame1.Controls.Add(Me.Label15)
        Me.Frame1.Controls.Add(Me.Check3)
        Me.Frame1.Controls.Add(Me.Check7)
        Me.Frame1.Controls.Add(Me.Check2)
        Me.Frame1.Controls.Add(Me.Check1)
        Me.Frame1.Controls.Add(Me.Saldo)
        Me.Frame1.Controls.Add(Me.Total)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Factura)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Proveedor)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Empresa)
        Me.Frame1.Controls.Add(Me.Comprobante)
        Me.Frame1.Controls.Add(Me.Plazo)
        Me.Frame1.Controls.Add(Me.RadioButton1)
        Me.Frame1.Controls.Add(Me.Label14)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Label266)
        Me.Frame1.Controls.Add(Me.Label30)
        Me.Frame1.Controls.Add(Me.Label18)
        Me.Frame1.Location = New System.Drawing.Point(4, 35)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(654, 150)
        Me.Frame1.TabIndex = 114
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Maroon
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(500, 130)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 16)
        Me.Label17.TabIndex = 120
        Me.Label17.Text = "0.00"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Maroon
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(500, 112)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(32, 16)
        Me.Label29.TabIndex = 119
        Me.Label29.Text = "0.00"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Maroon
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(500, 95)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 16)
        Me.Label16.TabIndex = 118
        Me.Label16.Text = "0.00"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Maroon
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(500, 78)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 16)
        Me.Label15.TabIndex = 117
        Me.Label15.Text = "0"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Check3
        Me.Check3.AutoSize = True
        Me.Check3.Location = New System.Drawing.Point(396, 129)
        Me.Check3.Name = "Check3"
        Me.Check3.Size = New System.Drawing.Size(51, 17)
        Me.Check3.TabIndex = 116
        Me.Check3.Text = "Otros"
        Me.Check3.UseVisualStyleBackColor = True
        'Check7
        Me.Check7.AutoSize = True
        Me.Check7.Location = New System.Drawing.Point(396, 112)
        Me.Check7.Name = "Check7"
        Me.Check7.Size = New System.Drawing.Size(92, 17)
        Me.Check7.TabIndex = 115
        Me.Check7.Text = "Rebajas ISLR"
        Me.Check7.UseVisualStyleBackColor = True
        'Check2
        Me.Check2.AutoSize = True
        Me.Check2.Location = New System.Drawing.Point(396, 95)
        Me.Check2.Name = "Check2"
        Me.Check2.Size = New System.Drawing.Size(102, 17)
        Me.Check2.TabIndex = 114
        Me.Check2.Text = "Retención ISLR"
        Me.Check2.UseVisualStyleBackColor = True
        'Check1
        Me.Check1.AutoSize = True
        Me.Check1.Location = New System.Drawing.Point(396, 78)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(95, 17)
        Me.Check1.TabIndex = 113
        Me.Check1.Text = "Retención IVA"
        Me.Check1.UseVisualStyleBackColor = True
        'Saldo
        Me.Saldo.AutoSize = True
        Me.Saldo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Saldo.ForeColor = System.Drawing.Color.Maroon
        Me.Saldo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Saldo.Location = New System.Drawing.Point(98, 130)
        Me.Saldo.Name = "Saldo"
        Me.Saldo.Size = New System.Drawing.Size(32, 16)
        Me.Saldo.TabIndex = 112
        Me.Saldo.Text = "0.00"
        Me.Saldo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Total
        Me.Total.AutoSize = True
        Me.Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total.ForeColor = System.Drawing.Color.Maroon
        Me.Total.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Total.Location = New System.Drawing.Point(98, 97)
        Me.Total.Name = "Total"
        Me.Total.Size = New System.Drawing.Size(32, 16)
        Me.Total.TabIndex = 111
        Me.Total.Text = "0.00"
        Me.Total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(4, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 13)
        Me.Label6.TabIndex = 110
        Me.Label6.Text = "Total Lote Fact.: "
        'Factura
        Me.Factura.AutoSize = True
        Me.Factura.BackColor = System.Drawing.Color.White
        Me.Factura.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Factura.ForeColor = System.Drawing.Color.Blue
        Me.Factura.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Factura.Location = New System.Drawing.Point(528, 33)
        Me.Factura.Name = "Factura"
        Me.Factura.Size = New System.Drawing.Size(15, 16)
        Me.Factura.TabIndex = 108
        Me.Factura.Text = "0"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(436, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "Factura Nro.:"
        'Proveedor
        Me.Proveedor.AutoSize = True
        Me.Proveedor.BackColor = System.Drawing.Color.White
        Me.Proveedor.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Proveedor.ForeColor = System.Drawing.Color.Blue
        Me.Proveedor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Proveedor.Location = New System.Drawing.Point(86, 54)
        Me.Proveedor.Name = "Proveedor"
        Me.Proveedor.Size = New System.Drawing.Size(49, 16)
        Me.Proveedor.TabIndex = 106
        Me.Proveedor.Text = "Label5"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(9, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 13)
        Me.Label3.TabIndex = 105
        Me.Label3.Text = "Proveedor"
        'Empresa
        Me.Empresa.AutoSize = True
        Me.Empresa.BackColor = System.Drawing.Color.White
        Me.Empresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Empresa.ForeColor = System.Drawing.Color.Blue
        Me.Empresa.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Empresa.Location = New System.Drawing.Point(86, 33)
        Me.Empresa.Name = "Empresa"
        Me.Empresa.Size = New System.Drawing.Size(63, 16)
        Me.Empresa.TabIndex = 104
        Me.Empresa.Text = "Empresa"
        'Comprobante
        Me.Comprobante.AutoSize = True
        Me.Comprobante.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Comprobante.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comprobante.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Comprobante.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Comprobante.Location = New System.Drawing.Point(499, 1)
        Me.Comprobante.Name = "Comprobante"
        Me.Comprobante.Size = New System.Drawing.Size(68, 20)
        Me.Comprobante.TabIndex = 103
        Me.Comprobante.Text = "00000-0"
        'Plazo
        Me.Plazo.AutoSize = True
        Me.Plazo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Plazo.ForeColor = System.Drawing.Color.Maroon
        Me.Plazo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Plazo.Location = New System.Drawing.Point(98, 78)
        Me.Plazo.Name = "Plazo"
        Me.Plazo.Size = New System.Drawing.Size(15, 16)
        Me.Plazo.TabIndex = 102
        Me.Plazo.Text = "0"
        Me.Plazo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'RadioButton1
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(436, -31)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton1.TabIndex = 67
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(4, 130)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "Monto a pagar.:"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(400, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Comprobante Nro."
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(4, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 47
        Me.Label4.Text = "Plazo.:"
        'Text1
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text1.Location = New System.Drawing.Point(93, 2)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(100, 21)
        Me.Text1.TabIndex = 0
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(8, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Id Carga .:"
        'Label266
        Me.Label266.AutoSize = True
        Me.Label266.BackColor = System.Drawing.Color.White
        Me.Label266.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label266.Location = New System.Drawing.Point(9, 33)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(48, 13)
        Me.Label266.TabIndex = 28
        Me.Label266.Text = "Empresa"
        'Label30
        Me.Label30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(-1, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(661, 25)
        Me.Label30.TabIndex = 38
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Location = New System.Drawing.Point(5, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(653, 28)
        Me.Panel1.TabIndex = 113
        'Label7
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(13, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 20)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = " Orden de Pago"
        'Frame2
        Me.Frame2.BackColor = System.Drawing.Color.White
        Me.Frame2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame2.Controls.Add(Me.btAddPago)
        Me.Frame2.Controls.Add(Me.Text3)
        Me.Frame2.Controls.Add(Me.Command4)
        Me.Frame2.Controls.Add(Me.Label32)
        Me.Frame2.Controls.Add(Me.Label10)
        Me.Frame2.Controls.Add(Me.Text2)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.MSFlexGrid2)
        Me.Frame2.Controls.Add(Me.Text6)
        Me.Frame2.Controls.Add(Me.Combo1)
        Me.Frame2.Controls.Add(Me.Check6)
        Me.Frame2.Controls.Add(Me.Check5)
        Me.Frame2.Controls.Add(Me.Check4)
        Me.Frame2.Controls.Add(Me.Label31)
        Me.Frame2.Controls.Add(Me.Combo2)
        Me.Frame2.Controls.Add(Me.Combo3)
        Me.Frame2.Controls.Add(Me.RadioButton2)
        Me.Frame2.Controls.Add(Me.Label36)
        Me.Frame2.Controls.Add(Me.Label42)
        Me.Frame2.Controls.Add(Me.Label43)
        Me.Frame2.Location = New System.Drawing.Point(4, 187)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Size = New System.Drawing.Size(654, 261)
        Me.Frame2.TabIndex = 120
        'btAddPago
        Me.btAddPago.Location = New System.Drawing.Point(608, 91)
        Me.btAddPago.Name = "btAddPago"
        Me.btAddPago.Size = New System.Drawing.Size(30, 20)
        Me.btAddPago.TabIndex = 134
        Me.btAddPago.Text = "..."
        Me.btAddPago.UseVisualStyleBackColor = True
        'Text3
        Me.Text3.Location = New System.Drawing.Point(113, 90)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(202, 20)
        Me.Text3.TabIndex = 4
        'Command4
        Me.Command4.Location = New System.Drawing.Point(7, 90)
        Me.Command4.Name = "Command4"
        Me.Command4.Size = New System.Drawing.Size(100, 20)
        Me.Command4.TabIndex = 132
        Me.Command4.Text = "Transacción Nro."
        Me.Command4.UseVisualStyleBackColor = True
        'Label32
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Maroon
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(503, 237)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(132, 15)
        Me.Label32.TabIndex = 131
        Me.Label32.Text = "-9,999,999,999.99"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(400, 237)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 13)
        Me.Label10.TabIndex = 130
        Me.Label10.Text = "Total comprobante..:"
        'Text2
        Me.Text2.Location = New System.Drawing.Point(467, 92)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(135, 20)
        Me.Text2.TabIndex = 5
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(409, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 128
        Me.Label8.Text = "Importe.:"
        'MSFlexGrid2
        Me.MSFlexGrid2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MSFlexGrid2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.MSFlexGrid2.Location = New System.Drawing.Point(12, 119)
        Me.MSFlexGrid2.Name = "MSFlexGrid2"
        Me.MSFlexGrid2.RowHeadersVisible = False
        Me.MSFlexGrid2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MSFlexGrid2.Size = New System.Drawing.Size(626, 115)
        Me.MSFlexGrid2.TabIndex = 127
        'Column1
        Me.Column1.HeaderText = "Forma de Pago"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        'Column2
        Me.Column2.HeaderText = "Banco"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.Width = 120
        'Column3
        Me.Column3.HeaderText = "Nro.Cuenta"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 130
        'Column4
        Me.Column4.HeaderText = "Referencia"
        Me.Column4.Name = "Column4"
        'Column5
        Me.Column5.HeaderText = "Importe"
        Me.Column5.Name = "Column5"
        'Column6
        Me.Column6.HeaderText = "Id"
        Me.Column6.Name = "Column6"
        Me.Column6.Visible = False
        Me.Column6.Width = 20
        'Column7
        Me.Column7.HeaderText = "Saldo"
        Me.Column7.Name = "Column7"
        Me.Column7.Visible = False
        'Text6
        Me.Text6.Location = New System.Drawing.Point(321, 66)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(317, 20)
        Me.Text6.TabIndex = 122
        'Combo1
        Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(113, 40)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(202, 21)
        Me.Combo1.TabIndex = 2
        'Check6
        Me.Check6.AutoSize = True
        Me.Check6.Location = New System.Drawing.Point(324, 47)
        Me.Check6.Name = "Check6"
        Me.Check6.Size = New System.Drawing.Size(118, 17)
        Me.Check6.TabIndex = 115
        Me.Check6.Text = "Beneficiario | Titular"
        Me.Check6.UseVisualStyleBackColor = True
        'Check5
        Me.Check5.AutoSize = True
        Me.Check5.Location = New System.Drawing.Point(324, 30)
        Me.Check5.Name = "Check5"
        Me.Check5.Size = New System.Drawing.Size(93, 17)
        Me.Check5.TabIndex = 114
        Me.Check5.Text = "No Endosable"
        Me.Check5.UseVisualStyleBackColor = True
        'Check4
        Me.Check4.AutoSize = True
        Me.Check4.Location = New System.Drawing.Point(324, 14)
        Me.Check4.Name = "Check4"
        Me.Check4.Size = New System.Drawing.Size(127, 17)
        Me.Check4.TabIndex = 113
        Me.Check4.Text = "Caduca a los 90 días"
        Me.Check4.UseVisualStyleBackColor = True
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(9, 43)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 105
        Me.Label31.Text = "Banco"
        'Combo2
        Me.Combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo2.FormattingEnabled = True
        Me.Combo2.Location = New System.Drawing.Point(113, 65)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.Size = New System.Drawing.Size(202, 21)
        Me.Combo2.TabIndex = 3
        'Combo3
        Me.Combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo3.FormattingEnabled = True
        Me.Combo3.Items.AddRange(New Object() {"Efectivo", "Cheque", "Depósito", "Transferencia"})
        Me.Combo3.Location = New System.Drawing.Point(113, 15)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.Size = New System.Drawing.Size(202, 21)
        Me.Combo3.TabIndex = 1
        'RadioButton2
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(436, -31)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton2.TabIndex = 67
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(9, 68)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(74, 13)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Cta. Bancaria:"
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(9, 18)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(84, 13)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Forma de pago.:"
        'Label43
        Me.Label43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(-32, -1)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(685, 10)
        Me.Label43.TabIndex = 38
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Concepto
        Me.Concepto.AutoSize = True
        Me.Concepto.BackColor = System.Drawing.Color.White
        Me.Concepto.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Concepto.Location = New System.Drawing.Point(326, 434)
        Me.Concepto.Name = "Concepto"
        Me.Concepto.Size = New System.Drawing.Size(53, 13)
        Me.Concepto.TabIndex = 121
        Me.Concepto.Text = "Concepto"
        'Frame5
        Me.Frame5.AutoSize = True
        Me.Frame5.BackColor = System.Drawing.Color.Silver
        Me.Frame5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.Location = New System.Drawing.Point(671, 49)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.Size = New System.Drawing.Size(269, 27)
        Me.Frame5.TabIndex = 122
        Me.Frame5.Text = "         Favor Espere...         "
        'Frame4
        Me.Frame4.BackColor = System.Drawing.Color.White
        Me.Frame4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame4.Controls.Add(Me.Command6)
        Me.Frame4.Controls.Add(Me.CheckBox1)
        Me.Frame4.Controls.Add(Me.MSFlexGrid1)
        Me.Frame4.Controls.Add(Me.Text5)
        Me.Frame4.Controls.Add(Me.Label28)
        Me.Frame4.Controls.Add(Me.Label27)
        Me.Frame4.Controls.Add(Me.Label22)
        Me.Frame4.Controls.Add(Me.Label23)
        Me.Frame4.Controls.Add(Me.RadioButton3)
        Me.Frame4.Controls.Add(Me.Label40)
        Me.Frame4.Controls.Add(Me.Text8)
        Me.Frame4.Location = New System.Drawing.Point(669, 85)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(607, 287)
        Me.Frame4.TabIndex = 123
        'Command6
        Me.Command6.Location = New System.Drawing.Point(521, 257)
        Me.Command6.Name = "Command6"
        Me.Command6.Size = New System.Drawing.Size(75, 23)
        Me.Command6.TabIndex = 130
        Me.Command6.Text = "Aceptar"
        Me.Command6.UseVisualStyleBackColor = True
        'CheckBox1
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(6, 255)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(168, 17)
        Me.CheckBox1.TabIndex = 129
        Me.CheckBox1.Text = "Seleccionar todas las facturas"
        Me.CheckBox1.UseVisualStyleBackColor = True
        'MSFlexGrid1
        Me.MSFlexGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MSFlexGrid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column9, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14, Me.Column15, Me.Column16, Me.Column17, Me.Column18, Me.Column19})
        Me.MSFlexGrid1.Location = New System.Drawing.Point(6, 74)
        Me.MSFlexGrid1.Name = "MSFlexGrid1"
        Me.MSFlexGrid1.RowHeadersVisible = False
        Me.MSFlexGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MSFlexGrid1.Size = New System.Drawing.Size(590, 177)
        Me.MSFlexGrid1.TabIndex = 128
        'Column8
        Me.Column8.HeaderText = "Autorizar"
        Me.Column8.Name = "Column8"
        Me.Column8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column8.Width = 60
        'Column9
        Me.Column9.HeaderText = "Factura"
        Me.Column9.Name = "Column9"
        'Column10
        Me.Column10.HeaderText = "Fecha"
        Me.Column10.Name = "Column10"
        'Column11
        Me.Column11.HeaderText = "Plazo"
        Me.Column11.Name = "Column11"
        'Column12
        Me.Column12.HeaderText = "Monto"
        Me.Column12.Name = "Column12"
        'Column13
        Me.Column13.HeaderText = "Ret IVA"
        Me.Column13.Name = "Column13"
        'Column14
        Me.Column14.HeaderText = "Ret ISLR"
        Me.Column14.Name = "Column14"
        'Column15
        Me.Column15.HeaderText = "Ret Otros"
        Me.Column15.Name = "Column15"
        'Column16
        Me.Column16.HeaderText = "ID"
        Me.Column16.Name = "Column16"
        'Column17
        Me.Column17.HeaderText = "Total Fact"
        Me.Column17.Name = "Column17"
        'Column18
        Me.Column18.HeaderText = "Saldo"
        Me.Column18.Name = "Column18"
        'Column19
        Me.Column19.HeaderText = "Control"
        Me.Column19.Name = "Column19"
        'Text5
        Me.Text5.BackColor = System.Drawing.Color.Gray
        Me.Text5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(469, 43)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(127, 24)
        Me.Text5.TabIndex = 124
        Me.Text5.Text = "9,999,999,999.99"
        Me.Text5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(320, 27)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 13)
        Me.Label28.TabIndex = 122
        Me.Label28.Text = "Total Lote"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(320, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(77, 13)
        Me.Label27.TabIndex = 121
        Me.Label27.Text = "Monto Cheque"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(6, 48)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 16)
        Me.Label22.TabIndex = 106
        Me.Label22.Text = "Label5"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(6, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 104
        Me.Label23.Text = "Label23"
        'RadioButton3
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(436, -31)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton3.TabIndex = 67
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.RadioButton3.Visible = False
        'Label40
        Me.Label40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.BackColor = System.Drawing.Color.Teal
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(-1, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(614, 19)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = ".:. Selección multiples facturas .:."
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Text8
        Me.Text8.BackColor = System.Drawing.Color.Gray
        Me.Text8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(469, 20)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(127, 24)
        Me.Text8.TabIndex = 123
        Me.Text8.Text = "9,999,999,999.99"
        Me.Text8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Frame3
        Me.Frame3.BackColor = System.Drawing.Color.White
        Me.Frame3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame3.Controls.Add(Me.DataGrid1)
        Me.Frame3.Controls.Add(Me.Text4)
        Me.Frame3.Controls.Add(Me.Label9)
        Me.Frame3.Controls.Add(Me.RadioButton4)
        Me.Frame3.Controls.Add(Me.Label19)
        Me.Frame3.Location = New System.Drawing.Point(679, 279)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(316, 220)
        Me.Frame3.TabIndex = 124
        'DataGrid1
        Me.DataGrid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGrid1.Location = New System.Drawing.Point(12, 55)
        Me.DataGrid1.Name = "DataGrid1"
        Me.DataGrid1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGrid1.Size = New System.Drawing.Size(289, 150)
        Me.DataGrid1.TabIndex = 132
        'Text4
        Me.Text4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text4.Location = New System.Drawing.Point(53, 28)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(248, 21)
        Me.Text4.TabIndex = 131
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(12, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 122
        Me.Label9.Text = "Filtro.:"
        'RadioButton4
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton4.Location = New System.Drawing.Point(436, -31)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton4.TabIndex = 67
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "RadioButton4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.RadioButton4.Visible = False
        'Label19
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.BackColor = System.Drawing.Color.Teal
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(-1, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(323, 19)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = ".:. Selección cheque .:."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Frame6
        Me.Frame6.BackColor = System.Drawing.Color.White
        Me.Frame6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame6.Controls.Add(Me.Label11)
        Me.Frame6.Controls.Add(Me.Abortar)
        Me.Frame6.Controls.Add(Me.Anular)
        Me.Frame6.Controls.Add(Me.Label13)
        Me.Frame6.Controls.Add(Me.Text7)
        Me.Frame6.Controls.Add(Me.RadioButton5)
        Me.Frame6.Controls.Add(Me.Label12)
        Me.Frame6.Location = New System.Drawing.Point(738, 4)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Size = New System.Drawing.Size(209, 134)
        Me.Frame6.TabIndex = 125
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(12, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(170, 15)
        Me.Label11.TabIndex = 122
        Me.Label11.Text = "Nro. Comprobante de Egreso "
        'Abortar
        Me.Abortar.Location = New System.Drawing.Point(132, 100)
        Me.Abortar.Name = "Abortar"
        Me.Abortar.Size = New System.Drawing.Size(52, 23)
        Me.Abortar.TabIndex = 134
        Me.Abortar.Text = "Cancelar"
        Me.Abortar.UseVisualStyleBackColor = True
        'Anular
        Me.Anular.Location = New System.Drawing.Point(74, 100)
        Me.Anular.Name = "Anular"
        Me.Anular.Size = New System.Drawing.Size(52, 23)
        Me.Anular.TabIndex = 133
        Me.Anular.Text = "Aceptar"
        Me.Anular.UseVisualStyleBackColor = True
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(12, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 16)
        Me.Label13.TabIndex = 132
        Me.Label13.Text = "Tipo formato: #####-#..."
        'Text7
        Me.Text7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Text7.Location = New System.Drawing.Point(15, 50)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(167, 21)
        Me.Text7.TabIndex = 131
        'RadioButton5
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(436, -31)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton5.TabIndex = 67
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "RadioButton5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        Me.RadioButton5.Visible = False
        'Label12
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.BackColor = System.Drawing.Color.Teal
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(-1, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(216, 19)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "  .:. Anulación .:."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label18
        Me.Label18.Location = New System.Drawing.Point(6, 62)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(536, 23)
        Me.Label18.TabIndex = 121
        Me.Label18.Text = "_________________________________________________________________________________________"
        'frmOrdenPago
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(662, 501)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame5)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Refresh)
        Me.Controls.Add(Me.Command5)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Command1)
        Me.Controls.Add(Me.PagMulti)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Concepto)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(678, 540)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(678, 540)
        Me.Name = "frmOrdenPago"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:.  Orden - Pago  .:."
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.MSFlexGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        CType(Me.MSFlexGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame6.ResumeLayout(False)
        Me.Frame6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
