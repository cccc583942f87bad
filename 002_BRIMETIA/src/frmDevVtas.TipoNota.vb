' Sets xTpoNotaGenera from ComboBox1: 251 for credit notes, or 252 only when CONFIG_IMP is PFPP9,
' HKA80 or PF812; any other case shows a message and reverts to credit notes.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports BRIMETIA.GlobalVariables
Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Shown up front so only the 252 branch ends with them hidden.
        Label9.Visible = True
        Combo1.Visible = True
       If ComboBox1.Text = "Notas de Créditos" Then
            xTpoNotaGenera = 251
       ElseIf CONFIG_IMP = "PFPP9" Or CONFIG_IMP = "HKA80" Or CONFIG_IMP = "PF812" Then
            xTpoNotaGenera = 252
            Label9.Visible = False
            Combo1.Visible = False
            Opc_Mot = CInt("00")
        Else
            MsgBox("Proceso no disponible", vbInformation)
            ComboBox1.Text = "Notas de Créditos"
            xTpoNotaGenera = 251
       End If
    End Sub
End Class
