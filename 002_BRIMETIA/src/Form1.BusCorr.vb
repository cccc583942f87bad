' Prepares the form for a follow-up step on a document. It reads the next reference numbers from
' CONTROL, fills Combo2 with the actions allowed for Con_Doc and Tpo_Vta, and lists active
' employees in Combo1. The shared recordset Rs is opened and closed for each query in turn, so
' each Open depends on the previous Close. When Val_ConCre is True, it also shows the credit frame
' with the client's name and fixes Pago at 0.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

#End Region

    Public Sub Bus_Corr()
        Try
            Dim Existe As Boolean
            With Rs
                ' Only the first CONTROL row is read. A null counter gives 1; otherwise the stored
                ' value plus one is used, so Ult_Abon 41 gives Nro_Ref_Abo 42.
                .Open("Select *FROM CONTROL", Cn)
                If Not .EOF Then
                    Existe = Not IsDBNull(.Fields("Ult_Abon").Value)
                    If Existe Then Nro_Ref_Abo = .Fields("Ult_Abon").Value + 1 Else Nro_Ref_Abo = 1
                    Existe = Not IsDBNull(.Fields("Ult_CreAbo").Value)
                    If Existe Then Nro_Ref_Con = .Fields("Ult_CreAbo").Value + 1 Else Nro_Ref_Con = 1
                End If
                .Close()
            End With
            Label27.Visible = False : Control.Visible = False
            ' Only Tpo_Vta "OT" adds options. Each matching Con_Doc adds its actions and
            ' preselects one; any other pairing adds nothing.
            If Con_Doc = "PP" And Tpo_Vta = "OT" Then
                Combo2.Items.Add("Facturar") : Combo2.Text = "Facturar"
            ElseIf Con_Doc = "OP" And Tpo_Vta = "OT" Then
                Combo2.Items.Add("Abonar") : Combo2.Items.Add("Facturar") : Combo2.Text = "Facturar"
            ElseIf Con_Doc = "FA" And Tpo_Vta = "OT" Then
                Combo2.Items.Add("Cerrar") : Combo2.Text = "Cerrar"
            ElseIf Con_Doc = "FC" And Tpo_Vta = "OT" And Val_ConCre = True Then
                Combo2.Items.Add("Facturar") : Combo2.Text = "Facturar"
            ElseIf Con_Doc = "FC" And Tpo_Vta = "OT" And Val_ConCre = False Then
                Combo2.Items.Add("Abonar") : Combo2.Text = "Abonar"
            End If
            With Rs
                ' Each item reads "code - name", with employee 00003 left out.
                .Open("Select *from EMPL Where STATUS = 'A' and cod_emp <> '00003'", Cn)
                While .EOF = False
                    Combo1.Items.Add(.Fields("Cod_Emp").Value & " - " & .Fields("NOMBRE").Value)
                    .MoveNext()
                End While
                .Close()
            End With
            Call Cal_Dif()
            If Val_ConCre = True Then
                Frame2.Visible = True
                btzcmdNotaEntr.Visible = False
                Pago.Text = 0
                Pago.Enabled = False : Frame2.Top = 20
                Label34.Text = "Crédito a " + DiasResta + " Día" : Label35.Text = CodCliVta
                With Rs
                    ' Single quotes in CodCliVta are doubled so the code stays inside the SQL
                    ' literal. With no matching client, Label36 keeps its text.
                    .Open("Select *from CLIENTES WHERE CODCLI = '" & Replace(CodCliVta, "'", "''") & "'", Cn)
                    If .EOF = False Then Label36.Text = .Fields("Nombre").Value
                    .Close()
                End With
            End If
        Catch ex As Exception
            ' Any error stops the remaining steps and is shown as a message.
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
