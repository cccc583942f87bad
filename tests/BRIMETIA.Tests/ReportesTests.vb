' Drives the program's report and settings screens end to end. Each test sets up a company with
' NuevaEmpresa, usually writes its own rows with SQL, logs in with Entrar and clicks a menu item.
' Imprimir and AlAbrir both place a handler on Cajas.Dialogo before that click. The handler runs
' the caller's actions on each form it is handed, closes the form, and sets a captured flag that
' Esperar polls. Checks copy the typed DataSet tables they need and count viewer rows through
' Mostrado, because the form is closed before the asserts run. TxtProveedores reads back the IVA
' text export, and Jpg writes temporary images for the logo test.
Imports Xunit
Imports DevExpress.XtraBars

''' <summary>
''' Report jobs: a report form opened the way the program opens it fills its typed DataSet from
''' the rows the program wrote, and the report viewer shows them; the logo save of the settings.
''' </summary>
Public Class ReportesTests
    Inherits PruebaPrograma

    ''' <summary>What the report viewer of a report form shows: tab title → rows of its grid.</summary>
    Private Shared Function Mostrado(visor As Microsoft.Reporting.WinForms.ReportViewer) As Dictionary(Of String, Integer)
        ' Single throws unless the viewer holds exactly one TabControl, so a viewer laid out
        ' differently fails the test here rather than giving an empty count.
        Dim pestanas = visor.Controls.OfType(Of TabControl)().Single()
        Dim filas As New Dictionary(Of String, Integer)
        ' Each tab is made the selected one and messages are pumped before its grid is read, so
        ' every count is taken from the page as it is shown. The result is keyed by tab title,
        ' such as "DataSet2 - TIPOPRO". Two tabs with the same title would leave only the last
        ' count.
        For Each p As TabPage In pestanas.TabPages
            pestanas.SelectedTab = p
            MsgBoxes.Pump(2)
            filas(p.Text) = p.Controls.OfType(Of DataGridView)().Single().Rows.Count
        Next
        Return filas
    End Function

    ''' <summary>Waits for a modal form of type T to open, hands it to the check and closes it.</summary>
    Private Function AlAbrir(Of T As Form)(revisar As Action(Of T)) As Func(Of Boolean)
        ' The flag is captured by the handler below and read through the returned function. It
        ' starts False, so a wait on it lasts until a form of type T has actually come through.
        Dim hecho = False
        ' Any form that is not a T is neither checked nor closed by this handler; only T triggers
        ' the check.
        Cajas.Dialogo = Sub(f As Form)
                            If TypeOf f Is T Then
                                ' The flag is set and the form closed in Finally, so a failing
                                ' check still ends the caller's wait instead of leaving it
                                ' blocked.
                                Try
                                    revisar(CType(f, T))
                                Finally
                                    hecho = True
                                    f.Close()
                                End Try
                            End If
                        End Sub
        ' A function is returned instead of waiting here, so the caller can install the handler
        ' first, then click, then wait. Installing it after the click could miss a form that opens
        ' during the click.
        Return Function() hecho
    End Function

    ''' <summary>
    ''' Opens the listing form F from the menu and lets the user work it (choices, print button) until it
    ''' closes; each report form it opens goes to the check, then closes.
    ''' </summary>
    Private Sub Imprimir(Of F As Form)(menu As BRIMETIA.frmMenu, item As BarItem, usar As Action(Of F), revisar As Action(Of Form))
        ' Set only after the listing form F itself closes. Report forms opened along the way do
        ' not end the wait.
        Dim hecho = False
        Cajas.Dialogo = Sub(forma As Form)
                            If TypeOf forma Is F Then
                                ' BeginInvoke queues the work on the form's own message loop, so
                                ' the handler returns and F is shown and running before its
                                ' buttons are clicked. Report forms opened by those clicks come
                                ' back through this same handler and take the Else branch.
                                forma.BeginInvoke(Sub()
                                                      Try
                                                          usar(CType(forma, F))
                                                      Finally
                                                          forma.Close()
                                                          hecho = True
                                                      End Try
                                                  End Sub)
                            Else
                                ' Every other form, such as each report the listing opens, goes to
                                ' revisar and is closed afterwards. One listing can therefore feed
                                ' several reports to the check in turn.
                                Try
                                    revisar(forma)
                                Finally
                                    forma.Close()
                                End Try
                            End If
                        End Sub
        Clic(item)
        Esperar(Function() hecho)
    End Sub

    ''' <summary>Txt Proveedor (IVA) of today from the menu: the tab-separated columns of each line of the file it writes.</summary>
    Private Function TxtProveedores(menu As BRIMETIA.frmMenu) As String()()
        ' The text export writes a file rather than a report to inspect, so the check is empty.
        ' Any form it opens is still closed by Imprimir.
        Imprimir(Of BRIMETIA.frmTxtDeclaraIVA)(menu, menu.rbtTxTProve, Sub(f) f.btAceptar.PerformClick(), Sub(rp)
                                                                                                   End Sub)
        ' The file is expected in Bin. Its name uses today's two-digit day as both start and end
        ' ("del" + dd + "al" + dd), then "_Per" with month and four-digit year.
        Dim archivo = IO.Path.Combine(Bin, "del" & Today.ToString("dd") & "al" & Today.ToString("dd") & "_Per" & Today.ToString("MMyyyy") & ".txt")
        Dim lineas = IO.File.ReadAllLines(archivo)
        ' The file is deleted after reading, so a later export with the same name for the same day
        ' is not mistaken for this one.
        IO.File.Delete(archivo)
        ' Each line is split on the tab character. The tests below read column 5 as the supplier
        ' RIF and columns 6 and 7 as invoice and control number.
        Return lineas.Select(Function(l) l.Split(ChrW(9))).ToArray()
    End Function

    <Fact>
    Public Sub ListadoDepartamentos_DesdeElMenuMuestraLosDepartamentosDe001()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' These locals are filled inside the check while the report form is open, and are only
        ' read after Esperar returns.
        Dim tipos As New List(Of String), empresa As String = Nothing, vista As Dictionary(Of String, Integer) = Nothing
        Dim listo = AlAbrir(Of BRIMETIA.rpListadoDepartamento)(
            Sub(rp)
                ' The department descriptions come from the report's own DataSet, not from the
                ' database, so the asserts test what the form loaded.
                tipos = rp.dsListadoDepartamento.TIPOPRO.Select(Function(r) CStr(r("DESCRIPCIO"))).ToList()
                empresa = CStr(rp.dsListadoDepartamento.control(0)("NOM_SUC"))
                vista = Mostrado(rp.ReportViewer1)
            End Sub)
        Clic(menu.rbtRepDpto)
        Esperar(listo)
        Assert.Contains("ALMACEN", tipos)
        ' The DataSet count must equal the TIPOPRO count, so the report carries every department
        ' rather than a subset.
        Assert.Equal(CInt(Valor("SELECT COUNT(*) FROM TIPOPRO")), tipos.Count)
        Assert.Equal("ÓPTICA DEMO C.A.", empresa)
        ' The viewer tab must show as many rows as the DataSet holds, tying what is displayed to
        ' what was loaded.
        Assert.Equal(tipos.Count, vista("DataSet2 - TIPOPRO"))
    End Sub

    <Fact>
    Public Sub LibroDeVentas_DelMesLlevaLaFacturaAlLibro()
        NuevaEmpresa()
        Ejecutar("INSERT INTO VENHIS (COD_SUC, NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, COD_ARTI, DES_ARTI, CAN_ARTI, PVP_BRUTO, B_DESC, P_IMPUESTO, B_IMPUESTO, PVP_NETO, CEDULA, NOM_CLIE, CONTROL) " &
                 "VALUES ('001', 7, 15, 201, '" & Today.ToString("yyyyMMdd") & "', 'P0001', 'LENTE', 1, 100, 0, 16, 100, 116, 'V-1234567', 'PEDRO PEREZ', 15)")
        Dim menu = Entrar(Cajas)
        Dim libro As DataTable = Nothing, cabecera As DataTable = Nothing, vista As Dictionary(Of String, Integer) = Nothing
        Imprimir(Of BRIMETIA.frmLibroVEN)(menu, menu.rbtLibroVEN,
            Sub(f) f.btImprimir.PerformClick(),
            Sub(rp)
                Dim libroVen = CType(rp, BRIMETIA.rpLibroVEN)
                ' Copies are taken because Imprimir closes the report right after this check, and
                ' the asserts run later on these copies.
                libro = libroVen.dsLibros.LibrVen.Copy() : cabecera = libroVen.dsLibros.Cabecera.Copy()
                vista = Mostrado(libroVen.ReportViewer1)
            End Sub)
        ' Single also asserts that the book holds exactly one row for the one VENHIS line
        ' inserted.
        Dim fila = libro.Rows.Cast(Of DataRow)().Single()
        Assert.Equal("15", fila("Nro_Fac"))
        Assert.Equal("PEDRO PEREZ", fila("Cliente"))
        Assert.Equal(116.0, CDbl(fila("Net_Arti")))
        Assert.Equal("ÓPTICA DEMO C.A.", cabecera.Rows(0)("Nom_Suc"))
        Assert.Equal(1, vista("DataSet2 - LibrVen"))
    End Sub

    <Fact>
    Public Sub LibroDeVentas_LlevaLaNotaDeCreditoEnNegativo()
        NuevaEmpresa()
        Ejecutar("INSERT INTO VENHIS (COD_SUC, NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, COD_ARTI, DES_ARTI, CAN_ARTI, PVP_BRUTO, B_DESC, P_IMPUESTO, B_IMPUESTO, PVP_NETO, CEDULA, NOM_CLIE, CONTROL) " &
                 "VALUES ('001', 3, 15, 251, '" & Today.ToString("yyyyMMdd") & "', 'P0001', 'LENTE', 1, 100, 0, 16, 100, 116, 'V-1234567', 'PEDRO PEREZ', 16)")
        Dim menu = Entrar(Cajas)
        Dim libro As DataTable = Nothing
        Imprimir(Of BRIMETIA.frmLibroVEN)(menu, menu.rbtLibroVEN,
            Sub(f) f.btImprimir.PerformClick(),
            Sub(rp) libro = CType(rp, BRIMETIA.rpLibroVEN).dsLibros.LibrVen.Copy())
        Assert.Equal(-116.0, CDbl(libro.Rows.Cast(Of DataRow)().Single()("Net_Arti")))
    End Sub

    <Fact>
    Public Sub VentasYOrdenes_ListaLaFacturaDirectaSinNotaDeCredito()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' A direct invoice in SUFAC for 100 with no matching credit note. The listing is expected
        ' to show it once, under user "VP" in the "VENTAS DIRECTAS" group.
        Ejecutar("INSERT INTO SUFAC (COD_SUC, NRO_FAC, FEC_FAC, CEDULA, NOM_CLIE, MON_VEN, COD_EMP) VALUES ('001', 15, '" & Today.ToString("yyyyMMdd") & "', 'V-1234567', 'PEDRO PEREZ', 100, '00001')")
        Dim ventas As DataTable = Nothing
        Imprimir(Of BRIMETIA.frmListadoAnaVtaOrd)(menu, menu.rbtFacOrd,
            Sub(f) f.btImprimir.PerformClick(),
            Sub(rp) ventas = CType(rp, BRIMETIA.rpListadoVtayOrdenes).dsListadoVentas.VENTAPRO.Copy())
        Dim fila = ventas.Rows.Cast(Of DataRow)().Single()
        Assert.Equal("VP", fila("Cod_Usu"))
        Assert.Equal("VENTAS DIRECTAS", fila("Grupo"))
    End Sub

    <Fact>
    Public Sub ListadoDeSalidas_SigueTrasUnaSalidaSinMotivo()
        NuevaEmpresa()
        Dim hoy = "'" & Today.ToString("yyyyMMdd") & "'"
        ' Exit 1 has a reason (2) and exit 2 has a NULL one, each with one detail line. The
        ' listing must go on past the NULL reason and list both documents, in order 1 then 2.
        Ejecutar("INSERT INTO SALIDA (COD_SUC, NRO_DOC, MOTIVO, FEC_DOC, NOM_CLIE) VALUES ('001', 1, 2, " & hoy & ", 'PEDRO PEREZ')",
                 "INSERT INTO SALIDA (COD_SUC, NRO_DOC, MOTIVO, FEC_DOC, NOM_CLIE) VALUES ('001', 2, NULL, " & hoy & ", 'PEDRO PEREZ')",
                 "INSERT INTO SALIDA_1 (COD_SUC, NRO_DOC, COD_ARTI, CANTIDAD, PVP_ARTI) VALUES ('001', 1, 'P0001', 1, 100)",
                 "INSERT INTO SALIDA_1 (COD_SUC, NRO_DOC, COD_ARTI, CANTIDAD, PVP_ARTI) VALUES ('001', 2, 'P0001', 3, 100)")
        Dim menu = Entrar(Cajas)
        Dim salidas As DataTable = Nothing
        Imprimir(Of BRIMETIA.frmListadoAjusteSalida)(menu, menu.rbtRepSalidas,
            Sub(f)
                ' Index 1 is chosen in both combos before printing. The test only relies on this
                ' choice reaching the report for both exits.
                f.ComboBox1.SelectedIndex = 1
                f.ComboBox2.SelectedIndex = 1
                f.btImprimir.PerformClick()
            End Sub,
            Sub(rp) salidas = CType(rp, BRIMETIA.rpListadoSalidas).dsListadoAjusteSalida.AJUSTEM.Copy())
        Assert.Equal({"1", "2"}, salidas.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NRO_PEDI"))).ToArray())
    End Sub

    <Fact>
    Public Sub LibroDeCompras_DelMesLlevaLaFacturaDelProveedorAlLibro()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim hoy = "'" & Today.ToString("yyyyMMdd") & "'"
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP, NOM_EMP, RIF_EMP, COD_SUC) VALUES ('00001', 'ÓPTICA DEMO C.A.', 'J-12345678-9', '001')")
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV, NOM_PROV, NRO_RIF) VALUES ('P0001', 'LENTES DEL SUR', 'J-99999999-0')")
        ' One supplier invoice: amount 200 plus tax 32 (16% of 200) gives net 232. The book's
        ' MONTO column is expected to carry 232, the net rather than the 200.
        Ejecutar("INSERT INTO CTAPAG (ID, FECHA, COD_EMP, COD_PRO, COND, FACTURA, CONTROL, EXENTO, MONTO, IMPUESTO, IVA, NETO, FEC_FACT, Status) " &
                 "VALUES (1, " & hoy & ", '00001', 'P0001', 'C', 'F-100', '00-100', 0, 200, 32, 16, 232, " & hoy & ", 'A')")
        Dim compras As DataTable = Nothing, vista As Dictionary(Of String, Integer) = Nothing
        Imprimir(Of BRIMETIA.frmLibroCOM)(menu, menu.rbtLibroCOM,
            Sub(f) f.btImprimir.PerformClick(),
            Sub(rp)
                Dim libroCom = CType(rp, BRIMETIA.rpLibroCOM)
                compras = libroCom.dsLibros.SIPTEMP.Copy()
                vista = Mostrado(libroCom.ReportViewer1)
            End Sub)
        Dim fila = compras.Rows.Cast(Of DataRow)().Single()
        Assert.Equal("LENTES DEL SUR", fila("NOM_PROV"))
        Assert.Equal("F-100", fila("NRO_FACT"))
        Assert.Equal(232.0, CDbl(fila("MONTO")))
        Assert.Equal(1, vista("DataSet2 - SIPTEMP"))
    End Sub

    <Fact>
    Public Sub LibroDeCompras_ProveedorSinRifNoTomaElRifDelAnterior()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP, NOM_EMP, RIF_EMP, COD_SUC) VALUES ('00001', 'ÓPTICA DEMO C.A.', 'J-12345678-9', '001')")
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV, NOM_PROV, NRO_RIF) VALUES ('P0001', 'LENTES DEL SUR', 'J-99999999-0')")
        ' Two accounts payable rows: ID 1 dated the first of this month for P0001, and ID 2 dated
        ' today for P0002. P0002 has no PROVEEDO row, so its RIF must come out empty instead of
        ' repeating P0001's.
        For Each f In {"1, '" & Today.ToString("yyyyMM") & "01', 'P0001', 'F-100'", "2, '" & Today.ToString("yyyyMMdd") & "', 'P0002', 'F-200'"}
            Ejecutar("INSERT INTO CTAPAG (ID, FECHA, COD_PRO, FACTURA, COD_EMP, COND, CONTROL, EXENTO, MONTO, IMPUESTO, IVA, NETO, FEC_FACT, Status) " &
                     "VALUES (" & f & ", '00001', 'C', '00-100', 0, 200, 32, 16, 232, '" & Today.ToString("yyyyMMdd") & "', 'A')")
        Next
        Dim compras As DataTable = Nothing
        Imprimir(Of BRIMETIA.frmLibroCOM)(menu, menu.rbtLibroCOM,
            Sub(f) f.btImprimir.PerformClick(),
            Sub(rp) compras = CType(rp, BRIMETIA.rpLibroCOM).dsLibros.SIPTEMP.Copy())
        Assert.Equal("J-99999999-0", compras.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("NRO_FACT")) = "F-100")("NRO_RIF"))
        ' An empty string, not DBNull, is expected for the supplier with no RIF row.
        Assert.Equal("", compras.Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("NRO_FACT")) = "F-200")("NRO_RIF"))
    End Sub

    <Fact>
    Public Sub LibroDeCompras_ImpresoDosVecesLlevaUnaSolaCabecera()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP, NOM_EMP, RIF_EMP, COD_SUC) VALUES ('00001', 'ÓPTICA DEMO C.A.', 'J-12345678-9', '001')")
        Dim cabeceras As New List(Of Integer)
        Imprimir(Of BRIMETIA.frmLibroCOM)(menu, menu.rbtLibroCOM,
            Sub(f)
                ' Two prints from one open listing form. Each report must hold exactly one header
                ' row, so the second print must not add a header to the first one's.
                f.btImprimir.PerformClick()
                ' Lets the message-box watcher see the first report closed before it opens again.
                MsgBoxes.Pump()
                f.btImprimir.PerformClick()
            End Sub,
            Sub(rp) cabeceras.Add(CType(rp, BRIMETIA.rpLibroCOM).dsLibros.Cabecera.Rows.Count))
        Assert.Equal({1, 1}, cabeceras)
    End Sub

    <Fact>
    Public Sub DetalleDeVentas_PorTransaccionYCostoDeVenta_ListanLaVentaDelDia()
        NuevaEmpresa()
        ' The same sale is written to VENCOM, SUFAC_1 and VENHIS for item P0001, quantity 2. The
        ' detail report is expected to show net 116, and the cost report to show cost 60 from
        ' VENHIS.
        Ejecutar("INSERT INTO VENCOM (COD_SUC, NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, TIPO_PRO, COD_ARTI, DES_ARTI, CAN_ARTI, COD_EMP, CEDULA, NOM_CLIE) " &
                 "VALUES ('001', 7, 15, 201, '" & Today.ToString("yyyyMMdd") & "', 1, 'P0001', 'LENTE', 2, '00001', 'V-1234567', 'PEDRO PEREZ')")
        Ejecutar("INSERT INTO SUFAC_1 (COD_SUC, NRO_FAC, COD_ARTI, DES_ARTI, CAN_ARTI, PRE_ARTI, PVP_BRUTO, P_DESC, B_DESC, P_IMPUESTO, B_IMPUESTO, PVP_NETO) " &
                 "VALUES ('001', 7, 'P0001', 'LENTE', 2, 50, 100, 0, 0, 16, 100, 116)")
        Ejecutar("INSERT INTO VENHIS (COD_SUC, NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, TIPO_PRO, COD_ARTI, DES_ARTI, CAN_ARTI, COS_ARTI, PVP_BRUTO, B_DESC, P_IMPUESTO, B_IMPUESTO, PVP_NETO, CONTROL) " &
                 "VALUES ('001', 7, 15, 201, '" & Today.ToString("yyyyMMdd") & "', 1, 'P0001', 'LENTE', 2, 60, 100, 0, 16, 16, 116, 15)")
        Dim menu = Entrar(Cajas)
        Dim ventas As DataTable = Nothing, cabecera As DataTable = Nothing, vista As Dictionary(Of String, Integer) = Nothing
        Dim costos As DataTable = Nothing, vistaCostos As Dictionary(Of String, Integer) = Nothing
        Imprimir(Of BRIMETIA.frmListadoDetalleVentas)(menu, menu.rbtDetalleVta,
            Sub(f)
                ' Presentation 1 and then 0 each print once, so two different report forms come to
                ' the check. The check tells them apart by type instead of relying on which one
                ' comes first.
                f.cmbPresenta.SelectedIndex = 1
                f.Combo1.SelectedIndex = 0
                f.btImprimir.PerformClick()
                f.cmbPresenta.SelectedIndex = 0
                f.btImprimir.PerformClick()
            End Sub,
            Sub(rp)
                If TypeOf rp Is BRIMETIA.rpListadoVentaPro Then
                    Dim porTransaccion = CType(rp, BRIMETIA.rpListadoVentaPro)
                    ventas = porTransaccion.dsListadoVentas.VENTAPRO.Copy() : cabecera = porTransaccion.dsListadoVentas.Cab_Arti.Copy()
                    vista = Mostrado(porTransaccion.ReportViewer1)
                Else
                    Dim costoVenta = CType(rp, BRIMETIA.rpListadoCostoVenta)
                    costos = costoVenta.dsListadoVentas.CostoVe1.Copy()
                    vistaCostos = Mostrado(costoVenta.ReportViewer1)
                End If
            End Sub)
        Dim fila = ventas.Rows.Cast(Of DataRow)().Single()
        ' The group label joins "Transacción ...", spacing and "VENTA DIRECTA" for transaction
        ' 201; the test compares it character for character.
        Assert.Equal("Transacción ...   VENTA DIRECTA", fila("Grupo"))
        Assert.Equal("P0001", fila("Cod_Arti"))
        Assert.Equal(116.0, CDbl(fila("Net_Arti")))
        Assert.Equal("ÓPTICA DEMO C.A.", cabecera.Rows.Cast(Of DataRow)().Single()("Nom_Suc"))
        Assert.Equal(1, vista("DataSet2 - VENTAPRO"))
        Dim costo = costos.Rows.Cast(Of DataRow)().Single()
        Assert.Equal("LENTE", costo("Des_Arti"))
        Assert.Equal(60.0, CDbl(costo("Cos_Arti")))
        Assert.Equal(1, vistaCostos("DataSet2 - CostoVe1"))
    End Sub

    <Fact>
    Public Sub Comisiones_LuegoProductosMasVendidos_ListaLosVendidos_YElAnalisisIGTFQueSigue()
        NuevaEmpresa(conIGTF:=True)
        ' One commission row and one VENCOM sale of 2 units of LENTE at cost 60 and price 100. The
        ' three listings below run in this order on the same logged-in menu.
        Ejecutar("INSERT INTO COMISION (COD_SUC,COD_EMP,NOMBRE,COD_CAR,STATUS,NRO_FAC,NRO_ORDEN,MON_VEN,ATENDIDO,EXAMEN,FEC_CAN) VALUES ('001','00001','VENDEDOR UNO','001','A',1,1,300,15,5,GETDATE())",
                 "INSERT INTO VENCOM (COD_SUC, NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, TIPO_PRO, COD_ARTI, DES_ARTI, CAN_ARTI, COS_ARTI, PVP_ARTI) " &
                 "VALUES ('001', 7, 15, 201, '" & Today.ToString("yyyyMMdd") & "', 1, 'P0001', 'LENTE', 2, 60, 100)")
        Dim menu = Entrar(Cajas)
        Dim comisiones = 0, vendidos As DataTable = Nothing, vista As Dictionary(Of String, Integer) = Nothing
        Imprimir(Of BRIMETIA.frmListadoComision)(menu, menu.rbtComision,
            Sub(f) f.btImprimir.PerformClick(),
            Sub(rp) comisiones = CType(rp, BRIMETIA.rpListadoComision).dsListadoVentas.TempComi.Rows.Count)
        Imprimir(Of BRIMETIA.frmListaArtVtas)(menu, menu.rbtRepProVen,
            Sub(f)
                ' The attribute value 10 is set before printing. The single product sold must
                ' still be listed, with quantity 2.
                f.nudAtributo.Value = 10
                f.btImprimir.PerformClick()
            End Sub,
            Sub(rp)
                Dim lista = CType(rp, BRIMETIA.rpListaArtVtas)
                vendidos = lista.dsListaArtVtas.VENTEMP.Copy()
                vista = Mostrado(lista.ReportViewer1)
            End Sub)
        ' Más vendidos leaves no Cab_Arti of its own columns behind for the IGTF analysis.
        Dim igtf As BRIMETIA.dsListadoVentas = Nothing
        Imprimir(Of BRIMETIA.frmListadoAnalisisIGTF)(menu, menu.rbtIGTF,
            Sub(f) f.btImprimir.PerformClick(),
            Sub(rp) igtf = CType(rp, BRIMETIA.rpListadoAnalisisIGTF).dsListadoVentas.Copy())
        ' Exactly one Cab_Arti row and one PagTe1 row are expected after the two earlier listings
        ' have run.
        Assert.Equal(1, igtf.Cab_Arti.Rows.Count)
        Assert.Equal(1, igtf.PagTe1.Rows.Count)
        Assert.Equal(1, comisiones)
        Dim fila = vendidos.Rows.Cast(Of DataRow)().Single()
        Assert.Equal("LENTE", fila("DES_ARTI"))
        Assert.Equal(2.0, CDbl(fila("CAN_ARTI")))
        Assert.Equal(1, vista("DataSet2 - VENTEMP"))
    End Sub

    <Fact>
    Public Sub ReciboDeUnPedido_DesdeElHistoricoDeVentasLlevaElPagoAlRecibo()
        NuevaEmpresa()
        ' AUDITORIA, which the triggers on SUORD and PAGOS write, is made by 002's start.
        Dim menu = Entrar(Cajas)
        Dim hoy = "'" & Today.ToString("yyyyMMdd") & "'"
        ' The client, order 7, its one line, payment 1 on document 7 and the VENHIS line for
        ' document 7 all share the order number. Order and VENHIS line also share invoice 15, and
        ' the receipt is expected to gather each of them.
        Ejecutar("INSERT INTO DATOCLIE (COD_SUC, CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, TIPO_CLIE) VALUES ('001', 'C0001', 'V-1234567', 'PEDRO', 'PEREZ', 'N')")
        Ejecutar("INSERT INTO SUORD (COD_SUC, NRO_ORDEN, FEC_ORDEN, CEDULA, NOM_CLIE, MON_VEN, DES_VEN, IMPUESTO, SALDO, NRO_FACT, FEC_FACT, CONTROL, CON_PAGO, COD_EMP) " &
                 "VALUES ('001', 7, " & hoy & ", 'V-1234567', 'PEDRO PEREZ', 100, 0, 16, 0, 15, " & hoy & ", 15, 0, '00001')")
        Ejecutar("INSERT INTO SUORD_1 (COD_SUC, NRO_ORDEN, COD_ARTI, DES_ARTI, CAN_ARTI, PVP_ARTI, PVP_BRUTO, P_DESC, B_DESC, P_IMPUESTO, B_IMPUESTO, PVP_NETO, TIPO_DIVI, TASA_CAMB) " &
                 "VALUES ('001', 7, 'P0001', 'LENTE', 1, 100, 100, 0, 0, 16, 16, 116, 'VEB', 1)")
        Ejecutar("INSERT INTO PAGOS (COD_SUC, TIPO_VENTA, NRO_DOCU, NRO_PAGO, MONT_VENTA, MON_PAGO, SALDO, FEC_PAGO, COD_PAGO, CED_CLIE, COD_EMP) " &
                 "VALUES ('001', 'OT', 7, 1, 116, 116, 0, " & hoy & ", '1', 'V-1234567', '00001')")
        Ejecutar("INSERT INTO VENHIS (COD_SUC, NRO_DOC, NRO_FAC, TRANSAC, FEC_FAC, COD_ARTI, CAN_ARTI, PVP_BRUTO, B_DESC, B_IMPUESTO, PVP_NETO, CEDULA, NOM_CLIE, CONTROL) " &
                 "VALUES ('001', 7, 15, 211, " & hoy & ", 'P0001', 1, 100, 0, 16, 116, 'V-1234567', 'PEDRO PEREZ', 15)")
        Clic(menu.rbtHisVetas)
        ' The history form is found among the open forms rather than through Cajas, and only one
        ' may be open.
        Dim historico = Application.OpenForms.OfType(Of BRIMETIA.frmHistoricoVentas)().Single()
        historico.Datalista.CurrentCell = historico.Datalista.Rows(0).Cells(0)
        ' DataGridView has no public PerformClick, so its non-public OnClick is invoked by
        ' reflection to raise the grid's Click event on the chosen first row, as a user's click
        ' would.
        GetType(DataGridView).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(historico.Datalista, {EventArgs.Empty})
        historico.btVentas.PerformClick()
        Dim detalle = Application.OpenForms.OfType(Of BRIMETIA.frmDetalleVentas)().Single()
        Dim ds As BRIMETIA.dsAbonos = Nothing, vista As Dictionary(Of String, Integer) = Nothing
        ' The receipt check is installed before the print button is clicked, so the receipt form
        ' cannot open unobserved.
        Dim listo = AlAbrir(Of BRIMETIA.rpAbonos)(
            Sub(rp)
                ' Copy returns a plain DataSet, so it is cast back to the typed dsAbonos to keep
                ' the table properties used in the asserts.
                ds = CType(rp.dsAbonos.Copy(), BRIMETIA.dsAbonos)
                vista = Mostrado(rp.ReportViewer1)
            End Sub)
        detalle.btImprimirRec.PerformClick()
        Esperar(listo)
        Assert.Equal(116.0, CDbl(ds.PAGOS.Rows.Cast(Of DataRow)().Single()("MON_PAGO")))
        Assert.Equal("PEREZ", ds.DATOCLIE.Rows.Cast(Of DataRow)().Single()("APEL_CLIE"))
        Assert.Equal("LENTE", ds.SUORD_1.Rows.Cast(Of DataRow)().Single()("DES_ARTI"))
        Assert.Equal(15.0, CDbl(ds.SUORD.Rows.Cast(Of DataRow)().Single()("NRO_FACT")))
        Assert.Equal("Administrador", ds.EMPL.Rows.Cast(Of DataRow)().Single()("NOMBRE"))
        Assert.Equal("Bs.", ds.SUMON.Rows.Cast(Of DataRow)().Single()("SIMBOLO"))
        ' The receipt's payment tab is titled "DataSet5 - PAGOS" and must show the single payment.
        Assert.Equal(1, vista("DataSet5 - PAGOS"))
    End Sub

    <Fact>
    Public Sub Configuracion_GuardaElLogoEnFotoConModificaLogo()
        NuevaEmpresa()
        ' The first image is 200 wide, beyond the 173x102 limit, and must be refused. The second
        ' is 120x60, within it, and must be accepted and saved.
        Dim grande = Jpg(200, 60), archivo = Jpg(120, 60)
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtConfiguracion)
        Dim config = Application.OpenForms.OfType(Of BRIMETIA.frmConfgurarSistema)().Single()
        ' The logo is on another tab of the settings; the file dialog gets the file name and Open.
        Dim elegido = grande
        ' The handler fills the file dialog's empty combo with the current value of elegido and
        ' presses Open. Changing elegido later makes the next click pick the other file.
        Cajas.Dialogo = Sub(f As Form)
                            Controles(f).OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = elegido
                            Controles(f).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                        End Sub
        Dim pagina As Control = config.btCargaImagen
        ' Walks up from the load button through its parents. Each enclosing TabPage is selected in
        ' its TabControl, so the button is on a shown page when it is clicked.
        Do Until pagina Is Nothing
            If TypeOf pagina Is TabPage Then CType(pagina.Parent, TabControl).SelectedTab = CType(pagina, TabPage)
            pagina = pagina.Parent
        Loop
        MsgBoxes.Pump()
        config.btCargaImagen.PerformClick()
        Assert.Contains("Tamaño de imagen no puede excederse de 173x102 pixeles", Cajas.Textos)
        ' After the refusal no image is loaded, so the oversize logo never reaches the picture
        ' box.
        Assert.Null(config.PictureBox1.Image)
        elegido = archivo
        config.btCargaImagen.PerformClick()
        Assert.Equal(120, config.PictureBox1.Image.Width)
        config.btGuarda.PerformClick()
        Assert.Contains("Actualización finalizada", Cajas.Textos)
        ' The saved bytes are read back from CONFIGFISCAL for branch 001 and decoded as an image.
        ' A 120x60 size shows the accepted file was stored, not the refused one.
        Dim foto = CType(Valor("SELECT FOTO FROM CONFIGFISCAL WHERE COD_SUC = '001'"), Byte())
        Using guardada = Drawing.Image.FromStream(New IO.MemoryStream(foto))
            Assert.Equal(New Drawing.Size(120, 60), guardada.Size)
        End Using
    End Sub

    <Fact>
    Public Sub Configuracion_SinRespaldo_BorraSoloElRespaldoDeEstaSucursal()
        NuevaEmpresa()
        ' The backup columns as an earlier save left them; branch 002 has its own schedule.
        Ejecutar("ALTER TABLE CONFIGFISCAL ADD stBackup float",
                 "ALTER TABLE DBBACKUP ADD FEC_INI_PROGRAMA smalldatetime",
                 "ALTER TABLE DBBACKUP ADD PROGRAMA NVARCHAR(10)",
                 "INSERT INTO DBBACKUP (COD_SUC, DIR_BACKUP, FEC_BACKUP, PROGRAMA) VALUES ('002', 'C:\RESPALDO', '" & Today.ToString("yyyyMMdd") & "', 'diario')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtConfiguracion)
        Dim config = Application.OpenForms.OfType(Of BRIMETIA.frmConfgurarSistema)().Single()
        ' With the backup box off when the form opens, saving must delete only branch 001's
        ' DBBACKUP rows, leaving 002's scheduled row in place.
        Assert.False(config.CheckBox1.Checked)
        config.btGuarda.PerformClick()
        Assert.Contains("Actualización finalizada", Cajas.Textos)
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM DBBACKUP WHERE COD_SUC = '001'")))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM DBBACKUP WHERE COD_SUC = '002'")))
    End Sub

    <Fact>
    Public Sub Configuracion_RespaldoMensualSeMuestraYSeGuardaMensual()
        NuevaEmpresa()
        ' A monthly schedule for this branch as an earlier save left it, next due tomorrow.
        Ejecutar("ALTER TABLE CONFIGFISCAL ADD stBackup float",
                 "ALTER TABLE DBBACKUP ADD FEC_INI_PROGRAMA smalldatetime",
                 "ALTER TABLE DBBACKUP ADD PROGRAMA NVARCHAR(10)",
                 "UPDATE CONFIGFISCAL SET stBackup = 1 WHERE COD_SUC = '001'",
                 "UPDATE DBBACKUP SET FEC_BACKUP = '" & Today.AddDays(1).ToString("yyyyMMdd") & "', FEC_INI_PROGRAMA = '" & Today.ToString("yyyyMMdd") & "', PROGRAMA = 'mensual' WHERE COD_SUC = '001'")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtConfiguracion)
        Dim config = Application.OpenForms.OfType(Of BRIMETIA.frmConfgurarSistema)().Single()
        ' A stored PROGRAMA of 'mensual' with stBackup 1 must show as RadioButton4 checked, and
        ' saving must write 'mensual' back unchanged.
        Assert.True(config.RadioButton4.Checked)
        config.btGuarda.PerformClick()
        Assert.Contains("Actualización finalizada", Cajas.Textos)
        Assert.Equal("mensual", Valor("SELECT PROGRAMA FROM DBBACKUP WHERE COD_SUC = '001'"))
    End Sub

    <Fact>
    Public Sub DeclaracionIVA_ProveedorSinRifNoTomaElRifDelAnterior()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim hoy = "'" & Today.ToString("yyyyMMdd") & "'"
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP, NOM_EMP, RIF_EMP, COD_SUC) VALUES ('00001', 'ÓPTICA DEMO C.A.', 'J-12345678-9', '001')")
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV, NOM_PROV, NRO_RIF) VALUES ('P0001', 'LENTES DEL SUR', 'J-99999999-0')")
        ' Two retention rows on the same day: P0001, which has a RIF, and P0002, which has no
        ' PROVEEDO row. The declaration must leave the second row's RIF empty.
        For Each f In {"1, 'P0001', 'F-100', 2026120001", "2, 'P0002', 'F-200', 2026120002"}
            Ejecutar("INSERT INTO CTAPAG (ID, COD_PRO, FACTURA, NRO_RETENCION, FECHA, COD_EMP, COND, CONTROL, EXENTO, MONTO, IMPUESTO, IVA, NETO, IVA_RETENIDO, FEC_FACT, FECHA_RETEN, Status) " &
                     "VALUES (" & f & ", " & hoy & ", '00001', 'C', '00-1', 0, 200, 32, 16, 232, 24, " & hoy & ", " & hoy & ", 'A')")
        Next
        Dim rif As Object = Nothing
        Imprimir(Of BRIMETIA.frmAnalDeclaraIVA)(menu, menu.rbtRepIVA,
            Sub(f)
                f.btAceptar.PerformClick()
                ' DECLARA is read inside the listing's action, right after Aceptar and while the
                ' form is still open. The value is checked after Imprimir returns.
                rif = Valor("SELECT RIF_PROV FROM DECLARA WHERE NRO_PEDI = '2'")
            End Sub,
            Sub(rp)
            End Sub)
        Assert.Equal("", rif)
    End Sub

    <Fact>
    Public Sub TxtDeclaracionIVA_ProveedorSinRifNoTomaElRifDelAnterior()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim hoy = "'" & Today.ToString("yyyyMMdd") & "'"
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP, NOM_EMP, RIF_EMP, COD_SUC) VALUES ('00001', 'ÓPTICA DEMO C.A.', 'J-12345678-9', '001')")
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV, NOM_PROV, NRO_RIF) VALUES ('P0001', 'LENTES DEL SUR', 'J-99999999-0')")
        For Each f In {"1, 'P0001', 'F-100', 2026120001", "2, 'P0002', 'F-200', 2026120002"}
            Ejecutar("INSERT INTO CTAPAG (ID, COD_PRO, FACTURA, NRO_RETENCION, FECHA, COD_EMP, COND, CONTROL, EXENTO, MONTO, IMPUESTO, IVA, NETO, IVA_RETENIDO, FEC_FACT, FECHA_RETEN, Status) " &
                     "VALUES (" & f & ", " & hoy & ", '00001', 'C', '00-1', 0, 200, 32, 16, 232, 24, " & hoy & ", " & hoy & ", 'A')")
        Next
        ' Column 5 of each exported line holds the supplier RIF. The first line carries P0001's,
        ' and the second is empty rather than a repeat of it.
        Assert.Equal({"J-99999999-0", ""}, TxtProveedores(menu).Select(Function(c) c(5)).ToArray())
    End Sub

    <Fact>
    Public Sub TxtDeclaracionIVA_CuentaSinFacturaNiControlNoTomaLosDeLaAnterior()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim hoy = "'" & Today.ToString("yyyyMMdd") & "'"
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP, NOM_EMP, RIF_EMP, COD_SUC) VALUES ('00001', 'ÓPTICA DEMO C.A.', 'J-12345678-9', '001')")
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV, NOM_PROV, NRO_RIF) VALUES ('P0001', 'LENTES DEL SUR', 'J-99999999-0')")
        ' The second row has NULL invoice and control numbers. The export must write them empty
        ' instead of carrying over "F-100" and "00-1" from the first row.
        For Each f In {"1, 'F-100', '00-1', 2026120001", "2, NULL, NULL, 2026120002"}
            Ejecutar("INSERT INTO CTAPAG (ID, FACTURA, CONTROL, NRO_RETENCION, COD_PRO, FECHA, COD_EMP, COND, EXENTO, MONTO, IMPUESTO, IVA, NETO, IVA_RETENIDO, FEC_FACT, FECHA_RETEN, Status) " &
                     "VALUES (" & f & ", 'P0001', " & hoy & ", '00001', 'C', 0, 200, 32, 16, 232, 24, " & hoy & ", " & hoy & ", 'A')")
        Next
        ' Invoice and control columns are joined with a space. The second line gives " ", meaning
        ' both columns are empty.
        Assert.Equal({"F-100 00-1", " "}, TxtProveedores(menu).Select(Function(c) c(6) & " " & c(7)).ToArray())
    End Sub

    ''' <summary>Listado de Productos: a code range ordered by description lists the products of the range, with a product type and without.</summary>
    <Fact>
    Public Sub ListadoDeProductos_RangoOrdenadoPorDescripcionListaElRango()
        NuevaEmpresa()
        ' One product with code 0000001, inside the range 0000001 to 0000009 set below, so each
        ' print of the range must list exactly one row.
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_RESE, STATUS) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 16, 'S', 'I', 10, 0, 'A')")
        Dim menu = Entrar(Cajas)
        Dim filas As New List(Of Integer)
        Imprimir(Of BRIMETIA.frmListaArticulo)(menu, menu.rbtRepArticulo,
            Sub(f)
                f.Option2.Checked = True
                f.cmbGrupo.SelectedItem = "Con rango"
                f.Text1.Text = "0000001"
                f.Text2.Text = "0000009"
                f.btImprimir.PerformClick()
                ' Messages are pumped between the two prints, as in the purchase book test. The
                ' second print, with the first item of Combo1, must also list one row.
                MsgBoxes.Pump()
                f.Combo1.SelectedIndex = 0
                f.btImprimir.PerformClick()
            End Sub,
            Sub(rp) filas.Add(CType(rp, BRIMETIA.rpListadoArticulo).dsListadoArticulo.Articulo.Rows.Count))
        ' No message box may appear at all, so neither print is refused or warned about.
        Assert.Empty(Cajas.Textos)
        Assert.Equal({1, 1}, filas)
    End Sub

    ''' <summary>Listado de Productos: back from the description search to a code range, the stock condition can be chosen again and the range reads as such; the valued view keeps the grouping hidden.</summary>
    <Fact>
    Public Sub ListadoDeProductos_TrasLaBusquedaPorDescripcionVuelveAlRangoDeCodigos()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' grupo starts True, so a False result shows the grouping combo really turned hidden.
        ' Nothing is printed, so the check below stays empty.
        Dim condicion = False, hasta As String = Nothing, grupo = True
        Imprimir(Of BRIMETIA.frmListaArticulo)(menu, menu.rbtRepArticulo,
            Sub(f)
                ' Switching to the description search and back to the code range is what the
                ' asserts below check the form recovers from.
                f.cmbGrupo.SelectedItem = "Descripción"
                f.cmbGrupo.SelectedItem = "Con rango"
                condicion = f.Combo2.Enabled
                hasta = f.Label13.Text
                f.cmbPresenta.SelectedItem = "Valorizado"
                f.Combo2.SelectedItem = "Mayor a Cero   (>0)"
                grupo = f.cmbGrupo.Visible
            End Sub,
            Sub(rp)
            End Sub)
        Assert.True(condicion)
        Assert.Equal("Producto hasta", hasta)
        Assert.False(grupo)
    End Sub

    ''' <summary>A plain JPEG file of the given size, as a user's logo.</summary>
    Private Shared Function Jpg(ancho As Integer, alto As Integer) As String
        ' A fresh GUID in the temporary file name keeps the two logos of one test, and those of
        ' other runs, from overwriting each other.
        Dim archivo = IO.Path.Combine(IO.Path.GetTempPath(), "logo-" & Guid.NewGuid().ToString("N") & ".jpg")
        Using logo As New Drawing.Bitmap(ancho, alto)
            ' The bitmap is filled with one colour before saving, so the file is a valid JPEG of
            ' exactly the requested width and height.
            Drawing.Graphics.FromImage(logo).Clear(Drawing.Color.Teal)
            logo.Save(archivo, Drawing.Imaging.ImageFormat.Jpeg)
        End Using
        Return archivo
    End Function

    ''' <summary>Ingreso en caja (resumido): a cash payment after a card payment carries none of the card's commission.</summary>
    <Fact>
    Public Sub IngresoCaja_ElEfectivoNoLlevaLaComisionDeLaTarjeta()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' VISA carries a 3% retention. One card payment of 1000 (code 3) and one cash payment of
        ' 500 (code 1) are written for today.
        Ejecutar("INSERT INTO SUTAR (NOM_TARJ, POR_RETENC, POR_IMPUES) VALUES ('VISA', 3, 16)",
                 "INSERT INTO PAGOS (TIPO_VENTA, NRO_DOCU, MON_PAGO, FEC_PAGO, COD_PAGO, LITERAL) VALUES ('1', 1, 1000, '" & Today & "', '3', 'VISA')",
                 "INSERT INTO PAGOS (TIPO_VENTA, NRO_DOCU, MON_PAGO, FEC_PAGO, COD_PAGO, LITERAL) VALUES ('1', 2, 500, '" & Today & "', '1', 'Efectivo')")
        Clic(menu.rbtIngreso)
        ' The print button of the My.Forms default instance of the summary form is clicked.
        BRIMETIA.My.MyProject.Forms.frmIngresoCajaResumen.btImprimir.PerformClick()
        ' The card commission is 1000 × 3 / 100 = 30. The cash payment must show 0, not the card's
        ' 30 carried over.
        Assert.Equal(30.0, CDbl(Valor("SELECT BS_COMI FROM PAGTE1 WHERE COD_PAGO = '3'")))
        Assert.Equal(0.0, CDbl(Valor("SELECT BS_COMI FROM PAGTE1 WHERE COD_PAGO = '1'")))
    End Sub
End Class
