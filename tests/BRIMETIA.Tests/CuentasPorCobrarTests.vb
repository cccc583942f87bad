Imports Xunit
Imports BRIMETIA

''' <summary>
''' Cuentas por Cobrar under Mono: Estado de Cuenta switches lists and Dev. Pedidos reverses an
''' order, on an order saved in Facturar pedidos (one LENTE DE SOL at 100 + IVA 16, nothing paid, one unit
''' reserved).
''' </summary>
Public Class CuentasPorCobrarTests
    Inherits PruebaPrograma

    ''' <summary>A new company with the saved order, entered after the login (which makes the audit table); returns the menu.</summary>
    Private Function Pedido() As frmMenu
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_RESE, CAN_VTAS, STA_INV) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 16, 'S', 'I', 10, 1, 1, 'A')",
                 "INSERT INTO SUORD (COD_SUC, NRO_ORDEN, TIPO_ORDEN, FEC_ORDEN, FEC_OFREC, T_CLIENTE, NOM_CLIE, CEDULA, MON_VEN, DES_VEN, IMPUESTO, SALDO, COD_EMP, CON_VENT, NRO_CARGA, STATUS_VTAS, CLIENTE) VALUES ('001', 1, 1, GETDATE(), GETDATE(), 'N', 'ANA PEREZ', 'V12345678', 116, 0, 16, 116, '00002', 'A', 0, 'A', '000000001')",
                 "INSERT INTO SUORD_1 (COD_SUC, TIPO_ORDEN, NRO_ORDEN, COD_ARTI, CAN_ARTI, TIP_ARTI, PVP_ARTI, P_IMPUESTO, B_IMPUESTO, TIPO_DESC, B_DESC, P_DESC, PVP_BRUTO, PVP_NETO, TIPO_PRO, DES_ARTI, TIPO_DIVI, TASA_CAMB) VALUES ('001', 1, 1, '0000001', 1, 'N', 100, 16, 16, '0', 0, 0, 100, 116, 1, 'LENTE DE SOL', 'VEB', 1)")
        Return menu
    End Function

    ''' <summary>
    ''' Estado de Cuenta opens on the pending payments and switches to the orders pending invoice, with their columns;
    ''' under Mono one click takes an order for Dezglose de pagos and Esc closes the form.
    ''' </summary>
    <Fact>
    Public Sub EstadoDeCuenta_CambiaALasOrdenesPendientesPorFacturar()
        Dim menu = Pedido()
        Clic(menu.rbtEdoCta)
        Dim estado = BRIMETIA.My.MyProject.Forms.frmEdoCtaCobrar
        estado.cmbTransaccion.Text = "Ordenes Pendiente por Facturas"
        Assert.Empty(Cajas.Textos)
        Assert.Equal({"ORDEN", "CEDULA", "NOM_CLIE", "MON_VEN", "SALDO", "FEC_ORDEN", "FEC_OFREC", "STATUS", "NRO_ENV", "NRO_FACT", "FEC_FACT", "CONTROL"},
                     estado.Datalista.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name))
        Assert.Equal("ANA PEREZ", estado.Datalista(2, 0).Value)
        Assert.Equal(60, estado.Datalista.Columns(11).Width)

        ' One click on the order, as the mouse makes it, takes it for Dezglose de pagos.
        Dim celda = estado.Datalista.GetCellDisplayRectangle(2, 0, False)
        Evento(estado.Datalista, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0))
        Evento(estado.Datalista, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0))
        Dim abiertos = Cerrar()
        estado.btDezglose.PerformClick()
        ' Form1's own check of the fiscal printer, whose port this company has not set, is the only message.
        Assert.Equal({"Error en el puerto de la impresora fiscal, verifique el puerto configurado."}, Cajas.Textos)
        Dim caja = CType(abiertos.Single(), Form1)
        Assert.Equal({"V12345678", "1", "116.00", "OP"}, {caja.Cedula.Text, caja.Label3.Text, caja.Pago.Text, caja.ConVta.Text})

        ' The list reloaded, with no row selected: Esc closes the form and the program goes on.
        estado.cmbTransaccion.Text = "Pagos Pendiente"
        estado.cmbTransaccion.Text = "Ordenes Pendiente por Facturas"
        Soltar(estado, Keys.Escape)
        Assert.True(estado.IsDisposed)
        Assert.True(menu.Visible)
        Assert.Single(Cajas.Textos)
    End Sub

    ''' <summary>
    ''' Estado de Cuenta forgets the order taken in one list when another is chosen: Dezglose de pagos on the
    ''' credit notes, with no row clicked there, only says the list takes no payments.
    ''' </summary>
    <Fact>
    Public Sub EstadoDeCuenta_OtraListaOlvidaElPedidoTomado()
        Clic(Pedido().rbtEdoCta)
        Dim estado = BRIMETIA.My.MyProject.Forms.frmEdoCtaCobrar
        estado.cmbTransaccion.Text = "Ordenes Pendiente por Facturas"
        Dim celda = estado.Datalista.GetCellDisplayRectangle(2, 0, False)
        Evento(estado.Datalista, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0))
        Evento(estado.Datalista, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0))
        estado.cmbTransaccion.Text = "Notas de Crédito"
        estado.btDezglose.PerformClick()
        Assert.Equal({"Transacción no aplicable para efectuar pagos"}, Cajas.Textos)
    End Sub

    ''' <summary>Estado de Cuenta's client filter takes a typed bracket as text: no error box, and no order matches it.</summary>
    <Fact>
    Public Sub EstadoDeCuenta_FiltraElClienteConCorchete()
        Clic(Pedido().rbtEdoCta)
        Dim estado = BRIMETIA.My.MyProject.Forms.frmEdoCtaCobrar
        estado.cmbTransaccion.Text = "Ordenes Pendiente por Facturas"
        estado.cmbFiltro.Text = "Cliente"
        estado.txtFiltro.Text = "ANA ["
        Assert.Empty(Cajas.Textos)
        Assert.Empty(estado.Datalista.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow))
    End Sub

    ''' <summary>
    ''' Estado de Cuenta's detail of the customer lists the pending order, though another customer's invoice with
    ''' the same number has a pending payment, and keeps it for the printout.
    ''' </summary>
    <Fact>
    Public Sub DetalleEdoCta_ListaElPedidoPendiente()
        Dim menu = Pedido()
        Ejecutar("INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, TELE_HAB, TIPO_CLIE) VALUES ('000000001', 'V12345678', 'ANA', 'PEREZ', '0212', 'N')",
                 "INSERT INTO PAGOS (COD_SUC, TIPO_VENTA, NRO_DOCU, NRO_PAGO, MON_PAGO, CED_CLIE) VALUES ('001', 'VD', 1, 1, 50, 'V87654321')")
        Clic(menu.rbtEdoCta)
        Dim estado = BRIMETIA.My.MyProject.Forms.frmEdoCtaCobrar
        estado.cmbTransaccion.Text = "Ordenes Pendiente por Facturas"
        Dim celda = estado.Datalista.GetCellDisplayRectangle(2, 0, False)
        Evento(estado.Datalista, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0))
        Evento(estado.Datalista, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0))
        estado.btEdoCta.PerformClick()
        Dim detalle = BRIMETIA.My.MyProject.Forms.frmDetalleEdoCtaCobrar
        Assert.Empty(Cajas.Textos)
        Assert.Equal({"1", "OT", "OP"}, {0, 1, 2}.Select(Function(i) CStr(detalle.DataGridView1(i, 0).Value)))
        Assert.Equal(116.0, CDbl(Valor("SELECT SALDO FROM S081122 WHERE NRO_DOCU = 1")))
    End Sub

    ''' <summary>
    ''' With the detail of one customer still open, Edo. Cta on another customer's order shows that customer's
    ''' name, order and count, not the first customer's.
    ''' </summary>
    <Fact>
    Public Sub DetalleEdoCta_AbiertoMuestraElOtroCliente()
        Dim menu = Pedido()
        Ejecutar("INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, TELE_HAB, TIPO_CLIE) VALUES ('000000001', 'V12345678', 'ANA', 'PEREZ', '0212', 'N')",
                 "INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, TELE_HAB, TIPO_CLIE) VALUES ('000000002', 'V87654321', 'LUIS', 'DIAZ', '0212', 'N')",
                 "INSERT INTO SUORD (COD_SUC, NRO_ORDEN, TIPO_ORDEN, FEC_ORDEN, FEC_OFREC, T_CLIENTE, NOM_CLIE, CEDULA, MON_VEN, DES_VEN, IMPUESTO, SALDO, COD_EMP, CON_VENT, NRO_CARGA, STATUS_VTAS, CLIENTE) VALUES ('001', 2, 1, GETDATE(), GETDATE(), 'N', 'LUIS DIAZ', 'V87654321', 58, 0, 8, 58, '00002', 'A', 0, 'A', '000000002')")
        Clic(menu.rbtEdoCta)
        Dim estado = BRIMETIA.My.MyProject.Forms.frmEdoCtaCobrar
        estado.cmbTransaccion.Text = "Ordenes Pendiente por Facturas"
        For Each fila In {0, 1}
            Dim celda = estado.Datalista.GetCellDisplayRectangle(2, fila, False)
            Evento(estado.Datalista, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0))
            Evento(estado.Datalista, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, celda.X + 5, celda.Y + 5, 0))
            estado.btEdoCta.PerformClick()
        Next
        Dim detalle = BRIMETIA.My.MyProject.Forms.frmDetalleEdoCtaCobrar
        Assert.Empty(Cajas.Textos)
        Assert.Equal({"V87654321", "LUIS DIAZ", "2", "1"}, {detalle.lblCedula.Text, detalle.lblNombre.Text, CStr(detalle.DataGridView1(0, 0).Value), detalle.lbltems.Text})
    End Sub

    ''' <summary>Dev. Pedidos: the order number and Enter list its line; Aceptar records it and frees its reservation.</summary>
    <Fact>
    Public Sub DevPedidos_ListaYDesincorporaElPedido()
        Clic(Pedido().rbtDevOren)
        Dim devolucion = BRIMETIA.My.MyProject.Forms.frmDesincorOT
        Escribir(devolucion.Text1, "1")
        Assert.Equal("LENTE DE SOL", devolucion.DataGridView1(1, 0).Value)
        devolucion.btAceptar.PerformClick()
        Assert.Equal({"Orden desincorporada satisfactoriamente"}, Cajas.Textos)
        Assert.Equal("D", Valor("SELECT NOTACRED FROM SUORD"))
        Assert.Equal(1.0, CDbl(Valor("SELECT CAN_ARTI FROM SUDESSO1 WHERE COD_ARTI = '0000001'")))
        Assert.Equal(0.0, CDbl(Valor("SELECT CAN_RESE FROM PRODUCTO")))
    End Sub
End Class
