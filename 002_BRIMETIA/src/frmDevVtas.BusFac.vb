' Loads an existing sale document into the form. Buscar is the entry point: it checks the
' document's PAGOS rows, reads the next counter values from Control, calls Bus_Sob or Bus_Fac
' depending on OPC_DEV, and then calls Bus_Nota. Bus_Fac looks up the number typed in Text1 first
' as an invoice (SUFAC, TPO "VD") and then as an order whose CON_PAGO is null (SUORD, TPO "OT"),
' and fills DataGridView1 with one row per detail line. Bus_Nota then turns the customer id left
' in Text3 and the employee codes in Aten, Entr and Opto into names, so it must run after the
' lookup. The methods pass state through form-level variables and the shared ADO recordsets Rs, Rx
' and Rc, and in the normal path each recordset is closed before it is reopened.
Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the order number found in SUORD. The detail query for TPO "OT" uses it, so it is read
    ''' only after an order lookup in the same call has succeeded.
    ''' </summary>
    Dim Ult_Sob As Integer


    Private Sub Bus_Fac()
        xCelAlter = False
        Dim Pre_Art, Ban, v_IC, v_Desc, v_imp As Double
        Dim TasaCam As Double

        Try
            ' Becomes False only when neither an invoice nor an order matches; the grid is then
            ' left unfilled and the method exits.
            Dim Sac As Boolean = True
            Rs.Open("Select *From SUFAC where Nro_Fac = '" & Replace(Text1.Text, "'", "''") & "'", Cn)

            If Rs.EOF = False Then
                ValiNroDoc = Rs.Fields("NRO_FAC").Value
                If Opc_Mot = 11 Then
                    VAL_ULT_PAGO = True
                End If
                T_Cliente = Rs.Fields("T_Cliente").Value
                Text3.Text = Rs.Fields("Cedula").Value
                Text4.Text = Rs.Fields("Fec_Fac").Value

                ' For fiscal printing ("F") the control number comes from the document, with 0
                ' when it is null. For "N" it comes from Nro_Ref_Con, which Buscar sets before
                ' calling this method.
                If Tpo_Imp = "F" Then
                    If IsDBNull(Rs.Fields("CONTROL").Value) = False Then
                        txtcontrol.Text = Rs.Fields("CONTROL").Value
                    Else
                        txtcontrol.Text = 0
                    End If
                ElseIf Tpo_Imp = "N" Then
                    txtcontrol.Text = Nro_Ref_Con
                End If

                Aten = Rs.Fields("COD_EMP").Value
                Entr = Rs.Fields("COD_EMP").Value
                Opto = Rs.Fields("COD_OPT").Value
                TPO = "VD"
                Text1.Enabled = False
                Ult_Fac = Rs.Fields("NRO_FAC").Value
                Valic_Fac = True
                FecFact = Rs.Fields("Fec_Fac").Value
            Else
                Valic_Fac = False
            End If

            Rs.Close()

            ' This lookup runs even after an invoice was found, and on a match it overwrites
            ' ValiNroDoc, TPO, T_Cliente, the employee codes and the text boxes. When both tables
            ' match, the document is therefore handled as an order.
            Rs.Open("Select *From SUORD where Nro_Fact = '" & Replace(Text1.Text, "'", "''") & "' and CON_PAGO is null", Cn)
            If Rs.EOF = False Then
                ValiNroDoc = Rs.Fields("Nro_Orden").Value
                Ult_Sob = Rs.Fields("Nro_Orden").Value
                If IsDBNull(Rs.Fields("NRO_FACT").Value) = False Then
                    Ult_Fac = Rs.Fields("NRO_FACT").Value
                Else
                    Ult_Fac = 0
                End If
                TPO = "OT"
                If Rs.Fields("CON_VENT").Value = "A" Then
                    xContVtas = "CONTADO"
                Else
                    xContVtas = "Crédito a " & Rs.Fields("DIASREST").Value & " Días"
                End If
                If IsDBNull(Rs.Fields("Fec_Fact").Value) = False Then
                    FecFact = Rs.Fields("Fec_Fact").Value
                End If
                Valic_Ord = True
                T_Cliente = Rs.Fields("T_Cliente").Value
                If IsDBNull(Rs.Fields("COD_EMP").Value) = False Then
                    Aten = Rs.Fields("COD_EMP").Value
                Else
                    Aten = Nothing
                End If
                If IsDBNull(Rs.Fields("COD_EMP2").Value) = False Then
                    Entr = Rs.Fields("COD_EMP2").Value
                Else
                    Entr = Nothing
                End If
                If IsDBNull(Rs.Fields("COD_OPT").Value) = False Then
                    Opto = Rs.Fields("COD_OPT").Value
                Else
                    Opto = Nothing
                End If
                Text2.Text = Rs.Fields("Nom_Clie").Value
                Text3.Text = Rs.Fields("Cedula").Value

                If Tpo_Imp = "F" Then
                    If IsDBNull(Rs.Fields("CONTROL").Value) = False Then
                        txtcontrol.Text = Rs.Fields("CONTROL").Value
                    Else
                        txtcontrol.Text = 0
                    End If
                ElseIf Tpo_Imp = "N" Then
                    txtcontrol.Text = Nro_Ref_Con
                End If
                ' Act_InvVa is True only when the order's STATUS_VTAS is "A".
                If Rs.Fields("STATUS_VTAS").Value = "A" Then
                    Act_InvVa = True
                Else
                    Act_InvVa = False
                End If
                If IsDBNull(Rs.Fields("Fec_Fact").Value) = False Then
                    Text4.Text = Rs.Fields("Fec_Fact").Value
                End If
                Text1.Enabled = False
            ElseIf Rs.EOF = True Then
                If Valic_Fac = False Then
                    MsgBox("No existe Factura", vbInformation)
                    Sac = False
                End If
            End If

            Rs.Close()
            ' BusPagos runs before the Sac check, so it is called even when no document was found.
            BusPagos()
            If Sac = True Then
                If DataGridView1.Enabled = False Then DataGridView1.Enabled = True
                DataGridView1.Focus()
                ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
                If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
                ' posY is set again from Rows.Add for each detail row, so these starting values
                ' only read the current cell.
                Dim celda As DataGridViewCell = DataGridView1.CurrentCell
                Dim posX As Integer = DataGridView1.CurrentCell.ColumnIndex
                Dim posY As Integer = DataGridView1.CurrentCell.RowIndex
                If TPO = "VD" Then
                    Rs.Open("Select *From SUFAC_1 where Nro_Fac = '" & Replace(Text1.Text, "'", "''") & "'", Cn)
                End If
                If TPO = "OT" Then
                    Rs.Open("Select *From SUORD_1 where Nro_Orden = '" & Ult_Sob & "'", Cn)
                End If
                ' Rs must be open here, and TPO must be "VD" or "OT", which holds whenever Sac is
                ' still True.
                While Rs.EOF = False

                    ' The currency is taken from the first detail row only, unless BusMoneda
                    ' already held a value. A null TIPO_DIVI defaults to "VEB".
                    If BusMoneda = Nothing Then
                        If IsDBNull(Rs.Fields("TIPO_DIVI").Value) = False Then
                            BusMoneda = Rs.Fields("TIPO_DIVI").Value
                        Else
                            BusMoneda = "VEB"
                        End If
                    End If
                    Rx.Open("Select *From SUMON Where CODIGO = '" & Replace(BusMoneda, "'", "''") & "'", Cn)
                    ' The currency counts as local when its MONEDA_LOCAL is not null or when the
                    ' code is missing from SUMON. Only a known code with a null MONEDA_LOCAL is
                    ' treated as foreign.
                    If Rx.EOF = False Then
                        If IsDBNull(Rx.Fields("MONEDA_LOCAL").Value) = False Then
                            BusMonLoc = True
                        Else
                            BusMonLoc = False
                        End If
                    Else
                        BusMonLoc = True
                    End If

                    Rx.Close()

                    ' The rate is kept twice: TasaCam for the price conversion below and
                    ' xTasaCambio for the rest of the form. A null rate gives 0, so a
                    ' foreign-currency price becomes 0.
                    If IsDBNull(Rs.Fields("TASA_CAMB").Value) = False Then
                        TasaCam = Rs.Fields("TASA_CAMB").Value
                    Else
                        TasaCam = 0
                    End If
                    If IsDBNull(Rs.Fields("TASA_CAMB").Value) = False Then
                        xTasaCambio = Rs.Fields("TASA_CAMB").Value
                    Else
                        xTasaCambio = 0
                    End If
                    ' Invoices read the price from Pre_Arti and orders from Pvp_Arti. A foreign
                    ' price is converted by multiplying, for example Pre_Arti 2 at rate 5 gives
                    ' 10.
                    If BusMonLoc = False Then
                        If TPO = "VD" Then
                            Pre_Art = Rs.Fields("Pre_Arti").Value * TasaCam
                        End If
                        If TPO = "OT" Then
                            Pre_Art = Rs.Fields("Pvp_Arti").Value * TasaCam
                        End If
                    ElseIf BusMonLoc = True Then
                        If TPO = "VD" Then
                            Pre_Art = Rs.Fields("Pre_Arti").Value
                        End If
                        If TPO = "OT" Then
                            Pre_Art = Rs.Fields("Pvp_Arti").Value
                        End If
                    End If
                    ' The discount is taken on the gross amount and the tax on the amount after
                    ' discount. For example, price 10 and quantity 3 give 30, P_Desc 10 gives 3,
                    ' and P_Impuesto 16 gives (27 × 16) / 100 = 4.32, for a line total of 31.32.
                    v_IC = Pre_Art * Rs.Fields("Can_Arti").Value
                    v_Desc = (v_IC * Rs.Fields("P_Desc").Value) / 100
                    v_imp = ((v_IC - v_Desc) * Rs.Fields("P_Impuesto").Value) / 100
                    v_IC = v_IC - v_Desc + v_imp


                    ' Rounding to two decimals happens only after the total is computed, so the
                    ' total comes from the unrounded price.
                    Pre_Art = FormatNumber(Pre_Art, 2)
                    v_Desc = FormatNumber(v_Desc, 2)
                    v_IC = FormatNumber(v_IC, 2)
                    ' Rows.Add returns the index of the new row. Cells 1 to 8 then receive the
                    ' code, description, quantity, price, discount amount, line total, tax percent
                    ' and discount percent, and cell 0 is left unset.
                    posY = DataGridView1.Rows.Add(1)

                    If IsDBNull(Rs.Fields("COD_ARTI").Value) = False Then
                        DataGridView1.Rows(posY).Cells(1).Value = Rs.Fields("COD_ARTI").Value
                    Else
                        DataGridView1.Rows(posY).Cells(1).Value = Nothing
                    End If
                    If IsDBNull(Rs.Fields("DES_ARTI").Value) = False Then
                        DataGridView1.Rows(posY).Cells(2).Value = Rs.Fields("DES_ARTI").Value
                    Else
                        DataGridView1.Rows(posY).Cells(2).Value = Nothing
                    End If
                    If IsDBNull(Rs.Fields("CAN_ARTI").Value) = False Then
                        DataGridView1.Rows(posY).Cells(3).Value = Rs.Fields("CAN_ARTI").Value
                    Else
                        DataGridView1.Rows(posY).Cells(3).Value = Nothing
                    End If
                    DataGridView1.Rows(posY).Cells(4).Value = Pre_Art
                    DataGridView1.Rows(posY).Cells(5).Value = CDbl(v_Desc)
                    DataGridView1.Rows(posY).Cells(6).Value = CDbl(v_IC)
                    If IsDBNull(Rs.Fields("P_Impuesto").Value) = False Then
                        DataGridView1.Rows(posY).Cells(7).Value = Rs.Fields("P_Impuesto").Value
                    Else
                        DataGridView1.Rows(posY).Cells(7).Value = Nothing
                    End If
                    If IsDBNull(Rs.Fields("P_DESC").Value) = False Then
                        DataGridView1.Rows(posY).Cells(8).Value = Rs.Fields("P_DESC").Value
                    Else
                        DataGridView1.Rows(posY).Cells(8).Value = Nothing
                    End If

                    ' calculo is called once per added row, while the grid holds the rows loaded
                    ' so far.
                    calculo()
                    ' The per-line amounts are cleared so a row cannot reuse a price from the
                    ' previous row.
                    Pre_Art = 0
                    v_Desc = 0
                    v_IC = 0
                    v_imp = 0
                    v_Desc = 0
                    TasaCam = 0
                    Rs.MoveNext()
                End While
                Rs.Close()
                ' VAL_ULT_PAGO becomes True only when the document has no payments of this sale
                ' type dated on a day other than today. This replaces the value set earlier when
                ' Opc_Mot is 11. Today() is concatenated as text, so the comparison depends on the
                ' date format of the current culture.
                Rc.Open("Select *FROM PAGOS Where Nro_Docu = '" & Replace(ValiNroDoc, "'", "''") & "' and Fec_PAgo <> '" & Today() & "' and TIPO_VENTA = '" & TPO & "'", Cn)
                If Rc.EOF = True Then : VAL_ULT_PAGO = True : End If
                If Rc.EOF = False Then : VAL_ULT_PAGO = False : End If
                Rc.Close()
                ' A missing customer type falls back to "N", which makes Bus_Nota use the
                ' customer's own name rather than the responsible person's.
                If T_Cliente = Nothing Then
                    T_Cliente = "N"
                End If

                ' The tax history is read with TRANSAC 211 for orders and 201 for invoices. When
                ' no row matches, BaseIGTF, sPagosDiv and mIGTF keep their previous values.
                If sIGTF = "x" Then
                    If TPO = "OT" Then
                        Rs.Open(" SELECT *FROM HISIGTF Where NRO_DOC = '" & Replace(ValiNroDoc, "'", "''") & "' and TRANSAC = '" & 211 & "'", Cn)
                    End If
                    If TPO = "VD" Then
                        Rs.Open(" SELECT *FROM HISIGTF Where NRO_DOC = '" & Replace(ValiNroDoc, "'", "''") & "' and TRANSAC = '" & 201 & "'", Cn)
                    End If
                    If Rs.EOF = False Then
                        BaseIGTF = Rs.Fields("BASE").Value
                        sPagosDiv = Rs.Fields("B_IGTF").Value
                        mIGTF = Rs.Fields("P_IGTF").Value
                    End If
                    Rs.Close()
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            ' Only Rs is closed here. The error text shown comes from Err, not from ex.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub


    ''' <summary>
    ''' Fills the customer name, id and address and the three employee names. It depends on Text3,
    ''' T_Cliente, Aten, Entr and Opto having been set by the lookup that runs before it.
    ''' </summary>
    Private Sub Bus_Nota()
        Try
            Rx.Open("Select *FROM DATOCLIE where Ced_Clie = '" & Replace(Text3.Text, "'", "''") & "'", Cn)
            If Rx.EOF = False Then
                ' For type "J" the form shows the responsible person. Text3 is overwritten with
                ' Ced_Resp only when that field is not null, otherwise the customer id stays.
                If T_Cliente = "J" Then
                    If IsDBNull(Rx.Fields("Nomb_Resp").Value) = False Then
                        Text2.Text = Rx.Fields("Nomb_Resp").Value
                    End If
                    If IsDBNull(Rx.Fields("Ced_Resp").Value) = False Then
                        Text3.Text = Rx.Fields("Ced_Resp").Value
                    End If
                Else
                    Text2.Text = Rx.Fields("NOMB_CLIE").Value & " " & Rx.Fields("APEL_CLIE").Value
                    Text3.Text = Rx.Fields("Ced_Clie").Value
                End If
                ' Direcc2 is added after a single space only when it is not null.
                If IsDBNull(Rx.Fields("Direcc2").Value) = False Then
                    Direccion = Rx.Fields("Direcc1").Value & Space(1) + Rx.Fields("Direcc2").Value
                Else
                    Direccion = Rx.Fields("Direcc1").Value & ""
                End If
            End If
            Rx.Close()
            ' Each code is looked up only among employees with STATUS 'A'. When there is no match,
            ' Emp1, Emp2 or Emp3 keeps whatever value it held before.
            Rx.Open("Select *From EMPL where cod_emp = '" & Replace(Aten, "'", "''") & "' and STATUS = 'A'", Cn)
            If Rx.EOF = False Then
                Emp1 = Rx.Fields("Nombre").Value
            End If
            Rx.Close()
            Rx.Open("Select *From EMPL where cod_emp = '" & Replace(Entr, "'", "''") & "' and STATUS = 'A'", Cn)
            If Rx.EOF = False Then
                Emp2 = Rx.Fields("Nombre").Value
            End If
            Rx.Close()
            Rx.Open("Select *From EMPL where cod_emp = '" & Replace(Opto, "'", "''") & "' and STATUS = 'A'", Cn)
            If Rx.EOF = False Then
                Emp3 = Rx.Fields("Nombre").Value
            End If
            Rx.Close()
        Catch ex As Exception
            If Rx.State <> ADODB.ObjectStateEnum.adStateClosed Then Rx.Close()
            MessageBox.Show(Err.Description)
        End Try

    End Sub


    ''' <summary>
    ''' Runs the checks in order, and any of them can stop the load. Nro_Ref_Con must be set before
    ''' Bus_Fac runs, because Bus_Fac copies it into txtcontrol when Tpo_Imp is "N".
    ''' </summary>
    Private Sub Buscar()
        Dim sac As Boolean = True
        Try
            If sac = True Then
                Rs.Open("Select *From PAGOS Where Nro_Docu = '" & Replace(Text1.Text, "'", "''") & "'", Cn)
                ' Loc_Fec ends up with the Fec_Pago of the last paid row read. Any row with a null
                ' Fec_Pago blocks the load, but the loop still reads the remaining rows.
                While Rs.EOF = False
                    If IsDBNull(Rs.Fields("Fec_Pago").Value) = False Then
                        Loc_Fec = Rs.Fields("Fec_Pago").Value
                    End If
                    If IsDBNull(Rs.Fields("Fec_Pago").Value) = True Then
                        MsgBox("Documento Pendiente por Pago", vbInformation)
                        sac = False
                    End If
                    Rs.MoveNext()
                End While
                Rs.Close()
            End If
            If sac = True Then
                Rs.Open("Select *from Control ", Cn)
                ' If Control has several rows, the last row read sets every value. A null counter
                ' gives 1, otherwise the stored value plus 1.
                While Rs.EOF = False
                    If IsDBNull(Rs.Fields("ULT_CRED").Value) = False Then
                        Ult_Cred = Rs.Fields("ULT_CRED").Value + 1
                    Else
                        Ult_Cred = 1
                    End If
                    If IsDBNull(Rs.Fields("SERIAL").Value) = False Then
                        BusSerImp = Rs.Fields("SERIAL").Value
                    Else
                        BusSerImp = Nothing
                    End If
                    ' The ULT_CREABO counter is read only when OPC_DEV is 2, which is also the
                    ' only branch that calls Bus_Fac.
                    If OPC_DEV = 2 Then
                        If IsDBNull(Rs.Fields("ULT_CREABO").Value) = False Then
                            Nro_Ref_Con = Rs.Fields("ULT_CREABO").Value + 1
                        Else
                            Nro_Ref_Con = 1
                        End If
                    End If
                    Rs.MoveNext()
                End While
                Rs.Close()
                If sIGTF = "x" Then
                    Rs.Open("Select *from IVA", Cn)
                    If Rs.EOF = False Then
                        sIMP_TIGTF = Rs.Fields("T_IGtf").Value
                        sIMP_IGTF = Rs.Fields("IMP_IGTF").Value
                    End If
                    Rs.Close()
                End If
            End If
            If sac = True Then
                If OPC_DEV = 1 Then
                    Bus_Sob()
                ElseIf OPC_DEV = 2 Then
                    Bus_Fac()
                    ' StaPNP runs only after Bus_Fac and only for the PF220 and PF300 printer
                    ' settings.
                    If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then
                        StaPNP()
                    End If
                End If
                ' Bus_Nota runs for any OPC_DEV value, including values that trigger neither
                ' lookup, as long as the payment check passed.
                Bus_Nota()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub


End Class
