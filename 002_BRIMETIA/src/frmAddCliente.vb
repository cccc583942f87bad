''' <summary>
''' Form for looking up, adding or updating a client record in the DATOCLIE table, in either a
''' natural-person mode ("N") or a legal-entity mode ("J") chosen by two radio buttons. Loading the
''' form and switching mode both run Busca_Cliente, which fills the boxes from the database and,
''' when the record has no code yet, assigns the next one through CodClie and CONTROL.ULT_CLIENTE.
''' Every query goes through the one shared recordset Rs on the connection Cn, so each method closes
''' Rs before another method opens it. btAddClie_Click splits the name, then either hands the data
''' back to a quote form or inserts or updates the row. salir passes the code back to the calling
''' form, clears the boxes and closes.
''' </summary>
Public Class frmAddCliente
    ''' <summary>
    ''' Client type: "N" for natural person, "J" for legal entity; set only by the two radio-button
    ''' handlers and read by Busca_Cliente and btAddClie_Click.
    ''' </summary>
    Dim xTpoCliente As String
    ''' <summary>
    ''' Last code computed by CodClie or ValRegCodsigoClie, unpadded (for example "42");
    ''' btAddClie_Click writes it to CONTROL.ULT_CLIENTE after an insert.
    ''' </summary>
    Dim xCodClie As String
    ''' <summary>
    ''' CED_RESP of the record last loaded in natural mode; in legal mode Busca_Cliente shows it in
    ''' the ID box.
    ''' </summary>
    Dim xIdRif As String
    ''' <summary>
    ''' ID number of the client in hand, loaded from CED_CLIE or copied from the ID box;
    ''' ValRegCodsigoClie and btAddClie_Click rely on it.
    ''' </summary>
    Dim xIdCed As String

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted SQL literal; for example
    ''' O'Brien becomes O''Brien. Each text value built into the queries below passes through it.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Reads the last client number for the current branch from CONTROL, adds one and shows it
    ''' zero-padded to nine characters in txtCodigo.
    ''' </summary>
    Private Sub CodClie()
        Try
            Rs.Open("Select *from CONTROL where Cod_Suc = '" & SqlTexto(innCod_Suc) & "'", Cn)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields!ULT_CLIENTE.Value) Then
                    ' A text column comes back as a string; the "+ 1" below converts it to a
                    ' number. For example "41" gives 42.
                    xCodClie = Rs.Fields!ULT_CLIENTE.Value
                    If xCodClie = Nothing Then
                        xCodClie = 0
                    End If
                    xCodClie = FormatNumber(xCodClie, 0) + 1
                Else
                    ' A null ULT_CLIENTE starts numbering at 1. With no CONTROL row, xCodClie
                    ' keeps its previous value.
                    xCodClie = 1
                End If
            End If
            ' Rs is closed before the padding because callers open Rs again right after this
            ' returns.
            Rs.Close()
            ' Pads to nine characters: "42" has length 2, so it gets seven zeros and becomes
            ' "000000042". A number of nine or more digits matches no branch, and txtCodigo keeps
            ' what it held.
            If Len(xCodClie) = 1 Then
                txtCodigo.Text = "00000000" & xCodClie
            End If
            If Len(xCodClie) = 2 Then
                txtCodigo.Text = "0000000" & xCodClie
            End If
            If Len(xCodClie) = 3 Then
                txtCodigo.Text = "000000" & xCodClie
            End If
            If Len(xCodClie) = 4 Then
                txtCodigo.Text = "00000" & xCodClie
            End If
            If Len(xCodClie) = 5 Then
                txtCodigo.Text = "0000" & xCodClie
            End If
            If Len(xCodClie) = 6 Then
                txtCodigo.Text = "000" & xCodClie
            End If
            If Len(xCodClie) = 7 Then
                txtCodigo.Text = "00" & xCodClie
            End If
            If Len(xCodClie) = 8 Then
                txtCodigo.Text = "0" & xCodClie
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Leaves the form. FormAct 1 (quote) only moves focus back to the quote form's code box.
    ''' FormAct 8 (order) copies the code into the order form and selects its first radio button.
    ''' When sTaller is "x" the workshop version of each form is used.
    ''' </summary>
    Sub salir()
         If FormAct = 1 Then
            If sTaller = "x" Then
                frmpresupuestoTaller.txtCodigo.Focus()
            Else
                frmpresupuesto.txtCodigo.Focus()
            End If
         End If
         If FormAct = 8 Then
            If sTaller = "x" Then
                frmPedidoTaller.txtCodigo.Text = txtCodigo.Text
                frmPedidoTaller.RadioButton1.Checked = True
            Else
                frmPedido.txtCodigo.Text = txtCodigo.Text
                frmPedido.RadioButton1.Checked = True
            End If
         End If
        ' Clears the remembered IDs and enables and empties every box, so the next opening of the
        ' form starts from a blank state.
        xIdCed = Nothing
        xIdRif = Nothing
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        txtCedClie.Enabled = True
        txtNomClie.Enabled = True
        txtDirClie.Enabled = True
        txtCodigo.Text = Nothing
        txtCedClie.Text = Nothing
        txtNomClie.Text = Nothing
        txtDirClie.Text = Nothing
        ' The masked phone boxes take "" (a MaskedTextBox under Mono fails on Nothing).
        txtTelefono1.Text = ""
        txtTelefono2.Text = ""
        ' Setting RadioButton1 can raise its CheckedChanged handler, which runs another lookup
        ' before Me.Close.
        RadioButton1.Checked = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the boxes from DATOCLIE. Natural mode looks the client up by ID number; legal mode
    ''' looks it up by the code already in txtCodigo. If the code box ends up empty, a new code is
    ''' assigned and saved.
    ''' </summary>
    Sub Busca_Cliente()
        Try
            If xTpoCliente = "N" Then
                ' A remembered ID from an earlier lookup replaces what was typed, so switching
                ' modes keeps showing the same person.
                If xIdCed <> Nothing Then
                    txtCedClie.Text = xIdCed
                End If
                Rs.Open("SELECT *FROM DATOCLIE WHERE CED_CLIE = '" & SqlTexto(txtCedClie.Text) & "'", Cn)
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs.Fields!CODIGO.Value) Then
                        txtCodigo.Text = Rs.Fields!CODIGO.Value
                    Else
                        txtCodigo.Text = Nothing
                    End If
                    If Not IsDBNull(Rs.Fields!CED_CLIE.Value) Then
                        txtCedClie.Text = Rs.Fields!CED_CLIE.Value
                    End If
                    If Not IsDBNull(Rs.Fields!NOMB_CLIE.Value) Then
                        ' The full name shown is first name plus surname joined by a space;
                        ' btAddClie_Click splits it back into the two columns on save.
                        txtNomClie.Text = Rs.Fields!NOMB_CLIE.Value & " " & Rs.Fields!APEL_CLIE.Value
                    End If
                    If Not IsDBNull(Rs.Fields!DIRECC1.Value) Then
                        txtDirClie.Text = Rs.Fields!DIRECC1.Value
                    End If
                    If Not IsDBNull(Rs.Fields!TELE_HAB.Value) Then
                        txtTelefono1.Text = Rs.Fields!TELE_HAB.Value
                    End If
                    If Not IsDBNull(Rs.Fields!TELE_OFI.Value) Then
                        txtTelefono2.Text = Rs.Fields!TELE_OFI.Value
                    End If
                    If Not IsDBNull(Rs.Fields!E_MAIL.Value) Then
                        txtCorreo.Text = Rs.Fields!E_MAIL.Value
                    End If
                    If Not IsDBNull(Rs.Fields!CED_RESP.Value) Then
                        xIdRif = Rs.Fields!CED_RESP.Value
                    Else
                        xIdRif = Nothing
                    End If
                    If Not IsDBNull(Rs.Fields!CED_CLIE.Value) Then
                        xIdCed = Rs.Fields!CED_CLIE.Value
                    Else
                        xIdCed = Nothing
                    End If
                End If
                ' Closed before CodClie, because CodClie opens the same shared Rs.
                Rs.Close()
                ' Runs whether or not a row was found. It allocates the next number, stamps it on
                ' the DATOCLIE row with this ID and advances CONTROL, so the number counts as used
                ' from this point.
                If txtCodigo.Text = Nothing Then
                    Call CodClie()
                    Cn.Execute("Update DATOCLIE set CODIGO = '" & SqlTexto(txtCodigo.Text) & "' Where CED_CLIE = '" & SqlTexto(txtCedClie.Text) & "'")
                    Cn.Execute("Update CONTROL set ULT_CLIENTE = '" & SqlTexto(xCodClie) & "' Where COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
                End If
            ElseIf xTpoCliente = "J" Then
                If xIdRif <> Nothing Then
                    txtCedClie.Text = xIdRif
                End If
                ' Legal mode searches by code, not by ID; the box shows the responsible person's
                ' ID from CED_RESP rather than the record's own CED_CLIE.
                Rs.Open("SELECT *FROM DATOCLIE WHERE CODIGO = '" & SqlTexto(txtCodigo.Text) & "'", Cn)
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs.Fields!CODIGO.Value) Then
                        txtCodigo.Text = Rs.Fields!CODIGO.Value
                    Else
                        txtCodigo.Text = Nothing
                    End If
                    If Not IsDBNull(Rs.Fields!CED_RESP.Value) Then
                        txtCedClie.Text = Rs.Fields!CED_RESP.Value
                    End If
                    If Not IsDBNull(Rs.Fields!NOMB_RESP.Value) Then
                        txtNomClie.Text = Rs.Fields!NOMB_RESP.Value
                    End If
                    If Not IsDBNull(Rs.Fields!DIRECC1.Value) Then
                        txtDirClie.Text = Rs.Fields!DIRECC1.Value
                    End If
                    If Not IsDBNull(Rs.Fields!TELE_HAB.Value) Then
                        txtTelefono1.Text = Rs.Fields!TELE_HAB.Value
                    End If
                    If Not IsDBNull(Rs.Fields!TELE_OFI.Value) Then
                        txtTelefono2.Text = Rs.Fields!TELE_OFI.Value
                    End If
                End If
                Rs.Close()
                ' Same code allocation as natural mode. The row to stamp is matched on CED_CLIE
                ' using the ID now in the box.
                If txtCodigo.Text = Nothing Then
                    Call CodClie()
                    Cn.Execute("Update DATOCLIE set CODIGO = '" & SqlTexto(txtCodigo.Text) & "' Where CED_CLIE = '" & SqlTexto(txtCedClie.Text) & "'")
                    Cn.Execute("Update CONTROL set ULT_CLIENTE = '" & SqlTexto(xCodClie) & "' Where COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Looks the client up by the typed ID and copies code, address and phones into the boxes,
    ''' leaving a box alone when its column is null. On a match it records CED_CLIE in xIdCed for
    ''' the later checks.
    ''' </summary>
    Sub ValCodigoclie()
        Try
            Rs.Open("SELECT *FROM DATOCLIE where CED_CLIE = '" & SqlTexto(txtCedClie.Text) & "'")
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields!CODIGO.Value) Then
                    ' A stored code that is an empty string is skipped too, so an existing code in
                    ' the box is not blanked.
                    If Not Rs.Fields!CODIGO.Value = Nothing Then
                        txtCodigo.Text = Rs.Fields!CODIGO.Value
                    End If
                End If
                If Not IsDBNull(Rs.Fields!DIRECC1.Value) Then
                    txtDirClie.Text = Rs.Fields!DIRECC1.Value
                End If
                If Not IsDBNull(Rs.Fields!TELE_HAB.Value) Then
                    txtTelefono1.Text = Rs.Fields!TELE_HAB.Value
                End If
                If Not IsDBNull(Rs.Fields!TELE_OFI.Value) Then
                    txtTelefono2.Text = Rs.Fields!TELE_OFI.Value
                End If
                xIdCed = Rs.Fields!CED_CLIE.Value
            End If
            Rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Checks whether the code in the box belongs to the ID in xIdCed. If no row pairs the two, it
    ''' replaces the code with one more than the highest CODIGO in DATOCLIE.
    ''' </summary>
    Sub ValRegCodsigoClie()
        Try
            Dim xAct As Boolean
            Rs.Open("Select *from DATOCLIE where CODIGO = '" & SqlTexto(txtCodigo.Text) & "' and CED_CLIE = '" & SqlTexto(xIdCed) & "'")
            ' xAct is True exactly when no row matches the code and ID together.
            If Rs.EOF = True Then
                xAct = True
            ElseIf Rs.EOF = False Then
                xAct = False
            End If
            Rs.Close()
            If xAct = True Then
                ' Descending order puts the highest code first. Codes are stored as nine-character
                ' zero-padded text, so text order follows numeric order.
                Rs.Open("Select *from DATOCLIE ORDER BY CODIGO DESC")
                If Not Rs.EOF Then
                    If Not IsDBNull(Rs.Fields!codigo.Value) Then
                        ' "000000042" + 1 gives 43, which is padded below to "000000043". If
                        ' DATOCLIE is empty, nothing is assigned and txtCodigo is left as it was.
                        xCodClie = Rs.Fields!codigo.Value + 1
                    Else
                        xCodClie = 1
                    End If
                    txtCodigo.Text = xCodClie
                    If Len(xCodClie) = 1 Then
                        txtCodigo.Text = "00000000" & xCodClie
                    End If
                    If Len(xCodClie) = 2 Then
                        txtCodigo.Text = "0000000" & xCodClie
                    End If
                    If Len(xCodClie) = 3 Then
                        txtCodigo.Text = "000000" & xCodClie
                    End If
                    If Len(xCodClie) = 4 Then
                        txtCodigo.Text = "00000" & xCodClie
                    End If
                    If Len(xCodClie) = 5 Then
                        txtCodigo.Text = "0000" & xCodClie
                    End If
                    If Len(xCodClie) = 6 Then
                        txtCodigo.Text = "000" & xCodClie
                    End If
                    If Len(xCodClie) = 7 Then
                        txtCodigo.Text = "00" & xCodClie
                    End If
                    If Len(xCodClie) = 8 Then
                        txtCodigo.Text = "0" & xCodClie
                    End If
                End If
                Rs.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCerrar.Click
        salir()
    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both for the button being checked and for the one being cleared, so
    ''' a change of mode can run Busca_Cliente twice.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton1.CheckedChanged
        txtCedClie.Focus()
        xTpoCliente = "N"
        Call Busca_Cliente()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton2.CheckedChanged
        txtCedClie.Focus()
        xTpoCliente = "J"
        Call Busca_Cliente()
    End Sub

    ''' <summary>
    ''' Escape closes the form directly, without salir. The calling form gets no code back and the
    ''' boxes are not cleared.
    ''' </summary>
    Private Sub frmAddCliente_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Connects first so that the first Busca_Cliente query has Cn. After the lookup, FormAct picks
    ''' the layout. For 5 or 6 (patients), the form is enlarged and only natural mode is offered.
    ''' For 8 or 1 (order or quote), it is enlarged and legal mode is offered as well.
    ''' </summary>
    Private Sub frmAddCliente_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Call ConectADO()
        txtCodigo.Enabled = False
        Call Busca_Cliente()
        RadioButton1.Checked = True
        Panel1.Height = 279
        Me.Height = 418
        Label2.Text = "Nuevo Cliente"
        Me.Text = " .:. Cliente Nuevo .:."
        If FormAct = 5 Or FormAct = 6 Then
            ' Takes the ID the lookup left in the box as the client in hand, for the code check
            ' made on save.
            xIdCed = txtCedClie.Text
            Panel1.Height = 349
            Me.Height = 487
            Label2.Text = "Registro y Actualizacion de Paciente"
            Me.Text = " .:. Pacientes .:."
            RadioButton1.Visible = True
            RadioButton2.Visible = False
        ElseIf FormAct = 8 Or FormAct = 1 Then
            xIdCed = txtCedClie.Text
            Panel1.Height = 349
            Me.Height = 487
            Label2.Text = "Actualizar Cliente"
            Me.Text = " .:. Contribuyente Ordinario .:."
            RadioButton2.Visible = True
        End If
    End Sub

