' Opens the split forms from their ribbon items and checks where each one ends up. It also checks
' that a budget keeps the salesperson chosen on it. Modal forms are caught by Cajas.Dialogo and
' closed, so that each click returns. MDI tabs are read back from the menu's children once all the
' items have been clicked.
Imports Xunit
Imports BRIMETIA

''' <summary>
''' The split forms open from their ribbon items: as MDI tabs, or modally for Orden de Pago and
''' Listado de Productos. Also the budget's salesperson choice.
''' </summary>
Public Class FormulariosDivididosMenuTests
    Inherits PruebaPrograma

    <Fact>
    Public Sub Formularios_AbrenDesdeSuBotonDelMenu()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim modales As New List(Of String)
        Cajas.Dialogo = Sub(f)
                            modales.Add(f.Name)
                            ' The close is posted rather than called at once, so it runs after the
                            ' form has finished opening.
                            f.BeginInvoke(New Action(AddressOf f.Close))
                        End Sub
        For Each item In {menu.rbtConfiguracion, menu.rbtMercancia, menu.rbtOrdenes, menu.rbtServicio, menu.rbtPrecio,
                          menu.rbtPresupuesto, menu.rbtClientes, menu.rbtNCFactura, menu.rbtOPago, menu.rbtRepArticulo}
            Clic(item)
        Next
        ' Only visible MDI children are taken, in the menu's own order. The expected list is the
        ' click order without the two forms that open modally.
        Dim pestanas = menu.MdiChildren.Where(Function(f) f.Visible).Select(Function(f) f.Name).ToList()
        Assert.Equal({"frmConfgurarSistema", "frmCompMercancia", "frmPedido", "frmCompServicios", "frmActualizaPrecio",
                      "frmpresupuesto", "frmcliente", "frmDevVtas"}, pestanas)
        Assert.Equal({"frmOrdenPago", "frmListaArticulo"}, modales)
        Assert.Empty(Cajas.Textos)
    End Sub

    ''' <summary>Presupuesto: the salesperson picked after the customer's own is the one the budget is saved with.</summary>
    <Fact>
    Public Sub Presupuesto_GuardaElVendedorElegido()
        NuevaEmpresa()
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 16, 'S', 'I', 10, 1, 'A')",
                 "INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, TIPO_CLIE, COD_EMP, TIPO_PRECIO) VALUES ('000000001', 'V12345678', 'ANA', 'PEREZ', 'N', '00002', 0)")
        Dim menu = Entrar(Cajas)
        ' Any modal dialog that opens while the budget is being filled closes itself.
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        Clic(menu.rbtPresupuesto)
        Dim p = BRIMETIA.My.MyProject.Forms.frmpresupuesto
        Escribir(p.txtCodigo, "1")
        ' Loading customer "1" first selects that customer's own salesperson, 00002.
        Assert.StartsWith("00002-", p.cmdVendedor.Text)
        ' The salesperson is then switched by hand to the entry whose text starts with "00001-".
        p.cmdVendedor.SelectedItem = p.cmdVendedor.Items.Cast(Of String)().First(Function(v) v.StartsWith("00001-"))
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.btGuarda.PerformClick()
        ' The saved budget carries the salesperson picked by hand, not the customer's own.
        Assert.Equal("00001", Valor("SELECT COD_EMP FROM SUPRE"))
    End Sub
End Class
