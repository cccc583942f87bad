' Exercises the work done inside the split forms. The forms are driven by setting controls,
' raising their protected events through Evento and Soltar, and answering modal forms from
' Cajas.Dialogo. Each test then reads the database back with Valor. Lente is the product shared by
' most tests: price 100, 16 percent tax and stock 10, which give the 116 total and the stock limit
' checked below. The Caja field carries the payment form from the dialog handler into the callback
' that reads its total.
Imports System.Reflection
Imports Xunit
Imports BRIMETIA

''' <summary>
''' The jobs of the split forms: the pre-load of a goods receipt, the workshop order sent to
''' payment, the budget in another currency, the customer form's keys and a new customer added from an order.
''' </summary>
Public Class FormulariosDivididosTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' The payment form that F9 on the workshop order opens modally. It is set by the dialog
    ''' handler and read inside the callback posted from there.
    ''' </summary>
    Private Caja As Form1

    ''' <summary>
    ''' Price 100 with IMPUESTO 16 makes 116 with tax. CAN_EXIS 10 is the stock that quantities on
    ''' this product are checked against.
    ''' </summary>
    Private Const Lente = "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 16, 'S', 'I', 10, 1, 'A')"

    <Fact>
    Public Sub CompraMercancia_PreCargaSeGuardaListaCargaYElimina()
        NuevaEmpresa()
        Ejecutar(Lente, "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LABORATORIO ÓPTICO')")
        Dim menu = Entrar(Cajas)
        ' Pre-loads are part of the Operativo setting (row 25 of Configuración), which makes SIPEDPRE.
        Configurar(menu, "25")
        ' The collection Cerrar returns is searched later for forms that opened in the meantime,
        ' here the purchase report.
        Dim reportes = Cerrar()
        Clic(menu.rbtMercancia)
        Dim c = BRIMETIA.My.MyProject.Forms.frmCompMercancia
        c.txtCodProv.Text = "1"
        ' Setting Text does not validate the field, so the validated event is raised directly to
        ' load the supplier.
        Evento(c.txtCodProv, "OnValidated", EventArgs.Empty)
        c.txtFactura.Text = "F-0042" : c.txtControl.Text = "00-0042"
        ' Columns: code, blank, description, quantity 3, cost 10.5, G, discount 0, total 31.5
        ' (which is 3 × 10.5), and tax 16.
        c.DataGridView1.Rows.Add("0000001", Nothing, "LENTE DE SOL", 3, 10.5, "G", 0, 31.5, 16)
        c.btPreCarga.PerformClick()
        Assert.Contains("Pre-Carga ingresada de forma satisfactoria", Cajas.Textos)
        Assert.Contains(reportes, Function(f) TypeOf f Is rpComprasMercancia)
        ' The quantity of the row is stored in SIPEDPRE against the invoice and supplier.
        Assert.Equal(3.0, CDbl(Valor("SELECT CAN_ARTI FROM SIPEDPRE WHERE NRO_FACT = 'F-0042' AND COD_PROV = '00001'")))
        ' The supplier again: the pre-load is offered (answered Yes) and listed.
        c.txtCodProv.Text = "1"
        Evento(c.txtCodProv, "OnValidated", EventArgs.Empty)
        Assert.True(c.Panel7.Visible)
        Assert.Equal("F-0042", CStr(c.DataGridView3.Rows(0).Cells(2).Value))
        ' 36.54 is the row's 31.5 plus 16 percent tax (5.04).
        Assert.Equal(36.54, CDbl(c.DataGridView3.Rows(0).Cells(7).Value))
        ' A double-click on the listed pre-load copies its rows into the main grid and its invoice
        ' number into txtFactura.
        Evento(c.DataGridView3, "OnCellDoubleClick", New DataGridViewCellEventArgs(0, 0))
        Assert.Equal("0000001", CStr(c.DataGridView1.Rows(0).Cells(0).Value))
        Assert.Equal("F-0042", c.txtFactura.Text)
        ' Listed again, selected and deleted.
        Evento(c.txtCodProv, "OnValidated", EventArgs.Empty)
        ' The pre-load row is selected with a click before the delete button acts on it.
        Evento(c.DataGridView3, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
        c.btEliminaPreCarga.PerformClick()
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM SIPEDPRE")))
        ' Once the only pre-load is gone, the panel hides and its grid keeps only the new-row
        ' placeholder.
        Assert.False(c.Panel7.Visible)
        Assert.True(c.DataGridView3.Rows.Cast(Of DataGridViewRow)().All(Function(r) r.IsNewRow))
    End Sub

    <Fact>
    Public Sub PedidoTaller_SeIngresaGuardaElSiniestroYVaAlPago()
        NuevaEmpresa()
        Ejecutar(Lente, "INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, TIPO_CLIE, COD_EMP, TIPO_PRECIO) VALUES ('000000001', 'V12345678', 'ANA', 'PEREZ', 'N', '00002', 0)")
        Dim menu = Entrar(Cajas)
        ' Setting row 28 is switched on before the workshop order is opened.
        Configurar(menu, "28")
        Clic(menu.rbtPrintFiscal)
        Dim impresora = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        impresora.Combo1.Text = "COM1"
        impresora.Combo3.Text = "Ver_1"
        impresora.Close()
        Cajas.Textos.Clear()
        Dim total As String = Nothing
        ' The payment form is caught when it opens. The posted callback reads the total the form
        ' shows and then sends Escape, so that F9 returns.
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is Form1 Then
                                Caja = CType(f, Form1)
                                f.BeginInvoke(New MethodInvoker(Sub()
                                                                    total = Caja.txtTotal.Text
                                                                    Soltar(Caja, Keys.Escape)
                                                                End Sub))
                            End If
                        End Sub
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedidoTaller
        Esperar(Function() p.Visible)
        Escribir(p.txtCodigo, "1")
        p.txtCodPlaca.Text = "AB123CD" : p.txtpoliza.Text = "P-77"
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        ' The totals are worked out explicitly before F9, so the payment form receives the order's
        ' total.
        p.CalTotaliza()
        Soltar(p, Keys.F9)
        ' Waits until the handler has run inside the payment form.
        Esperar(Function() total IsNot Nothing)
        Assert.Empty(Cajas.Textos)
        ' The payment form shows 116, the 100 price plus 16 percent tax, and the same amount is
        ' saved in SUORD.
        Assert.Equal(116.0, CDbl(total))
        Assert.Equal(116.0, CDbl(Valor("SELECT MON_VEN FROM SUORD")))
        ' The insurance policy typed on the order is stored against the vehicle plate.
        Assert.Equal("P-77", Valor("SELECT POLIZA FROM SUASEG WHERE PLACA = 'AB123CD'"))
    End Sub

    <Fact>
    Public Sub Presupuesto_EnOtraMonedaConvierteElPrecio()
        NuevaEmpresa()
        ' The rate row gives a divisor of 4 from USD to VEB.
        Ejecutar(Lente, "INSERT INTO TASACAM (MONEDA_DE, MONEDA_A, DIVISOR) VALUES ('USD', 'VEB', 4)")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPresupuesto)
        Dim p = BRIMETIA.My.MyProject.Forms.frmpresupuesto
        Esperar(Function() p.Visible)
        p.cmbMoneda.SelectedItem = "DOLAR"
        Assert.Equal("Total $", p.Label12.Text)
        ' The rate is shown with three decimals in the current culture's format.
        Assert.Equal("Tasa a " & FormatNumber(4, 3, TriState.False), p.lblTasa.Text)
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        ' Price 100 divided by the rate 4 gives 25 in the chosen currency.
        Assert.Equal(25.0, CDbl(p.DataGridView1.Rows(0).Cells(4).Value))
    End Sub

    <Fact>
    Public Sub Cliente_RespondeASusTeclas()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' Cerrar is called before the keys are pressed, so the forms the keys open are collected
        ' in abiertos.
        Dim abiertos = Cerrar()
        Clic(menu.rbtClientes)
        Dim f = BRIMETIA.My.MyProject.Forms.frmcliente
        Cajas.Textos.Clear()
        Soltar(f, Keys.F12)
        ' F12 on an empty form saves nothing and shows only the load-errors message.
        Assert.Equal({"Existen errores de carga, favor verifique los iconos en rojo"}, Cajas.Textos)
        f.txtNombre.Text = "ANA"
        Soltar(f, Keys.F2)
        Assert.Equal("", f.txtNombre.Text)
        ' No is queued so that the delete asked for by F8 is declined.
        Cajas.Respuestas.Enqueue(DialogResult.No)
        Soltar(f, Keys.F8)
        Assert.Equal("Realmente desea eliminar el registro?", Cajas.Textos.Last())
        Soltar(f, Keys.F3)
        Soltar(f, Keys.F11)
        ' F3 and F11 open the customer lookup and the customer sheet report.
        Assert.Contains(abiertos, Function(d) TypeOf d Is frmConsultaCliente)
        Assert.Contains(abiertos, Function(d) TypeOf d Is rpFichaCliente)
        Soltar(f, Keys.Escape)
        ' Escape hides the customer form.
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub Pedido_ClienteNuevoSeIncluyeYVuelveAlPedido()
        NuevaEmpresa()
        Ejecutar("INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, TIPO_CLIE, COD_EMP, TIPO_PRECIO) VALUES ('000000001', 'V12345678', 'ANA', 'PEREZ', 'N', '00002', 0)")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Cajas.Textos.Clear()
        ' F4 on the order opens the add-customer form. The posted callback fills it and saves it,
        ' then closes it if the form is still showing, so that the key press returns.
        Cajas.Dialogo = Sub(d)
                            d.BeginInvoke(New MethodInvoker(Sub()
                                                                Dim a = CType(d, frmAddCliente)
                                                                a.txtCedClie.Text = "V87654321"
                                                                a.txtNomClie.Text = "LUIS GOMEZ"
                                                                a.txtDirClie.Text = "AV. BOLÍVAR"
                                                                a.btAddClie.PerformClick()
                                                                If a.Visible Then a.Close()
                                                            End Sub))
                        End Sub
        Soltar(p, Keys.F4)
        Assert.Equal({"Cliente incluido satisfactoriamente"}, Cajas.Textos)
        ' The new customer takes the next code after the existing 000000001, and the order picks
        ' that code up.
        Assert.Equal("000000002", p.txtCodigo.Text)
        ' Only the first word of the name typed is stored as NOMB_CLIE.
        Assert.Equal("LUIS", Valor("SELECT NOMB_CLIE FROM DATOCLIE WHERE CODIGO = '000000002'"))
    End Sub

    ''' <summary>Clientes: an ID with no record, entered after another customer was loaded, is saved as a new customer, not over the loaded one.</summary>
    <Fact>
    Public Sub Cliente_CedulaNuevaNoSobrescribeAlClienteCargado()
        NuevaEmpresa()
        Ejecutar("INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NAC_CLIE, NOMB_CLIE, APEL_CLIE, DIRECC1, TELE_HAB, SEXO, TIPO_CLIE) VALUES ('000000007', 'V12345678', 'VENEZOLANO', 'ANA', 'PEREZ', 'CARACAS', '(0212)555-1234', 'F', 'N')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtClientes)
        Dim f = BRIMETIA.My.MyProject.Forms.frmcliente
        ' Typing the bare number finds the customer stored with the "V" prefix and loads code
        ' 000000007.
        Escribir(f.txtCedula, "12345678")
        Assert.Equal("000000007", f.txtcodigo.Text)
        ' A number with no record is typed while the earlier customer is still loaded on the form.
        Escribir(f.txtCedula, "87654321")
        f.txtNombre.Text = "LUIS" : f.txtApellido.Text = "GOMEZ"
        f.btGuarda.PerformClick()
        ' The loaded customer's row keeps its own name, and the new number gets a row of its own.
        Assert.Equal("ANA", Valor("SELECT NOMB_CLIE FROM DATOCLIE WHERE CED_CLIE = 'V12345678'"))
        Assert.Equal("LUIS", Valor("SELECT NOMB_CLIE FROM DATOCLIE WHERE CED_CLIE = 'V87654321'"))
    End Sub

    ''' <summary>Clientes: a passport customer, saved and looked up again, comes back as a passport customer.</summary>
    <Fact>
    Public Sub Cliente_PasaporteVuelveComoPasaporte()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtClientes)
        Dim f = BRIMETIA.My.MyProject.Forms.frmcliente
        f.cmbtipoclie.Text = "Extranjero Pasaporte"
        Escribir(f.txtCedula, "1234567")
        f.txtNombre.Text = "JOHN" : f.txtApellido.Text = "SMITH" : f.txtDireccion.Text = "CARACAS"
        f.txtTelefono.Text = "(0212)555-1234" : f.cmbGenero.Text = "Hombre"
        f.btGuarda.PerformClick()
        ' The type is chosen again before the number is typed, so the lookup searches among
        ' passport customers.
        f.cmbtipoclie.Text = "Extranjero Pasaporte"
        Escribir(f.txtCedula, "1234567")
        Assert.Equal("JOHN", f.txtNombre.Text)
        Assert.Equal("Extranjero Pasaporte", f.cmbtipoclie.Text)
    End Sub

    ''' <summary>Presupuesto: a quantity edited on an earlier line is checked against that line's own stock, and an excess is not kept.</summary>
    <Fact>
    Public Sub Presupuesto_CantidadSeComparaConLaExistenciaDeSuLinea()
        NuevaEmpresa()
        ' The second product has stock 100. If a quantity were checked against the last line
        ' instead of its own, 50 would pass.
        Ejecutar(Lente, "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('0000002', 1, 'ESTUCHE', 10, 16, 'S', 'I', 100, 1, 'A')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPresupuesto)
        Dim p = BRIMETIA.My.MyProject.Forms.frmpresupuesto
        Esperar(Function() p.Visible)
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        Celda(p, p.DataGridView1, 1, 0, "0000002")
        Cajas.Textos.Clear()
        ' 50 is typed on the first line, whose product has stock 10.
        Celda(p, p.DataGridView1, 0, 3, "50")
        Assert.Equal({"La cantidad es superior a la existencia..."}, Cajas.Textos)
        ' The excess quantity is cleared from the cell rather than kept.
        Assert.Null(p.DataGridView1.Rows(0).Cells(3).Value)
    End Sub
End Class
