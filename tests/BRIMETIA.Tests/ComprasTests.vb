' Drives the Compras forms from the main menu and checks both what they show and what they write
' to the database. Each test starts from NuevaEmpresa, seeds rows with Ejecutar and logs in with
' Entrar. Validation events are raised by hand, grid cells are filled through Celda, and the
' buttons are clicked. The tests then assert on the message texts gathered in Cajas.Textos and on
' single values read back with Valor. The expected figures come from a 16% tax on quantity times
' cost and, for foreign currency, a USD to VEB divisor of 4.
Imports System.Reflection
Imports Xunit
Imports BRIMETIA

''' <summary>
''' Compras: a goods receipt in local currency, saved and recalled, a new product typed
''' in its grid, the receipt in dollars, the supplier form, and the services receipt with foreign-currency
''' prices, saved and recalled.
''' </summary>
Public Class ComprasTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Product 0000001 starts with a stock of 10, a cost of 40 and a price of 100, and is taxed at
    ''' 16% on purchases. The receipt tests below derive their stock and cost figures from these
    ''' numbers.
    ''' </summary>
    Private Const Lente = "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, COSTO, IMPUESTO, VTAS_GRAV, COMP_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 40, 16, 'S', 'S', 'I', 10, 1, 'A')"
    ''' <summary>
    ''' The tests type this supplier's code as "1" and later query it as '00001', so they rely on
    ''' the forms padding the code they are given.
    ''' </summary>
    Private Const Laboratorio = "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LABORATORIO ÓPTICO')"

    ''' <summary>Compras > Mercancía opened from the menu with the supplier, invoice and control typed in.</summary>
    Private Function Mercancia(menu As frmMenu) As frmCompMercancia
        Clic(menu.rbtMercancia)
        ' The form is read through its default instance, so the menu click must have shown that
        ' same instance.
        Dim c = BRIMETIA.My.MyProject.Forms.frmCompMercancia
        c.txtCodProv.Text = "1"
        Evento(c.txtCodProv, "OnValidated", EventArgs.Empty)
        c.txtFactura.Text = "F-0042"
        Evento(c.txtFactura, "OnValidated", EventArgs.Empty)
        c.txtControl.Text = "00-0042"
        Evento(c.txtControl, "OnValidated", EventArgs.Empty)
        Return c
    End Function

    <Fact>
    Public Sub CompraMercancia_EnMonedaLocalSeGuardaConExistenciaYCuentaPorPagarYSeBusca()
        NuevaEmpresa()
        Ejecutar(Lente, Laboratorio)
        Dim menu = Entrar(Cajas)
        ' The result is kept so that, after the save, it can be searched for the receipt report.
        Dim reportes = Cerrar()
        Dim c = Mercancia(menu)
        Assert.Empty(Cajas.Textos)
        ' The current cell is placed on the first row before any typing, because Celda fills the
        ' grid starting from that row.
        c.DataGridView1.CurrentCell = c.DataGridView1(0, 0)
        Celda(c, c.DataGridView1, 0, 0, "0000001")
        Celda(c, c.DataGridView1, 0, 3, "3")
        Celda(c, c.DataGridView1, 0, 4, "50")
        ' Three units at 50 give 150, and 16% tax brings it to 174.
        Assert.Equal(174.0, CDbl(c.txtTotal.Text))
        c.btGuarda.PerformClick()
        Assert.Equal({"Recepción ingresada de forma satisfactoria"}, Cajas.Textos)
        Assert.Contains(reportes, Function(f) TypeOf f Is rpComprasMercancia)
        ' The stock goes from 10 to 13, the cost is replaced by the new 50, the receipt's cost
        ' stays at the untaxed 150, and the payable holds the taxed 174.
        Assert.Equal(13.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        Assert.Equal(50.0, CDbl(Valor("SELECT COSTO FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        Assert.Equal(150.0, CDbl(Valor("SELECT COST_MON FROM SIPED WHERE NRO_FACT = 'F-0042'")))
        Assert.Equal(174.0, CDbl(Valor("SELECT NETO FROM CTAPAG WHERE FACTURA = 'F-0042'")))
        ' The saved receipt is recalled by its number.
        c.txtCodProv.Text = "1"
        Evento(c.txtCodProv, "OnValidated", EventArgs.Empty)
        ' Recalling a receipt takes three steps: open the search, type the receipt number, then
        ' confirm.
        c.btBusRecep.PerformClick()
        c.txtRecep.Text = "1"
        c.btBusRecepcion.PerformClick()
        Assert.Equal("LENTE DE SOL", c.DataGridView1(2, 0).Value)
        Assert.Equal(174.0, CDbl(c.txtTotal.Text))
    End Sub

    <Fact>
    Public Sub CompraMercancia_ElKardexLlevaLoRecibidoYF9LaAnula()
        NuevaEmpresa()
        Ejecutar(Lente, Laboratorio)
        Dim menu = Entrar(Cajas)
        ' Nothing here is printed, so the collected reports are not kept.
        Cerrar()
        Dim c = Mercancia(menu)
        c.DataGridView1.CurrentCell = c.DataGridView1(0, 0)
        Celda(c, c.DataGridView1, 0, 0, "0000001")
        Celda(c, c.DataGridView1, 0, 3, "3")
        Celda(c, c.DataGridView1, 0, 4, "50")
        c.btGuarda.PerformClick()
        ' The inventory movement holds the 3 received at their cost, not the stock after it.
        Assert.Equal(3.0, CDbl(Valor("SELECT CAN_ARTI FROM INVTRA WHERE NRO_FAC = 'F-0042'")))
        Assert.Equal(50.0, CDbl(Valor("SELECT COSTO FROM INVTRA WHERE NRO_FAC = 'F-0042'")))
        ' Recalled and voided with its shortcut, [F9] as the button says.
        c.txtCodProv.Text = "1"
        Evento(c.txtCodProv, "OnValidated", EventArgs.Empty)
        c.btBusRecep.PerformClick()
        c.txtRecep.Text = "1"
        c.btBusRecepcion.PerformClick()
        ' The texts are cleared so that only the message from the void is checked.
        Cajas.Textos.Clear()
        Soltar(c, Keys.F9)
        Assert.Contains("Proceso de anulación concluida satisfactoriamente", Cajas.Textos)
        ' Voiding takes the 3 received back out of the stock, so 13 returns to 10.
        Assert.Equal(10.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
    End Sub

    <Fact>
    Public Sub CompraMercancia_RecepcionInexistenteSeAvisaSinBorrarLoEscrito()
        NuevaEmpresa()
        Ejecutar(Laboratorio)
        Dim c = Mercancia(Entrar(Cajas))
        c.btBusRecep.PerformClick()
        c.txtRecep.Text = "5"
        c.btBusRecepcion.PerformClick()
        Assert.Equal({"Recepción de mercancía no existe"}, Cajas.Textos)
        ' The invoice typed before the failed search is still in its box.
        Assert.Equal("F-0042", c.txtFactura.Text)
    End Sub

    <Fact>
    Public Sub CompraMercancia_ProductoNuevoSeDescribeEnLaGrilla()
        NuevaEmpresa()
        Ejecutar(Laboratorio)
        Dim c = Mercancia(Entrar(Cajas))
        c.DataGridView1.CurrentCell = c.DataGridView1(0, 0)
        Celda(c, c.DataGridView1, 0, 0, "LN-01")
        ' An unknown code sends the cursor straight to the description column, 2, instead of
        ' filling the row.
        Assert.Equal(2, c.DataGridView1.CurrentCell.ColumnIndex)
        Celda(c, c.DataGridView1, 0, 2, "LENTE NUEVO")
        ' The typed code is saved as COD_ALTER, and the description becomes the new product's
        ' DES_ARTI.
        Assert.Equal("LENTE NUEVO", Valor("SELECT DES_ARTI FROM PRODUCTO WHERE COD_ALTER = 'LN-01'"))
        Assert.Equal(3, c.DataGridView1.CurrentCell.ColumnIndex)
    End Sub

    <Fact>
    Public Sub CompraMercancia_EnDolaresConvierteElCostoYLaCuentaPorPagar()
        NuevaEmpresa()
        ' With a divisor of 4, one dollar is taken as 4 in local currency.
        Ejecutar(Lente, Laboratorio, "INSERT INTO TASACAM (MONEDA_DE, MONEDA_A, DIVISOR) VALUES ('USD', 'VEB', 4)")
        Dim menu = Entrar(Cajas)
        Dim reportes = Cerrar()
        Dim c = Mercancia(menu)
        c.cmbMoneda.SelectedItem = "DOLAR"
        Assert.Empty(Cajas.Textos)
        Assert.Equal("Total $", c.Label12.Text)
        ' The expected text is built with the same FormatNumber call, 3 decimals and no forced
        ' leading digit, so it follows the current culture.
        Assert.Equal("Tasa a " & FormatNumber(4, 3, TriState.False), c.lblTasa.Text)
        c.DataGridView1.CurrentCell = c.DataGridView1(0, 0)
        Celda(c, c.DataGridView1, 0, 0, "0000001")
        ' In dollars, the product's stored cost of 40 is shown as 40 / 4 = 10.
        Assert.Equal(10.0, CDbl(c.DataGridView1(4, 0).Value))
        Celda(c, c.DataGridView1, 0, 3, "3")
        Celda(c, c.DataGridView1, 0, 4, "10")
        c.btGuarda.PerformClick()
        Assert.Equal({"Recepción ingresada de forma satisfactoria"}, Cajas.Textos)
        Assert.Equal(13.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
        Assert.Equal(4.0, CDbl(Valor("SELECT TASA_CAMB FROM SIPED WHERE NRO_FACT = 'F-0042'")))
        ' Three units at 10 dollars give 30, and 16% tax makes 34.8. Times 4 that is 139.2, so the
        ' payable is kept in local currency while the receipt stores the rate.
        Assert.Equal(139.2, CDbl(Valor("SELECT NETO FROM CTAPAG WHERE FACTURA = 'F-0042'")))
    End Sub

    <Fact>
    Public Sub Proveedor_SeGuardaConSuMoneda()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtproveedor)
        Dim p = BRIMETIA.My.MyProject.Forms.frmProveedor
        Assert.Empty(Cajas.Textos)
        p.txtNomProv.Text = "LABORATORIO ÓPTICO"
        p.txtCedPro.Text = "J123456789"
        p.txtDirProv.Text = "AV. BOLÍVAR"
        p.btAddProv.PerformClick()
        Assert.Equal({"Registro actualizado satisfactoriamente"}, Cajas.Textos)
        ' No currency is chosen on the form, and the supplier is saved with VEB.
        Assert.Equal("VEB", Valor("SELECT TIP_DIVISA FROM PROVEEDO WHERE COD_PROV = '00001'"))
    End Sub

    <Fact>
    Public Sub Proveedores_NuevoGuardaTipoYExpresionFiscal()
        NuevaEmpresa()
        Clic(Entrar(Cajas).rbtproveedor)
        Dim p = BRIMETIA.My.MyProject.Forms.frmProveedor
        p.btNuevo.PerformClick()
        p.txtNomProv.Text = "LABORATORIO ÓPTICO"
        p.txtCedPro.Text = "J123456789"
        p.txtDirProv.Text = "AV. BOLÍVAR"
        p.btAddProv.PerformClick()
        ' TIPO_CLIE takes the letter J that the RIF was typed with.
        Assert.Equal("J", Valor("SELECT TIPO_CLIE FROM PROVEEDO WHERE COD_PROV = '00001'"))
        Assert.Equal("V", Valor("SELECT EXP_FISCAL FROM PROVEEDO WHERE COD_PROV = '00001'"))
    End Sub

    <Fact>
    Public Sub Proveedores_EliminarSinPrivilegioNoBorra()
        NuevaEmpresa()
        ' The test expects the logged-in user to be 00002, the user stripped of the delete
        ' privilege here.
        Ejecutar(Laboratorio, "UPDATE CLAVE SET ELIMINAR = 'N' WHERE USUARIO = '00002'")
        Clic(Entrar(Cajas).rbtproveedor)
        Dim p = BRIMETIA.My.MyProject.Forms.frmProveedor
        Escribir(p.txtCodigo, "1")
        p.btEliminar.PerformClick()
        Assert.Equal({"Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema..."}, Cajas.Textos)
        ' A count of 1 shows the row survived the refused delete.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM PROVEEDO WHERE COD_PROV = '00001'")))
    End Sub

    <Fact>
    Public Sub CompraServicios_ConPreciosEnDivisaSeGuardaEnMonedaLocalYSeBusca()
        NuevaEmpresa()
        Ejecutar(Laboratorio, "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, COSTO, IMPUESTO, VTAS_GRAV, COMP_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('9000001', 9, 'MONTAJE', 20, 5, 16, 'S', 'S', 'S', 0, 1, 'A')",
                 "INSERT INTO TASACAM (MONEDA_DE, MONEDA_A, DIVISOR) VALUES ('USD', 'VEB', 4)")
        Dim menu = Entrar(Cajas)
        ' Prices in foreign currency are row 22 of Configuración.
        Configurar(menu, "22")
        Dim reportes = Cerrar()
        Clic(menu.rbtServicio)
        Dim s = BRIMETIA.My.MyProject.Forms.frmCompServicios
        Escribir(s.txtCodProv, "1")
        ' Validated is not raised for these boxes, and the assertions below do not depend on it.
        s.txtFactura.Text = "S-0007" : s.txtControl.Text = "00-0007"
        s.DataGridView1.CurrentCell = s.DataGridView1(0, 0)
        Celda(s, s.DataGridView1, 0, 0, "9000001")
        ' The receipt is in bolívares: the stored cost of 5 dollars shows at the dollar's rate of 4, and 30 is kept as 7.5.
        Assert.Equal(20.0, CDbl(s.DataGridView1(4, 0).Value))
        Celda(s, s.DataGridView1, 0, 3, "2")
        Celda(s, s.DataGridView1, 0, 4, "30")
        s.btGuarda.PerformClick()
        Assert.Equal({"Recepción ingresada de forma satisfactoria"}, Cajas.Textos)
        Assert.Contains(reportes, Function(f) TypeOf f Is rpComprasServicio)
        Assert.Equal(7.5, CDbl(Valor("SELECT COSTO FROM PRODUCTO WHERE COD_ARTI = '9000001'")))
        ' Two units at 30 give 60, and 16% tax brings the payable to 69.6. Both the total and the
        ' payable are in local currency.
        Assert.Equal(69.6, CDbl(Valor("SELECT NETO FROM CTAPAG WHERE FACTURA = 'S-0007'")))
        ' The saved receipt is recalled by its number.
        Escribir(s.txtCodProv, "1")
        s.btBusRecep.PerformClick()
        s.txtRecep.Text = "1"
        s.btBusRecepcion.PerformClick()
        Assert.Equal("MONTAJE", s.DataGridView1(2, 0).Value)
        ' The recalled total matches the saved payable of 69.6.
        Assert.Equal(69.6, CDbl(s.txtTotal.Text))
    End Sub

    <Fact>
    Public Sub CompraServicios_RecepcionInexistenteNoBorraLoEscrito()
        NuevaEmpresa()
        Ejecutar(Laboratorio)
        Clic(Entrar(Cajas).rbtServicio)
        Dim s = BRIMETIA.My.MyProject.Forms.frmCompServicios
        Escribir(s.txtCodProv, "1")
        s.txtFactura.Text = "S-0007"
        s.btBusRecep.PerformClick()
        s.txtRecep.Text = "5"
        s.btBusRecepcion.PerformClick()
        ' For services, a missing receipt gives a different message from the goods form.
        Assert.Equal({"Recepción de mercancía anulada o no pertenece a entrada por servicio"}, Cajas.Textos)
        Assert.Equal("S-0007", s.txtFactura.Text)
    End Sub

    <Fact>
    Public Sub CompraServicios_F9PideAnularLaRecepcion()
        NuevaEmpresa()
        Clic(Entrar(Cajas).rbtServicio)
        Dim s = BRIMETIA.My.MyProject.Forms.frmCompServicios
        Cajas.Textos.Clear()
        ' [F9] as the button says; the question is answered No.
        Cajas.Respuestas.Enqueue(DialogResult.No)
        Soltar(s, Keys.F9)
        ' The expected text keeps its trailing space, because Assert.Equal compares the collection
        ' exactly.
        Assert.Equal({"ADVERTENCIA... Estas seguro de anular la compra del proveedor? "}, Cajas.Textos)
    End Sub

    <Fact>
    Public Sub CompraServicios_ServicioNuevoSeAceptaEnLaEntrada()
        NuevaEmpresa()
        Ejecutar(Laboratorio)
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtServicio)
        Dim s = BRIMETIA.My.MyProject.Forms.frmCompServicios
        Escribir(s.txtCodProv, "1")
        s.DataGridView1.CurrentCell = s.DataGridView1(0, 0)
        Celda(s, s.DataGridView1, 0, 0, "SV-01")
        Celda(s, s.DataGridView1, 0, 2, "MONTAJE NUEVO")
        ' The code is read back from the grid rather than reused as "SV-01", so the test follows
        ' whatever code the form assigned.
        Dim codigo = CStr(s.DataGridView1(0, 0).Value)
        ' Typed again, the service just registered is taken, not refused as an inventory product.
        Celda(s, s.DataGridView1, 1, 0, codigo)
        Assert.Empty(Cajas.Textos)
        Assert.Equal("MONTAJE NUEVO", s.DataGridView1(2, 1).Value)
    End Sub

    <Fact>
    Public Sub CompraMercancia_ConFactorDeGananciaSobre100PreciaAlCostoPorElFactor()
        NuevaEmpresa()
        ' A profit factor of 150% makes the price 2.5 times the cost, as the product form computes it.
        Ejecutar(Lente, Laboratorio, "UPDATE CONTROL SET PVPFactor = 150")
        Dim menu = Entrar(Cajas)
        Cerrar()
        Dim c = Mercancia(menu)
        c.DataGridView1.CurrentCell = c.DataGridView1(0, 0)
        Celda(c, c.DataGridView1, 0, 0, "0000001")
        Celda(c, c.DataGridView1, 0, 3, "3")
        Celda(c, c.DataGridView1, 0, 4, "50")
        c.btGuarda.PerformClick()
        ' The new cost of 50 times 2.5 gives 125. The factor is applied to the received cost, not
        ' to the old cost of 40.
        Assert.Equal(125.0, CDbl(Valor("SELECT PVP_ARTI FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
    End Sub
End Class