#Region "Botones"

    ''' <summary>
    ''' Loads any existing record for the typed ID, then checks the ID format before opening
    ''' frmValidaRif. The first character is the type letter and the rest is the number. For example
    ''' "V12345678" splits into "V" and "12345678".
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ValCodigoclie()
        Try
            Dim xAct As Boolean = False
            ' Shared values read after this form sets them: FormActSeniat, the prefix letter, the
            ' number and, in legal mode, the full RIF in xVarP_Rif.
            FormActSeniat = 2
            xValNacClie = Mid(txtCedClie.Text, 1, 1)
            xValCedClie = Mid(txtCedClie.Text, 2, Len(txtCedClie.Text))
            If RadioButton1.Checked = True Then
                xVarP_Rif = Nothing
                ' Natural persons take the prefixes V, E or P. Legal entities, below, take V, E, J
                ' or G.
                If xValNacClie = "V" Or xValNacClie = "E" Or xValNacClie = "P" Then
                    xAct = True
                Else
                    xAct = False
                End If
                ' A space, dash or dot right after the letter is rejected; for example "V-1234"
                ' fails. A letter alone passes this check, since Mid then returns an empty string.
                If Mid(xValCedClie, 1, 1) = " " Or Mid(xValCedClie, 1, 1) = "-" Or Mid(xValCedClie, 1, 1) = "." Then
                    xAct = False
                End If
                If xAct = True Then
                    frmValidaRif.ShowDialog()
                End If
                If xAct = False Then
                    MsgBox("Formato de Cédula incorrecto, Ejemplo: V00000000, E00000000, P00000000", MsgBoxStyle.Information)
                End If
            ElseIf RadioButton2.Checked = True Then
                If xValNacClie = "V" Or xValNacClie = "E" Or xValNacClie = "J" Or xValNacClie = "G" Then
                    xAct = True
                Else
                    xAct = False
                End If
                If Mid(xValCedClie, 1, 1) = " " Or Mid(xValCedClie, 1, 1) = "-" Or Mid(xValCedClie, 1, 1) = "." Then
                    xAct = False
                End If
                If xAct = True Then
                    ' In legal mode the whole RIF goes in xVarP_Rif and the number is cleared. In
                    ' natural mode xVarP_Rif was cleared instead, so the two modes fill opposite
                    ' values.
                    xVarP_Rif = xValNacClie & xValCedClie
                    xValCedClie = Nothing
                    frmValidaRif.ShowDialog()
                End If
                If xAct = False Then
                    MsgBox("Formato de Rif incorrecto, Ejemplo: J00000000, V00000000, E00000000, G00000000", MsgBoxStyle.Information)
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

