' Saves the payment lines of the current sale into the PAGOS table and records an audit entry for
' the cash-in. CmdSql builds every positional ADODB command. Act_Pagos works out the next payment
' number, adds any pending cash and foreign-currency amounts, and inserts each grid row that has
' no stored PAGOS record. When xStCloud is "x", each new payment is also sent as a
' semicolon-joined URL path to a web endpoint. The form-level fields Nro_Pago, ArVal_Efe and
' ArVal_Div persist between calls, so the same cash or currency amount is not added twice.
Imports System.Drawing.Printing
Imports System.Runtime.Serialization.Formatters.Binary
Imports TfhkaNet
Imports DevExpress.XtraBars
Imports System.Drawing.Imaging
Imports System.Net
Imports FacturaElectronicaHKA.HKADemoFE


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds each value, in order, to the "?" placeholders, so the arguments must follow the
    ''' placeholder order exactly. Every value goes through CStr and is sent as a wide-text
    ''' parameter, which leaves number and date conversion to the database. Nothing becomes an empty
    ''' string, and the size is clamped to at least 1 so an empty value still gets a positive
    ''' parameter size.
    ''' </summary>
    Private Function CmdSql(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        cmd.CommandText = sql
        For Each v As Object In valores
            Dim s As String = CStr(v)
            If s Is Nothing Then s = ""
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, s.Length), s))
        Next
        Return cmd
    End Function

    Public Sub Act_Pagos()
        Try
            Dim TotalP As Double, Tipo_Pago As String, Lit_Pago As String, Cod_Pag As String, Mon_Pag As String, Mon_Pago As String
            Dim Tipo_Div As String, Tasa_Div As String, Monto_Div As String, Nro_Tarj As String, N_Rete As String
            Cod_Pag = Nothing : TotalP = Nothing : Mon_Pag = Nothing : Monto_Div = Nothing : Mon_Pago = Nothing : Tipo_Pago = Nothing : Lit_Pago = Nothing
            Tipo_Div = Nothing : Tasa_Div = Nothing : Nro_Tarj = Nothing : N_Rete = Nothing


            ' This blank row has no method code in column 1, so the loop below skips its insert.
            DataGridView1.Rows.Add(1)

            Frame5.Visible = True : Frame5.Visible = False

            DataGridView1.Focus()
            Dim CurrentCell As DataGridViewCell = DataGridView1.CurrentCell
            Dim columnindex As Integer = CurrentCell.ColumnIndex
            Dim rowindex As Integer = CurrentCell.RowIndex


            ' Any other combo text keeps the previous xTipo_Pago, and that value is stored in the
            ' Tipo_pago column.
            If Combo2.Text = "Abonar" Then xTipo_Pago = 1
            If Combo2.Text = "Facturar" Then xTipo_Pago = 2
            If Combo2.Text = "Cerrar" Then

                xTipo_Pago = 3

            End If
            Dim Rs As ADODB.Recordset

            ' Nro_Pago is zero only before the first save of this document. Sorting descending
            ' puts the highest stored number in the first record. With no rows, numbering starts
            ' from 1.
            If Nro_Pago = 0 Then
                Rs = ConexionesBD.Rs
                Rs.Open(CmdSql("Select *From PAGOS where Nro_Docu = ? and Tipo_Venta = ? order by Nro_Pago Desc ", Nro_Docu, Tpo_Vta), , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                If Rs.EOF Then
                    Nro_Pago = 1
                Else
                    If Not (Rs.EOF) Then
                        Nro_Pago = Rs.Fields!Nro_Pago.Value
                    End If
                End If
                Rs.Close() : Rs = Nothing
            End If
            ' FormatNumber rounds to two decimals, and the text is converted back to Double on
            ' assignment.
            TotalP = FormatNumber(Convert.ToDouble(Me.Total.Text), 2)

            ' ArVal_Efe is set once the loop meets a code-"1" row, so a later call does not append
            ' the cash row again. Example: Total 100 and txtEfe 40 give a row showing amount 40.00
            ' and balance 60.00.
            If Convert.ToDouble(Me.txtEfe.Text) > 0 And Not ArVal_Efe Then

                Tipo_Pago = TotalP - Convert.ToDouble(txtEfe.Text) : Tipo_Pago = FormatNumber(Tipo_Pago, 2)

                rowindex = DataGridView1.Rows.Add(1)

                DataGridView1.Rows(rowindex).Cells(1).Value = "1"
                DataGridView1.Rows(rowindex).Cells(2).Value = Me.Label4.Text
                DataGridView1.Rows(rowindex).Cells(5).Value = FormatNumber(Convert.ToDouble(txtEfe.Text), 2)
                DataGridView1.Rows(rowindex).Cells(6).Value = FormatNumber(Convert.ToDouble(Tipo_Pago), 2)
            End If
            ' Grid columns as read here: 0 is the stored payment number, 1 the method code, 2 the
            ' label, 3 and 4 the reference or currency data, 5 the amount, 6 the balance and 7 the
            ' rate.
            For Each row As DataGridViewRow In DataGridView1.Rows
                Cod_Pag = Convert.ToDouble(row.Cells(0).Value)
                Mon_Pag = Convert.ToString(row.Cells(1).Value)
                Lit_Pago = Convert.ToString(row.Cells(2).Value)
                Tipo_Div = Convert.ToString(row.Cells(4).Value)

                If Mon_Pag = "1" Then ArVal_Efe = True

                ' Code "6" reads the same fields as code "2" but takes them from swapped columns.
                ' The values later fill Nro_Cheq (Monto_Div), Cod_Banco (Tasa_Div) and Nota_Cons
                ' (Tipo_Div).
                If Mon_Pag = "2" Then
                    Monto_Div = Convert.ToString(row.Cells(3).Value)
                    Tasa_Div = Convert.ToString(row.Cells(7).Value)
                End If

                If Mon_Pag = "3" Then Nro_Tarj = Convert.ToString(row.Cells(3).Value)
                If Mon_Pag = "4" Then ArVal_Div = True
                If Mon_Pag = "6" Then
                    Monto_Div = Convert.ToString(row.Cells(4).Value)
                    Tasa_Div = Convert.ToString(row.Cells(7).Value)
                    Tipo_Div = Convert.ToString(row.Cells(3).Value)


                End If
                If Mon_Pag = "16" Then N_Rete = Convert.ToString(row.Cells(3).Value)
                If Mon_Pag = "17" Then N_Rete = Convert.ToString(row.Cells(3).Value)

                Mon_Pago = Convert.ToDouble(row.Cells(5).Value) : Tipo_Pago = Convert.ToDouble(row.Cells(6).Value)

                If Not (Mon_Pag = Nothing) Then

                    ' For FC documents of sale type OT with Val_ConCre set, every method is saved
                    ' as code "5" with the Label34 caption.
                    If (Con_Doc = "FC" And Tpo_Vta = "OT" And Val_ConCre) Then Mon_Pag = "5" : Lit_Pago = Label34.Text


                    ' Only unnumbered rows advance the counter. An already-numbered row looks up
                    ' the current Nro_Pago instead, and that existing record stops the insert.
                    If Cod_Pag = Nothing Or CDbl(Cod_Pag) = 0 Then
                        Nro_Pago = Nro_Pago + 1
                    End If

                    Cod_Pag = Nro_Pago

                    Rs = ConexionesBD.Rs
                    Rs.Open(CmdSql("Select *FROM Pagos Where Tipo_Venta = ? and Nro_Docu = ? and Nro_Pago = ?", Tpo_Vta, Nro_Docu, Cod_Pag), , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                    If Rs.EOF Then
                        ' Writes the new number back into the grid so a later call treats this row
                        ' as saved.
                        row.Cells(0).Value = Cod_Pag

                        If Tipo_Div = Nothing Then Tipo_Div = 0
                        If Monto_Div = Nothing Then Monto_Div = 0
                        If Cod_Pag = Nothing Then Cod_Pag = 0
                        If Me.Total.Text = Nothing Then Me.Total.Text = 0

                        If Tipo_Pago = Nothing Then Tipo_Pago = 0
                        If Mon_Pago = Nothing Then Mon_Pago = 0
                        If Impuesto.Text = Nothing Then Impuesto.Text = 0
                        ' Saldo receives the row's balance (column 6), and Cod_Pago receives the
                        ' method code. Status, FechReg and Tipo_Suc are fixed literals.
                        CmdSql("Insert Into Pagos (Cod_Suc,Tipo_Venta,Nro_Docu,Nro_Pago,Mont_Venta,Mon_Pago,Saldo,Tipo_pago,Fec_Pago,Cod_Pago,Literal,Nro_Cheq,Nro_Tarj,Cod_Banco,Nota_Cons,Monto_IVA,Ced_Clie,Nomb_Clie,Cod_emp,Status,FechReg,Tipo_Suc,cod_usu) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,?,?, ?, ?, ?, ?, ?, 'A', null, 'N', ?)", innCod_Suc, Tpo_Vta, Nro_Docu, Convert.ToDouble(Cod_Pag), Convert.ToDouble(Me.Total.Text), Convert.ToDouble(Mon_Pago), Convert.ToDouble(Tipo_Pago), xTipo_Pago, Today, Mon_Pag, Lit_Pago, Convert.ToDouble(Monto_Div), Nro_Tarj, Tasa_Div, Convert.ToDouble(Tipo_Div), Convert.ToDouble(Impuesto.Text), Me.Cedula.Text, Me.Razon.Text, Bus_Ate, innCod_Usu).Execute()

                        ' Slashes and semicolons in the client name are replaced by spaces because
                        ' they would split the path or the fields. Any exception is discarded, so
                        ' the local insert stands whatever the web call returns.
                        If xStCloud = "x" Then
                            Try

                                Dim resultado As String
                                Dim urlPaginaWeb As String
                                Dim stPago As String

                                Dim valorFechaEmision As Date = Today
                                Dim xxFecha As String = valorFechaEmision.ToString("yyyy-MM-dd") ' reemplaza mes de abril por 4(numerico)
                                Dim st_razon As String, st_razon_s As String
                                st_razon = Replace(Me.Razon.Text, "/", " ")
                                st_razon_s = Replace(st_razon, ";", " ")
                                If xUrlSecurity = 1 Then
                                    ' This setting applies process-wide to later web requests, not
                                    ' only to this call.
                                    ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                                End If
                                stPago = innCod_Suc & ";" & Tpo_Vta & ";" & Nro_Docu & ";" & Cod_Pag & ";" & Me.Total.Text & ";" & Mon_Pago & ";" & Tipo_Pago & ";" & xTipo_Pago & ";" & xxFecha & ";" & Mon_Pag & ";" & Uri.EscapeDataString(Lit_Pago) & ";" & Monto_Div & ";" & Nro_Tarj & ";" & Tasa_Div & ";" & Tipo_Div & ";" & Me.Impuesto.Text & ";" & Uri.EscapeDataString(Me.Cedula.Text) & ";" & Uri.EscapeDataString(st_razon_s) & ";" & Bus_Ate & ";A;null;N;" & innCod_Usu
                                urlPaginaWeb = xUrlProtocol & xUrlDomain & "/ligajusticiapagos/" & stPago
                                resultado = leerPaginaWeb(urlPaginaWeb)

                            Catch ex As Exception



                            End Try

                        End If

                    End If


                    Rs.Close() : Rs = Nothing

                    ' Cleared so the next row's empty-number check starts fresh.
                    Cod_Pag = Nothing

                End If

                ' Runs for every code-"16" row on every call, whether or not the row was inserted
                ' just now. It stamps the retention on the invoice Nro_Ref_Fac with transac 211.
                If Mon_Pag = "16" Then
                    CmdSql("Update VENHIS set  P_RETE = ?, N_RETE = ?, FECHA_RETEN = ? where Nro_fac = ? and transac = ?", tImp_Rete, N_Rete, Today, Nro_Ref_Fac, 211).Execute()


                End If


                ' Cleared so a card or currency value does not carry over to a following row that
                ' has a different method.
                Tasa_Div = Nothing
                Monto_Div = Nothing
                Nro_Tarj = Nothing
            Next

            ' Unlike cash, the foreign-currency payment is inserted directly rather than through
            ' the grid loop, and its reference columns are left as zero or empty. Example: Total
            ' 100 and txtDiv 30 store Saldo 70.00. ArVal_Div, set at the end of this block or by a
            ' code-"4" grid row, blocks a repeat.
            If Convert.ToDouble(Me.txtDiv.Text) > 0 And Not ArVal_Div Then
                Nro_Pago = Nro_Pago + 1


                If xTipoMenda = "x" Then Me.Combo10.Text = "DOLAR"

                Mon_Pago = FormatNumber(Convert.ToDouble(Me.txtDiv.Text), 2)
                Tipo_Pago = TotalP - Convert.ToDouble(Me.txtDiv.Text) : Tipo_Pago = FormatNumber(Tipo_Pago, 2)



                Mon_Pag = "4"
                Lit_Pago = Me.Label9.Text & " " & Me.Combo10.Text & " a " & xTasaVigen & " Efectivo"

                If (Con_Doc = "FC" And Tpo_Vta = "OT" And Val_ConCre) Then Mon_Pag = "5" : Lit_Pago = Label34.Text


                If Mon_Pago = Nothing Then Mon_Pago = 0
                If Tipo_Pago = Nothing Then Tipo_Pago = 0


                CmdSql("Insert Into Pagos (Cod_Suc,Tipo_Venta,Nro_Docu,Nro_Pago,Mont_Venta,Mon_Pago,Saldo,Tipo_pago,Fec_Pago,Cod_Pago,Literal,Nro_Cheq,Nro_Tarj,Cod_Banco,Nota_Cons,Monto_IVA,Ced_Clie,Nomb_Clie,Cod_emp,Status,FechReg,Tipo_Suc,cod_usu) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?,?,?, ?, ?, ?, ?, ?, 'A', null, 'N', ?)", innCod_Suc, Tpo_Vta, Nro_Docu, Nro_Pago, TotalP, Convert.ToDouble(Mon_Pago), Convert.ToDouble(Tipo_Pago), xTipo_Pago, Today, Mon_Pag, Lit_Pago, 0, "", "", 0, 0, Me.Cedula.Text, Me.Razon.Text, Bus_Ate, innCod_Usu).Execute()


                If xStCloud = "x" Then
                    Try

                        Dim resultado As String
                        Dim urlPaginaWeb As String
                        Dim stPago As String
                        Dim st_razon As String, st_razon_s As String
                        Dim valorFechaEmision As Date = Today
                        Dim xxFecha As String = valorFechaEmision.ToString("yyyy-MM-dd") ' reemplaza mes de abril por 4(numerico)

                        st_razon = Replace(Me.Razon.Text, "/", " ")
                        st_razon_s = Replace(st_razon, ";", " ")
                        If xUrlSecurity = 1 Then
                            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                        End If
                        stPago = innCod_Suc & ";" & Tpo_Vta & ";" & Nro_Docu & ";" & Nro_Pago & ";" & Me.Total.Text & ";" & Mon_Pago & ";" & Tipo_Pago & ";" & xTipo_Pago & ";" & xxFecha & ";" & Mon_Pag & ";" & Uri.EscapeDataString(Lit_Pago) & ";" & 0 & ";" & "" & ";" & "" & ";" & 0 & ";" & Me.Impuesto.Text & ";" & Uri.EscapeDataString(Me.Cedula.Text) & ";" & Uri.EscapeDataString(st_razon_s) & ";" & Bus_Ate & ";A;null;N;" & innCod_Usu
                        urlPaginaWeb = xUrlProtocol & xUrlDomain & "/ligajusticiapagos/" & stPago
                        resultado = leerPaginaWeb(urlPaginaWeb)

                    Catch ex As Exception



                    End Try

                End If

                ' This row already carries Nro_Pago, so a later pass of the loop finds it stored
                ' and does not insert it again.
                rowindex = DataGridView1.Rows.Add(1)

                DataGridView1.Rows(rowindex).Cells(0).Value = Nro_Pago
                DataGridView1.Rows(rowindex).Cells(1).Value = Cod_Pago
                DataGridView1.Rows(rowindex).Cells(2).Value = Lit_Pago
                DataGridView1.Rows(rowindex).Cells(5).Value = FormatNumber(Convert.ToDouble(Me.txtDiv.Text), 2)
                DataGridView1.Rows(rowindex).Cells(6).Value = FormatNumber(Convert.ToDouble(Tipo_Pago), 2)

                ArVal_Div = True

            End If


            ' For PP documents, payments saved without a date are stamped with today's date and
            ' the current user. The select only checks that such rows exist.
            If Con_Doc = "PP" Then
                Dim RS1 As ADODB.Recordset

                RS1 = ConexionesBD.Rs
                RS1.Open(CmdSql("Select *FROM Pagos Where Tipo_Venta = ? and Nro_Docu = ? and Fec_Pago is null", Tpo_Vta, Nro_Docu), , ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If RS1.EOF = False Then
                    CmdSql("Update PAGOS set cod_usu = ?, Fec_Pago = ? where Nro_Docu = ? and tipo_Venta = ? and Fec_Pago is null", innCod_Usu, Today, Nro_Docu, Tpo_Vta).Execute()
                End If
                RS1.Close()
                RS1 = Nothing

            End If

            ' MONTO is Exento plus Gravable. Date and time are stored as text.
            CmdSql("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO','Ingreso en Caja',?,?, ?,?,?,?, ?, ?, ?)", Me.Text, Tpo_Vta, Nro_Docu, Me.Control.Text, Convert.ToDouble(Me.Exento.Text) + Convert.ToDouble(Gravable.Text), Convert.ToDouble(Me.Impuesto.Text), Convert.ToDouble(Me.Total.Text), Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
            ProgressBar1.Value = ProgressBar1.Value + 1

        Catch ex As Exception
            ' Closes the shared recordset if the failure left it open. Inserts that already ran
            ' are not undone by the code here.
            If ConexionesBD.Rs.State = ADODB.ObjectStateEnum.adStateOpen Then ConexionesBD.Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
