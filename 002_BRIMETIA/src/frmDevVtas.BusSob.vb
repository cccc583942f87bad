' Looks up a work order typed in Text1 and loads it into the form, then stamps a control number on
' the generated documents. Bus_Sob reads the order header from SUORD and refuses it when NotaCred
' is S or R or Fec_Fact is set. Otherwise it copies the header into shared variables such as
' ValiNroDoc, TPO and Aten, calls BusPagos to total the PAGOS rows, and adds each SUORD_1 line to
' DataGridView1. cmdnrocont writes the txtcontrol value to VENHIS, SUNOC and SUNOC_1 for Ult_Cred
' and Ult_Fac, may log an HISIGTF row, then prints, clears and closes the form. State passes
' through these shared variables, not through parameters.
Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    Private Sub cmdnrocont()
        Try
            ' OrElse stops an empty box from reaching CDbl; text that is not numeric still makes
            ' CDbl throw, and the Catch shows the message without writing anything.
            If txtcontrol.Text = vbNullString OrElse CDbl(txtcontrol.Text) = 0 Then
                MsgBox("Debe Especificar número de control", MsgBoxStyle.Information)
                Exit Sub
            End If
            If txtcontrol.Text = vbNullString Then
                txtcontrol.Text = 0
            End If
            ' The three updates write the same control number (as CDbl text) to the rows keyed by
            ' Ult_Cred and Ult_Fac. A failure in a later statement leaves the earlier updates
            ' already executed, and the form stays open.
            cn.Execute("Update VENHIS set Control = '" & CDbl(txtcontrol.Text) & "', hor_fec =  '" & TimeOfDay.ToString("HH:mm:ss") & "'  where Nro_Doc = '" & Ult_Cred & "' and Nro_fac = '" & Ult_Fac & "'")
            cn.Execute("Update SUNOC set Control = '" & CDbl(txtcontrol.Text) & "', hor_fec =  '" & TimeOfDay.ToString("HH:mm:ss") & "' where Nro_Nota = '" & Ult_Cred & "'")
            cn.Execute("Update SUNOC_1 set Control = '" & CDbl(txtcontrol.Text) & "' where Nro_fac = '" & Ult_Fac & "'")

            ' When Tpo_Imp is anything other than "N", dllBaseIGTF keeps whatever value it already
            ' held.
            If Tpo_Imp = "N" Then
                dllBaseIGTF = BaseIGTF
            End If

            ' The HISIGTF row is written only when sPagosDiv is nonzero and sIGTF is "x". It uses
            ' transaction code 251 and today's date, stores sPagosDiv as B_IGTF and dllBaseIGTF +
            ' sPagosDiv as NETO.
            If sPagosDiv <> 0 Then
                If sIGTF = "x" Then
                    cn.Execute("Insert Into HISIGTF (COD_SUC,NRO_DOC,NRO_FAC,CONTROL,TRANSAC,FECHA,BASE,P_IGTF,B_IGTF,NETO) values ('" & innCod_Suc & "', '" & Ult_Cred & "', '" & Ult_Fac & "', '" & CDbl(txtcontrol.Text) & "', '" & 251 & "', '" & CDate(Today) & "', '" & dllBaseIGTF & "', '" & mIGTF & "', '" & sPagosDiv & "', '" & dllBaseIGTF + sPagosDiv & "')")

                End If
            End If
            ' Printing, clearing and closing run only after every database write above has
            ' succeeded.
            cmdprinter()
            Limpiar()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Totals the PAGOS rows for ValiNroDoc and TPO, in NRO_PAGO order. Rows with COD_PAGO "4" are
    ''' summed into txtneto7 and all other codes into txtneto1. A row with a null COD_PAGO is
    ''' skipped, and a null MON_PAGO adds 0.
    ''' </summary>
    Sub BusPagos()
        txtneto1.Text = 0 'Efectivo 
        txtneto7.Text = 0  'Divisas

        Dim Neto As Double
        Dim Efectivo As Double
        Dim sCodPago As String

        ' The recordset comes from Rs and is closed before returning.
        Dim rsPagos As ADODB.Recordset = Rs

        rsPagos.Open("SELECT *FROM PAGOS where NRO_DOCU = '" & Replace(ValiNroDoc, "'", "''") & "' and TIPO_VENTA = '" & TPO & "' ORDER BY NRO_PAGO ASC", cn)

        Do While Not rsPagos.EOF
            Neto = 0
            Efectivo = 0

            If Not IsDBNull(rsPagos.Fields("COD_PAGO").Value) Then
                sCodPago = rsPagos.Fields("COD_PAGO").Value

                If sCodPago = "4" Then
                    If Not IsDBNull(rsPagos.Fields("MON_PAGO").Value) Then
                        Neto = CDbl(rsPagos.Fields("MON_PAGO").Value)
                    End If

                    ' The running total lives in the text box itself: each pass reads it back with
                    ' CDbl, adds the amount and reformats it to two decimals.
                    txtneto7.Text = FormatNumber(CDbl(txtneto7.Text) + Neto, 2)
                Else
                    If Not IsDBNull(rsPagos.Fields("MON_PAGO").Value) Then
                        Efectivo = CDbl(rsPagos.Fields("MON_PAGO").Value)
                    End If

                    txtneto1.Text = FormatNumber(CDbl(txtneto1.Text) + Efectivo, 2)
                End If
            End If
            rsPagos.MoveNext()
        Loop

        rsPagos.Close()
        rsPagos = Nothing
    End Sub

    Private Sub Bus_Sob()
        ' Existing rows are kept, so the order's lines are appended after any rows already in the
        ' grid.
        xCelAlter = False

        Try
            If Not DataGridView1.Enabled Then
                DataGridView1.Enabled = True
            End If
            DataGridView1.Focus()
            ' Focus makes the first visible cell current in .NET but not in Mono (column 0 is hidden here).
            If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(1, 0)

            ' If the grid has no rows, CurrentCell is still Nothing here and reading ColumnIndex
            ' throws, which ends the load through the Catch.
            Dim CurrentCellPosition = DataGridView1.CurrentCell
            Dim NewColumnIndex As Integer = CurrentCellPosition.ColumnIndex
            Dim NewRowIndex As Integer = CurrentCellPosition.RowIndex

            Dim MontoCant As Double
            Dim MontoNeto As Double
            Dim Despa As Boolean = True

            Dim rsAdicional As ADODB.Recordset

            rsAdicional = Rc
            ' This query uses ValiNroDoc as it stands before the order lookup below replaces it.
            ' VAL_ULT_PAGO ends True only when no PAGOS row for that document has a date other
            ' than today.
            rsAdicional.Open("Select *FROM PAGOS Where Nro_Docu = '" & Replace(ValiNroDoc, "'", "''") & "' and Fec_PAgo <> '" & Today & "'", cn)

            If rsAdicional.EOF Then
                VAL_ULT_PAGO = True
            End If
            If Not rsAdicional.EOF Then
                VAL_ULT_PAGO = False
            End If
            rsAdicional.Close()
            rsAdicional = Nothing

            Dim rsbusORD As ADODB.Recordset = Rs

            rsbusORD.Open("Select *From SUORD where Nro_Orden = '" & Replace(Text1.Text, "'", "''") & "'", cn)
            If Not rsbusORD.EOF Then
                ' A NotaCred value other than S or R shows no message and loads no header, yet
                ' Despa stays True, so the order's lines are still loaded below.
                If Not IsDBNull(rsbusORD.Fields("NotaCred").Value) Then
                    If rsbusORD.Fields("NotaCred").Value = "S" Or rsbusORD.Fields("NotaCred").Value = "R" Then
                        MsgBox("No Puede Procesar la Nota de Credito... Orden ya Posee Nota de Credito", MsgBoxStyle.Information)
                        Despa = False
                    End If
                Else
                    If Not IsDBNull(rsbusORD.Fields("Fec_Fact").Value) Then
                        MsgBox("No Puede Procesar la Nota de Credito... Orden ha Sido Facturada", MsgBoxStyle.Information)
                        Despa = False
                    Else
                        ' From here the order's own number and type "OT" become the document key
                        ' that BusPagos and later steps read.
                        FecOrdenT = rsbusORD.Fields("Fec_Orden").Value
                        ValiNroDoc = rsbusORD.Fields("Nro_Orden").Value
                        TPO = "OT"
                        T_Cliente = rsbusORD.Fields("T_Cliente").Value

                        If Not IsDBNull(rsbusORD.Fields("Cod_Emp").Value) Then
                            Aten = rsbusORD.Fields("Cod_Emp").Value
                        End If
                        If Not IsDBNull(rsbusORD.Fields("Cod_Emp2").Value) Then
                            Entr = rsbusORD.Fields("Cod_Emp2").Value
                        End If
                        If Not IsDBNull(rsbusORD.Fields("Cod_opt").Value) Then
                            Opto = rsbusORD.Fields("Cod_Opt").Value
                        End If
                        ABO = "X"

                        ' CON_VENT "A" means cash; any other value builds a credit text from
                        ' DIASREST.
                        If rsbusORD.Fields("CON_VENT").Value = "A" Then
                            xContVtas = "CONTADO"
                        Else
                            xContVtas = "Crédito a " & rsbusORD.Fields("DIASREST").Value & " Días"
                        End If

                        Text2.Text = rsbusORD.Fields("Nom_Clie").Value
                        Text3.Text = rsbusORD.Fields("Cedula").Value
                        Text4.Text = rsbusORD.Fields("Fec_Orden").Value

                        Text1.Enabled = False
                    End If
                End If
            ElseIf rsbusORD.EOF Then
                MsgBox("No existe la Orden de Trabajo", MsgBoxStyle.Information)
                Despa = False
            End If

            rsbusORD.Close()
            rsbusORD = Nothing

            ' BusPagos runs even when the order was refused, using whatever ValiNroDoc and TPO
            ' hold at this point.
            BusPagos()

            If Despa = True Then

                Dim rsbusORD_1 As ADODB.Recordset

                rsbusORD_1 = Rs
                rsbusORD_1.Open("Select *From SUORD_1 where Nro_Orden = '" & Replace(Text1.Text, "'", "''") & "'", cn)
                Do While Not rsbusORD_1.EOF
                    Dim TASA As Double
                    Dim Preneto As Double
                    Dim bimpo As Double
                    Dim descu As Double

                    ' BusMoneda is filled only while it is empty, so the first line with a
                    ' currency fixes it. A null TIPO_DIVI stores "NO EXISTE", and later rows then
                    ' leave it unchanged.
                    If BusMoneda = vbNullString Then
                        If Not IsDBNull(rsbusORD_1.Fields("TIPO_DIVI").Value) Then
                            BusMoneda = rsbusORD_1.Fields("TIPO_DIVI").Value
                        Else
                            BusMoneda = "NO EXISTE"
                        End If
                    End If

                    If Not IsDBNull(rsbusORD_1.Fields("TASA_CAMB").Value) Then
                        TASA = rsbusORD_1.Fields("TASA_CAMB").Value
                    Else
                        TASA = 0
                    End If

                    ' xTasaCambio is overwritten on every line, so after the loop it holds the
                    ' last line's rate, or 0 if that rate was null.
                    If Not IsDBNull(rsbusORD_1.Fields("TASA_CAMB").Value) Then
                        xTasaCambio = rsbusORD_1.Fields("TASA_CAMB").Value
                    Else
                        xTasaCambio = 0
                    End If

                    ' Rows.Add returns the new row's index. Cells 1 to 8 receive code,
                    ' description, quantity, price, B_DESC, PVP_NETO, P_IMPUESTO and P_DESC, in
                    ' the order of the statements below. Column 0 is never filled.
                    Dim rowcount = DataGridView1.Rows.Add(1)

                    If Not IsDBNull(rsbusORD_1.Fields("COD_ARTI").Value) Then
                        DataGridView1.Rows(rowcount).Cells(1).Value = rsbusORD_1.Fields("COD_ARTI").Value
                    Else
                        DataGridView1.Rows(rowcount).Cells(1).Value = Nothing
                    End If

                    If Not IsDBNull(rsbusORD_1.Fields("DES_ARTI").Value) Then
                        DataGridView1.Rows(rowcount).Cells(2).Value = rsbusORD_1.Fields("DES_ARTI").Value
                    Else
                        DataGridView1.Rows(rowcount).Cells(2).Value = Nothing
                    End If

                    If Not IsDBNull(rsbusORD_1.Fields("CAN_ARTI").Value) Then
                        DataGridView1.Rows(rowcount).Cells(3).Value = rsbusORD_1.Fields("CAN_ARTI").Value
                    Else
                        DataGridView1.Rows(rowcount).Cells(3).Value = Nothing
                    End If

                    If Not IsDBNull(rsbusORD_1.Fields("PVP_ARTI").Value) Then
                        DataGridView1.Rows(rowcount).Cells(4).Value = rsbusORD_1.Fields("PVP_ARTI").Value
                    Else
                        DataGridView1.Rows(rowcount).Cells(4).Value = Nothing
                    End If

                    If Not IsDBNull(rsbusORD_1.Fields("B_DESC").Value) Then
                        DataGridView1.Rows(rowcount).Cells(5).Value = rsbusORD_1.Fields("B_DESC").Value
                    Else
                        DataGridView1.Rows(rowcount).Cells(5).Value = Nothing
                    End If

                    If Not IsDBNull(rsbusORD_1.Fields("P_DESC").Value) Then
                        DataGridView1.Rows(rowcount).Cells(8).Value = rsbusORD_1.Fields("P_DESC").Value
                    Else
                        DataGridView1.Rows(rowcount).Cells(8).Value = Nothing
                    End If

                    If Not IsDBNull(rsbusORD_1.Fields("PVP_NETO").Value) Then
                        DataGridView1.Rows(rowcount).Cells(6).Value = rsbusORD_1.Fields("PVP_NETO").Value
                    Else
                        DataGridView1.Rows(rowcount).Cells(6).Value = Nothing
                    End If

                    If Not IsDBNull(rsbusORD_1.Fields("P_IMPUESTO").Value) Then
                        DataGridView1.Rows(rowcount).Cells(7).Value = rsbusORD_1.Fields("P_IMPUESTO").Value
                    Else
                        DataGridView1.Rows(rowcount).Cells(7).Value = Nothing
                    End If

                    ' Montos
                    MontoCant = Preneto * rsbusORD_1.Fields("Can_Arti").Value  'Monto segun cantidad 
                    ' Worked example: MontoCant 200 with P_Desc 10 gives descu 20; with P_Impuesto 16,
                    ' bimpo is (180 * 16) / 100 = 28.8, so MontoNeto is 208.8. A null Can_Arti,
                    ' P_Desc or P_Impuesto throws here and ends the load through the Catch.
                    descu = (MontoCant * rsbusORD_1.Fields("P_Desc").Value) / 100 'Monto de Descuento 
                    bimpo = ((MontoCant - descu) * rsbusORD_1.Fields("P_Impuesto").Value) / 100

                    MontoNeto = ((MontoCant - descu) + bimpo)

                    Preneto = FormatNumber(Preneto, 2)
                    descu = FormatNumber(descu, 2)
                    MontoNeto = FormatNumber(MontoNeto, 2)

                    ' calculo runs once for each line added to the grid.
                    calculo()

                    ' These locals are reset to 0 before the next line is read.
                    Preneto = 0
                    descu = 0 ' Monto Descuento
                    MontoNeto = 0 ' Monto Neto 
                    bimpo = 0 ' Monto Impuesto
                    MontoCant = 0  ' Monto Segun Cantidad
                    rsbusORD_1.MoveNext()
                Loop

                rsbusORD_1.Close()
                rsbusORD_1 = Nothing

                ' T_Cliente defaults to "N" only on the path where lines were loaded.
                If T_Cliente = vbNullString Then
                    T_Cliente = "N"
                End If
            Else
                ' A refused or missing order leaves here, so ncCodEmpl is not updated.
                Exit Sub
            End If

            ' Aten is replaced only when the order has a non-null Cod_Emp. Otherwise ncCodEmpl
            ' receives the value Aten already held.
            ncCodEmpl = Aten 'Originaba la Orden (Empleado Asignado para cobrar comisión)

        Catch ex As Exception
            ' Any failure in the load, including a null field read directly, stops processing at
            ' that point. Rows already added stay in the grid.
            MessageBox.Show(Err.Description)
        End Try

    End Sub

End Class
