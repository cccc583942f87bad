<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfigPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigPrint))
        Me.OPC_Eti3 = New System.Windows.Forms.RadioButton()
        Me.OPC_Eti2 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Combo4 = New System.Windows.Forms.ComboBox()
        Me.Check1 = New System.Windows.Forms.CheckBox()
        Me.CmdScanSerie = New System.Windows.Forms.Button()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Combo3 = New System.Windows.Forms.ComboBox()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.OPC_Eti1 = New System.Windows.Forms.RadioButton()
        Me.btSalir = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grBoxReporte = New System.Windows.Forms.GroupBox()
        Me.NImpFin = New System.Windows.Forms.NumericUpDown()
        Me.cmdPrintZReport = New System.Windows.Forms.Button()
        Me.NImpIni = New System.Windows.Forms.NumericUpDown()
        Me.grBoxFactura = New System.Windows.Forms.GroupBox()
        Me.cmdPrintFact = New System.Windows.Forms.Button()
        Me.rimpFacIni = New System.Windows.Forms.NumericUpDown()
        Me.rimpFacFin = New System.Windows.Forms.NumericUpDown()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.grBoxReporte.SuspendLayout()
        CType(Me.NImpFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NImpIni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grBoxFactura.SuspendLayout()
        CType(Me.rimpFacIni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rimpFacFin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OPC_Eti3
        '
        Me.OPC_Eti3.AutoSize = True
        Me.OPC_Eti3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OPC_Eti3.Location = New System.Drawing.Point(40, 107)
        Me.OPC_Eti3.Name = "OPC_Eti3"
        Me.OPC_Eti3.Size = New System.Drawing.Size(126, 17)
        Me.OPC_Eti3.TabIndex = 119
        Me.OPC_Eti3.TabStop = True
        Me.OPC_Eti3.Text = "Impresara Etiq Godex"
        Me.OPC_Eti3.UseVisualStyleBackColor = True
        '
        'OPC_Eti2
        '
        Me.OPC_Eti2.AutoSize = True
        Me.OPC_Eti2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OPC_Eti2.Location = New System.Drawing.Point(40, 82)
        Me.OPC_Eti2.Name = "OPC_Eti2"
        Me.OPC_Eti2.Size = New System.Drawing.Size(123, 17)
        Me.OPC_Eti2.TabIndex = 118
        Me.OPC_Eti2.TabStop = True
        Me.OPC_Eti2.Text = "Impresora Etiq Zebra"
        Me.OPC_Eti2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Combo4)
        Me.Panel2.Controls.Add(Me.Check1)
        Me.Panel2.Controls.Add(Me.CmdScanSerie)
        Me.Panel2.Controls.Add(Me.Text1)
        Me.Panel2.Controls.Add(Me.Combo1)
        Me.Panel2.Controls.Add(Me.Combo3)
        Me.Panel2.Controls.Add(Me.Combo2)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Location = New System.Drawing.Point(4, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(603, 166)
        Me.Panel2.TabIndex = 113
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 83)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(307, 13)
        Me.Label13.TabIndex = 108
        Me.Label13.Text = "__________________________________________________"
        '
        'Combo4
        '
        Me.Combo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo4.FormattingEnabled = True
        Me.Combo4.Items.AddRange(New Object() {"", "Configurar Ticket a 57mm", "Configurar Ticket a 75mm", "Configurar Ticket a 80mm"})
        Me.Combo4.Location = New System.Drawing.Point(12, 100)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.Size = New System.Drawing.Size(154, 21)
        Me.Combo4.TabIndex = 107
        Me.Combo4.Visible = False
        '
        'Check1
        '
        Me.Check1.AutoSize = True
        Me.Check1.Location = New System.Drawing.Point(12, 80)
        Me.Check1.Name = "Check1"
        Me.Check1.Size = New System.Drawing.Size(134, 17)
        Me.Check1.TabIndex = 106
        Me.Check1.Text = "Habilita Notas/Entrega"
        Me.Check1.UseVisualStyleBackColor = True
        Me.Check1.Visible = False
        '
        'CmdScanSerie
        '
        Me.CmdScanSerie.Location = New System.Drawing.Point(494, 131)
        Me.CmdScanSerie.Name = "CmdScanSerie"
        Me.CmdScanSerie.Size = New System.Drawing.Size(75, 23)
        Me.CmdScanSerie.TabIndex = 105
        Me.CmdScanSerie.Text = "Scan Serial"
        Me.CmdScanSerie.UseVisualStyleBackColor = True
        '
        'Text1
        '
        Me.Text1.Location = New System.Drawing.Point(348, 134)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(140, 20)
        Me.Text1.TabIndex = 104
        '
        'Combo1
        '
        Me.Combo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(348, 91)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(140, 21)
        Me.Combo1.TabIndex = 103
        '
        'Combo3
        '
        Me.Combo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo3.FormattingEnabled = True
        Me.Combo3.Items.AddRange(New Object() {"Ver_1", "Ver_2", "Ver_3"})
        Me.Combo3.Location = New System.Drawing.Point(15, 130)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.Size = New System.Drawing.Size(140, 21)
        Me.Combo3.TabIndex = 102
        '
        'Combo2
        '
        Me.Combo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo2.FormattingEnabled = True
        Me.Combo2.Items.AddRange(New Object() {"Impresora predeterminada de Windows", "Impresora fiscal PNP PF-220", "Impresora fiscal PNP PF-300", "Impresora fiscal Aclas PP1F3", "Impresora fiscal Aclas PP9", "Impresora fiscal OkiData ML 1120", "Impresora fiscal Bixolon SRP 280", "Impresora fiscal Bixolon SRP 350", "Impresora fiscal Bixolon SRP 812", "Impresora fiscal StarMicronic HSP7000", "Impresora fiscal HKA HKA 80", "Impresora fiscal HKA HKA 112", "Impresora Dascom DT 230", "Impresora fiscal Tally Dascom 1125", "Impresora fiscal Tally Dascom DT1140", "Impresora fiscal Pantum P3100DL"})
        Me.Combo2.Location = New System.Drawing.Point(9, 52)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.Size = New System.Drawing.Size(312, 24)
        Me.Combo2.TabIndex = 100
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(345, 75)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "Puerto"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(345, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 89
        Me.Label3.Text = "Serial Print Fiscal"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(14, 113)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "Versión Firmware"
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(348, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label6.Size = New System.Drawing.Size(221, 23)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "Conexión"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 16)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Impresoras para Facturas"
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(-1, -4)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label17.Size = New System.Drawing.Size(603, 20)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Facturas"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Location = New System.Drawing.Point(4, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(603, 28)
        Me.Panel1.TabIndex = 112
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
        Me.Label22.Size = New System.Drawing.Size(197, 20)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Parametros del sistema"
        '
        'OPC_Eti1
        '
        Me.OPC_Eti1.AutoSize = True
        Me.OPC_Eti1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OPC_Eti1.Location = New System.Drawing.Point(40, 58)
        Me.OPC_Eti1.Name = "OPC_Eti1"
        Me.OPC_Eti1.Size = New System.Drawing.Size(133, 17)
        Me.OPC_Eti1.TabIndex = 111
        Me.OPC_Eti1.TabStop = True
        Me.OPC_Eti1.Text = "Impresara de Windows"
        Me.OPC_Eti1.UseVisualStyleBackColor = True
        '
        'btSalir
        '
        Me.btSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!)
        Me.btSalir.Image = Global.BRIMETIA.My.Resources.Resources.Salir
        Me.btSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btSalir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btSalir.Location = New System.Drawing.Point(524, 362)
        Me.btSalir.Name = "btSalir"
        Me.btSalir.Size = New System.Drawing.Size(83, 40)
        Me.btSalir.TabIndex = 117
        Me.btSalir.Text = "[Esc] Act -Salir"
        Me.btSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btSalir.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.OPC_Eti3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.OPC_Eti2)
        Me.Panel3.Controls.Add(Me.OPC_Eti1)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(4, 204)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(314, 152)
        Me.Panel3.TabIndex = 121
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(11, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(248, 16)
        Me.Label2.TabIndex = 106
        Me.Label2.Text = "Impresoras para Etiquetas de productos"
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(-1, -4)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label7.Size = New System.Drawing.Size(314, 20)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Habladores"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.grBoxReporte)
        Me.Panel4.Controls.Add(Me.grBoxFactura)
        Me.Panel4.Controls.Add(Me.Text2)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Location = New System.Drawing.Point(324, 204)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(283, 152)
        Me.Panel4.TabIndex = 122
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(118, 39)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(50, 20)
        Me.TextBox1.TabIndex = 131
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(117, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 13)
        Me.Label11.TabIndex = 130
        Me.Label11.Text = "%IGTF"
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(-1, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label10.Size = New System.Drawing.Size(283, 3)
        Me.Label10.TabIndex = 129
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grBoxReporte
        '
        Me.grBoxReporte.BackColor = System.Drawing.Color.Transparent
        Me.grBoxReporte.Controls.Add(Me.NImpFin)
        Me.grBoxReporte.Controls.Add(Me.cmdPrintZReport)
        Me.grBoxReporte.Controls.Add(Me.NImpIni)
        Me.grBoxReporte.Location = New System.Drawing.Point(138, 74)
        Me.grBoxReporte.Name = "grBoxReporte"
        Me.grBoxReporte.Size = New System.Drawing.Size(129, 77)
        Me.grBoxReporte.TabIndex = 128
        Me.grBoxReporte.TabStop = False
        Me.grBoxReporte.Text = "Impresión de reporte Z"
        '
        'NImpFin
        '
        Me.NImpFin.Location = New System.Drawing.Point(66, 19)
        Me.NImpFin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NImpFin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NImpFin.Name = "NImpFin"
        Me.NImpFin.Size = New System.Drawing.Size(54, 20)
        Me.NImpFin.TabIndex = 126
        Me.NImpFin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmdPrintZReport
        '
        Me.cmdPrintZReport.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrintZReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrintZReport.Location = New System.Drawing.Point(6, 45)
        Me.cmdPrintZReport.Name = "cmdPrintZReport"
        Me.cmdPrintZReport.Size = New System.Drawing.Size(117, 23)
        Me.cmdPrintZReport.TabIndex = 39
        Me.cmdPrintZReport.Text = "Imp Copia Z"
        Me.cmdPrintZReport.UseVisualStyleBackColor = False
        '
        'NImpIni
        '
        Me.NImpIni.Location = New System.Drawing.Point(6, 19)
        Me.NImpIni.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.NImpIni.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NImpIni.Name = "NImpIni"
        Me.NImpIni.Size = New System.Drawing.Size(54, 20)
        Me.NImpIni.TabIndex = 125
        Me.NImpIni.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'grBoxFactura
        '
        Me.grBoxFactura.BackColor = System.Drawing.Color.Transparent
        Me.grBoxFactura.Controls.Add(Me.cmdPrintFact)
        Me.grBoxFactura.Controls.Add(Me.rimpFacIni)
        Me.grBoxFactura.Controls.Add(Me.rimpFacFin)
        Me.grBoxFactura.Location = New System.Drawing.Point(3, 74)
        Me.grBoxFactura.Name = "grBoxFactura"
        Me.grBoxFactura.Size = New System.Drawing.Size(129, 77)
        Me.grBoxFactura.TabIndex = 127
        Me.grBoxFactura.TabStop = False
        Me.grBoxFactura.Text = "Impresión de factura"
        '
        'cmdPrintFact
        '
        Me.cmdPrintFact.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdPrintFact.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrintFact.Location = New System.Drawing.Point(6, 45)
        Me.cmdPrintFact.Name = "cmdPrintFact"
        Me.cmdPrintFact.Size = New System.Drawing.Size(117, 23)
        Me.cmdPrintFact.TabIndex = 39
        Me.cmdPrintFact.Text = "Imp. Copia factura"
        Me.cmdPrintFact.UseVisualStyleBackColor = False
        '
        'rimpFacIni
        '
        Me.rimpFacIni.Location = New System.Drawing.Point(6, 19)
        Me.rimpFacIni.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.rimpFacIni.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rimpFacIni.Name = "rimpFacIni"
        Me.rimpFacIni.Size = New System.Drawing.Size(54, 20)
        Me.rimpFacIni.TabIndex = 123
        Me.rimpFacIni.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'rimpFacFin
        '
        Me.rimpFacFin.Location = New System.Drawing.Point(70, 19)
        Me.rimpFacFin.Maximum = New Decimal(New Integer() {9999999, 0, 0, 0})
        Me.rimpFacFin.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rimpFacFin.Name = "rimpFacFin"
        Me.rimpFacFin.Size = New System.Drawing.Size(53, 20)
        Me.rimpFacFin.TabIndex = 124
        Me.rimpFacFin.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Text2
        '
        Me.Text2.Location = New System.Drawing.Point(20, 39)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(92, 20)
        Me.Text2.TabIndex = 105
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(174, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(0, 13)
        Me.Label8.TabIndex = 90
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(17, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Nro. Copias "
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(-1, -4)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label9.Size = New System.Drawing.Size(283, 20)
        Me.Label9.TabIndex = 38
        Me.Label9.Text = "Salidas"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmConfigPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 407)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.btSalir)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmConfigPrint"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ".:.  Configuración de Impresora  .:."
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.grBoxReporte.ResumeLayout(False)
        CType(Me.NImpFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NImpIni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grBoxFactura.ResumeLayout(False)
        CType(Me.rimpFacIni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rimpFacFin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OPC_Eti3 As System.Windows.Forms.RadioButton
    Friend WithEvents OPC_Eti2 As System.Windows.Forms.RadioButton
    Friend WithEvents btSalir As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents OPC_Eti1 As System.Windows.Forms.RadioButton
    Friend WithEvents Combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo3 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents CmdScanSerie As System.Windows.Forms.Button
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents grBoxReporte As System.Windows.Forms.GroupBox
    Private WithEvents NImpFin As System.Windows.Forms.NumericUpDown
    Private WithEvents cmdPrintZReport As System.Windows.Forms.Button
    Private WithEvents NImpIni As System.Windows.Forms.NumericUpDown
    Private WithEvents grBoxFactura As System.Windows.Forms.GroupBox
    Private WithEvents cmdPrintFact As System.Windows.Forms.Button
    Friend WithEvents rimpFacIni As System.Windows.Forms.NumericUpDown
    Friend WithEvents rimpFacFin As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Combo4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
