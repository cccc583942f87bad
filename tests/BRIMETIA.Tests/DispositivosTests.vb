' Drives the program's device and outside-program paths through its ribbon, the way a user would,
' and checks what lands in the database, in log and memory files under Bin, and in printed output.
' Each test starts a fresh company and enters the main menu. Where a test needs it, it sets up
' frmConfigPrint, whose settings are saved when it closes, before clicking the ribbon item under
' test. Results that are not there as soon as a click returns are polled with Esperar. Log lengths
' are taken before each action so that only text written afterwards is inspected. Contenido lets
' the backup test compare a copy with the live database file by tables and row counts.
Imports System.IO
Imports Xunit

''' <summary>002's devices and outside programs: fiscal printers (X and Z reports), backups, printing, the Excel
''' template and the PowerPacks lines.</summary>
Public Class DispositivosTests
    Inherits PruebaPrograma

    ''' <summary>Each table of a SQLite file with its row count; Nothing while the file cannot be read whole.</summary>
    Private Shared Function Contenido(archivo As String) As String
        ' Any failure yields Nothing: a missing file, a locked file or a half-written copy. The
        ' backup test's wait treats Nothing as "not ready yet" and polls again.
        Try
            ' The connection is read-only and unpooled, so each poll neither writes to the copy
            ' nor keeps it open once the Using block ends.
            Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & archivo & ";Read Only=True;Pooling=False")
                cn.Open()
                Dim Tablas As New List(Of String)
                ' Sorting by name lets two files with the same tables produce the same string
                ' whatever order the tables were created in.
                Using cmd As New Mono.Data.Sqlite.SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name", cn), lector = cmd.ExecuteReader()
                    While lector.Read()
                        Tablas.Add(lector.GetString(0))
                    End While
                End Using
                ' Gives text such as "PRODUCTO=2 VENHIS=0". Names are bracketed so that a table
                ' name with spaces or a reserved word can still be counted.
                Return String.Join(" ", Tablas.Select(Function(t) t & "=" & CStr(New Mono.Data.Sqlite.SqliteCommand("SELECT COUNT(*) FROM [" & t & "]", cn).ExecuteScalar())))
            End Using
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs once per fiscal printer model. Each row gives the model text, the log and memory file
    ''' names that model uses in Bin, and the command names the X and Z reports are expected to
    ''' send.
    ''' </summary>
    <Theory>
    <InlineData("Impresora fiscal HKA HKA 80", "Tfhka.log", "Tfhka.mem", "PrintXReport", "PrintZReport")>
    <InlineData("Impresora fiscal PNP PF-220", "StPNPDLL.log", "StPNPDLL.mem", "PFrepx", "PFrepz")>
    Public Sub ReportesXyZ_LleganALaImpresoraAuditanYSellanLasVentasDelDia(modelo As String, log As String, mem As String, x As String, z As String)
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrintFiscal)
        ' The click opens frmConfigPrint as its default instance. Closing it is what saves the
        ' model and port chosen here, as the port-saving test below also relies on.
        Dim config = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        config.Combo2.Text = modelo
        config.Combo1.Text = "COM3"
        config.Close()
        ' A sale dated today with no Z number, so the Z report has a day's sale to seal.
        Ejecutar("INSERT INTO VENHIS (COD_SUC, NRO_FAC, FEC_FAC) VALUES ('001', 1, '" & Today.ToShortDateString & "')")
        ' Only text appended after this length is searched, so entries left in the log by earlier
        ' runs cannot satisfy the asserts.
        Dim antes = Bitacora(log).Length

        ' Yes is queued before each click, to answer the confirmation the report asks for.
        Cajas.Respuestas.Enqueue(DialogResult.Yes)
        Clic(menu.rbtReporteX)
        ' The wait for the X command to appear in the new part of the log comes before the Z is
        ' asked for, so the two reports run one after the other.
        Esperar(Function() Bitacora(log).Substring(antes).Contains(x))
        Cajas.Respuestas.Enqueue(DialogResult.Yes)
        Clic(menu.rbtReporteZ)
        ' The Z is complete only when its success message shows, not merely when the log grows.
        Esperar(Function() Cajas.Textos.Contains("Reporte generado satisfactoriamente"))

        Dim recibido = Bitacora(log).Substring(antes)
        Assert.Contains(z, recibido)
        ' The port chosen in the configuration must reach the printer log together with the
        ' commands.
        Assert.Contains("COM3", recibido)
        ' Two Ok rows in AUDITORIA: one for the X report and one for the Z.
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE PROCESO = '.:. REPORTE FISCAL' AND TIPO = 'Ok'")))
        ' The sale of the day carries the number of the Z just printed, which the printer's memory now holds.
        Assert.Contains("Z=" & CStr(Valor("SELECT NROZ FROM VENHIS WHERE NRO_FAC = 1")), File.ReadAllLines(Path.Combine(Bin, mem)))
    End Sub

    ''' <summary>
    ''' With no port the Z is refused and the day's sale keeps NROZ null. Once COM3 is chosen, the
    ''' same sale is sealed by the next Z.
    ''' </summary>
    <Fact>
    Public Sub ReporteZ_ConElPuertoCerradoDejaLasVentasParaElSiguiente()
        NuevaEmpresa()
        ' A new start of 002 has no port until one is chosen; this process may keep an earlier test's.
        BRIMETIA.ConexionP = Nothing
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO VENHIS (COD_SUC, NRO_FAC, FEC_FAC) VALUES ('001', 1, '" & Today.ToShortDateString & "')")

        Cajas.Respuestas.Enqueue(DialogResult.Yes)
        Clic(menu.rbtReporteZ)
        ' The port error shows when the Z is asked for and again when the timer would print it.
        Esperar(Function() Cajas.Textos.Where(Function(t) t = BRIMETIA.My.Resources.texto.errorPort).Count() = 2)
        ' Lets any message still pending appear before the absence of the success text is
        ' asserted.
        MsgBoxes.Pump(20)
        Assert.DoesNotContain("Reporte generado satisfactoriamente", Cajas.Textos)
        ' The refused Z leaves the one sale of the day without a Z number.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM VENHIS WHERE NROZ IS NULL")))

        Clic(menu.rbtPrintFiscal)
        Dim config = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        config.Combo1.Text = "COM3"
        config.Close()
        ' Cleared so that the wait below can only be met by the second attempt's success message.
        Cajas.Textos.Clear()
        Cajas.Respuestas.Enqueue(DialogResult.Yes)
        Clic(menu.rbtReporteZ)
        Esperar(Function() Cajas.Textos.Contains("Reporte generado satisfactoriamente"))
        ' No model is chosen in this test, so the memory file checked is the one the first theory
        ' row uses.
        Assert.Contains("Z=" & CStr(Valor("SELECT NROZ FROM VENHIS WHERE NRO_FAC = 1")), File.ReadAllLines(Path.Combine(Bin, "Tfhka.mem")))
    End Sub

    ''' <summary>
    ''' Emptying the copies field (Text2) must not keep the port from being saved when the form
    ''' closes.
    ''' </summary>
    <Fact>
    Public Sub ConfigImpresora_SinCopiasGuardaElPuertoAlCerrar()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrintFiscal)
        Dim config = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        config.Combo1.Text = "COM3"
        config.Text2.Text = ""
        config.Close()
        Assert.Equal("COM3", Valor("SELECT PORT FROM CONTROL WHERE COD_SUC = '001'"))
    End Sub

    <Fact>
    Public Sub Respaldos_ArrancaElProgramaDeRespaldoYLoAudita()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' Only growth after this length counts as the backup program having started.
        Dim antes = Bitacora("RESPTOVEN.log").Length
        Clic(menu.rbtRespaldo)
        Esperar(Function() Bitacora("RESPTOVEN.log").Length > antes)
        ' Exactly one audit row records the backup, under the Utilidades action.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE PROCESO = 'Respaldo' AND ACCION = 'Utilidades'")))
    End Sub

    ''' <summary>
    ''' A daily schedule that is due when the program is entered must move FEC_BACKUP forward one
    ''' day at entry. It must also leave a .bak copy of the RALLELIA database whose tables and row
    ''' counts match the live file.
    ''' </summary>
    <Fact>
    Public Sub RespaldoProgramado_VencidoDejaUnaCopiaDeLaBaseYCorreLaFecha()
        Dim carpeta = Path.Combine(NuevaEmpresa(), "respaldos")
        Directory.CreateDirectory(carpeta)
        ' The schedule as Configuración del sistema saves it: daily, started yesterday, due today.
        Ejecutar("ALTER TABLE DBBACKUP ADD FEC_INI_PROGRAMA smalldatetime")
        Ejecutar("ALTER TABLE DBBACKUP ADD PROGRAMA NVARCHAR(10)")
        Ejecutar("UPDATE DBBACKUP SET DIR_BACKUP = '" & carpeta & "', FEC_BACKUP = '" & Today.ToShortDateString & "', FEC_INI_PROGRAMA = '" & Today.AddDays(-1).ToShortDateString & "', PROGRAMA = 'diario'")
        Entrar(Cajas)
        ' The date has already moved, from today to tomorrow, when Entrar returns, even though the
        ' copy itself is still awaited below.
        Assert.Equal(Today.AddDays(1), CDate(Valor("SELECT FEC_BACKUP FROM DBBACKUP")))
        Esperar(Function()
                    Dim copia = Directory.GetFiles(carpeta, "RALLELIA-*.bak").FirstOrDefault()
                    ' The copy is compared again on each poll. Contenido returns Nothing while the
                    ' file is still being written, so the wait ends only once the copy reads in
                    ' full and matches the live database.
                    Return copia IsNot Nothing AndAlso Contenido(copia) IsNot Nothing AndAlso Contenido(copia) = Contenido(SqlServerStandIn.SqlEngine.DatabaseFile("RALLELIA"))
                End Function)
    End Sub

    ''' <summary>
    ''' M selects OPC_Eti1, the Windows printer path, and Z selects OPC_Eti2, whose raw output lands
    ''' in Etiq.txt under Bin.
    ''' </summary>
    <Theory>
    <InlineData("M")>
    <InlineData("Z")>
    Public Sub Etiquetar_ImprimeLasEtiquetasEnLaImpresoraElegida(tipo As String)
        NuevaEmpresa()
        ' CAN_EXIS 2 makes two labels, which is why the Z case expects two P1 lines.
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, CAN_EXIS, IMPUESTO, INVENTARIO, VTAS_GRAV, FABRI_CASA) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 2, 16, 'I', 'S', '01')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrintFiscal)
        Dim config = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        If tipo = "M" Then config.OPC_Eti1.Checked = True Else config.OPC_Eti2.Checked = True
        config.Close()
        ' The printed files are listed before printing, so a new one can be told apart afterwards.
        Dim antes = Impresos()

        Clic(menu.rbtEtiqueta)
        Dim etiquetas = BRIMETIA.My.MyProject.Forms.frmEtiquetar
        ' Under Mono: Refrescar, then a code with no product and another, lists that one.
        etiquetas.btRefresh.PerformClick()
        etiquetas.txtCodArti.Text = "999"
        etiquetas.txtCodArti.Text = "1"
        MsgBoxes.Pump()
        ' Typing "1" lists exactly the product stored as "0000001", and no other product.
        Assert.Equal({"0000001"}, etiquetas.Datalista.Rows.Cast(Of DataGridViewRow).Select(Function(f) f.Cells(0).Value))
        etiquetas.btEtiquetar.PerformClick()

        Esperar(Function() Impresos().Except(antes).Any())
        ' Each label in Etiq.txt ends in its own P1 line, one per unit in stock.
        If tipo = "Z" Then Assert.Equal(2, File.ReadAllLines(Path.Combine(Bin, "Etiq.txt")).Count(Function(l) l = "P1"))
        ' The raw printer's label also carries the description's beginning, the whole of this short one.
        If tipo = "Z" Then Assert.Contains("A260,85,0,2,1,1,N,""LENTE DE SOL""", File.ReadAllLines(Path.Combine(Bin, "Etiq.txt")))
    End Sub

    ''' <summary>Etiquetar on the Windows printer with more labels than one page holds: the rest come out on a second page.</summary>
    <Fact>
    Public Sub Etiquetar_EnLaImpresoraDeWindowsLasEtiquetasQueNoCabenSalenEnOtraPagina()
        NuevaEmpresa()
        ' The stock is 200, so 200 labels are asked for. That is 50 rows at four per row, which at
        ' 36 hundredths of an inch per row comes to 18 inches.
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, CAN_EXIS, IMPUESTO, INVENTARIO, VTAS_GRAV, FABRI_CASA) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 200, 16, 'I', 'S', '01')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrintFiscal)
        Dim config = BRIMETIA.My.MyProject.Forms.frmConfigPrint
        config.OPC_Eti1.Checked = True
        config.Close()
        Dim antes = Impresos()

        Clic(menu.rbtEtiqueta)
        Dim etiquetas = BRIMETIA.My.MyProject.Forms.frmEtiquetar
        etiquetas.btRefresh.PerformClick()
        etiquetas.txtCodArti.Text = "999"
        etiquetas.txtCodArti.Text = "1"
        MsgBoxes.Pump()
        etiquetas.btEtiquetar.PerformClick()

        ' 200 labels four to a row, 36 hundredths of an inch per row, do not fit on one sheet.
        Dim pdf = Impreso(antes)
        ' The pattern counts page objects only. The \b keeps the page tree's "/Pages" entry out of
        ' the count.
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(File.ReadAllText(pdf), "/Type\s*/Page\b").Count)
    End Sub

    <Fact>
    Public Sub Etiquetar_EnModoGodexLlenaZebraYAbreElDiseno()
        NuevaEmpresa()
        Ejecutar("INSERT INTO PRODUCTO (COD_ARTI, TIPO_PRO, DES_ARTI, PVP_ARTI, CAN_EXIS, IMPUESTO, INVENTARIO, VTAS_GRAV, FABRI_CASA) VALUES ('0000001', 1, 'LENTE DE SOL', 100, 2, 16, 'I', 'S', '01')")
        Dim menu = Entrar(Cajas)
        ' The label design program's log length is taken before clicking. No printer mode is
        ' chosen in this test, so the setup's own mode is the one used.
        Dim antes = Bitacora("GoLabel.log").Length
        ' Godex (G) is the printer type the setup leaves.
        Clic(menu.rbtEtiqueta)
        BRIMETIA.My.MyProject.Forms.frmEtiquetar.btEtiquetar.PerformClick()

        Esperar(Function() Bitacora("GoLabel.log").Length > antes)
        ' The log's last line must report two rows written to the ZEBRA table for the design file.
        Assert.EndsWith(" Zebra.ezp: 2 filas en ZEBRA" & vbLf, Bitacora("GoLabel.log"))
        ' Two rows, one per unit in stock. Monto is the price 100 plus 16 percent tax, 116,
        ' written with two decimals in the current culture's format.
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM ZEBRA WHERE Cod_Arti = '0000001' AND Monto = '" & FormatNumber(116, 2) & "'")))
        ' The whole path must run without a single message box.
        Assert.Empty(Cajas.Textos)
    End Sub

    <Fact>
    Public Sub Plantilla_GuardaUnLibroConLosOchoEncabezados()
        NuevaEmpresa()
        ' A unique temporary path, so parallel or repeated runs never write to the same workbook.
        Dim archivo = Path.Combine(Path.GetTempPath(), "plantilla-" & Guid.NewGuid().ToString("N") & ".xlsx")
        ' The save dialog is answered by finding its file name field, which shows "Registros" when
        ' it opens, typing the path there and pressing Save.
        Cajas.Dialogo = Sub(f)
                            Controles(f).OfType(Of ComboBox)().First(Function(c) c.Text = "Registros").Text = archivo
                            Controles(f).OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                        End Sub
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtMercancia)
        BRIMETIA.My.MyProject.Forms.frmCompMercancia.btPlantilla.PerformClick()

        Using libro As New ClosedXML.Excel.XLWorkbook(archivo)
            ' The first eight cells of the first row must hold the column headers, in this order.
            Assert.Equal({"Código", "Descripción", "Cantidad", "Costo", "Exp (G/E)", "Impuesto", "Descuento", "Total"},
                         Enumerable.Range(1, 8).Select(Function(c) libro.Worksheet(1).Cell(1, c).GetString()))
        End Using
        File.Delete(archivo)
    End Sub

    <Fact>
    Public Sub CuentasBancarias_MuestraSuLinea()
        NuevaEmpresa()
        Dim lineas = 0
        ' The cheque account form is shown modally. The handler counts the lines drawn on its
        ' Panel2, then closes the form so that the click can return.
        Cajas.Dialogo = Sub(f)
                            lineas = LineasDibujadas(CType(f, BRIMETIA.frmActCuentasBancarias).Panel2)
                            f.Close()
                        End Sub
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtCtaBancaria)
        ' Exactly one drawn line is expected.
        Assert.Equal(1, lineas)
    End Sub
End Class
