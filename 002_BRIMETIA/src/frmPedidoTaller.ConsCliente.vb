' Looks up a client by a zero-padded code or by ID number, fills the form's client, advisor and
' pending-order fields, and recomputes the order totals from the item grid. The grid's columns 3
' and 4 are multiplied as price and quantity, with column 6 read as a discount percent, column 8
' as a tax percent and column 7 holding a line total. AutoAcceso checks an entered key, then
' unlocks quantity editing or recomputes a line before calling CalTotaliza, and it settles advisor
' or optometrist changes. Form-level fields such as xCodVended, xAutorizaVendor and xTasaVigen
' carry state between these methods, and each query reuses a form-level recordset that is closed
' before the next Open.
Imports ADODB

Partial Public Class frmPedidoTaller
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the client fields before any query, so a code or ID number that matches no row leaves
    ''' them empty rather than holding the previous client's values.
    ''' </summary>
    Private Sub ConsCliente()
        Dim xPrecio, xCodiDecli As String
        xPrecio = Nothing
        xCodiDecli = Nothing
        xRifClien = Nothing
        xNombrePac = Nothing
        xApelliPac = Nothing
        xCodVended = Nothing
        xCodClient = Nothing
        txtpaciente.Text = Nothing
        Try
            If Len(txtCodigo.Text) = 9 Then
                txtCodigo.Text = txtCodigo.Text
            End If
            ' Left-pads the code with zeros to nine characters, so "123" becomes "000000123". At
            ' most one branch applies because the padded text is nine characters long, which no
            ' later check matches. An empty code stays empty, and a code longer than nine
            ' characters is left unchanged.
            If Len(txtCodigo.Text) = 8 Then
                txtCodigo.Text = "0" + txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 7 Then
                txtCodigo.Text = "00" + txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 6 Then
                txtCodigo.Text = "000" + txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 5 Then
                txtCodigo.Text = "0000" + txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 4 Then
                txtCodigo.Text = "00000" + txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 3 Then
                txtCodigo.Text = "000000" + txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 2 Then
                txtCodigo.Text = "0000000" + txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 1 Then
                txtCodigo.Text = "00000000" + txtCodigo.Text
            End If
            miCodigoClie = txtCodigo.Text
            With Rs
                ' An empty code compares equal to Nothing, so only an empty code box falls back to
                ' searching by ID number from txtCedula.
                If txtCodigo.Text <> Nothing Then
                    ' Single quotes in the value are doubled so that it stays inside the SQL
                    ' string literal.
                    .Open("SELECT *FROM DATOCLIE Where CODIGO = '" & Replace(miCodigoClie, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                Else
                    .Open("SELECT *FROM DATOCLIE Where CED_CLIE = '" & Replace(txtCedula.Text, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                End If
                ' Only the first returned row is read, and with no row the padded code stays in
                ' txtCodigo.
                If Not .EOF Then
                    If Not IsDBNull(.Fields("NOMB_CLIE").Value) Then
                        xNombrePac = .Fields("NOMB_CLIE").Value
                    End If
                    If Not IsDBNull(.Fields("APEL_CLIE").Value) Then
                        xApelliPac = .Fields("APEL_CLIE").Value
                    End If
                    If Not IsDBNull(.Fields("COD_EMP").Value) Then
                        xCodVended = .Fields("COD_EMP").Value
                    End If
                    If Not IsDBNull(.Fields("TIPO_CLIE").Value) Then
                        xTpoClient = .Fields("TIPO_CLIE").Value
                    End If
                    If Not IsDBNull(.Fields("CODIGO").Value) Then
                        xCodClient = .Fields("CODIGO").Value
                    Else
                        xCodClient = Nothing
                    End If
                    If Not IsDBNull(.Fields("TIPO_PRECIO").Value) Then
                        xPrecioOferta = .Fields("TIPO_PRECIO").Value
                    Else
                        xPrecioOferta = 0
                    End If
                    If Not IsDBNull(.Fields("CED_CLIE").Value) Then
                        txtCedula.Text = .Fields("CED_CLIE").Value
                    End If
                    ' Legal-entity clients ("J") take their tax ID and label from the CED_RESP and
                    ' NOMB_RESP columns, while natural persons ("N") clear the label.
                    If xTpoClient = "J" Then
                        xRifClien = .Fields("CED_RESP").Value
                        lblCliente.Text = .Fields("CED_RESP").Value & " " & .Fields("NOMB_RESP").Value
                        cmbTCliente.Text = "Jurídico"
                    Else
                        If xTpoClient = "N" Then
                            cmbTCliente.Text = "Natural"
                            lblCliente.Text = Nothing
                        End If
                    End If
                    ' Builds "ID-first last", for example "12345678-NAME SURNAME".
                    txtpaciente.Text = txtCedula.Text & "-" & xNombrePac & " " & xApelliPac
                    ' Writes back the stored code, so a search by ID number also fills the code
                    ' box.
                    txtCodigo.Text = xCodClient
                End If
                .Close()
            End With
            lblCodClie.Text = "Cod.Cliente: " & xCodClient
            With Rs
                ' Only an employee with STATUS 'A' is shown as the advisor, and if none matches,
                ' cmbAsesor keeps its previous text.
                .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "' and STATUS = 'A'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("COD_EMP").Value) Then
                        xCodVended = .Fields("COD_EMP").Value
                    Else
                        xCodVended = Nothing
                    End If
                    If Not IsDBNull(.Fields("NOMBRE").Value) Then
                        xNomVended = .Fields("NOMBRE").Value
                    Else
                        xNomVended = Nothing
                    End If
                    cmbAsesor.Text = xCodVended & "-" & xNomVended
                End If
                .Close()
            End With
            With Rs
                ' Adds to cmbNroOrden the numbers of this ID's orders whose NRO_CARGA is '0',
                ' newest first. The numeric 0 is concatenated, so the literal becomes '0'.
                .Open("Select *FROM SUORD WHERE CEDULA = '" & Replace(txtCedula.Text, "'", "''") & "' and NRO_CARGA = '" & 0 & "' order by Nro_Orden desc", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                Do While Not .EOF
                    cmbNroOrden.Items.Add(.Fields("NRO_ORDEN").Value)
                    .MoveNext()
                Loop
                .Close()
            End With
        Catch ex As Exception
            ' Err.Description holds the message of the exception caught here, so any failed query
            ' or conversion is shown rather than raised.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sums every grid row into exempt, discount, taxable and tax totals. For price 100, quantity
    ''' 2, discount 10 and tax 16, the gross is 200, the discount 20 and the net 180, giving tax
    ''' 28.80 and a total of 208.80. Tax is rounded to two decimals per row before it is summed.
    ''' </summary>
    Sub CalTotaliza()
        Dim TotDes As Double
        Dim TotExe As Double
        Dim TotGrav As Double
        Dim TotImp As Double

        Dim miCampo As DataGridViewCell
        Dim miFila, miColumna As Integer
        Dim xCodigo As String
        Dim xDesc As Double
        Dim xImpues As Double
        Dim xMontGrav As Double

        Try
            Me.DataGridView1.Focus()
            ' Focus makes the first cell current in .NET but not in Mono, where the grid cleared by
            ' txtCodigo_KeyPress is left with no current cell; it is made current here as well.
            If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
            ' With no rows, CurrentCell stays Nothing and reading its index throws, so the catch
            ' shows the message and the total boxes are left unchanged.
            miCampo = Me.DataGridView1.CurrentCell
            miColumna = miCampo.ColumnIndex
            miFila = miCampo.RowIndex
            For Each Fila As DataGridViewRow In Me.DataGridView1.Rows
                xCodigo = Convert.ToString(Fila.Cells(0).Value)
                xDesc = Convert.ToDouble(Fila.Cells(6).Value)
                xImpues = Convert.ToDouble(Fila.Cells(8).Value)
                xMontGrav = Convert.ToDouble(Fila.Cells(3).Value) * Convert.ToDouble(Fila.Cells(4).Value)
                xDesc = xMontGrav * xDesc / 100
                xMontGrav = xMontGrav - xDesc
                ' A tax rate of exactly 0 marks the row as exempt, and any other rate, negative
                ' included, counts it as taxable.
                If xImpues = 0 Then
                    TotExe = TotExe + xMontGrav
                ElseIf xImpues <> 0 Then
                    TotImp = TotImp + System.Math.Round(xMontGrav * xImpues / 100, 2)
                    TotGrav = TotGrav + xMontGrav

                End If
                TotDes = TotDes + xDesc
            Next

            txtExento.Text = FormatNumber(TotExe, 2)
            txtDescuento.Text = FormatNumber(TotDes, 2)
            txtImpuesto.Text = FormatNumber(TotImp, 2)
            txtGravable.Text = FormatNumber(TotGrav, 2)
            ' The total is the exempt amount plus the taxable amount plus the tax, with the
            ' discount already taken off both amounts.
            txtTotal.Text = FormatNumber(TotExe + TotGrav + TotImp, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sets xTasaVigen from the TASACAM row with the highest ID for xCodDivisa. If xTipoMenda is
    ''' not "x", the rate is matched on MONEDA_DE and shown in lblTasa. If xTipoMenda is "x" and
    ''' sPVP_MonEXT is empty, the rate is matched on MONEDA_A and the label is hidden. Otherwise
    ''' neither xTasaVigen nor the label is touched.
    ''' </summary>
    Sub Mostrar_Tasa()
        Try
            If xTipoMenda <> "x" Then
                lblTasa.Visible = True
                With Rc
                    .Open("Select *from TASACAM Where MONEDA_DE = '" & Replace(xCodDivisa, "'", "''") & "' ORDER BY ID DESC", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    If Not .EOF Then
                        xTasaVigen = .Fields("Divisor").Value
                        ' TriState.False drops the leading zero, so a divisor of 0.5 shows as
                        ' "Tasa a .500".
                        lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3, TriState.False)
                    ElseIf .EOF Then
                        xTasaVigen = 0
                        lblTasa.Visible = False
                    End If
                    .Close()
                End With
            Else
                ' Comparing with Nothing is also true for an empty string.
                If sPVP_MonEXT = Nothing Then
                    xTasaVigen = 0
                    With Rc
                        .Open("Select *from TASACAM Where MONEDA_A = '" & Replace(xCodDivisa, "'", "''") & "' ORDER BY ID DESC", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            xTasaVigen = .Fields("Divisor").Value
                            lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3, TriState.False)
                        ElseIf .EOF Then
                            xTasaVigen = 0
                            lblTasa.Visible = False
                        End If
                        .Close()
                    End With
                    ' Hides the label whether or not a rate was found in this branch.
                    lblTasa.Visible = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Validates the key typed in txtClave against the Clave table, then applies the ACCESO
    ''' permission of that user to the current grid cell. Column 4 is unlocked for editing, and in
    ''' column 7 the line total is recomputed, or the discount is reset to 0 when the user is
    ''' refused.
    ''' </summary>
    Sub AutoAcceso()

        ' Read outside the Try, so callers must make sure the grid has a current cell before
        ' calling.
        Dim miCampo As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim miColumna As Integer = miCampo.ColumnIndex
        Dim CodigoUsuario As String
        Dim miFila As Integer = miCampo.RowIndex
        Dim xPrecio As Double
        Dim xCant As Double
        Dim xMontIva As Double
        Dim xSubTot As Double
        Dim xDesc As Double
        Dim Montot As Double
        Try
            ' ENCRIPTAR is called before the query, which then compares Encripta1 with the Clave
            ' column.
            ENCRIPTAR(txtClave.Text)
            With Rc
                .Open("Select *FROM Clave Where Clave = '" & Replace(Encripta1, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    CodigoUsuario = .Fields("USUARIO").Value
                    With Rx
                        .Open("Select *FROM ACCESO Where Usuario = '" & Replace(CodigoUsuario, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        ' "O" authorizes; "R" or no ACCESO row for the user rejects. Any other
                        ' value leaves xAutorizaVendor as it was.
                        If Not .EOF AndAlso .Fields("AUTDESC").Value = "O" Then
                            If miColumna = 4 Then
                                Me.DataGridView1.Rows(miFila).Cells(4).ReadOnly = False
                            End If
                            If miColumna = 7 Then
                                ' Recomputes the line total with the tax unrounded and only the
                                ' result rounded. For 100 × 2 with a 10% discount and 16% tax, the
                                ' subtotal is 180, the tax 28.8 and 208.8 is stored in column 7.
                                xPrecio = Convert.ToDouble(Me.DataGridView1.Rows(miFila).Cells(3).Value)
                                xCant = Convert.ToDouble(Me.DataGridView1.Rows(miFila).Cells(4).Value)
                                xMontIva = Convert.ToDouble(Me.DataGridView1.Rows(miFila).Cells(8).Value)
                                xDesc = Convert.ToDouble(Me.DataGridView1.Rows(miFila).Cells(6).Value)
                                xDesc = xPrecio * xCant * xDesc / 100
                                xSubTot = (xPrecio * xCant) - xDesc
                                xMontIva = xSubTot * xMontIva / 100
                                Montot = (xSubTot + xMontIva)
                                Montot = System.Math.Round(Montot, 2)
                                Me.DataGridView1.Rows(miFila).Cells(7).Value = Montot
                                CalTotaliza()
                            End If
                            xAutorizaVendor = True
                        ' A refusal locks the quantity cell again, and in column 7 it also sets
                        ' the discount back to 0 so the unauthorized discount is not kept.
                        ElseIf .EOF OrElse .Fields("AUTDESC").Value = "R" Then
                            MsgBox("Usuario no Autorizado", MsgBoxStyle.Critical)
                            Me.DataGridView1.Rows(miFila).Cells(4).ReadOnly = True
                            If miColumna = 7 Then
                                Me.DataGridView1.Rows(miFila).Cells(6).Value = 0
                            End If
                            xAutorizaVendor = False
                        End If
                        .Close()
                    End With
                ' A key with no matching row is treated like a refused user.
                ElseIf .EOF Then
                    MsgBox("Clave no Existe", MsgBoxStyle.Critical)
                    Me.DataGridView1.Rows(miFila).Cells(4).ReadOnly = True
                    If miColumna = 7 Then
                        Me.DataGridView1.Rows(miFila).Cells(6).Value = 0
                    End If

                    xAutorizaVendor = False
                End If
                .Close()
            End With

            ' After a pending advisor change, the new code in xCodVended is loaded if the user was
            ' authorized, and otherwise the advisor is reloaded from xVenMod. Because
            ' xAutorizaVendor is Boolean, exactly one of the two Opens runs.
            If xCambioVendedor = True Then
                With Rs
                    If Not xAutorizaVendor Then
                        .Open("Select *FROM Empl where COD_EMP = '" & Replace(xVenMod, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    End If
                    If xAutorizaVendor Then
                        .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    End If
                    If Not .EOF Then
                        If Not IsDBNull(.Fields("COD_EMP").Value) Then
                            xCodVended = .Fields("COD_EMP").Value
                        Else
                            xCodVended = Nothing
                        End If
                        If Not IsDBNull(.Fields("NOMBRE").Value) Then
                            xNomVended = .Fields("NOMBRE").Value
                        Else
                            xNomVended = Nothing
                        End If
                        cmbAsesor.Text = xCodVended & "-" & xNomVended
                    End If
                    .Close()
                End With
            End If

            ' Follows the same rule for the optometrist, choosing between xCodMedico and xOptMod,
            ' but only the code is updated and nothing is displayed.
            If xCambioOptometr = True Then
                With Rs
                    If Not xAutorizaVendor Then
                        .Open("Select *FROM Empl where COD_EMP = '" & Replace(xOptMod, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    End If
                    If xAutorizaVendor Then
                        .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodMedico, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    End If
                    If Not .EOF Then
                        If Not IsDBNull(.Fields("COD_EMP").Value) Then
                            xCodMedico = .Fields("COD_EMP").Value
                        Else
                            xCodMedico = Nothing
                        End If
                    End If
                    .Close()
                End With
            End If

            Panel5.Visible = False
            ' Clears the key so that the next authorization prompt starts empty.
            txtClave.Text = Nothing
            Me.DataGridView1.Focus()

        Catch ex As Exception
            ' Closes any recordset left open by the failed step, so that the next call's Open on
            ' it does not fail because it is already open.
            If Rx.State = ObjectStateEnum.adStateOpen Then
                Rx.Close()
            End If
            If Rc.State = ObjectStateEnum.adStateOpen Then
                Rc.Close()
            End If
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Appends one empty row at the end of the grid, puts the current cell back on column 0 of the
    ''' row that was current, assigns FormAct and shows frmconsultaInv.
    ''' </summary>
    Sub BusInv()
        Dim miCampo As DataGridViewCell
        Dim miFila, miColumna As Integer
        Try
            Me.DataGridView1.Focus()
            miCampo = Me.DataGridView1.CurrentCell
            miColumna = miCampo.ColumnIndex
            miFila = miCampo.RowIndex
            DataGridView1.Rows.Add(1)
            FormAct = 7
            miCampo = DataGridView1.Rows(miFila).Cells(0)
            Me.DataGridView1.CurrentCell = miCampo
            Me.DataGridView1.Focus()
            frmconsultaInv.Show()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
