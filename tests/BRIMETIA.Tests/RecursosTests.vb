' Each test builds a fresh company with NuevaEmpresa, starts 002 through Entrar and drives it as a
' user would: ribbon clicks, typed text and the forms' own methods. Results are read back from the
' message texts Cajas collected and from the database through Valor. Any modal form a click opens
' reaches the test through Cajas.Dialogo, so that callback must be set before the click. Work
' given to BeginInvoke runs once the dialog's own loop is pumping. The base class's Dispose closes
' every form, so each test starts with none open.
Imports System.Reflection
Imports Xunit

''' <summary>Every form opens with its resources; the quotation, supplier-invoice and price forms do their jobs.</summary>
Public Class RecursosTests
    Inherits PruebaPrograma

    <Fact>
    Public Sub CadaFormulario_AbreSinErrorDeRecursos()
        NuevaEmpresa()
        Entrar(Cajas)
        ' Each modal form opened during the sweep is closed as soon as its loop runs, so a
        ' ShowDialog inside some Load cannot block the loop over types.
        Cajas.Dialogo = Sub(f) f.BeginInvoke(New Action(AddressOf f.Close))
        ' Shown already by NuevaEmpresa (001, whose FormClosed ends the process) and by Entrar (002's start).
        Dim yaAbiertos = {"Form1", "Form2", "Form3", "frmPresentacion", "frmLoginAcceso", "frmMenu"}
        Dim fallos As New List(Of String)
        ' Forms of both 002 and 001 are covered; abstract ones are left out because Activator
        ' cannot create them.
        Dim tipos = GetType(BRIMETIA.frmMenu).Assembly.GetTypes().Concat(GetType(RegistroBrimetia.Form1).Assembly.GetTypes()).
            Where(Function(t) GetType(Form).IsAssignableFrom(t) AndAlso Not t.IsAbstract).ToList()
        ' A floor on the count keeps the test from passing on an empty or partial list of types.
        Assert.True(tipos.Count > 150)
        For Each t In tipos
            Dim f As Form = Nothing
            Try
                f = CType(Activator.CreateInstance(t), Form)
                If Not yaAbiertos.Contains(t.Name) Then
                    f.Show()
                    MsgBoxes.Pump(2)
                    ' A form may already have closed itself while the events ran.
                    If Not f.IsDisposed Then f.Close()
                End If
                f.Dispose()
            Catch ex As ObjectDisposedException When f.IsDisposed
                ' A report closed itself in its Load (no document given); its callers open it with ShowDialog, where Mono allows that.
            Catch ex As Exception
                ' GetBaseException unwraps the TargetInvocationException that Activator raises
                ' around a constructor's error, so the real cause is listed.
                fallos.Add(t.Name & ": " & ex.GetBaseException().Message)
            End Try
        Next
        Assert.True(fallos.Count = 0, String.Join(vbLf, fallos))
        ' "esource" matches "Resource" and "resource" alike.
        Assert.DoesNotContain(Cajas.Textos, Function(m) m IsNot Nothing AndAlso m.Contains("esource"))
    End Sub

    ''' <summary>A quotation as the user enters it: client, one line, totals, save; the printout opens after saving.</summary>
    Private Sub IngresarPresupuesto(p As Object)
        ' Single fails when a name is missing or found twice, so a renamed control stops the test
        ' here.
        Dim c = Function(nombre As String) CType(p, Form).Controls.Find(nombre, True).Single()
        ' Set before btGuarda's click, because the printout opens inside that click.
        Dim reportes = Cerrar()
        c("txtCedula").Text = "V12345678" : c("lblCliente").Text = "V12345678 JUAN PEREZ"
        CType(c("DataGridView1"), DataGridView).Rows.Add("0001", Nothing, "LENTE MONOFOCAL", 2, 50, "G", 10, Nothing, 16, Nothing)
        ' p is late-bound, so this call fits both quotation forms.
        p.CalTotaliza()
        ' 2 × 50 = 100, less the discount of 10 = 90, plus 16% tax = 104.4.
        Assert.Equal(FormatNumber(104.4, 2), c("txtTotal").Text)
        CType(c("btGuarda"), Button).PerformClick()
        ' Disposed at once; the list still holds the forms for the type check.
        reportes.ForEach(Sub(f) f.Dispose())
        Assert.Contains(reportes, Function(f) TypeOf f Is BRIMETIA.rpPresupuesto)
        Assert.DoesNotContain("Presupuesto no existe, guarde antes de generar", Cajas.Textos)
        Assert.Equal(104.4, CDbl(Valor("SELECT MON_VEN FROM SUPRE WHERE NRO_PRE = '1'")))
        Assert.Equal(" JUAN PEREZ ", Valor("SELECT NOM_CLIE FROM SUPRE WHERE NRO_PRE = '1'"))
        ' The line's tax is on the price before the discount: 100 - 10 + 16.
        Assert.Equal(106.0, CDbl(Valor("SELECT PVP_NETO FROM SUPRE_1 WHERE NRO_PRE = '1' AND COD_ARTI = '0001'")))
        Assert.Equal(1.0, CDbl(Valor("SELECT ULT_PRESU FROM CONTROL")))
    End Sub

    <Fact>
    Public Sub Presupuesto_SeIngresaYSeGuarda()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPresupuesto)
        Dim p = BRIMETIA.My.MyProject.Forms.frmpresupuesto
        Esperar(Function() p.Visible)
        Assert.True(p.txtCedula.Visible AndAlso p.btGuarda.Visible AndAlso p.DataGridView1.Columns.Count = 10)
        IngresarPresupuesto(p)
    End Sub

    <Fact>
    Public Sub PresupuestoTaller_ConTallerHabilitado_SeIngresaYGuardaLaPlaca()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        ' Setting 28 is the one the next assertion expects to store Taller = "x".
        Configurar(menu, "28")
        Assert.Equal("x", Valor("SELECT Taller FROM CONTROL"))
        Clic(menu.rbtPresupuesto)
        ' With that setting on, the same ribbon item opens the workshop quotation form.
        Dim p = BRIMETIA.My.MyProject.Forms.frmpresupuestoTaller
        Esperar(Function() p.Visible)
        Assert.True(p.txtCedula.Visible AndAlso p.DataGridView1.Columns.Count = 10)
        ' The plate box is only visible on the second tab; tab 0 is restored afterwards so the
        ' quotation's controls are shown.
        p.TabControl1.SelectedTab = p.TabPage2
        Assert.True(p.txtCodPlaca.Visible)
        p.txtCodPlaca.Text = "AB123CD"
        p.TabControl1.SelectedIndex = 0
        IngresarPresupuesto(p)
        Assert.Equal("AB123CD", Valor("SELECT TALLER FROM SUPRE WHERE NRO_PRE = '1'"))
    End Sub

    <Fact>
    Public Sub FacturaProveedor_OtrasCompras_SeGuardaEnCuentasPorPagar()
        NuevaEmpresa()
        ' These rows are what the form's lookups need: payment type 01, company and supplier
        ' 00001.
        Ejecutar("INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI,COD_STRUC) VALUES ('01','SERVICIOS','1','01')")
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP) VALUES ('00001','ÓPTICA DEMO C.A.')")
        Ejecutar("INSERT INTO PROVEEDO (COD_PROV,NOM_PROV) VALUES ('00001','LABORATORIO ÓPTICO')")
        Dim menu = Entrar(Cajas)
        Dim visto = False
        ' The invoice form opens modally inside the click on rbtOtras, so all the user's work is
        ' posted to run in its loop.
        Cajas.Dialogo = Sub(f)
                            Dim c = DirectCast(f, BRIMETIA.frmCargaFacturaProv)
                            f.BeginInvoke(New Action(Sub()
                                                         ' The layout comes from the form's .resx (a localizable form).
                                                         visto = c.txtCodProv.Visible AndAlso c.Text6.Visible AndAlso c.Text6.Location <> c.txtCodProv.Location AndAlso c.Combo2.Items.Count = 1
                                                         ' The code "1" is expected to be saved as supplier
                                                         ' 00001.
                                                         c.txtCodProv.Text = "1" : c.RadioButton1.Checked = True
                                                         c.Combo2.SelectedIndex = 0
                                                         c.Text2.Text = "F-0042" : c.Text3.Text = "00-0042"
                                                         ' 1000 base + 16% tax (160) + 50 = 1210, the NETO
                                                         ' checked below.
                                                         c.Text6.Text = "1000" : c.Text8.Text = "16" : c.Text9.Text = "50"
                                                         c.calcula()
                                                         c.btGuarda.PerformClick()
                                                         c.Close()
                                                     End Sub))
                        End Sub
        Clic(menu.rbtOtras)
        ' This fails if the dialog was never handed to the callback.
        Assert.True(visto)
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        Assert.Equal(1210.0, CDbl(Valor("SELECT NETO FROM CTAPAG WHERE FACTURA = 'F-0042' AND COD_PRO = '00001' AND COD_PAG = '01'")))
        Assert.Equal(160.0, CDbl(Valor("SELECT IMPUESTO FROM CTAPAG WHERE FACTURA = 'F-0042'")))
    End Sub

    <Fact>
    Public Sub ActualizaPrecio_MuestraSusControlesYLaListaDeProductos()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtPrecio)
        Dim a = BRIMETIA.My.MyProject.Forms.frmActualizaPrecio
        Esperar(Function() a.Visible)
        Assert.True(a.Datalista.Visible AndAlso a.cmbAlmacen.Visible AndAlso a.btActualizarInm.Visible)
        Assert.Equal(9, a.Datalista.Columns.Count)
        Assert.Empty(Cajas.Textos)
    End Sub
End Class
