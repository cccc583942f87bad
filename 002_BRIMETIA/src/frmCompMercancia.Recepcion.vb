' Handles the reception side of a supplier purchase form: voiding a reception, printing it,
' checking that a supplier invoice has not already been received, loading a saved reception into
' the grid, and working out the next reception number. Every method works through the shared ADODB
' connection Cn and the shared recordsets Rs and Rx, so each one closes Rs before the next Open;
' an ADODB recordset that is still open cannot be opened again. Bus_Ult_Recp puts the reception
' number in lblUlt_Recep, and Anular, Bus_Fac_Proc and xPrinter all read it from there.
' Bus_Fac_Proc reports its result only through the shared Procede flag. Anular reverses stock from
' the rows in DataGridView1, so the grid must already hold that reception's lines, as
' Bus_Recepcion loads them.
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Voids the reception in lblUlt_Recep after the user confirms. It runs only when SIPED has a
    ''' row with that number. All writes happen in one transaction: stock reversal, zeroing the
    ''' SIPED lines, closing the CTAPAG entry and adding an audit row. EnTrans is True only between
    ''' BeginTrans and CommitTrans, so the Catch rolls back only a transaction that is actually
    ''' open.
    ''' </summary>
    Sub Anular()
        Dim EnTrans As Boolean = False
        Try
            Dim Msg_Sal As DialogResult
            Msg_Sal = MessageBox.Show("ADVERTENCIA... Estas seguro de anular la compra del proveedor? ", " Anulando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Msg_Sal = Windows.Forms.DialogResult.Yes Then
                Dim SwCtapac As Boolean
                Dim sCod_Arti As String
                ' The FECHA = Today condition means only receptions dated today can be voided;
                ' older ones fall through to the "not processed" message.
                Rs.Open("Select *From SIPED Where NRO_PEDI = '" & lblUlt_Recep.Text & "' AND  FECHA = '" & Today & "'", Cn)
                If Not Rs.EOF Then
                    Dim Can_Arti As Double
                    Dim Nro_Existen As Double
                    Cn.BeginTrans()
                    EnTrans = True
                    ' Each grid row's quantity (column 3) is subtracted from CAN_EXIS of the
                    ' product with the code in column 0. For example, stock 50 and row quantity 12
                    ' store 38. A row whose code has no Producto row changes nothing.
                    For Each Fila As DataGridViewRow In Me.DataGridView1.Rows
                        sCod_Arti = Convert.ToString(Fila.Cells(0).Value)
                        Can_Arti = Convert.ToDouble(Fila.Cells(3).Value)
                        Rx.Open("Select *From Producto Where cod_arti = '" & Replace(sCod_Arti, "'", "''") & "'", Cn)
                        If Not Rx.EOF Then
                            Nro_Existen = Rx.Fields("CAN_EXIS").Value
                            Nro_Existen = Nro_Existen - Can_Arti
                            Cn.Execute("Update Producto set Can_Exis = '" & Nro_Existen & "' where Cod_Arti = '" & Replace(sCod_Arti, "'", "''") & "'")
                        End If
                        ' Rx is closed on every pass so it can be reopened for the next row.
                        Rx.Close()
                    Next
                    ' The SIPED lines are kept, but marked with status 'A', all costs, taxes and
                    ' quantities set to 0, and fecha_reten cleared. The match also uses the
                    ' supplier and invoice text boxes, so those must still show this reception's
                    ' values.
                    Cn.Execute("Update SIPED set fecha_reten = null, Status = 'A', Cost_Uni = '" & 0 & "', Cost_Tot = '" & 0 & "', P_Impuesto = '" & 0 & "', B_Impuesto = '" & 0 & "', Can_ante = '" & 0 & "', Cost_mon = '" & 0 & "', Cost_Pro = '" & 0 & "', P_Desc = '" & 0 & "', B_Desc = '" & 0 & "', Can_Arti = '" & 0 & "' Where Nro_Pedi = '" & lblUlt_Recep.Text & "' and Cod_Prov = '" & Replace(txtCodProv.Text, "'", "''") & "' and Nro_Fact = '" & Replace(txtFactura.Text, "'", "''") & "'")
                    ' Status 'B' is the value Bus_Fac_Proc ignores in CTAPAG. 'A' in SIPED no
                    ' longer matches its empty-status check, so the same invoice can be received
                    ' again after voiding.
                    Cn.Execute("Update CTAPAG set Status = 'B' Where Factura = '" & Replace(txtFactura.Text, "'", "''") & "' and Control = '" & Replace(txtControl.Text, "'", "''") & "' and Cod_Pro = '" & Replace(txtCodProv.Text, "'", "''") & "'")
                    Cn.Execute("INSERT INTO AUDITORIA " & _
                                    "(PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES " & _
                                    "('" & Me.Text & "','" & "REGISTRO ANULADO" & "','" & "Factura" & "','" & "Rec-" & lblUlt_Recep.Text & "','" & Replace(txtControl.Text, "'", "''") & "','" & Replace(txtFactura.Text, "'", "''") & "','" & _
                                    Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text) & "','" & Convert.ToDouble(txtImpuesto.Text) & "','" & Convert.ToDouble(txtTotal.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
                    Cn.CommitTrans()
                    EnTrans = False
                    SwCtapac = True
                Else
                    MsgBox("No se proceso la anulación. !CONSULTE CON EL ADMINISTRADOR DEL SISTEMA¡", MsgBoxStyle.Information)
                    SwCtapac = False
                End If
                Rs.Close()
                If SwCtapac = True Then
                    MsgBox("Proceso de anulación concluida satisfactoriamente", MsgBoxStyle.Information)
                End If
            End If
        Catch Err As Exception
            ' Both recordsets are closed before rolling back so the other methods can reopen them.
            ' In a VB Catch block, Err holds the caught exception, so its Description is the
            ' message shown.
            If Rx.State <> ADODB.ObjectStateEnum.adStateClosed Then Rx.Close()
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            If EnTrans Then Cn.RollbackTrans()
            MessageBox.Show(Microsoft.VisualBasic.Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the header totals, branch, supplier, user, currency code and pre-load status into
    ''' rpComprasMercancia and shows it modally. The tax type is always "G". xCodDivisa is the value
    ''' Bus_Recepcion set when it loaded the reception.
    ''' </summary>
    Sub xPrinter()
        With rpComprasMercancia
            .txtPedido.Text = lblUlt_Recep.Text
            .txtCodSuc.Text = innCod_Suc
            .txtCodProv.Text = txtCodProv.Text
            .txtEmpleado.Text = innCod_Usu
            .txtTpo_Imp.Text = "G"
            .txtCodMoneda.Text = xCodDivisa
            .txtDscto.Text = txtDescuento.Text
            .txtExen.Text = txtExento.Text
            .txtGrab.Text = txtGravable.Text
            .txtImpu.Text = txtImpuesto.Text
            .txtTotal.Text = txtTotal.Text
            .txtPreCarga.Text = xStatuPreCarga
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Sets Procede to say whether this supplier and invoice may be received. The checks run in
    ''' order, and each later one runs only while Procede is still True. They look for an active
    ''' SIPED line, then a CTAPAG entry whose status is not 'B', then whether the number in
    ''' lblUlt_Recep is already used in SIPED or SIPEDS.
    ''' </summary>
    Sub Bus_Fac_Proc()
        Try
            ' Only lines with an empty status match. Anular sets 'A', so voided receptions do not
            ' block the invoice here.
            Rs.Open("SELECT *FROM SIPED WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_FACT = '" & Replace(txtFactura.Text, "'", "''") & "' AND STATUS = '" & "" & "'", Cn)
            If Not Rs.EOF Then
                MsgBox("Documento Procesada en la Recepción Nro. " + Rs.Fields("Nro_Pedi").Value, MsgBoxStyle.Information)
                ' Once the invoice is found already received, the SIPEDC rows for this supplier
                ' and invoice are deleted.
                Cn.Execute("DELETE FROM SIPEDC WHERE Cod_Prov = '" & Replace(txtCodProv.Text, "'", "''") & "' and nro_fact = '" & Replace(txtFactura.Text, "'", "''") & "'")
                Procede = False
            ElseIf Rs.EOF Then
                Procede = True
            End If
            Rs.Close()
            If Procede = True Then
                Rs.Open("SELECT *FROM CTAPAG WHERE COD_PRO = '" & Replace(txtCodProv.Text, "'", "''") & "' AND FACTURA = '" & Replace(txtFactura.Text, "'", "''") & "' AND NOT STATUS = '" & "B" & "'", Cn)
                If Not Rs.EOF Then
                    MsgBox("Documento Procesada ID de Carga Nro. " & Convert.ToString(Rs.Fields("ID").Value), MsgBoxStyle.Information)
                    Procede = False
                ElseIf Rs.EOF Then
                    Procede = True
                End If
                Rs.Close()
            End If
            If Procede = True Then
                ' The number that Bus_Ult_Recp put in lblUlt_Recep may have been stored by the
                ' time this runs; if so, the user is asked to try again.
                Rs.Open("SELECT *FROM SIPED WHERE NRO_PEDI = '" & lblUlt_Recep.Text & "'", Cn)
                If Not Rs.EOF Then
                    MsgBox("Documento siendo utilizado en otra recepción vuelva a intentarlo", MsgBoxStyle.Information)
                    Procede = False
                ElseIf Rs.EOF Then
                    Procede = True
                End If
                Rs.Close()
            End If
            If Procede = True Then
                Rs.Open("SELECT *FROM SIPEDS WHERE NRO_PEDI = '" & lblUlt_Recep.Text & "'", Cn)
                If Not Rs.EOF Then
                    MsgBox("Documento siendo utilizado en otra recepción vuelva a intentarlo", MsgBoxStyle.Information)
                    Procede = False
                ElseIf Rs.EOF Then
                    Procede = True
                End If
                Rs.Close()
            End If
        Catch Err As Exception
            MessageBox.Show(Microsoft.VisualBasic.Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the reception chosen by cmbTpoBus, either by reception number ("Entrada") or by
    ''' invoice ("Factura"), for the supplier in txtCodProv. Each SIPED line adds one grid row. The
    ''' header fields are rewritten on every line, so the last line's values are the ones left on
    ''' the form.
    ''' </summary>
    Sub Bus_Recepcion()
        Me.DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        Dim oCell As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim Col As Integer = oCell.ColumnIndex
        Dim Fil As Integer = oCell.RowIndex
        Try
            If cmbTpoBus.Text = "Entrada" Then
                Rs.Open("SELECT *FROM SIPED WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_PEDI = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn)
            End If
            If cmbTpoBus.Text = "Factura" Then
                Rs.Open("SELECT *FROM SIPED WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "' AND NRO_FACT = '" & Replace(txtRecep.Text, "'", "''") & "'", Cn)
            End If
            If Rs.EOF Then
                Rs.Close()
                MsgBox("Recepción no existe", MsgBoxStyle.Information)
            Else
                While Not Rs.EOF
                    lblUlt_Recep.Text = Rs.Fields("NRO_PEDI").Value
                    If Not IsDBNull(Rs.Fields("FECHA_FACT").Value) Then
                        DateTimePicker1.Value = Rs.Fields("FECHA_FACT").Value
                    Else
                        DateTimePicker1.Value = Rs.Fields("FECHA").Value
                    End If
                    xCodDivisa = Rs.Fields("TIPO_DIVI").Value
                    txtCodProv.Text = Rs.Fields("COD_PROV").Value
                    txtProveedor.Text = Rs.Fields("NOM_PROV").Value

                    Sta_Entra = Rs.Fields("STA_ENTRADA").Value
                    If Sta_Entra = "F" Then
                        cmbtipoent.Text = "Factura"
                    End If
                    If Sta_Entra = "N" Then
                        cmbtipoent.Text = "Nota de Entrega"
                    End If
                    txtFactura.Text = Rs.Fields("NRO_FACT").Value
                    txtOrden.Text = Rs.Fields("NRO_ORDEN").Value
                    txtControl.Text = Rs.Fields("CONTROL").Value
                    txtDiaVence.Text = Rs.Fields("CD_PAGO").Value
                    Dim Nfil As Integer
                    ' Rows.Add(1) returns the index of the row it added, and Nfil is used for
                    ' every cell write that follows.
                    Nfil = Me.DataGridView1.Rows.Add(1)
                    If Not IsDBNull(Rs.Fields("COD_ARTI").Value) Then
                        DataGridView1.Rows(Nfil).Cells(0).Value = Rs.Fields("COD_ARTI").Value
                    Else
                        DataGridView1.Rows(Nfil).Cells(0).Value = Nothing
                    End If
                    If Not IsDBNull(Rs.Fields("DES_ARTI").Value) Then
                        DataGridView1.Rows(Nfil).Cells(2).Value = Rs.Fields("DES_ARTI").Value
                    Else
                        DataGridView1.Rows(Nfil).Cells(2).Value = Nothing
                    End If
                    If Not IsDBNull(Rs.Fields("CAN_ARTI").Value) Then
                        DataGridView1.Rows(Nfil).Cells(3).Value = Rs.Fields("CAN_ARTI").Value
                    Else
                        DataGridView1.Rows(Nfil).Cells(3).Value = Nothing
                    End If
                    If Not IsDBNull(Rs.Fields("COST_UNI").Value) Then
                        DataGridView1.Rows(Nfil).Cells(4).Value = Rs.Fields("COST_UNI").Value
                    Else
                        DataGridView1.Rows(Nfil).Cells(4).Value = Nothing
                    End If
                    ' A tax rate of 0 marks the row exempt ("E"). Any other rate marks it "G" and
                    ' stores the rate in column 8; for example, 16 gives "G" and 16.
                    If Rs.Fields("P_IMPUESTO").Value = 0 Then
                        DataGridView1.Rows(Nfil).Cells(5).Value = "E"
                    End If
                    If Not Rs.Fields("P_IMPUESTO").Value = 0 Then
                        DataGridView1.Rows(Nfil).Cells(5).Value = "G"
                        DataGridView1.Rows(Nfil).Cells(8).Value = Rs.Fields("P_IMPUESTO").Value
                    End If
                    If Not IsDBNull(Rs.Fields("P_DESC").Value) Then
                        DataGridView1.Rows(Nfil).Cells(6).Value = Rs.Fields("P_DESC").Value
                    Else
                        DataGridView1.Rows(Nfil).Cells(6).Value = Nothing
                    End If
                    If Not IsDBNull(Rs.Fields("COST_TOT").Value) Then
                        DataGridView1.Rows(Nfil).Cells(7).Value = Rs.Fields("COST_TOT").Value
                    Else
                        DataGridView1.Rows(Nfil).Cells(7).Value = Nothing
                    End If

                    ' The transport code is read only when xValTransporte is set, and the employee
                    ' lookup further down uses the same condition.
                    If xValTransporte = True Then
                        If Not IsDBNull(Rs.Fields("COD_TRANSPORTE").Value) Then
                            TextBox1.Text = Rs.Fields("COD_TRANSPORTE").Value
                        Else
                            TextBox1.Text = Nothing
                        End If
                    End If
                    Rs.MoveNext()
                End While
                Rs.Close()

                ' Runs after every line is in the grid and Rs is closed, so the shared recordset
                ' is free for the currency lookup that follows.
                Call CalTotaliza()

                ' Turns the currency code from SIPED into the currency name shown in cmbMoneda.
                Rs.Open("Select *from SUMON Where CODIGO = '" & xCodDivisa & "'", Cn)
                If Not Rs.EOF Then
                    cmbMoneda.Text = Rs.Fields("TIP_MONEDA").Value
                End If
                Rs.Close()

                Panel6.Visible = False

                If xValTransporte = True Then
                    ' TextBox1 is disabled only when the transport code matches an employee, whose
                    ' name then fills TextBox2.
                    Rs.Open("SELECT *FROM EMPL WHERE COD_EMP = '" & Replace(TextBox1.Text, "'", "''") & "'", Cn)
                    If Not Rs.EOF Then
                        TextBox2.Text = Rs.Fields("NOMBRE").Value
                        TextBox1.Enabled = False
                    End If
                    Rs.Close()
                End If

            End If
        Catch Err As Exception
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Microsoft.VisualBasic.Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Works out the next reception number. It takes the highest of three values: the first SIPED
    ''' number in descending order, the first SIPEDS number in descending order, and the branch's
    ''' CONTROL.Ult_N_Rece. It adds one and zero-pads the result to seven characters in
    ''' lblUlt_Recep. It also sets Ult_ID and xPorc_IVA from CONTROL.
    ''' </summary>
    Sub Bus_Ult_Recp()
        Dim SPedidos As Integer
        Dim SPedidosE As Integer
        Try
            Rs.Open("Select *from SIPED order by Nro_pedi desc", Cn)
            If Not Rs.EOF Then
                SPedidos = Rs.Fields("NRO_PEDI").Value
            End If
            Rs.Close()
            Rs.Open("Select *from SIPEDS order by Nro_pedi desc", Cn)
            If Not Rs.EOF Then
                SPedidosE = Rs.Fields("NRO_PEDI").Value
            End If
            Rs.Close()
            Rs.Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & innCod_Suc & "'", Cn)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("ID").Value) Then
                    ' A null CONTROL.ID starts Ult_ID at 1; otherwise it is the stored ID plus
                    ' one.
                    Ult_ID = Rs.Fields("ID").Value + 1
                Else
                    Ult_ID = 1
                End If
                If Not IsDBNull(Rs.Fields("Ult_N_Rece").Value) Then
                    Ult_Rece = Rs.Fields("Ult_N_Rece").Value
                Else
                    Ult_Rece = 0
                End If
                If Not IsDBNull(Rs.Fields("IMPUESTO").Value) Then
                    xPorc_IVA = Rs.Fields("IMPUESTO").Value
                Else
                    xPorc_IVA = 0
                End If
                ' Example: SIPED gives 123, SIPEDS gives 130 and Ult_N_Rece is 125. The highest is
                ' 130, so the next number is 131, shown as "0000131".
                If SPedidos > Ult_Rece Then
                    Ult_Rece = SPedidos
                End If
                If SPedidosE > Ult_Rece Then
                    Ult_Rece = SPedidosE
                End If
                Ult_Rece = Ult_Rece + 1
                ' Only lengths 1 to 7 are handled; a number with eight or more digits leaves
                ' lblUlt_Recep unchanged.
                If Len(Ult_Rece) = 7 Then
                    lblUlt_Recep.Text = Ult_Rece
                End If
                If Len(Ult_Rece) = 6 Then
                    lblUlt_Recep.Text = "0" & Ult_Rece
                End If
                If Len(Ult_Rece) = 5 Then
                    lblUlt_Recep.Text = "00" & Ult_Rece
                End If
                If Len(Ult_Rece) = 4 Then
                    lblUlt_Recep.Text = "000" & Ult_Rece
                End If
                If Len(Ult_Rece) = 3 Then
                    lblUlt_Recep.Text = "0000" & Ult_Rece
                End If
                If Len(Ult_Rece) = 2 Then
                    lblUlt_Recep.Text = "00000" & Ult_Rece
                End If
                If Len(Ult_Rece) = 1 Then
                    lblUlt_Recep.Text = "000000" & Ult_Rece
                End If
                ' This field is read after every other value, so the number, ID and tax rate are
                ' already set when the read fails, and the Catch only has to close Rs.
                sPVP_MonEXT = Rs.Fields("PVPMonExt").Value
            End If
            Rs.Close()
        Catch Err As Exception
            ' Configuración drops CONTROL.PVPMonExt while prices in foreign currency are off, so
            ' its read above fails then; that error is left silent.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try
    End Sub
End Class
