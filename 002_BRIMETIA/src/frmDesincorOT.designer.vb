<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDesincorOT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDesincorOT))
        Me.Frame3 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtneto0 = New System.Windows.Forms.TextBox()
        Me.txtneto4 = New System.Windows.Forms.TextBox()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btAceptar = New System.Windows.Forms.Button()
        Me.cmdcancelar = New System.Windows.Forms.Button()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Frame3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame1.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame3
        '
        Me.Frame3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame3.BackColor = System.Drawing.Color.White
        Me.Frame3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame3.Controls.Add(Me.DataGridView1)
        Me.Frame3.Controls.Add(Me.txtneto0)
        Me.Frame3.Controls.Add(Me.txtneto4)
        Me.Frame3.Controls.Add(Me.Text7)
        Me.Frame3.Controls.Add(Me.Text8)
        Me.Frame3.Controls.Add(Me.Text5)
        Me.Frame3.Location = New System.Drawing.Point(4, 164)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Size = New System.Drawing.Size(988, 244)
        Me.Frame3.TabIndex = 73
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(986, 242)
        Me.DataGridView1.TabIndex = 3
        '
        'Column1
        '
        Me.Column1.HeaderText = "CODIGO"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column2.HeaderText = "DESCRIPCION"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "CAN"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "PRECIO/UNI"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.HeaderText = "DESCUENTO"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "NETO"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column7
        '
        Me.Column7.HeaderText = "IMPUESTO"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Visible = False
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
        'Text8
        '
        Me.Text8.Location = New System.Drawing.Point(160, 215)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(100, 20)
        Me.Text8.TabIndex = 78
        '
        'Text5
        '
        Me.Text5.Location = New System.Drawing.Point(202, 258)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(100, 20)
        Me.Text5.TabIndex = 75
        '
        'Frame1
        '
        Me.Frame1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Frame1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Frame1.Controls.Add(Me.Text1)
        Me.Frame1.Controls.Add(Me.Label9)
        Me.Frame1.Controls.Add(Me.Text2)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Text3)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Label24)
        Me.Frame1.Location = New System.Drawing.Point(4, 37)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Size = New System.Drawing.Size(989, 119)
        Me.Frame1.TabIndex = 76
        '
        'Text1
        '
        Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text1.Location = New System.Drawing.Point(98, 42)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(741, 13)
        Me.Text1.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(93, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(769, 15)
        Me.Label9.TabIndex = 57
        Me.Label9.Text = "_____________________________________________________________________________________________________________________________-"
        '
        'Text2
        '
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.Enabled = False
        Me.Text2.Location = New System.Drawing.Point(98, 65)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(741, 13)
        Me.Text2.TabIndex = 52
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(93, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(769, 15)
        Me.Label7.TabIndex = 56
        Me.Label7.Text = "_____________________________________________________________________________________________________________________________"
        '
        'Text3
        '
        Me.Text3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text3.Enabled = False
        Me.Text3.Location = New System.Drawing.Point(98, 89)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(741, 13)
        Me.Text3.TabIndex = 53
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(93, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(769, 23)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "_____________________________________________________________________________________________________________________________-"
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Cedula/Rif:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Pedido Nro."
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
        Me.Label24.Size = New System.Drawing.Size(988, 30)
        Me.Label24.TabIndex = 9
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
        Me.Frame4.Location = New System.Drawing.Point(438, 410)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(554, 96)
        Me.Frame4.TabIndex = 74
        '
        'txtneto7
        '
        Me.txtneto7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtneto7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtneto7.Enabled = False
        Me.txtneto7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtneto7.Location = New System.Drawing.Point(361, 60)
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
        Me.txtneto6.Location = New System.Drawing.Point(361, 38)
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
        Me.Label5.Location = New System.Drawing.Point(297, 60)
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
        Me.txtneto5.Location = New System.Drawing.Point(442, 18)
        Me.txtneto5.Name = "txtneto5"
        Me.txtneto5.Size = New System.Drawing.Size(82, 15)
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
        Me.txtneto3.Location = New System.Drawing.Point(93, 38)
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
        Me.txtneto1.Location = New System.Drawing.Point(93, 60)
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
        Me.txtneto2.Location = New System.Drawing.Point(93, 18)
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
        Me.Label29.Location = New System.Drawing.Point(297, 39)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 13)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Neto"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(59, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Descuento"
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(297, 18)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Impuesto"
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 13)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Gravable"
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 39)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Exento"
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
        Me.Panel1.Location = New System.Drawing.Point(4, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(989, 28)
        Me.Panel1.TabIndex = 75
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
        Me.Label22.Size = New System.Drawing.Size(149, 20)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Reversar pedidos"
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
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = My.Resources.Resources.Impresora
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(180, 468)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 38)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = "Aceptar/Imp."
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btAceptar
        '
        Me.btAceptar.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btAceptar.Image = My.Resources.Resources.Ok
        Me.btAceptar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btAceptar.Location = New System.Drawing.Point(74, 468)
        Me.btAceptar.Name = "btAceptar"
        Me.btAceptar.Size = New System.Drawing.Size(80, 38)
        Me.btAceptar.TabIndex = 78
        Me.btAceptar.Text = "Aceptar"
        Me.btAceptar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btAceptar.UseVisualStyleBackColor = True
        '
        'cmdcancelar
        '
        Me.cmdcancelar.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdcancelar.Image = My.Resources.Resources.Salir
        Me.cmdcancelar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdcancelar.Location = New System.Drawing.Point(289, 468)
        Me.cmdcancelar.Name = "cmdcancelar"
        Me.cmdcancelar.Size = New System.Drawing.Size(80, 38)
        Me.cmdcancelar.TabIndex = 77
        Me.cmdcancelar.Text = "Salir"
        Me.cmdcancelar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdcancelar.UseVisualStyleBackColor = True
        '
        'Combo1
        '
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(4, 439)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(428, 21)
        Me.Combo1.TabIndex = 80
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(2, 423)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 13)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "Motivo de desincorporacion.:"
        '
        'frmDesincorOT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 561)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btAceptar)
        Me.Controls.Add(Me.cmdcancelar)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmDesincorOT"
        Me.Text = " .:. Desincorporación de pedidos .:."
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Frame3 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtneto0 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto4 As System.Windows.Forms.TextBox
    Friend WithEvents Text7 As System.Windows.Forms.TextBox
    Friend WithEvents Text8 As System.Windows.Forms.TextBox
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Frame1 As System.Windows.Forms.Panel
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Frame4 As System.Windows.Forms.Panel
    Friend WithEvents txtneto7 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtneto5 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto3 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto1 As System.Windows.Forms.TextBox
    Friend WithEvents txtneto2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btAceptar As System.Windows.Forms.Button
    Friend WithEvents cmdcancelar As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
End Class
