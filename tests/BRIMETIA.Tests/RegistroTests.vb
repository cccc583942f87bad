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

    <Fact>
    Public Sub Instalar_ConIGTF_GuardaLaTasaYLaMarcaYCreaDepositos()
        NuevaEmpresa(conIGTF:=True)
        Assert.Equal("x", Valor("SELECT IGTF FROM CONTROL"))
        Assert.Equal(3.0, CDbl(Valor("SELECT IMP_IGTF FROM IVA WHERE TIPO = 'G'")))
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM DEPOSITOS WHERE MODELO = '' OR COD_PROV = ''")))
    End Sub
End Class
