Partial Class frmMenu
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenu))
        Dim PushTransition1 As DevExpress.Utils.Animation.PushTransition = New DevExpress.Utils.Animation.PushTransition()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Picture2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.telegram32 = New System.Windows.Forms.PictureBox()
        Me.telegram64 = New System.Windows.Forms.PictureBox()
        Me.whatsapp32 = New System.Windows.Forms.PictureBox()
        Me.whatsapp64 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.youtube32 = New System.Windows.Forms.PictureBox()
        Me.youtube64 = New System.Windows.Forms.PictureBox()
        Me.tiktok32 = New System.Windows.Forms.PictureBox()
        Me.tiktok64 = New System.Windows.Forms.PictureBox()
        Me.instagram32 = New System.Windows.Forms.PictureBox()
        Me.instagram64 = New System.Windows.Forms.PictureBox()
        Me.Facebook32 = New System.Windows.Forms.PictureBox()
        Me.Facebook64 = New System.Windows.Forms.PictureBox()
        Me.Twiter32 = New System.Windows.Forms.PictureBox()
        Me.Twiter64 = New System.Windows.Forms.PictureBox()
        Me.rbtClientes = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtVendedor = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtOrdenes = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtFacturar = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtPresupuesto = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtproveedor = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtVender = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtMercancia = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtServicio = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtOtras = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtNCFactura = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtNCAbono = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtDesincNE = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtDevOren = New DevExpress.XtraBars.BarCheckItem()
        Me.rbdReintegro = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtEnviLabora = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtReceLabora = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtNCProvee = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtDevProvee = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtTasaDia = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtEdoCta = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtIngreso = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtDetalle = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCierreDia = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCierreMes = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtProducto = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtMarca = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtAlmacen = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtPrecio = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtSalidas = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtAjustes = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtConInv = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtConsPrecio = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtEtiqueta = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCPagos = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCEgreso = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtEgreso = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtOPago = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtEdoCtaPagar = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtAcuCompr = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtTxTProve = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtXLMProve = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepIVA = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRetIVA = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRetISLR = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepISLR = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtBanco = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCtaBancaria = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtTarjeta = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCheque = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtTrasaccion = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtConciliacion = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtOperaciones = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRelaCheque = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRelaTransf = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtReporteX = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtReporteZ = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepArticulo = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepValor = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepMovi = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepReserva = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtLibroINV = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepConso = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCosto = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCostoVta = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtDetalleVta = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtLibroCOM = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtComision = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtFacOrd = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtOrdenPen = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtLibroVEN = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtLisAjusINV = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtIGTF = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtEstComp = New DevExpress.XtraBars.BarButtonItem()
        Me.BarHeaderItem1 = New DevExpress.XtraBars.BarHeaderItem()
        Me.rbtDepositos = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtTipoPro = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtComi = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtHisVetas = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtPrintFiscal = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtPerfiles = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtCambioClave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtAjusteReservas = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtMantArch = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRespaldo = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtConfiguracion = New DevExpress.XtraBars.BarButtonItem()
        Me.txtPeriodo = New DevExpress.XtraBars.BarStaticItem()
        Me.txtFecha = New DevExpress.XtraBars.BarHeaderItem()
        Me.BarHeaderItem3 = New DevExpress.XtraBars.BarHeaderItem()
        Me.rbtCargorEmpl = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtControlAsistencia = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtConsultaAsistencia = New DevExpress.XtraBars.BarButtonItem()
        Me.txtNomUser = New DevExpress.XtraBars.BarStaticItem()
        Me.txtValorDivisa = New DevExpress.XtraBars.BarStaticItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepEntrada = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepSalidas = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepProVen = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepProSinRota = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtOrdenDes = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepProveedo = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtRepDpto = New DevExpress.XtraBars.BarButtonItem()
        Me.rbtFiscal = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInventario = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup12 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup14 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup15 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup30 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbCompras = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup8 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup19 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup31 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbVentas = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup5 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup6 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup28 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup32 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbCtaCobrar = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup9 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup27 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbCtaPagar = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup17 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup16 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup18 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup20 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup21 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup22 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup23 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup24 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup29 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup25 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup26 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup33 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup35 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RepositoryItemTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.WorkspaceManager1 = New DevExpress.Utils.WorkspaceManager()
        Me.Frame4 = New System.Windows.Forms.Panel()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.telegram32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.telegram64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.whatsapp32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.whatsapp64, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.youtube32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.youtube64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tiktok32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tiktok64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.instagram32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.instagram64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Facebook32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Facebook64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Twiter32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Twiter64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.SuspendLayout()
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.ClientPanel
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.rbtClientes, Me.rbtVendedor, Me.rbtOrdenes, Me.rbtFacturar, Me.rbtPresupuesto, Me.rbtproveedor, Me.rbtVender, Me.rbtMercancia, Me.rbtServicio, Me.rbtOtras, Me.rbtNCFactura, Me.rbtNCAbono, Me.rbtDesincNE, Me.rbtDevOren, Me.rbdReintegro, Me.rbtEnviLabora, Me.rbtReceLabora, Me.rbtNCProvee, Me.rbtDevProvee, Me.rbtTasaDia, Me.rbtEdoCta, Me.rbtIngreso, Me.rbtDetalle, Me.rbtCierreDia, Me.rbtCierreMes, Me.rbtProducto, Me.rbtMarca, Me.rbtAlmacen, Me.rbtPrecio, Me.rbtSalidas, Me.rbtAjustes, Me.rbtConInv, Me.rbtConsPrecio, Me.rbtEtiqueta, Me.rbtCPagos, Me.rbtCEgreso, Me.rbtEgreso, Me.rbtOPago, Me.rbtEdoCtaPagar, Me.rbtAcuCompr, Me.rbtTxTProve, Me.rbtXLMProve, Me.rbtRepIVA, Me.rbtRetIVA, Me.rbtRetISLR, Me.rbtRepISLR, Me.rbtBanco, Me.rbtCtaBancaria, Me.rbtTarjeta, Me.rbtCheque, Me.rbtTrasaccion, Me.rbtConciliacion, Me.rbtOperaciones, Me.rbtRelaCheque, Me.rbtRelaTransf, Me.rbtReporteX, Me.rbtReporteZ, Me.rbtRepArticulo, Me.rbtRepValor, Me.rbtRepMovi, Me.rbtRepReserva, Me.rbtLibroINV, Me.rbtRepConso, Me.rbtCosto, Me.rbtCostoVta, Me.rbtDetalleVta, Me.rbtLibroCOM, Me.rbtComision, Me.rbtFacOrd, Me.rbtOrdenPen, Me.rbtLibroVEN, Me.rbtLisAjusINV, Me.rbtIGTF, Me.rbtEstComp, Me.BarHeaderItem1, Me.rbtDepositos, Me.rbtTipoPro, Me.rbtComi, Me.rbtHisVetas, Me.rbtPrintFiscal, Me.rbtPerfiles, Me.rbtCambioClave, Me.rbtAjusteReservas, Me.rbtMantArch, Me.rbtRespaldo, Me.rbtConfiguracion, Me.txtPeriodo, Me.txtFecha, Me.BarHeaderItem3, Me.rbtCargorEmpl, Me.rbtControlAsistencia, Me.rbtConsultaAsistencia, Me.txtNomUser, Me.txtValorDivisa, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.rbtRepEntrada, Me.rbtRepSalidas, Me.rbtRepProVen, Me.rbtRepProSinRota, Me.BarButtonItem4, Me.rbtOrdenDes, Me.rbtRepProveedo, Me.rbtRepDpto, Me.rbtFiscal})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 35
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.OptionsCustomizationForm.FormIcon = CType(resources.GetObject("resource.FormIcon"), System.Drawing.Icon)
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rbInventario, Me.rbCompras, Me.rbVentas, Me.rbCtaCobrar, Me.rbCtaPagar, Me.RibbonPage1, Me.RibbonPage3, Me.RibbonPage2, Me.RibbonPage4})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemTextEdit1, Me.RepositoryItemTextEdit2})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.MacOffice
        Me.RibbonControl.Size = New System.Drawing.Size(1010, 144)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        '
        'ClientPanel
        '
        Me.ClientPanel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.ClientPanel.Appearance.Options.UseBackColor = True
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.PictureBox2)
        Me.ClientPanel.Controls.Add(Me.Panel3)
        Me.ClientPanel.Controls.Add(Me.Panel2)
        Me.ClientPanel.Controls.Add(Me.Panel1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Location = New System.Drawing.Point(0, 144)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(1010, 368)
        Me.ClientPanel.TabIndex = 3
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(729, 255)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(240, 107)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 51
        Me.PictureBox2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Picture2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Location = New System.Drawing.Point(8, 262)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(336, 100)
        Me.Panel3.TabIndex = 50
        '
        'Picture2
        '
        Me.Picture2.Image = CType(resources.GetObject("Picture2.Image"), System.Drawing.Image)
        Me.Picture2.Location = New System.Drawing.Point(206, 58)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Size = New System.Drawing.Size(16, 16)
        Me.Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture2.TabIndex = 6
        Me.Picture2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Demo Caduca 07/05/2018"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Licencia Infringida Nro. 002556072EBB"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 42)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(19, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "20"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(15, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 13)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "21"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = ".:. Se autoriza el uso a:."
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 14)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(315, 23)
        Me.Label18.TabIndex = 122
        Me.Label18.Text = "_________________________________________________________________________________________"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.telegram32)
        Me.Panel2.Controls.Add(Me.telegram64)
        Me.Panel2.Controls.Add(Me.whatsapp32)
        Me.Panel2.Controls.Add(Me.whatsapp64)
        Me.Panel2.Location = New System.Drawing.Point(888, 27)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(81, 163)
        Me.Panel2.TabIndex = 48
        '
        'telegram32
        '
        Me.telegram32.Image = CType(resources.GetObject("telegram32.Image"), System.Drawing.Image)
        Me.telegram32.Location = New System.Drawing.Point(26, 91)
        Me.telegram32.Name = "telegram32"
        Me.telegram32.Size = New System.Drawing.Size(32, 32)
        Me.telegram32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.telegram32.TabIndex = 4
        Me.telegram32.TabStop = False
        '
        'telegram64
        '
        Me.telegram64.Image = CType(resources.GetObject("telegram64.Image"), System.Drawing.Image)
        Me.telegram64.Location = New System.Drawing.Point(8, 78)
        Me.telegram64.Name = "telegram64"
        Me.telegram64.Size = New System.Drawing.Size(64, 64)
        Me.telegram64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.telegram64.TabIndex = 3
        Me.telegram64.TabStop = False
        '
        'whatsapp32
        '
        Me.whatsapp32.Image = CType(resources.GetObject("whatsapp32.Image"), System.Drawing.Image)
        Me.whatsapp32.Location = New System.Drawing.Point(26, 30)
        Me.whatsapp32.Name = "whatsapp32"
        Me.whatsapp32.Size = New System.Drawing.Size(32, 32)
        Me.whatsapp32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.whatsapp32.TabIndex = 2
        Me.whatsapp32.TabStop = False
        '
        'whatsapp64
        '
        Me.whatsapp64.Image = CType(resources.GetObject("whatsapp64.Image"), System.Drawing.Image)
        Me.whatsapp64.Location = New System.Drawing.Point(8, 15)
        Me.whatsapp64.Name = "whatsapp64"
        Me.whatsapp64.Size = New System.Drawing.Size(64, 64)
        Me.whatsapp64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.whatsapp64.TabIndex = 1
        Me.whatsapp64.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.youtube32)
        Me.Panel1.Controls.Add(Me.youtube64)
        Me.Panel1.Controls.Add(Me.tiktok32)
        Me.Panel1.Controls.Add(Me.tiktok64)
        Me.Panel1.Controls.Add(Me.instagram32)
        Me.Panel1.Controls.Add(Me.instagram64)
        Me.Panel1.Controls.Add(Me.Facebook32)
        Me.Panel1.Controls.Add(Me.Facebook64)
        Me.Panel1.Controls.Add(Me.Twiter32)
        Me.Panel1.Controls.Add(Me.Twiter64)
        Me.Panel1.Location = New System.Drawing.Point(285, 271)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(385, 91)
        Me.Panel1.TabIndex = 47
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(373, 14)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Brimetia Software Administrativo"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'youtube32
        '
        Me.youtube32.Image = CType(resources.GetObject("youtube32.Image"), System.Drawing.Image)
        Me.youtube32.Location = New System.Drawing.Point(324, 39)
        Me.youtube32.Name = "youtube32"
        Me.youtube32.Size = New System.Drawing.Size(32, 32)
        Me.youtube32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.youtube32.TabIndex = 9
        Me.youtube32.TabStop = False
        '
        'youtube64
        '
        Me.youtube64.Image = CType(resources.GetObject("youtube64.Image"), System.Drawing.Image)
        Me.youtube64.Location = New System.Drawing.Point(308, 23)
        Me.youtube64.Name = "youtube64"
        Me.youtube64.Size = New System.Drawing.Size(64, 64)
        Me.youtube64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.youtube64.TabIndex = 8
        Me.youtube64.TabStop = False
        '
        'tiktok32
        '
        Me.tiktok32.Image = CType(resources.GetObject("tiktok32.Image"), System.Drawing.Image)
        Me.tiktok32.Location = New System.Drawing.Point(250, 39)
        Me.tiktok32.Name = "tiktok32"
        Me.tiktok32.Size = New System.Drawing.Size(32, 32)
        Me.tiktok32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tiktok32.TabIndex = 7
        Me.tiktok32.TabStop = False
        '
        'tiktok64
        '
        Me.tiktok64.Image = CType(resources.GetObject("tiktok64.Image"), System.Drawing.Image)
        Me.tiktok64.Location = New System.Drawing.Point(234, 23)
        Me.tiktok64.Name = "tiktok64"
        Me.tiktok64.Size = New System.Drawing.Size(64, 64)
        Me.tiktok64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.tiktok64.TabIndex = 6
        Me.tiktok64.TabStop = False
        '
        'instagram32
        '
        Me.instagram32.Image = CType(resources.GetObject("instagram32.Image"), System.Drawing.Image)
        Me.instagram32.Location = New System.Drawing.Point(176, 39)
        Me.instagram32.Name = "instagram32"
        Me.instagram32.Size = New System.Drawing.Size(32, 32)
        Me.instagram32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.instagram32.TabIndex = 5
        Me.instagram32.TabStop = False
        '
        'instagram64
        '
        Me.instagram64.Image = CType(resources.GetObject("instagram64.Image"), System.Drawing.Image)
        Me.instagram64.Location = New System.Drawing.Point(160, 23)
        Me.instagram64.Name = "instagram64"
        Me.instagram64.Size = New System.Drawing.Size(64, 64)
        Me.instagram64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.instagram64.TabIndex = 4
        Me.instagram64.TabStop = False
        '
        'Facebook32
        '
        Me.Facebook32.Image = CType(resources.GetObject("Facebook32.Image"), System.Drawing.Image)
        Me.Facebook32.Location = New System.Drawing.Point(102, 39)
        Me.Facebook32.Name = "Facebook32"
        Me.Facebook32.Size = New System.Drawing.Size(32, 32)
        Me.Facebook32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Facebook32.TabIndex = 2
        Me.Facebook32.TabStop = False
        '
        'Facebook64
        '
        Me.Facebook64.Image = CType(resources.GetObject("Facebook64.Image"), System.Drawing.Image)
        Me.Facebook64.Location = New System.Drawing.Point(86, 23)
        Me.Facebook64.Name = "Facebook64"
        Me.Facebook64.Size = New System.Drawing.Size(64, 64)
        Me.Facebook64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Facebook64.TabIndex = 3
        Me.Facebook64.TabStop = False
        '
        'Twiter32
        '
        Me.Twiter32.Image = CType(resources.GetObject("Twiter32.Image"), System.Drawing.Image)
        Me.Twiter32.Location = New System.Drawing.Point(28, 39)
        Me.Twiter32.Name = "Twiter32"
        Me.Twiter32.Size = New System.Drawing.Size(32, 32)
        Me.Twiter32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Twiter32.TabIndex = 0
        Me.Twiter32.TabStop = False
        '
        'Twiter64
        '
        Me.Twiter64.Image = CType(resources.GetObject("Twiter64.Image"), System.Drawing.Image)
        Me.Twiter64.Location = New System.Drawing.Point(12, 23)
        Me.Twiter64.Name = "Twiter64"
        Me.Twiter64.Size = New System.Drawing.Size(64, 64)
        Me.Twiter64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Twiter64.TabIndex = 1
        Me.Twiter64.TabStop = False
        '
        'rbtClientes
        '
        Me.rbtClientes.Caption = "Clientes"
        Me.rbtClientes.Id = 2
        Me.rbtClientes.LargeGlyph = CType(resources.GetObject("rbtClientes.LargeGlyph"), System.Drawing.Image)
        Me.rbtClientes.Name = "rbtClientes"
        '
        'rbtVendedor
        '
        Me.rbtVendedor.Caption = "Vendedores"
        Me.rbtVendedor.Id = 3
        Me.rbtVendedor.Name = "rbtVendedor"
        '
        'rbtOrdenes
        '
        Me.rbtOrdenes.Caption = "Facturar pedidos"
        Me.rbtOrdenes.Id = 8
        Me.rbtOrdenes.LargeGlyph = CType(resources.GetObject("rbtOrdenes.LargeGlyph"), System.Drawing.Image)
        Me.rbtOrdenes.Name = "rbtOrdenes"
        '
        'rbtFacturar
        '
        Me.rbtFacturar.Caption = "Facturar a crédito"
        Me.rbtFacturar.Id = 9
        Me.rbtFacturar.LargeGlyph = CType(resources.GetObject("rbtFacturar.LargeGlyph"), System.Drawing.Image)
        Me.rbtFacturar.Name = "rbtFacturar"
        '
        'rbtPresupuesto
        '
        Me.rbtPresupuesto.Caption = "Presupuesto"
        Me.rbtPresupuesto.Id = 10
        Me.rbtPresupuesto.LargeGlyph = CType(resources.GetObject("rbtPresupuesto.LargeGlyph"), System.Drawing.Image)
        Me.rbtPresupuesto.Name = "rbtPresupuesto"
        '
        'rbtproveedor
        '
        Me.rbtproveedor.Caption = "Proveedor"
        Me.rbtproveedor.Id = 11
        Me.rbtproveedor.LargeGlyph = CType(resources.GetObject("rbtproveedor.LargeGlyph"), System.Drawing.Image)
        Me.rbtproveedor.Name = "rbtproveedor"
        '
        'rbtVender
        '
        Me.rbtVender.Caption = "Vendedor"
        Me.rbtVender.Id = 14
        Me.rbtVender.LargeGlyph = CType(resources.GetObject("rbtVender.LargeGlyph"), System.Drawing.Image)
        Me.rbtVender.Name = "rbtVender"
        '
        'rbtMercancia
        '
        Me.rbtMercancia.Caption = "Mercancía"
        Me.rbtMercancia.Id = 15
        Me.rbtMercancia.LargeGlyph = CType(resources.GetObject("rbtMercancia.LargeGlyph"), System.Drawing.Image)
        Me.rbtMercancia.Name = "rbtMercancia"
        '
        'rbtServicio
        '
        Me.rbtServicio.Caption = "Servicios"
        Me.rbtServicio.Id = 16
        Me.rbtServicio.LargeGlyph = CType(resources.GetObject("rbtServicio.LargeGlyph"), System.Drawing.Image)
        Me.rbtServicio.Name = "rbtServicio"
        '
        'rbtOtras
        '
        Me.rbtOtras.Caption = "Otras"
        Me.rbtOtras.Id = 17
        Me.rbtOtras.LargeGlyph = CType(resources.GetObject("rbtOtras.LargeGlyph"), System.Drawing.Image)
        Me.rbtOtras.Name = "rbtOtras"
        '
        'rbtNCFactura
        '
        Me.rbtNCFactura.Caption = "NC Factura"
        Me.rbtNCFactura.Id = 18
        Me.rbtNCFactura.LargeGlyph = CType(resources.GetObject("rbtNCFactura.LargeGlyph"), System.Drawing.Image)
        Me.rbtNCFactura.Name = "rbtNCFactura"
        '
        'rbtNCAbono
        '
        Me.rbtNCAbono.Caption = "NC Abonos"
        Me.rbtNCAbono.Id = 19
        Me.rbtNCAbono.LargeGlyph = CType(resources.GetObject("rbtNCAbono.LargeGlyph"), System.Drawing.Image)
        Me.rbtNCAbono.Name = "rbtNCAbono"
        '
        'rbtDesincNE
        '
        Me.rbtDesincNE.Caption = "Dev. Nota Entrega"
        Me.rbtDesincNE.Id = 20
        Me.rbtDesincNE.LargeGlyph = CType(resources.GetObject("rbtDesincNE.LargeGlyph"), System.Drawing.Image)
        Me.rbtDesincNE.Name = "rbtDesincNE"
        Me.rbtDesincNE.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'rbtDevOren
        '
        Me.rbtDevOren.Caption = "Dev. Pedidos"
        Me.rbtDevOren.Id = 21
        Me.rbtDevOren.LargeGlyph = CType(resources.GetObject("rbtDevOren.LargeGlyph"), System.Drawing.Image)
        Me.rbtDevOren.Name = "rbtDevOren"
        '
        'rbdReintegro
        '
        Me.rbdReintegro.Caption = "Reintegro Dinero"
        Me.rbdReintegro.Id = 22
        Me.rbdReintegro.LargeGlyph = CType(resources.GetObject("rbdReintegro.LargeGlyph"), System.Drawing.Image)
        Me.rbdReintegro.Name = "rbdReintegro"
        '
        'rbtEnviLabora
        '
        Me.rbtEnviLabora.Caption = "Envíos a Laboratorio"
        Me.rbtEnviLabora.Id = 32
        Me.rbtEnviLabora.LargeGlyph = CType(resources.GetObject("rbtEnviLabora.LargeGlyph"), System.Drawing.Image)
        Me.rbtEnviLabora.Name = "rbtEnviLabora"
        '
        'rbtReceLabora
        '
        Me.rbtReceLabora.Caption = "Recepción de Laboratorio"
        Me.rbtReceLabora.Id = 33
        Me.rbtReceLabora.LargeGlyph = CType(resources.GetObject("rbtReceLabora.LargeGlyph"), System.Drawing.Image)
        Me.rbtReceLabora.Name = "rbtReceLabora"
        '
        'rbtNCProvee
        '
        Me.rbtNCProvee.Caption = "NC Proveedor"
        Me.rbtNCProvee.Id = 34
        Me.rbtNCProvee.LargeGlyph = CType(resources.GetObject("rbtNCProvee.LargeGlyph"), System.Drawing.Image)
        Me.rbtNCProvee.Name = "rbtNCProvee"
        '
        'rbtDevProvee
        '
        Me.rbtDevProvee.Caption = "Dev. Proveedor"
        Me.rbtDevProvee.Id = 35
        Me.rbtDevProvee.LargeGlyph = CType(resources.GetObject("rbtDevProvee.LargeGlyph"), System.Drawing.Image)
        Me.rbtDevProvee.Name = "rbtDevProvee"
        '
        'rbtTasaDia
        '
        Me.rbtTasaDia.Caption = "Tasa Cambiaria"
        Me.rbtTasaDia.Id = 36
        Me.rbtTasaDia.LargeGlyph = CType(resources.GetObject("rbtTasaDia.LargeGlyph"), System.Drawing.Image)
        Me.rbtTasaDia.Name = "rbtTasaDia"
        '
        'rbtEdoCta
        '
        Me.rbtEdoCta.Caption = "Estado de Cuenta"
        Me.rbtEdoCta.Id = 37
        Me.rbtEdoCta.LargeGlyph = CType(resources.GetObject("rbtEdoCta.LargeGlyph"), System.Drawing.Image)
        Me.rbtEdoCta.Name = "rbtEdoCta"
        '
        'rbtIngreso
        '
        Me.rbtIngreso.Caption = "Ingreso del Día"
        Me.rbtIngreso.Id = 38
        Me.rbtIngreso.LargeGlyph = CType(resources.GetObject("rbtIngreso.LargeGlyph"), System.Drawing.Image)
        Me.rbtIngreso.Name = "rbtIngreso"
        '
        'rbtDetalle
        '
        Me.rbtDetalle.Caption = "Detalle de Ingreso"
        Me.rbtDetalle.Id = 39
        Me.rbtDetalle.LargeGlyph = CType(resources.GetObject("rbtDetalle.LargeGlyph"), System.Drawing.Image)
        Me.rbtDetalle.Name = "rbtDetalle"
        '
        'rbtCierreDia
        '
        Me.rbtCierreDia.Caption = "Cierre de Día"
        Me.rbtCierreDia.Id = 40
        Me.rbtCierreDia.LargeGlyph = CType(resources.GetObject("rbtCierreDia.LargeGlyph"), System.Drawing.Image)
        Me.rbtCierreDia.Name = "rbtCierreDia"
        '
        'rbtCierreMes
        '
        Me.rbtCierreMes.Caption = "Cierre de Mes"
        Me.rbtCierreMes.Id = 41
        Me.rbtCierreMes.LargeGlyph = CType(resources.GetObject("rbtCierreMes.LargeGlyph"), System.Drawing.Image)
        Me.rbtCierreMes.Name = "rbtCierreMes"
        '
        'rbtProducto
        '
        Me.rbtProducto.Caption = "Productos"
        Me.rbtProducto.Id = 43
        Me.rbtProducto.LargeGlyph = CType(resources.GetObject("rbtProducto.LargeGlyph"), System.Drawing.Image)
        Me.rbtProducto.Name = "rbtProducto"
        '
        'rbtMarca
        '
        Me.rbtMarca.Caption = "Marcas"
        Me.rbtMarca.Id = 44
        Me.rbtMarca.LargeGlyph = CType(resources.GetObject("rbtMarca.LargeGlyph"), System.Drawing.Image)
        Me.rbtMarca.Name = "rbtMarca"
        '
        'rbtAlmacen
        '
        Me.rbtAlmacen.Caption = "Almacén"
        Me.rbtAlmacen.Id = 45
        Me.rbtAlmacen.LargeGlyph = CType(resources.GetObject("rbtAlmacen.LargeGlyph"), System.Drawing.Image)
        Me.rbtAlmacen.Name = "rbtAlmacen"
        '
        'rbtPrecio
        '
        Me.rbtPrecio.Caption = "Precio de Venta"
        Me.rbtPrecio.Id = 46
        Me.rbtPrecio.LargeGlyph = CType(resources.GetObject("rbtPrecio.LargeGlyph"), System.Drawing.Image)
        Me.rbtPrecio.Name = "rbtPrecio"
        '
        'rbtSalidas
        '
        Me.rbtSalidas.Caption = "Salidas"
        Me.rbtSalidas.Id = 47
        Me.rbtSalidas.LargeGlyph = CType(resources.GetObject("rbtSalidas.LargeGlyph"), System.Drawing.Image)
        Me.rbtSalidas.Name = "rbtSalidas"
        '
        'rbtAjustes
        '
        Me.rbtAjustes.Caption = "Ajustes"
        Me.rbtAjustes.Id = 48
        Me.rbtAjustes.LargeGlyph = CType(resources.GetObject("rbtAjustes.LargeGlyph"), System.Drawing.Image)
        Me.rbtAjustes.Name = "rbtAjustes"
        '
        'rbtConInv
        '
        Me.rbtConInv.Caption = "Consulta Inventario"
        Me.rbtConInv.Id = 49
        Me.rbtConInv.LargeGlyph = CType(resources.GetObject("rbtConInv.LargeGlyph"), System.Drawing.Image)
        Me.rbtConInv.Name = "rbtConInv"
        '
        'rbtConsPrecio
        '
        Me.rbtConsPrecio.Caption = "Consulta de Precio"
        Me.rbtConsPrecio.Id = 50
        Me.rbtConsPrecio.LargeGlyph = CType(resources.GetObject("rbtConsPrecio.LargeGlyph"), System.Drawing.Image)
        Me.rbtConsPrecio.Name = "rbtConsPrecio"
        Me.rbtConsPrecio.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'rbtEtiqueta
        '
        Me.rbtEtiqueta.Caption = "Etiquetar"
        Me.rbtEtiqueta.Id = 51
        Me.rbtEtiqueta.LargeGlyph = CType(resources.GetObject("rbtEtiqueta.LargeGlyph"), System.Drawing.Image)
        Me.rbtEtiqueta.Name = "rbtEtiqueta"
        '
        'rbtCPagos
        '
        Me.rbtCPagos.Caption = "Concepto de Pago"
        Me.rbtCPagos.Id = 52
        Me.rbtCPagos.LargeGlyph = CType(resources.GetObject("rbtCPagos.LargeGlyph"), System.Drawing.Image)
        Me.rbtCPagos.Name = "rbtCPagos"
        '
        'rbtCEgreso
        '
        Me.rbtCEgreso.Caption = "Concepto de Gasto"
        Me.rbtCEgreso.Id = 53
        Me.rbtCEgreso.LargeGlyph = CType(resources.GetObject("rbtCEgreso.LargeGlyph"), System.Drawing.Image)
        Me.rbtCEgreso.Name = "rbtCEgreso"
        '
        'rbtEgreso
        '
        Me.rbtEgreso.Caption = "Gastos"
        Me.rbtEgreso.Id = 54
        Me.rbtEgreso.LargeGlyph = CType(resources.GetObject("rbtEgreso.LargeGlyph"), System.Drawing.Image)
        Me.rbtEgreso.Name = "rbtEgreso"
        '
        'rbtOPago
        '
        Me.rbtOPago.Caption = "Orden de Pago"
        Me.rbtOPago.Id = 55
        Me.rbtOPago.LargeGlyph = CType(resources.GetObject("rbtOPago.LargeGlyph"), System.Drawing.Image)
        Me.rbtOPago.Name = "rbtOPago"
        '
        'rbtEdoCtaPagar
        '
        Me.rbtEdoCtaPagar.Caption = "Estado de Cuenta"
        Me.rbtEdoCtaPagar.Id = 56
        Me.rbtEdoCtaPagar.LargeGlyph = CType(resources.GetObject("rbtEdoCtaPagar.LargeGlyph"), System.Drawing.Image)
        Me.rbtEdoCtaPagar.Name = "rbtEdoCtaPagar"
        '
        'rbtAcuCompr
        '
        Me.rbtAcuCompr.Caption = "Acuse Comp. Egreso"
        Me.rbtAcuCompr.Id = 57
        Me.rbtAcuCompr.LargeGlyph = CType(resources.GetObject("rbtAcuCompr.LargeGlyph"), System.Drawing.Image)
        Me.rbtAcuCompr.Name = "rbtAcuCompr"
        Me.rbtAcuCompr.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'rbtTxTProve
        '
        Me.rbtTxTProve.Caption = "Txt Proveedor (IVA)"
        Me.rbtTxTProve.Id = 58
        Me.rbtTxTProve.LargeGlyph = CType(resources.GetObject("rbtTxTProve.LargeGlyph"), System.Drawing.Image)
        Me.rbtTxTProve.Name = "rbtTxTProve"
        '
        'rbtXLMProve
        '
        Me.rbtXLMProve.Caption = "Xlm Proveedor (ISLR)"
        Me.rbtXLMProve.Id = 59
        Me.rbtXLMProve.LargeGlyph = CType(resources.GetObject("rbtXLMProve.LargeGlyph"), System.Drawing.Image)
        Me.rbtXLMProve.Name = "rbtXLMProve"
        Me.rbtXLMProve.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'rbtRepIVA
        '
        Me.rbtRepIVA.Caption = "Resumen IVA"
        Me.rbtRepIVA.Id = 60
        Me.rbtRepIVA.LargeGlyph = CType(resources.GetObject("rbtRepIVA.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepIVA.Name = "rbtRepIVA"
        '
        'rbtRetIVA
        '
        Me.rbtRetIVA.Caption = "Retención IVA"
        Me.rbtRetIVA.Id = 61
        Me.rbtRetIVA.LargeGlyph = CType(resources.GetObject("rbtRetIVA.LargeGlyph"), System.Drawing.Image)
        Me.rbtRetIVA.Name = "rbtRetIVA"
        '
        'rbtRetISLR
        '
        Me.rbtRetISLR.Caption = "Retención ISLR"
        Me.rbtRetISLR.Id = 62
        Me.rbtRetISLR.LargeGlyph = CType(resources.GetObject("rbtRetISLR.LargeGlyph"), System.Drawing.Image)
        Me.rbtRetISLR.Name = "rbtRetISLR"
        '
        'rbtRepISLR
        '
        Me.rbtRepISLR.Caption = "Resumen ISLR"
        Me.rbtRepISLR.Id = 63
        Me.rbtRepISLR.LargeGlyph = CType(resources.GetObject("rbtRepISLR.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepISLR.Name = "rbtRepISLR"
        '
        'rbtBanco
        '
        Me.rbtBanco.Caption = "Bancos"
        Me.rbtBanco.Id = 64
        Me.rbtBanco.LargeGlyph = CType(resources.GetObject("rbtBanco.LargeGlyph"), System.Drawing.Image)
        Me.rbtBanco.Name = "rbtBanco"
        '
        'rbtCtaBancaria
        '
        Me.rbtCtaBancaria.Caption = "Ctas Bancaria"
        Me.rbtCtaBancaria.Id = 65
        Me.rbtCtaBancaria.LargeGlyph = CType(resources.GetObject("rbtCtaBancaria.LargeGlyph"), System.Drawing.Image)
        Me.rbtCtaBancaria.Name = "rbtCtaBancaria"
        '
        'rbtTarjeta
        '
        Me.rbtTarjeta.Caption = "Tarjetas"
        Me.rbtTarjeta.Id = 66
        Me.rbtTarjeta.LargeGlyph = CType(resources.GetObject("rbtTarjeta.LargeGlyph"), System.Drawing.Image)
        Me.rbtTarjeta.Name = "rbtTarjeta"
        '
        'rbtCheque
        '
        Me.rbtCheque.Caption = "Formato de Cheque"
        Me.rbtCheque.Id = 67
        Me.rbtCheque.LargeGlyph = CType(resources.GetObject("rbtCheque.LargeGlyph"), System.Drawing.Image)
        Me.rbtCheque.Name = "rbtCheque"
        '
        'rbtTrasaccion
        '
        Me.rbtTrasaccion.Caption = "Transacciones"
        Me.rbtTrasaccion.Id = 68
        Me.rbtTrasaccion.LargeGlyph = CType(resources.GetObject("rbtTrasaccion.LargeGlyph"), System.Drawing.Image)
        Me.rbtTrasaccion.Name = "rbtTrasaccion"
        '
        'rbtConciliacion
        '
        Me.rbtConciliacion.Caption = "Conciliación"
        Me.rbtConciliacion.Id = 69
        Me.rbtConciliacion.LargeGlyph = CType(resources.GetObject("rbtConciliacion.LargeGlyph"), System.Drawing.Image)
        Me.rbtConciliacion.Name = "rbtConciliacion"
        '
        'rbtOperaciones
        '
        Me.rbtOperaciones.Caption = "Operaciones con Cheque"
        Me.rbtOperaciones.Id = 70
        Me.rbtOperaciones.LargeGlyph = CType(resources.GetObject("rbtOperaciones.LargeGlyph"), System.Drawing.Image)
        Me.rbtOperaciones.Name = "rbtOperaciones"
        '
        'rbtRelaCheque
        '
        Me.rbtRelaCheque.Caption = "Relación de Cheque"
        Me.rbtRelaCheque.Id = 71
        Me.rbtRelaCheque.LargeGlyph = CType(resources.GetObject("rbtRelaCheque.LargeGlyph"), System.Drawing.Image)
        Me.rbtRelaCheque.Name = "rbtRelaCheque"
        '
        'rbtRelaTransf
        '
        Me.rbtRelaTransf.Caption = "Relación de Transferencia"
        Me.rbtRelaTransf.Id = 72
        Me.rbtRelaTransf.LargeGlyph = CType(resources.GetObject("rbtRelaTransf.LargeGlyph"), System.Drawing.Image)
        Me.rbtRelaTransf.Name = "rbtRelaTransf"
        '
        'rbtReporteX
        '
        Me.rbtReporteX.Caption = "Reporte X"
        Me.rbtReporteX.Id = 73
        Me.rbtReporteX.LargeGlyph = CType(resources.GetObject("rbtReporteX.LargeGlyph"), System.Drawing.Image)
        Me.rbtReporteX.Name = "rbtReporteX"
        '
        'rbtReporteZ
        '
        Me.rbtReporteZ.Caption = "Reporte Z"
        Me.rbtReporteZ.Id = 74
        Me.rbtReporteZ.LargeGlyph = CType(resources.GetObject("rbtReporteZ.LargeGlyph"), System.Drawing.Image)
        Me.rbtReporteZ.Name = "rbtReporteZ"
        '
        'rbtRepArticulo
        '
        Me.rbtRepArticulo.Caption = "Listado de Productos"
        Me.rbtRepArticulo.Id = 75
        Me.rbtRepArticulo.LargeGlyph = CType(resources.GetObject("rbtRepArticulo.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepArticulo.Name = "rbtRepArticulo"
        '
        'rbtRepValor
        '
        Me.rbtRepValor.Caption = "Valorizado de Existencia"
        Me.rbtRepValor.Id = 76
        Me.rbtRepValor.Name = "rbtRepValor"
        '
        'rbtRepMovi
        '
        Me.rbtRepMovi.Caption = "Movimiento Inventario"
        Me.rbtRepMovi.Id = 77
        Me.rbtRepMovi.LargeGlyph = CType(resources.GetObject("rbtRepMovi.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepMovi.Name = "rbtRepMovi"
        '
        'rbtRepReserva
        '
        Me.rbtRepReserva.Caption = "Articulo Reservado"
        Me.rbtRepReserva.Id = 78
        Me.rbtRepReserva.LargeGlyph = CType(resources.GetObject("rbtRepReserva.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepReserva.Name = "rbtRepReserva"
        '
        'rbtLibroINV
        '
        Me.rbtLibroINV.Caption = "Libro de Inventario"
        Me.rbtLibroINV.Id = 79
        Me.rbtLibroINV.LargeGlyph = CType(resources.GetObject("rbtLibroINV.LargeGlyph"), System.Drawing.Image)
        Me.rbtLibroINV.Name = "rbtLibroINV"
        '
        'rbtRepConso
        '
        Me.rbtRepConso.Caption = "Articulo Consolidado"
        Me.rbtRepConso.Id = 80
        Me.rbtRepConso.Name = "rbtRepConso"
        '
        'rbtCosto
        '
        Me.rbtCosto.Caption = "Costo/Margen Rentabilidad"
        Me.rbtCosto.Id = 81
        Me.rbtCosto.Name = "rbtCosto"
        '
        'rbtCostoVta
        '
        Me.rbtCostoVta.Caption = "Detalle Costo de Venta"
        Me.rbtCostoVta.Id = 82
        Me.rbtCostoVta.Name = "rbtCostoVta"
        '
        'rbtDetalleVta
        '
        Me.rbtDetalleVta.Caption = "Detalle de Ventas "
        Me.rbtDetalleVta.Id = 83
        Me.rbtDetalleVta.LargeGlyph = CType(resources.GetObject("rbtDetalleVta.LargeGlyph"), System.Drawing.Image)
        Me.rbtDetalleVta.Name = "rbtDetalleVta"
        '
        'rbtLibroCOM
        '
        Me.rbtLibroCOM.Caption = "Libro de Compras"
        Me.rbtLibroCOM.Id = 84
        Me.rbtLibroCOM.LargeGlyph = CType(resources.GetObject("rbtLibroCOM.LargeGlyph"), System.Drawing.Image)
        Me.rbtLibroCOM.Name = "rbtLibroCOM"
        '
        'rbtComision
        '
        Me.rbtComision.Caption = "Comisiones"
        Me.rbtComision.Id = 85
        Me.rbtComision.LargeGlyph = CType(resources.GetObject("rbtComision.LargeGlyph"), System.Drawing.Image)
        Me.rbtComision.Name = "rbtComision"
        '
        'rbtFacOrd
        '
        Me.rbtFacOrd.Caption = "Analisis Facturas y Pedidos"
        Me.rbtFacOrd.Id = 87
        Me.rbtFacOrd.LargeGlyph = CType(resources.GetObject("rbtFacOrd.LargeGlyph"), System.Drawing.Image)
        Me.rbtFacOrd.Name = "rbtFacOrd"
        '
        'rbtOrdenPen
        '
        Me.rbtOrdenPen.Caption = "Cuentas por cobrar"
        Me.rbtOrdenPen.Id = 89
        Me.rbtOrdenPen.LargeGlyph = CType(resources.GetObject("rbtOrdenPen.LargeGlyph"), System.Drawing.Image)
        Me.rbtOrdenPen.Name = "rbtOrdenPen"
        '
        'rbtLibroVEN
        '
        Me.rbtLibroVEN.Caption = "Libro de Venta"
        Me.rbtLibroVEN.Id = 90
        Me.rbtLibroVEN.LargeGlyph = CType(resources.GetObject("rbtLibroVEN.LargeGlyph"), System.Drawing.Image)
        Me.rbtLibroVEN.Name = "rbtLibroVEN"
        '
        'rbtLisAjusINV
        '
        Me.rbtLisAjusINV.Caption = "Listado Ajuste Inv."
        Me.rbtLisAjusINV.Id = 93
        Me.rbtLisAjusINV.LargeGlyph = CType(resources.GetObject("rbtLisAjusINV.LargeGlyph"), System.Drawing.Image)
        Me.rbtLisAjusINV.Name = "rbtLisAjusINV"
        '
        'rbtIGTF
        '
        Me.rbtIGTF.Caption = "Analisis de IGTF"
        Me.rbtIGTF.Id = 94
        Me.rbtIGTF.LargeGlyph = CType(resources.GetObject("rbtIGTF.LargeGlyph"), System.Drawing.Image)
        Me.rbtIGTF.Name = "rbtIGTF"
        '
        'rbtEstComp
        '
        Me.rbtEstComp.Caption = "Estadística Compra"
        Me.rbtEstComp.Id = 105
        Me.rbtEstComp.Name = "rbtEstComp"
        '
        'BarHeaderItem1
        '
        Me.BarHeaderItem1.Caption = "dfgdfdfgdfg"
        Me.BarHeaderItem1.Id = 110
        Me.BarHeaderItem1.Name = "BarHeaderItem1"
        Me.BarHeaderItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        '
        'rbtDepositos
        '
        Me.rbtDepositos.Caption = "Deposito"
        Me.rbtDepositos.Id = 126
        Me.rbtDepositos.LargeGlyph = CType(resources.GetObject("rbtDepositos.LargeGlyph"), System.Drawing.Image)
        Me.rbtDepositos.Name = "rbtDepositos"
        Me.rbtDepositos.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        '
        'rbtTipoPro
        '
        Me.rbtTipoPro.Caption = "Tipo Producto"
        Me.rbtTipoPro.Id = 127
        Me.rbtTipoPro.LargeGlyph = CType(resources.GetObject("rbtTipoPro.LargeGlyph"), System.Drawing.Image)
        Me.rbtTipoPro.Name = "rbtTipoPro"
        '
        'rbtComi
        '
        Me.rbtComi.Caption = "Comisión"
        Me.rbtComi.Id = 128
        Me.rbtComi.LargeGlyph = CType(resources.GetObject("rbtComi.LargeGlyph"), System.Drawing.Image)
        Me.rbtComi.Name = "rbtComi"
        '
        'rbtHisVetas
        '
        Me.rbtHisVetas.Caption = "Historico Venta"
        Me.rbtHisVetas.Id = 129
        Me.rbtHisVetas.LargeGlyph = CType(resources.GetObject("rbtHisVetas.LargeGlyph"), System.Drawing.Image)
        Me.rbtHisVetas.Name = "rbtHisVetas"
        '
        'rbtPrintFiscal
        '
        Me.rbtPrintFiscal.Caption = "Impresoras"
        Me.rbtPrintFiscal.Id = 132
        Me.rbtPrintFiscal.LargeGlyph = CType(resources.GetObject("rbtPrintFiscal.LargeGlyph"), System.Drawing.Image)
        Me.rbtPrintFiscal.Name = "rbtPrintFiscal"
        '
        'rbtPerfiles
        '
        Me.rbtPerfiles.Caption = "Perfil del Usuario "
        Me.rbtPerfiles.Id = 141
        Me.rbtPerfiles.LargeGlyph = CType(resources.GetObject("rbtPerfiles.LargeGlyph"), System.Drawing.Image)
        Me.rbtPerfiles.Name = "rbtPerfiles"
        '
        'rbtCambioClave
        '
        Me.rbtCambioClave.Caption = "Cambio de Clave"
        Me.rbtCambioClave.Id = 142
        Me.rbtCambioClave.LargeGlyph = CType(resources.GetObject("rbtCambioClave.LargeGlyph"), System.Drawing.Image)
        Me.rbtCambioClave.Name = "rbtCambioClave"
        '
        'rbtAjusteReservas
        '
        Me.rbtAjusteReservas.Caption = "Ajuste de Reservado"
        Me.rbtAjusteReservas.Id = 143
        Me.rbtAjusteReservas.LargeGlyph = CType(resources.GetObject("rbtAjusteReservas.LargeGlyph"), System.Drawing.Image)
        Me.rbtAjusteReservas.Name = "rbtAjusteReservas"
        '
        'rbtMantArch
        '
        Me.rbtMantArch.Caption = "Mantenimiento Arch. Temporal"
        Me.rbtMantArch.Id = 144
        Me.rbtMantArch.LargeGlyph = CType(resources.GetObject("rbtMantArch.LargeGlyph"), System.Drawing.Image)
        Me.rbtMantArch.Name = "rbtMantArch"
        '
        'rbtRespaldo
        '
        Me.rbtRespaldo.Caption = "Respaldos"
        Me.rbtRespaldo.Id = 145
        Me.rbtRespaldo.LargeGlyph = CType(resources.GetObject("rbtRespaldo.LargeGlyph"), System.Drawing.Image)
        Me.rbtRespaldo.Name = "rbtRespaldo"
        '
        'rbtConfiguracion
        '
        Me.rbtConfiguracion.Caption = "Configuración del sistema"
        Me.rbtConfiguracion.Id = 146
        Me.rbtConfiguracion.LargeGlyph = CType(resources.GetObject("rbtConfiguracion.LargeGlyph"), System.Drawing.Image)
        Me.rbtConfiguracion.Name = "rbtConfiguracion"
        '
        'txtPeriodo
        '
        Me.txtPeriodo.Caption = "BarStaticItem1"
        Me.txtPeriodo.Id = 148
        Me.txtPeriodo.Name = "txtPeriodo"
        Me.txtPeriodo.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'txtFecha
        '
        Me.txtFecha.Caption = "BarHeaderItem2"
        Me.txtFecha.Id = 149
        Me.txtFecha.Name = "txtFecha"
        '
        'BarHeaderItem3
        '
        Me.BarHeaderItem3.Caption = "BarHeaderItem3"
        Me.BarHeaderItem3.Id = 4
        Me.BarHeaderItem3.Name = "BarHeaderItem3"
        '
        'rbtCargorEmpl
        '
        Me.rbtCargorEmpl.Caption = "Cargos de Usuarios"
        Me.rbtCargorEmpl.Id = 7
        Me.rbtCargorEmpl.LargeGlyph = CType(resources.GetObject("rbtCargorEmpl.LargeGlyph"), System.Drawing.Image)
        Me.rbtCargorEmpl.Name = "rbtCargorEmpl"
        '
        'rbtControlAsistencia
        '
        Me.rbtControlAsistencia.Caption = "Registro de asistencia"
        Me.rbtControlAsistencia.Id = 8
        Me.rbtControlAsistencia.LargeGlyph = CType(resources.GetObject("rbtControlAsistencia.LargeGlyph"), System.Drawing.Image)
        Me.rbtControlAsistencia.Name = "rbtControlAsistencia"
        '
        'rbtConsultaAsistencia
        '
        Me.rbtConsultaAsistencia.Caption = "Consulta de asistencia"
        Me.rbtConsultaAsistencia.Id = 9
        Me.rbtConsultaAsistencia.LargeGlyph = CType(resources.GetObject("rbtConsultaAsistencia.LargeGlyph"), System.Drawing.Image)
        Me.rbtConsultaAsistencia.Name = "rbtConsultaAsistencia"
        '
        'txtNomUser
        '
        Me.txtNomUser.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.txtNomUser.Caption = "BarStaticItem1"
        Me.txtNomUser.Id = 10
        Me.txtNomUser.Name = "txtNomUser"
        Me.txtNomUser.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'txtValorDivisa
        '
        Me.txtValorDivisa.Caption = "BarStaticItem1"
        Me.txtValorDivisa.Id = 11
        Me.txtValorDivisa.Name = "txtValorDivisa"
        Me.txtValorDivisa.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Ayuda"
        Me.BarButtonItem1.Id = 12
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Licencia"
        Me.BarButtonItem2.Id = 13
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Acerca de"
        Me.BarButtonItem3.Id = 14
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'rbtRepEntrada
        '
        Me.rbtRepEntrada.Caption = "Listado Entrada"
        Me.rbtRepEntrada.Id = 15
        Me.rbtRepEntrada.LargeGlyph = CType(resources.GetObject("rbtRepEntrada.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepEntrada.Name = "rbtRepEntrada"
        '
        'rbtRepSalidas
        '
        Me.rbtRepSalidas.Caption = "Ajustes y salidas"
        Me.rbtRepSalidas.Id = 16
        Me.rbtRepSalidas.LargeGlyph = CType(resources.GetObject("rbtRepSalidas.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepSalidas.Name = "rbtRepSalidas"
        '
        'rbtRepProVen
        '
        Me.rbtRepProVen.Caption = "Productos mas vendidos"
        Me.rbtRepProVen.Id = 17
        Me.rbtRepProVen.LargeGlyph = CType(resources.GetObject("rbtRepProVen.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepProVen.Name = "rbtRepProVen"
        '
        'rbtRepProSinRota
        '
        Me.rbtRepProSinRota.Caption = "Producto sin rotación "
        Me.rbtRepProSinRota.Glyph = CType(resources.GetObject("rbtRepProSinRota.Glyph"), System.Drawing.Image)
        Me.rbtRepProSinRota.Id = 18
        Me.rbtRepProSinRota.LargeGlyph = CType(resources.GetObject("rbtRepProSinRota.LargeGlyph"), System.Drawing.Image)
        Me.rbtRepProSinRota.Name = "rbtRepProSinRota"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Ajustes tesoreria"
        Me.BarButtonItem4.Id = 19
        Me.BarButtonItem4.LargeGlyph = CType(resources.GetObject("BarButtonItem4.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'rbtOrdenDes
        '
        Me.rbtOrdenDes.Caption = "Desincorporación de órdenes"
        Me.rbtOrdenDes.Id = 20
        Me.rbtOrdenDes.LargeGlyph = My.Resources.Resources.desincorporarorden1
        Me.rbtOrdenDes.Name = "rbtOrdenDes"
        '
        'rbtRepProveedo
        '
        Me.rbtRepProveedo.Caption = "Proveedor"
        Me.rbtRepProveedo.Id = 21
        Me.rbtRepProveedo.LargeGlyph = My.Resources.Resources.RepProveedor
        Me.rbtRepProveedo.Name = "rbtRepProveedo"
        '
        'rbtRepDpto
        '
        Me.rbtRepDpto.Caption = "Listado de Departamentos"
        Me.rbtRepDpto.Id = 33
        Me.rbtRepDpto.LargeGlyph = My.Resources.Resources.Dpto
        Me.rbtRepDpto.Name = "rbtRepDpto"
        '
        'rbtFiscal
        '
        Me.rbtFiscal.Caption = "Acceso al Fiscal"
        Me.rbtFiscal.Id = 34
        Me.rbtFiscal.LargeGlyph = My.Resources.Resources.Auditoria
        Me.rbtFiscal.Name = "rbtFiscal"
        '
        'rbInventario
        '
        Me.rbInventario.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup13, Me.RibbonPageGroup12, Me.RibbonPageGroup14, Me.RibbonPageGroup15, Me.RibbonPageGroup30})
        Me.rbInventario.Name = "rbInventario"
        Me.rbInventario.Text = "Inventario"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.rbtConInv)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.ShowCaptionButton = False
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.rbtTipoPro)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.rbtMarca)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.rbtProducto)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.rbtDepositos)
        Me.RibbonPageGroup12.ItemLinks.Add(Me.rbtPrecio)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.ShowCaptionButton = False
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.rbtSalidas)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.rbtAjustes)
        Me.RibbonPageGroup14.ItemLinks.Add(Me.rbtAlmacen)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.ShowCaptionButton = False
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rbtConsPrecio)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.rbtEtiqueta)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.ShowCaptionButton = False
        '
        'RibbonPageGroup30
        '
        Me.RibbonPageGroup30.ItemLinks.Add(Me.rbtLibroINV)
        Me.RibbonPageGroup30.Name = "RibbonPageGroup30"
        '
        'rbCompras
        '
        Me.rbCompras.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup4, Me.RibbonPageGroup8, Me.RibbonPageGroup19, Me.RibbonPageGroup31})
        Me.rbCompras.Name = "rbCompras"
        Me.rbCompras.Text = "Compras"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.rbtproveedor)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.ShowCaptionButton = False
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rbtMercancia)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rbtServicio)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rbtOtras)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.rbtNCProvee)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.rbtDevProvee)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.ShowCaptionButton = False
        '
        'RibbonPageGroup19
        '
        Me.RibbonPageGroup19.ItemLinks.Add(Me.rbtRetIVA)
        Me.RibbonPageGroup19.ItemLinks.Add(Me.rbtRetISLR)
        Me.RibbonPageGroup19.Name = "RibbonPageGroup19"
        Me.RibbonPageGroup19.ShowCaptionButton = False
        '
        'RibbonPageGroup31
        '
        Me.RibbonPageGroup31.ItemLinks.Add(Me.rbtLibroCOM)
        Me.RibbonPageGroup31.Name = "RibbonPageGroup31"
        '
        'rbVentas
        '
        Me.rbVentas.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup5, Me.RibbonPageGroup6, Me.RibbonPageGroup28, Me.RibbonPageGroup32})
        Me.rbVentas.KeyTip = "R"
        Me.rbVentas.Name = "rbVentas"
        Me.rbVentas.Text = "Ventas"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.rbtVender)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.rbtClientes)
        Me.RibbonPageGroup1.KeyTip = "R"
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.ItemLinks.Add(Me.rbtOrdenes)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.rbtFacturar)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.rbtPresupuesto)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.ShowCaptionButton = False
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.ItemLinks.Add(Me.rbtNCFactura)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.rbtNCAbono)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.ShowCaptionButton = False
        '
        'RibbonPageGroup28
        '
        Me.RibbonPageGroup28.ItemLinks.Add(Me.rbtHisVetas)
        Me.RibbonPageGroup28.ItemLinks.Add(Me.rbtComi)
        Me.RibbonPageGroup28.Name = "RibbonPageGroup28"
        '
        'RibbonPageGroup32
        '
        Me.RibbonPageGroup32.ItemLinks.Add(Me.rbtLibroVEN)
        Me.RibbonPageGroup32.Name = "RibbonPageGroup32"
        '
        'rbCtaCobrar
        '
        Me.rbCtaCobrar.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup9, Me.RibbonPageGroup10, Me.RibbonPageGroup11, Me.RibbonPageGroup27})
        Me.rbCtaCobrar.Name = "rbCtaCobrar"
        Me.rbCtaCobrar.Text = "Cuentas por Cobrar"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.rbtEdoCta)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.ShowCaptionButton = False
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.rbtTasaDia)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.rbtIngreso)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.rbtDetalle)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.ShowCaptionButton = False
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.rbtCierreDia)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.rbtCierreMes)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.ShowCaptionButton = False
        '
        'RibbonPageGroup27
        '
        Me.RibbonPageGroup27.ItemLinks.Add(Me.rbdReintegro)
        Me.RibbonPageGroup27.ItemLinks.Add(Me.rbtDevOren)
        Me.RibbonPageGroup27.ItemLinks.Add(Me.rbtDesincNE)
        Me.RibbonPageGroup27.Name = "RibbonPageGroup27"
        '
        'rbCtaPagar
        '
        Me.rbCtaPagar.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup17, Me.RibbonPageGroup16, Me.RibbonPageGroup18})
        Me.rbCtaPagar.Name = "rbCtaPagar"
        Me.rbCtaPagar.Text = "Cuentas por Pagar"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.rbtEdoCtaPagar)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.ShowCaptionButton = False
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.rbtCPagos)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.rbtCEgreso)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.rbtEgreso)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.rbtOPago)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.rbtAcuCompr)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.ShowCaptionButton = False
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.rbtTxTProve)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.rbtXLMProve)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.rbtRepIVA)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.rbtRepISLR)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.ShowCaptionButton = False
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup20, Me.RibbonPageGroup21})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Bancos"
        '
        'RibbonPageGroup20
        '
        Me.RibbonPageGroup20.ItemLinks.Add(Me.rbtBanco)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.rbtCtaBancaria)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.rbtTarjeta)
        Me.RibbonPageGroup20.ItemLinks.Add(Me.rbtCheque)
        Me.RibbonPageGroup20.Name = "RibbonPageGroup20"
        Me.RibbonPageGroup20.ShowCaptionButton = False
        '
        'RibbonPageGroup21
        '
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rbtTrasaccion)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rbtConciliacion)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rbtOperaciones)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rbtRelaCheque)
        Me.RibbonPageGroup21.ItemLinks.Add(Me.rbtRelaTransf)
        Me.RibbonPageGroup21.Name = "RibbonPageGroup21"
        Me.RibbonPageGroup21.ShowCaptionButton = False
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup22, Me.RibbonPageGroup23, Me.RibbonPageGroup24, Me.RibbonPageGroup2})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Reportes"
        '
        'RibbonPageGroup22
        '
        Me.RibbonPageGroup22.ItemLinks.Add(Me.rbtReporteX)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.rbtReporteZ)
        Me.RibbonPageGroup22.ItemLinks.Add(Me.rbtIGTF)
        Me.RibbonPageGroup22.Name = "RibbonPageGroup22"
        Me.RibbonPageGroup22.ShowCaptionButton = False
        '
        'RibbonPageGroup23
        '
        Me.RibbonPageGroup23.ItemLinks.Add(Me.rbtRepArticulo)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.rbtRepMovi)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.rbtRepReserva)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.rbtRepEntrada)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.rbtRepSalidas)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.rbtRepProVen)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.rbtRepProSinRota)
        Me.RibbonPageGroup23.ItemLinks.Add(Me.rbtRepDpto)
        Me.RibbonPageGroup23.Name = "RibbonPageGroup23"
        Me.RibbonPageGroup23.ShowCaptionButton = False
        '
        'RibbonPageGroup24
        '
        Me.RibbonPageGroup24.ItemLinks.Add(Me.rbtDetalleVta)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.rbtComision)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.rbtFacOrd)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.rbtOrdenPen)
        Me.RibbonPageGroup24.ItemLinks.Add(Me.rbtOrdenDes)
        Me.RibbonPageGroup24.Name = "RibbonPageGroup24"
        Me.RibbonPageGroup24.ShowCaptionButton = False
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.rbtRepProveedo)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup29, Me.RibbonPageGroup25, Me.RibbonPageGroup26, Me.RibbonPageGroup33})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Utilitario"
        '
        'RibbonPageGroup29
        '
        Me.RibbonPageGroup29.ItemLinks.Add(Me.rbtRespaldo)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.rbtConfiguracion)
        Me.RibbonPageGroup29.ItemLinks.Add(Me.rbtPrintFiscal)
        Me.RibbonPageGroup29.Name = "RibbonPageGroup29"
        '
        'RibbonPageGroup25
        '
        Me.RibbonPageGroup25.ItemLinks.Add(Me.rbtPerfiles)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.rbtCambioClave)
        Me.RibbonPageGroup25.ItemLinks.Add(Me.rbtCargorEmpl)
        Me.RibbonPageGroup25.Name = "RibbonPageGroup25"
        '
        'RibbonPageGroup26
        '
        Me.RibbonPageGroup26.ItemLinks.Add(Me.rbtAjusteReservas)
        Me.RibbonPageGroup26.ItemLinks.Add(Me.rbtMantArch)
        Me.RibbonPageGroup26.Name = "RibbonPageGroup26"
        '
        'RibbonPageGroup33
        '
        Me.RibbonPageGroup33.ItemLinks.Add(Me.rbtControlAsistencia)
        Me.RibbonPageGroup33.ItemLinks.Add(Me.rbtConsultaAsistencia, True)
        Me.RibbonPageGroup33.Name = "RibbonPageGroup33"
        '
        'RibbonPage4
        '
        Me.RibbonPage4.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup35})
        Me.RibbonPage4.Name = "RibbonPage4"
        Me.RibbonPage4.Text = "Auditoria"
        '
        'RibbonPageGroup35
        '
        Me.RibbonPageGroup35.ItemLinks.Add(Me.rbtFiscal)
        Me.RibbonPageGroup35.Name = "RibbonPageGroup35"
        '
        'RepositoryItemTextEdit1
        '
        Me.RepositoryItemTextEdit1.AutoHeight = False
        Me.RepositoryItemTextEdit1.Name = "RepositoryItemTextEdit1"
        '
        'RepositoryItemTextEdit2
        '
        Me.RepositoryItemTextEdit2.AutoHeight = False
        Me.RepositoryItemTextEdit2.Name = "RepositoryItemTextEdit2"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.txtFecha)
        Me.RibbonStatusBar.ItemLinks.Add(Me.txtPeriodo)
        Me.RibbonStatusBar.ItemLinks.Add(Me.txtNomUser)
        Me.RibbonStatusBar.ItemLinks.Add(Me.txtValorDivisa)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 512)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1010, 32)
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPageHeaders
        Me.XtraTabbedMdiManager1.MdiParent = Me
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'WorkspaceManager1
        '
        Me.WorkspaceManager1.TargetControl = Me
        Me.WorkspaceManager1.TransitionType = PushTransition1
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Frame4.Controls.Add(Me.Text2)
        Me.Frame4.Controls.Add(Me.Label51)
        Me.Frame4.Controls.Add(Me.ProgressBar1)
        Me.Frame4.Location = New System.Drawing.Point(308, 186)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Size = New System.Drawing.Size(310, 78)
        Me.Frame4.TabIndex = 100
        '
        'Text2
        '
        Me.Text2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Text2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Text2.ForeColor = System.Drawing.Color.White
        Me.Text2.Location = New System.Drawing.Point(3, 62)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(304, 14)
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
        'frmMenu
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[True]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 544)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "frmMenu"
        Me.Ribbon = Me.RibbonControl
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Brimetia"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        Me.ClientPanel.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.telegram32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.telegram64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.whatsapp32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.whatsapp64, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.youtube32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.youtube64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tiktok32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tiktok64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.instagram32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.instagram64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Facebook32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Facebook64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Twiter32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Twiter64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
