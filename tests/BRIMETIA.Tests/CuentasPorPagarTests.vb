Imports Xunit
Imports BRIMETIA

''' <summary>
''' Cuentas por Pagar: an expense (Gastos) saved and printed, and a payment order (Orden de Pago)
''' paid by cheque, each opened from the ribbon the way a user does.
''' </summary>
Public Class CuentasPorPagarTests
    Inherits PruebaPrograma

    ''' <summary>
    ''' Works the modal form of type T once its timer tick has returned, so the boxes the work opens are
    ''' answered in turn; the form is closed afterwards even when the work fails.
    ''' </summary>
    Private Sub AlAbrir(Of T As Form)(trabajo As Action(Of T))
        Cajas.Dialogo = Sub(f)
                            If TypeOf f Is T Then f.BeginInvoke(New MethodInvoker(Sub()
                                                                                      Try
                                                                                          trabajo(CType(f, T))
                                                                                      Finally
                                                                                          f.Close()
                                                                                      End Try
                                                                                  End Sub))
                        End Sub
    End Sub

    <Fact>
    Public Sub Gastos_DeMilOMasSeGuardaYSeImprime()
        NuevaEmpresa()
        Ejecutar("INSERT INTO GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,COD_SUC,CIUDAD) VALUES ('00001','ÓPTICA DEMO C.A.','J-12345678-9','001','CARACAS')",
              "INSERT INTO SUPAG (COD_PAGO,NOM_PAGO,COD_DEFI) VALUES ('00001','ALQUILER',2)")
        Dim menu = Entrar(Cajas)
        Dim mostrado As String = Nothing, impreso As DataTable = Nothing
        AlAbrir(Of frmProcesoEgreso)(
            Sub(f)
                f.Combo5.SelectedIndex = 0
                f.Combo2.SelectedIndex = 0
                f.Text2.Text = "REC-1"
                f.Text3.Text = "1200"
                Tecla(f.Text3, ChrW(13))
                mostrado = f.Text3.Text
                f.btGuarda.PerformClick()
                f.Text1.Text = "1"
                f.btImprimir.PerformClick()
                Dim rp = Application.OpenForms.OfType(Of rpCaja)().Single()
                impreso = rp.dsCaja.ITCAJA.Copy()
                rp.Close()
            End Sub)
        Clic(menu.rbtEgreso)
        Assert.Equal("1,200.00", mostrado)
        Assert.Contains("Registro actualizado satisfactoriamente", Cajas.Textos)
        Assert.Equal(1200.0, CDbl(Valor("SELECT MONTO FROM AUDITORIA WHERE ACCION = 'REGISTRO NUEVO'")))
        Assert.Equal(1200.0, CDbl(Valor("SELECT TOTAL FROM AUDITORIA WHERE ACCION = 'REGISTRO NUEVO'")))
        Assert.Equal(1200.0, CDbl(impreso.Rows.Cast(Of DataRow)().Single()("Monto")))
    End Sub
End Class
