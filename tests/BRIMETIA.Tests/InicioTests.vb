' Tests the program's start on a fresh company built by NuevaEmpresa. Entrar returns the ribbon
' menu, either with no user given or with a user code and password, and each test then checks the
' menu's captions, the message texts in Cajas, or rows that Valor reads from the company database.
' The last test skips Entrar and drives the login form itself so it can reach a fourth password
' attempt.
Imports Xunit

''' <summary>002's start: splash, licence, login and the ribbon menu.</summary>
Public Class InicioTests
    Inherits PruebaPrograma

    <Fact>
    Public Sub Entrar_ComoDemo_AbreElMenuConLaLicenciaDemo()
        NuevaEmpresa()
        Dim menu = Entrar(Cajas)
        Assert.Equal("00002-DEMO", menu.txtNomUser.Caption)
        Assert.StartsWith("Licencia Demo Nro. ", menu.Label4.Text)
        ' A single successful login must write exactly one success row to AUDITORIA.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE ACCION = 'Inicio de Sesión satisfactoria'")))
    End Sub

    <Fact>
    Public Sub Entrar_DosVeces_DejaUnSoloAuditor()
        NuevaEmpresa()
        Entrar(Cajas) : Salir()
        Entrar(Cajas) : Salir()
        ' Two full rounds of login and logout must leave user 00003 only once in each of EMPL,
        ' CLAVE and ACCESO.
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM EMPL WHERE COD_EMP = '00003'")))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM CLAVE WHERE USUARIO = '00003'")))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM ACCESO WHERE USUARIO = '00003'")))
    End Sub

    <Fact>
    Public Sub Entrar_ConClaveErrada_NoAbreElMenuYLoAudita()
        NuevaEmpresa()
        ' With a wrong password the menu never opens, so Entrar's wait for it ends in
        ' TimeoutException.
        Assert.Throws(Of TimeoutException)(Sub() Entrar(Cajas, "00001", "otra"))
        Assert.Contains("Clave Invalida 1 Intento Fallido", Cajas.Textos)
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE ACCION = 'Inicio de Sesión Fallida, clave invalida'")))
    End Sub

    <Fact>
    Public Sub Entrar_TrasTresClavesErradas_LaCuartaCorrectaAbreElMenu()
        NuevaEmpresa()
        ' The presentation form is shown by hand, without Entrar, so that the test can reach the
        ' login form and type several passwords itself.
        BRIMETIA.My.MyProject.Forms.frmPresentacion.Show()
        Dim login As BRIMETIA.frmLoginAcceso = Nothing
        ' Esperar polls until the login form is open and visible; its fields are filled only after
        ' that.
        Esperar(Function()
                    login = Application.OpenForms.OfType(Of BRIMETIA.frmLoginAcceso)().FirstOrDefault()
                    Return login IsNot Nothing AndAlso login.Visible
                End Function)
        ' The auditor account the login creates, with its password typed right at the fourth try.
        login.TextBox1.Text = "00003"
        ' busLogin runs on the typed user code before any password is tried.
        login.busLogin()
        For Each clave In {"uno", "dos", "tres", "SENIAT"}
            login.TextBox3.Text = clave
            login.Button2.PerformClick()
        Next
        Dim menu = BRIMETIA.My.MyProject.Forms.frmMenu
        Esperar(Function() menu.Visible)
        Assert.Equal("00003-SENIAT", menu.txtNomUser.Caption)
    End Sub
End Class
