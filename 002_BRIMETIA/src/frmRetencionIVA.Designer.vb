<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRetencionIVA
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetencionIVA))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Combo5 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btBusFac = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblComprobante = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbtipoent = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtProveedor = New System.Windows.Forms.TextBox()
        Me.txtDocumento = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCodProv = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblRetenA = New System.Windows.Forms.Label()
        Me.lblImpuestoA = New System.Windows.Forms.Label()
        Me.lblGrabableA = New System.Windows.Forms.Label()
        Me.lblRetenR = New System.Windows.Forms.Label()
        Me.lblImpuestoR = New System.Windows.Forms.Label()
        Me.lblGrabableR = New System.Windows.Forms.Label()
        Me.lblRetenG = New System.Windows.Forms.Label()
        Me.lblImpuestoG = New System.Windows.Forms.Label()
        Me.lblGrabableG = New System.Windows.Forms.Label()
        Me.lblExento = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblPorRete = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblTransacci = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblFacAfecta = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblNroCon = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblNroCre = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblNroDeb = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblNroFac = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btSalir = New System.Windows.Forms.Button()
        Me.btNuevo = New System.Windows.Forms.Button()
        Me.btPrint = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Location = New System.Drawing.Point(5, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(986, 28)
        Me.Panel1.TabIndex = 65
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
        Me.Label16.Size = New System.Drawing.Size(178, 20)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Planilla de Retención"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(455, 463)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton1.TabIndex = 67
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Combo5)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.btBusFac)
        Me.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.lblComprobante)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.cmbtipoent)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.txtProveedor)
        Me.Panel2.Controls.Add(Me.txtDocumento)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.txtCodProv)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(5, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(986, 106)
        Me.Panel2.TabIndex = 66
        '
        'Combo5
        '
        Me.Combo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Combo5.FormattingEnabled = True
        Me.Combo5.Location = New System.Drawing.Point(81, 17)
        Me.Combo5.Name = "Combo5"
        Me.Combo5.Size = New System.Drawing.Size(900, 21)
        Me.Combo5.TabIndex = 53
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(9, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 54
        Me.Label6.Text = "Empresa"
        '
        'btBusFac
        '
        Me.btBusFac.Location = New System.Drawing.Point(406, 73)
        Me.btBusFac.Name = "btBusFac"
        Me.btBusFac.Size = New System.Drawing.Size(24, 23)
        Me.btBusFac.TabIndex = 52
        Me.btBusFac.Text = "..."
        Me.btBusFac.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(540, 74)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(111, 21)
        Me.DateTimePicker1.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(474, 77)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "Fecha Nro."
        '
        'lblComprobante
        '
        Me.lblComprobante.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblComprobante.AutoSize = True
        Me.lblComprobante.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComprobante.ForeColor = System.Drawing.Color.Blue
        Me.lblComprobante.Location = New System.Drawing.Point(833, 78)
        Me.lblComprobante.Name = "lblComprobante"
        Me.lblComprobante.Size = New System.Drawing.Size(18, 20)
        Me.lblComprobante.TabIndex = 50
        Me.lblComprobante.Text = "0"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(727, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 48
        Me.Label5.Text = "Comprobante Nro."
        '
        'cmbtipoent
        '
        Me.cmbtipoent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbtipoent.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cmbtipoent.FormattingEnabled = True
        Me.cmbtipoent.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbtipoent.Items.AddRange(New Object() {"Factura", "Nota de Crédito"})
        Me.cmbtipoent.Location = New System.Drawing.Point(82, 74)
        Me.cmbtipoent.Name = "cmbtipoent"
        Me.cmbtipoent.Size = New System.Drawing.Size(122, 21)
        Me.cmbtipoent.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(142, 51)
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
        Me.txtProveedor.Location = New System.Drawing.Point(155, 47)
        Me.txtProveedor.Name = "txtProveedor"
        Me.txtProveedor.Size = New System.Drawing.Size(826, 21)
        Me.txtProveedor.TabIndex = 1
        '
        'txtDocumento
        '
        Me.txtDocumento.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDocumento.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDocumento.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDocumento.Location = New System.Drawing.Point(280, 74)
        Me.txtDocumento.Name = "txtDocumento"
        Me.txtDocumento.Size = New System.Drawing.Size(120, 21)
        Me.txtDocumento.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(208, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "Factura Nro."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 47)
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
        Me.txtCodProv.Location = New System.Drawing.Point(81, 47)
        Me.txtCodProv.Name = "txtCodProv"
        Me.txtCodProv.Size = New System.Drawing.Size(59, 21)
        Me.txtCodProv.TabIndex = 0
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
        Me.Label2.Location = New System.Drawing.Point(7, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Tipo Entrada"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblExento)
        Me.Panel3.Controls.Add(Me.lblTotal)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label40)
        Me.Panel3.Controls.Add(Me.Label41)
        Me.Panel3.Controls.Add(Me.Label42)
        Me.Panel3.Controls.Add(Me.lblRetenA)
        Me.Panel3.Controls.Add(Me.lblImpuestoA)
        Me.Panel3.Controls.Add(Me.lblGrabableA)
        Me.Panel3.Controls.Add(Me.lblRetenR)
        Me.Panel3.Controls.Add(Me.lblImpuestoR)
        Me.Panel3.Controls.Add(Me.lblGrabableR)
        Me.Panel3.Controls.Add(Me.lblRetenG)
        Me.Panel3.Controls.Add(Me.lblImpuestoG)
        Me.Panel3.Controls.Add(Me.lblGrabableG)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.Label27)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.lblPorRete)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.lblTransacci)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.lblFacAfecta)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.lblNroCon)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.lblNroCre)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.lblNroDeb)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.lblNroFac)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Location = New System.Drawing.Point(5, 149)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(986, 308)
        Me.Panel3.TabIndex = 67
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(9, 283)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(85, 20)
        Me.Label40.TabIndex = 85
        Me.Label40.Text = "Adicional:  "
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(9, 257)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(93, 20)
        Me.Label41.TabIndex = 84
        Me.Label41.Text = "Reducida:   "
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(8, 231)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(66, 20)
        Me.Label42.TabIndex = 83
        Me.Label42.Text = "General"
        '
        'lblRetenA
        '
        Me.lblRetenA.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblRetenA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetenA.ForeColor = System.Drawing.Color.Blue
        Me.lblRetenA.Location = New System.Drawing.Point(824, 275)
        Me.lblRetenA.Name = "lblRetenA"
        Me.lblRetenA.Size = New System.Drawing.Size(132, 20)
        Me.lblRetenA.TabIndex = 82
        Me.lblRetenA.Text = "0.00"
        Me.lblRetenA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblImpuestoA
        '
        Me.lblImpuestoA.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblImpuestoA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpuestoA.ForeColor = System.Drawing.Color.Blue
        Me.lblImpuestoA.Location = New System.Drawing.Point(685, 275)
        Me.lblImpuestoA.Name = "lblImpuestoA"
        Me.lblImpuestoA.Size = New System.Drawing.Size(132, 20)
        Me.lblImpuestoA.TabIndex = 81
        Me.lblImpuestoA.Text = "0.00"
        Me.lblImpuestoA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGrabableA
        '
        Me.lblGrabableA.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblGrabableA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrabableA.ForeColor = System.Drawing.Color.Blue
        Me.lblGrabableA.Location = New System.Drawing.Point(546, 275)
        Me.lblGrabableA.Name = "lblGrabableA"
        Me.lblGrabableA.Size = New System.Drawing.Size(132, 20)
        Me.lblGrabableA.TabIndex = 80
        Me.lblGrabableA.Text = "0.00"
        Me.lblGrabableA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRetenR
        '
        Me.lblRetenR.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblRetenR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetenR.ForeColor = System.Drawing.Color.Blue
        Me.lblRetenR.Location = New System.Drawing.Point(824, 253)
        Me.lblRetenR.Name = "lblRetenR"
        Me.lblRetenR.Size = New System.Drawing.Size(132, 20)
        Me.lblRetenR.TabIndex = 79
        Me.lblRetenR.Text = "0.00"
        Me.lblRetenR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblImpuestoR
        '
        Me.lblImpuestoR.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblImpuestoR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpuestoR.ForeColor = System.Drawing.Color.Blue
        Me.lblImpuestoR.Location = New System.Drawing.Point(685, 253)
        Me.lblImpuestoR.Name = "lblImpuestoR"
        Me.lblImpuestoR.Size = New System.Drawing.Size(132, 20)
        Me.lblImpuestoR.TabIndex = 78
        Me.lblImpuestoR.Text = "0.00"
        Me.lblImpuestoR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGrabableR
        '
        Me.lblGrabableR.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblGrabableR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrabableR.ForeColor = System.Drawing.Color.Blue
        Me.lblGrabableR.Location = New System.Drawing.Point(546, 253)
        Me.lblGrabableR.Name = "lblGrabableR"
        Me.lblGrabableR.Size = New System.Drawing.Size(132, 20)
        Me.lblGrabableR.TabIndex = 77
        Me.lblGrabableR.Text = "0.00"
        Me.lblGrabableR.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRetenG
        '
        Me.lblRetenG.AccessibleDescription = ""
        Me.lblRetenG.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblRetenG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRetenG.ForeColor = System.Drawing.Color.Blue
        Me.lblRetenG.Location = New System.Drawing.Point(824, 231)
        Me.lblRetenG.Name = "lblRetenG"
        Me.lblRetenG.Size = New System.Drawing.Size(132, 20)
        Me.lblRetenG.TabIndex = 76
        Me.lblRetenG.Text = "0.00"
        Me.lblRetenG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblImpuestoG
        '
        Me.lblImpuestoG.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblImpuestoG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpuestoG.ForeColor = System.Drawing.Color.Blue
        Me.lblImpuestoG.Location = New System.Drawing.Point(685, 231)
        Me.lblImpuestoG.Name = "lblImpuestoG"
        Me.lblImpuestoG.Size = New System.Drawing.Size(132, 20)
        Me.lblImpuestoG.TabIndex = 75
        Me.lblImpuestoG.Text = "0.00"
        Me.lblImpuestoG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblGrabableG
        '
        Me.lblGrabableG.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblGrabableG.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrabableG.ForeColor = System.Drawing.Color.Blue
        Me.lblGrabableG.Location = New System.Drawing.Point(546, 231)
        Me.lblGrabableG.Name = "lblGrabableG"
        Me.lblGrabableG.Size = New System.Drawing.Size(132, 20)
        Me.lblGrabableG.TabIndex = 74
        Me.lblGrabableG.Text = "0.00"
        Me.lblGrabableG.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblExento
        '
        Me.lblExento.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblExento.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExento.ForeColor = System.Drawing.Color.Blue
        Me.lblExento.Location = New System.Drawing.Point(407, 205)
        Me.lblExento.Name = "lblExento"
        Me.lblExento.Size = New System.Drawing.Size(132, 20)
        Me.lblExento.TabIndex = 73
        Me.lblExento.Text = "0.00"
        Me.lblExento.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.Blue
        Me.lblTotal.Location = New System.Drawing.Point(268, 205)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(132, 20)
        Me.lblTotal.TabIndex = 72
        Me.lblTotal.Text = "0.00"
        Me.lblTotal.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label28
        '
        Me.Label28.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(824, 148)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(132, 47)
        Me.Label28.TabIndex = 70
        Me.Label28.Text = "IVA Retenido"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(685, 148)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(132, 47)
        Me.Label27.TabIndex = 69
        Me.Label27.Text = "Impuesto IVA"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label26
        '
        Me.Label26.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(546, 148)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(132, 47)
        Me.Label26.TabIndex = 68
        Me.Label26.Text = "Base Imponible"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(407, 148)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(132, 47)
        Me.Label23.TabIndex = 67
        Me.Label23.Text = "Sin Derecho a Crédito Fiscal"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(268, 148)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(132, 47)
        Me.Label22.TabIndex = 66
        Me.Label22.Text = "Total Compra incluye IVA"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblPorRete
        '
        Me.lblPorRete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPorRete.AutoSize = True
        Me.lblPorRete.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorRete.ForeColor = System.Drawing.Color.Blue
        Me.lblPorRete.Location = New System.Drawing.Point(710, 99)
        Me.lblPorRete.Name = "lblPorRete"
        Me.lblPorRete.Size = New System.Drawing.Size(32, 20)
        Me.lblPorRete.TabIndex = 65
        Me.lblPorRete.Text = "0%"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(512, 99)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(200, 20)
        Me.Label19.TabIndex = 64
        Me.Label19.Text = "Porcentaje de Retención: .:"
        '
        'lblTransacci
        '
        Me.lblTransacci.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTransacci.AutoSize = True
        Me.lblTransacci.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransacci.ForeColor = System.Drawing.Color.Blue
        Me.lblTransacci.Location = New System.Drawing.Point(710, 73)
        Me.lblTransacci.Name = "lblTransacci"
        Me.lblTransacci.Size = New System.Drawing.Size(0, 20)
        Me.lblTransacci.TabIndex = 63
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(512, 73)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(103, 20)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "Transacción.:"
        '
        'lblFacAfecta
        '
        Me.lblFacAfecta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFacAfecta.AutoSize = True
        Me.lblFacAfecta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFacAfecta.ForeColor = System.Drawing.Color.Blue
        Me.lblFacAfecta.Location = New System.Drawing.Point(710, 23)
        Me.lblFacAfecta.Name = "lblFacAfecta"
        Me.lblFacAfecta.Size = New System.Drawing.Size(18, 20)
        Me.lblFacAfecta.TabIndex = 59
        Me.lblFacAfecta.Text = "0"
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(511, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(174, 20)
        Me.Label25.TabIndex = 58
        Me.Label25.Text = "Nro. Factura Afectada.:"
        '
        'lblNroCon
        '
        Me.lblNroCon.AutoSize = True
        Me.lblNroCon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNroCon.ForeColor = System.Drawing.Color.Blue
        Me.lblNroCon.Location = New System.Drawing.Point(122, 99)
        Me.lblNroCon.Name = "lblNroCon"
        Me.lblNroCon.Size = New System.Drawing.Size(18, 20)
        Me.lblNroCon.TabIndex = 57
        Me.lblNroCon.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(101, 20)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "Nro. Control.:"
        '
        'lblNroCre
        '
        Me.lblNroCre.AutoSize = True
        Me.lblNroCre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNroCre.ForeColor = System.Drawing.Color.Blue
        Me.lblNroCre.Location = New System.Drawing.Point(122, 73)
        Me.lblNroCre.Name = "lblNroCre"
        Me.lblNroCre.Size = New System.Drawing.Size(18, 20)
        Me.lblNroCre.TabIndex = 55
        Me.lblNroCre.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(101, 20)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Nro. Crédito.:"
        '
        'lblNroDeb
        '
        Me.lblNroDeb.AutoSize = True
        Me.lblNroDeb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNroDeb.ForeColor = System.Drawing.Color.Blue
        Me.lblNroDeb.Location = New System.Drawing.Point(122, 47)
        Me.lblNroDeb.Name = "lblNroDeb"
        Me.lblNroDeb.Size = New System.Drawing.Size(18, 20)
        Me.lblNroDeb.TabIndex = 53
        Me.lblNroDeb.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 20)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Nro. Débito.:"
        '
        'lblNroFac
        '
        Me.lblNroFac.AutoSize = True
        Me.lblNroFac.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNroFac.ForeColor = System.Drawing.Color.Blue
        Me.lblNroFac.Location = New System.Drawing.Point(122, 23)
        Me.lblNroFac.Name = "lblNroFac"
        Me.lblNroFac.Size = New System.Drawing.Size(18, 20)
        Me.lblNroFac.TabIndex = 51
        Me.lblNroFac.Text = "0"
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(-4, -1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(1017, 10)
        Me.Label15.TabIndex = 38
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 20)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Nro. Factura.:"
        '
        'btSalir
        '
        Me.btSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btSalir.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btSalir.Image = My.Resources.Resources.Salir
        Me.btSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btSalir.Location = New System.Drawing.Point(884, 465)
        Me.btSalir.Name = "btSalir"
        Me.btSalir.Size = New System.Drawing.Size(83, 40)
        Me.btSalir.TabIndex = 83
        Me.btSalir.Text = "[Esc] Salir"
        Me.btSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btSalir.UseVisualStyleBackColor = True
        '
        'btNuevo
        '
        Me.btNuevo.Image = My.Resources.Resources.Nuevo
        Me.btNuevo.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btNuevo.Location = New System.Drawing.Point(23, 465)
        Me.btNuevo.Name = "btNuevo"
        Me.btNuevo.Size = New System.Drawing.Size(83, 40)
        Me.btNuevo.TabIndex = 85
        Me.btNuevo.Text = "[F2] Nuevo"
        Me.btNuevo.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btNuevo.UseVisualStyleBackColor = True
        '
        'btPrint
        '
        Me.btPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btPrint.Image = My.Resources.Resources.Impresora
        Me.btPrint.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btPrint.Location = New System.Drawing.Point(127, 465)
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(83, 40)
        Me.btPrint.TabIndex = 84
        Me.btPrint.Text = " Impr. Genera"
        Me.btPrint.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btPrint.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Location = New System.Drawing.Point(227, 188)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(738, 23)
        Me.Label9.TabIndex = 86
        Me.Label9.Text = "__________________________________________________________________________________________________________________"
        '
        'frmRetencionIVA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 537)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.btNuevo)
        Me.Controls.Add(Me.btPrint)
        Me.Controls.Add(Me.btSalir)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1013, 576)
        Me.Name = "frmRetencionIVA"
        Me.Text = " .:.  Retención IVA proveedores  .:."
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents cmbtipoent As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtProveedor As System.Windows.Forms.TextBox
    Friend WithEvents txtDocumento As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCodProv As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblComprobante As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblPorRete As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblTransacci As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblFacAfecta As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblNroCon As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblNroCre As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblNroDeb As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblRetenA As System.Windows.Forms.Label
    Friend WithEvents lblImpuestoA As System.Windows.Forms.Label
    Friend WithEvents lblGrabableA As System.Windows.Forms.Label
    Friend WithEvents lblRetenR As System.Windows.Forms.Label
    Friend WithEvents lblImpuestoR As System.Windows.Forms.Label
    Friend WithEvents lblGrabableR As System.Windows.Forms.Label
    Friend WithEvents lblRetenG As System.Windows.Forms.Label
    Friend WithEvents lblImpuestoG As System.Windows.Forms.Label
    Friend WithEvents lblGrabableG As System.Windows.Forms.Label
    Friend WithEvents lblExento As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblNroFac As System.Windows.Forms.Label
    Friend WithEvents btSalir As System.Windows.Forms.Button
    Friend WithEvents btNuevo As System.Windows.Forms.Button
    Friend WithEvents btPrint As System.Windows.Forms.Button
    Friend WithEvents btBusFac As System.Windows.Forms.Button
    Friend WithEvents Combo5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
