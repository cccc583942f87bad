' Drives the accounts-payable screens through the real menu of a fresh company and checks what
' they write to the database. Each test seeds its rows with Ejecutar, enters with Entrar, and
' clicks a ribbon button. Screens opened as dialogs are worked through AlAbrir, whose handler runs
' the steps once the form is up and then closes it, so Clic returns. Screens that stay open are
' found in Application.OpenForms and driven directly. Values read inside the handler are copied
' into local variables, because the form is closed by the time the assertions run.
Imports Xunit
Imports BRIMETIA

''' <summary>
''' Cuentas por Pagar: an expense (Gastos) saved, printed, edited and deleted, and a payment order
''' (Orden de Pago) paid by cheque and cash, each opened from the ribbon the way a user does.
''' </summary>
Public Class CuentasPorPagarTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Works the modal form of type T once its timer tick has returned, so the boxes the work opens are
    ''' answered in turn; the form is closed afterwards even when the work fails.
    ''' </summary>
    Private Sub AlAbrir(Of T As Form)(trabajo As Action(Of T))
        ' Setting Dialogo replaces any earlier handler, so a test can work only one dialog type at
        ' a time this way. Forms of any other type pass through untouched.
        Cajas.Dialogo = Sub(f)
                            ' BeginInvoke queues the work on the form's message loop, so it starts
                            ' only after the handler that showed the form has returned and the
                            ' form can answer clicks and boxes.
                            If TypeOf f Is T Then f.BeginInvoke(New MethodInvoker(Sub()
                                                                                      Try
                                                                                          ' The cast is sound because the TypeOf check above
                                                                                          ' has already matched the form against T.
                                                                                          trabajo(CType(f, T))
                                                                                      Finally
                                                                                          ' Closing in Finally lets the modal loop end, so the
                                                                                          ' test's Clic returns even when a step inside the
                                                                                          ' work throws.
                                                                                          f.Close()
                                                                                      End Try
                                                                                  End Sub))
                        End Sub
    End Sub

    ''' <summary>
    ''' Saves an expense of 1,200, prints it, saves it again as an edit and then deletes it. The
    ''' audit table and the report must carry the full amount, not one cut short by the thousands
    ''' separator.
    ''' </summary>
    <Fact>
    Public Sub Gastos_DeMilOMasSeGuardaImprimeModificaYElimina()
        NuevaEmpresa()
        ' The company and a single payment concept are seeded before the login, so the first entry
        ' of each combo is the only one to pick.
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,COD_SUC,CIUDAD) VALUES ('00001','ÓPTICA DEMO C.A.','J-12345678-9','001','CARACAS')",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','ALQUILER',2)")
        Dim menu = Entrar(Cajas)
        ' Both variables are filled inside the dialog handler and read after Clic returns, when
        ' the form is already closed.
        Dim mostrado As String = Nothing, impreso As DataTable = Nothing
        AlAbrir(Of frmProcesoEgreso)(
            Sub(f)
                f.Combo5.SelectedIndex = 0
                f.Combo2.SelectedIndex = 0
                f.Text2.Text = "REC-1"
                Escribir(f.Text3, "1200")
                ' This is read right after typing, so the assertion sees the formatting the field
                ' gives 1200 ("1,200.00").
                mostrado = f.Text3.Text
                f.btGuarda.PerformClick()
                ' Number 1 is the expense just saved. Typing it selects that record for the
                ' report.
                f.Text1.Text = "1"
                f.btImprimir.PerformClick()
                Dim rp = Application.OpenForms.OfType(Of rpCaja)().Single()
                ' The table is copied before the report closes, so the rows stay readable once the
                ' form is gone.
                impreso = rp.dsCaja.ITCAJA.Copy()
                rp.Close()
                ' The saved number typed again with its fields is an edit; then it is deleted.
                f.Text1.Text = "1"
                f.Combo2.SelectedIndex = 0
                f.Text2.Text = "REC-1"
                Escribir(f.Text3, "1200")
                f.btGuarda.PerformClick()
                f.Text1.Text = "1"
                Escribir(f.Text3, "1200")
                ' The amount is typed again before Eliminar, because the deletion's audit row
                ' takes its TOTAL from the screen.
                f.btEliminar.PerformClick()
            End Sub)
        ' Opening the screen runs the whole AlAbrir sequence, and the assertions that follow can
        ' only run after it closes.
        Clic(menu.rbtEgreso)
        Assert.Equal("1,200.00", mostrado)
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        ' A new record must log 1,200 in both MONTO and TOTAL. A value of 1 would mean the
        ' separator truncated the amount.
        Assert.Equal(1200.0, CDbl(Valor("SELECT MONTO FROM AUDITORIA WHERE ACCION = 'REGISTRO NUEVO'")))
        Assert.Equal(1200.0, CDbl(Valor("SELECT TOTAL FROM AUDITORIA WHERE ACCION = 'REGISTRO NUEVO'")))
        Assert.Equal(1200.0, CDbl(impreso.Rows.Cast(Of DataRow)().Single()("Monto")))
        Assert.Equal(1200.0, CDbl(Valor("SELECT MONTO FROM AUDITORIA WHERE ACCION = 'REGISTRO MODIFICADO'")))
        Assert.Equal(1200.0, CDbl(Valor("SELECT TOTAL FROM AUDITORIA WHERE ACCION = 'REGISTRO ELIMINADO'")))
        ' After the deletion, no ITCAJA row is left, so the query returns Nothing.
        Assert.Null(Valor("SELECT MONTO FROM ITCAJA"))
    End Sub

    ''' <summary>
    ''' Pays the 580 invoice with a 300 cheque and the remaining 280 in cash. Only the cheque should
    ''' come off the bank account.
    ''' </summary>
    <Fact>
    Public Sub OrdenDePago_PorChequeYEfectivoPagaElChequeYBajaElSaldoDeLaCuenta()
        NuevaEmpresa()
        ' AUDITORIA, which the trigger on CTAPAG writes, is made by 002's start.
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,COD_SUC,CIUDAD) VALUES ('00001','ÓPTICA DEMO C.A.','J-12345678-9','001','CARACAS')",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','MERCANCIA',1)",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','C','F-100','00-100',30,0,500,80,580,GETDATE(),'A')",
              "INSERT INTO SUBAN (COD_BANC,NRO_CTA,NOM_BANC) VALUES ('001','0102','BANCO DE VENEZUELA')",
              "INSERT INTO SUCTA (COD_CTA,COD_BANC,NRO_CTA,COD_EMP,SAL_INI,SAL_FIN,FECHA,STATUS) VALUES ('001','001','01020001000000000001','00001',1000,1000,GETDATE(),NULL)",
              "INSERT INTO SUCTA_1 (COD_CTA,NRO_CHE,ESTADO) VALUES ('001','00000001','PENDIENTE')",
              "INSERT INTO PARCHEQ VALUES ('001',600,40,100,80,100,110,100,140,300,140,300,170,10,10,10,10,10,10)")
        AlAbrir(Of frmOrdenPago)(
            Sub(f)
                Escribir(f.Text1, "1")
                ' Choosing Cheque, the seeded bank and the account's only entry prepares Command4
                ' to list that account's cheques.
                f.Combo3.Text = "Cheque"
                f.Combo1.Text = "BANCO DE VENEZUELA"
                f.Combo2.SelectedIndex = 0
                ' Selección de Cheque lists the account's pending cheques; a double-click takes one.
                f.Command4.PerformClick()
                ' The current cell is set first so the double-click handler reads the intended
                ' row.
                f.DataGrid1.CurrentCell = f.DataGrid1.Rows(0).Cells(1)
                ' OnCellDoubleClick is protected and a DataGridView has no PerformClick for
                ' double-clicks, so it is invoked through reflection.
                GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGrid1, {New DataGridViewCellEventArgs(1, 0)})
                ' 300 by the cheque, then the 280 left in cash.
                Escribir(f.Text2, "300")
                ' The first payment line takes the cheque for 300. Command2 then completes with
                ' the remaining cash and saves.
                f.btAddPago.PerformClick()
                f.Command2.PerformClick()
            End Sub)
        Clic(menu.rbtOPago)
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        ' The cheque moves from PENDIENTE to PAGADO and records the 300 it carried.
        Assert.Equal("PAGADO", Valor("SELECT ESTADO FROM SUCTA_1 WHERE NRO_CHE = '00000001'"))
        Assert.Equal(300.0, CDbl(Valor("SELECT MONTO FROM SUCTA_1 WHERE NRO_CHE = '00000001'")))
        ' The account's final balance goes 1000 - 300 = 700. The 280 in cash must not be taken
        ' from it.
        Assert.Equal(700.0, CDbl(Valor("SELECT SAL_FIN FROM SUCTA WHERE COD_CTA = '001'")))
        ' The cash line (TIPO_PAGO 0) must not inherit the cheque number chosen earlier, so its
        ' reference stays empty.
        Assert.Equal("", Valor("SELECT REF_PAGO FROM CTAPAG_1 WHERE TIPO_PAGO = 0"))
    End Sub

    ''' <summary>
    ''' Pays two invoices of 580 and 420 as one lot, checking how the shortfall adjustment is
    ''' posted.
    ''' </summary>
    <Fact>
    Public Sub OrdenDePago_PorLoteConAjusteLoAsientaUnaVezEnLaFacturaQueQuedaCorta()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,COD_SUC,CIUDAD) VALUES ('00001','ÓPTICA DEMO C.A.','J-12345678-9','001','CARACAS')",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','MERCANCIA',1)",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','C','F-100','00-100',30,0,500,80,580,GETDATE(),'A')",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (2,GETDATE(),'00001','00001','00001','C','F-200','00-200',30,0,362.07,57.93,420,GETDATE(),'A')")
        ' Both invoices (1,000.00) paid by lot with 990.00 in cash; the user accepts the 10.00 adjustment.
        AlAbrir(Of frmOrdenPago)(
            Sub(f)
                Escribir(f.Text1, "1")
                f.PagMulti.PerformClick()
                f.CheckBox1.Checked = True
                f.Command6.PerformClick()
                Escribir(f.Text2, "990")
                f.Command2.PerformClick()
            End Sub)
        Clic(menu.rbtOPago)
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        ' The cash pays F-100 whole and leaves F-200 10.00 short, so the adjustment goes there, once.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM CTAPAG_1 WHERE TIPO_PAGO = 9")))
        ' F-100 gets 580 of the 990 in cash, leaving 410 for F-200.
        Assert.Equal(580.0, CDbl(Valor("SELECT SUM(PAGO) FROM CTAPAG_1 WHERE ID = 1")))
        ' F-200 reaches 420 only as 410 in cash plus the single 10.00 adjustment counted above.
        Assert.Equal(420.0, CDbl(Valor("SELECT SUM(PAGO) FROM CTAPAG_1 WHERE ID = 2")))
    End Sub

    ''' <summary>
    ''' A supplier invoice that already has a payment line (300 paid, 280 left) must refuse to be
    ''' voided.
    ''' </summary>
    <Fact>
    Public Sub FacturaProveedor_ConComprobanteDePagoNoSeAnula()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP) VALUES ('00001','ÓPTICA DEMO C.A.')",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','MERCANCIA',1)",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,IVA,NETO,OBS,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','','F-100','00-100',30,0,500,80,16,580,'',GETDATE(),'A')",
              "INSERT INTO CTAPAG_1 (ID,FECHA,FACTURA,CONTROL,REF_PAGO,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) VALUES (1,GETDATE(),'F-100','00-100','',0,1,580,300,280)")
        ' The invoice, part paid by a payment order, is loaded and the user tries to void it.
        AlAbrir(Of frmCargaFacturaProv)(
            Sub(f)
                Escribir(f.Text1, "1")
                f.btAnular.PerformClick()
            End Sub)
        Clic(menu.rbtOtras)
        Assert.Contains("Documento con comprobante de pago procesado, no puede ser alterado", Cajas.Textos)
        ' The status stays 'A', so the refusal left the row unchanged.
        Assert.Equal("A", Valor("SELECT Status FROM CTAPAG WHERE ID = 1"))
    End Sub

    ''' <summary>
    ''' After an imported invoice (COND 'B') is looked up and refused, a new invoice typed on the
    ''' same screen must not carry that condition over.
    ''' </summary>
    <Fact>
    Public Sub FacturaProveedor_NuevaTrasUnaImportadaNoQuedaImportada()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP) VALUES ('00001','ÓPTICA DEMO C.A.')",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','MERCANCIA',1)",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,IVA,NETO,OBS,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','B','F-100','00-100',30,0,500,80,16,580,'',GETDATE(),'A')",
              "UPDATE CONTROL SET ID = 1")
        ' An invoice imported from purchases is looked up (and refused), then a new one is typed in.
        AlAbrir(Of frmCargaFacturaProv)(
            Sub(f)
                Escribir(f.Text1, "1")
                f.txtCodProv.Text = "1" : f.RadioButton1.Checked = True
                f.Combo2.SelectedIndex = 0
                f.Text2.Text = "F-200" : f.Text3.Text = "00-200"
                f.Text6.Text = "1000" : f.Text8.Text = "16" : f.Text9.Text = "0"
                ' The amounts were assigned rather than typed, so calcula is called directly to
                ' fill the totals before saving.
                f.calcula()
                f.btGuarda.PerformClick()
            End Sub)
        Clic(menu.rbtOtras)
        Assert.Contains("Factura importada desde otro proceso, no puede ser alterada", Cajas.Textos)
        ' The new F-200 row has an empty COND, not the 'B' of the invoice looked up before it.
        Assert.Equal("", Valor("SELECT COND FROM CTAPAG WHERE FACTURA = 'F-200'"))
    End Sub

    ''' <summary>
    ''' Voiding the same paid cheque twice must post the reversal only once.
    ''' </summary>
    <Fact>
    Public Sub AnulacionDeCheque_DosVecesAsientaUnSoloReverso()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','','F-100','00-100',30,0,500,80,580,GETDATE(),'C')",
              "INSERT INTO CTAPAG_1 (ID,FECHA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) VALUES (1,GETDATE(),'F-100','00-100','00000001','01020001000000000001','001',1,1,580,580,0)",
              "INSERT INTO SUCTA_1 (COD_CTA,NRO_CHE,ESTADO,MONTO) VALUES ('001','00000001','PAGADO',580)")
        ' The cheque is looked up and voided; then the same number is voided once more.
        AlAbrir(Of frmAdmCheq)(
            Sub(f)
                ' The second pass repeats the lookup and Anular on a cheque that is already
                ' voided.
                For vez = 1 To 2
                    Escribir(f.Text2, "00000001")
                    f.btAnular.PerformClick()
                Next
            End Sub)
        Clic(menu.rbtOperaciones)
        Assert.Equal("ANULADO", Valor("SELECT ESTADO FROM SUCTA_1 WHERE NRO_CHE = '00000001'"))
        ' The negative lines sum to exactly -580, one reversal of the 580 paid. Two reversals
        ' would give -1160.
        Assert.Equal(-580.0, CDbl(Valor("SELECT SUM(PAGO) FROM CTAPAG_1 WHERE PAGO < 0")))
    End Sub

    ''' <summary>
    ''' Two returns saved one after the other from the same screen must each take their own number
    ''' from CONTROL.
    ''' </summary>
    <Fact>
    Public Sub DevolucionAProveedor_DosSeguidasLlevanNumerosDistintos()
        NuevaEmpresa()
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO PRODUCTO (COD_ARTI,TIPO_PRO,DES_ARTI,COSTO,CAN_EXIS,CAN_RESE) VALUES ('0000001',1,'MONTURA ACETATO',20,10,0)",
              "INSERT INTO SIPED (COD_SUC,NRO_PEDI,COD_ARTI,DES_ARTI,CAN_ARTI,COST_UNI,P_IMPUESTO,COD_PROV,NRO_FACT,NRO_ORDEN,CONTROL,STATUS) VALUES ('001','0000001','0000001','MONTURA ACETATO',4,20,16,'00001','F-100','1','00-1',NULL)")
        Dim menu = Entrar(Cajas)
        ' One piece of the invoice goes back, and then one more from the same screen.
        AlAbrir(Of frmDevolucionProv)(
            Sub(d)
                Escribir(d.txtCodProv, "00001")
                Escribir(d.txtFactura, "F-100")
                ' The article code and then a quantity of 1 go on the grid's first line.
                Celda(d, d.DataGridView1, 0, 0, "0000001")
                Celda(d, d.DataGridView1, 0, 3, "1")
                d.btGuarda.PerformClick()
                ' The second save repeats the same one-piece return without any field being
                ' re-entered.
                d.btGuarda.PerformClick()
            End Sub)
        Clic(menu.rbtDevProvee)
        ' Two distinct return numbers show the second save did not reuse the first's.
        Assert.Equal(2, CInt(Valor("SELECT COUNT(DISTINCT NRO_DEV) FROM HIDEV_0")))
        Assert.Equal(2.0, CDbl(Valor("SELECT NRO_DEV FROM CONTROL")))
        ' Stock goes 10 - 1 - 1 = 8, so both returns were applied.
        Assert.Equal(8.0, CDbl(Valor("SELECT CAN_EXIS FROM PRODUCTO WHERE COD_ARTI = '0000001'")))
    End Sub

    ''' <summary>
    ''' The invoice belongs to company 00002, whose last voucher number is 41, while the screen
    ''' starts on company 00001.
    ''' </summary>
    <Fact>
    Public Sub OrdenDePago_DeFacturaDeOtraEmpresaLlevaElComprobanteDeEsa()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,COD_SUC,CIUDAD) VALUES ('00001','ÓPTICA DEMO C.A.','J-12345678-9','001','CARACAS')",
              "INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,COD_SUC,CIUDAD,ULT_COMP) VALUES ('00002','ÓPTICA ESTE C.A.','J-87654321-0','001','CARACAS',41)",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','MERCANCIA',1)",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (1,GETDATE(),'00002','00001','00001','C','F-100','00-100',30,0,500,80,580,GETDATE(),'A')")
        ' The screen opens on the first company; the invoice is the second one's, paid in cash.
        AlAbrir(Of frmOrdenPago)(
            Sub(f)
                Escribir(f.Text1, "1")
                f.btAddPago.PerformClick()
                f.Command2.PerformClick()
            End Sub)
        Clic(menu.rbtOPago)
        ' The voucher is numbered from the invoice's company: 41 + 1 = 42, prefixed with its code
        ' as "00002-42".
        Assert.Equal("00002-42", Valor("SELECT NOTA FROM CTAPAG_1 WHERE ID = 1"))
        ' Only company 00002's counter advances, to 42.
        Assert.Equal(42.0, CDbl(Valor("SELECT ULT_COMP FROM GEMPRESA WHERE COD_EMP = '00002'")))
    End Sub

    ''' <summary>
    ''' A credit note on F-200, which has no payable yet, must not post onto F-100's payable, the
    ''' one loaded just before it in the same session.
    ''' </summary>
    <Fact>
    Public Sub NotaCreditoProveedor_DeFacturaSinCuentaNoSeAsientaEnLaAnterior()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP) VALUES ('00001','ÓPTICA DEMO C.A.')",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LENTES DEL SUR')",
              "INSERT INTO SIPED (COD_SUC,NRO_PEDI,COD_ARTI,CAN_ARTI,COST_UNI,COST_TOT,P_IMPUESTO,B_IMPUESTO,TIPO_DIVI,TASA_CAMB,COD_PROV,NRO_FACT) VALUES ('001','0000001','0000001',4,100,400,16,64,'',0,'00001','F-100')",
              "INSERT INTO SIPED (COD_SUC,NRO_PEDI,COD_ARTI,CAN_ARTI,COST_UNI,COST_TOT,P_IMPUESTO,B_IMPUESTO,TIPO_DIVI,TASA_CAMB,COD_PROV,NRO_FACT) VALUES ('001','0000002','0000001',4,100,400,16,64,'',0,'00001','F-200')",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','','F-100','00-100',30,0,400,64,464,GETDATE(),'A')")
        ' A note on F-100, whose payable is loaded, then one on F-200, whose payable is not yet.
        AlAbrir(Of frmNotaCreProv)(
            Sub(f)
                ' Both notes are saved in one session, so any state left from F-100 is present
                ' when F-200 is saved.
                For Each fac In {"F-100", "F-200"}
                    Escribir(f.txtCodProv, "1")
                    Escribir(f.txtFactura, fac)
                    f.txtNroNota.Text = "NC-" & fac : f.txtControl.Text = "00-" & fac
                    f.txtGravable.Text = "100" : f.Calcula()
                    f.btGuarda.PerformClick()
                Next
            End Sub)
        Clic(menu.rbtNCProvee)
        ' Both notes are recorded in NCPED, whether or not their invoice has a payable.
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM NCPED")))
        ' Only F-100's note adds a line to payable ID 1.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM CTAPAG_1 WHERE ID = 1")))
    End Sub

    ''' <summary>
    ''' After Nuevo clears the screen, Imprimir must not stamp an ISLR retention on the invoice that
    ''' was loaded before.
    ''' </summary>
    <Fact>
    Public Sub RetencionISLR_ImprimirTrasNuevoNoTocaLaFacturaAnterior()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,DIR_EMP) VALUES ('00001','ÓPTICA DEMO C.A.','J-12345678-9','CARACAS')",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV,ISLR) VALUES ('00001','LENTES DEL SUR',2)",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','MERCANCIA',1)",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','','F-100','00-100',30,0,500,80,580,GETDATE(),'A')")
        ' Every dialog this screen shows is closed as soon as it is up, so Imprimir's boxes or
        ' reports do not block the test.
        Cajas.Dialogo = Sub(d) d.BeginInvoke(New MethodInvoker(AddressOf d.Close))
        Clic(menu.rbtRetISLR)
        ' Clic returns with the screen still open, so it is found among the open forms and driven
        ' directly.
        Dim f = Application.OpenForms.OfType(Of frmRetencionISLR)().Single()
        ' The invoice is looked up, the screen cleared with Nuevo, and Imprimir pressed.
        Escribir(f.txtCodProv, "1")
        Escribir(f.txtDocumento, "F-100")
        f.btNuevo.PerformClick()
        f.btPrint.PerformClick()
        ' No invoice gains a ULT_ISLR value, so printing after Nuevo touched none.
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM CTAPAG WHERE ULT_ISLR IS NOT NULL")))
    End Sub

    ''' <summary>
    ''' A supplier with 2% ISLR and a sustraendo of 100 must be refused the sustraendo, while the
    ''' withholding still applies.
    ''' </summary>
    <Fact>
    Public Sub OrdenDePago_SustraendoQueNoAplicaNoBajaElMontoAPagar()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,COD_SUC,CIUDAD) VALUES ('00001','ÓPTICA DEMO C.A.','J-12345678-9','001','CARACAS')",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV,ISLR,SUSTRAE) VALUES ('00001','LENTES DEL SUR',2,100)",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','MERCANCIA',1)",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','C','F-100','00-100',30,0,500,80,580,GETDATE(),'A')")
        Dim aPagar As String = Nothing
        ' 2% of ISLR on 500 withholds 10, below the sustraendo of 100, so the sustraendo is refused.
        AlAbrir(Of frmOrdenPago)(
            Sub(f)
                Escribir(f.Text1, "1")
                f.Check2.Checked = True
                f.Check7.Checked = True
                ' The amount to pay is read while the form is still open, after both checks have
                ' run.
                aPagar = f.Text2.Text
            End Sub)
        Clic(menu.rbtOPago)
        Assert.Contains("Sujeto no aplica para sustraendo de ISLR", Cajas.Textos)
        ' 580 - 10 withheld = 570. Taking off the sustraendo as well would give a different
        ' figure.
        Assert.Equal("570.00", aPagar)
    End Sub

    ''' <summary>
    ''' When the retention's date differs from the invoice's and the user answers No, the invoice
    ''' keeps its own date.
    ''' </summary>
    <Fact>
    Public Sub RetencionIVA_SiNoSeAceptaLaNuevaFechaLaFacturaLaConserva()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,DIR_EMP) VALUES ('00001','ÓPTICA DEMO C.A.','J-12345678-9','CARACAS')",
              "INSERT INTO PROVEEDO (COD_PROV,NOM_PROV,PORC_RET) VALUES ('00001','LENTES DEL SUR',75)",
              "INSERT INTO CTAPAG (ID,FECHA,COD_EMP,COD_PRO,COD_PAG,COND,FACTURA,CONTROL,DIAS,EXENTO,MONTO,IMPUESTO,NETO,FEC_FACT,Status) VALUES (1,GETDATE(),'00001','00001','00001','','F-100','00-100',30,0,500,80,580,GETDATE(),'A')")
        Cajas.Dialogo = Sub(d) d.BeginInvoke(New MethodInvoker(AddressOf d.Close))
        Clic(menu.rbtRetIVA)
        Dim f = Application.OpenForms.OfType(Of frmRetencionIVA)().Single()
        ' The retention is made with another date, and the user answers No to changing the invoice's.
        Escribir(f.txtCodProv, "1")
        Escribir(f.txtDocumento, "F-100")
        ' Five days back makes the retention's date differ from the invoice's FEC_FACT, which was
        ' seeded as today.
        f.DateTimePicker1.Value = Today.AddDays(-5)
        ' The queued No answers the question about updating the invoice date.
        Cajas.Respuestas.Enqueue(DialogResult.No)
        f.btPrint.PerformClick()
        Assert.Contains("Deseas Actualizar fecha de factura..?", Cajas.Textos)
        ' FEC_FACT is still today, so declining the question left the invoice unchanged.
        Assert.Equal(Today, CDate(Valor("SELECT FEC_FACT FROM CTAPAG WHERE ID = 1")).Date)
    End Sub
End Class
