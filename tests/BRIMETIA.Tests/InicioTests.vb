Imports Xunit

''' <summary>002's start: splash, licence, login and the ribbon menu.</summary>
Public Class InicioTests

    <Fact>
    Public Sub Entrar_ComoDemo_AbreElMenuConLaLicenciaDemo()
        NuevaEmpresa()
        Using cajas As New MsgBoxes
            Dim menu = Entrar(cajas)
            Assert.Equal("00002-DEMO", menu.txtNomUser.Caption)
            Assert.StartsWith("Licencia Demo Nro.", BRIMETIA.My.MyProject.Forms.frmPresentacion.Label4.Text)
            Assert.Empty(cajas.Textos)
            Salir()
        End Using
    End Sub

    <Fact>
    Public Sub Entrar_DosVeces_DejaUnSoloAuditor()
        NuevaEmpresa()
        Using cajas As New MsgBoxes
            Entrar(cajas) : Salir()
            Entrar(cajas) : Salir()
        End Using
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM EMPL WHERE COD_EMP = '00003'")))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM CLAVE WHERE USUARIO = '00003'")))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM ACCESO WHERE USUARIO = '00003'")))
    End Sub

    <Fact>
    Public Sub Entrar_ConClaveErrada_NoAbreElMenuYLoAudita()
        NuevaEmpresa()
        Using cajas As New MsgBoxes
            Assert.Throws(Of TimeoutException)(Sub() Entrar(cajas, "00001", "otra"))
            Assert.Contains("Clave Invalida 1 Intento Fallido", cajas.Textos)
            Assert.False(BRIMETIA.My.MyProject.Forms.frmMenu.Visible)
            Salir()
        End Using
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM AUDITORIA WHERE ACCION = 'Inicio de Sesión Fallida, clave invalida'")))
    End Sub
End Class
