Imports System.IO
Imports System.Reflection
Imports Xunit
Imports BRIMETIA

''' <summary>
''' Ventas → Facturar pedidos: an order entered in frmPedido goes to Form1 (F9), where it
''' is paid and invoiced on the fiscal printer (the invoice number comes from the printer).
''' Under Mono: a saved order reopens for an instalment, NC Factura and NC Abonos list the
''' document's lines, and the product search opens from Presupuesto and the customer's credit items.
''' </summary>
Public Class VentasTests
    Inherits PruebaPrograma

    Private Caja As Form1

    ''' <summary>A counter of the fiscal printer's memory (Tfhka.mem beside the program; 0 while there is none).</summary>
    Private Shared Function Memoria(clave As String) As Integer
        Dim linea = Bitacora("Tfhka.mem").Split({vbLf, vbCr}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault(Function(l) l.StartsWith(clave & "="))
        Return If(linea Is Nothing, 0, CInt(linea.Substring(clave.Length + 1)))
    End Function

    ''' <summary>
    ''' A new company (HKA80 fiscal printer) with one article (PVP 100, IVA 16, 10 in stock), one customer and
    ''' one card; the user sets the printer's port and firmware in Configuración de impresora. Returns the menu.
    ''' </summary>
    Private Function Empresa() As frmMenu
        NuevaEmpresa()
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 16, 'S', 'I', 10, 1, 'A')",
              "INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, DIRECC1, TIPO_CLIE, COD_EMP, TIPO_PRECIO) VALUES ('000000001', 'V12345678', 'ANA', 'PEREZ', 'LA CANDELARIA', 'N', '00002', 0)",
              "INSERT INTO SUTAR (NOM_TARJ, NOM_BANCO, COD_SUC) VALUES ('VISA', 'BANESCO', '001')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrintFiscal)
        Dim config = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        config.Combo1.Text = "COM1"
        config.Combo3.Text = "Ver_1"
        config.Close()
        Cajas.Textos.Clear()
        Return menu
    End Function

    ''' <summary>
    ''' With the Windows printer, NC Factura opened on invoice 7 (2 units of the article, 232 in all) with its line
    ''' ticked; returns the screen.
    ''' </summary>
    Private Function NotaDeFacturaConImpresoraWindows(menu As frmMenu) As frmDevVtas
        Clic(menu.rbtPrintFiscal)
        BRIMETIA.My.MyProject.Forms.frmConfigPrint.Combo2.Text = "Impresora predeterminada de Windows"
        BRIMETIA.My.MyProject.Forms.frmConfigPrint.Close()
        Ejecutar("INSERT INTO SUFAC (COD_SUC, NRO_FAC, FEC_FAC, T_CLIENTE, CEDULA, NOM_CLIE, MON_VEN, DES_VEN, IMPUESTO, COD_EMP, COD_OPT, CONTROL) VALUES ('001', 7, '" & Today.ToString("yyyy-MM-dd") & "', 'N', 'V12345678', 'ANA PEREZ', 232, 0, 32, '00002', '00002', 1)",
                 "INSERT INTO SUFAC_1 (COD_SUC, NRO_FAC, COD_ARTI, DES_ARTI, TIPO_PRO, CAN_ARTI, PRE_ARTI, P_IMPUESTO, B_IMPUESTO, TIPO_DESC, B_DESC, P_DESC, PVP_BRUTO, PVP_NETO, DESC_ADIC, B_DESC_ADI, TOTAL_NETO, TIPO_DIVI, TASA_CAMB) VALUES ('001', 7, '0000001', 'LENTE DE SOL', 1, 2, 100, 16, 32, 0, 0, 0, 200, 232, 0, 0, 232, 'VEB', 1)")
        Clic(menu.rbtNCFactura)
        Dim nota = BRIMETIA.My.MyProject.Forms.frmDevVtas
        Escribir(nota.Text1, "7")
        nota.Combo1.SelectedIndex = 0
        Evento(Controles(nota.DataGridView1).OfType(Of CheckBox)().First(), "OnClick", EventArgs.Empty)
        Return nota
    End Function

    ''' <summary>Facturar pedidos with an order for the customer and the article entered, not yet saved.</summary>
    Private Function Pedir(menu As frmMenu) As frmPedido
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.CalTotaliza()
        Return p
    End Function

    ''' <summary>
    ''' The order is entered and F9 pressed. Form1 opens modally: the work given runs once its dialog tick
    ''' has returned, so the message boxes it raises get answered.
    ''' </summary>
    Private Sub Facturar(trabajo As Action(Of Form1))
        Dim menu = Empresa()
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is Form1 Then
                                Caja = CType(f, Form1)
                                f.BeginInvoke(New MethodInvoker(Sub() trabajo(Caja)))
                            End If
                        End Sub
        Soltar(Pedir(menu), Keys.F9)
    End Sub

    ''' <summary>The order entered and saved with F10 (its printout closed), nothing paid; returns the menu.</summary>
    Private Function Guardar() As frmMenu
        Dim menu = Empresa()
        Cajas.Dialogo = Sub(f) If TypeOf f Is rpOrdenes Then f.BeginInvoke(New Action(AddressOf f.Close))
        Soltar(Pedir(menu), Keys.F10)
        Return menu
    End Function

    ''' <summary>
    ''' F2 typed on the grid with its new row current, as Enter on a line's last cell leaves it: the grid's key down
    ''' opens the cell for editing, the form's key up clears the order. The grid is painted.
    ''' </summary>
    Private Shared Sub Refrescar(f As Form, grilla As DataGridView)
        grilla.CurrentCell = grilla(0, grilla.RowCount - 1)
        Evento(grilla, "OnKeyDown", New KeyEventArgs(Keys.F2))
        Soltar(f, Keys.F2)
        grilla.DrawToBitmap(New Bitmap(grilla.Width, grilla.Height), grilla.ClientRectangle)
    End Sub

    ''' <summary>Code, description, quantity, price and total of each line of a return's grid.</summary>
    Private Shared Function Lineas(nota As frmDevVtas) As String()
        Return nota.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join(" ", {1, 2, 3, 4, 6}.Select(Function(i) r.Cells(i).FormattedValue))).ToArray()
    End Function

    ''' <summary>The card panel of Form1 with one VISA line of the given amount.</summary>
    Private Shared Sub Tarjeta(f As Form1, monto As String)
        f.Combo3.SelectedIndex = 0
        f.txtdoc_finan.Text = "4111111111111111"
        f.txtcod_valid.Text = "123456"
        Escribir(f.txtmonto, monto)
    End Sub

    <Fact>
    Public Sub FacturarPedido_PagaConTarjetaYEfectivoEImprimeLaFactura()
        Dim lineas = 0
        Dim antes As String = Nothing
        Dim log = Bitacora("Tfhka.log").Length
        Dim impresas = Memoria("Factura")
        Dim cerrado = False
        Facturar(Sub(f)
                     lineas = LineasDibujadas(f.Frame1)
                     antes = CStr(Valor("SELECT ULT_FACT FROM CONTROL"))
                     AddHandler f.FormClosed, Sub() cerrado = True
                     Escribir(f.txtTar, "50")
                     Tarjeta(f, "50")
                     f.txtEfe.Text = "66.00"
                     f.btActualiza.PerformClick()
                 End Sub)
        Esperar(Function() cerrado)
        Assert.Empty(Cajas.Textos)
        Assert.Equal(4, lineas)
        Assert.Equal(50.0, CDbl(Valor("SELECT SUM(MON_PAGO) FROM PAGOS WHERE COD_PAGO = '3'")))
        Assert.Equal(66.0, CDbl(Valor("SELECT SUM(MON_PAGO) FROM PAGOS WHERE COD_PAGO = '1'")))
        Assert.Equal("C", Valor("SELECT STATUS_VTAS FROM SUORD"))
        Assert.Equal(0.0, CDbl(Valor("SELECT SALDO FROM SUORD")))
        Dim factura = CInt(If(antes, "0")) + 1
        Assert.Equal(factura, CInt(Valor("SELECT NRO_FACT FROM SUORD")))
        Assert.Equal(factura, CInt(Valor("SELECT ULT_FACT FROM CONTROL")))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM VENHIS")))
        Assert.Equal(9.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        ' The printer got the invoice and the sale keeps the number the printer moved on to.
        Dim recibido = Bitacora("Tfhka.log").Substring(log)
        Assert.Contains("COM1" & vbTab & "!0000010000" & "00001000" & "0000001 LENTE DE SOL" & vbLf & "COM1" & vbTab & "i02Ref.: " & factura, recibido)
        Assert.Equal(impresas + 1, Memoria("Factura"))
        Assert.Equal(impresas + 1, CInt(Valor("SELECT CONTROL FROM SUORD")))
    End Sub

    ''' <summary>The sale's history row takes the article's model along with its other data.</summary>
    <Fact>
    Public Sub FacturarPedido_HistoriaDeVentasGuardaElModeloDelArticulo()
        Facturar(Sub(f)
                     Ejecutar("UPDATE PRODUCTO SET MODELO = 'AVIATOR'")
                     f.txtEfe.Text = "116.00"
                     f.btActualiza.PerformClick()
                 End Sub)
        Assert.Equal("AVIATOR", Valor("SELECT MODELO FROM VENHIS"))
    End Sub

    <Fact>
    Public Sub Caja_RechazaTarjetaMayorYPagoMayorAlSaldo_YEscCierraSinPagar()
        Dim cerrado = False
        Facturar(Sub(f)
                     AddHandler f.FormClosed, Sub() cerrado = True
                     Escribir(f.txtTar, "50")
                     Tarjeta(f, "60")
                     Tarjeta(f, "50")
                     f.txtEfe.Text = "150.00"
                     f.Pago.Text = "200.00"
                     f.btActualiza.PerformClick()
                     Soltar(f, Keys.Escape)
                 End Sub)
        Esperar(Function() cerrado)
        Assert.Equal({"Monto de tarjetas no puede ser mayor al seleccionado", "Monto del pago seleccionado no puede mayor al saldo"}, Cajas.Textos)
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM PAGOS")))
        Assert.NotEqual("C", Valor("SELECT STATUS_VTAS FROM SUORD"))
    End Sub

    ''' <summary>
    ''' A saved order priced in dollars (rate 40) reopened in the cash form: a credit note of Bs. 40 takes 1 off
    ''' the balance, as the other amounts in bolívares do.
    ''' </summary>
    <Fact>
    Public Sub Caja_NotaDeCreditoEnBolivaresSeConviertePorLaTasa()
        Guardar()
        Ejecutar("UPDATE TASACAM SET DIVISOR = 40", "UPDATE SUORD_1 SET TIPO_DIVI = 'USD'")
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Refrescar(p, p.DataGridView1)
        Escribir(p.txtCodigo, "1")
        p.cmbNroOrden.SelectedIndex = 0
        Dim saldo As String = Nothing
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is Form1 Then
                                Caja = CType(f, Form1)
                                f.BeginInvoke(New MethodInvoker(Sub()
                                                                    Caja.txtDiv.Text = "0.00"
                                                                    Caja.txtNot.Text = "40.00"
                                                                    Caja.Cal_Dif()
                                                                    saldo = Caja.Label21.Text
                                                                    Soltar(Caja, Keys.Escape)
                                                                End Sub))
                            Else
                                f.BeginInvoke(New Action(AddressOf f.Close))
                            End If
                        End Sub
        Soltar(p, Keys.F9)
        Esperar(Function() saldo IsNot Nothing)
        Assert.Equal("115.00", saldo)
    End Sub

    ''' <summary>
    ''' A saved order chosen in the order list reopens with its line, and F9 takes an instalment of 50 in
    ''' cash ("Abonar"); its receipt is closed and Form1 left with Esc.
    ''' </summary>
    <Fact>
    Public Sub FacturarPedido_PedidoGuardadoSeReabreYRecibeUnAbono()
        Guardar()
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Refrescar(p, p.DataGridView1)
        Escribir(p.txtCodigo, "1")
        p.cmbNroOrden.SelectedIndex = 0
        Assert.Equal("0000001", p.DataGridView1(0, 0).Value)
        Assert.Equal("116.00", p.txtTotal.Text)
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is Form1 Then
                                Caja = CType(f, Form1)
                                f.BeginInvoke(New MethodInvoker(Sub()
                                                                    Caja.Combo2.Text = "Abonar"
                                                                    Caja.txtEfe.Text = "50.00"
                                                                    Caja.Pago.Text = "50.00"
                                                                    Caja.btActualiza.PerformClick()
                                                                    Soltar(Caja, Keys.Escape)
                                                                End Sub))
                            Else
                                f.BeginInvoke(New Action(AddressOf f.Close))
                            End If
                        End Sub
        Soltar(p, Keys.F9)
        Assert.Empty(Cajas.Textos)
        Assert.Equal(50.0, CDbl(Valor("SELECT SUM(MON_PAGO) FROM PAGOS WHERE COD_PAGO = '1'")))
        Assert.Equal(66.0, CDbl(Valor("SELECT SALDO FROM SUORD")))
        Assert.Equal("A", Valor("SELECT STATUS_VTAS FROM SUORD"))
    End Sub

    ''' <summary>
    ''' A saved order reopened, its quantity cell clicked (which returns the order's reservation) and raised from 1
    ''' to 2, and saved again (F10): 2 stay reserved.
    ''' </summary>
    <Fact>
    Public Sub FacturarPedido_PedidoModificadoReservaLaNuevaCantidad()
        Guardar()
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Refrescar(p, p.DataGridView1)
        Escribir(p.txtCodigo, "1")
        p.cmbNroOrden.SelectedIndex = 0
        p.DataGridView1.CurrentCell = p.DataGridView1(3, 0)
        Evento(p.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(3, 0))
        Celda(p, p.DataGridView1, 0, 3, "2")
        Soltar(p, Keys.F10)
        Assert.Equal({"Orden Actualizada satisfactoriamente"}, Cajas.Textos)
        Assert.Equal(2.0, CDbl(Valor("SELECT CAN_RESE FROM PRODUCTO")))
    End Sub

    ''' <summary>
    ''' A saved order chosen in the order list, then another customer's code typed with a line and F10: the order
    ''' belongs to the first customer and is left as it was.
    ''' </summary>
    <Fact>
    Public Sub FacturarPedido_PedidoDeOtroClienteNoSeActualiza()
        Guardar()
        Ejecutar("INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, DIRECC1, TIPO_CLIE, COD_EMP, TIPO_PRECIO) VALUES ('000000002', 'V87654321', 'LUIS', 'GOMEZ', 'CHACAO', 'N', '00002', 0)")
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Refrescar(p, p.DataGridView1)
        Escribir(p.txtCodigo, "1")
        p.cmbNroOrden.SelectedIndex = 0
        Escribir(p.txtCodigo, "2")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.CalTotaliza()
        Soltar(p, Keys.F10)
        Assert.Equal({"Pedido que intentas actualizar pertenece a: V12345678-ANA PEREZ", "No se Actualizaron los registros"}, Cajas.Textos)
        Assert.Equal("000000001", Valor("SELECT CLIENTE FROM SUORD"))
    End Sub

    ''' <summary>An article whose stock is all reserved (10 on hand, 12 reserved) is refused on its code.</summary>
    <Fact>
    Public Sub FacturarPedido_ArticuloSinExistenciaDisponibleSeRechaza()
        Dim menu = Empresa()
        Ejecutar("UPDATE PRODUCTO SET CAN_RESE = 12")
        Dim p = Pedir(menu)
        Assert.Equal({"La cantidad es superior a la existencia..."}, Cajas.Textos)
        Assert.Null(p.DataGridView1.Rows(0).Cells(0).Value)
    End Sub

    ''' <summary>
    ''' With the workshop mode switched on in Configuración, its order form saves and prints an order (F10), the
    ''' customer typed again reopens it and F2 clears it.
    ''' </summary>
    <Fact>
    Public Sub FacturarPedidoTaller_PedidoGuardadoSeReabre()
        Dim menu = Empresa()
        Configurar(menu, "28")
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedidoTaller
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.CalTotaliza()
        Cerrar()
        Soltar(p, Keys.F10)
        Escribir(p.txtCodigo, "1")
        Assert.Empty(Cajas.Textos)
        p.cmbNroOrden.SelectedIndex = 0
        Assert.Equal("0000001", p.DataGridView1(0, 0).Value)
        Assert.Equal("116.00", p.txtTotal.Text)
        Refrescar(p, p.DataGridView1)
    End Sub

    ''' <summary>Workshop order: a quantity edited on an earlier line is checked against that line's own stock.</summary>
    <Fact>
    Public Sub FacturarPedidoTaller_CantidadSeComparaConLaExistenciaDeSuLinea()
        Dim menu = Empresa()
        Configurar(menu, "28")
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('0000002', 1, 'ESTUCHE', 10, 16, 'S', 'I', 100, 1, 'A')")
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedidoTaller
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        Celda(p, p.DataGridView1, 1, 0, "0000002")
        Cajas.Textos.Clear()
        Celda(p, p.DataGridView1, 0, 3, "50")
        Assert.Equal({"La cantidad es superior a la existencia..."}, Cajas.Textos)
    End Sub

    ''' <summary>Workshop order: a discount edited on an earlier line is checked against that line's own product limit.</summary>
    <Fact>
    Public Sub FacturarPedidoTaller_DescuentoSeComparaConElLimiteDeSuLinea()
        Dim menu = Empresa()
        Configurar(menu, "28")
        Ejecutar("UPDATE PRODUCTO SET DESCUENTO = 20",
                 "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV, DESCUENTO) VALUES ('0000002', 1, 'ESTUCHE', 10, 16, 'S', 'I', 100, 1, 'A', 0)")
        ' Mono opens the menu unmaximized, so low that the grid shows no line and Mono's grid fails to move to the next.
        menu.Height = 1024
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedidoTaller
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        Celda(p, p.DataGridView1, 1, 0, "0000002")
        Celda(p, p.DataGridView1, 0, 6, "10")
        ' 100 less 10% plus 16%: taken without the supervisor's password.
        Assert.Equal(104.4, CDbl(p.DataGridView1(7, 0).Value))
    End Sub

    ''' <summary>A saved workshop order changed with a second article whose line fails to save keeps its saved total.</summary>
    <Fact>
    Public Sub FacturarPedidoTaller_CambioFallidoNoDejaElPedidoAMedias()
        Dim menu = Empresa()
        Configurar(menu, "28")
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('0000002', 1, 'ESTUCHE', 10, 16, 'S', 'I', 10, 1, 'A')")
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedidoTaller
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.CalTotaliza()
        Cerrar()
        Soltar(p, Keys.F10)
        ' From here the database takes one line per order, so the second line's insert fails.
        Ejecutar("CREATE UNIQUE INDEX SUORD_1_UNA ON SUORD_1 (NRO_ORDEN)")
        Escribir(p.txtCodigo, "1")
        p.cmbNroOrden.SelectedIndex = 0
        Celda(p, p.DataGridView1, 1, 0, "0000002")
        p.CalTotaliza()
        Soltar(p, Keys.F10)
        Assert.Equal(116.0, CDbl(Valor("SELECT MON_VEN FROM SUORD")))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE ACCION = 'REGISTRO MODIFICADO'")))
    End Sub

    ''' <summary>
    ''' In the workshop order form the vehicle catalog filters by a driver's name with an apostrophe, and a click
    ''' on the row takes its plate.
    ''' </summary>
    <Fact>
    Public Sub FacturarPedidoTaller_VehiculoSeFiltraPorConductor()
        Dim menu = Empresa()
        Configurar(menu, "28")
        Ejecutar("INSERT INTO SUVEHI (PLACA, MODELO, MARCA, CONDUCTOR) VALUES ('AB123CD', 'COROLLA', 'TOYOTA', 'PEDRO O''NEIL')",
                 "INSERT INTO SUVEHI (PLACA, MODELO, MARCA, CONDUCTOR) VALUES ('XY987ZW', 'FIESTA', 'FORD', 'ANA PEREZ')")
        Clic(menu.rbtOrdenes)
        Dim placa As String = Nothing
        Dim filas = 0
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(Sub()
                                                            Dim v = CType(f, frmActVehiculo)
                                                            v.ComboBox1.Text = "Conductor"
                                                            v.txtFiltro.Text = "O'NEIL"
                                                            filas = v.Datalista.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow)
                                                            v.Datalista.CurrentCell = v.Datalista(0, 0)
                                                            Evento(v.Datalista, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                                                            placa = v.txtplaca.Text
                                                            v.Close()
                                                        End Sub))
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedidoTaller
        Escribir(p.txtCodigo, "1")
        Evento(p.btVehiculo, "OnClick", EventArgs.Empty)
        Assert.Empty(Cajas.Textos)
        Assert.Equal(1, filas)
        Assert.Equal("AB123CD", placa)
    End Sub

    ''' <summary>A saved workshop order with a vehicle, reopened: the vehicle is looked up once and shows its make and model.</summary>
    <Fact>
    Public Sub FacturarPedidoTaller_PedidoReabiertoBuscaElVehiculoUnaVez()
        Dim menu = Empresa()
        Configurar(menu, "28")
        Ejecutar("INSERT INTO SUVEHI (PLACA, MODELO, MARCA, CONDUCTOR) VALUES ('AB123CD', 'COROLLA', 'TOYOTA', 'ANA PEREZ')")
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedidoTaller
        Escribir(p.txtCodigo, "1")
        p.txtCodPlaca.Text = "AB123CD"
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.CalTotaliza()
        Cerrar()
        Soltar(p, Keys.F10)
        Escribir(p.txtCodigo, "1")
        Dim cambios = 0
        AddHandler p.txtPlaca.TextChanged, Sub() cambios += 1
        p.cmbNroOrden.SelectedIndex = 0
        Assert.Equal("TOYOTA COROLLA", p.txtPlaca.Text)
        ' Once: the make, then the model after it.
        Assert.Equal(2, cambios)
    End Sub

    ''' <summary>NC Factura: the paid order's invoice number and Enter list the invoice's line.</summary>
    <Fact>
    Public Sub NCFactura_ListaLasLineasDeLaFactura()
        Facturar(Sub(f)
                     f.txtEfe.Text = "116.00"
                     f.btActualiza.PerformClick()
                 End Sub)
        Clic(BRIMETIA.My.MyProject.Forms.frmMenu.rbtNCFactura)
        Dim nota = BRIMETIA.My.MyProject.Forms.frmDevVtas
        Escribir(nota.Text1, CStr(Valor("SELECT NRO_FACT FROM SUORD")))
        Assert.Empty(Cajas.Textos)
        Assert.Equal({"0000001 LENTE DE SOL 1 100 116"}, Lineas(nota))
    End Sub

    ''' <summary>
    ''' With the Windows printer, NC Factura on an invoice of 2 units with 1 typed as the quantity returned: the
    ''' note's line keeps the tax of that unit, as its net does, and the unit goes back to stock.
    ''' </summary>
    <Fact>
    Public Sub NCFactura_CantidadParcialGuardaElImpuestoDeLoDevuelto()
        Dim menu = Empresa()
        Dim nota = NotaDeFacturaConImpresoraWindows(menu)
        ' The quantity typed in its cell: Mono keeps the cell read-only that calculo makes writable in a read-only column.
        nota.DataGridView1(3, 0).Value = 1
        nota.DataGridView1.CurrentCell = nota.DataGridView1(3, 0)
        GetType(frmDevVtas).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(nota, {New Message(), Keys.Enter})
        nota.cmdaceptar.PerformClick()
        Assert.Equal(116.0, CDbl(Valor("SELECT PVP_NETO FROM SUNOC_1")))
        Assert.Equal(16.0, CDbl(Valor("SELECT B_IMPUESTO FROM SUNOC_1")))
        Assert.Equal(11.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO")))
    End Sub

    ''' <summary>
    ''' With the Windows printer and a user named PEDRO O'NEIL, NC Factura fails at its audit row: the error is
    ''' shown and the invoice is left without a note or a credit-note mark, so the note can be made again.
    ''' </summary>
    <Fact>
    Public Sub NCFactura_SiFallaNoDejaLaNotaAMedias()
        NuevaEmpresa()
        Ejecutar("UPDATE EMPL SET NOMBRE = 'PEDRO O''NEIL' WHERE COD_EMP = '00002'",
                 "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 16, 'S', 'I', 10, 1, 'A')",
                 "INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, DIRECC1, TIPO_CLIE, COD_EMP, TIPO_PRECIO) VALUES ('000000001', 'V12345678', 'ANA', 'PEREZ', 'LA CANDELARIA', 'N', '00002', 0)")
        Dim menu = Entrar(Cajas)
        Dim nota = NotaDeFacturaConImpresoraWindows(menu)
        Cajas.Textos.Clear()
        nota.cmdaceptar.PerformClick()
        Assert.NotEmpty(Cajas.Textos.Where(Function(t) Not t.StartsWith("Se procede")))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM SUNOC")))
        Assert.True(IsDBNull(Valor("SELECT NOTACRED FROM SUFAC")))
    End Sub

    ''' <summary>NC Abonos: the saved order's number and Enter list its line and total.</summary>
    <Fact>
    Public Sub NCAbonos_ListaLasLineasDelPedido()
        Clic(Guardar().rbtNCAbono)
        Dim nota = BRIMETIA.My.MyProject.Forms.frmDevVtas
        Escribir(nota.Text1, "1")
        Assert.Empty(Cajas.Textos)
        Assert.Equal({"0000001 LENTE DE SOL 1 100 116"}, Lineas(nota))
        Assert.Equal("116", nota.txtneto6.Text)
    End Sub

    ''' <summary>
    ''' Comisiones opens on the user's own sales (DEMO, position INF), though a manager is the last employee: another
    ''' seller's sale of today is not listed, the user's own is.
    ''' </summary>
    <Fact>
    Public Sub Comisiones_ListaSoloLasVentasDelUsuario()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim hoy = Today.ToString("yyyy-MM-dd")
        Ejecutar("INSERT INTO EMPL (COD_EMP, NOMBRE, COD_CAR, STATUS) VALUES ('00009', 'LUIS', 'GER', 'A')",
                 "INSERT INTO VENCOM (NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, PVP_NETO, B_IMPUESTO, COD_EMP) VALUES (7, 7, 201, '" & hoy & "', 116, 16, '00005')",
                 "INSERT INTO VENCOM (NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, PVP_NETO, B_IMPUESTO, COD_EMP) VALUES (8, 8, 201, '" & hoy & "', 116, 16, '00002')")
        Clic(menu.rbtComi)
        Assert.Empty(Cajas.Textos)
        Assert.Equal(8.0, CDbl(Valor("SELECT SUM(NRO_DOC) FROM VENTEMP")))
    End Sub

    ''' <summary>The product button opens the product search in Presupuesto and in the customer's credit items (Clientes).</summary>
    <Fact>
    Public Sub BuscarProducto_AbreLaConsultaEnPresupuestoYEnLosArticulosDelCliente()
        Dim menu = Empresa()
        Clic(menu.rbtPresupuesto)
        Dim presupuesto = BRIMETIA.My.MyProject.Forms.frmpresupuesto
        Escribir(presupuesto.txtCodigo, "1")
        presupuesto.btBusPro.PerformClick()
        Assert.True(BRIMETIA.My.MyProject.Forms.frmconsultaInv.Visible)
        BRIMETIA.My.MyProject.Forms.frmconsultaInv.Close()
        Dim abierta = False
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(Sub()
                                                            CType(f, frmItemFacCred).btBusPro.PerformClick()
                                                            abierta = BRIMETIA.My.MyProject.Forms.frmconsultaInv.Visible
                                                            f.Close()
                                                        End Sub))
        Clic(menu.rbtClientes)
        Dim cliente = BRIMETIA.My.MyProject.Forms.frmcliente
        Escribir(cliente.txtCedula, "12345678")
        cliente.btItemFac.PerformClick()
        Assert.True(abierta)
        Assert.Empty(Cajas.Textos)
    End Sub
End Class
