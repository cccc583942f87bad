' Resets the form's working state by calling ConexionesBD.StaRecorset, emptying Combo1, zeroing
' the numeric counters and setting the remaining fields to Nothing.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraSplashScreen

Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    Public Sub Limpiar()
        ConexionesBD.StaRecorset()


        Combo1.Items.Clear()

        ' These counters are reset to zero, while Opc_Mot is the only other field set to zero.
        Ult_Sob = 0
        Nro_Docu = 0
        Ult_Fac = 0

        xContVtas = Nothing
        BusPagoUlt = Nothing
        ValiNroDoc = Nothing
        FecOrdenT = Nothing
        xNroTpPago = Nothing
        BusMoneda = Nothing
        Opc_Mot = 0
        Cod_Causa = Nothing
        Cod_Ori = Nothing
    End Sub

End Class
