' Maintains customer records in the DATOCLIE table through ADODB, driven by the buttons, the
' function keys and the Enter key in the ID box. Pressing Enter in the ID box runs ConsCliente,
' which loads the matching record into the controls, finds the linked vendor and calls ConsOrden
' to total that customer's open orders. Each combo's SelectedIndexChanged handler turns its
' display text into a short code and stores it in a form field (xNacClie, TpoPerso, miBusGen,
' miBusDFi, miBusTVe, miBusTPr, xcodStatus, xCodVended). btGuarda_Click writes those fields into
' the INSERT or UPDATE, so a save sends whatever each field last held. CodClie proposes the next
' nine-digit customer code from CONTROL.ULT_CLIENTE. CedIngrAnt records the key of the loaded
' customer so that a save can move that customer's open SUORD orders to a changed key.
Imports ADODB
Public Class frmcliente
    ''' <summary>
    ''' xNacClie is the one-letter prefix (V, E or P) that is put in front of txtCedula to build the
    ''' CED_CLIE and SUORD.CEDULA keys. TpoPerso is the word saved to NAC_CLIE, and xCodClie holds
    ''' the next code number as text.
    ''' </summary>
    Dim xCodClie, xNacClie, TpoPerso As String

    ''' <summary>
    ''' Holds "M" or "F" for SEXO. It is set by cmbGenero's handler or by a lookup, and it keeps its
    ''' last value while the combo shows other text.
    ''' </summary>
    Dim miBusGen As String = Nothing
    ''' <summary>
    ''' These hold the codes saved to DFISCAL, TIPO_VENTA and TIPO_PRECIO, filled either from a
    ''' loaded record or from the combo handlers. miBusNac is used only inside ConsCliente.
    ''' </summary>
    Dim miBusDFi As String = Nothing, miBusTVe As String = nothing, miBusTPr As Integer = 0, miBusNac As String
    ''' <summary>
    ''' xCodVended is the vendor code saved to COD_EMP. CedIngrAnt is the full prefixed key of the
    ''' customer last loaded, and btGuarda_Click moves that customer's open orders to the new key.
    ''' </summary>
    Dim xCodVended, xcodStatus, xNomVended, CedIngrAnt As String

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example,
    ''' O'Neil becomes O''Neil. Every text value put into the SQL in this form goes through this
    ''' function. The integer miBusTPr, the order number and the dates are concatenated directly.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Splits txtNombre into at most six space-separated words and puts the first part in txtNombre
    ''' and the rest in txtApellido. Button1_Click runs it on whatever txtNombre holds after
    ''' frmValidaRif closes.
    ''' </summary>
    Private Sub ArregloCliente()
        Dim Nn As String = Nothing 'Nombre
        Dim Na As String = Nothing 'Apellido
        Dim cArreglo(5), Caracter As String
        Dim bandera(5) As Boolean
        ' The flags mark which slot is open: False means that slot collects characters. At the
        ' start only slot 0 is open, so the first word goes to cArreglo(0).
        bandera(0) = False
        Try
            For i = 1 To 5
                bandera(i) = True
            Next

            For i = 1 To Len(txtNombre.Text)
                Caracter = Mid(txtNombre.Text, i, 1)

                ' A character that is not a space is added to the single slot whose flag is False.
                If Not Caracter = " " Then
                    If bandera(0) = False Then cArreglo(0) = cArreglo(0) & Caracter
                    If bandera(1) = False Then cArreglo(1) = cArreglo(1) & Caracter
                    If bandera(2) = False Then cArreglo(2) = cArreglo(2) & Caracter
                    If bandera(3) = False Then cArreglo(3) = cArreglo(3) & Caracter
                    If bandera(4) = False Then cArreglo(4) = cArreglo(4) & Caracter
                    If bandera(5) = False Then cArreglo(5) = cArreglo(5) & Caracter
                Else
                    ' Each space closes the open slot and opens the next one. This means
                    ' consecutive or leading spaces advance past a slot and leave it empty.
                    If bandera(0) = False Then
                        bandera(0) = True : bandera(1) = False
                    Else
                        If bandera(1) = False Then
                            bandera(1) = True : bandera(2) = False
                        Else
                            If bandera(2) = False Then
                                bandera(2) = True : bandera(3) = False
                            Else
                                If bandera(3) = False Then
                                    bandera(3) = True : bandera(4) = False
                                Else
                                    If bandera(4) = False Then
                                        bandera(4) = True : bandera(5) = False
                                    Else
                                        ' After the sixth space every flag is True, so characters
                                        ' of a seventh or later word are dropped.
                                        If bandera(5) = False Then
                                            bandera(5) = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' The split depends on the highest slot that was filled. Six words give three names
            ' and three surnames, five give 3+2, four give 2+2, three give 2+1 and two give 1+1.
            ' For example, "ANA MARIA PEREZ" yields txtNombre "ANA MARIA" and txtApellido "PEREZ".
            If Not cArreglo(5) = Nothing Then
                Nn = cArreglo(0) & " " & cArreglo(1) & " " & cArreglo(2)
                Na = cArreglo(3) & " " & cArreglo(4) & " " & cArreglo(5)
            Else
                If Not cArreglo(4) = Nothing Then
                    Nn = cArreglo(0) & " " & cArreglo(1) & " " & cArreglo(2)
                    Na = cArreglo(3) & " " & cArreglo(4)
                Else
                    If Not cArreglo(3) = Nothing Then
                        Nn = cArreglo(0) & " " & cArreglo(1)
                        Na = cArreglo(2) & " " & cArreglo(3)
                    Else
                        If Not cArreglo(2) = Nothing Then
                            Nn = cArreglo(0) & " " & cArreglo(1)
                            Na = cArreglo(2)
                        Else
                            If Not cArreglo(1) = Nothing Then
                                Nn = cArreglo(0)
                                Na = cArreglo(1)
                            Else
                                ' A single word is copied into both the name and the surname.
                                If Not cArreglo(0) = Nothing Then
                                    Nn = cArreglo(0)
                                    Na = cArreglo(0)
                                End If
                            End If

                        End If
                    End If
                End If
            End If

            ' When txtNombre was empty, every slot stays Nothing and both boxes are cleared.
            txtNombre.Text = Nn
            txtApellido.Text = Na

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Proposes the next customer code in txtcodigo. It adds one to CONTROL.ULT_CLIENTE, pads the
    ''' result with zeros to nine digits, and moves one further step if that code already exists in
    ''' DATOCLIE. LimpiarReg and ConsCliente both call it.
    ''' </summary>
    Private Sub CodClie()
        Try

            ' Only the first CONTROL row is read. If the table has no rows, xCodClie keeps the
            ' value it already had.
            Rs.Open("Select *from CONTROL", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("ULT_CLIENTE").Value) Then
                    ' FormatNumber with 0 decimals turns the stored value into text, and adding 1
                    ' converts it back to a number; for example, ULT_CLIENTE 41 gives 42. A NULL
                    ' value starts the numbering at 1.
                    xCodClie = FormatNumber(Rs.Fields("ULT_CLIENTE").Value, 0) + 1
                Else xCodClie = 1
                End If
            End If
            Rs.Close()

            txtcodigo.Enabled = False

            ' Each length check adds enough zeros to reach nine characters, so 42 becomes
            ' "000000042". For a number of nine or more digits none of the checks match, and
            ' txtcodigo keeps its earlier text.
            If Len(xCodClie) = 1 Then
                txtcodigo.Text = "00000000" & xCodClie
            End If
            If Len(xCodClie) = 2 Then
                txtcodigo.Text = "0000000" & xCodClie
            End If
            If Len(xCodClie) = 3 Then
                txtcodigo.Text = "000000" & xCodClie
            End If
            If Len(xCodClie) = 4 Then
                txtcodigo.Text = "00000" & xCodClie
            End If
            If Len(xCodClie) = 5 Then
                txtcodigo.Text = "0000" & xCodClie
            End If
            If Len(xCodClie) = 6 Then
                txtcodigo.Text = "000" & xCodClie
            End If
            If Len(xCodClie) = 7 Then
                txtcodigo.Text = "00" & xCodClie
            End If
            If Len(xCodClie) = 8 Then
                txtcodigo.Text = "0" & xCodClie
            End If

            ' Checks whether the proposed code is already used by a customer.
            Rs.Open("Select *from DATOCLIE where CODIGO = '" & SqlTexto(txtcodigo.Text) & "'", , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                ' When the code is taken, that code is stored as ULT_CLIENTE and the proposal
                ' moves up by one. For example, with 000000042 taken, CONTROL gets 42 and the form
                ' shows 000000043. The new code is not checked again.
                Cn.Execute("Update CONTROL set ULT_CLIENTE = '" & SqlTexto(xCodClie) & "' Where COD_SUC = '" & SqlTexto(Globalvariables.innCod_Suc) & "'")
                xCodClie = xCodClie + 1
                If Len(xCodClie) = 1 Then
                    txtcodigo.Text = "00000000" & xCodClie
                End If
                If Len(xCodClie) = 2 Then
                    txtcodigo.Text = "0000000" & xCodClie
                End If
                If Len(xCodClie) = 3 Then
                    txtcodigo.Text = "000000" & xCodClie
                End If
                If Len(xCodClie) = 4 Then
                    txtcodigo.Text = "00000" & xCodClie
                End If
                If Len(xCodClie) = 5 Then
                    txtcodigo.Text = "0000" & xCodClie
                End If
                If Len(xCodClie) = 6 Then
                    txtcodigo.Text = "000" & xCodClie
                End If
                If Len(xCodClie) = 7 Then
                    txtcodigo.Text = "00" & xCodClie
                End If
                If Len(xCodClie) = 8 Then
                    txtcodigo.Text = "0" & xCodClie
                End If
            End If
            Rs.Close()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the customer whose CED_CLIE matches the ID into the controls and sets the code fields
    ''' that a later save uses. If no customer matches, it proposes a new code instead. It then
    ''' shows the linked active vendor, records the key in CedIngrAnt and refreshes the order
    ''' totals.
    ''' </summary>
    Private Sub ConsCliente()
        Dim miBusCed, miBusNom, miBusApe, miBusDir, miBusTel, miBusFax, miBusEma, miBusRif, miBusEmp, miBusOcu As String
        miBusCed = xNacClie & txtCedula.Text
        ' An ID that starts with "J" is used as it stands. Any other ID gets the nationality
        ' prefix, so "123" with Nacional selected is looked up as "V123".
        If Mid(txtCedula.Text, 1, 1) = "J" Then
            miBusCed = txtCedula.Text
        End If
        Try
            Rs.Open("Select *FROM DATOCLIE WHERE CED_CLIE = '" & SqlTexto(miBusCed) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            ' The EOF state is saved before the fields are read so that the new-customer branch
            ' below can be chosen after the query is closed.
            Dim xNuevo As Boolean = Rs.EOF
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("CODIGO").Value) Then
                    txtcodigo.Text = Rs.Fields("CODIGO").Value
                Else
                    txtcodigo.Text = Nothing
                End If

                ' When a column is NULL, most of these boxes are left unchanged, so text from the
                ' customer shown before can stay visible. Only txtcodigo is cleared on NULL.
                If Not IsDBNull(Rs.Fields("NOMB_CLIE").Value) Then
                    txtNombre.Text = Rs.Fields("NOMB_CLIE").Value
                End If
                If Not IsDBNull(Rs.Fields("APEL_CLIE").Value) Then
                    txtApellido.Text = Rs.Fields("APEL_CLIE").Value
                End If

                If Not IsDBNull(Rs.Fields("OCUPACION").Value) Then
                    txtOcupacion.Text = Rs.Fields("OCUPACION").Value
                End If

                If Not IsDBNull(Rs.Fields("DIRECC1").Value) Then
                    txtDireccion.Text = Rs.Fields("DIRECC1").Value
                End If

                If Not IsDBNull(Rs.Fields("TELE_HAB").Value) Then
                    txtTelefono.Text = Rs.Fields("TELE_HAB").Value
                End If

                If Not IsDBNull(Rs.Fields("TELE_OFI").Value) Then
                    txtFax.Text = Rs.Fields("TELE_OFI").Value
                End If

                If Not IsDBNull(Rs.Fields("E_MAIL").Value) Then
                    txtCorreo.Text = Rs.Fields("E_MAIL").Value
                End If

                If Not IsDBNull(Rs.Fields("CED_RESP").Value) Then
                    txtRif.Text = Rs.Fields("CED_RESP").Value
                End If

                If Not IsDBNull(Rs.Fields("NOMB_RESP").Value) Then
                    txtEmpresa.Text = Rs.Fields("NOMB_RESP").Value
                End If

                If Not IsDBNull(Rs.Fields("NAC_CLIE").Value) Then
                    miBusNac = Rs.Fields("NAC_CLIE").Value
                Else
                    miBusNac = Nothing
                End If

                If Not IsDBNull(Rs.Fields("COD_EMP").Value) Then
                    xCodVended = Rs.Fields("COD_EMP").Value
                Else : xCodVended = Nothing
                End If

                ' Only the first three letters of NAC_CLIE count. They match the words VENEZOLANO,
                ' EXTRANJERO and PASAPORTE that cmbtipoclie's handler stores in TpoPerso for
                ' saving, and any other value falls back to Nacional/V.
                miBusNac = Mid(miBusNac, 1, 3)
                If miBusNac = "VEN" Then
                    cmbtipoclie.Text = "Nacional"
                    xNacClie = "V"
                Else
                    If miBusNac = "EXT" Then
                        cmbtipoclie.Text = "Extranjero Residenciado"
                        xNacClie = "E"
                    Else
                        If miBusNac = "PAS" Then
                            cmbtipoclie.Text = "Extranjero Pasaporte"
                            xNacClie = "P"
                        Else
                            cmbtipoclie.Text = "Nacional"
                            xNacClie = "V"
                        End If
                    End If
                End If

                If Not IsDBNull(Rs.Fields("SEXO").Value) Then
                    miBusGen = Rs.Fields("SEXO").Value
                Else
                    miBusGen = Nothing
                End If
                ' A SEXO value other than M or F leaves cmbGenero as it was, while miBusGen still
                ' takes the stored value.
                If miBusGen = "M" Then
                    cmbGenero.Text = "Hombre"
                End If
                If miBusGen = "F" Then
                    cmbGenero.Text = "Mujer"
                End If

                If Not IsDBNull(Rs.Fields("DFISCAL").Value) Then
                    miBusDFi = Rs.Fields("DFISCAL").Value
                Else
                    miBusDFi = Nothing
                End If
                If miBusDFi = "O" Then
                    cmbDenoFiscal.Text = "Contribuyente Ordinario"
                End If
                If miBusDFi = "F" Then
                    cmbDenoFiscal.Text = "Contribuyente Formal"
                End If
                If miBusDFi = "E" Then
                    cmbDenoFiscal.Text = "Exonerado"
                End If

                If Not IsDBNull(Rs.Fields("TIPO_VENTA").Value) Then
                    miBusTVe = Rs.Fields("TIPO_VENTA").Value
                Else
                    miBusTVe = Nothing
                End If
                If miBusTVe = "A" Then
                    cmbTipoven.Text = "Detal"
                End If
                If miBusTVe = "B" Then
                    cmbTipoven.Text = "Crédito"
                End If

                ' A NULL TIPO_PRECIO is treated as 1, which displays "Mayor 1". Values outside 0
                ' to 3 leave cmbPrecio unchanged.
                If Not IsDBNull(Rs.Fields("TIPO_PRECIO").Value) Then
                    miBusTPr = Rs.Fields("TIPO_PRECIO").Value
                Else
                    miBusTPr = 1
                End If
                If miBusTPr = 0 Then
                    cmbPrecio.Text = "Libre"
                End If
                If miBusTPr = 1 Then
                    cmbPrecio.Text = "Mayor 1"
                End If
                If miBusTPr = 2 Then
                    cmbPrecio.Text = "Mayor 2"
                End If
                If miBusTPr = 3 Then
                    cmbPrecio.Text = "Mayor 3"
                End If

                If Not IsDBNull(Rs.Fields("STATUS_CLIEN").Value) Then
                    xcodStatus = Rs.Fields("STATUS_CLIEN").Value
                Else
                    xcodStatus = "A"
                End If

                If xcodStatus = "A" Then
                    cmbstatus.Text = "Activo"
                Else
                    If xcodStatus = "I" Then
                        cmbstatus.Text = "Inactivo"
                    Else
                        If xcodStatus = "S" Then
                            cmbstatus.Text = "Suspendido"
                        End If
                    End If
                End If

            End If
            Rs.Close()
            ' An ID with no record is a new customer: the next code is proposed, as LimpiarReg does.
            If xNuevo Then CodClie()

            ' An existing record with an empty CODIGO gets the next code. That code is written
            ' into DATOCLIE and CONTROL at once, without waiting for a save.
            If txtcodigo.Text = Nothing Then
                CodClie()
                Cn.Execute("Update DATOCLIE set CODIGO = '" & SqlTexto(txtcodigo.Text) & "' Where CED_CLIE = '" & SqlTexto(miBusCed) & "'")
                Cn.Execute("Update CONTROL set ULT_CLIENTE = '" & SqlTexto(xCodClie) & "' Where COD_SUC = '" & SqlTexto(Globalvariables.innCod_Suc) & "'")
            End If


            ' The vendor appears only when the COD_EMP in the record belongs to an active
            ' employee. Otherwise cmdVendedor keeps its current text, while xCodVended keeps the
            ' code read from the record.
            Rs.Open("Select *FROM Empl where COD_EMP = '" & SqlTexto(xCodVended) & "' and STATUS = 'A'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("COD_EMP").Value) Then
                    xCodVended = Rs.Fields("COD_EMP").Value
                Else : xCodVended = Nothing
                End If
                If Not IsDBNull(Rs.Fields("NOMBRE").Value) Then
                    xNomVended = Rs.Fields("NOMBRE").Value
                Else : xNomVended = Nothing
                End If
                cmdVendedor.Text = xCodVended & "-" & xNomVended
            End If
            Rs.Close()

            ' Keeps the key as it was loaded so that btGuarda_Click can find this customer's
            ' orders even after the ID or the nationality is changed.
            CedIngrAnt = miBusCed

            ' The order summary runs for both found and new customers. For a new ID it normally
            ' shows zeros.
            ConsOrden()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Counts and totals the open orders (STATUS_VTAS 'A') for the prefixed ID, split between
    ''' retail (CON_VENT "A") and credit (CON_VENT "B"). It shows the number of orders, the sum of
    ''' MON_VEN and the sum of SALDO for each group.
    ''' </summary>
    Private Sub ConsOrden()
        ' This local variable hides the form field of the same name, so reading CON_VENT here
        ' leaves the TIPO_VENTA code used by the save unchanged.
        Dim miBusTVe As String
        Dim CantOrdD As Integer = 0, SumOrd As Double = Nothing
        Dim CanOrdC As Integer = 0, SumOrdC As Double = Nothing
        Dim MonTotAcum As Double = Nothing
        Dim MonTot As Double = Nothing
        Try
            Rs.Open("SELECT *FROM SUORD WHERE CEDULA = '" & SqlTexto(xNacClie & txtCedula.Text) & "' AND STATUS_VTAS = 'A'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            Do While Not Rs.EOF
                ' An order with a NULL CON_VENT is counted as retail.
                If Not IsDBNull(Rs.Fields("CON_VENT").Value) Then
                    miBusTVe = Rs.Fields("CON_VENT").Value
                Else
                    miBusTVe = "A"
                End If
                If miBusTVe = "A" Then
                    CantOrdD = CantOrdD + 1
                    SumOrd = SumOrd + Rs.Fields("MON_VEN").Value
                    MonTotAcum = MonTotAcum + Rs.Fields("SALDO").Value
                Else
                    ' Orders whose CON_VENT is neither A nor B are left out of both groups.
                    If miBusTVe = "B" Then
                        CanOrdC = CanOrdC + 1
                        SumOrdC = SumOrdC + Rs.Fields("MON_VEN").Value
                        MonTot = MonTot + Rs.Fields("SALDO").Value
                    End If
                End If
                Rs.MoveNext()
            Loop
            Rs.Close()

            ' For example, two retail orders with MON_VEN 100 and 50 and SALDO 0 and 20 show count
            ' 2, sales 150.00 and balance 20.00.
            txtCanDetal.Text = CantOrdD : txtCanCred.Text = CanOrdC
            txtVtaDetal.Text = FormatNumber(SumOrd, 2)
            txtVtaCred.Text = FormatNumber(SumOrdC, 2)
            txtSalDetal.Text = FormatNumber(MonTotAcum, 2)
            txtSalCred.Text = FormatNumber(MonTot, 2)

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new customer. It proposes the next code through CodClie, sets the
    ''' default combo texts, empties the inputs and zeroes the credit and summary boxes.
    ''' </summary>
    Private Sub LimpiarReg()
        Call StaRecorset()
        ' The proposal comes before the fields are cleared, so the form opens showing the next
        ' available code.
        Call CodClie()
        cmbtipoclie.Text = "Nacional"
        cmbstatus.Text = "Activo"
        cmbDenoFiscal.Text = "Contribuyente Ordinario"
        cmbTipoven.Text = "Detal"
        cmbPrecio.Text = "Mayor 1"
        Label24.Text = Globalvariables.innCod_Suc
        txtCedula.Text = Nothing : txtNombre.Text = Nothing : txtApellido.Text = Nothing : cmbGenero.Text = Nothing
        ' The masked phone boxes take "" (a MaskedTextBox under Mono fails on Nothing).
        txtOcupacion.Text = Nothing : txtTelefono.Text = "" : txtFax.Text = "" : txtCorreo.Text = Nothing
        txtRif.Text = Nothing : txtEmpresa.Text = Nothing : txtDireccion.Text = Nothing
        ' Clearing the loaded key means a save after this point no longer targets the orders of
        ' the customer shown before.
        CedIngrAnt = Nothing
        txtDiacred.Text = 0 : txtIva.Text = 0 : txtIslr.Text = 0 : txtLimitecred.Text = 0 : txtCanDetal.Text = 0
        txtCanCred.Text = 0 : txtVtaDetal.Text = FormatNumber(0, 2) : txtVtaCred.Text = FormatNumber(0, 2)
        txtSalDetal.Text = FormatNumber(0, 2) : txtSalCred.Text = FormatNumber(0, 2)
        txtCedula.Focus()
    End Sub

    Private Sub frmcliente_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        ' The keys shown on the buttons run the same actions.
        If e.KeyCode = Keys.Escape Then
            btSalir_Click(sender, e)
        ElseIf e.KeyCode = Keys.F2 Then
            btNuevo_Click(sender, e)
        ElseIf e.KeyCode = Keys.F3 Then
            btBusClie_Click(sender, e)
        ElseIf e.KeyCode = Keys.F8 Then
            ' F8 goes through the same privilege check and confirmation as the delete button.
            btEliminar_Click(sender, e)
        ElseIf e.KeyCode = Keys.F11 Then
            btImprime_Click(sender, e)
        ElseIf e.KeyCode = Keys.F12 Then
            btGuarda_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Connects, resets the form, fills it to the size of the primary screen and loads the list of
    ''' active vendors into cmdVendedor.
    ''' </summary>
    Private Sub frmcliente_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ConectADO()
        Call LimpiarReg()
        ' Unchecking at load means the first click that checks RadioButton1 raises its
        ' CheckedChanged handler.
        RadioButton1.Checked = False
        Dim xAnchoPantalla As Integer = Screen.PrimaryScreen.Bounds.Width
        Dim xAltoPantalla As Integer = Screen.PrimaryScreen.Bounds.Height

        Me.Size = New Size(xAnchoPantalla, xAltoPantalla)

        Try
            ' The employee with code '00003' is left out, and codes are listed in descending
            ' order.
            Rs.Open("Select *from EMPL where STATUS = 'A'  and cod_emp <> '00003' order By COD_EMP DESC", , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            Do While Not Rs.EOF
                If Not IsDBNull(Rs.Fields("COD_EMP").Value) Then
                    xCodVended = Rs.Fields("COD_EMP").Value
                Else : xCodVended = Nothing
                End If

                If Not IsDBNull(Rs.Fields("NOMBRE").Value) Then
                    xNomVended = Rs.Fields("NOMBRE").Value
                Else : xNomVended = Nothing
                End If
                cmdVendedor.Items.Add(xCodVended & "-" & xNomVended)

                Rs.MoveNext()
            Loop
            Rs.Close()

            ' After the loop, the two fields hold the last row read, which is the lowest code.
            ' That vendor becomes the default selection. With no rows, the text is just "-".
            cmdVendedor.Text = xCodVended & "-" & xNomVended

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNuevo.Click
        Call LimpiarReg()
    End Sub

    ''' <summary>
    ''' Saves the form. It inserts a record when txtcodigo is not in DATOCLIE and updates it
    ''' otherwise, depending on the user's privileges, then writes an audit row. Next it moves the
    ''' loaded customer's open orders to the current key, and finally clears the form.
    ''' </summary>
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        ' And evaluates both sides, so ValidateChildren always runs the Validated handlers below
        ' and refreshes every error icon before the empty-field check decides whether to stop. The
        ' fax box is not required.
        If Me.ValidateChildren And (txtNombre.Text = Nothing Or txtApellido.Text = Nothing Or txtDireccion.Text = Nothing Or txtCedula.Text = Nothing Or txtTelefono.Text = "(    )   -" Or cmbGenero.Text = Nothing) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Exit Sub '	Revisar campos obligatorios
        End If

        Dim miNacClie, TiPer As String : miNacClie = Nothing
        Dim MiTelOfi As String
        Dim delicl As Integer

        ' NAC_CLIE gets TpoPerso on both insert and update.
        MiTelOfi = TpoPerso
        ' TIPO_CLIE is "J" when a RIF is entered and "N" otherwise.
        If txtRif.Text = Nothing Then
            miNacClie = "N"
        End If
        If Not txtRif.Text = Nothing Then
            miNacClie = "J"
        End If

        Try
            ' The code decides the branch: a code not yet in DATOCLIE is inserted and an existing
            ' one is updated.
            Rs.Open("SELECT *FROM DATOCLIE WHERE CODIGO = '" & SqlTexto(txtcodigo.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Rs.EOF Then
                ' The privilege must be exactly "Y" to insert. With "N" the user sees a message,
                ' and any other value skips the insert without a message.
                If Globalvariables.PrivINC = "Y" Then
                    Cn.Execute("INSERT INTO DATOCLIE (COD_SUC,CED_CLIE,NAC_CLIE,NOMB_CLIE,APEL_CLIE,DIRECC1,TELE_HAB,TELE_OFI,SEXO,OCUPACION,TIPO_CLIE," &
                               "FECH_ING,CED_RESP,NOMB_RESP,E_MAIL,COD_EMP,CODIGO,DFISCAL,TIPO_VENTA,DIAS_CREDITO,LIMITE_CREDITO,TIPO_PRECIO,RISLR,RIVA,STATUS_CLIEN)" &
                               "VALUES('" & SqlTexto(Label24.Text) & "','" & SqlTexto(xNacClie & txtCedula.Text) & "','" & SqlTexto(MiTelOfi) & "','" & SqlTexto(txtNombre.Text) & "','" & SqlTexto(txtApellido.Text) & "','" &
                               SqlTexto(txtDireccion.Text) & "','" & SqlTexto(txtTelefono.Text) & "','" & SqlTexto(txtFax.Text) & "','" &
                               SqlTexto(miBusGen) & "','" & SqlTexto(txtOcupacion.Text) & "','" & SqlTexto(miNacClie) & "','" & Today & "','" & SqlTexto(txtRif.Text) & "','" &
                               SqlTexto(txtEmpresa.Text) & "','" & SqlTexto(txtCorreo.Text) & "','" & SqlTexto(xCodVended) & "','" &
                               SqlTexto(txtcodigo.Text) & "','" & SqlTexto(miBusDFi) & "','" & SqlTexto(miBusTVe) & "','" & SqlTexto(txtDiacred.Text) & "','" & SqlTexto(txtLimitecred.Text) & "','" & miBusTPr & "','" &
                               SqlTexto(txtIslr.Text) & "','" & SqlTexto(txtIva.Text) & "','" & SqlTexto(xcodStatus) & "')")
                    ' Stores the number behind the proposed code as the last one used. xCodClie
                    ' comes from the most recent CodClie call.
                    Cn.Execute("Update CONTROL set ULT_CLIENTE = '" & SqlTexto(xCodClie) & "' Where COD_SUC = '" & SqlTexto(Globalvariables.innCod_Suc) & "'")

                    ' The audit row records the form caption as the process, the customer code in
                    ' TIPO and the ID without prefix in NRO_TRANSACCION, stamped with today's date
                    ' and the current time.
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & _
                               SqlTexto(Text) & "','REGISTRO NUEVO','" & SqlTexto(txtcodigo.Text) & "','" & SqlTexto(txtCedula.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Date.Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" &
                               SqlTexto(Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu) & "')")

                Else
                    If Globalvariables.PrivINC = "N" Then
                        MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                    End If
                End If
            Else
                If Not Rs.EOF Then
                    If Globalvariables.PrivMOD = "Y" Then
                        ' CED_CLIE is rewritten too, so changing the ID or the nationality of a
                        ' loaded customer changes its key in place under the same CODIGO.
                        Cn.Execute("UPDATE DATOCLIE SET CED_CLIE = '" & SqlTexto(xNacClie & txtCedula.Text) & "', NAC_CLIE = '" & SqlTexto(TpoPerso) & "', NOMB_CLIE = '" & SqlTexto(txtNombre.Text) & "', APEL_CLIE = '" & SqlTexto(txtApellido.Text) & "', " &
                               "DIRECC1 = '" & SqlTexto(txtDireccion.Text) & "', TELE_HAB = '" & SqlTexto(txtTelefono.Text) & "', TELE_OFI = '" & SqlTexto(txtFax.Text) & "', SEXO = '" & SqlTexto(miBusGen) & "', " &
                               "OCUPACION = '" & SqlTexto(txtOcupacion.Text) & "', TIPO_CLIE = '" & SqlTexto(miNacClie) & "', CED_RESP = '" & SqlTexto(txtRif.Text) & "', NOMB_RESP = '" & SqlTexto(txtEmpresa.Text) & "', " &
                               "E_MAIL = '" & SqlTexto(txtCorreo.Text) & "', COD_EMP = '" & SqlTexto(xCodVended) & "', DFISCAL = '" & SqlTexto(miBusDFi) & "', TIPO_VENTA = '" & SqlTexto(miBusTVe) & "', DIAS_CREDITO = '" & SqlTexto(txtDiacred.Text) & "', " &
                               "LIMITE_CREDITO = '" & SqlTexto(txtLimitecred.Text) & "', TIPO_PRECIO = '" & miBusTPr & "', RISLR = '" & SqlTexto(txtIslr.Text) & "', RIVA = '" & SqlTexto(txtIva.Text) & "', STATUS_CLIEN = '" & SqlTexto(xcodStatus) & "' " &
                               "WHERE CODIGO = '" & SqlTexto(txtcodigo.Text) & "'")

                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & _
                                   SqlTexto(Text) & "','REGISTRO MODIFICADO','" & SqlTexto(txtcodigo.Text) & "','" & SqlTexto(txtCedula.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Date.Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" &
                                   SqlTexto(Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu) & "')")
                    Else
                        If Globalvariables.PrivMOD = "N" Then
                            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                        End If
                    End If
                End If
            End If
            Rs.Close()

            ' Each open order still stored under the loaded key gets the current key, one order at
            ' a time by NRO_ORDEN. For example, a customer loaded as V123 and saved as E123 takes
            ' its open orders along. This step runs only with the modify privilege, and it runs
            ' after inserts as well as updates.
            Rs.Open("SELECT *FROM SUORD WHERE CEDULA = '" & SqlTexto(CedIngrAnt) & "' AND STATUS_VTAS = 'A'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            Do While Not Rs.EOF
                If Globalvariables.PrivMOD = "Y" Then
                    delicl = Rs.Fields("NRO_ORDEN").Value
                    Cn.Execute("UPDATE SUORD SET CEDULA = '" & SqlTexto(xNacClie & txtCedula.Text) & "' WHERE CEDULA = '" & SqlTexto(CedIngrAnt) & "' AND NRO_ORDEN = '" & delicl & "'")
                End If
                Rs.MoveNext()
            Loop
            Rs.Close()

            ' The form clears whenever either privilege is "Y", whichever branch ran above.
            If Globalvariables.PrivMOD = "Y" Or Globalvariables.PrivINC = "Y" Then
                Call LimpiarReg()
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the personal ID through frmValidaRif by passing it through Globalvariables with
    ''' FormActSeniat set to 3, then splits the resulting name into name and surname.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim xC As Boolean

        Try
            Globalvariables.xVarP_Rif = Nothing
            Globalvariables.xValCedClie = Nothing
            xC = False
            Globalvariables.FormActSeniat = 3

            Globalvariables.xValCedClie = txtCedula.Text
            Globalvariables.xValNacClie = xNacClie
            ' The check depends only on the nationality prefix. Once cmbtipoclie's handler has
            ' run, the prefix is always V, E or P, so the dialog opens for any typed digits.
            If Globalvariables.xValNacClie = "V" Or Globalvariables.xValNacClie = "E" Or Globalvariables.xValNacClie = "P" Then
                xC = True
            Else : xC = False
            End If

            If xC = True Then
                frmValidaRif.ShowDialog()
            End If

            If xC = False Then
                MsgBox("Formato de Cédula incorrecto, Ejemplo: V00000000, E00000000, P00000000", MsgBoxStyle.Information)
            Else
                ' ArregloCliente runs after the dialog closes, using whatever txtNombre holds at
                ' that moment.
                ArregloCliente()
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the RIF through frmValidaRif. It requires a leading V, J or G followed by a character
    ''' that is not a space, dash or dot, and passes the joined value in xVarP_Rif.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim xC As Boolean

        Try
            Globalvariables.xVarP_Rif = Nothing
            xC = False
            Globalvariables.FormActSeniat = 3

            ' The first character is the type letter and the rest is the number. Mid with the full
            ' length simply returns everything from position 2 onward.
            Globalvariables.xValNacClie = Mid(txtRif.Text, 1, 1)

            Globalvariables.xValCedClie = Mid(txtRif.Text, 2, Len(txtRif.Text))

            If Globalvariables.xValNacClie = "V" Or Globalvariables.xValNacClie = "J" Or Globalvariables.xValNacClie = "G" Then
                xC = True
            Else : xC = False
            End If

            ' Rejects separators right after the letter, so "J-1234" and "J 1234" fail while
            ' "J1234" passes.
            If Mid(Globalvariables.xValCedClie, 1, 1) = " " Or Mid(Globalvariables.xValCedClie, 1, 1) = "-" Or Mid(Globalvariables.xValCedClie, 1, 1) = "." Then
                xC = False
            End If

            If xC = True Then
                ' For example, "J123456789" is passed whole as xVarP_Rif, and xValCedClie is
                ' emptied so the dialog works from the RIF only.
                Globalvariables.xVarP_Rif = Globalvariables.xValNacClie & Globalvariables.xValCedClie
                Globalvariables.xValCedClie = Nothing
                frmValidaRif.ShowDialog()
            End If

            If xC = False Then
                MsgBox("Formato de Rif incorrecto, Ejemplo: J00000000, V00000000, G00000000", MsgBoxStyle.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the customer search with FormAct set to 3, then returns focus to the ID box so that
    ''' Enter can load a result.
    ''' </summary>
    Private Sub btBusClie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusClie.Click
        Globalvariables.FormAct = 3
        frmConsultaCliente.ShowDialog()
        txtCedula.Focus()
    End Sub
    ''' <summary>
    ''' The report receives the full prefixed key, the same one used for CED_CLIE.
    ''' </summary>
    Private Sub btImprime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprime.Click
        With rpFichaCliente
            .txtCedClie.Text = xNacClie & txtCedula.Text
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Opens the credit-invoice items form for the current customer. It refuses to open when the ID
    ''' box is empty.
    ''' </summary>
    Private Sub btItemFac_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btItemFac.Click
        Try
            If txtCedula.Text = Nothing Then
                MsgBox("Seleccione CLiente", MsgBoxStyle.Information)
            Else
                With frmItemFacCred
                    ' A company name, when present, takes priority for the caption, shown with its
                    ' RIF; otherwise the ID and the person's name are used.
                    If Not txtEmpresa.Text = Nothing Then
                        .txtCliente.Text = "(" & txtcodigo.Text & ") - " & txtRif.Text & " " & txtEmpresa.Text
                    Else
                        .txtCliente.Text = "(" & txtcodigo.Text & ") - " & txtCedula.Text & " " & txtNombre.Text & " " & txtApellido.Text
                    End If

                    .lblCodigo.Text = txtcodigo.Text
                    .txtCliente.Enabled = False
                    .ShowDialog()
                End With

            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' The form is reset before closing, so CodClie runs its CONTROL queries once more on the way
    ''' out.
    ''' </summary>
    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Call LimpiarReg()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deletes the customer by CODIGO. This requires the delete privilege set to "Y", a Yes
    ''' confirmation and no open SUORD orders under the prefixed key. The audit row is written
    ''' before the delete, and the form is then reset.
    ''' </summary>
    Private Sub btEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEliminar.Click
        Dim objecto As DialogResult
        Try
            If Globalvariables.PrivELI = "Y" Then
                objecto = MessageBox.Show("Realmente desea eliminar el registro?", " Eliminando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If objecto = vbYes Then
                    ' Any open order blocks the delete. The user is told, and the record stays.
                    Rx.Open("Select *from SUORD where CEDULA = '" & SqlTexto(xNacClie & txtCedula.Text) & "' and STATUS_VTAS = 'A'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    If Rx.EOF Then
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & _
                                   SqlTexto(Text) & "','REGISTRO ELIMINADO','" & SqlTexto(txtcodigo.Text) & "','" & SqlTexto(txtCedula.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Date.Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" &
                                   SqlTexto(Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu) & "')")

                        Cn.Execute("DELETE FROM DATOCLIE WHERE CODIGO = '" & SqlTexto(txtcodigo.Text) & "'")
                        Call LimpiarReg()
                    Else
                        MsgBox("Cliente posee venta Abierta", MsgBoxStyle.Information)
                    End If
                    Rx.Close()
                End If
            Else
                If Globalvariables.PrivELI = "N" Then
                    MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Maps the tax type text to O, F or E for DFISCAL. Text that matches none of them keeps the
    ''' previous code. The gender, sale type and price handlers below follow the same pattern for
    ''' their own codes.
    ''' </summary>
    Private Sub cmbDenoFiscal_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbDenoFiscal.SelectedIndexChanged
        If cmbDenoFiscal.Text = "Contribuyente Ordinario" Then
            miBusDFi = "O"
        Else
            If cmbDenoFiscal.Text = "Contribuyente Formal" Then
                miBusDFi = "F"
            Else
                If cmbDenoFiscal.Text = "Exonerado" Then
                    miBusDFi = "E"
                End If

            End If
        End If
    End Sub

    Private Sub cmbGenero_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbGenero.SelectedIndexChanged
        If cmbGenero.Text = "Hombre" Then
            miBusGen = "M"
        Else
            If cmbGenero.Text = "Mujer" Then
                miBusGen = "F"
            End If
        End If
    End Sub

    Private Sub cmbTipoven_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoven.SelectedIndexChanged
        If cmbTipoven.Text = "Detal" Then
            miBusTVe = "A"
        Else
            If cmbTipoven.Text = "Crédito" Then
                miBusTVe = "B"
            End If
        End If
    End Sub

    Private Sub cmbPrecio_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPrecio.SelectedIndexChanged
        If cmbPrecio.Text = "Libre" Then
            miBusTPr = 0
        Else
            If cmbPrecio.Text = "Mayor 1" Then
                miBusTPr = 1
            Else
                If cmbPrecio.Text = "Mayor 2" Then
                    miBusTPr = 2
                Else
                    If cmbPrecio.Text = "Mayor 3" Then
                        miBusTPr = 3
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the ID label, the one-letter key prefix and the NAC_CLIE word together. The word's
    ''' first three letters are what ConsCliente matches when reading NAC_CLIE back.
    ''' </summary>
    Private Sub cmbtipoclie_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtipoclie.SelectedIndexChanged
        If cmbtipoclie.Text = "Nacional" Then
            Label4.Text = "Cédula"
            xNacClie = "V"
            TpoPerso = "VENEZOLANO"
        Else
            If cmbtipoclie.Text = "Extranjero Residenciado" Then
                Label4.Text = "Nacionalizado"
                xNacClie = "E"
                TpoPerso = "EXTRANJERO"
            Else
                If cmbtipoclie.Text = "Extranjero Pasaporte" Then
                    Label4.Text = "Pasaporte"
                    xNacClie = "P"
                    TpoPerso = "PASAPORTE"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes the first five characters of "code-name" as the vendor code, which relies on the codes
    ''' in the list being exactly five characters long.
    ''' </summary>
    Private Sub cmdVendedor_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVendedor.SelectedIndexChanged
        xCodVended = Mid(Me.cmdVendedor.Text, 1, 5)
    End Sub

    Private Sub cmbstatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbstatus.SelectedIndexChanged
        xcodStatus = Mid(Me.cmbstatus.Text, 1, 1)
    End Sub

    ''' <summary>
    ''' The Enter check reads e.KeyChar after both helper calls, so anything they change in it
    ''' decides whether the lookup runs.
    ''' </summary>
    Private Sub txtCedula_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCedula.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
        If e.KeyChar = Chr(13) Then
            Call ConsCliente()
        End If
    End Sub

    Private Sub cmbGenero_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbGenero.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtNombre_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNombre.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtApellido_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtApellido.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtOcupacion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOcupacion.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtTelefono_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTelefono.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' An empty message removes the control's error icon and a non-empty one sets it.
    ''' btGuarda_Click's warning about red icons refers to these. The following handlers do the same
    ''' for their own fields.
    ''' </summary>
    Private Sub txtNombre_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombre.Validated
        Dim Campo As TextBox = sender
        If Not Campo.Text = Nothing Then
            ErrorIco.SetError(Campo, "")
        Else
            ErrorIco.SetError(Campo, "Ingrese Nombre de cliente, este datos es obligatorio")
        End If
    End Sub

    Private Sub txtApellido_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApellido.Validated
        Dim Campo As TextBox = sender
        If Not Campo.Text = Nothing Then
            ErrorIco.SetError(Campo, "")
        Else
            ErrorIco.SetError(Campo, "Ingrese Apellido de cliente, este datos es obligatorio")
        End If
    End Sub

    Private Sub txtDireccion_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDireccion.Validated
        Dim Campo As TextBox = sender
        If Not Campo.Text = Nothing Then
            ErrorIco.SetError(Campo, "")
        Else
            ErrorIco.SetError(Campo, "Ingrese dirección de cliente, este datos es obligatorio")
        End If
    End Sub

    Private Sub txtCedula_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCedula.Validated
        Dim Campo As TextBox = sender
        If Not Campo.Text = Nothing Then
            ErrorIco.SetError(Campo, "")
        Else
            ErrorIco.SetError(Campo, "Ingrese cédula de cliente, este datos es obligatorio")
        End If
    End Sub

    ''' <summary>
    ''' The masked phone box counts as empty when its text equals the bare mask pattern, the same
    ''' text btGuarda_Click checks.
    ''' </summary>
    Private Sub txtTelefono_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTelefono.Validated
        Dim Campo As MaskedTextBox = sender
        If Not Campo.Text = "(    )   -" Then
            ErrorIco.SetError(Campo, "")
        Else
            ErrorIco.SetError(Campo, "Ingrese teléfono de cliente, este datos es obligatorio")
        End If
    End Sub

    Private Sub cmbGenero_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbGenero.Validated
        Dim Campo As ComboBox = sender
        If Not Campo.Text = Nothing Then
            ErrorIco.SetError(Campo, "")
        Else
            ErrorIco.SetError(Campo, "Ingrese genero de cliente, este datos es obligatorio")
        End If
    End Sub

    Private Sub txtCedula_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCedula.TextChanged

    End Sub

    ''' <summary>
    ''' Setting Checked back to False raises CheckedChanged again, so each click that checks the
    ''' button runs the lookup twice before it settles unchecked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ConsCliente()
        RadioButton1.Checked = False
    End Sub

    Private Sub txtNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNombre.TextChanged

    End Sub
End Class
