' Code for a quote form: it finds a client by code or ID number, finds the salesperson, reloads a
' saved quote into the item grid, totals that grid, shows the current exchange rate and checks a
' typed key before unlocking the price column. Every query goes through the connection Cn and one
' of the recordsets Rs, Rc or Rx. A recordset must be closed before it is opened again, so each
' lookup closes its recordset before the next one starts. Results pass between methods through
' form-level variables such as xCodVended, xTpoClie and xTasaVigen. BusPresu fills the grid and
' then calls CalTotaliza, and BusClie reads the salesperson only after the client row may have set
' xCodVended.
Imports System.Data.Sql
Imports System.Data.SqlClient
Partial Public Class frmpresupuesto
    Inherits System.Windows.Forms.Form

    'Sub de Búsqueda del Cliente
    Public Sub BusClie()
        Try
            ' Starts False and becomes True only when a client row is found. It also stays False
            ' when no row is found and xBusPreDB is True, so frmConsultaCliente opens in both of
            ' those cases.
            Dim xDatos As Boolean

            ' Pads the code with leading zeros to nine characters, so "123" becomes "000000123".
            ' At most one branch matches. Empty text and text longer than nine characters are left
            ' unchanged, and nine characters are kept as they are.
            If Len(txtCodigo.Text) = 9 Then
                txtCodigo.Text = txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 8 Then
                txtCodigo.Text = "0" & txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 7 Then
                txtCodigo.Text = "00" & txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 6 Then
                txtCodigo.Text = "000" & txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 5 Then
                txtCodigo.Text = "0000" & txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 4 Then
                txtCodigo.Text = "00000" & txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 3 Then
                txtCodigo.Text = "000000" & txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 2 Then
                txtCodigo.Text = "0000000" & txtCodigo.Text
            End If
            If Len(txtCodigo.Text) = 1 Then
                txtCodigo.Text = "00000000" & txtCodigo.Text
            End If
            ' The padded code is stored here and used in the query below.
            miCodigoClie = txtCodigo.Text

            With Rs
                ' In VB an empty string equals Nothing, so an empty code field makes the search
                ' use the ID number in txtCedula.
                If txtCodigo.Text <> Nothing Then
                    ' Single quotes are doubled before the value is placed inside the SQL literal.
                    .Open("SELECT *FROM DATOCLIE Where CODIGO = '" & Replace(miCodigoClie, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                Else
                    .Open("SELECT *FROM DATOCLIE Where CED_CLIE = '" & Replace(txtCedula.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                End If
            End With

            ' Only the first matching row is read.
            If Rs.EOF <> True Then
                xCedClie = Nothing
                xRifClie = Nothing
                If Not IsDBNull(Rs.Fields("TIPO_CLIE").Value) Then
                    xTpoClie = Rs.Fields("TIPO_CLIE").Value
                Else
                    xTpoClie = "N"
                End If
                If Not IsDBNull(Rs.Fields("CED_CLIE").Value) Then
                    xCedClie = Rs.Fields("CED_CLIE").Value
                Else
                    xCedClie = Nothing
                End If
                If Not IsDBNull(Rs.Fields("NOMB_CLIE").Value) Then
                    xNomClie = Rs.Fields("NOMB_CLIE").Value
                Else
                    xNomClie = Nothing
                End If
                If Not IsDBNull(Rs.Fields("APEL_CLIE").Value) Then
                    xApelClie = Rs.Fields("APEL_CLIE").Value
                Else
                    xApelClie = Nothing
                End If
                If Not IsDBNull(Rs.Fields("CED_RESP").Value) Then
                    xRifClie = Rs.Fields("CED_RESP").Value
                Else
                    xRifClie = Nothing
                End If
                If Not IsDBNull(Rs.Fields("NOMB_RESP").Value) Then
                    xRazonClie = Rs.Fields("NOMB_RESP").Value
                Else
                    xRazonClie = Nothing
                End If
                ' TIPO_CLIE is read again and replaces the value set above, so a blank or
                ' whitespace-only type is also treated as "N".
                If Not IsDBNull(Rs.Fields("TIPO_CLIE").Value) AndAlso Trim(Rs.Fields("TIPO_CLIE").Value) <> "" Then
                    xTpoClie = Rs.Fields("TIPO_CLIE").Value
                Else
                    xTpoClie = "N"
                End If
                If Not IsDBNull(Rs.Fields("DIRECC1").Value) Then
                    xDirClie = Rs.Fields("DIRECC1").Value
                Else
                    xDirClie = Nothing
                End If
                If Not IsDBNull(Rs.Fields("TELE_HAB").Value) Then
                    xTlfClie = Rs.Fields("TELE_HAB").Value
                Else
                    xTlfClie = Nothing
                End If
                If Not IsDBNull(Rs.Fields("CODIGO").Value) Then
                    ' The code box is overwritten with the stored code, which matters when the
                    ' search went by ID number.
                    txtCodigo.Text = Rs.Fields("CODIGO").Value
                Else
                    txtCodigo.Text = Nothing
                End If
                ' A salesperson that is already set takes priority. The client's COD_EMP is used
                ' only when xCodVended is empty.
                If xCodVended = Nothing Then
                    If Not IsDBNull(Rs.Fields("COD_EMP").Value) Then
                        xCodVended = Rs.Fields("COD_EMP").Value
                    Else
                        xCodVended = Nothing
                    End If
                End If

                ' Only "N" and "J" update the type combo and the name label. A null or empty
                ' TIPO_CLIE is taken as "N"; any other value leaves both as they were.
                If xTpoClie = "N" Then
                    cmdTpoCliente.Text = "Natural"
                    lblCliente.Text = xCedClie & " " & xNomClie & " " & xApelClie
                ElseIf xTpoClie = "J" Then
                    cmdTpoCliente.Text = "Jurídico"
                    lblCliente.Text = xRifClie + " " + xRazonClie
                End If

                txtDireccion.Text = xDirClie
                txtTelefono.Text = xTlfClie

                xDatos = True
            Else
                ' If no row is found while xBusPreDB is True, the current client values and the
                ' label are kept.
                If Rs.EOF = True And xBusPreDB = False Then
                    lblCliente.Text = Nothing
                    xCedClie = Nothing
                    xNomClie = Nothing
                    xApelClie = Nothing
                    txtCodigo.Text = Nothing
                    xDatos = False
                End If
            End If

            ' Rs is closed here so that it can be reopened for the employee query.
            Rs.Close()

            With Rs
                .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            End With

            If Rs.EOF <> True Then
                If Not IsDBNull(Rs.Fields("COD_EMP").Value) Then
                    xCodVended = Rs.Fields("COD_EMP").Value
                Else
                    xCodVended = Nothing
                End If
                If Not IsDBNull(Rs.Fields("NOMBRE").Value) Then
                    xNomVended = Rs.Fields("NOMBRE").Value
                Else
                    xNomVended = Nothing
                End If
                ' Shown as code and name joined by a dash, for example "07-SALES".
                cmdVendedor.Text = xCodVended & "-" & xNomVended
            End If

            Rs.Close()

            ' If there is no ID number from the record, or no record at all, the typed ID is used.
            ' The name becomes the label with that ID removed, so label "12345 CLIENTE" gives "
            ' CLIENTE", keeping the leading space.
            If xCedClie = Nothing Then
                xCedClie = txtCedula.Text
                xNomClie = Replace(lblCliente.Text, xCedClie, "")
            End If

            ' The client query dialog is modal, so this method returns only after the dialog
            ' closes.
            If xDatos = False Then
                With frmConsultaCliente
                    .TextBox1.Focus()
                    .ShowDialog()
                End With
            End If
        Catch ex As Exception
            ' Any error shows its message and ends the search at that point.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub CalTotaliza()
        ' Adds up every grid row into exempt, taxable, discount, tax and total amounts, and writes
        ' them to the summary boxes.
        Dim xCelda As DataGridViewCell

        DataGridView1.Focus()
        ' The grid must have a current cell. This read sits outside the Try, so an empty grid
        ' raises to the caller instead of showing a message.
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        xCelda = DataGridView1.CurrentCell
        Dim xcolumna As Integer, xfila As Integer
        xcolumna = xCelda.ColumnIndex
        xfila = xCelda.RowIndex

        ' Local Doubles start at 0 on every call, so xSumAdicional needs no reset.
        Dim xImpuesto, xPrecio, xDescuento, xExento, xGravable, xDescuentos, xmontoDesc, xSumAdicional As Double
        xDescuentos = 0 : xExento = 0 : xGravable = 0


        Try
            For Each Row As DataGridViewRow In DataGridView1.Rows
                xDescuento = Convert.ToDouble(Row.Cells(6).Value)
                xImpuesto = Convert.ToDouble(Row.Cells(8).Value)
                xPrecio = Convert.ToDouble(Row.Cells(3).Value) * Convert.ToDouble(Row.Cells(4).Value)
                ' For example, quantity 2 at price 50 with 10% discount and 16% tax gives 100,
                ' minus 10, so 90 net. Tax is 14.40, taxable is 90 and the total is 104.40.
                xmontoDesc = xPrecio * xDescuento / 100
                xPrecio = xPrecio - xmontoDesc
                ' A tax rate of 0 or an empty column 8 puts the net amount under exempt.
                If xImpuesto = 0 Then
                    xExento = xExento + xPrecio
                ElseIf xImpuesto <> 0 Then
                    ' Tax is rounded to cents on each row before it is added, so the tax total can
                    ' differ slightly from rounding the sum once.
                    xSumAdicional = xSumAdicional + (Math.Round(xPrecio * xImpuesto / 100, 2))
                    xGravable = xGravable + xPrecio
                End If
                xDescuentos = xDescuentos + xmontoDesc
            Next
            txtExento.Text = FormatNumber(xExento, 2)
            txtDescuento.Text = FormatNumber(xDescuentos, 2)
            txtImpuesto.Text = FormatNumber(xSumAdicional, 2)
            txtGravable.Text = FormatNumber(xGravable, 2)
            ' Discounts are already taken out of both bases, so the discount box is not subtracted
            ' again.
            txtTotal.Text = FormatNumber(xGravable + xExento + xSumAdicional, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub Mostrar_Tasa()

        ' When xTipoMenda is not "x", loads the rate for xCodDivisa from the row with the highest
        ' ID and shows it. If no row exists, the rate is set to 0 and the label is hidden.
        Try
            If xTipoMenda <> "x" Then
                lblTasa.Visible = True
                With Rc
                    .Open("Select *from TASACAM Where MONEDA_DE = '" & Replace(xCodDivisa, "'", "''") & "' ORDER BY ID DESC", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                End With
                If Rc.EOF <> True Then
                    ' The rate is the Divisor column of that latest row.
                    xTasaVigen = Rc.Fields("Divisor").Value
                    ' TriState.False drops the leading zero, so a rate of 0.5 shows as "Tasa a
                    ' .500".
                    lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3, TriState.False)
                ElseIf Rc.EOF = True Then
                    xTasaVigen = 0 : lblTasa.Visible = False
                End If
                Rc.Close()
            ElseIf sPVP_MonEXT = Nothing Then
                xTasaVigen = 0 : lblTasa.Visible = False
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the key typed in txtClave and, based on the user's ACCESO row, unlocks or relocks the
    ''' price cell of the current row.
    ''' </summary>
    Public Sub AutoAcceso()
        Dim xCelda As DataGridViewCell

        ' The grid must have a current cell. There is no fallback here, so with none the next read
        ' raises to the caller.
        xCelda = DataGridView1.CurrentCell
        Dim xcolumna As Integer, xfila As Integer
        xcolumna = xCelda.ColumnIndex
        xfila = xCelda.RowIndex

        Dim xUsu As String
        Try
            ' ENCRIPTAR is called with the typed key, and the query below then matches Clave
            ' against Encripta1.
            Call ENCRIPTAR(txtClave.Text)
            With Rc
                .Open("Select *FROM Clave Where Clave = '" & Replace(Encripta1, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            End With
            If Rc.EOF <> True Then
                ' The user of the first matching key row decides the access level.
                xUsu = Rc.Fields("USUARIO").Value
                With Rx
                    .Open("Select *FROM ACCESO Where Usuario = '" & Replace(xUsu, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                End With
                ' "O" unlocks the price cell (column 4) only when it is the current column, and
                ' "R" or no ACCESO row relocks it. Any other AUTDESC value changes nothing.
                If Rx.EOF <> True AndAlso Rx.Fields("AUTDESC").Value = "O" Then
                    If xcolumna = 4 Then
                        DataGridView1.Rows(xfila).Cells(4).ReadOnly = False
                    End If
                ElseIf Rx.EOF OrElse Rx.Fields("AUTDESC").Value = "R" Then
                    MsgBox("Usuario no Autorizado", MsgBoxStyle.Critical)
                    DataGridView1.Rows(xfila).Cells(4).ReadOnly = True
                End If
                ' Rx is closed only in this branch because it is opened only here.
                Rx.Close()

            ElseIf Rc.EOF = True Then
                MsgBox("Clave no Existe", MsgBoxStyle.Critical)
                DataGridView1.Rows(xfila).Cells(4).ReadOnly = True
            End If
            ' Each branch leads here: the key panel is hidden and the typed key is cleared before
            ' the grid gets focus again.
            Rc.Close()
            Panel5.Visible = False
            txtClave.Text = Nothing
            DataGridView1.Focus()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Loads a saved quote by the number in txtPresu. The header from SUPRE fills the client fields
    ''' and the lines from SUPRE_1 are appended to the grid. It then recomputes totals and shows the
    ''' salesperson. Existing grid rows are not removed first.
    ''' </summary>
    Public Sub BusPresu()
        DataGridView1.Focus()
        Dim xCelda As DataGridViewCell
        ' Same current-cell guard as CalTotaliza. An empty grid still makes the next reads raise
        ' outside the Try.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        xCelda = DataGridView1.CurrentCell

        Dim xcolumna As Integer, xfila As Integer
        xcolumna = xCelda.ColumnIndex
        xfila = xCelda.RowIndex

        Dim xFila2 As Integer

        Try
            With Rs
                .Open("SELECT *FROM SUPRE WHERE NRO_PRE = '" & Replace(txtPresu.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            End With

            If Rs.EOF <> True Then
                If Not IsDBNull(Rs.Fields("NRO_PRE").Value) Then
                    xUlt_Presu = Rs.Fields("NRO_PRE").Value
                End If

                ' A null T_CLIENTE leaves xTpoClie as Nothing, so neither branch below changes the
                ' client type combo.
                If Not IsDBNull(Rs.Fields("T_CLIENTE").Value) Then
                    xTpoClie = Rs.Fields("T_CLIENTE").Value
                Else
                    xTpoClie = Nothing
                End If

                If Not IsDBNull(Rs.Fields("CEDULA").Value) Then
                    xRifClie = Rs.Fields("CEDULA").Value
                Else
                    xRifClie = Nothing
                End If

                If Not IsDBNull(Rs.Fields("COD_EMP").Value) Then
                    xCodVended = Rs.Fields("COD_EMP").Value
                Else
                    xCodVended = Nothing
                End If

                If xTpoClie = "N" Then
                    cmdTpoCliente.Text = "Natural"
                ElseIf xTpoClie = "J" Then
                    cmdTpoCliente.Text = "Jurídico"
                End If

                If Not IsDBNull(Rs.Fields("NOM_CLIE").Value) Then
                    ' The label shows the stored ID followed by the stored name, and is updated
                    ' only when the name is not null.
                    lblCliente.Text = xRifClie & " " & Rs.Fields("NOM_CLIE").Value
                End If

                If Not IsDBNull(Rs.Fields("DIRECCION").Value) Then
                    txtDireccion.Text = Rs.Fields("DIRECCION").Value
                End If

                If Not IsDBNull(Rs.Fields("TELEFONO").Value) Then
                    txtTelefono.Text = Rs.Fields("TELEFONO").Value
                End If

                '-- Conventir a String
                If Len(xUlt_Presu) = 12 Then
                    lblUlt_Presu.Text = xUlt_Presu
                End If
                If Len(xUlt_Presu) = 11 Then
                    lblUlt_Presu.Text = "0" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 10 Then
                    lblUlt_Presu.Text = "00" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 9 Then
                    lblUlt_Presu.Text = "000" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 8 Then
                    lblUlt_Presu.Text = "0000" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 7 Then
                    lblUlt_Presu.Text = "00000" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 6 Then
                    lblUlt_Presu.Text = "000000" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 5 Then
                    lblUlt_Presu.Text = "0000000" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 4 Then
                    lblUlt_Presu.Text = "00000000" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 3 Then
                    lblUlt_Presu.Text = "000000000" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 2 Then
                    lblUlt_Presu.Text = "0000000000" & xUlt_Presu
                End If
                If Len(xUlt_Presu) = 1 Then
                    lblUlt_Presu.Text = "00000000000" & xUlt_Presu
                End If

            ElseIf Rs.EOF = True Then
                ' When the header is missing, xTpoClie falls back to "N", but the line query below
                ' still runs with the same number.
                MsgBox("Presupuesto no existe", MsgBoxStyle.Information)
                xTpoClie = "N"
            End If

            Rs.Close()

            With Rs
                .Open("SELECT *FROM SUPRE_1 WHERE NRO_PRE = '" & Replace(txtPresu.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            End With

            While Rs.EOF <> True
                ' Rows.Add(1) adds one row and returns its index, which every cell write below
                ' uses.
                xFila2 = DataGridView1.Rows.Add(1)

                If Not IsDBNull(Rs.Fields("COD_ARTI").Value) Then
                    DataGridView1.Rows(xFila2).Cells(0).Value = Rs.Fields("COD_ARTI").Value
                Else
                    DataGridView1.Rows(xFila2).Cells(0).Value = Nothing
                End If

                If Not IsDBNull(Rs.Fields("DES_ARTI").Value) Then
                    DataGridView1.Rows(xFila2).Cells(2).Value = Rs.Fields("DES_ARTI").Value
                Else
                    DataGridView1.Rows(xFila2).Cells(2).Value = Nothing
                End If

                If Not IsDBNull(Rs.Fields("CAN_ARTI").Value) Then
                    DataGridView1.Rows(xFila2).Cells(3).Value = Rs.Fields("CAN_ARTI").Value
                Else
                    DataGridView1.Rows(xFila2).Cells(3).Value = Nothing
                End If

                If Not IsDBNull(Rs.Fields("PRE_ARTI").Value) Then
                    DataGridView1.Rows(xFila2).Cells(4).Value = Rs.Fields("PRE_ARTI").Value
                Else
                    DataGridView1.Rows(xFila2).Cells(4).Value = Nothing
                End If

                ' A null or zero rate marks the line "E" and leaves column 8 empty, so CalTotaliza
                ' counts it as exempt. Otherwise the line is marked "G" and the rate is copied to
                ' column 8.
                If IsDBNull(Rs.Fields("P_IMPUESTO").Value) OrElse Rs.Fields("P_IMPUESTO").Value = 0 Then
                    DataGridView1.Rows(xFila2).Cells(5).Value = "E"
                End If

                If Not IsDBNull(Rs.Fields("P_IMPUESTO").Value) AndAlso Not Rs.Fields("P_IMPUESTO").Value = 0 Then
                    DataGridView1.Rows(xFila2).Cells(5).Value = "G"
                    DataGridView1.Rows(xFila2).Cells(8).Value = Rs.Fields("P_IMPUESTO").Value
                End If

                If Not IsDBNull(Rs.Fields("P_DESC").Value) Then
                    DataGridView1.Rows(xFila2).Cells(6).Value = Rs.Fields("P_DESC").Value
                Else
                    DataGridView1.Rows(xFila2).Cells(6).Value = Nothing
                End If

                If Not IsDBNull(Rs.Fields("PVP_NETO").Value) Then
                    DataGridView1.Rows(xFila2).Cells(7).Value = Rs.Fields("PVP_NETO").Value
                Else
                    DataGridView1.Rows(xFila2).Cells(7).Value = Nothing
                End If

                If Not IsDBNull(Rs.Fields("TIPO_PRO").Value) Then
                    DataGridView1.Rows(xFila2).Cells(9).Value = Rs.Fields("TIPO_PRO").Value
                Else
                    DataGridView1.Rows(xFila2).Cells(9).Value = Nothing
                End If
                Rs.MoveNext()
            End While
            Rs.Close()

            ' Totals cover every row now in the grid, including any rows that were there before
            ' this load.
            CalTotaliza()

            With Rs
                ' The salesperson comes from the quote header. If COD_EMP was null, xCodVended is
                ' Nothing here.
                .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            End With

            If Rs.EOF <> True Then
                If Not IsDBNull(Rs.Fields("COD_EMP").Value) Then
                    xCodVended = Rs.Fields("COD_EMP").Value
                Else
                    xCodVended = Nothing
                End If
                If Not IsDBNull(Rs.Fields("NOMBRE").Value) Then
                    xNomVended = Rs.Fields("NOMBRE").Value
                Else
                    xNomVended = Nothing
                End If
                cmdVendedor.Text = xCodVended & "-" & xNomVended
            End If

            Rs.Close()

        Catch ex As Exception
            ' Closes Rs if the error happened while it was open, because opening an ADO recordset
            ' that is already open raises an error on the next lookup.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
