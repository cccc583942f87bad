' Saves the workshop quote shown in the grid to the database and then prints it. Actializa checks
' the grid and the total, calls ValidUltPresu for a new quote number in xUlt_Presu while xGuardaPr
' is set, fills the client fields from the form or from BusClie, and looks that number up in SUPRE
' through the shared Rs recordset. Only when the number is not found and PrivINC is "Y" does it
' write, inside one Cn transaction, the SUPRE header, an AUDITORIA row, one SUPRE_1 row per coded
' grid line and the CONTROL.ULT_PRESU update. It then commits and calls PrintPresu. SqlTexto
' doubles single quotes in the text values it wraps before they are concatenated into these
' statements.
Partial Public Class frmpresupuestoTaller
    Inherits System.Windows.Forms.Form

#Region "VARIABLES OBJETN DEL FORMULARIO"

#End Region

    Public Sub Actializa()

        ' If the grid has no current cell, Dgcell is Nothing and reading ColumnIndex throws. The
        ' Catch then shows the message before anything is read from Rs or written.
        DataGridView1.Focus()
        Dim Dgcell As DataGridViewCell = DataGridView1.CurrentCell
        Dim Dgcolumn As Integer = Dgcell.ColumnIndex
        Dim Dgrow As Integer = Dgcell.RowIndex


        Dim xImport As Double
        Dim xCant As Double
        Dim xPreci As Double
        Dim xMontoGrabable As Double
        Dim xMontoImpuesto As Double
        Dim xdescuento As Double
        Dim xMontoExento As Double
        Dim xPvpNeto As Double
        Dim xCodArticulo As String
        Dim xDesArticulo As String
        Dim xPVPPublico As Double
        Dim xfila As DataGridViewRow
        Dim xArticulo As Boolean
        Dim xCodigo As String
        ' Set only between BeginTrans and CommitTrans, so the Catch rolls back only a transaction
        ' that is actually open.
        Dim xEnTrans As Boolean = False

        Try

            '/*BUSCO SI LA COLUMNA DE CÓDIGO ESTA VACIA CUANDO EL SISTEMA ESTA EN TALLER
            If Globalvariables.sTaller = "x" Then
                ' In workshop mode at least one row must carry a code in column 0. A null or empty
                ' cell counts as missing, because VB compares Nothing equal to an empty string.
                xArticulo = False
                For Each xfila In DataGridView1.Rows
                    xCodigo = Convert.ToString(xfila.Cells(0).Value)
                    If xCodigo <> Nothing Then
                        xArticulo = True
                    End If
                Next
                If xArticulo = False Then
                    MsgBox("Columna código es obligatorio", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End If

            'BUSCO SI HAY ITEMS SELECCIONADOS O LA COLUMNA DEL TOTAL NO ES IGUAL A 0

            If FormatNumber(txtTotal.Text, 2) = 0 Then
                MsgBox("Favor seleccione Ítems para el presupuesto", MsgBoxStyle.OkOnly)
                Exit Sub
            End If

            '    '/*GENERA CODIGO DEL ULTIMO PRESUPUESTO EN LA BASE DE DATOS */

            If xGuardaPr = True Then
                ValidUltPresu()
            End If

            '   '/*BUSCA SI TIENE CEDULA O RIF CARGADO EN EL SISTEMA, SINO BUSCA EN EL HISTORICO DE LA BASE DE DATOS*/
            If xCedClie = Nothing Then
                xBusPreDB = True
                xRifClie = txtCedula.Text
                xCedClie = txtCedula.Text
                xNomClie = Replace(lblCliente.Text, xCedClie, "")
                xTpoClie = "N"

                ' BusClie is called only when txtCedula was empty as well.
                If xCedClie = Nothing Then

                    Call BusClie()

                End If

            End If

            ' Rs is shared form state and must be closed before the next Open. That happens after
            ' the If block or in the Catch. EOF means no quote with this number exists yet, which
            ' is the only path that writes.
            Rs.Open("SELECT *FROM SUPRE WHERE NRO_PRE = '" & xUlt_Presu & "'", Cn)

            If Rs.EOF = True Then

                ' "Y" allows the insert and "N" shows the denial. Any other value leaves the
                ' method silently.
                If PrivINC = "Y" Then

                    ''/* CONVIERTO LOS VALORES EN DOUBLE PARA DESPUES GUARDAR LA BASE DE DATOS*/
                    xMontoGrabable = Convert.ToDouble(txtTotal.Text)
                    xImport = Convert.ToDouble(txtDescuento.Text)
                    xCant = Convert.ToDouble(txtImpuesto.Text)

                    ' Header, audit, detail rows and counter update run in one transaction, so a
                    ' failure in any of them rolls back all of them.
                    Cn.BeginTrans()
                    xEnTrans = True

                    '    'GUARDAR EN EL MAESTRO DE PRESUPUESTO


                    If Globalvariables.sTaller = "x" Then
                        ' Client type "N" stores the cedula and "name surname", and "J" stores the
                        ' RIF and business name. With any other type no SUPRE row is inserted, but
                        ' the audit and detail rows are still written.
                        If xTpoClie = "N" Then
                            ' The workshop variant adds the TALLER column with the plate code.
                            ' TIPO_SUC is always NULL. The date is concatenated as text, so its
                            ' format follows the current culture.
                            Cn.Execute("INSERT INTO SUPRE (COD_SUC,NOM_SUC,TLF_SUC,RIF_SUC,Dir_Suc,NRO_PRE,FEC_PRE,T_CLIENTE,CEDULA,NOM_CLIE,DIRECCION,TELEFONO,MON_VEN,DES_VEN,IMPUESTO,COD_EMP,TIPO_SUC,TALLER) VALUES ('" & SqlTexto(innCod_Suc) &
                                    "', '" & SqlTexto(innNom_Suc) &
                                    "', '" & SqlTexto(innTlf_Suc) & "/" & SqlTexto(innFax_Suc) &
                                    "', '" & SqlTexto(innRif_Suc) &
                                    "', '" & SqlTexto(innDir_Suc) &
                                    "', '" & xUlt_Presu &
                                    "', '" & DateTimePicker1.Value &
                                    "', '" & SqlTexto(xTpoClie) &
                                    "', '" & SqlTexto(xCedClie) &
                                    "', '" & SqlTexto(xNomClie) & " " & SqlTexto(xApelClie) &
                                    "', '" & SqlTexto(txtDireccion.Text) &
                                    "', '" & SqlTexto(txtTelefono.Text) &
                                   "', '" & xMontoGrabable &
                                    "', '" & xImport &
                                    "', '" & xCant &
                                    "', '" & SqlTexto(xCodVended) &
                                    "',NULL, '" & SqlTexto(txtCodPlaca.Text) & "')")


                        End If
                        If xTpoClie = "J" Then
                            ' Same workshop insert for type "J", using xRifClie and xRazonClie in
                            ' place of the cedula and full name.
                            Cn.Execute("INSERT INTO SUPRE (COD_SUC,NOM_SUC,TLF_SUC,RIF_SUC,Dir_Suc,NRO_PRE,FEC_PRE,T_CLIENTE,CEDULA,NOM_CLIE,DIRECCION,TELEFONO,MON_VEN,DES_VEN,IMPUESTO,COD_EMP,TIPO_SUC,TALLER) VALUES ('" & SqlTexto(innCod_Suc) &
                                    "', '" & SqlTexto(innNom_Suc) &
                                    "', '" & SqlTexto(innTlf_Suc) & "/" & SqlTexto(innFax_Suc) &
                                    "', '" & SqlTexto(innRif_Suc) &
                                    "', '" & SqlTexto(innDir_Suc) &
                                    "', '" & xUlt_Presu &
                                    "', '" & DateTimePicker1.Value &
                                    "', '" & SqlTexto(xTpoClie) &
                                    "', '" & SqlTexto(xRifClie) &
                                    "', '" & SqlTexto(xRazonClie) &
                                    "', '" & SqlTexto(txtDireccion.Text) &
                                    "', '" & SqlTexto(txtTelefono.Text) &
                                   "', '" & xMontoGrabable &
                                    "', '" & xImport &
                                    "', '" & xCant &
                                    "', '" & SqlTexto(xCodVended) &
                                    "',NULL, '" & SqlTexto(txtCodPlaca.Text) & "')")


                        End If
                    Else
                        ' Outside workshop mode the TALLER column is left out, and the rest
                        ' matches the workshop "N" insert.
                        If xTpoClie = "N" Then
                            Cn.Execute("INSERT INTO SUPRE (COD_SUC,NOM_SUC,TLF_SUC,RIF_SUC,Dir_Suc,NRO_PRE,FEC_PRE,T_CLIENTE,CEDULA,NOM_CLIE,DIRECCION,TELEFONO,MON_VEN,DES_VEN,IMPUESTO,COD_EMP,TIPO_SUC) VALUES ('" & SqlTexto(innCod_Suc) &
                                    "', '" & SqlTexto(innNom_Suc) &
                                    "', '" & SqlTexto(innTlf_Suc) & "/" & SqlTexto(innFax_Suc) &
                                    "', '" & SqlTexto(innRif_Suc) &
                                    "', '" & SqlTexto(innDir_Suc) &
                                    "', '" & xUlt_Presu &
                                    "', '" & DateTimePicker1.Value &
                                    "', '" & SqlTexto(xTpoClie) &
                                    "', '" & SqlTexto(xCedClie) &
                                    "', '" & SqlTexto(xNomClie) & " " & SqlTexto(xApelClie) &
                                    "', '" & SqlTexto(txtDireccion.Text) &
                                    "', '" & SqlTexto(txtTelefono.Text) &
                                   "', '" & xMontoGrabable &
                                    "', '" & xImport &
                                    "', '" & xCant &
                                    "', '" & SqlTexto(xCodVended) &
                                    "',NULL)")


                        End If
                        ' Outside workshop mode, type "J" uses the RIF and business name, without
                        ' TALLER.
                        If xTpoClie = "J" Then
                            Cn.Execute("INSERT INTO SUPRE (COD_SUC,NOM_SUC,TLF_SUC,RIF_SUC,Dir_Suc,NRO_PRE,FEC_PRE,T_CLIENTE,CEDULA,NOM_CLIE,DIRECCION,TELEFONO,MON_VEN,DES_VEN,IMPUESTO,COD_EMP,TIPO_SUC) VALUES ('" & SqlTexto(innCod_Suc) &
                                    "', '" & SqlTexto(innNom_Suc) &
                                    "', '" & SqlTexto(innTlf_Suc) & "/" & SqlTexto(innFax_Suc) &
                                    "', '" & SqlTexto(innRif_Suc) &
                                    "', '" & SqlTexto(innDir_Suc) &
                                    "', '" & xUlt_Presu &
                                    "', '" & DateTimePicker1.Value &
                                    "', '" & SqlTexto(xTpoClie) &
                                    "', '" & SqlTexto(xRifClie) &
                                    "', '" & SqlTexto(xRazonClie) &
                                    "', '" & SqlTexto(txtDireccion.Text) &
                                    "', '" & SqlTexto(txtTelefono.Text) &
                                   "', '" & xMontoGrabable &
                                    "', '" & xImport &
                                    "', '" & xCant &
                                    "', '" & SqlTexto(xCodVended) &
                                    "',NULL)")

                        End If


                    End If

                    ' PROCESO is the form caption and NRO_TRANSACCION is read from lblUlt_Presu,
                    ' not from xUlt_Presu. MONTO is taxable plus exempt, for example 100 + 20 =
                    ' 120. Date and time come from the local clock.
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Text) &
                                     "','" & "REGISTRO NUEVO" &
                                     "','" & "Venta Directa" &
                                     "','" & SqlTexto(lblUlt_Presu.Text) &
                                     "',null,null,'" & (Convert.ToDouble(txtGravable.Text) + Convert.ToDouble(txtExento.Text)) &
                                     "','" & Convert.ToDouble(txtImpuesto.Text) &
                                     "','" & Convert.ToDouble(txtTotal.Text) &
                                     "', '" & Today.ToShortDateString &
                                     "', '" & TimeOfDay.ToString("HH:mm:ss") &
                                     "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) &
                                     "')")


                    '    'GUARDAR EN EL DETALLE DEL PRESUPUESTO /*

                    For Each xfila In DataGridView1.Rows
                        ' Grid columns are read as follows: 0 code, 2 description, 3 quantity, 4
                        ' price, 6 discount percent, 8 tax percent and 9 public price. A null cell
                        ' converts to 0.
                        xCodArticulo = Convert.ToString(xfila.Cells(0).Value)

                        xDesArticulo = Convert.ToString(xfila.Cells(2).Value)
                        xCant = Convert.ToDouble(xfila.Cells(3).Value)
                        xPreci = Convert.ToDouble(xfila.Cells(4).Value)
                        xMontoImpuesto = Convert.ToDouble(xfila.Cells(8).Value)
                        xdescuento = Convert.ToDouble(xfila.Cells(6).Value)
                        xPVPPublico = Convert.ToDouble(xfila.Cells(9).Value)

                        ' Gross line amount is price × quantity.
                        xImport = xPreci * xCant

                        ' Despite its name, xMontoGrabable holds the discount amount here and is
                        ' written to B_DESC.
                        xMontoGrabable = xImport * xdescuento / 100

                        If xMontoImpuesto <> 0 Then
                            ' xMontoExento holds the tax amount on the gross value, written to
                            ' B_IMPUESTO.
                            xMontoExento = xImport * xMontoImpuesto / 100

                        ElseIf xMontoImpuesto = 0 Then
                            xMontoExento = 0

                        End If

                        ' Net = gross − discount + tax, all unrounded. For example, 10 × 3 = 30, a
                        ' 10% discount gives 3, 16% tax gives 4.8, so net is 31.8. Tax is taken on
                        ' the gross amount, not on the discounted one.
                        xPvpNeto = xImport - xMontoGrabable + xMontoExento

                        ' Rounding happens after the net is computed, so the stored net can differ
                        ' by a cent from the sum of the stored rounded parts.
                        xImport = Math.Round(xImport, 2)
                        xMontoGrabable = Math.Round(xMontoGrabable, 2)
                        xMontoExento = Math.Round(xMontoExento, 2)
                        xPvpNeto = Math.Round(xPvpNeto, 2)

                        ' Rows with an empty code are skipped. TIPO_DESC is always 0, and the
                        ' currency code and exchange rate come from xCodDivisa and xTasaVigen.
                        If xCodArticulo <> Nothing Then
                            ' COD_SUC is written as innCod_Suc, as in the header. TIPO_PRO
                            ' receives the public price from column 9.
                            Cn.Execute("INSERT INTO SUPRE_1 (COD_SUC,NRO_PRE,COD_ARTI,CAN_ARTI,PRE_ARTI,P_IMPUESTO,B_IMPUESTO,TIPO_DESC,B_DESC,P_DESC,PVP_BRUTO,PVP_NETO,TIPO_SUC,TOTAL_NETO,TIPO_PRO,DES_ARTI,TIPO_DIVI,TASA_CAMB) VALUES ('" & SqlTexto(innCod_Suc) &
                                    "', '" & xUlt_Presu &
                                    "', '" & SqlTexto(xCodArticulo) &
                                    "', '" & xCant &
                                    "', '" & xPreci &
                                    "', '" & xMontoImpuesto &
                                    "', '" & xMontoExento &
                                    "', '" & 0 & "', '" & xMontoGrabable & "', '" & xdescuento &
                                    "', '" & xImport &
                                    "', '" & xPvpNeto &
                                    "', NULL, NULL, '" & xPVPPublico &
                                    "', '" & SqlTexto(xDesArticulo) &
                                    "', '" & SqlTexto(xCodDivisa) &
                                    "', '" & xTasaVigen &
                                    "')")

                        End If

                    Next xfila

                    '    'ESTO ES EL ACTUALIZAR ULTIMO PRESUPUESTO AQUI*/

                    Cn.Execute("UPDATE CONTROL SET ULT_PRESU = '" & (xUlt_Presu) & "' WHERE COD_SUC = '" & SqlTexto(innCod_Suc) & "'")

                    ' Committed only after the CONTROL counter update succeeds, so the saved
                    ' number and ULT_PRESU move together.
                    Cn.CommitTrans()
                    xEnTrans = False

                    xGuardaPr = False

                    ' Printing runs after the commit, with xEnTrans already False. An error here
                    ' leaves the quote saved and the Catch only closes Rs.
                    Call PrintPresu()


                ElseIf PrivINC = "N" Then

                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)


                End If

            Else

                MsgBox("PRESUPUESTO GUARDADO CON ANTERIORIDAD", MsgBoxStyle.Information)

            End If

            ' Closing Rs here lets the next call reopen the shared recordset.
            Rs.Close()

        Catch ex As Exception
            ' Err.Description mirrors the caught exception's message. Rs is closed only if still
            ' open, so errors raised before or after the Open are both handled.
            If xEnTrans Then Cn.RollbackTrans()
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)

        End Try

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value fits inside a quoted SQL literal, for example A'B
    ''' becomes A''B.
    ''' </summary>
    Private Shared Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

End Class
