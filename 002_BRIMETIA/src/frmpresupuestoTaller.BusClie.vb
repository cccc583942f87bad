' Drives a workshop budget form. Limpiar resets the screen and shows the branch's next number from
' CONTROL, and BusClie fills client and salesperson data from DATOCLIE and Empl. CalTotaliza sums
' the grid lines into exempt, discount, tax, taxable and total boxes, and Mostrar_Tasa shows the
' latest exchange rate for the chosen currency. AutoAcceso unlocks the grid's column 4 after a
' password check. Data passes between the methods through form-level fields such as xCedClie,
' xCodVended and xTasaVigen and through the shared recordsets Rs, Rc and Rx on connection Cn, so
' each method closes what it opens before another one reuses it.
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing
Partial Public Class frmpresupuestoTaller
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form in its blank state: grid and client fields are emptied, the five totals show
    ''' 0.00, xGuardaPr becomes True and xBusPreDB False, and the number label is refreshed from
    ''' CONTROL for branch innCod_Suc.
    ''' </summary>
    Sub Limpiar()
        DataGridView1.Rows.Clear()
        txtCodPlaca.Text = Nothing
        lblCliente.Text = Nothing
        cmdVendedor.Text = Nothing
        cmdTpoCliente.Text = Nothing
        txtDireccion.Text = Nothing
        txtTelefono.Text = Nothing
        Panel5.Visible = False
        Panel6.Visible = False
        xGuardaPr = True
        txtCedula.Text = Nothing
        txtCodigo.Text = Nothing
        xCedClie = Nothing
        xNomClie = Nothing
        xApelClie = Nothing
        xRifClie = Nothing
        xRazonClie = Nothing
        xBusPreDB = False
        cmbMoneda.Visible = True

        txtExento.Text = FormatNumber(0, 2)
        txtDescuento.Text = FormatNumber(0, 2)
        txtImpuesto.Text = FormatNumber(0, 2)
        txtGravable.Text = FormatNumber(0, 2)
        txtTotal.Text = FormatNumber(0, 2)

        Try
            With Rs
                ' Doubling single quotes keeps the branch code inside the SQL string literal. The
                ' same escaping is used in every query below.
                .Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("ULT_PRESU").Value) Then
                        ' The next number is the stored last one plus one. A null ULT_PRESU means
                        ' nothing has been numbered yet, so counting starts at 1.
                        xUlt_Presu = .Fields("ULT_PRESU").Value + 1
                    Else
                        xUlt_Presu = 1
                    End If
                    ' Each Len check prefixes enough zeros to make a 12-character label. When
                    ' xUlt_Presu holds 42 as text of length 2, ten zeros are added, giving
                    ' 000000000042. If no length from 1 to 12 matches, or CONTROL has no row for
                    ' the branch, the label keeps its previous text.
                    If Len(xUlt_Presu) = 12 Then lblUlt_Presu.Text = xUlt_Presu
                    If Len(xUlt_Presu) = 11 Then lblUlt_Presu.Text = "0" & xUlt_Presu
                    If Len(xUlt_Presu) = 10 Then lblUlt_Presu.Text = "00" & xUlt_Presu
                    If Len(xUlt_Presu) = 9 Then lblUlt_Presu.Text = "000" & xUlt_Presu
                    If Len(xUlt_Presu) = 8 Then lblUlt_Presu.Text = "0000" & xUlt_Presu
                    If Len(xUlt_Presu) = 7 Then lblUlt_Presu.Text = "00000" & xUlt_Presu
                    If Len(xUlt_Presu) = 6 Then lblUlt_Presu.Text = "000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 5 Then lblUlt_Presu.Text = "0000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 4 Then lblUlt_Presu.Text = "00000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 3 Then lblUlt_Presu.Text = "000000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 2 Then lblUlt_Presu.Text = "0000000000" & xUlt_Presu
                    If Len(xUlt_Presu) = 1 Then lblUlt_Presu.Text = "00000000000" & xUlt_Presu
                End If
                .Close()
            End With
        Catch ex As Exception
            ' A failure is not reported. Rs is only closed so that the next method opening the
            ' shared recordset does not find it already open.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try

    End Sub
    '****************************************************************************
    Sub BusClie()
        ' Looks up a client by code, or by ID number when the code box is empty, and copies its
        ' data into the form. It then loads the salesperson and opens the client search dialog
        ' when no client was found.
        Dim blnEncontrado As Boolean
        Try
            ' The checks run in order of falling length, so once one pads the code to nine
            ' characters no later check fires. For example, "123" becomes "000000123". An empty
            ' code stays empty, and codes longer than nine characters are left as they are.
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

            miCodigoClie = txtCodigo.Text

            With Rs
                ' With no code typed, the search falls back to CED_CLIE using txtCedula.
                If txtCodigo.Text <> Nothing Then
                    .Open("SELECT *FROM DATOCLIE Where CODIGO = '" & Replace(miCodigoClie, "'", "''") & "'", Cn)
                Else
                    .Open("SELECT *FROM DATOCLIE Where CED_CLIE = '" & Replace(txtCedula.Text, "'", "''") & "'", Cn)
                End If

                If Not .EOF Then
                    ' The ID and RIF fields are cleared first so that values from a previous
                    ' client never survive. Every column read below maps a null to Nothing.
                    xCedClie = Nothing
                    xRifClie = Nothing
                    If Not IsDBNull(.Fields("TIPO_CLIE").Value) Then
                        xTpoClie = Rs.Fields("TIPO_CLIE").Value
                    Else
                        xTpoClie = "N"
                    End If
                    If Not IsDBNull(.Fields("CED_CLIE").Value) Then
                        xCedClie = Rs.Fields("CED_CLIE").Value
                    Else
                        xCedClie = Nothing
                    End If
                    If Not IsDBNull(.Fields("NOMB_CLIE").Value) Then
                        xNomClie = Rs.Fields("NOMB_CLIE").Value
                    Else
                        xNomClie = Nothing
                    End If
                    If Not IsDBNull(.Fields("APEL_CLIE").Value) Then
                        xApelClie = Rs.Fields("APEL_CLIE").Value
                    Else
                        xApelClie = Nothing
                    End If
                    If Not IsDBNull(.Fields("CED_RESP").Value) Then
                        xRifClie = Rs.Fields("CED_RESP").Value
                    Else
                        xRifClie = Nothing
                    End If
                    If Not IsDBNull(.Fields("NOMB_RESP").Value) Then
                        xRazonClie = Rs.Fields("NOMB_RESP").Value
                    Else
                        xRazonClie = Nothing
                    End If
                    ' This second read repeats the one above. A null or empty TIPO_CLIE is
                    ' taken as "N".
                    If Not IsDBNull(.Fields("TIPO_CLIE").Value) AndAlso Trim(.Fields("TIPO_CLIE").Value) <> "" Then
                        xTpoClie = Rs.Fields("TIPO_CLIE").Value
                    Else
                        xTpoClie = "N"
                    End If
                    If Not IsDBNull(.Fields("DIRECC1").Value) Then
                        xDirClie = Rs.Fields("DIRECC1").Value
                    Else
                        xDirClie = Nothing
                    End If
                    If Not IsDBNull(.Fields("TELE_HAB").Value) Then
                        xTlfClie = Rs.Fields("TELE_HAB").Value
                    Else
                        xTlfClie = Nothing
                    End If
                    ' The stored CODIGO overwrites the box, so a lookup made by ID number also
                    ' fills in the client code.
                    If Not IsDBNull(.Fields("CODIGO").Value) Then
                        txtCodigo.Text = Rs.Fields("CODIGO").Value
                    Else
                        txtCodigo.Text = Nothing
                    End If
                    ' The client's own salesperson is only taken when none is set yet, so a
                    ' salesperson chosen earlier is kept.
                    If xCodVended = Nothing Then
                        If Not IsDBNull(.Fields("COD_EMP").Value) Then
                            xCodVended = Rs.Fields("COD_EMP").Value
                        Else
                            xCodVended = Nothing
                        End If
                    End If
                    ' Natural clients are labelled by ID and name, juridical ones by RIF and
                    ' company name. Any other type leaves the type box and client label as they
                    ' were.
                    If xTpoClie = "N" Then
                        cmdTpoCliente.Text = "Natural"
                        lblCliente.Text = xCedClie & " " & xNomClie & " " & xApelClie
                    ElseIf xTpoClie = "J" Then
                        cmdTpoCliente.Text = "Jurídico"
                        lblCliente.Text = xRifClie & " " & xRazonClie
                    End If
                    txtDireccion.Text = xDirClie
                    txtTelefono.Text = xTlfClie
                    blnEncontrado = True
                ' When xBusPreDB is True, a missed lookup keeps the fields already on screen. Only
                ' the found flag stays False.
                ElseIf .EOF And xBusPreDB = False Then
                    lblCliente.Text = Nothing
                    xCedClie = Nothing
                    xNomClie = Nothing
                    xApelClie = Nothing
                    txtCodigo.Text = Nothing
                    blnEncontrado = False
                End If
                .Close()
            End With

            With Rs
                ' Runs whether or not a client was found, using whatever xCodVended holds at this
                ' point. With no match the salesperson box is left unchanged.
                .Open("Select *FROM Empl where COD_EMP = '" & Replace(xCodVended, "'", "''") & "'", Cn)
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
                    cmdVendedor.Text = xCodVended & "-" & xNomVended
                End If
                .Close()
            End With

            ' When the client has no ID number, the typed one is used instead, and the name is
            ' taken from the client label with that ID removed.
            If xCedClie = Nothing Then
                xCedClie = txtCedula.Text
                xNomClie = Replace(lblCliente.Text, xCedClie, "")
            End If

            ' A missed lookup opens the client search dialog modally. Its text box is focused
            ' before the dialog is shown.
            If Not blnEncontrado Then
                With frmConsultaCliente
                    .TextBox1.Focus()
                    .ShowDialog()
                End With
            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Line totals are built from quantity and price (cells 3 and 4), less a percentage discount
    ''' (cell 6). Lines with a tax rate of 0 in cell 8 count as exempt, all others as taxable.
    ''' Example: 2 × 50 = 100 with a 10% discount gives a discount of 10 and a line of 90. At a 16%
    ''' rate that adds 14.40 tax and 90 taxable, for a total of 104.40.
    ''' </summary>
    Sub CalTotaliza()
        Dim dblDes As Double
        Dim dblExe As Double
        Dim dblGrav As Double
        Dim dblTipoIVA As Double
        Dim dblTotLin As Double

        DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
        Dim celda As DataGridViewCell = DataGridView1.CurrentCell
        Dim col As Integer = celda.ColumnIndex
        Dim fil As Integer = celda.RowIndex
        Dim miFila As DataGridViewRow

        Dim a As Double
        Dim b As Double

        Try
            For Each miFila In DataGridView1.Rows
                a = Convert.ToDouble(miFila.Cells(6).Value) 'Descuento
                b = Convert.ToDouble(miFila.Cells(8).Value) 'Tasa de IVA
                dblTotLin = Convert.ToDouble(miFila.Cells(3).Value) * Convert.ToDouble(miFila.Cells(4).Value)
                ' After this line a holds the discount amount, not the percentage, and that amount
                ' is what gets added to the discount total.
                a = dblTotLin * a / 100
                dblTotLin = dblTotLin - a
                If b = 0 Then
                    dblExe = dblExe + dblTotLin
                ElseIf b <> 0 Then
                    ' Tax is rounded to two decimals line by line before summing, so the tax total
                    ' can differ slightly from rounding the sum once.
                    dblTipoIVA = dblTipoIVA + Math.Round(dblTotLin * b / 100, 2)
                    dblGrav = dblGrav + dblTotLin
                End If
                dblDes = dblDes + a
            Next miFila
            txtExento.Text = FormatNumber(dblExe, 2)
            txtDescuento.Text = FormatNumber(dblDes, 2)
            txtImpuesto.Text = FormatNumber(dblTipoIVA, 2)
            txtGravable.Text = FormatNumber(dblGrav, 2)
            txtTotal.Text = FormatNumber(dblExe + dblGrav + dblTipoIVA, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Sets xTasaVigen and the rate label for the currency xCodDivisa.
    ''' </summary>
    Sub Mostrar_Tasa()
        Try
            ' When xTipoMenda is "x" and sPVP_MonEXT is not Nothing, neither branch runs, and both
            ' the rate and the label stay as they were.
            If xTipoMenda <> "x" Then
                lblTasa.Visible = True
                With Rc
                    ' Ordering by ID descending puts the newest rate for the currency in the first
                    ' row, and only that row is read.
                    .Open("Select *from TASACAM Where MONEDA_DE = '" & Replace(xCodDivisa, "'", "''") _
                         & "' ORDER BY ID DESC", Cn)
                    If Not .EOF Then
                        xTasaVigen = .Fields("Divisor").Value
                        ' A third FormatNumber argument of 0 omits the leading zero, so 0.5 is
                        ' shown as .500.
                        lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3, 0)
                    ElseIf .EOF Then
                        ' With no rate on file, the rate is set to 0 and the label is hidden.
                        xTasaVigen = 0
                        lblTasa.Visible = False
                    End If
                    .Close()
                End With
            ElseIf sPVP_MonEXT = Nothing Then
                xTasaVigen = 0
                lblTasa.Visible = False
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Unlocks or locks cell 4 of the current row depending on whose password was typed in
    ''' txtClave. The current cell must exist, because its row and column are read before the Try
    ''' block.
    ''' </summary>
    Sub AutoAcceso()
        Dim celda As DataGridViewCell = DataGridView1.CurrentCell
        Dim col As Integer = celda.ColumnIndex
        Dim xUsuarAut As String
        Dim fil As Integer = celda.RowIndex

        Try
            ' The Clave lookup uses Encripta1, which is read right after Encriptar is called on
            ' the typed password.
            Encriptar(txtClave.Text)
            With Rc
                .Open("Select *FROM Clave Where Clave = '" & Replace(Encripta1, "'", "''") & "'", Cn)
                If Not .EOF Then
                    xUsuarAut = .Fields("USUARIO").Value
                    With Rx
                        .Open("Select *FROM ACCESO Where Usuario = '" & Replace(xUsuarAut, "'", "''") & "'", Cn)
                        ' Permission "O" unlocks the cell, but only when column 4 is the current
                        ' column. "R" or a missing ACCESO row locks it, and any other value leaves
                        ' it unchanged.
                        If Not .EOF AndAlso .Fields("AUTDESC").Value = "O" Then
                            If col = 4 Then
                                DataGridView1.Rows(fil).Cells(4).ReadOnly = False
                            End If
                        ElseIf .EOF OrElse .Fields("AUTDESC").Value = "R" Then
                            MsgBox("Usuario no Autorizado", MsgBoxStyle.Critical)
                            DataGridView1.Rows(fil).Cells(4).ReadOnly = True
                        End If
                        .Close()
                    End With
                ElseIf .EOF Then
                    MsgBox("Clave no Existe", MsgBoxStyle.Critical)
                    DataGridView1.Rows(fil).Cells(4).ReadOnly = True
                End If
                .Close()
            End With
            ' Whatever the outcome, the password panel is hidden, the typed password is cleared
            ' and focus returns to the grid.
            Panel5.Visible = False
            txtClave.Text = Nothing
            DataGridView1.Focus()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
