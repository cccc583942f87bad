' Builds the pending-orders report from open sales orders (STATUS_VTAS 'A'), filtered by the day
' count typed in Text1 and optionally by the employee chosen in Combo1. On print, ArchTemporal
' creates two work tables, ignoring errors if they already exist. Actualiza_OrdePen then fills
' Cab_Arti with one header row and SobTemp1 with one row per order, with payments totalled by
' code; the report dialog opens after that, and an AUDITORIA row is written. Cn and the recordsets
' Rs and Rc are shared: Rc is reopened inside the Rs loop, so both must be closed between runs.
' Closing the form drops both work tables.
Imports System.Windows.Forms
Public Class frmListadoOrdenesPendiente
    ''' <summary>
    ''' Comparison mode set by the radio buttons: 1 compares DIASTRANS with &gt;=, 2 with &lt;=, 3
    ''' with =. It is also written to Cab_Arti.Orden.
    ''' </summary>
    Dim Ord_1 As Integer
    Dim xClie As String
    Dim xEmpVen As String
    ''' <summary>
    ''' Employee code picked through Combo1. Nothing means orders from every employee are listed.
    ''' </summary>
    Dim CoEmple As String
    Dim xMonVta As Double
    Dim xSalVta As Double
    ''' <summary>
    ''' Per-order payment totals. They are added to while Rc is read and reset to zero after each
    ''' SobTemp1 insert.
    ''' </summary>
    Dim AboVen1 As Double
    Dim AboVen2 As Double
    Dim AboVen3 As Double
    Dim xBsDesc As Double
    Dim xPoDesc As Double
    Dim xDiastr As Double
    Dim xRepDocu As String
    Dim xMonDivisa As String
    Dim xCodPagoDi As String

    ''' <summary>
    ''' Doubles single quotes so the value stays inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Sub ArchTemporal()
        Try
            ' Each CREATE TABLE has its own empty Catch, so an existing table is reused. A failure
            ' on Cab_Arti still lets SobTemp1 be created.
            Cn.Execute("CREATE TABLE Cab_Arti (Cod_Suc NVARCHAR(05) ," + _
                                              "Rif_Suc VARCHAR(15) ," + _
                                              "Cod_Usu nVARCHAR(05) ," + _
                                              "Nom_Suc VARCHAR(100) ," + _
                                              "Desde VARCHAR(10) ," + _
                                              "HASTA VARCHAR(10) ," + _
                                              "Des_Arti VARCHAR(250) ," + _
                                              "Cod_Arti VARCHAR(7) ," + _
                                              "Comp_Exen float , " + _
                                              "Comp_Adic float , " + _
                                              "Comp_Redu float , " + _
                                              "Comp_Gene float , " + _
                                              "Comp_Rete float , " + _
                                              "Can_Exis float , " + _
                                              "Can_Rese float , " + _
                                              "Orden float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE SobTemp1 (Cod_Suc NVARCHAR(05) ," + _
                                              "Vendedor nvarchar(30) ," + _
                                              "Cod_Usu nvarchar(05) ," + _
                                              "Dias Float ," + _
                                              "Fecha Smalldatetime ," + _
                                              "Orden Float ," + _
                                             "Cliente varchar(25) ," + _
                                             "Abo1_Venta float ," + _
                                             "Abo2_Venta Float ," + _
                                             "Abo3_Venta Float ," + _
                                             "P_Desc Float ," + _
                                             "B_Desc Float ," + _
                                             "Mont_Venta Float ," + _
                                             "Sald_Venta float )")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Expects both work tables to exist, so ArchTemporal must run first; btImprimir_Click calls
    ''' them in that order.
    ''' </summary>
    Sub Actualiza_OrdePen()
        Try
            ' Clears rows from any earlier print before this run's rows are written.
            Cn.Execute("DELETE FROM Cab_Arti")
            Cn.Execute("DELETE FROM SobTemp1")
            ' Single header row carrying the branch data, the filter value as Desde and the
            ' comparison mode as Orden.
            Cn.Execute("Insert Into Cab_Arti (Cod_Usu,Cod_suc,Rif_Suc,Nom_Suc,Desde,Orden) Values ('" + _
                                        SqlTexto(innCod_Usu) + "', '" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(innRif_Suc) & "', '" & SqlTexto(innNom_Suc) & "', '" & SqlTexto(Text1.Text) & "', '" & Ord_1 & "')")

            ' The same three queries are used in both branches; a selected employee only adds a
            ' Cod_Emp condition.
            If CoEmple = Nothing Then
                If Ord_1 = 1 Then
                    Rs.Open("Select *From SUORD Where STATUS_VTAS = 'A' and DIASTRANS >= '" & SqlTexto(Text1.Text) & "'", Cn)
                ElseIf Ord_1 = 2 Then
                    Rs.Open("Select *From SUORD Where STATUS_VTAS = 'A' and DIASTRANS <= '" & SqlTexto(Text1.Text) & "'", Cn)
                ElseIf Ord_1 = 3 Then
                    Rs.Open("Select *From SUORD Where STATUS_VTAS = 'A' and DIASTRANS = '" & SqlTexto(Text1.Text) & "'", Cn)
                End If
            Else
                If Ord_1 = 1 Then
                    Rs.Open("Select *From SUORD Where STATUS_VTAS = 'A' and DIASTRANS >= '" & SqlTexto(Text1.Text) & "' and Cod_Emp = '" & SqlTexto(CoEmple) & "'", Cn)
                ElseIf Ord_1 = 2 Then
                    Rs.Open("Select *From SUORD Where STATUS_VTAS = 'A' and DIASTRANS <= '" & SqlTexto(Text1.Text) & "' and Cod_Emp = '" & SqlTexto(CoEmple) & "'", Cn)
                ElseIf Ord_1 = 3 Then
                    Rs.Open("Select *From SUORD Where STATUS_VTAS = 'A' and DIASTRANS = '" & SqlTexto(Text1.Text) & "' and Cod_Emp = '" & SqlTexto(CoEmple) & "'", Cn)
                End If
            End If
            Do While Not Rs.EOF
                ' Orders whose NotaCred holds any value are skipped entirely, so they get no row
                ' in SobTemp1.
                If IsDBNull(Rs.Fields("NotaCred").Value) Then

                    ' Cut to 25 characters to fit the Cliente varchar(25) column.
                    xClie = Mid(Rs.Fields("Nom_Clie").Value, 1, 25)
                    xMonVta = Rs.Fields("Mon_Ven").Value
                    xEmpVen = Rs.Fields("Cod_Emp").Value
                    xRepDocu = Rs.Fields("Nro_Orden").Value

                    ' Payments of type 'OT' whose NRO_DOCU equals this order's Nro_Orden. The
                    ' outer Rs loop keeps its position while Rc is used.
                    Rc.Open("Select TIPO_VENTA, NRO_DOCU, MON_PAGO, COD_PAGO from PAGOS where NRO_DOCU = '" & SqlTexto(xRepDocu) & "' and TIPO_VENTA = 'OT'", Cn)
                    Do While Not Rc.EOF
                        If Not IsDBNull(Rc.Fields("Cod_Pago").Value) Then
                            xCodPagoDi = Rc.Fields("Cod_Pago").Value
                        Else
                            xCodPagoDi = Nothing
                        End If

                        ' Code "4" adds to AboVen1. Codes 1, 2, 3, 6, 7, 11 and 16 add to AboVen2.
                        ' A null or any other code counts toward neither total.
                        If xCodPagoDi = "4" Then
                            AboVen1 = AboVen1 + Rc.Fields("Mon_Pago").Value
                        ElseIf xCodPagoDi = "1" Or xCodPagoDi = "2" Or xCodPagoDi = "3" Or xCodPagoDi = "6" Or xCodPagoDi = "7" Or xCodPagoDi = "11" Or xCodPagoDi = "16" Then
                            AboVen2 = AboVen2 + Rc.Fields("Mon_Pago").Value
                        End If
                        Rc.MoveNext()
                    Loop
                    Rc.Close()



                    ' The third payment column is always written as zero.
                    AboVen3 = 0
                    If Not IsDBNull(Rs.Fields("Des_Ven").Value) Then
                        xBsDesc = Rs.Fields("Des_Ven").Value
                    Else
                        xBsDesc = 0
                    End If

                    If Not IsDBNull(Rs.Fields("DIASTRANS").Value) Then
                        xDiastr = Rs.Fields("DIASTRANS").Value
                    Else
                        xDiastr = 0
                    End If

                    ' Discount as a percentage of the sale, e.g. Des_Ven 50 on Mon_Ven 400 gives
                    ' 12.5. When the sale amount is zero or less, the percentage is 0, which
                    ' avoids dividing by zero.
                    If xMonVta > 0 Then
                        xPoDesc = (xBsDesc * 100) / xMonVta
                    Else
                        xPoDesc = 0
                    End If
                    xSalVta = Rs.Fields("Saldo").Value

                    ' FormatNumber returns text rounded to two decimals, and assigning it back to
                    ' a Double converts it again, so each stored value is rounded.
                    xMonVta = FormatNumber(xMonVta, 2)
                    xSalVta = FormatNumber(xSalVta, 2)
                    AboVen1 = FormatNumber(AboVen1, 2)
                    AboVen2 = FormatNumber(AboVen2, 2)
                    AboVen3 = FormatNumber(AboVen3, 2)

                    xBsDesc = FormatNumber(xBsDesc, 2)
                    xPoDesc = FormatNumber(xPoDesc, 2)

                    ' Replaces the employee code with the employee's name. If no EMPL row matches,
                    ' the code itself goes into Vendedor.
                    Rc.Open("SELECT *FROM EMPL WHERE COD_EMP = '" & SqlTexto(xEmpVen) & "'", Cn)
                    If Not Rc.EOF Then
                        xEmpVen = Rc.Fields("NOMBRE").Value
                    End If
                    Rc.Close()
                    ' One SobTemp1 row per kept order. Numbers and Fec_Orden are concatenated as
                    ' their default text form.
                    Cn.Execute("Insert Into SobTemp1 (Cod_Usu,Cod_Suc,Dias,Fecha,Orden,Cliente,Abo1_Venta,Abo2_Venta,Abo3_Venta,P_Desc,B_Desc,Mont_Venta,Sald_Venta,Vendedor) " + _
                               "Values ('" + _
                               SqlTexto(innCod_Usu) + "', '" & SqlTexto(innCod_Suc) & "', '" & xDiastr & "', '" & (Rs.Fields("Fec_Orden").Value) & "', '" & (Rs.Fields("Nro_Orden").Value) & "', '" & _
                                SqlTexto(xClie) & "', '" & AboVen1 & "', '" & AboVen2 & "', '" & AboVen3 & _
                                "', '" & xPoDesc & "', '" & xBsDesc & "', '" & xMonVta & "', '" & (xSalVta) & "', '" & SqlTexto(xEmpVen) & "')")


                    ' Assigning Nothing to a Double sets it to 0, so the next order's payments
                    ' start from zero.
                    AboVen3 = Nothing
                    AboVen2 = Nothing
                    AboVen1 = Nothing
                End If
                Rs.MoveNext()
            Loop
            Rs.Close()

        Catch ex As Exception
            ' Closes whichever recordset was left open so that Rs and Rc can be opened again on
            ' the next print.
            MessageBox.Show(Err.Description)
            If Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sets mode 1 and value 0, then fills Combo1 with a blank first entry followed by active
    ''' employee names ordered by code. Choosing the blank entry matches no employee unless one has
    ''' an empty name, so the filter is removed.
    ''' </summary>
    Sub Limpiar()
        RadioButton1.Checked = True
        Text1.Text = 0

        Combo1.Items.Add("")
        Rs.Open("Select *From Empl Where STATUS = 'A' order by cod_emp asc", Cn)
        Do While Not Rs.EOF
            Combo1.Items.Add(Rs.Fields("Nombre").Value)
            Rs.MoveNext()
        Loop
        Rs.Close()
    End Sub
    ''' <summary>
    ''' Drops the work tables. If the first drop fails, the second is not attempted, and the error
    ''' is discarded.
    ''' </summary>
    Private Sub frmListadoOrdenesPendiente_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("Drop Table Cab_Arti")
            Cn.Execute("Drop Table SobTemp1")

        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub frmListadoOrdenesPendiente_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmListadoOrdenesPendiente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be open before Limpiar queries Empl.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' An empty box is treated as 0 days so the queries still receive a number.
        If Text1.Text = Nothing Then Text1.Text = 0
        ArchTemporal()
        Actualiza_OrdePen()
        ' The report reads the work tables just filled. The audit row is written only after the
        ' dialog closes.
        rpListadoOrdenPendiente.ShowDialog()
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO)" + _
                          " VALUES ('" & Me.Text & "','REPORTE GENERADO',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Ord_1 = 1
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Ord_1 = 2
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Ord_1 = 3
    End Sub

    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        func.SoloNumeros(e)
    End Sub

    ''' <summary>
    ''' Looks up the selected name among active employees and takes the first matching row's code.
    ''' With no match, CoEmple stays Nothing and no employee filter applies.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        CoEmple = Nothing
        Rs.Open("Select *From Empl Where Nombre = '" & SqlTexto(Combo1.Text) & "' and STATUS = 'A'", Cn)
        If Rs.EOF = False Then
            CoEmple = Rs.Fields("Cod_Emp").Value
        Else
            CoEmple = Nothing
        End If
        Rs.Close()
    End Sub

End Class
