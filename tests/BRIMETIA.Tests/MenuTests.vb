' These tests drive the ribbon menu frmMenu after logging in with Entrar, click its ribbon items
' with Clic, and then check three things: which screens are visible, which message texts were
' recorded in Cajas.Textos, and what the database holds according to Valor. Each test first builds
' a company with NuevaEmpresa and then sets its preconditions with SQL through Ejecutar. Screens
' that open modally are reached through the Cajas.Dialogo callback. That callback queues the
' test's steps on the form with BeginInvoke and sets a flag when they finish, and Esperar waits on
' that flag.
Imports Xunit
Imports DevExpress.XtraBars

''' <summary>The ribbon menu frmMenu: its items open the program's screens for the users allowed to.</summary>
Public Class MenuTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Assert.Contains on a list of strings compares whole items, so this text must match the shown
    ''' message exactly, accents included.
    ''' </summary>
    Private Const Restringido As String = "Acceso Restringido, Comuníquese con el administrador del sistema"

    Private Shared Function Abierto(Of T As Form)() As Boolean
        ' Visible is required because a closed form can stay in OpenForms while hidden, and it
        ' must not count as open.
        Return Application.OpenForms.OfType(Of T)().Any(Function(f) f.Visible)
    End Function

    ''' <summary>Perfil del Usuario from the menu: the user's steps on the screen, then the screen closed.</summary>
    Private Sub EnPerfiles(pasos As Action(Of BRIMETIA.frmPerfilesAcceso))
        Dim menu = Entrar(Cajas)
        Dim hecho = False
        ' Dialogo receives every modal form once per showing, so other dialogs pass through
        ' untouched. BeginInvoke delays the steps until the form's own modal message loop
        ' processes them.
        Cajas.Dialogo = Sub(f)
                            Dim p = TryCast(f, BRIMETIA.frmPerfilesAcceso)
                            If p IsNot Nothing Then p.BeginInvoke(New MethodInvoker(Sub()
                                                                                      pasos(p)
                                                                                      ' Closing ends the modal loop. Hecho is set only
                                                                                      ' after both the steps and the close have run, so if
                                                                                      ' pasos throws, Esperar never sees it set.
                                                                                      p.Close()
                                                                                      hecho = True
                                                                                  End Sub))
                        End Sub
        Clic(menu.rbtPerfiles)
        Esperar(Function() hecho)
    End Sub

    <Fact>
    Public Sub Productos_AbreLaFichaSoloConAccesoManprodu()
        NuevaEmpresa()
        Ejecutar("UPDATE ACCESO SET MANPRODU = 'R' WHERE USUARIO = '00002'")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtProducto)
        Assert.Contains(Restringido, Cajas.Textos)
        Assert.False(Abierto(Of BRIMETIA.frmActProducto)())

        ' The access is changed while the menu stays open. The second click opening the screen
        ' therefore relies on the menu reading ACCESO at each click, not at login.
        Ejecutar("UPDATE ACCESO SET MANPRODU = 'O' WHERE USUARIO = '00002'")
        Clic(menu.rbtProducto)
        Assert.True(Abierto(Of BRIMETIA.frmActProducto)())
    End Sub

    <Fact>
    Public Sub RetencionIVA_AbreComoPestanaYAlCerrarVuelveElFondo()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Assert.True(menu.ClientPanel.Visible)
        Clic(menu.rbtRetIVA)
        Dim hijo = Application.OpenForms.OfType(Of BRIMETIA.frmRetencionIVA)().Single()
        Assert.Same(menu, hijo.MdiParent)
        Assert.Equal(1, menu.XtraTabbedMdiManager1.Pages.Count)
        ' ClientPanel is visible while there are no tabs. The first MDI child turns into the only
        ' tab and hides it.
        Assert.False(menu.ClientPanel.Visible)

        hijo.Close()
        ' Pump lets the close and tab-removal events run before the tab count and the panel are
        ' checked.
        MsgBoxes.Pump()
        Assert.Equal(0, menu.XtraTabbedMdiManager1.Pages.Count)
        Assert.True(menu.ClientPanel.Visible)
    End Sub

    <Fact>
    Public Sub Almacen_GuardaLaUbicacionDelDeposito()
        NuevaEmpresa(conIGTF:=True)
        Ejecutar("INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, 'P0001', 'LENTE DE PRUEBA', 10, 5, '1')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtAlmacen)
        Dim almacen = Application.OpenForms.OfType(Of BRIMETIA.frmDepositoInv)().Single()
        ' Cell 0 holds the product code. Cell 5 is the location that the save must write into the
        ' MODELO column.
        Dim fila = almacen.Datalista.Rows.Cast(Of DataGridViewRow)().Single(Function(r) "P0001".Equals(r.Cells(0).Value))
        fila.Cells(5).Value = "A-01"
        almacen.Button1.PerformClick()
        Assert.Contains("Actualización finalizada", Cajas.Textos)
        Assert.Equal("A-01", Valor("SELECT MODELO FROM DEPOSITOS WHERE COD_ARTI = 'P0001'"))
    End Sub

    <Fact>
    Public Sub Almacen_TrasUnFiltroSinFilasVuelveALlenarseRefrescaYGuardaLaUbicacion()
        NuevaEmpresa()
        Ejecutar("INSERT INTO DEPOSITOS (TIPO_PRO, COD_ARTI, DES_ARTI, COSTO, CAN_EXIS, COD_ALMACEN) VALUES (1, 'P0001', 'LENTE DE PRUEBA', 10, 5, '1')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtAlmacen)
        Dim almacen = Application.OpenForms.OfType(Of BRIMETIA.frmDepositoInv)().Single()
        ' "ZZ" matches no row and empties the grid. "LENTE" must then refill it with P0001 once
        ' Pump has run the text-change handling.
        almacen.TextBox1.Text = "ZZ"
        almacen.TextBox1.Text = "LENTE"
        MsgBoxes.Pump()
        Assert.Equal("P0001", almacen.Datalista.Rows(0).Cells(0).Value)

        almacen.btRefresh.PerformClick()
        MsgBoxes.Pump()
        almacen.Datalista.Rows(0).Cells(5).Value = "B-02"
        almacen.Button1.PerformClick()
        ' A one-item array checks that the filter, the refresh and the save showed no message
        ' other than the confirmation.
        Assert.Equal({"Actualización finalizada"}, Cajas.Textos)
        Assert.Equal("B-02", Valor("SELECT MODELO FROM DEPOSITOS WHERE COD_ARTI = 'P0001'"))
    End Sub

    <Fact>
    Public Sub Empleado_EgresadoGuardaConSuFechaDeEgreso()
        NuevaEmpresa()
        ' The STATUS value 'E' with FEC_DESACT 20230315 must load as "Egresado" dated 15 March
        ' 2023, and the save must keep that date.
        Ejecutar("INSERT INTO EMPL (COD_EMP, NOMBRE, COD_CAR, FEC_ING, STATUS, FEC_DESACT) VALUES ('00009', 'ANA RUIZ', 'INF', '20200110', 'E', '20230315')")
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtVender)
        Dim ficha = Application.OpenForms.OfType(Of BRIMETIA.frmEmpleado)().Single()
        Escribir(ficha.txtCod_Users, "00009")
        Assert.Equal("Egresado", ficha.cmbStatus.Text)
        Assert.Equal(New Date(2023, 3, 15), ficha.DateTimePicker2.Value.Date)
        ficha.btGuarda.PerformClick()
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        Assert.Equal(New Date(2023, 3, 15), CDate(Valor("SELECT FEC_DESACT FROM EMPL WHERE COD_EMP = '00009'")).Date)
    End Sub

    <Fact>
    Public Sub Perfiles_TrasLimpiarElNuevoUsuarioNoHeredaLaClaveDelAnterior()
        NuevaEmpresa()
        Ejecutar("INSERT INTO EMPL (COD_EMP, NOMBRE, COD_CAR, FEC_ING, STATUS) VALUES ('00005', 'ANA RUIZ', 'INF', '20200110', 'A')",
                 "INSERT INTO EMPL (COD_EMP, NOMBRE, COD_CAR, FEC_ING, STATUS) VALUES ('00006', 'LUIS PEREZ', 'INF', '20200110', 'A')",
                 "INSERT INTO CLAVE (CLAVE, NIVEL, USUARIO, INCLUIR, MODIFICAR, ELIMINAR) VALUES ('0443', '55', '00005', 'N', 'N', 'N')")
        EnPerfiles(Sub(p)
                       p.Text1.Text = "00005"
                       p.Bus_Emp_Niv()
                       ' The value '0443' loaded for 00005 must not survive Limpiar into the
                       ' profile saved for 00006, which is why the test expects "" afterwards.
                       p.Limpiar()
                       p.Text1.Text = "00006"
                       p.Bus_Emp_Niv()
                       p.btActualizar.PerformClick()
                   End Sub)
        Assert.Contains("Perfil de Usuario Actualizado satisfactoriamente", Cajas.Textos)
        Assert.Equal("", Valor("SELECT CLAVE FROM CLAVE WHERE USUARIO = '00006'"))
    End Sub

    <Fact>
    Public Sub Perfiles_TrasLimpiarElAdministradorElNuevoUsuarioPuedeEscribirSuClave()
        NuevaEmpresa()
        Ejecutar("INSERT INTO EMPL (COD_EMP, NOMBRE, COD_CAR, FEC_ING, STATUS) VALUES ('00006', 'LUIS PEREZ', 'INF', '20200110', 'A')")
        Dim habilitada = False
        EnPerfiles(Sub(p)
                       p.Text1.Text = "00001"
                       p.Bus_Emp_Niv()
                       p.Limpiar()
                       p.Text1.Text = "00006"
                       p.Bus_Emp_Niv()
                       ' The value is captured inside the callback and read only after EnPerfiles
                       ' returns, once the flag shows that the steps have run.
                       habilitada = p.Text4.Enabled AndAlso p.Text5.Enabled
                   End Sub)
        Assert.True(habilitada)
    End Sub

    <Fact>
    Public Sub Perfiles_NuevoUsuarioGuardadoConLasListasInicialesNoQuedaConPermisosEnBlanco()
        NuevaEmpresa()
        Ejecutar("INSERT INTO EMPL (COD_EMP, NOMBRE, COD_CAR, FEC_ING, STATUS) VALUES ('00006', 'LUIS PEREZ', 'INF', '20200110', 'A')")
        EnPerfiles(Sub(p)
                       p.Text1.Text = "00006"
                       p.Bus_Emp_Niv()
                       p.btActualizar.PerformClick()
                   End Sub)
        Assert.Contains("Perfil de Usuario Actualizado satisfactoriamente", Cajas.Textos)
        For Each columna In {"REGEXAM", "ASIGSOB", "VTAORD", "VTADIR", "IMPROTAVTA", "MANMONE"}
            ' Prefixing the column name makes a failing assertion show which of the six columns
            ' missed the value 'R'.
            Assert.Equal(columna & "=R", columna & "=" & CStr(Valor("SELECT " & columna & " FROM ACCESO WHERE USUARIO = '00006'")))
        Next
    End Sub

    <Fact>
    Public Sub AnalisisIGTF_AbreSoloConIGTF()
        Dim abiertos As New List(Of Form)
        ' Every modal form is recorded and closed at once, and the list is kept across Salir. The
        ' final Single check therefore means exactly one analysis screen opened over both
        ' companies.
        Cajas.Dialogo = Sub(f As Form)
                            abiertos.Add(f)
                            f.Close()
                        End Sub
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Clic(menu.rbtIGTF)
        Assert.Contains("Modulo disponible solo para agente de percepción al IGTF", Cajas.Textos)
        Assert.Empty(abiertos.OfType(Of BRIMETIA.frmListadoAnalisisIGTF)())
        Salir()

        NuevaEmpresa(conIGTF:=True)
        ' This confirms that the second company really has the IGTF mark before the menu item is
        ' tried again.
        Assert.Equal("x", Valor("SELECT IGTF FROM CONTROL"))
        menu = Entrar(Cajas)
        Clic(menu.rbtIGTF)
        Assert.Single(abiertos.OfType(Of BRIMETIA.frmListadoAnalisisIGTF)())
    End Sub

    <Fact>
    Public Sub Cargos_NuevoSinPrivilegioDeIncluirNoSeDaPorGuardado()
        NuevaEmpresa()
        ' Only the INCLUIR privilegio of user 00002 is removed, so the screen opens but a new
        ' record must be denied.
        Ejecutar("UPDATE CLAVE SET INCLUIR = 'N' WHERE USUARIO = '00002'")
        Dim menu = Entrar(Cajas)
        Dim codigo As String = Nothing
        Cajas.Dialogo = Sub(f)
                            Dim c = TryCast(f, BRIMETIA.frmcargosemplado)
                            If c IsNot Nothing Then c.BeginInvoke(New MethodInvoker(Sub()
                                                                                      c.Text1.Text = "XYZ"
                                                                                      c.Text2.Text = "ASESOR"
                                                                                      c.btGuarda.PerformClick()
                                                                                      ' The code is read before closing, and its being set
                                                                                      ' to a non-Nothing value is what Esperar waits for.
                                                                                      codigo = c.Text1.Text
                                                                                      c.Close()
                                                                                  End Sub))
                        End Sub
        Clic(menu.rbtCargorEmpl)
        Esperar(Function() codigo IsNot Nothing)
        Assert.Equal({"Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema..."}, Cajas.Textos)
        ' After the denial the code stays exactly as it was typed, rather than being cleared or
        ' replaced as a saved record would be.
        Assert.Equal("XYZ", codigo)
    End Sub
End Class