#End Region

#Region "Validaciones"

    Private Sub txtCedClie_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCedClie.KeyPress
        func.soloRif(e)
    End Sub

    Private Sub txtNomClie_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtNomClie.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtDirClie_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtDirClie.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtTelefono1_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTelefono1.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub txtTelefono2_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtTelefono2.KeyPress
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

#End Region

    ''' <summary>
    ''' Saves the client. It confirms or assigns a code, splits the name into two parts, and then
    ''' either fills the calling quote form (FormAct 1) or inserts or updates the DATOCLIE row.
    ''' </summary>
    Private Sub btAddClie_Click(sender As System.Object, e As System.EventArgs) Handles btAddClie.Click
        Dim Str As String = Nothing
        Dim Str2 As String = Nothing
        Dim nac As String
        Dim numDoc As String
        Dim Sti As String = Nothing
        ' Six word slots for the name. Pau(i) False marks slot i as the one now taking letters;
        ' only slot 0 starts open.
        Dim Cadg(5) As String
        Dim Pau(5) As Boolean
        Call ValRegCodsigoClie()
        Pau(0) = False
        For P As Long = 1 To 5
            Pau(P) = True
        Next
        Try
            ' ValidateChildren raises the Validated handlers below, which set the red icons. The
            ' message and exit happen only when it returns True and the name or ID is empty or
            ' just a type letter; every other case goes on to the save code.
            If ValidateChildren() And (txtNomClie.Text = Nothing Or txtCedClie.Text = Nothing Or txtCedClie.Text = "V" Or txtCedClie.Text = "E" Or txtCedClie.Text = "P") Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Else
                GoTo habilita
            End If
            Exit Sub
