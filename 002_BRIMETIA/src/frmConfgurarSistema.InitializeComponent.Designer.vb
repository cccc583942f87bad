Partial Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfgurarSistema))
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtTele2 = New System.Windows.Forms.MaskedTextBox()
        Me.txtTele1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btNuevo = New System.Windows.Forms.Button()
        Me.txtTeleLocal = New System.Windows.Forms.MaskedTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.txtContacto = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btBorraImagen = New System.Windows.Forms.Button()
        Me.btSuprEmpr = New System.Windows.Forms.Button()
        Me.btImporEmpr = New System.Windows.Forms.Button()
        Me.txtCiudad = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtInnCod_Suc = New System.Windows.Forms.TextBox()
        Me.txtRif = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txtRazonSocial = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtCod_Empresa = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btCargaImagen = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.btURL = New System.Windows.Forms.Button()
        Me.ckbSSLTS = New System.Windows.Forms.CheckBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txtDominioUrl = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.cmbProtocolSecurity = New System.Windows.Forms.ComboBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.ckbBrimetiaCloud = New System.Windows.Forms.CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.txtRutaBackup = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtLinea2 = New System.Windows.Forms.TextBox()
        Me.txtLinea1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtMarInf = New System.Windows.Forms.TextBox()
        Me.txtMarSup = New System.Windows.Forms.TextBox()
        Me.txtMarDer = New System.Windows.Forms.TextBox()
        Me.txtMarIzq = New System.Windows.Forms.TextBox()
        Me.lblZisePapel = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbTpoPapel = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.rdHorizontal = New System.Windows.Forms.RadioButton()
        Me.rdVertical = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtMarInfN = New System.Windows.Forms.TextBox()
        Me.txtMarSupN = New System.Windows.Forms.TextBox()
        Me.txtMarDerN = New System.Windows.Forms.TextBox()
        Me.txtMarIzqN = New System.Windows.Forms.TextBox()
        Me.txtLinea6 = New System.Windows.Forms.TextBox()
        Me.txtLinea5 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.cmbTpoPapelN = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.rdHorizontalN = New System.Windows.Forms.RadioButton()
        Me.rdVerticalN = New System.Windows.Forms.RadioButton()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtMarInfP = New System.Windows.Forms.TextBox()
        Me.txtMarSupP = New System.Windows.Forms.TextBox()
        Me.txtMarDerP = New System.Windows.Forms.TextBox()
        Me.txtMarIzqP = New System.Windows.Forms.TextBox()
        Me.txtLinea8 = New System.Windows.Forms.TextBox()
        Me.txtLinea7 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.cmbTpoPapelP = New System.Windows.Forms.ComboBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.rdHorizontalP = New System.Windows.Forms.RadioButton()
        Me.rdVerticalP = New System.Windows.Forms.RadioButton()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.txtLinea4 = New System.Windows.Forms.TextBox()
        Me.txtLinea3 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtMarInfA = New System.Windows.Forms.TextBox()
        Me.txtMarSupA = New System.Windows.Forms.TextBox()
        Me.txtMarDerA = New System.Windows.Forms.TextBox()
        Me.txtMarIzqA = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.cmbTpoPapelA = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.rdHorizontalA = New System.Windows.Forms.RadioButton()
        Me.rdVerticalA = New System.Windows.Forms.RadioButton()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblRif = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btGuarda = New System.Windows.Forms.Button()
        Me.btSalir = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Frame4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Frame4.Controls.Add(Me.Text2)
        Me.Frame4.Controls.Add(Me.Label51)
        Me.Frame4.Controls.Add(Me.ProgressBar1)
        Me.Frame4.Location = New System.Drawing.Point(665, 105)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(310, 78)
        Me.Frame4.TabIndex = 123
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
        Me.Text2.Text = "Actualizando impuesto"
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
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(5, 83)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(988, 405)
        Me.TabControl1.TabIndex = 128
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtTele2)
        Me.TabPage1.Controls.Add(Me.txtTele1)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.RichTextBox1)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(980, 379)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Configurar controles internos"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtTele2
        '
        Me.txtTele2.Location = New System.Drawing.Point(831, 349)
        Me.txtTele2.Mask = "(9999)000-0000"
        Me.txtTele2.Name = "txtTele2"
        Me.txtTele2.Size = New System.Drawing.Size(122, 20)
        Me.txtTele2.TabIndex = 119
        '
        'txtTele1
        '
        Me.txtTele1.Location = New System.Drawing.Point(703, 349)
        Me.txtTele1.Mask = "(9999)000-0000"
        Me.txtTele1.Name = "txtTele1"
        Me.txtTele1.Size = New System.Drawing.Size(122, 20)
        Me.txtTele1.TabIndex = 118
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(644, 352)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(54, 13)
        Me.Label28.TabIndex = 117
        Me.Label28.Text = "Teléfonos"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(18, 352)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(82, 13)
        Me.Label24.TabIndex = 116
        Me.Label24.Text = "Dirección Fiscal"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(101, 349)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(537, 24)
        Me.RichTextBox1.TabIndex = 115
        Me.RichTextBox1.Text = ""
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Location = New System.Drawing.Point(4, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(970, 339)
        Me.Panel2.TabIndex = 114
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.DarkRed
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.DataGridView1)
        Me.Panel3.Location = New System.Drawing.Point(-1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(970, 200)
        Me.Panel3.TabIndex = 122
        '
        'DataGridView1
        '
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column1, Me.Column2})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ControlText
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(968, 198)
        Me.DataGridView1.TabIndex = 0
        '
        'Column3
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column3.HeaderText = ""
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 30
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column1.HeaderText = "Descripción de términos"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column2.FillWeight = 120.0!
        Me.Column2.HeaderText = "Condición"
        Me.Column2.Name = "Column2"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.DarkRed
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.DataGridView2)
        Me.Panel5.Location = New System.Drawing.Point(-1, 202)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(970, 135)
        Me.Panel5.TabIndex = 125
        '
        'DataGridView2
        '
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.GridColor = System.Drawing.SystemColors.ControlText
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(968, 133)
        Me.DataGridView2.TabIndex = 1
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn3.HeaderText = ""
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 30
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn4.HeaderText = "Descripción de términos"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn5.FillWeight = 120.0!
        Me.DataGridViewTextBoxColumn5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DataGridViewTextBoxColumn5.HeaderText = "Condición"
        Me.DataGridViewTextBoxColumn5.Items.AddRange(New Object() {"Si", "No"})
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.Label9)
        Me.TabPage6.Controls.Add(Me.btNuevo)
        Me.TabPage6.Controls.Add(Me.txtTeleLocal)
        Me.TabPage6.Controls.Add(Me.RichTextBox2)
        Me.TabPage6.Controls.Add(Me.txtContacto)
        Me.TabPage6.Controls.Add(Me.Label8)
        Me.TabPage6.Controls.Add(Me.btBorraImagen)
        Me.TabPage6.Controls.Add(Me.btSuprEmpr)
        Me.TabPage6.Controls.Add(Me.btImporEmpr)
        Me.TabPage6.Controls.Add(Me.txtCiudad)
        Me.TabPage6.Controls.Add(Me.Label34)
        Me.TabPage6.Controls.Add(Me.txtInnCod_Suc)
        Me.TabPage6.Controls.Add(Me.txtRif)
        Me.TabPage6.Controls.Add(Me.Label4)
        Me.TabPage6.Controls.Add(Me.Label32)
        Me.TabPage6.Controls.Add(Me.txtRazonSocial)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.Label2)
        Me.TabPage6.Controls.Add(Me.Label29)
        Me.TabPage6.Controls.Add(Me.txtCod_Empresa)
        Me.TabPage6.Controls.Add(Me.Label27)
        Me.TabPage6.Controls.Add(Me.btCargaImagen)
        Me.TabPage6.Controls.Add(Me.PictureBox1)
        Me.TabPage6.Controls.Add(Me.Label18)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(980, 379)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Configuración"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(25, 307)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 13)
        Me.Label10.TabIndex = 125
        Me.Label10.Text = "Ruta Respaldo en la Nuve"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(574, 238)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 46)
        Me.Label9.TabIndex = 122
        Me.Label9.Text = "Tamaño recomendado 173x102 pix"
        '
        'btNuevo
        '
        Me.btNuevo.Location = New System.Drawing.Point(27, 336)
        Me.btNuevo.Name = "btNuevo"
        Me.btNuevo.Size = New System.Drawing.Size(93, 23)
        Me.btNuevo.TabIndex = 121
        Me.btNuevo.Text = "Nuevo"
        Me.btNuevo.UseVisualStyleBackColor = True
        '
        'txtTeleLocal
        '
        Me.txtTeleLocal.Location = New System.Drawing.Point(113, 271)
        Me.txtTeleLocal.Mask = "(9999)000-0000"
        Me.txtTeleLocal.Name = "txtTeleLocal"
        Me.txtTeleLocal.Size = New System.Drawing.Size(122, 20)
        Me.txtTeleLocal.TabIndex = 79
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(113, 175)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(537, 47)
        Me.RichTextBox2.TabIndex = 77
        Me.RichTextBox2.Text = ""
        '
        'txtContacto
        '
        Me.txtContacto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContacto.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtContacto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtContacto.Location = New System.Drawing.Point(332, 135)
        Me.txtContacto.Name = "txtContacto"
        Me.txtContacto.Size = New System.Drawing.Size(318, 21)
        Me.txtContacto.TabIndex = 76
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(276, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "Contacto"
        '
        'btBorraImagen
        '
        Me.btBorraImagen.Location = New System.Drawing.Point(572, 307)
        Me.btBorraImagen.Name = "btBorraImagen"
        Me.btBorraImagen.Size = New System.Drawing.Size(77, 23)
        Me.btBorraImagen.TabIndex = 88
        Me.btBorraImagen.Text = "Borrar logo"
        Me.btBorraImagen.UseVisualStyleBackColor = True
        '
        'btSuprEmpr
        '
        Me.btSuprEmpr.Location = New System.Drawing.Point(225, 336)
        Me.btSuprEmpr.Name = "btSuprEmpr"
        Me.btSuprEmpr.Size = New System.Drawing.Size(93, 23)
        Me.btSuprEmpr.TabIndex = 87
        Me.btSuprEmpr.Text = "Eliminar"
        Me.btSuprEmpr.UseVisualStyleBackColor = True
        '
        'btImporEmpr
        '
        Me.btImporEmpr.Location = New System.Drawing.Point(126, 336)
        Me.btImporEmpr.Name = "btImporEmpr"
        Me.btImporEmpr.Size = New System.Drawing.Size(93, 23)
        Me.btImporEmpr.TabIndex = 86
        Me.btImporEmpr.Text = "Importar"
        Me.btImporEmpr.UseVisualStyleBackColor = True
        '
        'txtCiudad
        '
        Me.txtCiudad.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCiudad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCiudad.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtCiudad.Location = New System.Drawing.Point(113, 238)
        Me.txtCiudad.Name = "txtCiudad"
        Me.txtCiudad.Size = New System.Drawing.Size(181, 21)
        Me.txtCiudad.TabIndex = 78
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(25, 242)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 13)
        Me.Label34.TabIndex = 84
        Me.Label34.Text = "Ciudad"
        '
        'txtInnCod_Suc
        '
        Me.txtInnCod_Suc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtInnCod_Suc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtInnCod_Suc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtInnCod_Suc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtInnCod_Suc.Location = New System.Drawing.Point(352, 64)
        Me.txtInnCod_Suc.Name = "txtInnCod_Suc"
        Me.txtInnCod_Suc.Size = New System.Drawing.Size(74, 21)
        Me.txtInnCod_Suc.TabIndex = 73
        '
        'txtRif
        '
        Me.txtRif.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRif.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRif.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtRif.Location = New System.Drawing.Point(113, 135)
        Me.txtRif.Name = "txtRif"
        Me.txtRif.Size = New System.Drawing.Size(157, 21)
        Me.txtRif.TabIndex = 75
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(25, 271)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Teléfonos"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(25, 139)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 13)
        Me.Label32.TabIndex = 79
        Me.Label32.Text = "Rif:"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRazonSocial.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRazonSocial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtRazonSocial.Location = New System.Drawing.Point(113, 101)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(536, 21)
        Me.txtRazonSocial.TabIndex = 74
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(25, 105)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 13)
        Me.Label31.TabIndex = 77
        Me.Label31.Text = "Razón Social"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(255, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(84, 13)
        Me.Label30.TabIndex = 76
        Me.Label30.Text = "Código Sucursal"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "Dirección Local"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(25, 68)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(40, 13)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "Código"
        '
        'txtCod_Empresa
        '
        Me.txtCod_Empresa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCod_Empresa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCod_Empresa.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCod_Empresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtCod_Empresa.Location = New System.Drawing.Point(113, 64)
        Me.txtCod_Empresa.Name = "txtCod_Empresa"
        Me.txtCod_Empresa.Size = New System.Drawing.Size(136, 21)
        Me.txtCod_Empresa.TabIndex = 72
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Silver
        Me.Label27.Location = New System.Drawing.Point(18, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(192, 22)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "Administración"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btCargaImagen
        '
        Me.btCargaImagen.Location = New System.Drawing.Point(572, 336)
        Me.btCargaImagen.Name = "btCargaImagen"
        Me.btCargaImagen.Size = New System.Drawing.Size(77, 23)
        Me.btCargaImagen.TabIndex = 28
        Me.btCargaImagen.Text = "Cargar logo"
        Me.btCargaImagen.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(381, 241)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(187, 118)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(378, 225)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 13)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Logo"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel7)
        Me.TabPage8.Controls.Add(Me.ckbBrimetiaCloud)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(980, 379)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Brimetia Cloud"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Label88)
        Me.Panel7.Controls.Add(Me.btURL)
        Me.Panel7.Controls.Add(Me.ckbSSLTS)
        Me.Panel7.Controls.Add(Me.Label86)
        Me.Panel7.Controls.Add(Me.txtDominioUrl)
        Me.Panel7.Controls.Add(Me.Label85)
        Me.Panel7.Controls.Add(Me.cmbProtocolSecurity)
        Me.Panel7.Controls.Add(Me.Label84)
        Me.Panel7.Controls.Add(Me.Label87)
        Me.Panel7.Location = New System.Drawing.Point(21, 29)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(490, 332)
        Me.Panel7.TabIndex = 140
        '
        'Label88
        '
        Me.Label88.ForeColor = System.Drawing.Color.Blue
        Me.Label88.Location = New System.Drawing.Point(58, 192)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(290, 32)
        Me.Label88.TabIndex = 143
        Me.Label88.Text = "Objeto digital para lograr una conexión segura en la web… solo aplica para protoc" & _
    "olos https"
        '
        'btURL
        '
        Me.btURL.Location = New System.Drawing.Point(104, 251)
        Me.btURL.Name = "btURL"
        Me.btURL.Size = New System.Drawing.Size(155, 23)
        Me.btURL.TabIndex = 142
        Me.btURL.Text = "Valida conexión a cloud"
        Me.btURL.UseVisualStyleBackColor = True
        '
        'ckbSSLTS
        '
        Me.ckbSSLTS.AutoSize = True
        Me.ckbSSLTS.Location = New System.Drawing.Point(61, 172)
        Me.ckbSSLTS.Name = "ckbSSLTS"
        Me.ckbSSLTS.Size = New System.Drawing.Size(220, 17)
        Me.ckbSSLTS.TabIndex = 141
        Me.ckbSSLTS.Text = "Activa certificado de seguridad SSL/TLS"
        Me.ckbSSLTS.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(309, 131)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(108, 13)
        Me.Label86.TabIndex = 140
        Me.Label86.Text = "Ejemplo: midominio.example"
        '
        'txtDominioUrl
        '
        Me.txtDominioUrl.Location = New System.Drawing.Point(61, 124)
        Me.txtDominioUrl.Name = "txtDominioUrl"
        Me.txtDominioUrl.Size = New System.Drawing.Size(248, 20)
        Me.txtDominioUrl.TabIndex = 139
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(58, 108)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(71, 13)
        Me.Label85.TabIndex = 138
        Me.Label85.Text = "Dominio Web"
        '
        'cmbProtocolSecurity
        '
        Me.cmbProtocolSecurity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProtocolSecurity.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbProtocolSecurity.FormattingEnabled = True
        Me.cmbProtocolSecurity.Items.AddRange(New Object() {"https://", "http://"})
        Me.cmbProtocolSecurity.Location = New System.Drawing.Point(61, 63)
        Me.cmbProtocolSecurity.Name = "cmbProtocolSecurity"
        Me.cmbProtocolSecurity.Size = New System.Drawing.Size(177, 21)
        Me.cmbProtocolSecurity.TabIndex = 137
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Silver
        Me.Label84.Location = New System.Drawing.Point(3, 4)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(192, 22)
        Me.Label84.TabIndex = 30
        Me.Label84.Text = "Configuración de seguridad en la web"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(58, 45)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(116, 13)
        Me.Label87.TabIndex = 128
        Me.Label87.Text = "Protocolo de seguridad"
        '
        'ckbBrimetiaCloud
        '
        Me.ckbBrimetiaCloud.AutoSize = True
        Me.ckbBrimetiaCloud.Location = New System.Drawing.Point(21, 10)
        Me.ckbBrimetiaCloud.Name = "ckbBrimetiaCloud"
        Me.ckbBrimetiaCloud.Size = New System.Drawing.Size(203, 17)
        Me.ckbBrimetiaCloud.TabIndex = 139
        Me.ckbBrimetiaCloud.Text = "Activa registros en un servidor remoto"
        Me.ckbBrimetiaCloud.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel6)
        Me.TabPage7.Controls.Add(Me.CheckBox1)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(980, 379)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Backup"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Button1)
        Me.Panel6.Controls.Add(Me.DateTimePicker2)
        Me.Panel6.Controls.Add(Me.txtRutaBackup)
        Me.Panel6.Controls.Add(Me.Label83)
        Me.Panel6.Controls.Add(Me.Label80)
        Me.Panel6.Controls.Add(Me.DateTimePicker1)
        Me.Panel6.Controls.Add(Me.Label81)
        Me.Panel6.Controls.Add(Me.Label82)
        Me.Panel6.Controls.Add(Me.RadioButton1)
        Me.Panel6.Controls.Add(Me.RadioButton4)
        Me.Panel6.Controls.Add(Me.RadioButton2)
        Me.Panel6.Controls.Add(Me.RadioButton3)
        Me.Panel6.Location = New System.Drawing.Point(39, 44)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(490, 332)
        Me.Panel6.TabIndex = 138
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Silver
        Me.Label26.Location = New System.Drawing.Point(3, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(192, 22)
        Me.Label26.TabIndex = 30
        Me.Label26.Text = "Ruta para los Respaldo"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(386, 61)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 23)
        Me.Button1.TabIndex = 125
        Me.Button1.Text = "Buscar"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(61, 200)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(255, 20)
        Me.DateTimePicker2.TabIndex = 136
        '
        'txtRutaBackup
        '
        Me.txtRutaBackup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRutaBackup.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRutaBackup.Enabled = False
        Me.txtRutaBackup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txtRutaBackup.Location = New System.Drawing.Point(61, 61)
        Me.txtRutaBackup.Name = "txtRutaBackup"
        Me.txtRutaBackup.Size = New System.Drawing.Size(319, 21)
        Me.txtRutaBackup.TabIndex = 126
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(58, 184)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(152, 13)
        Me.Label83.TabIndex = 135
        Me.Label83.Text = "Próximo comienzo del respaldo"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Silver
        Me.Label80.Location = New System.Drawing.Point(3, 100)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(192, 22)
        Me.Label80.TabIndex = 127
        Me.Label80.Text = "Configuración"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(61, 148)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(255, 20)
        Me.DateTimePicker1.TabIndex = 134
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(58, 45)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(94, 13)
        Me.Label81.TabIndex = 128
        Me.Label81.Text = "Directorio de nube"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(58, 132)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(81, 13)
        Me.Label82.TabIndex = 133
        Me.Label82.Text = "Programa inicial"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(61, 234)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(100, 17)
        Me.RadioButton1.TabIndex = 129
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Respaldo Diario"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(61, 303)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(113, 17)
        Me.RadioButton4.TabIndex = 132
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Respaldo Mensual"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(61, 257)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(114, 17)
        Me.RadioButton2.TabIndex = 130
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Respaldo Semanal"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(61, 280)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(121, 17)
        Me.RadioButton3.TabIndex = 131
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Respaldo Quincenal"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(39, 25)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(330, 17)
        Me.CheckBox1.TabIndex = 137
        Me.CheckBox1.Text = "Activa configuración de  respaldo automáticamente para la nube"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtLinea2)
        Me.TabPage2.Controls.Add(Me.txtLinea1)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.txtMarInf)
        Me.TabPage2.Controls.Add(Me.txtMarSup)
        Me.TabPage2.Controls.Add(Me.txtMarDer)
        Me.TabPage2.Controls.Add(Me.txtMarIzq)
        Me.TabPage2.Controls.Add(Me.lblZisePapel)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.cmbTpoPapel)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.rdHorizontal)
        Me.TabPage2.Controls.Add(Me.rdVertical)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(980, 379)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Formato factura"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtLinea2
        '
        Me.txtLinea2.Location = New System.Drawing.Point(114, 294)
        Me.txtLinea2.MaxLength = 250
        Me.txtLinea2.Multiline = True
        Me.txtLinea2.Name = "txtLinea2"
        Me.txtLinea2.Size = New System.Drawing.Size(497, 55)
        Me.txtLinea2.TabIndex = 46
        '
        'txtLinea1
        '
        Me.txtLinea1.Location = New System.Drawing.Point(114, 233)
        Me.txtLinea1.MaxLength = 250
        Me.txtLinea1.Multiline = True
        Me.txtLinea1.Name = "txtLinea1"
        Me.txtLinea1.Size = New System.Drawing.Size(497, 55)
        Me.txtLinea1.TabIndex = 45
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Silver
        Me.Label25.Location = New System.Drawing.Point(6, 190)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(192, 22)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "Texto adicional"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarInf
        '
        Me.txtMarInf.Location = New System.Drawing.Point(508, 156)
        Me.txtMarInf.Name = "txtMarInf"
        Me.txtMarInf.Size = New System.Drawing.Size(69, 20)
        Me.txtMarInf.TabIndex = 35
        Me.txtMarInf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarSup
        '
        Me.txtMarSup.Location = New System.Drawing.Point(372, 156)
        Me.txtMarSup.Name = "txtMarSup"
        Me.txtMarSup.Size = New System.Drawing.Size(69, 20)
        Me.txtMarSup.TabIndex = 34
        Me.txtMarSup.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarDer
        '
        Me.txtMarDer.Location = New System.Drawing.Point(508, 106)
        Me.txtMarDer.Name = "txtMarDer"
        Me.txtMarDer.Size = New System.Drawing.Size(69, 20)
        Me.txtMarDer.TabIndex = 33
        Me.txtMarDer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarIzq
        '
        Me.txtMarIzq.Location = New System.Drawing.Point(375, 106)
        Me.txtMarIzq.Name = "txtMarIzq"
        Me.txtMarIzq.Size = New System.Drawing.Size(69, 20)
        Me.txtMarIzq.TabIndex = 32
        Me.txtMarIzq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblZisePapel
        '
        Me.lblZisePapel.AutoSize = True
        Me.lblZisePapel.Location = New System.Drawing.Point(164, 142)
        Me.lblZisePapel.Name = "lblZisePapel"
        Me.lblZisePapel.Size = New System.Drawing.Size(72, 13)
        Me.lblZisePapel.TabIndex = 31
        Me.lblZisePapel.Text = "Tipo de papel"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(583, 163)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 13)
        Me.Label23.TabIndex = 30
        Me.Label23.Text = "Pulgada"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(583, 113)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Pulgada"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(447, 163)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Pulgada"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(447, 113)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Pulgada"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(507, 140)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(39, 13)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "Inferior"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(372, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(46, 13)
        Me.Label16.TabIndex = 21
        Me.Label16.Text = "Superior"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(507, 86)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 13)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Derecho"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(372, 86)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 13)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "Izquierdo"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.Location = New System.Drawing.Point(340, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(192, 22)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Márgenes forma libre"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTpoPapel
        '
        Me.cmbTpoPapel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTpoPapel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbTpoPapel.FormattingEnabled = True
        Me.cmbTpoPapel.Items.AddRange(New Object() {"Carta", "Oficio"})
        Me.cmbTpoPapel.Location = New System.Drawing.Point(41, 134)
        Me.cmbTpoPapel.Name = "cmbTpoPapel"
        Me.cmbTpoPapel.Size = New System.Drawing.Size(117, 21)
        Me.cmbTpoPapel.TabIndex = 12
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(38, 118)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Tipo de papel"
        '
        'rdHorizontal
        '
        Me.rdHorizontal.AutoSize = True
        Me.rdHorizontal.Location = New System.Drawing.Point(176, 92)
        Me.rdHorizontal.Name = "rdHorizontal"
        Me.rdHorizontal.Size = New System.Drawing.Size(129, 17)
        Me.rdHorizontal.TabIndex = 10
        Me.rdHorizontal.TabStop = True
        Me.rdHorizontal.Text = "Orientación Horizontal"
        Me.rdHorizontal.UseVisualStyleBackColor = True
        '
        'rdVertical
        '
        Me.rdVertical.AutoSize = True
        Me.rdVertical.Location = New System.Drawing.Point(41, 92)
        Me.rdVertical.Name = "rdVertical"
        Me.rdVertical.Size = New System.Drawing.Size(117, 17)
        Me.rdVertical.TabIndex = 9
        Me.rdVertical.TabStop = True
        Me.rdVertical.Text = "Orientación Vertical"
        Me.rdVertical.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Location = New System.Drawing.Point(6, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(192, 22)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Tamaño del papel foma libre"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(17, 289)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Línea de texto"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 228)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Línea de texto "
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.txtMarInfN)
        Me.TabPage3.Controls.Add(Me.txtMarSupN)
        Me.TabPage3.Controls.Add(Me.txtMarDerN)
        Me.TabPage3.Controls.Add(Me.txtMarIzqN)
        Me.TabPage3.Controls.Add(Me.txtLinea6)
        Me.TabPage3.Controls.Add(Me.txtLinea5)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Label36)
        Me.TabPage3.Controls.Add(Me.Label37)
        Me.TabPage3.Controls.Add(Me.Label38)
        Me.TabPage3.Controls.Add(Me.Label39)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Controls.Add(Me.cmbTpoPapelN)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.rdHorizontalN)
        Me.TabPage3.Controls.Add(Me.rdVerticalN)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(980, 379)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Formato notas de crédito"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Silver
        Me.Label33.Location = New System.Drawing.Point(20, 182)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(192, 22)
        Me.Label33.TabIndex = 64
        Me.Label33.Text = "Texto adicional"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarInfN
        '
        Me.txtMarInfN.Location = New System.Drawing.Point(522, 148)
        Me.txtMarInfN.Name = "txtMarInfN"
        Me.txtMarInfN.Size = New System.Drawing.Size(69, 20)
        Me.txtMarInfN.TabIndex = 63
        Me.txtMarInfN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarSupN
        '
        Me.txtMarSupN.Location = New System.Drawing.Point(386, 148)
        Me.txtMarSupN.Name = "txtMarSupN"
        Me.txtMarSupN.Size = New System.Drawing.Size(69, 20)
        Me.txtMarSupN.TabIndex = 62
        Me.txtMarSupN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarDerN
        '
        Me.txtMarDerN.Location = New System.Drawing.Point(522, 98)
        Me.txtMarDerN.Name = "txtMarDerN"
        Me.txtMarDerN.Size = New System.Drawing.Size(69, 20)
        Me.txtMarDerN.TabIndex = 61
        Me.txtMarDerN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarIzqN
        '
        Me.txtMarIzqN.Location = New System.Drawing.Point(389, 98)
        Me.txtMarIzqN.Name = "txtMarIzqN"
        Me.txtMarIzqN.Size = New System.Drawing.Size(69, 20)
        Me.txtMarIzqN.TabIndex = 60
        Me.txtMarIzqN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLinea6
        '
        Me.txtLinea6.Location = New System.Drawing.Point(116, 278)
        Me.txtLinea6.MaxLength = 250
        Me.txtLinea6.Multiline = True
        Me.txtLinea6.Name = "txtLinea6"
        Me.txtLinea6.Size = New System.Drawing.Size(497, 55)
        Me.txtLinea6.TabIndex = 44
        '
        'txtLinea5
        '
        Me.txtLinea5.Location = New System.Drawing.Point(116, 217)
        Me.txtLinea5.MaxLength = 250
        Me.txtLinea5.Multiline = True
        Me.txtLinea5.Name = "txtLinea5"
        Me.txtLinea5.Size = New System.Drawing.Size(497, 55)
        Me.txtLinea5.TabIndex = 41
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(178, 134)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 13)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "Tipo de papel"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(597, 155)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(46, 13)
        Me.Label36.TabIndex = 58
        Me.Label36.Text = "Pulgada"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(597, 105)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 13)
        Me.Label37.TabIndex = 57
        Me.Label37.Text = "Pulgada"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(461, 155)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(46, 13)
        Me.Label38.TabIndex = 56
        Me.Label38.Text = "Pulgada"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(461, 105)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 13)
        Me.Label39.TabIndex = 55
        Me.Label39.Text = "Pulgada"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(521, 132)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(39, 13)
        Me.Label40.TabIndex = 54
        Me.Label40.Text = "Inferior"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(386, 132)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 13)
        Me.Label41.TabIndex = 53
        Me.Label41.Text = "Superior"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(521, 78)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(48, 13)
        Me.Label42.TabIndex = 52
        Me.Label42.Text = "Derecho"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(386, 78)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 13)
        Me.Label43.TabIndex = 51
        Me.Label43.Text = "Izquierdo"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Silver
        Me.Label44.Location = New System.Drawing.Point(354, 45)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(192, 22)
        Me.Label44.TabIndex = 50
        Me.Label44.Text = "Márgenes notas"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTpoPapelN
        '
        Me.cmbTpoPapelN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTpoPapelN.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbTpoPapelN.FormattingEnabled = True
        Me.cmbTpoPapelN.Items.AddRange(New Object() {"Carta", "Oficio"})
        Me.cmbTpoPapelN.Location = New System.Drawing.Point(55, 126)
        Me.cmbTpoPapelN.Name = "cmbTpoPapelN"
        Me.cmbTpoPapelN.Size = New System.Drawing.Size(117, 21)
        Me.cmbTpoPapelN.TabIndex = 49
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(52, 110)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(72, 13)
        Me.Label45.TabIndex = 48
        Me.Label45.Text = "Tipo de papel"
        '
        'rdHorizontalN
        '
        Me.rdHorizontalN.AutoSize = True
        Me.rdHorizontalN.Location = New System.Drawing.Point(190, 84)
        Me.rdHorizontalN.Name = "rdHorizontalN"
        Me.rdHorizontalN.Size = New System.Drawing.Size(129, 17)
        Me.rdHorizontalN.TabIndex = 47
        Me.rdHorizontalN.TabStop = True
        Me.rdHorizontalN.Text = "Orientación Horizontal"
        Me.rdHorizontalN.UseVisualStyleBackColor = True
        '
        'rdVerticalN
        '
        Me.rdVerticalN.AutoSize = True
        Me.rdVerticalN.Location = New System.Drawing.Point(55, 84)
        Me.rdVerticalN.Name = "rdVerticalN"
        Me.rdVerticalN.Size = New System.Drawing.Size(117, 17)
        Me.rdVerticalN.TabIndex = 46
        Me.rdVerticalN.TabStop = True
        Me.rdVerticalN.Text = "Orientación Vertical"
        Me.rdVerticalN.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Silver
        Me.Label46.Location = New System.Drawing.Point(20, 45)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(192, 22)
        Me.Label46.TabIndex = 45
        Me.Label46.Text = "Tamaño del papel nota"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(31, 281)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(76, 13)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "Línea de texto"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(31, 220)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(79, 13)
        Me.Label48.TabIndex = 42
        Me.Label48.Text = "Línea de texto "
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label49)
        Me.TabPage4.Controls.Add(Me.txtMarInfP)
        Me.TabPage4.Controls.Add(Me.txtMarSupP)
        Me.TabPage4.Controls.Add(Me.txtMarDerP)
        Me.TabPage4.Controls.Add(Me.txtMarIzqP)
        Me.TabPage4.Controls.Add(Me.txtLinea8)
        Me.TabPage4.Controls.Add(Me.txtLinea7)
        Me.TabPage4.Controls.Add(Me.Label50)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.TabPage4.Controls.Add(Me.Label54)
        Me.TabPage4.Controls.Add(Me.Label55)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.Label57)
        Me.TabPage4.Controls.Add(Me.Label58)
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.Controls.Add(Me.Label60)
        Me.TabPage4.Controls.Add(Me.cmbTpoPapelP)
        Me.TabPage4.Controls.Add(Me.Label61)
        Me.TabPage4.Controls.Add(Me.rdHorizontalP)
        Me.TabPage4.Controls.Add(Me.rdVerticalP)
        Me.TabPage4.Controls.Add(Me.Label62)
        Me.TabPage4.Controls.Add(Me.Label63)
        Me.TabPage4.Controls.Add(Me.Label64)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(980, 379)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Formato presupuesto"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Silver
        Me.Label49.Location = New System.Drawing.Point(36, 182)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(192, 22)
        Me.Label49.TabIndex = 88
        Me.Label49.Text = "Texto adicional"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarInfP
        '
        Me.txtMarInfP.Location = New System.Drawing.Point(538, 148)
        Me.txtMarInfP.Name = "txtMarInfP"
        Me.txtMarInfP.Size = New System.Drawing.Size(69, 20)
        Me.txtMarInfP.TabIndex = 87
        Me.txtMarInfP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarSupP
        '
        Me.txtMarSupP.Location = New System.Drawing.Point(402, 148)
        Me.txtMarSupP.Name = "txtMarSupP"
        Me.txtMarSupP.Size = New System.Drawing.Size(69, 20)
        Me.txtMarSupP.TabIndex = 86
        Me.txtMarSupP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarDerP
        '
        Me.txtMarDerP.Location = New System.Drawing.Point(538, 98)
        Me.txtMarDerP.Name = "txtMarDerP"
        Me.txtMarDerP.Size = New System.Drawing.Size(69, 20)
        Me.txtMarDerP.TabIndex = 85
        Me.txtMarDerP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarIzqP
        '
        Me.txtMarIzqP.Location = New System.Drawing.Point(405, 98)
        Me.txtMarIzqP.Name = "txtMarIzqP"
        Me.txtMarIzqP.Size = New System.Drawing.Size(69, 20)
        Me.txtMarIzqP.TabIndex = 84
        Me.txtMarIzqP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLinea8
        '
        Me.txtLinea8.Location = New System.Drawing.Point(132, 278)
        Me.txtLinea8.MaxLength = 250
        Me.txtLinea8.Multiline = True
        Me.txtLinea8.Name = "txtLinea8"
        Me.txtLinea8.Size = New System.Drawing.Size(497, 55)
        Me.txtLinea8.TabIndex = 68
        '
        'txtLinea7
        '
        Me.txtLinea7.Location = New System.Drawing.Point(132, 217)
        Me.txtLinea7.MaxLength = 250
        Me.txtLinea7.Multiline = True
        Me.txtLinea7.Name = "txtLinea7"
        Me.txtLinea7.Size = New System.Drawing.Size(497, 55)
        Me.txtLinea7.TabIndex = 65
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(194, 134)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 13)
        Me.Label50.TabIndex = 83
        Me.Label50.Text = "Tipo de papel"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(613, 155)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(46, 13)
        Me.Label52.TabIndex = 82
        Me.Label52.Text = "Pulgada"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(613, 105)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(46, 13)
        Me.Label53.TabIndex = 81
        Me.Label53.Text = "Pulgada"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(477, 155)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(46, 13)
        Me.Label54.TabIndex = 80
        Me.Label54.Text = "Pulgada"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(477, 105)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(46, 13)
        Me.Label55.TabIndex = 79
        Me.Label55.Text = "Pulgada"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(537, 132)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(39, 13)
        Me.Label56.TabIndex = 78
        Me.Label56.Text = "Inferior"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(402, 132)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(46, 13)
        Me.Label57.TabIndex = 77
        Me.Label57.Text = "Superior"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(537, 78)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(48, 13)
        Me.Label58.TabIndex = 76
        Me.Label58.Text = "Derecho"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(402, 78)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(50, 13)
        Me.Label59.TabIndex = 75
        Me.Label59.Text = "Izquierdo"
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Silver
        Me.Label60.Location = New System.Drawing.Point(370, 45)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(192, 22)
        Me.Label60.TabIndex = 74
        Me.Label60.Text = "Márgenes presupuesto"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTpoPapelP
        '
        Me.cmbTpoPapelP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTpoPapelP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbTpoPapelP.FormattingEnabled = True
        Me.cmbTpoPapelP.Items.AddRange(New Object() {"Carta", "Oficio"})
        Me.cmbTpoPapelP.Location = New System.Drawing.Point(71, 126)
        Me.cmbTpoPapelP.Name = "cmbTpoPapelP"
        Me.cmbTpoPapelP.Size = New System.Drawing.Size(117, 21)
        Me.cmbTpoPapelP.TabIndex = 73
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(68, 110)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(72, 13)
        Me.Label61.TabIndex = 72
        Me.Label61.Text = "Tipo de papel"
        '
        'rdHorizontalP
        '
        Me.rdHorizontalP.AutoSize = True
        Me.rdHorizontalP.Location = New System.Drawing.Point(206, 84)
        Me.rdHorizontalP.Name = "rdHorizontalP"
        Me.rdHorizontalP.Size = New System.Drawing.Size(129, 17)
        Me.rdHorizontalP.TabIndex = 71
        Me.rdHorizontalP.TabStop = True
        Me.rdHorizontalP.Text = "Orientación Horizontal"
        Me.rdHorizontalP.UseVisualStyleBackColor = True
        '
        'rdVerticalP
        '
        Me.rdVerticalP.AutoSize = True
        Me.rdVerticalP.Location = New System.Drawing.Point(71, 84)
        Me.rdVerticalP.Name = "rdVerticalP"
        Me.rdVerticalP.Size = New System.Drawing.Size(117, 17)
        Me.rdVerticalP.TabIndex = 70
        Me.rdVerticalP.TabStop = True
        Me.rdVerticalP.Text = "Orientación Vertical"
        Me.rdVerticalP.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Silver
        Me.Label62.Location = New System.Drawing.Point(36, 45)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(192, 22)
        Me.Label62.TabIndex = 69
        Me.Label62.Text = "Tamaño del papel presupuesto"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(47, 281)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(76, 13)
        Me.Label63.TabIndex = 67
        Me.Label63.Text = "Línea de texto"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(47, 220)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(79, 13)
        Me.Label64.TabIndex = 66
        Me.Label64.Text = "Línea de texto "
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtLinea4)
        Me.TabPage5.Controls.Add(Me.txtLinea3)
        Me.TabPage5.Controls.Add(Me.Label65)
        Me.TabPage5.Controls.Add(Me.txtMarInfA)
        Me.TabPage5.Controls.Add(Me.txtMarSupA)
        Me.TabPage5.Controls.Add(Me.txtMarDerA)
        Me.TabPage5.Controls.Add(Me.txtMarIzqA)
        Me.TabPage5.Controls.Add(Me.Label66)
        Me.TabPage5.Controls.Add(Me.Label67)
        Me.TabPage5.Controls.Add(Me.Label68)
        Me.TabPage5.Controls.Add(Me.Label69)
        Me.TabPage5.Controls.Add(Me.Label70)
        Me.TabPage5.Controls.Add(Me.Label71)
        Me.TabPage5.Controls.Add(Me.Label72)
        Me.TabPage5.Controls.Add(Me.Label73)
        Me.TabPage5.Controls.Add(Me.Label74)
        Me.TabPage5.Controls.Add(Me.Label75)
        Me.TabPage5.Controls.Add(Me.cmbTpoPapelA)
        Me.TabPage5.Controls.Add(Me.Label76)
        Me.TabPage5.Controls.Add(Me.rdHorizontalA)
        Me.TabPage5.Controls.Add(Me.rdVerticalA)
        Me.TabPage5.Controls.Add(Me.Label77)
        Me.TabPage5.Controls.Add(Me.Label78)
        Me.TabPage5.Controls.Add(Me.Label79)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(980, 379)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Formato abonos"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtLinea4
        '
        Me.txtLinea4.Location = New System.Drawing.Point(153, 267)
        Me.txtLinea4.MaxLength = 250
        Me.txtLinea4.Multiline = True
        Me.txtLinea4.Name = "txtLinea4"
        Me.txtLinea4.Size = New System.Drawing.Size(497, 55)
        Me.txtLinea4.TabIndex = 116
        '
        'txtLinea3
        '
        Me.txtLinea3.Location = New System.Drawing.Point(153, 206)
        Me.txtLinea3.MaxLength = 250
        Me.txtLinea3.Multiline = True
        Me.txtLinea3.Name = "txtLinea3"
        Me.txtLinea3.Size = New System.Drawing.Size(497, 55)
        Me.txtLinea3.TabIndex = 115
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Silver
        Me.Label65.Location = New System.Drawing.Point(57, 171)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(192, 22)
        Me.Label65.TabIndex = 112
        Me.Label65.Text = "Texto adicional"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMarInfA
        '
        Me.txtMarInfA.Location = New System.Drawing.Point(559, 137)
        Me.txtMarInfA.Name = "txtMarInfA"
        Me.txtMarInfA.Size = New System.Drawing.Size(69, 20)
        Me.txtMarInfA.TabIndex = 111
        Me.txtMarInfA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarSupA
        '
        Me.txtMarSupA.Location = New System.Drawing.Point(423, 137)
        Me.txtMarSupA.Name = "txtMarSupA"
        Me.txtMarSupA.Size = New System.Drawing.Size(69, 20)
        Me.txtMarSupA.TabIndex = 110
        Me.txtMarSupA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarDerA
        '
        Me.txtMarDerA.Location = New System.Drawing.Point(559, 87)
        Me.txtMarDerA.Name = "txtMarDerA"
        Me.txtMarDerA.Size = New System.Drawing.Size(69, 20)
        Me.txtMarDerA.TabIndex = 109
        Me.txtMarDerA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMarIzqA
        '
        Me.txtMarIzqA.Location = New System.Drawing.Point(426, 87)
        Me.txtMarIzqA.Name = "txtMarIzqA"
        Me.txtMarIzqA.Size = New System.Drawing.Size(69, 20)
        Me.txtMarIzqA.TabIndex = 108
        Me.txtMarIzqA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(215, 123)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(72, 13)
        Me.Label66.TabIndex = 107
        Me.Label66.Text = "Tipo de papel"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(634, 144)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(46, 13)
        Me.Label67.TabIndex = 106
        Me.Label67.Text = "Pulgada"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(634, 94)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(46, 13)
        Me.Label68.TabIndex = 105
        Me.Label68.Text = "Pulgada"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(498, 144)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(46, 13)
        Me.Label69.TabIndex = 104
        Me.Label69.Text = "Pulgada"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(498, 94)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(46, 13)
        Me.Label70.TabIndex = 103
        Me.Label70.Text = "Pulgada"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(558, 121)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(39, 13)
        Me.Label71.TabIndex = 102
        Me.Label71.Text = "Inferior"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(423, 121)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(46, 13)
        Me.Label72.TabIndex = 101
        Me.Label72.Text = "Superior"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(558, 67)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(48, 13)
        Me.Label73.TabIndex = 100
        Me.Label73.Text = "Derecho"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(423, 67)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(50, 13)
        Me.Label74.TabIndex = 99
        Me.Label74.Text = "Izquierdo"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Silver
        Me.Label75.Location = New System.Drawing.Point(391, 34)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(192, 22)
        Me.Label75.TabIndex = 98
        Me.Label75.Text = "Márgenes abonos"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbTpoPapelA
        '
        Me.cmbTpoPapelA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTpoPapelA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbTpoPapelA.FormattingEnabled = True
        Me.cmbTpoPapelA.Items.AddRange(New Object() {"Carta", "Oficio"})
        Me.cmbTpoPapelA.Location = New System.Drawing.Point(92, 115)
        Me.cmbTpoPapelA.Name = "cmbTpoPapelA"
        Me.cmbTpoPapelA.Size = New System.Drawing.Size(117, 21)
        Me.cmbTpoPapelA.TabIndex = 97
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(89, 99)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(72, 13)
        Me.Label76.TabIndex = 96
        Me.Label76.Text = "Tipo de papel"
        '
        'rdHorizontalA
        '
        Me.rdHorizontalA.AutoSize = True
        Me.rdHorizontalA.Location = New System.Drawing.Point(227, 73)
        Me.rdHorizontalA.Name = "rdHorizontalA"
        Me.rdHorizontalA.Size = New System.Drawing.Size(129, 17)
        Me.rdHorizontalA.TabIndex = 95
        Me.rdHorizontalA.TabStop = True
        Me.rdHorizontalA.Text = "Orientación Horizontal"
        Me.rdHorizontalA.UseVisualStyleBackColor = True
        '
        'rdVerticalA
        '
        Me.rdVerticalA.AutoSize = True
        Me.rdVerticalA.Location = New System.Drawing.Point(92, 73)
        Me.rdVerticalA.Name = "rdVerticalA"
        Me.rdVerticalA.Size = New System.Drawing.Size(117, 17)
        Me.rdVerticalA.TabIndex = 94
        Me.rdVerticalA.TabStop = True
        Me.rdVerticalA.Text = "Orientación Vertical"
        Me.rdVerticalA.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Silver
        Me.Label77.Location = New System.Drawing.Point(57, 34)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(192, 22)
        Me.Label77.TabIndex = 93
        Me.Label77.Text = "Tamaño del papel abonos"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(68, 269)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(76, 13)
        Me.Label78.TabIndex = 91
        Me.Label78.Text = "Línea de texto"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(68, 209)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(79, 13)
        Me.Label79.TabIndex = 90
        Me.Label79.Text = "Línea de texto "
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.lblRif)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Location = New System.Drawing.Point(4, 33)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(988, 44)
        Me.Panel4.TabIndex = 127
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(222, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 13)
        Me.Label5.TabIndex = 47
        Me.Label5.Text = "-"
        '
        'lblRif
        '
        Me.lblRif.AutoSize = True
        Me.lblRif.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRif.ForeColor = System.Drawing.Color.Navy
        Me.lblRif.Location = New System.Drawing.Point(95, 13)
        Me.lblRif.Name = "lblRif"
        Me.lblRif.Size = New System.Drawing.Size(29, 17)
        Me.lblRif.TabIndex = 41
        Me.lblRif.Text = "Rif."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Empresa"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(-1, -4)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(988, 10)
        Me.Label1.TabIndex = 38
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btGuarda
        '
        Me.btGuarda.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btGuarda.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btGuarda.Image = My.Resources.Resources.Incluir
        Me.btGuarda.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btGuarda.Location = New System.Drawing.Point(807, 488)
        Me.btGuarda.Name = "btGuarda"
        Me.btGuarda.Size = New System.Drawing.Size(83, 40)
        Me.btGuarda.TabIndex = 126
        Me.btGuarda.Text = " Guardar "
        Me.btGuarda.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btGuarda.UseVisualStyleBackColor = True
        '
        'btSalir
        '
        Me.btSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.btSalir.Image = My.Resources.Resources.Salir
        Me.btSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btSalir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btSalir.Location = New System.Drawing.Point(896, 488)
        Me.btSalir.Name = "btSalir"
        Me.btSalir.Size = New System.Drawing.Size(83, 40)
        Me.btSalir.TabIndex = 125
        Me.btSalir.Text = "[Esc] Salir"
        Me.btSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btSalir.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Location = New System.Drawing.Point(4, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(988, 27)
        Me.Panel1.TabIndex = 124
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(5, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 20)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Configuración"
        '
        'frmConfgurarSistema
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 561)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btGuarda)
        Me.Controls.Add(Me.btSalir)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmConfgurarSistema"
        Me.Text = ".:.  Parámetros generales del sistema  .:."
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
