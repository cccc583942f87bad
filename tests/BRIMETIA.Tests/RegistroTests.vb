Imports System.IO
Imports Xunit

''' <summary>001's setup: database, tables, company, demo licence, CrFile.dsn and fiscal settings.</summary>
Public Class RegistroTests

    <Fact>
    Public Sub Instalar_CreaLaEmpresaLaLicenciaDemoYElDsn()
        NuevaEmpresa()
        Assert.True(CInt(Valor("SELECT COUNT(*) AS tTable from [RALLELIA].sys.tables", "master")) > 80)
        Assert.Equal("D", Valor("SELECT xsersta FROM spt_fallback_dbs", "master"))
        Dim red = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces().Last(Function(n) n.NetworkInterfaceType <> Net.NetworkInformation.NetworkInterfaceType.Loopback AndAlso n.OperationalStatus = Net.NetworkInformation.OperationalStatus.Up)
        Assert.Equal(red.GetPhysicalAddress().ToString(), Valor("SELECT xserlic FROM spt_fallback_dbs", "master"))
        Assert.Equal("ÓPTICA DEMO C.A.", Valor("SELECT NOM_SUC FROM CONTROL"))
        Assert.Equal("DEMO", Valor("SELECT NOMBRE FROM EMPL WHERE COD_EMP = '00002'"))
        Assert.Equal("HKA80", Valor("SELECT CONFIG_IMP FROM CONTROL"))
        Assert.Equal(16.0, CDbl(Valor("SELECT IMPUESTO FROM IVA WHERE TIPO = 'G'")))
        Dim dsn = File.ReadAllLines(Path.Combine(Bin, "CrFile.dsn"))
        Assert.Contains("DATABASE=RALLELIA", dsn)
        Assert.Contains("SERVER=" & Environment.MachineName & "\" & Instancia, dsn)
    End Sub

    ''' <summary>A new data folder for the SQL Server stand-in, used by this process.</summary>
    Private Shared Sub NuevaCarpeta()
        Dim datos = Path.Combine(Path.GetTempPath(), "brimetia-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(datos)
        Environment.SetEnvironmentVariable("SQLSERVER_DATA", datos)
    End Sub

    ''' <summary>Form1 with Windows Authentication chosen: both connections ask the server for the Windows login, not for the user and password boxes.</summary>
    <Fact>
    Public Sub Conectar_ConAutenticacionDeWindowsPideLaConexionDeConfianza()
        NuevaCarpeta()
        Using cajas As New MsgBoxes, f1 As New RegistroBrimetia.Form1
            f1.ComboBox2.Text = "Windows Authentication"
            f1.TextBox2.Text = Environment.MachineName : f1.TextBox4.Text = Instancia : f1.TextBox5.Text = "RALLELIA"
            f1.ConectionSTRING()
            Assert.True(f1.Procede)
            Assert.Contains(";Trusted_Connection=yes", f1.Cn.ConnectionString)
            Assert.Contains(";Trusted_Connection=yes", f1.MiBase.ConnectionString)
        End Using
    End Sub

    ''' <summary>The company database is there but the login cannot open it: Form1 says why and stays, for the user to try again.</summary>
    <Fact>
    Public Sub Conectar_BaseQueElUsuarioNoPuedeAbrirLoDiceYSeQueda()
        NuevaCarpeta()
        ' The server lists RALLELIA, but its file cannot be opened.
        Process.Start("ln", "-s /nonexistent/RALLELIA.sqlite """ & Path.Combine(Environment.GetEnvironmentVariable("SQLSERVER_DATA"), "RALLELIA.sqlite") & """").WaitForExit()
        Using cajas As New MsgBoxes, f1 As New RegistroBrimetia.Form1
            f1.TextBox1.Text = "sa" : f1.TextBox3.Text = "clave"
            f1.TextBox2.Text = Environment.MachineName : f1.TextBox4.Text = Instancia : f1.TextBox5.Text = "RALLELIA"
            Evento(f1.Button1, "OnClick", EventArgs.Empty)
            Assert.False(f1.Procede)
            Assert.Contains(cajas.Textos, Function(t) t.Contains("RALLELIA"))
            Assert.False(RegistroBrimetia.My.MyProject.Forms.Form2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Instalar_ConIGTF_GuardaLaTasaYLaMarcaYCreaDepositos()
        NuevaEmpresa(conIGTF:=True)
        Assert.Equal("x", Valor("SELECT IGTF FROM CONTROL"))
        Assert.Equal(3.0, CDbl(Valor("SELECT IMP_IGTF FROM IVA WHERE TIPO = 'G'")))
        ' One IVA row: the seeded general rate, which Form3 updated.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM IVA")))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM DEPOSITOS WHERE MODELO = '' OR COD_PROV = ''")))
    End Sub

    ''' <summary>The user picks Maquina Fiscal in Form3.</summary>
    Public Shared Sub ImpresoraFiscal(f As RegistroBrimetia.Form3)
        f.RadioButton1.PerformClick()
    End Sub

    ''' <summary>A branch stored as free-form switched to the fiscal printer Form3 shows (PNP PF-220): that printer is saved.</summary>
    <Fact>
    Public Sub Fiscal_DeFormaLibreAImpresoraFiscalGuardaLaImpresoraMostrada()
        NuevaEmpresa()
        Ejecutar("UPDATE CONTROL SET IMPRESORA = 'N', CONFIG_IMP = ''")
        Fiscal(NameOf(ImpresoraFiscal))
        Assert.Equal("F", Valor("SELECT IMPRESORA FROM CONTROL"))
        Assert.Equal("PF220", Valor("SELECT CONFIG_IMP FROM CONTROL"))
    End Sub

    ''' <summary>Form3 saved again in fiscal printer mode keeps the branch's free-form numbering and its last control number.</summary>
    <Fact>
    Public Sub Fiscal_GuardarConImpresoraFiscalConservaElCorrelativoDeFormaLibre()
        NuevaEmpresa()
        Ejecutar("UPDATE configfiscal SET forma_serie = 'B', control_desde = 1, control_hasta = 5000, control_inicial = 100", "UPDATE CONTROL SET ULT_CREABO = 250")
        Fiscal()
        Assert.Equal("HKA80", Valor("SELECT CONFIG_IMP FROM CONTROL"))
        Assert.Equal("B", Valor("SELECT forma_serie FROM configfiscal"))
        Assert.Equal(5000.0, CDbl(Valor("SELECT control_hasta FROM configfiscal")))
        Assert.Equal(100.0, CDbl(Valor("SELECT control_inicial FROM configfiscal")))
        Assert.Equal(250.0, CDbl(Valor("SELECT ULT_CREABO FROM CONTROL")))
    End Sub

    ''' <summary>A CONTROL row without a printer mode: the fiscal printer chosen in Form3 is saved on that branch, with no row for an empty branch.</summary>
    <Fact>
    Public Sub Fiscal_SinModoDeImpresoraGuardaElElegidoEnLaSucursal()
        NuevaEmpresa()
        Ejecutar("UPDATE CONTROL SET IMPRESORA = NULL")
        Fiscal(NameOf(ImpresoraFiscal))
        Assert.Equal("F", Valor("SELECT IMPRESORA FROM CONTROL WHERE COD_SUC = '001'"))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM configfiscal WHERE COD_SUC = ''")))
    End Sub

    <Fact>
    Public Sub Instalar_CreaLasTablasYLosDatosQueLeenLosTrabajos()
        NuevaEmpresa()
        ' Each column or table a job reads is there (a missing one fails the query).
        For Each consulta In {"SELECT MARCA FROM SUORD_1", "SELECT MARCA FROM D317668553", "SELECT PLACA, CONDUCTOR FROM SUVEHI",
                              "SELECT NRO_PEDI, FECHA_RETEN FROM SIPEDPRE", "SELECT Cod_Arti, DesPrec FROM ZEBRA"}
            Assert.Null(Valor(consulta))
        Next
        Assert.Equal("G", Valor("SELECT TIPO FROM IVA"))
        Assert.Equal("DEPOSITOS EN ALMACEN", Valor("SELECT DES_SALIDA FROM SALIDAS WHERE COD_SALIDA = 6"))
        Assert.Equal(0.0, CDbl(Valor("SELECT VEN_NC FROM CONTROL")))
        Assert.Equal(185.0, CDbl(Valor("SELECT SUM(valor) FROM cuadremoneda WHERE tipomoneda = 'VEB'")))
        Assert.Equal(188.0, CDbl(Valor("SELECT SUM(valor) FROM cuadremoneda WHERE tipomoneda = 'USD'")))
    End Sub
End Class

''' <summary>
''' The jobs of 002 that read a table, a column or a row that the setup makes, on a fresh install
''' (001 run as a user would, then 002 from its start).
''' </summary>
Public Class InstalacionNuevaTests
    Inherits PruebaPrograma

    Private Const Lente = "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV, COST_PROM, FABRI_CASA, COD_PROV) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 16, 'S', 'I', 10, 1, 'A', 40, '01', '00001')"
    Private Const Cliente = "INSERT INTO DATOCLIE (CODIGO, CED_CLIE, NOMB_CLIE, APEL_CLIE, TIPO_CLIE, COD_EMP, TIPO_PRECIO, NOMB_RESP, CED_RESP, DIAS_CREDITO) VALUES ('000000001', 'J123456789', 'OPTICA', 'CENTRO', 'J', '00002', 0, 'ANA PEREZ', 'V12345678', 30)"
    ''' <summary>The pending charges Facturar a crédito turns into orders; the rows follow.</summary>
    Private Const Cargo = "INSERT INTO CARGO_1 (CODIGO, COD_SUC, COD_ARTI, TIPO_ORDEN, CAN_ARTI, TIP_ARTI, PVP_ARTI, P_IMPUESTO, B_IMPUESTO, TIPO_DESC, B_DESC, P_DESC, PVP_BRUTO, PVP_NETO, TIPO_PRO, DES_ARTI, MARCA) VALUES "

    ''' <summary>
    ''' Facturar a crédito from the menu: every client ticked, Generar, then the form closed. Each other dialog
    ''' (the invoice report) is handed to enReporte, then closed.
    ''' </summary>
    Private Sub FacturarACredito(Optional enReporte As Action(Of Form) = Nothing)
        Dim menu = Entrar(Cajas)
        Dim hecho = False
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is BRIMETIA.frmPedidoCredito Then
                                Dim credito = CType(f, BRIMETIA.frmPedidoCredito)
                                f.BeginInvoke(New MethodInvoker(Sub()
                                                                    credito.CheckBox1.Checked = True
                                                                    credito.btGenera.PerformClick()
                                                                    f.Close()
                                                                    hecho = True
                                                                End Sub))
                            Else
                                If enReporte IsNot Nothing Then enReporte(f)
                                f.BeginInvoke(New Action(AddressOf f.Close))
                            End If
                        End Sub
        Clic(menu.rbtFacturar)
        Esperar(Function() hecho)
    End Sub

    ''' <summary>An order with a taxable and an exempt line paid in cash; the cash audit row keeps the tax alone.</summary>
    <Fact>
    Public Sub Caja_AuditoriaDelIngresoGuardaSoloElImpuesto()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente, "INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, IMPUESTO, VTAS_GRAV, INVENTARIO, CAN_EXIS, CAN_VTAS, STA_INV, COST_PROM, FABRI_CASA, COD_PROV) VALUES ('0000002', 1, 'ESTUCHE', 50, 0, 'N', 'I', 10, 1, 'A', 20, '01', '00001')")
        Dim p = Caja(Sub(f)
                         f.txtEfe.Text = "166.00"
                         f.btActualiza.PerformClick()
                     End Sub)
        Celda(p, p.DataGridView1, 1, 0, "0000002")
        p.CalTotaliza()
        Soltar(p, Keys.F9)
        Esperar(Function() Valor("SELECT IMPUESTO FROM AUDITORIA WHERE TIPO = 'Ingreso en Caja'") IsNot Nothing)
        Assert.Equal(50.0, CDbl(Valor("SELECT SUM(PVP_NETO) FROM SUORD_1 WHERE P_IMPUESTO = 0")))
        Assert.Equal(16.0, CDbl(Valor("SELECT IMPUESTO FROM AUDITORIA WHERE TIPO = 'Ingreso en Caja'")))
    End Sub

    ''' <summary>After a part paid in foreign currency, the cheque panel takes the cheque number.</summary>
    <Fact>
    Public Sub Caja_TrasLaDivisaElChequeTomaSuNumero()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente)
        Dim habilitado As Boolean? = Nothing
        Dim p = Caja(Sub(f)
                         f.txtDiv.Text = "1"
                         f.btInsDiv.PerformClick()
                         f.txtChe.Text = "50"
                         f.btInsChe.PerformClick()
                         habilitado = f.txtdoc_finan.Enabled
                         Soltar(f, Keys.Escape)
                     End Sub)
        Soltar(p, Keys.F9)
        Esperar(Function() habilitado.HasValue)
        Assert.True(habilitado.Value)
    End Sub

    ''' <summary>The HKA80 fiscal printer on COM1, firmware Ver_1.</summary>
    Private Sub ImpresoraHKA(menu As BRIMETIA.frmMenu)
        Clic(menu.rbtPrintFiscal)
        Dim config = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        config.Combo1.Text = "COM1"
        config.Combo3.Text = "Ver_1"
        config.Close()
    End Sub

    ''' <summary>The fiscal printer set up, an order for the customer and the article entered; F9 opens the cash form, where the work given runs.</summary>
    Private Function Caja(trabajo As Action(Of BRIMETIA.Form1)) As BRIMETIA.frmPedido
        Dim menu = Entrar(Cajas)
        ImpresoraHKA(menu)
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is BRIMETIA.Form1 Then
                                f.BeginInvoke(New MethodInvoker(Sub() trabajo(CType(f, BRIMETIA.Form1))))
                            Else
                                f.BeginInvoke(New Action(AddressOf f.Close))
                            End If
                        End Sub
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.CalTotaliza()
        Return p
    End Function

    <Fact>
    Public Sub Iva_ImpresorasYLaCajaLeenElIGTFDeLaInstalacion()
        NuevaEmpresa(conIGTF:=True)
        Ejecutar(Lente, Cliente)
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrintFiscal)
        Dim config = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        Assert.Equal("3%", config.TextBox1.Text)
        config.Close()
        Dim igtf As String = Nothing
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is BRIMETIA.Form1 Then f.BeginInvoke(New MethodInvoker(
                                Sub()
                                    Escribir(CType(f, BRIMETIA.Form1).txtDiv, "10")
                                    igtf = CType(f, BRIMETIA.Form1).Label12.Text
                                    Soltar(f, Keys.Escape)
                                End Sub))
                        End Sub
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.CalTotaliza()
        Soltar(p, Keys.F9)
        Esperar(Function() igtf IsNot Nothing)
        Assert.Equal("Monto Adic. IGTF 3%", igtf)
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM IVA")))
    End Sub

    <Fact>
    Public Sub FacturarACredito_GuardaElPedidoConSusLineas()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente,
                 Cargo & "('000000001', '001', '0000001', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'LENTE DE SOL', 'RAYBAN'), ('000000001', '001', '0000002', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'ESTUCHE', 'RAYBAN')")
        Dim facturas = 0
        FacturarACredito(Sub(f) If TypeOf f Is BRIMETIA.rpFactura_SerieOT Then facturas += 1)
        Assert.Contains("Generación finalizada satisfactoriamente... Cantidad de pedidos generados =  1", Cajas.Textos)
        Assert.Equal("RAYBAN", Valor("SELECT MARCA FROM SUORD_1 WHERE NRO_ORDEN = 1 AND COD_ARTI = '0000001'"))
        Assert.Equal("RAYBAN", Valor("SELECT MARCA FROM D317668553 WHERE NRO_ORDEN = 1 AND COD_ARTI = '0000001'"))
        Assert.Equal(1, facturas)
        Assert.Equal(116.0, CDbl(Valor("SELECT PVP_NETO FROM VENHIS WHERE NRO_DOC = 1")))
        ' One history row per line, one payment and one audit row per sale.
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM VENHIS WHERE NRO_DOC = 1")))
        Assert.Equal(232.0, CDbl(Valor("SELECT SUM(MON_PAGO) FROM PAGOS WHERE NRO_DOCU = 1 AND COD_PAGO = '5'")))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE TIPO = 'Factura a Crédito'")))
    End Sub

    ''' <summary>
    ''' With IGTF enabled in the system settings but its rate not yet set in the printer settings, the credit
    ''' invoice's report still gets its totals row.
    ''' </summary>
    <Fact>
    Public Sub FacturarACredito_SinTasaIGTFLaFacturaLlevaSusTotales()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente,
                 Cargo & "('000000001', '001', '0000001', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'LENTE DE SOL', 'RAYBAN')",
                 "ALTER TABLE CONTROL ADD IGTF nvarchar(1)", "UPDATE CONTROL SET IGTF = 'x'",
                 "ALTER TABLE IVA ADD T_IGTF nvarchar(4), IMP_IGTF float")
        Dim total As Object = Nothing
        FacturarACredito(Sub(f) If TypeOf f Is BRIMETIA.rpFactura_SerieOT Then total = Valor("SELECT Total FROM Totaliza"))
        Assert.Equal(116.0, CDbl(total))
    End Sub

    ''' <summary>Facturar a crédito with No to "Se generó correctamente el pedido": the order stays pending and nothing of its invoice is written.</summary>
    <Fact>
    Public Sub FacturarACredito_NoAlConfirmarNoEscribeLaFactura()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente,
                 Cargo & "('000000001', '001', '0000001', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'LENTE DE SOL', 'RAYBAN')")
        FacturarACredito(Sub(f) If TypeOf f Is BRIMETIA.rpFactura_SerieOT Then Cajas.Respuestas.Enqueue(DialogResult.No))
        Assert.Contains("Se interrumpirá el proceso", Cajas.Textos)
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM SUORD WHERE NRO_ORDEN = 1 AND FEC_FACT IS NULL")))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM VENHIS")))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM PAGOS")))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE TIPO = 'Factura a Crédito'")))
    End Sub

    ''' <summary>Facturar a crédito for two clients: each order's sales history rows keep that order's client.</summary>
    <Fact>
    Public Sub FacturarACredito_HistoriaGuardaElClienteDeCadaPedido()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente, Cliente.Replace("000000001", "000000002").Replace("J123456789", "J987654321"),
                 Cargo & "('000000001', '001', '0000001', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'LENTE DE SOL', 'RAYBAN'), ('000000002', '001', '0000001', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'LENTE DE SOL', 'RAYBAN')")
        FacturarACredito()
        Assert.Equal("J123456789", Valor("SELECT CEDULA FROM VENHIS WHERE NRO_DOC = 1"))
        Assert.Equal("000000001", Valor("SELECT COD_CLI FROM VENHIS WHERE NRO_DOC = 1"))
        Assert.Equal("000000002", Valor("SELECT COD_CLI FROM VENHIS WHERE NRO_DOC = 2"))
    End Sub

    ''' <summary>
    ''' Facturar a crédito for two clients where a line of the second order fails to save: no order is left
    ''' with a number the counters do not hold, so the next batch takes new numbers.
    ''' </summary>
    <Fact>
    Public Sub FacturarACredito_LoteFallidoNoDejaNumerosSinGuardar()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente, Cliente.Replace("000000001", "000000002").Replace("J123456789", "J987654321"),
                 Cargo & "('000000001', '001', '0000001', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'LENTE DE SOL', 'RAYBAN'), ('000000002', '001', '0000001', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'LENTE DE SOL', 'RAYBAN'), ('000000002', '001', '0000002', 1, 1, 'A', 50, 16, 8, 0, 0, 0, 50, 58, 1, 'ESTUCHE', 'RAYBAN')")
        ' From here the database takes one line per order, so the second order's second line fails to save.
        Ejecutar("CREATE UNIQUE INDEX SUORD_1_UNA ON SUORD_1 (NRO_ORDEN)")
        FacturarACredito()
        Assert.DoesNotContain(Cajas.Textos, Function(t) t.StartsWith("Generación finalizada satisfactoriamente"))
        ' The failure is shown once: the invoicing step after it still runs.
        Assert.DoesNotContain("Operation is not allowed when the object is open.", Cajas.Textos)
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM SUORD WHERE NRO_ORDEN > (SELECT ULT_ORDEN FROM CONTROL) OR NRO_FACT > (SELECT ULT_FACT FROM CONTROL)")))
    End Sub

    ''' <summary>Facturar a crédito for a client with charges and no ID number: the client is listed and invoiced, with no error box.</summary>
    <Fact>
    Public Sub FacturarACredito_ClienteSinCedulaSeFactura()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente.Replace("'J123456789'", "NULL"),
                 Cargo & "('000000001', '001', '0000001', 1, 1, 'A', 100, 16, 16, 0, 0, 0, 100, 116, 1, 'LENTE DE SOL', 'RAYBAN')")
        FacturarACredito()
        Assert.Contains("Generación finalizada satisfactoriamente... Cantidad de pedidos generados =  1", Cajas.Textos)
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM SUORD WHERE NRO_ORDEN = 1 AND FEC_FACT IS NOT NULL")))
    End Sub

    <Fact>
    Public Sub Presupuesto_GuardadoSeImprimeConSusDatos()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente)
        Dim menu = Entrar(Cajas)
        Dim pestanas As String() = Nothing
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is BRIMETIA.rpPresupuesto Then pestanas = Controles(CType(f, BRIMETIA.rpPresupuesto).ReportViewer1).OfType(Of TabPage)().Select(Function(t) t.Text).ToArray()
                            f.BeginInvoke(New Action(AddressOf f.Close))
                        End Sub
        Clic(menu.rbtPresupuesto)
        Dim p = BRIMETIA.My.MyProject.Forms.frmpresupuesto
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        p.btGuarda.PerformClick()
        Assert.Equal(1.0, CDbl(Valor("SELECT COUNT(*) FROM SUPRE_1")))
        Assert.Empty(Cajas.Textos)
        Assert.Contains(pestanas, Function(t) t.EndsWith("SUPRE_1"))
    End Sub

    <Fact>
    Public Sub Salidas_AbreEnElMotivoDepositosEnAlmacen()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtSalidas)
        Dim s = BRIMETIA.My.MyProject.Forms.frmSalidasInventario
        Assert.Equal("DEPOSITOS EN ALMACEN", s.cmbMotivo.SelectedItem)
        Assert.Equal("Almacén", s.Label1.Text)
        Assert.Equal("Usuario", s.Label6.Text)
    End Sub

    <Fact>
    Public Sub CierreDeDia_ElPrimeroCierraElDiaConSusReportes()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim hoy = Today.ToString("yyyyMMdd")
        ' A sale of the day, paid in cash.
        Ejecutar(Lente,
                 "INSERT INTO SUORD (COD_SUC, NRO_ORDEN, TIPO_ORDEN, FEC_ORDEN, NOM_CLIE, CEDULA, MON_VEN, IMPUESTO, SALDO, NRO_FACT, COD_EMP, STATUS_VTAS) VALUES ('001', 1, 1, '" & hoy & "', 'ANA PEREZ', 'V12345678', 116, 16, 0, 1, '00002', 'C')",
                 "INSERT INTO SUORD_1 (COD_SUC, TIPO_ORDEN, NRO_ORDEN, COD_ARTI, CAN_ARTI, PVP_ARTI, PVP_NETO) VALUES ('001', 1, 1, '0000001', 1, 100, 116)",
                 "INSERT INTO PAGOS (COD_SUC, TIPO_VENTA, NRO_DOCU, NRO_PAGO, MONT_VENTA, MON_PAGO, SALDO, FEC_PAGO, COD_PAGO, LITERAL, COD_EMP) VALUES ('001', 'OT', 1, 1, 116, 116, 0, '" & hoy & "', '1', 'Efectivo', '00002')")
        Dim hecho = False
        ' The form's Load runs DoEvents before it makes its work tables (the last is tmpCOMIC): the user clicks once it has.
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   If CInt(Valor("SELECT COUNT(*) FROM sys.tables WHERE name = 'tmpCOMIC'")) = 0 Then Return
                                   reloj.Dispose()
                                   Dim cierre = BRIMETIA.My.MyProject.Forms.frmCuadreCaja
                                   cierre.btImprimir.PerformClick()
                                   cierre.Close()
                                   hecho = True
                               End Sub
        Cajas.Dialogo = Sub(f) If TypeOf f Is BRIMETIA.frmCuadreCaja Then reloj.Start()
        Clic(menu.rbtCierreDia)
        Esperar(Function() hecho)
        Assert.Empty(Cajas.Textos)
        Assert.True(BRIMETIA.My.MyProject.Forms.rpCuadreCaja.Visible AndAlso BRIMETIA.My.MyProject.Forms.rpAnalVtaDia.Visible)
        Assert.Equal(Today, CDate(Valor("SELECT FECHREG FROM SUORD_1 WHERE NRO_ORDEN = 1")))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE ACCION = 'REGISTRO NUEVO' AND TIPO = 'Reporte'")))
    End Sub

    <Fact>
    Public Sub AjustesTesoreria_ListaLasDenominacionesYTomaElConteo()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.BarButtonItem4)
        Dim d = BRIMETIA.My.MyProject.Forms.frmCuadreDiario
        Dim grilla = d.DataGridView1
        Assert.Equal({"Billete de 5 Bs.", "Billete de 10 Bs.", "Billete de 20 Bs.", "Billete de 50 Bs.", "Billete de 100 Bs.",
                      "Billete de 1 $", "Billete de 2 $", "Billete de 5 $", "Billete de 10 $", "Billete de 20 $", "Billete de 50 $", "Billete de 100 $"},
                     grilla.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Cells(0).Value IsNot Nothing).Select(Function(r) CStr(r.Cells(0).Value)))
        Assert.False(grilla.Columns(1).ReadOnly)
        ' Three 20 Bs. bills counted.
        Celda(d, grilla, 2, 1, "3")
        Assert.Equal(FormatNumber(60, 2), d.lblTotalLocal.Text)
        Assert.Equal(3.0, CDbl(Valor("SELECT cantidad FROM cuadremoneda_1 WHERE cuadremoneda_id = 3")))
        Assert.Empty(Cajas.Textos)
    End Sub

    ''' <summary>An order of the article in the given quantity goes to Form1 (F9), where the work given runs; waits until Form1 closes.</summary>
    Private Sub Cobrar(menu As BRIMETIA.frmMenu, cantidad As Double, trabajo As Action(Of BRIMETIA.Form1))
        Dim cerrado = False
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is BRIMETIA.Form1 Then f.BeginInvoke(New MethodInvoker(
                                Sub()
                                    AddHandler f.FormClosed, Sub() cerrado = True
                                    trabajo(CType(f, BRIMETIA.Form1))
                                End Sub))
                        End Sub
        Clic(menu.rbtOrdenes)
        Dim p = BRIMETIA.My.MyProject.Forms.frmPedido
        Escribir(p.txtCodigo, "1")
        Celda(p, p.DataGridView1, 0, 0, "0000001")
        Celda(p, p.DataGridView1, 0, 3, cantidad.ToString())
        p.CalTotaliza()
        Soltar(p, Keys.F9)
        Esperar(Function() cerrado)
    End Sub

    ''' <summary>1.5 units invoiced on the HKA80 printer reach it as 1.500, not rounded to 2.</summary>
    <Fact>
    Public Sub FacturarFiscal_LaCantidadFraccionariaLlegaALaImpresora()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente)
        Dim menu = Entrar(Cajas)
        ImpresoraHKA(menu)
        Cajas.Textos.Clear()
        Dim log = Bitacora("Tfhka.log").Length
        Cobrar(menu, 1.5, Sub(caja)
                              caja.txtEfe.Text = caja.Pago.Text
                              caja.btActualiza.PerformClick()
                          End Sub)
        Assert.Empty(Cajas.Textos)
        Assert.Contains("!0000010000" & "00001500" & "0000001 LENTE DE SOL", Bitacora("Tfhka.log").Substring(log))
    End Sub

    ''' <summary>With the fiscal printer's port not set, Facturar says so and the invoice counter stays as it was.</summary>
    <Fact>
    Public Sub FacturarFiscal_SinPuertoNoAvanzaElContadorDeFacturas()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente)
        Dim menu = Entrar(Cajas)
        Dim antes = Valor("SELECT ULT_FACT FROM CONTROL")
        Cobrar(menu, 1, Sub(caja)
                            caja.txtEfe.Text = caja.Pago.Text
                            caja.btActualiza.PerformClick()
                            Soltar(caja, Keys.Escape)
                        End Sub)
        Assert.Contains("Favor verifique maquina fiscal", Cajas.Textos)
        Assert.Equal(antes, Valor("SELECT ULT_FACT FROM CONTROL"))
    End Sub

    ''' <summary>A credit note for 1.5 units of an HKA80 invoice (customer with an address) reaches the printer as 1.500, not rounded to 2.</summary>
    <Fact>
    Public Sub NotaDeCreditoFiscal_LaCantidadFraccionariaLlegaALaImpresora()
        NuevaEmpresa()
        Ejecutar(Lente, Cliente, "UPDATE DATOCLIE SET DIRECC1 = 'LA CANDELARIA'")
        Dim menu = Entrar(Cajas)
        ImpresoraHKA(menu)
        Cobrar(menu, 1.5, Sub(caja)
                              caja.txtEfe.Text = caja.Pago.Text
                              caja.btActualiza.PerformClick()
                          End Sub)
        Clic(menu.rbtNCFactura)
        Dim nota = BRIMETIA.My.MyProject.Forms.frmDevVtas
        Escribir(nota.Text1, CStr(Valor("SELECT NRO_FACT FROM SUORD")))
        Evento(Controles(nota.DataGridView1).OfType(Of CheckBox)().First(), "OnClick", EventArgs.Empty)
        Dim log = Bitacora("Tfhka.log").Length
        nota.cmdaceptar.PerformClick()
        Assert.Contains("d1" & "0000010000" & "00001500" & "0000001 LENTE DE SOL", Bitacora("Tfhka.log").Substring(log))
    End Sub
End Class