habilita:
            ' Reads the name one character at a time. Letters go into the open slot, and each
            ' space closes it and opens the next. For example "Ana Maria Perez" fills slots 0 to
            ' 2. Two spaces in a row skip a slot, leaving it empty. After the sixth slot closes,
            ' further letters are dropped.
            For i As Long = 1 To Len(txtNomClie.Text)
                Sti = Mid(txtNomClie.Text, i, 1)
                If Sti <> " " Then
                    If Pau(0) = False Then
                        Cadg(0) = Cadg(0) + Sti
                    End If
                    If Pau(1) = False Then
                        Cadg(1) = Cadg(1) + Sti
                    End If
                    If Pau(2) = False Then
                        Cadg(2) = Cadg(2) + Sti
                    End If
                    If Pau(3) = False Then
                        Cadg(3) = Cadg(3) + Sti
                    End If
                    If Pau(4) = False Then
                        Cadg(4) = Cadg(4) + Sti
                    End If
                    If Pau(5) = False Then
                        Cadg(5) = Cadg(5) + Sti
                    End If
                Else
                    If Pau(0) = False Then
                        Pau(0) = True
                        Pau(1) = False
                    ElseIf Pau(1) = False Then
                        Pau(1) = True
                        Pau(2) = False
                    ElseIf Pau(2) = False Then
                        Pau(2) = True
                        Pau(3) = False
                    ElseIf Pau(3) = False Then
                        Pau(3) = True
                        Pau(4) = False
                    ElseIf Pau(4) = False Then
                        Pau(4) = True
                        Pau(5) = False
                    ElseIf Pau(5) = False Then
                        Pau(5) = True
                    End If
                End If
            Next i

            ' Splits the words between first-name and surname columns by word count. Six or five
            ' words put three first; four or three words put two first; two words put one each. A
            ' single word goes into both. For example "Ana Maria Perez Gomez" gives "Ana Maria"
            ' and "Perez Gomez".
            If Cadg(5) <> Nothing Then
                Str = Cadg(0) + " " + Cadg(1) + " " + Cadg(2)
                Str2 = Cadg(3) + " " + Cadg(4) + " " + Cadg(5)
            ElseIf Cadg(4) <> Nothing Then
                Str = Cadg(0) + " " + Cadg(1) + " " + Cadg(2)
                Str2 = Cadg(3) + " " + Cadg(4)
            ElseIf Cadg(3) <> Nothing Then
                Str = Cadg(0) + " " + Cadg(1)
                Str2 = Cadg(2) + " " + Cadg(3)
            ElseIf Cadg(2) <> Nothing Then
                Str = Cadg(0) + " " + Cadg(1)
                Str2 = Cadg(2)
            ElseIf Cadg(1) <> Nothing Then
                Str = Cadg(0)
                Str2 = Cadg(1)
            ElseIf Cadg(0) <> Nothing Then
                Str = Cadg(0)
                Str2 = Cadg(0)
            End If
            ' When no ID was remembered, the typed ID is used. The ID is then split into its
            ' prefix letter and number; the insert joins them again, so CED_CLIE receives the
            ' whole ID.
            If xIdCed = Nothing Then
                xIdCed = txtCedClie.Text
            End If
            ' Each name part keeps at most its first 20 characters.
            Str = Mid(Str, 1, 20)
            Str2 = Mid(Str2, 1, 20)
            nac = Mid(xIdCed, 1, 1)
            numDoc = Mid(xIdCed, 2, Len(xIdCed))
            If txtCodigo.Text = Nothing Then
                MsgBox("Debe ingresar código de cliente", MsgBoxStyle.Information)
            Else
                ' From a quote (FormAct 1), the data is only copied into the quote form and
                ' nothing is written to the database.
                If FormAct = 1 Then
                    If sTaller = "x" Then
                        frmpresupuestoTaller.lblCliente.Text = txtCedClie.Text + " " + txtNomClie.Text
                        If xTpoCliente = "N" Then
                            frmpresupuestoTaller.cmdTpoCliente.Text = "Natural"
                        End If
                        If xTpoCliente = "J" Then
                            frmpresupuestoTaller.cmdTpoCliente.Text = "Jurídico"
                        End If
                        frmpresupuestoTaller.txtDireccion.Text = txtDirClie.Text
                        frmpresupuestoTaller.txtTelefono.Text = txtTelefono1.Text
                        frmpresupuestoTaller.txtCedula.Text = txtCedClie.Text
                    Else
                        frmpresupuesto.lblCliente.Text = txtCedClie.Text + " " + txtNomClie.Text
                        If xTpoCliente = "N" Then
                            frmpresupuesto.cmdTpoCliente.Text = "Natural"
                        End If
                        If xTpoCliente = "J" Then
                            frmpresupuesto.cmdTpoCliente.Text = "Jurídico"
                        End If
                        frmpresupuesto.txtDireccion.Text = txtDirClie.Text
                        frmpresupuesto.txtTelefono.Text = txtTelefono1.Text
                        frmpresupuesto.txtCedula.Text = txtCedClie.Text
                    End If
                    salir()
                    Exit Sub
                Else
                    ' A code with no row is inserted; a code that exists is updated. The branch
                    ' code is fixed at 'TAM', the city at 'CARACAS', and the date is written as
                    ' text in the current culture's short format.
                    Rs.Open("Select *from DATOCLIE Where CODIGO = '" & SqlTexto(txtCodigo.Text) & "'", Cn)
                    If Rs.EOF Then
                        If xTpoCliente = "J" Then
                            ' The legal insert stores the whole typed name as NOMB_RESP and the
                            ' RIF from the validation step as CED_RESP. The natural insert below
                            ' leaves both empty.
                            Cn.Execute("Insert Into DATOCLIE (COD_SUC,CED_CLIE,NAC_CLIE,NOMB_CLIE,APEL_CLIE,DIRECC1,DIRECC2,CIUDAD,TELE_HAB,TELE_OFI," & _
                                       "OCUPACION,TIPO_CLIE,FECH_ING,CED_RESP,NOMB_RESP,E_MAIL,CODIGO,COD_EMP) " & _
                                       "Values ('TAM', '" + SqlTexto(nac) + SqlTexto(numDoc) + "', '" + Nothing + "', '" + SqlTexto(Str) + "', '" & SqlTexto(Str2) & "', '" & SqlTexto(txtDirClie.Text) & "', '" & Nothing & "', " & _
                                       "'CARACAS', '" & SqlTexto(txtTelefono1.Text) & "', '" & SqlTexto(txtTelefono2.Text) & "', '.', '" & SqlTexto(xTpoCliente) & "','" & Today & "', '" & SqlTexto(xVarP_Rif) & "', " & _
                                       "'" & SqlTexto(txtNomClie.Text) & "', '" & SqlTexto(txtCorreo.Text) & "', '" & SqlTexto(txtCodigo.Text) & "', '" & SqlTexto(innCod_Usu) & "')")
                        End If
                        If xTpoCliente = "N" Then
                            Cn.Execute("Insert Into DATOCLIE (COD_SUC,CED_CLIE,NAC_CLIE,NOMB_CLIE,APEL_CLIE,DIRECC1,DIRECC2,CIUDAD,TELE_HAB,TELE_OFI," & _
                                     "OCUPACION,TIPO_CLIE,FECH_ING,CED_RESP,NOMB_RESP,E_MAIL,CODIGO,COD_EMP) " & _
                                     "Values ('TAM', '" + SqlTexto(nac) + SqlTexto(numDoc) + "', '" + Nothing + "', '" + SqlTexto(Str) + "', '" & SqlTexto(Str2) & "', '" & SqlTexto(txtDirClie.Text) & "', '" & Nothing & "', " & _
                                     "'CARACAS', '" & SqlTexto(txtTelefono1.Text) & "', '" & SqlTexto(txtTelefono2.Text) & "', '.', '" & SqlTexto(xTpoCliente) & "','" & Today & "', '" & Nothing & "', " & _
                                     "'', '" & SqlTexto(txtCorreo.Text) & "', '" & SqlTexto(txtCodigo.Text) & "', '" & SqlTexto(innCod_Usu) & "')")
                        End If
                        ' Records the code just used as the branch's last client number, so
                        ' CodClie continues from it.
                        Cn.Execute("Update CONTROL set ULT_CLIENTE = '" & SqlTexto(xCodClie) & "' Where COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
                        MsgBox("Cliente incluido satisfactoriamente", MsgBoxStyle.Information)
                    ElseIf Not Rs.EOF Then
                        If xTpoCliente = "N" Then
                            ' For a natural client only the name parts, address, phones and e-mail
                            ' change; the ID and type stay as stored.
                            Cn.Execute("Update DATOCLIE SET NOMB_CLIE = '" & SqlTexto(Str) & "', APEL_CLIE = '" & SqlTexto(Str2) & "', DIRECC1 = '" & SqlTexto(txtDirClie.Text) & "', TELE_HAB = '" & SqlTexto(txtTelefono1.Text) & "', " & _
                                    "TELE_OFI = '" & SqlTexto(txtTelefono2.Text) & "', E_MAIL = '" & SqlTexto(txtCorreo.Text) & "' Where CODIGO = '" & SqlTexto(txtCodigo.Text) & "'")
                        ElseIf xTpoCliente = "J" Then
                            ' For a legal client the responsible person's name and ID are
                            ' rewritten and the type becomes 'J'. When both the ID and name boxes
                            ' are empty, the type is set back to 'N'.
                            Cn.Execute("Update DATOCLIE SET NOMB_RESP = '" & SqlTexto(txtNomClie.Text) & "', CED_RESP = '" & SqlTexto(txtCedClie.Text) & "', DIRECC1 = '" & SqlTexto(txtDirClie.Text) & "', " & _
                                           "TELE_HAB = '" & SqlTexto(txtTelefono1.Text) & "', TELE_OFI = '" & SqlTexto(txtTelefono2.Text) & "', TIPO_CLIE = '" & SqlTexto(xTpoCliente) & "' Where CODIGO = '" & SqlTexto(txtCodigo.Text) & "'")
                            If txtCedClie.Text = Nothing And txtNomClie.Text = Nothing Then
                                Cn.Execute("Update DATOCLIE SET TIPO_CLIE= 'N' Where CODIGO = '" & SqlTexto(txtCodigo.Text) & "'")
                            End If
                        End If
                        MsgBox("Cliente actualizado satisfactoriamente", MsgBoxStyle.Information)
                    End If
                    Rs.Close()
                    salir()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Closes Rs when an error leaves it open, so the next Open on the shared recordset
            ' does not fail because it is still open.
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then
                Rs.Close()
            End If
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub cmbGenero_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Shows the required-field icon when the ID box is empty or holds only a type letter (V, E or
    ''' P), and clears the icon otherwise.
    ''' </summary>
    Private Sub txtCedClie_Validated(sender As System.Object, e As System.EventArgs) Handles txtCedClie.Validated
        If CType(sender, TextBox).Text = "V" Then
            ErrorIco.SetError(CType(sender, Control), "Ingrese cédula de cliente, este datos es obligatorio")
            Exit Sub
        End If
        If CType(sender, TextBox).Text = "E" Then
            ErrorIco.SetError(CType(sender, Control), "Ingrese cédula de cliente, este datos es obligatorio")
            Exit Sub
        End If
        If CType(sender, TextBox).Text = "P" Then
            ErrorIco.SetError(CType(sender, Control), "Ingrese cédula de cliente, este datos es obligatorio")
            Exit Sub
        End If
        If CType(sender, TextBox).Text <> Nothing Then
            ErrorIco.SetError(CType(sender, Control), "")
            Exit Sub
        End If
        ErrorIco.SetError(CType(sender, Control), "Ingrese cédula de cliente, este datos es obligatorio")
    End Sub

    ''' <summary>
    ''' The name box only has to be non-empty; any text clears the icon.
    ''' </summary>
    Private Sub txtNomClie_Validated(sender As System.Object, e As System.EventArgs) Handles txtNomClie.Validated
        If CType(sender, TextBox).Text <> Nothing Then
            ErrorIco.SetError(CType(sender, Control), "")
            Exit Sub
        End If
        ErrorIco.SetError(CType(sender, Control), "Ingrese Nombre de cliente, este datos es obligatorio")
    End Sub

End Class
