' Tests the inventory screens on a fresh company for each test. Rows are seeded with Ejecutar, the
' user logs in with Entrar, a ribbon item is clicked with Clic, and the screen's fields and
' DataGridView cells are filled the way a user fills them. Each test then reads the result back
' through Valor, the form's grid and the message texts gathered in Cajas.Textos. Cajas.Dialogo
' receives forms that are opened as dialogs, and the handlers use BeginInvoke so that their work
' runs once the dialog is up. Documents are recalled by typing back the number the form offered
' before saving.
Imports System.Reflection
Imports Xunit
Imports BRIMETIA

''' <summary>
''' Inventario: adjustments, exits (Salidas, of a product made in Productos) and
''' entries from the depot (Almacén > Ingreso a Tienda) saved and recalled by number, selling prices
''' changed by Cambio Global, the product lookup's filter and the month close's INVHIS rows, each from its ribbon item as a user works them.
''' </summary>
Public Class InventarioTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Product 0000001 has a stock of 10, a cost of 20, all four prices at 100, a tax of 16 and
    ''' supplier 00001. Most tests start from these figures, so a +5 adjustment gives 15, an exit of
    ''' 3 gives 7 and an entry of 2 gives 12.
    ''' </summary>
    Private Const Producto As String = "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, COSTO, PVP_ARTI, PVP_ARTI1, PVP_ARTI2, PVP_ARTI3, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_RESE, CAN_VTAS, STA_INV, COD_PROV) VALUES ('0000001', 1, 'LENTE DE SOL', 20, 100, 100, 100, 100, 16, 'S', 'I', 10, 0, 1, 'A', '00001')"

    ''' <summary>Cierre de Mes from the menu: Aceptar, then luego if given, then the screen closed.</summary>
    Private Sub CerrarMes(Optional luego As Action(Of frmCierreMes) = Nothing)
        ' The menu is opened first, because the month close is reached only from its ribbon.
        Dim menu = Entrar(Cajas)
        Dim hecho = False
        ' Only frmCierreMes is handled here; any other form passed to Dialogo is left alone.
        ' BeginInvoke queues the clicks to run once the form's loop is running, and hecho is set
        ' last so the wait below ends only after the screen has closed.
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is frmCierreMes Then f.BeginInvoke(Sub()
                                                                                 Dim c = CType(f, frmCierreMes)
                                                                                 c.btAceptar.PerformClick()
                                                                                 ' luego acts on the same open screen after the first
                                                                                 ' Aceptar, which lets a test close a second month
                                                                                 ' without reopening it.
                                                                                 If luego IsNot Nothing Then luego(c)
                                                                                 f.Close()
                                                                                 hecho = True
                                                                             End Sub)
                        End Sub
        Clic(menu.rbtCierreMes)
        ' Without this wait, the assertions would read INVHIS and Cajas before the close has run.
        Esperar(Function() hecho)
    End Sub

    <Fact>
    Public Sub Ajustes_GuardaElAjusteYLoRecuperaPorSuNumero()
        NuevaEmpresa()
        Ejecutar(Producto)
        Dim menu = Entrar(Cajas)
        ' Every form handed to Dialogo is closed as soon as its loop runs, so no dialog blocks the
        ' test.
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtAjustes)
        Dim a = BRIMETIA.My.MyProject.Forms.frmAjusteInv
        ' The number offered for the new document is read before saving, so it can be typed back
        ' later to recall the adjustment.
        Dim numero = a.txtDocumen.Text
        ' Column 0 takes the product code and column 3 the quantity, the same layout used on the
        ' Salidas and Ingreso screens below.
        Celda(a, a.DataGridView1, 0, 0, "0000001")
        Celda(a, a.DataGridView1, 0, 3, "5")
        a.btGuarda.PerformClick()
        ' The adjustment adds its 5 units to the stock of 10.
        Assert.Equal(15.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))

        ' Typing the saved number back in reloads the document without any message, with its line
        ' shown and the grid locked.
        Escribir(a.txtDocumen, numero)
        Assert.Empty(Cajas.Textos)
        Assert.Equal("0000001", a.DataGridView1.Rows(0).Cells(0).Value)
        Assert.Equal(5.0, CDbl(a.DataGridView1.Rows(0).Cells(3).Value))
        Assert.False(a.DataGridView1.Enabled)
    End Sub

    <Fact>
    Public Sub Salidas_BajaLaExistenciaDeUnProductoHechoEnProductosYRecuperaLaSalida()
        NuevaEmpresa()
        ' The supplier row exists so that the product screen has a supplier to accept.
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV, NOM_PROV) VALUES ('00001', 'OPTICAS UNIDAS')")
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtProducto)
        Dim p = BRIMETIA.My.MyProject.Forms.frmActProducto
        Escribir(p.txtCodProv, "1")
        Escribir(p.txtCodAlmacen, "1")
        ' The article code is the one the form proposes after the supplier and depot are entered;
        ' the test reuses it throughout.
        Dim codigo = p.txtCodArticulo.Text
        p.txtDescripcion.Text = "LENTE DE SOL"
        Escribir(p.txtCosto, "20")
        p.btGuarda.PerformClick()
        Assert.Equal("LENTE DE SOL", Valor("SELECT DES_ARTI FROM PRODUCTO WHERE COD_ARTI = '" & codigo & "'"))
        ' A product made on this screen leaves STA_INV NULL, unlike the seeded Producto, whose
        ' value is 'A'.
        Assert.IsType(Of DBNull)(Valor("SELECT STA_INV FROM PRODUCTO WHERE COD_ARTI = '" & codigo & "'"))
        ' Ten units received elsewhere (Compras).
        Ejecutar("UPDATE PRODUCTO SET CAN_EXIS = 10 WHERE COD_ARTI = '" & codigo & "'")

        Clic(menu.rbtSalidas)
        Dim s = BRIMETIA.My.MyProject.Forms.frmSalidasInventario
        Dim numero = s.txtDocumen.Text
        ' The motive is picked by its exact text in the combo.
        s.cmbMotivo.SelectedIndex = s.cmbMotivo.FindStringExact("OBSEQUIO")
        Celda(s, s.DataGridView1, 0, 0, codigo)
        Celda(s, s.DataGridView1, 0, 3, "3")
        s.btGuarda.PerformClick()
        ' The exit of 3 takes the stock from 10 to 7, and the detail row in SALIDA_1 keeps the 3.
        Assert.Equal(7.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '" & codigo & "'")))
        Assert.Equal(3.0, CDbl(Valor("SELECT CANTIDAD FROM SALIDA_1 WHERE COD_ARTI = '" & codigo & "'")))

        Escribir(s.txtDocumen, numero)
        Assert.Equal(codigo, s.DataGridView1.Rows(0).Cells(0).Value)
        ' Recalling the exit also restores its motive.
        Assert.Equal("OBSEQUIO", s.cmbMotivo.Text)
        Assert.Empty(Cajas.Textos)
    End Sub

    ''' <summary>Salidas to a depot of a product kept in two depots: only the chosen depot's stock grows.</summary>
    <Fact>
    Public Sub Salidas_AUnDepositoDeDosSumaSoloAlElegido()
        NuevaEmpresa()
        ' Depot codes '1' and '10' share a leading character, with 5 and 1 units. Only depot '1'
        ' has a name in NOM_CATE under COD_USO '08'.
        Ejecutar(Producto,
                 "INSERT INTO NOM_CATE (COD_USO, COD_DEFI, DESCRIPCIO) VALUES ('08', '1', 'DEPOSITO CENTRAL')",
                 "INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, '0000001', 'LENTE DE SOL', 20, 1, '10')",
                 "INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, '0000001', 'LENTE DE SOL', 20, 5, '1')")
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtSalidas)
        Dim s = BRIMETIA.My.MyProject.Forms.frmSalidasInventario
        ' The depot is chosen by typing its code, 1, rather than by picking a motive.
        Escribir(s.txtCodOpcMot, "1")
        Celda(s, s.DataGridView1, 0, 0, "0000001")
        Celda(s, s.DataGridView1, 0, 3, "2")
        s.btGuarda.PerformClick()
        Assert.Empty(Cajas.Textos)
        ' The exit of 2 takes the product from 10 to 8 and depot '1' from 5 to 7, while depot '10'
        ' keeps its 1.
        Assert.Equal(8.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        Assert.Equal(7.0, CDbl(Valor("SELECT CAN_EXIS FROM DEPOSITOS WHERE COD_ALMACEN = '1'")))
        Assert.Equal(1.0, CDbl(Valor("SELECT CAN_EXIS FROM DEPOSITOS WHERE COD_ALMACEN = '10'")))
    End Sub

    ''' <summary>Salidas of a product with no supplier, price or tax: the exit is saved whole, its header too.</summary>
    <Fact>
    Public Sub Salidas_DeUnProductoSinProveedorNiPrecioGuardaLaSalida()
        NuevaEmpresa()
        ' Supplier, prices and tax are left NULL, so the save has to cope with empty values in
        ' each of them.
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, COSTO, INVENTARIO, CAN_EXIS, CAN_RESE, CAN_VTAS, STA_INV) VALUES ('0000001', 1, 'LENTE DE SOL', 20, 'I', 10, 0, 1, 'A')")
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtSalidas)
        Dim s = BRIMETIA.My.MyProject.Forms.frmSalidasInventario
        Dim numero = s.txtDocumen.Text
        s.cmbMotivo.SelectedIndex = s.cmbMotivo.FindStringExact("OBSEQUIO")
        Celda(s, s.DataGridView1, 0, 0, "0000001")
        Celda(s, s.DataGridView1, 0, 3, "3")
        s.btGuarda.PerformClick()
        Assert.Empty(Cajas.Textos)
        Assert.Equal(7.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        ' Exactly one header row in SALIDA carries the document number, alongside the stock
        ' change.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM SALIDA WHERE NRO_DOC = '" & numero & "'")))
    End Sub

    ''' <summary>Salidas to a depot: a product with no maker or alternate code after one that has them keeps its own, empty.</summary>
    <Fact>
    Public Sub Salidas_ProductoSinCasaNiCodigoAlternoNoTomaLosDelAnterior()
        NuevaEmpresa()
        ' Only the first product has a maker and an alternate code; the second has neither column
        ' set.
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, COSTO, INVENTARIO, CAN_EXIS, CAN_RESE, CAN_VTAS, STA_INV, FABRI_CASA, COD_ALTER) VALUES ('0000001', 1, 'LENTE DE SOL', 20, 'I', 10, 0, 1, 'A', 'ZEISS', 'ALT-1')",
                 "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, COSTO, INVENTARIO, CAN_EXIS, CAN_RESE, CAN_VTAS, STA_INV) VALUES ('0000002', 1, 'ESTUCHE', 5, 'I', 10, 0, 1, 'A')",
                 "INSERT INTO NOM_CATE (COD_USO, COD_DEFI, DESCRIPCIO) VALUES ('08', '1', 'DEPOSITO CENTRAL')")
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtSalidas)
        Dim s = BRIMETIA.My.MyProject.Forms.frmSalidasInventario
        Escribir(s.txtCodOpcMot, "1")
        Celda(s, s.DataGridView1, 0, 0, "0000001")
        Celda(s, s.DataGridView1, 0, 3, "1")
        Celda(s, s.DataGridView1, 1, 0, "0000002")
        Celda(s, s.DataGridView1, 1, 3, "1")
        s.btGuarda.PerformClick()
        Assert.Empty(Cajas.Textos)
        ' The first line keeps its own maker in INVTRA.
        Assert.Equal("ZEISS", Valor("SELECT CASA FROM INVTRA WHERE COD_ARTI = '0000001'"))
        ' The comparison is with an empty string, not DBNull, so the second line's columns must
        ' hold "" and not the previous line's ZEISS or ALT-1.
        Assert.Equal("", Valor("SELECT CASA FROM INVTRA WHERE COD_ARTI = '0000002'"))
        Assert.Equal("", Valor("SELECT FABRI_CASA FROM DEPOSITOS WHERE COD_ARTI = '0000002'"))
        Assert.Equal("", Valor("SELECT COD_ALTER FROM DEPOSITOS WHERE COD_ARTI = '0000002'"))
    End Sub

    ''' <summary>Salidas: voiding a new document that was never saved gives no stock back.</summary>
    <Fact>
    Public Sub Salidas_AnularUnaSalidaSinGuardarNoDevuelveExistencia()
        NuevaEmpresa()
        Ejecutar(Producto)
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtSalidas)
        Dim s = BRIMETIA.My.MyProject.Forms.frmSalidasInventario
        s.cmbMotivo.SelectedIndex = s.cmbMotivo.FindStringExact("OBSEQUIO")
        Celda(s, s.DataGridView1, 0, 0, "0000001")
        Celda(s, s.DataGridView1, 0, 3, "3")
        ' Voiding before any save must leave the stock at its seeded 10.
        s.btAnular.PerformClick()
        Assert.Equal(10.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
    End Sub

    ''' <summary>Salidas: Delete pressed while a quantity is typed in its cell is for the text; the line stays.</summary>
    <Fact>
    Public Sub Salidas_SuprimirAlEscribirEnUnaCeldaNoBorraLaLinea()
        NuevaEmpresa()
        Ejecutar(Producto)
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtSalidas)
        Dim s = BRIMETIA.My.MyProject.Forms.frmSalidasInventario
        Celda(s, s.DataGridView1, 0, 0, "0000001")
        ' The quantity cell is put into edit mode and given text before Delete is sent, so the key
        ' reaches the editing control.
        s.DataGridView1.CurrentCell = s.DataGridView1.Rows(0).Cells(3)
        s.DataGridView1.BeginEdit(False)
        s.DataGridView1.EditingControl.Text = "3"
        Soltar(s, Keys.Delete)
        ' The line's product code is still there, so the whole line was not removed.
        Assert.Equal("0000001", s.DataGridView1.Rows(0).Cells(0).Value)
    End Sub

    ''' <summary>
    ''' Salidas to a branch reprinted on the 80 mm ticket: a line of 3 units of cost 20 prints 3x20, its amount 60
    ''' and a total of 60.
    ''' </summary>
    <Fact>
    Public Sub Salidas_TicketDeTresUnidadesImprimeElCostoUnitarioYElTotal()
        NuevaEmpresa()
        ' COST_PROM 20 is the cost the ticket shows. The branch 002 row in SISUC is the branch
        ' typed in for the exit.
        Ejecutar(Producto, "UPDATE PRODUCTO SET COST_PROM = 20", "INSERT INTO SISUC (COD_SUC, NOM_SUC) VALUES ('002', 'SUCURSAL ESTE')")
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtSalidas)
        Dim s = BRIMETIA.My.MyProject.Forms.frmSalidasInventario
        Dim numero = s.txtDocumen.Text
        s.cmbMotivo.SelectedIndex = s.cmbMotivo.FindStringExact("ENVIO ENTRE SUCURSAL")
        Escribir(s.txtCodOpcMot, "002")
        Celda(s, s.DataGridView1, 0, 0, "0000001")
        Celda(s, s.DataGridView1, 0, 3, "3")
        s.btGuarda.PerformClick()
        ' The document is recalled before printing, so the ticket comes from the saved exit.
        Escribir(s.txtDocumen, numero)
        ' The 80 mm ticket setting; the form keeps it only with a POS default printer, and this machine's is cups-pdf.
        xConfTick = "80"
        ' antes is taken before the click and handed to Impreso, which gives the path of the PDF
        ' that is then read as text.
        Dim antes = Impresos()
        s.btImprimir.PerformClick()
        Dim pdf = Impreso(antes)
        ' pdftotext -layout keeps each printed line as its own text line, so the multiline
        ' patterns below can anchor on ^ and $.
        Dim texto = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Assert.Empty(Cajas.Textos)
        ' 3 units at a cost of 20 print as 3x20, and both total lines show 3 × 20 = 60.
        Assert.Matches("(?m)^3x20$", texto)
        Assert.Matches("(?m)^Total\.+Bs\.60$", texto)
        Assert.Matches("(?m)^TOTAL \.\.\. +Bs\.60$", texto)
    End Sub

    <Fact>
    Public Sub IngresoATienda_PasaDelDepositoALaTiendaYRecuperaLaEntrada()
        NuevaEmpresa()
        Ejecutar(Producto,
                 "INSERT INTO NOM_CATE (COD_USO, COD_DEFI, DESCRIPCIO) VALUES ('08', '1', 'DEPOSITO CENTRAL')",
                 "INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, '0000001', 'LENTE DE SOL', 20, 5, '1')")
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtAlmacen)
        ' Recibir on the depot screen is what opens the entries form.
        Application.OpenForms.OfType(Of frmDepositoInv)().Single().btRecibir.PerformClick()
        Dim e = BRIMETIA.My.MyProject.Forms.frmEntradasInventario
        Dim numero = e.txtDocumen.Text
        Escribir(e.txtCodOpcMot, "1")
        Celda(e, e.DataGridView1, 0, 0, "0000001")
        Celda(e, e.DataGridView1, 0, 3, "2")
        e.btGuarda.PerformClick()
        ' Moving 2 units takes the store from 10 to 12 and the depot from 5 to 3.
        Assert.Equal(12.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        Assert.Equal(3.0, CDbl(Valor("SELECT CAN_EXIS FROM DEPOSITOS WHERE COD_ARTI = '0000001'")))

        Escribir(e.txtDocumen, numero)
        Assert.Equal("0000001", e.DataGridView1.Rows(0).Cells(0).Value)
        ' The depot's name comes from its NOM_CATE row with COD_USO '08'.
        Assert.Equal("DEPOSITO CENTRAL", e.txtDescripcion.Text)
        Assert.Empty(Cajas.Textos)
    End Sub

    ''' <summary>Ingreso a Tienda of a product kept in two depots: the chosen depot's stock is checked and lowered, the other's stays.</summary>
    <Fact>
    Public Sub IngresoATienda_DeUnProductoEnDosDepositosMueveSoloElElegido()
        NuevaEmpresa()
        Ejecutar(Producto,
                 "INSERT INTO NOM_CATE (COD_USO, COD_DEFI, DESCRIPCIO) VALUES ('08', '1', 'DEPOSITO CENTRAL')",
                 "INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, '0000001', 'LENTE DE SOL', 20, 1, '10')",
                 "INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, '0000001', 'LENTE DE SOL', 20, 5, '1')")
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtAlmacen)
        Application.OpenForms.OfType(Of frmDepositoInv)().Single().btRecibir.PerformClick()
        Dim e = BRIMETIA.My.MyProject.Forms.frmEntradasInventario
        Escribir(e.txtCodOpcMot, "1")
        Celda(e, e.DataGridView1, 0, 0, "0000001")
        Celda(e, e.DataGridView1, 0, 3, "2")
        e.btGuarda.PerformClick()
        Assert.Empty(Cajas.Textos)
        Assert.Equal(12.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        ' Only depot '1' is checked and lowered, from 5 to 3. Depot '10', whose code starts with
        ' the same character, keeps its 1.
        Assert.Equal(3.0, CDbl(Valor("SELECT CAN_EXIS FROM DEPOSITOS WHERE COD_ALMACEN = '1'")))
        Assert.Equal(1.0, CDbl(Valor("SELECT CAN_EXIS FROM DEPOSITOS WHERE COD_ALMACEN = '10'")))
    End Sub

    ''' <summary>Ingreso a Tienda of a product with no stock figure: the failed save leaves no detail row or depot change behind, and the screen goes on working.</summary>
    <Fact>
    Public Sub IngresoATienda_UnGuardadoFallidoNoDejaLaEntradaAMedias()
        NuevaEmpresa()
        ' CAN_EXIS NULL on the product is what makes this save fail.
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, INVENTARIO, CAN_EXIS) VALUES ('0000001', 1, 'LENTE DE SOL', 'I', NULL)",
                 "INSERT INTO NOM_CATE (COD_USO, COD_DEFI, DESCRIPCIO) VALUES ('08', '1', 'DEPOSITO CENTRAL')",
                 "INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, '0000001', 'LENTE DE SOL', 20, 5, '1')")
        Dim menu = Entrar(Cajas)
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtAlmacen)
        Application.OpenForms.OfType(Of frmDepositoInv)().Single().btRecibir.PerformClick()
        Dim e = BRIMETIA.My.MyProject.Forms.frmEntradasInventario
        Escribir(e.txtCodOpcMot, "1")
        Celda(e, e.DataGridView1, 0, 0, "0000001")
        Celda(e, e.DataGridView1, 0, 3, "2")
        e.btGuarda.PerformClick()
        ' The failure shows a single message.
        Assert.Single(Cajas.Textos)
        ' No SALIDA_1 or INVTRA row may be left over from the failed save.
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM SALIDA_1")))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM INVTRA")))
        ' Refreshing afterwards must not raise a second message.
        e.btRefresh.PerformClick()
        Assert.Single(Cajas.Textos)
    End Sub

    <Fact>
    Public Sub PrecioDeVenta_TrasUnFiltroSinFilasCambioGlobalSubeYGuardaLosPrecios()
        NuevaEmpresa()
        Ejecutar(Producto)
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrecio)
        Dim a = BRIMETIA.My.MyProject.Forms.frmActualizaPrecio
        ' A filter that matches nothing empties the list; clearing it must fill the list again.
        a.txtCodArti.Text = "9"
        a.txtCodArti.Text = ""
        ' MsgBoxes.Pump runs before the grid is read, as it does after every later step whose
        ' result is checked straight away.
        MsgBoxes.Pump()
        Assert.Equal("0000001", a.Datalista.Rows(0).Cells(0).Value)

        ' With a figure of 10 on the first price column, PVP_ARTI goes from 100 to 110, PVP_ARTI1
        ' stays at 100, and the grid's column 2 shows the new price.
        a.btCambioGlobal.PerformClick()
        a.txtColumnPre0.Text = "10"
        a.Button1.PerformClick()
        a.btActualizarInm.PerformClick()
        MsgBoxes.Pump()
        Assert.Equal({"Cambio Concluido", "Actualización finalizada"}, Cajas.Textos)
        Assert.Equal(110.0, CDbl(Valor("SELECT PVP_ARTI FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        Assert.Equal(100.0, CDbl(Valor("SELECT PVP_ARTI1 FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        Assert.Equal(110.0, CDbl(a.Datalista.Rows(0).Cells(2).Value))
    End Sub

    ''' <summary>Programar with all ten price programs saved: the user is told there is no free one and program ten keeps only its own rows.</summary>
    <Fact>
    Public Sub PrecioDeVenta_ConLosDiezProgramasOcupadosNoMezclaElNuevoConElDecimo()
        NuevaEmpresa()
        Ejecutar(Producto)
        For i = 1 To 10
            ' Tables tmpPreci1 to tmpPreci10 are all created, each with one row priced 100 + i, so
            ' no program number is free.
            Ejecutar("CREATE TABLE tmpPreci" & i & " (COD_SUC nvarchar(5) null, FECHA smalldatetime NULL, COD_ARTI nvarchar(7) NULL, DES_ARTI nvarchar(250) NULL, PVP_ARTI float NULL, PVP_ARTI1 float NULL, PVP_ARTI2 float NULL, PVP_ARTI3 float NULL, TIPO_PRO float NULL, FABRI_CASA nvarchar(10) NULL, COD_PROV nvarchar(5) NULL)",
                     "INSERT INTO tmpPreci" & i & " (COD_SUC, COD_ARTI, DES_ARTI, PVP_ARTI) VALUES ('DEMO', '0000001', 'LENTE DE SOL', " & (100 + i) & ")")
        Next
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrecio)
        Dim a = BRIMETIA.My.MyProject.Forms.frmActualizaPrecio
        Assert.Equal("0000001", a.Datalista.Rows(0).Cells(0).Value)
        a.btPrograma.PerformClick()
        MsgBoxes.Pump()
        Assert.Equal({"No existe programa libre, elimine un programa"}, Cajas.Textos)
        ' Program ten still holds only its own single row after the refusal.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM tmpPreci10")))
    End Sub

    <Fact>
    Public Sub ConsultaInventario_TrasUnFiltroSinFilasVuelveALlenarseYMuestraElProducto()
        NuevaEmpresa()
        Ejecutar(Producto)
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtConInv)
        Dim c = BRIMETIA.My.MyProject.Forms.frmconsultaInv
        ' "ZZ" matches nothing, and "LENTE" must refill the list with the product, whose code is
        ' in column 1.
        c.TextBox1.Text = "ZZ"
        c.TextBox1.Text = "LENTE"
        MsgBoxes.Pump()
        Assert.Equal("0000001", c.Datalista.Rows(0).Cells(1).Value)
        ' Enter in the search box loads the listed product into the detail fields.
        Tecla(c.TextBox1, ChrW(13))
        Assert.Equal("LENTE DE SOL", c.txtDescripcion.Text)
        Assert.Equal("10", c.txtExistencia.Text)
    End Sub

    <Fact>
    Public Sub CierreDeMes_LlevaAlHistoricoLaEntradaDelProductoConExistencia()
        NuevaEmpresa()
        Ejecutar(Producto, "UPDATE PRODUCTO SET COST_PROM = 20")
        CerrarMes()
        Assert.Equal({"Proceso culminado de forma satisfactorio"}, Cajas.Textos)
        ' A product with stock and no earlier INVHIS row enters the history with its 10 units as
        ' entries.
        Assert.Equal(10.0, CDbl(Valor("SELECT CAN_ENTRA FROM INVHIS WHERE COD_ARTI = '0000001'")))
    End Sub

    ''' <summary>Cierre de Mes of a product with stock and a sale this month but no row last month: opening plus entries minus sales equals the closing stock.</summary>
    <Fact>
    Public Sub CierreDeMes_UnProductoConVentasYSinMesAnteriorCuadraEntradasConExistencia()
        NuevaEmpresa()
        ' A sale of 3 units dated today is seeded in VENHIS.
        Ejecutar(Producto, "UPDATE PRODUCTO SET COST_PROM = 20",
                 "INSERT INTO VENHIS (COD_SUC, NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, TIPO_PRO, COD_ARTI, DES_ARTI, CAN_ARTI, PVP_BRUTO, B_DESC, P_IMPUESTO, B_IMPUESTO, PVP_NETO) " &
                 "VALUES ('001', 1, 1, 201, '" & Today.ToString("yyyyMMdd") & "', 1, '0000001', 'LENTE DE SOL', 3, 300, 0, 16, 48, 348)")
        CerrarMes()
        Assert.Equal({"Proceso culminado de forma satisfactorio"}, Cajas.Textos)
        ' With no row for last month, entries are 13 and sales are stored as -3, so 0 + 13 - 3
        ' gives the closing stock of 10.
        Assert.Equal(13.0, CDbl(Valor("SELECT CAN_ENTRA FROM INVHIS WHERE COD_ARTI = '0000001'")))
        Assert.Equal(-3.0, CDbl(Valor("SELECT CAN_SALE FROM INVHIS WHERE COD_ARTI = '0000001'")))
        Assert.Equal(10.0, CDbl(Valor("SELECT CAN_FINAL FROM INVHIS WHERE COD_ARTI = '0000001'")))
    End Sub

    <Fact>
    Public Sub CierreDeMes_DosMesesSeguidosEnLaMismaPantallaLlevanLaExistenciaAlSegundo()
        NuevaEmpresa()
        Ejecutar(Producto, "UPDATE PRODUCTO SET COST_PROM = 20")
        CerrarMes(Sub(c)
                      ' The second close is for next month, given as MM/yyyy, on the screen that
                      ' is still open.
                      c.Text1.Text = Today.AddMonths(1).ToString("MM/yyyy")
                      c.btAceptar.PerformClick()
                  End Sub)
        Assert.Equal({"Proceso culminado de forma satisfactorio", "Proceso culminado de forma satisfactorio"}, Cajas.Textos)
        ' Next month's opening stock must equal this month's close of 10.
        Assert.Equal(10.0, CDbl(Valor("SELECT CAN_INICI FROM INVHIS WHERE COD_ARTI = '0000001' AND DatePart(Month, FECHA) = " & Today.AddMonths(1).Month)))
    End Sub

    <Fact>
    Public Sub CierreDeMes_UnPasoQueFallaDejaElMesAbierto()
        NuevaEmpresa()
        ' A sale line without its product type stops the sales and inventory passes.
        Ejecutar(Producto, "UPDATE PRODUCTO SET COST_PROM = 20",
                 "INSERT INTO VENHIS (COD_SUC, NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, COD_ARTI, DES_ARTI, CAN_ARTI, PVP_BRUTO, B_DESC, P_IMPUESTO, B_IMPUESTO, PVP_NETO) " &
                 "VALUES ('001', 1, 1, 201, '" & Today.ToString("yyyyMMdd") & "', '0000001', 'LENTE DE SOL', 1, 100, 0, 16, 16, 116)")
        CerrarMes()
        Assert.DoesNotContain("Proceso culminado de forma satisfactorio", Cajas.Textos)
        ' MES_PROC for branch 001 must still be the current month after the failed close.
        Assert.Equal(Today.ToString("MM"), Valor("SELECT MES_PROC FROM FECHA WHERE COD_SUC = '001'"))
    End Sub

    <Fact>
    Public Sub TiposDeProducto_UnCodigoQueNoExisteAvisaYLaPantallaSigueBuscando()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtTipoPro)
        Dim t = BRIMETIA.My.MyProject.Forms.frmActAlmacen
        ' Code 9 has no type row, so a message is shown and the field is left at 2.
        Escribir(t.txtCodAlmacen, "9")
        Assert.Equal({"No existe Almacén"}, Cajas.Textos)
        Assert.Equal("2", t.txtCodAlmacen.Text)
        ' A valid code then loads its name without any new message.
        Escribir(t.txtCodAlmacen, "1")
        Assert.Equal("ALMACEN", t.txtAlmacen.Text)
        Assert.Single(Cajas.Textos)
    End Sub

    <Fact>
    Public Sub Depositos_ElDepositoElegidoMuestraSoloSusArticulos()
        NuevaEmpresa()
        ' Depots '1' and '10' each hold a different article.
        Ejecutar("INSERT INTO NOM_CATE (COD_USO, COD_DEFI, DESCRIPCIO) VALUES ('08', '1', 'DEPOSITO CENTRAL')",
                 "INSERT INTO NOM_CATE (COD_USO, COD_DEFI, DESCRIPCIO) VALUES ('08', '10', 'DEPOSITO NORTE')",
                 "INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, '0000001', 'LENTE DE SOL', 20, 5, '1')",
                 "INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, '0000002', 'ESTUCHE', 5, 3, '10')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtAlmacen)
        Dim d = Application.OpenForms.OfType(Of frmDepositoInv)().Single()
        d.cmbAlmacen.SelectedIndex = d.cmbAlmacen.FindStringExact("DEPOSITO CENTRAL")
        ' Choosing DEPOSITO CENTRAL must list only 0000001, not the article held in depot '10'.
        Assert.Equal({"0000001"}, d.Datalista.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
    End Sub

    <Fact>
    Public Sub AjusteDeReservas_UnProductoSinExistenciaNoDetieneLaReconstruccion()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' These rows are added after login and before the screen is opened. Product 0000001 has a
        ' NULL stock and 1 reserved unit. Product 0000002 has 5 reserved units, but only one open
        ' order, with status 'A', for 2 units.
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, INVENTARIO, CAN_EXIS, CAN_RESE) VALUES ('0000001', 1, 'LENTE DE SOL', 'I', NULL, 1)",
                 "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, INVENTARIO, CAN_EXIS, CAN_RESE) VALUES ('0000002', 1, 'ESTUCHE', 'I', 10, 5)",
                 "INSERT INTO SUORD (COD_SUC, NRO_ORDEN, STATUS_VTAS) VALUES ('001', 1, 'A')",
                 "INSERT INTO SUORD_1 (COD_SUC, NRO_ORDEN, COD_ARTI, CAN_ARTI) VALUES ('001', 1, '0000002', 2)")
        Dim hecho = False
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is frmAjusteReservas Then f.BeginInvoke(Sub()
                                                                                      ' Button2 starts the rebuild while the dialog is
                                                                                      ' open, and hecho lets the wait below end once it
                                                                                      ' has closed.
                                                                                      CType(f, frmAjusteReservas).Button2.PerformClick()
                                                                                      f.Close()
                                                                                      hecho = True
                                                                                  End Sub)
                        End Sub
        Clic(menu.rbtAjusteReservas)
        Esperar(Function() hecho)
        Assert.Equal({"Ajuste Culminado Satisfactoramente"}, Cajas.Textos)
        ' The rebuild must reach the second product despite the first one's NULL stock, setting
        ' its reserve from 5 to the 2 ordered.
        Assert.Equal(2.0, CDbl(Valor("SELECT CAN_RESE FROM PRODUCTO WHERE COD_ARTI = '0000002'")))
    End Sub

    <Fact>
    Public Sub DevNotaEntrega_NoDesincorporaDosVecesLaMismaOrden()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' The order is closed with status 'C' and invoiced, has one line of 1 unit, and has one
        ' payment of 116.
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, INVENTARIO, CAN_EXIS, CAN_RESE) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 'I', 10, 0)",
                 "INSERT INTO SUORD (COD_SUC, NRO_ORDEN, FEC_ORDEN, NOM_CLIE, CEDULA, MON_VEN, DES_VEN, SALDO, STATUS_VTAS, NRO_FACT, FEC_FACT) VALUES ('001', 1, GETDATE(), 'ANA PEREZ', 'V12345678', 116, 0, 0, 'C', 5, GETDATE())",
                 "INSERT INTO SUORD_1 (COD_SUC, NRO_ORDEN, COD_ARTI, CAN_ARTI, PVP_ARTI, P_IMPUESTO, B_IMPUESTO, B_DESC, PVP_BRUTO, PVP_NETO, DES_ARTI) VALUES ('001', 1, '0000001', 1, 100, 16, 16, 0, 100, 116, 'LENTE DE SOL')",
                 "INSERT INTO PAGOS (COD_SUC, TIPO_VENTA, NRO_DOCU, NRO_PAGO, MONT_VENTA, MON_PAGO, SALDO, TIPO_PAGO, FEC_PAGO, COD_PAGO) VALUES ('001', 'OT', 1, 1, 116, 116, 0, 'E', GETDATE(), '01')")
        ' The same order is withdrawn twice in a row, each time through the ribbon item.
        For vez = 1 To 2
            Clic(menu.rbtDesincNE)
            Dim d = BRIMETIA.My.MyProject.Forms.frmDesincorOT
            Escribir(d.Text1, "1")
            d.btAceptar.PerformClick()
            MsgBoxes.Pump()
        Next
        ' Only the first attempt succeeds; the second is refused.
        Assert.Equal({"Pedido desincorporado satisfactoriamente", "Orden Desincorporado con Anterioridad"}, Cajas.Textos)
        ' The single unit comes back once, from 10 to 11, and PAGOS gains only one row beside the
        ' seeded payment.
        Assert.Equal(11.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO")))
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM PAGOS")))
    End Sub
End Class
