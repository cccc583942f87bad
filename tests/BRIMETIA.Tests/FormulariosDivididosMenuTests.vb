Imports Xunit
Imports BRIMETIA

''' <summary>
''' The split forms (issue 11) open from their ribbon items: as MDI tabs, or modally for Orden de Pago and
''' Listado de Productos; with the workshop setting, Facturar pedidos and Presupuesto open the Taller forms.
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
                            f.BeginInvoke(New Action(AddressOf f.Close))
                        End Sub
        For Each item In {menu.rbtConfiguracion, menu.rbtMercancia, menu.rbtOrdenes, menu.rbtServicio, menu.rbtPrecio,
                          menu.rbtPresupuesto, menu.rbtClientes, menu.rbtNCFactura, menu.rbtOPago, menu.rbtRepArticulo}
            Clic(item)
        Next
        Dim pestanas = menu.MdiChildren.Where(Function(f) f.Visible).Select(Function(f) f.Name).ToList()
        Assert.Equal({"frmConfgurarSistema", "frmCompMercancia", "frmPedido", "frmCompServicios", "frmActualizaPrecio",
                      "frmpresupuesto", "frmcliente", "frmDevVtas"}, pestanas)
        Assert.Equal({"frmOrdenPago", "frmListaArticulo"}, modales)
        Assert.Empty(Cajas.Textos)
    End Sub

    <Fact>
    Public Sub ConTaller_PedidosYPresupuestoAbrenLosDeTaller()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtConfiguracion)
        Dim c = BRIMETIA.My.MyProject.Forms.frmConfgurarSistema
        c.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = "28").Cells(2).Value = "Si"
        c.btGuarda.PerformClick()
        Assert.Contains("Actualización finalizada", Cajas.Textos)
        c.Close()
        Clic(menu.rbtOrdenes)
        Clic(menu.rbtPresupuesto)
        Assert.Equal({"frmPedidoTaller", "frmpresupuestoTaller"}, menu.MdiChildren.Where(Function(f) f.Visible).Select(Function(f) f.Name))
    End Sub
End Class
