' Opens assorted forms from the ribbon and works them the way a user would, then checks the rows
' they write and the reports they show. Modal forms are worked through AlAbrir, which posts the
' job to run once the form is shown. Reportes builds on AlAbrir to record the name of each report
' viewer and close it. DobleClic and Elegir reach protected or private members by reflection to
' act as a user's double-click or file choice. BancoYCuenta seeds the one bank and account that
' the bank tests share, under the account number in Cuenta.
Imports System.Reflection
Imports Xunit
Imports BRIMETIA

''' <summary>
''' Assorted forms: exchange rate, refund, cheque layout, bank reconciliation,
''' cheque and transfer listings, card and supplier-invoice lookups, inventory book, commission
''' and write-off listings, quotation lookup, Excel import, the licence form and the attendance
''' register, each opened from the ribbon the way a user does.
''' </summary>
Public Class FormulariosTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' The same account number goes into SUCTA and into the bank transaction and payment rows, so
    ''' those rows belong to the seeded account.
    ''' </summary>
    Private Const Cuenta As String = "01020001000000000001"

    ''' <summary>A double-click on a row of a lookup grid.</summary>
    Private Shared Sub DobleClic(grilla As DataGridView, fila As Integer)
        ' The current cell is set first, so the grid's current row is the same row that is passed
        ' in the event arguments.
        grilla.CurrentCell = grilla.Rows(fila).Cells(0)
        ' OnCellDoubleClick is protected, so it is invoked by reflection to raise the grid's
        ' CellDoubleClick event.
        GetType(DataGridView).GetMethod("OnCellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grilla, {New DataGridViewCellEventArgs(0, fila)})
    End Sub

    ''' <summary>
    ''' Types a full path in Mono's file dialog (the form it shows) and presses Save/Open.
    ''' </summary>
    Private Shared Sub Elegir(f As Form, ruta As String)
        Dim campos = BindingFlags.NonPublic Or BindingFlags.Instance
        ' The shown form's private "owner" field holds the FileDialog. Its private file name combo
        ' and Open/Save button are then read by name. If any of these names is absent, GetField
        ' returns Nothing and the call throws.
        Dim dialogo = f.GetType().GetField("owner", campos).GetValue(f)
        CType(GetType(FileDialog).GetField("fileNameComboBox", campos).GetValue(dialogo), ComboBox).Text = ruta
        CType(GetType(FileDialog).GetField("openSaveButton", campos).GetValue(dialogo), Button).PerformClick()
    End Sub

    Private Shared Sub BancoYCuenta()
        ' Bank 001 with account 001, whose opening and current balance are both 1000 and whose
        ' STATUS is NULL.
        Ejecutar("INSERT INTO SUBAN (COD_BANC,NRO_CTA,NOM_BANC) VALUES ('001','0102','BANCO DE VENEZUELA')",
              "INSERT INTO SUCTA (COD_CTA,COD_BANC,NRO_CTA,COD_EMP,SAL_INI,SAL_FIN,FECHA,STATUS) VALUES ('001','001','" & Cuenta & "','001',1000,1000,GETDATE(),NULL)")
    End Sub

    ''' <summary>
    ''' Works a modal form once its timer tick has returned, so the message boxes and dialogs the
    ''' work opens are answered in turn.
    ''' </summary>
    Private Sub AlAbrir(trabajo As Action(Of Form))
        ' Each call replaces the previous handler, so every modal form opened afterwards runs this
        ' job until another handler is set.
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New MethodInvoker(Sub() trabajo(f)))
    End Sub

    ''' <summary>Closes each modal form the job opens (report viewers) and remembers its name.</summary>
    Private Function Reportes() As List(Of String)
        ' The list fills in the order the viewers open, so callers read it after the click that
        ' opens them has returned.
        Dim vistos As New List(Of String)
        AlAbrir(Sub(f)
                            vistos.Add(f.Name)
                            f.Close()
                        End Sub)
        Return vistos
    End Function

    <Fact>
    Public Sub TasaCambiaria_GuardaLaTasaDelDia()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtTasaDia)
        Dim f = BRIMETIA.My.MyProject.Forms.frmTasaCambiaria
        Assert.Equal("USD - DOLAR", f.cmbMoneda.Text)
        f.Text1.Text = "36.5"
        f.btGuarda.PerformClick()
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        ' ORDER BY ID DESC picks the newest row, the one just saved.
        Assert.Equal(36.5, CDbl(Valor("SELECT DIVISOR FROM TASACAM ORDER BY ID DESC")))
        ' The rate is dated today, converts into VEB, and is stored with the typed divisor 36.5.
        Assert.Equal(Today, CDate(Valor("SELECT FEC_CAMBIO FROM TASACAM ORDER BY ID DESC")).Date)
        Assert.Equal("VEB", Valor("SELECT MONEDA_A FROM TASACAM ORDER BY ID DESC"))
    End Sub

    <Fact>
    Public Sub Reintegro_DevuelveParteDeLaNotaYLaImprime()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' Credit note 7 with 100 credited and 100 still available.
        Ejecutar("INSERT INTO SUNOC (NRO_NOTA,NRO_FAC,MON_CRED,MON_DISP,FEC_NOTA,CEDULA,NOM_CLIE,COD_SUC,NRO_DOC,TIPODOC) VALUES (7,5,100,100,GETDATE(),'V12345678','CLIENTE PRUEBA','001',5,'FA')")
        Dim vistos = Reportes()
        Clic(menu.rbdReintegro)
        Dim f = BRIMETIA.My.MyProject.Forms.frmReintegroClie
        f.txtNota.Text = "7"
        f.btBuscar.PerformClick()
        Assert.Equal(100.0, CDbl(f.lblMonDisp.Text))
        f.txtMonto.Text = "40"
        f.btGuarda.PerformClick()
        Assert.Contains("Reintegro registrado satisfactoriamente", Cajas.Textos)
        Assert.Equal({"rpReintegro"}, vistos)
        ' Refunding 40 leaves 60 of the 100 available, and 40 is recorded as the refund's amount.
        Assert.Equal(60.0, CDbl(Valor("SELECT MON_DISP FROM SUNOC WHERE NRO_NOTA = 7")))
        Assert.Equal(40.0, CDbl(Valor("SELECT MONTO FROM SUCONNOC WHERE NRO_NOTA = 7")))
        ' The refund is also entered as a payment of −40 under the NC sale type.
        Assert.Equal(-40.0, CDbl(Valor("SELECT MON_PAGO FROM PAGOS WHERE TIPO_VENTA = 'NC' AND NRO_DOCU = '7'")))
    End Sub

    <Fact>
    Public Sub Cheque_GuardaElFormatoDelBanco()
        NuevaEmpresa()
        BancoYCuenta()
        Dim menu = Entrar(Cajas)
        ' The cheque layout form is modal: the first bank is picked, an X position of 600 is typed
        ' and saved, and the form is closed so that the click returns.
        AlAbrir(Sub(f)
                            Dim c = CType(f, frmCheque)
                            c.cmbBanco.SelectedIndex = 0
                            c.txtMonX.Text = "600"
                            c.btGuarda.PerformClick()
                            c.Close()
                        End Sub)
        Clic(menu.rbtCheque)
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        Assert.Equal(600.0, CDbl(Valor("SELECT COR_MON_X FROM PARCHEQ WHERE COD_BANCO = '001'")))
        ' COR_MON_Y is stored as 40 without being typed, so the form supplies that value itself.
        Assert.Equal(40.0, CDbl(Valor("SELECT COR_MON_Y FROM PARCHEQ WHERE COD_BANCO = '001'")))
    End Sub

    <Fact>
    Public Sub Conciliacion_CuadraConElBancoEImprime()
        NuevaEmpresa()
        BancoYCuenta()
        ' A 500 deposit under Débitos and a 200 commission under Créditos on the seeded account.
        Ejecutar("INSERT INTO ITTRANS (ID,FECHA,COD_EMPR,NRO_CTA,TTRANSA,TIPO,REF,Monto) VALUES (1,GETDATE(),'001','" & Cuenta & "','Débitos','DEPOSITO','111',500)",
              "INSERT INTO ITTRANS (ID,FECHA,COD_EMPR,NRO_CTA,TTRANSA,TIPO,REF,Monto) VALUES (2,GETDATE(),'001','" & Cuenta & "','Créditos','COMISION','222',200)")
        Dim menu = Entrar(Cajas)
        Dim vistos = Reportes()
        Clic(menu.rbtConciliacion)
        Dim f = BRIMETIA.My.MyProject.Forms.frmConciliacionBancaria
        f.cmbCuenta.SelectedIndex = 0
        f.btProcesar.PerformClick()
        Assert.Equal(2, f.DataGridView1.Rows.Count)
        ' The book balance is the opening 1000 plus the 500 debit less the 200 credit: 1300.
        Assert.Equal(1300.0, CDbl(f.lblSaldoLib.Text))
        ' Row 0 is the reference 111 deposit, as the TempConB check below shows.
        f.DataGridView1.Rows(0).Cells(0).Value = True
        f.txtSaldoBan.Text = "1500"
        ' With that row marked and a bank figure of 1500, the difference shown is 0.
        Assert.Equal(0.0, CDbl(f.lblDiferencia.Text))
        f.btImprimir.PerformClick()
        Assert.Equal({"rpConciliacion"}, vistos)
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM TempConB")))
        Assert.Equal("SI", Valor("SELECT Conciliado FROM TempConB WHERE Referencia = '111'"))
        ' The printed statement keeps the book balance of 1300.
        Assert.Equal(1300.0, CDbl(Valor("SELECT SaldoLib FROM EdoCtaLBan")))
    End Sub

    ''' <summary>
    ''' Transacciones bancarias adds a debit to the balance as it stands at the save, so a posting made
    ''' after the account was picked stays.
    ''' </summary>
    <Fact>
    Public Sub TransaccionBancaria_SumaAlSaldoDelMomento()
        NuevaEmpresa()
        BancoYCuenta()
        ' Company 001, the one the seeded account belongs to.
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP) VALUES ('001','ÓPTICA DEMO C.A.')")
        Dim menu = Entrar(Cajas)
        AlAbrir(Sub(f)
                            Dim t = CType(f, frmActTransBancaria)
                            t.Combo5.SelectedIndex = 0
                            t.Combo1.SelectedIndex = 0
                            ' The balance is changed after the account has been picked but before
                            ' the save.
                            Ejecutar("UPDATE SUCTA SET SAL_FIN = 1500")
                            t.Text2.Text = "111"
                            t.Text3.Text = "250"
                            t.btProceder.PerformClick()
                            t.Close()
                        End Sub)
        Clic(menu.rbtTrasaccion)
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        ' 1500 + 250 = 1750. Had the balance read when the account was picked been used, the
        ' result would be 1000 + 250.
        Assert.Equal(1750.0, CDbl(Valor("SELECT SAL_FIN FROM SUCTA")))
    End Sub

    <Fact>
    Public Sub RelacionDeChequesYTransferencias_LlenanTeEdoP()
        NuevaEmpresa()
        BancoYCuenta()
        Dim menu = Entrar(Cajas)
        ' Two cheques, the second pending with no date or amount. There is also a supplier invoice
        ' paid by transfer (TIPO_PAGO 3) from the seeded account.
        Ejecutar("INSERT INTO SUCTA_1 (COD_CTA,NRO_CHE,ESTADO,FECHA,MONTO,BENEFICIARIO,MOTIVO) VALUES ('001','00000001','EMITIDO',GETDATE(),250,'PROVEEDOR UNO','PAGO')",
              "INSERT INTO SUCTA_1 (COD_CTA,NRO_CHE,ESTADO,FECHA,MONTO) VALUES ('001','00000002','PENDIENTE',NULL,NULL)",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO CTAPAG (ID,FECHA,COD_PRO,FACTURA) VALUES (1,GETDATE(),'00001','F-100')",
              "INSERT INTO CTAPAG_1 (ID,FECHA,FACTURA,REF_PAGO,NCTA_BANC,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) VALUES (1,GETDATE(),'F-100','TR-9','" & Cuenta & "',3,1,400,400,0)")
        Dim vistos As New List(Of String)
        AlAbrir(Sub(f)
                            vistos.Add(f.Name)
                            ' The listing form is shown modally: the first account is chosen and
                            ' printed, and every form that opens, report viewers included, is
                            ' closed.
                            If TypeOf f Is frmListadoChequera Then
                                Dim l = CType(f, frmListadoChequera)
                                l.cmbCuenta.SelectedIndex = 0
                                l.btImprimir.PerformClick()
                            End If
                            f.Close()
                        End Sub)
        Clic(menu.rbtRelaCheque)
        ' Both cheques are listed, the pending one included.
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM TeEdoP_1")))
        Assert.Equal(250.0, CDbl(Valor("SELECT Monto FROM TeEdoP_1 WHERE NroCheq = '00000001'")))
        ' Disposing the default instance makes the next use of frmListadoChequera create a fresh
        ' form for the transfer listing.
        BRIMETIA.My.MyProject.Forms.frmListadoChequera.Dispose()
        Clic(menu.rbtRelaTransf)
        Assert.Equal("LENTES DEL SUR", Valor("SELECT Benefic FROM TeEdoP_1"))
        ' The transfer listing refills TeEdoP_1 with its single transfer, carrying the supplier's
        ' name as beneficiary.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM TeEdoP_1")))
        ' The same listing form opens for each item, followed by that item's own report.
        Assert.Equal({"frmListadoChequera", "rpListadoChequera", "frmListadoChequera", "rpListadoTransferencia"}, vistos)
    End Sub

    <Fact>
    Public Sub ConsultaDeTarjeta_CargaLaTarjetaElegida()
        NuevaEmpresa()
        Ejecutar("INSERT INTO SUTAR (NOM_TARJ,NOM_BANCO,POR_RETENC,POR_IMPUES,COD_SUC) VALUES ('MAESTRO','BANCO MERCANTIL',1,2,'001')",
              "INSERT INTO SUTAR (NOM_TARJ,NOM_BANCO,POR_RETENC,POR_IMPUES,COD_SUC) VALUES ('VISA','BANESCO',3,4,'001')")
        Dim menu = Entrar(Cajas)
        Dim tarjeta As String = Nothing, banco As String = Nothing
        ' One handler serves both modal forms. In the lookup it filters with "VI" and
        ' double-clicks the first row. In the card form it presses Enter on the code field and
        ' reads what was loaded.
        AlAbrir(Sub(f)
                            If TypeOf f Is frmConsTarjeta Then
                                Dim c = CType(f, frmConsTarjeta)
                                c.TextBox1.Text = "VI"
                                DobleClic(c.Datalista, 0)
                            Else
                                Dim t = CType(f, frmActTarjetas)
                                ' ChrW(13) is the Enter character, so the typed card is looked up.
                                Tecla(t.txtCodigo, ChrW(13))
                                tarjeta = t.txtCodigo.Text : banco = t.txtBanco.Text
                                t.Close()
                            End If
                        End Sub)
        Clic(menu.rbtTarjeta)
        Assert.Equal("VISA", tarjeta)
        Assert.Equal("BANESCO", banco)
    End Sub

    <Fact>
    Public Sub LibroDeInventario_MuestraElMesCerrado()
        NuevaEmpresa()
        ' A closed month for one item: 10 at the start, 5 in, −3 out and 12 at the end (10 + 5 −
        ' 3).
        Ejecutar("INSERT INTO INVHIS (COD_SUC,COD_ARTI,DES_ARTI,TIPO_PRO,CAN_INICI,CAN_ENTRA,CAN_SALE,CAN_FINAL,COST_PROM,FECHA,COS_PRO_IN) VALUES ('001','0000001','MONTURA ACETATO','1',10,5,-3,12,20,GETDATE(),18)")
        Dim menu = Entrar(Cajas)
        Dim vistos As New List(Of String)
        AlAbrir(Sub(f)
                            vistos.Add(f.Name)
                            If TypeOf f Is frmLibroINV Then CType(f, frmLibroINV).btImprimir.PerformClick()
                            f.Close()
                        End Sub)
        Clic(menu.rbtLibroINV)
        Assert.Equal({"frmLibroINV", "rpLibroINV"}, vistos)
        ' The outgoing quantity stored as −3 appears in the book as 3.
        Assert.Equal(3.0, CDbl(Valor("SELECT Can_Sali FROM LibrInv WHERE Cod_arti = '0000001'")))
        Assert.Equal(12.0, CDbl(Valor("SELECT Can_Fina FROM LibrInv WHERE Cod_arti = '0000001'")))
    End Sub

    <Fact>
    Public Sub RegistroDeAsistencia_GuardaLasCuatroMarcasDelDia()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim marcas As String() = Nothing
        ' Each opening records the employee's next mark, saves it, captures the four time fields
        ' and then leaves through btSalir.
        AlAbrir(Sub(f)
                            Dim a = CType(f, frmAsistencia)
                            Escribir(a.txtCodEmp, "1")
                            a.btGuarda.PerformClick()
                            marcas = {a.Horas0.Text, a.Horas1.Text, a.Horas2.Text, a.Horas3.Text}
                            a.btSalir.PerformClick()
                        End Sub)
        ' Arrival, lunch exit, lunch return and exit: the form is opened once for each.
        For i = 1 To 4
            Clic(menu.rbtControlAsistencia)
        Next
        ' #12:00:00 AM# is time zero, so every one of the four marks must have been set to a real
        ' time.
        Assert.All(marcas, Sub(m) Assert.NotEqual(#12:00:00 AM#, CDate(m)))
        ' The marks read from the form match HORA1 to HORA4 of the saved row, in that order.
        Assert.Equal(marcas, {"HORA1", "HORA2", "HORA3", "HORA4"}.Select(Function(c) CStr(Valor("SELECT " & c & " FROM ASISTEN_1 WHERE COD_EMPL = '00001'"))))
        ' The total is stored as hours and minutes, not as a decimal.
        Assert.Matches("^\d+:\d+$", CStr(Valor("SELECT TOTAL FROM ASISTEN_1 WHERE COD_EMPL = '00001'")))
    End Sub

    <Fact>
    Public Sub RegistroDeAsistencia_OchoHorasYMediaSeGuardanComo8_30()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        AlAbrir(Sub(f)
                            Dim a = CType(f, frmAsistencia)
                            Escribir(a.txtCodEmp, "1")
                            ' 08:00–12:00 is 4 hours and 13:00–17:30 is 4.5 hours, 8.5 hours in
                            ' all.
                            a.Horas0.Text = "08:00:00" : a.Horas1.Text = "12:00:00" : a.Horas2.Text = "13:00:00" : a.Horas3.Text = "17:30:00"
                            a.btGuarda.PerformClick()
                            a.btSalir.PerformClick()
                        End Sub)
        Clic(menu.rbtControlAsistencia)
        ' 8.5 hours are written as "8:30", hours and minutes, and not as "8:50".
        Assert.Equal("8:30", CStr(Valor("SELECT TOTAL FROM ASISTEN_1 WHERE COD_EMPL = '00001'")))
    End Sub

    <Fact>
    Public Sub ListadoDeComisiones_MuestraLasDelDia()
        NuevaEmpresa()
        Ejecutar("INSERT INTO COMISION (COD_SUC,COD_EMP,NOMBRE,COD_CAR,STATUS,NRO_FAC,NRO_ORDEN,MON_VEN,ATENDIDO,EXAMEN,FEC_CAN) VALUES ('001','00001','VENDEDOR UNO','001','A',1,1,300,15,5,GETDATE())")
        Dim menu = Entrar(Cajas)
        Dim vistos As New List(Of String)
        AlAbrir(Sub(f)
                            vistos.Add(f.Name)
                            If TypeOf f Is frmListadoComision Then CType(f, frmListadoComision).btImprimir.PerformClick()
                            f.Close()
                        End Sub)
        Clic(menu.rbtComision)
        Assert.Equal({"frmListadoComision", "rpListadoComision"}, vistos)
        ' The amount attended comes from the commission row's ATENDIDO value of 15.
        Assert.Equal(15.0, CDbl(Valor("SELECT Mon_Atend FROM TempComi WHERE Cod_Emple = '00001'")))
    End Sub

    <Fact>
    Public Sub ListadoDeDesincorporadas_MuestraLasOrdenes()
        NuevaEmpresa()
        ' Order 12 with a 200 sale, a 20 discount and payments of 50 and 0, plus two item lines.
        Ejecutar("INSERT INTO SUDESSOB (NRO_ORDEN,FEC_ORDEN,NOM_CLIE,MON_VEN,DES_VEN,ABO_VEN1,ABO_VEN2,FEC_DES) VALUES (12,GETDATE(),'CLIENTE PRUEBA',200,20,50,0,GETDATE())",
              "INSERT INTO SUDESSO1 (NRO_ORDEN,COD_ARTI,DES_ARTI,CAN_ARTI) VALUES (12,'0000001','MONTURA ACETATO',1)",
              "INSERT INTO SUDESSO1 (NRO_ORDEN,COD_ARTI,DES_ARTI,CAN_ARTI) VALUES (12,'0000002','CRISTAL',2)")
        Dim menu = Entrar(Cajas)
        Dim vistos = Reportes()
        Clic(menu.rbtOrdenDes)
        BRIMETIA.My.MyProject.Forms.frmListadoOrdDesincor.btImprimir.PerformClick()
        Assert.Equal({"rpListadoDesincorpora"}, vistos)
        ' One Desin row per item line of the order.
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM Desin WHERE Orden = '12'")))
        ' 150 is the 200 sale less the 50 and 0 payments. It is read from the second item, which
        ' carries the order's balance as well.
        Assert.Equal(150.0, CDbl(Valor("SELECT Sald_Venta FROM Desin WHERE Cod_Arti = '0000002'")))
    End Sub

    <Fact>
    Public Sub ConsultaDeFacturaDeProveedor_LlenaLaFilaDeLaDevolucion()
        NuevaEmpresa()
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO SIPED (COD_SUC,NRO_PEDI,COD_ARTI,DES_ARTI,CAN_ARTI,COST_UNI,P_IMPUESTO,COD_PROV,NRO_FACT,NRO_ORDEN,CONTROL,STATUS) VALUES ('001','0000001','0000001','MONTURA ACETATO',4,20,16,'00001','F-100','1','00-1',NULL)")
        Dim menu = Entrar(Cajas)
        Dim fila As Object() = Nothing
        AlAbrir(Sub(f)
                            Dim d = CType(f, frmDevolucionProv)
                            Escribir(d.txtCodProv, "00001")
                            Escribir(d.txtFactura, "F-100")
                            d.DataGridView1.CurrentCell = d.DataGridView1.Rows(0).Cells(1)
                            ' A click on cell 1 of the first row is raised through the protected
                            ' OnCellClick, and it brings up the supplier invoice lookup.
                            GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(d.DataGridView1, {New DataGridViewCellEventArgs(1, 0)})
                            Dim c = BRIMETIA.My.MyProject.Forms.frmConsultaFacProv
                            ' Double-clicking the invoice line copies its item into the return's
                            ' first row.
                            DobleClic(c.Datalista, 0)
                            fila = d.DataGridView1.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(x) x.Value).ToArray()
                            d.Close()
                        End Sub)
        Clic(menu.rbtDevProvee)
        Assert.Equal("0000001", fila(0))
        Assert.Equal("MONTURA ACETATO", fila(2))
        Assert.Equal(4.0, CDbl(fila(3)))
        ' Column 8 of the return row holds the item's tax percentage.
        Assert.Equal(16.0, CDbl(fila(8)))
    End Sub

    <Fact>
    Public Sub ConsultaDePresupuesto_CargaElElegido()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' Budget 5, with one line for 2 units at 60.
        Ejecutar("INSERT INTO SUPRE (COD_SUC,NRO_PRE,FEC_PRE,T_CLIENTE,CEDULA,NOM_CLIE,DIRECCION,TELEFONO,MON_VEN,COD_EMP) VALUES ('001',5,GETDATE(),'N','V12345678','CLIENTE PRUEBA','LA CANDELARIA','0212-5551111',120,'00001')",
              "INSERT INTO SUPRE_1 (COD_SUC,NRO_PRE,COD_ARTI,CAN_ARTI,PRE_ARTI,P_IMPUESTO,DES_ARTI) VALUES ('001',5,'0000001',2,60,16,'MONTURA ACETATO')")
        ' The lookup's first row is double-clicked as soon as it opens.
        AlAbrir(Sub(f) DobleClic(CType(f, ConsultaPresupuesto).Datalista, 0))
        Clic(menu.rbtPresupuesto)
        Dim p = BRIMETIA.My.MyProject.Forms.frmpresupuesto
        ' btConsPresu shows this search panel after clearing the grid; on focus .NET makes the grid's
        ' first cell current and Mono does not, so the panel is shown and the cell made current here.
        p.Panel6.Visible = True
        p.DataGridView1.CurrentCell = p.DataGridView1.Rows(0).Cells(0)
        ' Button4 opens the lookup shown above.
        p.Button4.PerformClick()
        ' The customer label shows the ID and the name separated by one space.
        Assert.Equal("V12345678 CLIENTE PRUEBA", p.lblCliente.Text)
        Assert.Contains("MONTURA ACETATO", p.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)))
    End Sub

    <Fact>
    Public Sub Importar_CargaLaPlantillaLlenaEnLaEntrada()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "plantilla-" & Guid.NewGuid().ToString("N") & ".xlsx")
        ' The same path answers both file dialogs: the one that saves the template and the one
        ' that opens it for import.
        AlAbrir(Sub(f) Elegir(f, ruta))
        Clic(menu.rbtMercancia)
        Dim c = BRIMETIA.My.MyProject.Forms.frmCompMercancia
        c.btPlantilla.PerformClick()
        Using libro As New ClosedXML.Excel.XLWorkbook(ruta)
            Dim hoja = libro.Worksheet(1)
            ' The cells follow the template's eight headers: code, description, quantity, cost,
            ' G/E, tax, discount and total.
            hoja.Cell(2, 1).Value = "LEN-01" : hoja.Cell(2, 2).Value = "LENTE DE SOL" : hoja.Cell(2, 3).Value = 2 : hoja.Cell(2, 4).Value = 12.5
            hoja.Cell(2, 5).Value = "G" : hoja.Cell(2, 6).Value = 16 : hoja.Cell(2, 7).Value = 0 : hoja.Cell(2, 8).Value = 25
            libro.Save()
        End Using
        c.btImportXML.PerformClick()
        Assert.Contains("Se ha cargado la importacion correctamente para un total de 1 filas", Cajas.Textos)
        Assert.Equal("LENTE DE SOL", c.DataGridView1.Rows(0).Cells(2).Value)
        ' Column 4 of the entry grid carries the cost, 12.5.
        Assert.Equal(12.5, CDbl(c.DataGridView1.Rows(0).Cells(4).Value))
    End Sub

    <Fact>
    Public Sub Importar_FilaEnCeroNoDejaLosProductosNuevos()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "plantilla-" & Guid.NewGuid().ToString("N") & ".xlsx")
        AlAbrir(Sub(f) Elegir(f, ruta))
        Clic(menu.rbtMercancia)
        Dim c = BRIMETIA.My.MyProject.Forms.frmCompMercancia
        c.btPlantilla.PerformClick()
        ' Two products not yet in PRODUCTO; the first comes with quantity 0, so the import is refused.
        Using libro As New ClosedXML.Excel.XLWorkbook(ruta)
            Dim hoja = libro.Worksheet(1)
            hoja.Cell(2, 1).Value = "LEN-01" : hoja.Cell(2, 2).Value = "LENTE DE SOL" : hoja.Cell(2, 3).Value = 0 : hoja.Cell(2, 4).Value = 12.5
            hoja.Cell(2, 5).Value = "G" : hoja.Cell(2, 6).Value = 16 : hoja.Cell(2, 7).Value = 0 : hoja.Cell(2, 8).Value = 0
            hoja.Cell(3, 1).Value = "LEN-02" : hoja.Cell(3, 2).Value = "LENTE DE CONTACTO" : hoja.Cell(3, 3).Value = 2 : hoja.Cell(3, 4).Value = 10
            hoja.Cell(3, 5).Value = "G" : hoja.Cell(3, 6).Value = 16 : hoja.Cell(3, 7).Value = 0 : hoja.Cell(3, 8).Value = 20
            libro.Save()
        End Using
        c.btImportXML.PerformClick()
        ' Sheet row 2 is the first data row, since row 1 holds the headers.
        Assert.Contains("Existen errores al importar el archivo: la fila 2 de la columna cantidad no puede estar en 0", Cajas.Textos)
        Assert.Equal(0, c.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        ' The import is all or nothing. Even the valid second row leaves neither a grid row nor a
        ' product.
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM PRODUCTO")))
    End Sub

    <Fact>
    Public Sub Licencia_MuestraLosNumerosYRechazaElCodigo()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Cajas.Textos.Clear()
        Clic(menu.BarButtonItem2)
        Dim f = BRIMETIA.My.MyProject.Forms.ActivaLicencia
        ' The licence and registration numbers shown come from spt_fallback_dbs in the master
        ' database.
        Assert.Equal(CStr(Valor("SELECT xserlic FROM spt_fallback_dbs", "master")), f.lblLicencia.Text)
        Assert.Equal(CStr(Valor("SELECT xsereg FROM spt_fallback_dbs", "master")), f.lblRegistro.Text)
        Assert.Equal("Demo", f.lblEstado.Text)
        ' The first press, with the code still empty, only asks for a code.
        f.btActivar.PerformClick()
        f.txtCodigo.Text = "ABCD-1234-EFGH"
        f.btActivar.PerformClick()
        Assert.Equal({"Ingrese código de activación", "Código de activación rechazado, comuníquese con su proveedor"}, Cajas.Textos)
        ' The rejected code leaves the stored status at D.
        Assert.Equal("D", Valor("SELECT xsersta FROM spt_fallback_dbs", "master"))
    End Sub

    <Fact>
    Public Sub Formularios_SinDatosAvisan()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Cajas.Textos.Clear()
        AlAbrir(Sub(f)
                            ' Each modal form has its action button pressed with nothing chosen,
                            ' and is then closed so that its click returns.
                            If TypeOf f Is frmCheque Then CType(f, frmCheque).btGuarda.PerformClick()
                            If TypeOf f Is frmListadoChequera Then CType(f, frmListadoChequera).btImprimir.PerformClick()
                            If TypeOf f Is frmLibroINV Then CType(f, frmLibroINV).btImprimir.PerformClick()
                            If TypeOf f Is frmListadoComision Then CType(f, frmListadoComision).btImprimir.PerformClick()
                            f.Close()
                        End Sub)
        Clic(menu.rbtTasaDia)
        BRIMETIA.My.MyProject.Forms.frmTasaCambiaria.btGuarda.PerformClick()
        Clic(menu.rbdReintegro)
        BRIMETIA.My.MyProject.Forms.frmReintegroClie.txtNota.Text = "99"
        BRIMETIA.My.MyProject.Forms.frmReintegroClie.btBuscar.PerformClick()
        Clic(menu.rbtCheque)
        Clic(menu.rbtConciliacion)
        BRIMETIA.My.MyProject.Forms.frmConciliacionBancaria.btProcesar.PerformClick()
        Clic(menu.rbtRelaCheque)
        Clic(menu.rbtLibroINV)
        Clic(menu.rbtComision)
        Clic(menu.rbtOrdenDes)
        BRIMETIA.My.MyProject.Forms.frmListadoOrdDesincor.btImprimir.PerformClick()
        ' One warning per action, in click order. "Seleccione cuenta bancaria" appears twice: once
        ' from the reconciliation and once from the cheque listing.
        Assert.Equal({"Ingrese tasa de cambio del día", "Nota de crédito no existe", "Seleccione banco", "Seleccione cuenta bancaria", "Seleccione cuenta bancaria",
                      "No existe inventario cerrado para el período, verifique cierre de mes",
                      "No existen comisiones para el período, las comisiones se calculan en el cierre de día",
                      "No existen órdenes desincorporadas para el período seleccionado"}, Cajas.Textos)
    End Sub
End Class
