' Runs the order form's key actions: resetting the form, opening the client search and add
' dialogs, looking up a client and their open orders, totalling the item grid, showing the
' exchange rate, and saving or updating an order. The shared recordset Rs is reused one query at a
' time over Cn, so each Open is closed before the next. Limpiar must run first, because it fills
' the advisor and currency combos and sets the currency fields that Mostrar_Tasa reads.
' CalTotaliza sets xValVisiMe, which bTf10 and bTF9 check before saving, showing Panel9 instead of
' saving when it is set.
Imports ADODB
Partial Public Class frmPedido
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the form, then sets FormAct to 7 before showing the client search modally; ShowDialog
    ''' blocks, so the focus moves to cmbAsesor only after that dialog closes.
    ''' </summary>
    Public Sub bTF3()
        Limpiar()
        Globalvariables.FormAct = 7
        With frmConsultaCliente
            .TextBox1.Focus()
            .ShowDialog()
        End With
        cmbAsesor.Focus()
    End Sub

    Public Sub bTF4()
        Globalvariables.FormAct = 8
        With frmAddCliente
            ' Pre-fills the new-client dialog with the ID already typed, so it need not be entered
            ' twice.
            .txtCedClie.Text = txtCedula.Text
            .ShowDialog()
        End With
    End Sub

    ''' <summary>
    ''' Saves with sale type "OT" and xIrDesglose False; unlike bTF9 it checks no cash permission
    ''' and computes a fresh order number when none is selected.
    ''' </summary>
    Public Sub bTf10()
        Globalvariables.Tpo_Vta = "OT"
        xIrDesglose = False
        If xValVisiMe = True Then
            Panel9.Visible = True
        Else
            ' Or does not short-circuit, so ValidateChildren always runs and every control's
            ' validation fires, even when a required field is already empty.
            If ValidateChildren() = False Or (txtCodigo.Text = Nothing Or txtpaciente.Text = Nothing Or cmbAsesor.Text = Nothing) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Else
                xValBtGua = True
                ValidBusOrden()
                ' With no existing order selected, the next number is worked out first so that the
                ' insert has one.
                If cmbNroOrden.Text = "" Then
                    ValidUltOrden()
                End If
                If TempRep = True Then
                    ' These are two separate Ifs, not If/Else: if GrabaRegBD leaves a number in
                    ' cmbNroOrden, the second check also runs UpdatRegBD.
                    If cmbNroOrden.Text = "" Then
                        GrabaRegBD()
                    End If
                    If cmbNroOrden.Text <> "" Then
                        UpdatRegBD()
                    End If
                Else
                    MsgBox("No se Actualizaron los registros", MsgBoxStyle.Information)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same save path as bTf10, but it first stops on an expired demo and on the user's ACCESO.CAJA
    ''' value, and sets xIrDesglose True.
    ''' </summary>
    Public Sub bTF9()

        Dim xValCaja As String = Nothing

        If Globalvariables.ValidAcceso = "C" Then
            MsgBox("Demo caduco solicite activación", MsgBoxStyle.Information)
            Exit Sub
        End If
        With Rs
            ' Quotes in the user code are doubled so that an apostrophe cannot end the SQL
            ' literal.
            .Open("Select *From ACCESO Where Usuario = '" & Replace(Globalvariables.innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            ' With AndAlso, the CAJA field is never read when the user has no ACCESO row.
            If Not .EOF AndAlso Not IsDBNull(Rs.Fields("CAJA").Value) Then
                xValCaja = Rs.Fields("CAJA").Value
            End If
            .Close()
        End With

        ' A missing row or a null CAJA leaves xValCaja as Nothing; in VB an empty string also
        ' equals Nothing here, so an empty CAJA stops too.
        If xValCaja = Nothing Then
            MessageBox.Show("Se perdió la petición de acceso con el campo Fields(CAJA).value")
            Exit Sub
        End If

        ' Only "O" allows saving; any other CAJA value gets the restricted-access message.
        If xValCaja = "O" Then
            Globalvariables.Tpo_Vta = "OT"
            xIrDesglose = True

            If xValVisiMe = True Then
                Panel9.Visible = True
            Else
                If ValidateChildren() = False Or (txtCodigo.Text = Nothing Or txtpaciente.Text = Nothing Or cmbAsesor.Text = Nothing) Then
                    MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Else
                    xValBtGua = True
                    ValidBusOrden()

                    ' ValidUltOrden is not called here, so an insert uses the order number last
                    ' computed by Limpiar.
                    If TempRep = True Then
                        If cmbNroOrden.Text = "" Then
                            GrabaRegBD()
                        End If
                        If cmbNroOrden.Text <> "" Then
                            UpdatRegBD()
                        End If
                    Else
                        MsgBox("No se Actualizaron los registros", MsgBoxStyle.Information)
                    End If
                End If

            End If
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' The next order number is the larger of the highest SUORD.Nro_Orden and this branch's
    ''' CONTROL.ULT_ORDEN, plus one; e.g. SUORD top 120 and ULT_ORDEN 118 gives 121, and a null
    ''' ULT_ORDEN counts as 0.
    ''' </summary>
    Private Sub ValidUltOrden()
        Try
            Dim xUlt_OrdenSuord As Integer
            ' The descending sort puts the highest number first, and only that row is read; an
            ' empty SUORD leaves the value at 0.
            Rs.Open("Select *from SUORD order by Nro_Orden desc", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                xUlt_OrdenSuord = Rs.Fields("NRO_Orden").Value
            End If
            Rs.Close()
            With Rs
                .Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & innCod_Suc & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF Then
                    If Not IsDBNull(.Fields("ULT_ORDEN").Value) Then
                        xUlt_Orden = .Fields("ULT_ORDEN").Value
                    Else
                        xUlt_Orden = 0
                    End If

                    If xUlt_OrdenSuord > xUlt_Orden Then
                        xUlt_Orden = xUlt_OrdenSuord
                    End If
                    xUlt_Orden += 1
                    lblUlt_Orden.Text = xUlt_Orden
                Else
                    ' With no CONTROL row for the branch, the number is 1 whatever SUORD holds,
                    ' and lblUlt_Orden keeps its old text.
                    If .EOF Then
                        xUlt_Orden = 1
                    End If
                End If
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters: the grid and fields are cleared, ValidUltOrden refreshes the order number,
    ''' the employee and currency combos are reloaded, and only then does Mostrar_Tasa run, using
    ''' the currency fields chosen in the loop.
    ''' </summary>
    Private Sub Limpiar()
        StaRecorset()
        Try
            'Asigna Valores a los Compontes
            txtCedula.Text = Nothing
            DataGridView1.Enabled = True
            cmbNroOrden.Items.Clear()
            ' Mono: a current cell in the new row makes Clear add that row, left with a stale index that breaks painting.
            DataGridView1.CurrentCell = Nothing
            DataGridView1.Rows.Clear()
            cmbAsesor.Items.Clear()
            cmbMoneda.Items.Clear()
            xSaldoOrd = 0.0

            ' Modifica and xValBtGua are reset so the next save starts from a fresh state.
            Modifica = False
            xValBtGua = False

            txtCodigo.Text = Nothing
            cmbAsesor.Text = Nothing
            cmbTCliente.Text = Nothing
            lblCliente.Text = Nothing
            txtpaciente.Text = Nothing
            xCodVended = Nothing
            xNomVended = Nothing
            xApelliPac = Nothing
            xTpoClient = Nothing


            txtTotal.Text = Nothing
            txtGravable.Text = Nothing
            txtExento.Text = Nothing
            txtDescuento.Text = Nothing
            txtImpuesto.Text = Nothing
            cmbOptometrista.Items.Clear()

            cmbMoneda.Enabled = True

            ValidUltOrden()

            xTpoLente = 1

            'Carga Vendedores en combos ***********************
            Dim xCodCar As String = Nothing
            With Rs
                ' Every active employee except code 00003 goes into cmbAsesor as "code-name";
                ' those whose COD_CAR is "TRA" also go into cmbOptometrista.
                .Open("Select *from EMPL where STATUS = 'A' and cod_emp <> '00003'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                While Not .EOF
                    If Not IsDBNull(.Fields("COD_EMP").Value) Then
                        ' xCodVended and xNomVended double as loop temporaries, so after the loop
                        ' they hold the last employee read until ConsCliente clears them.
                        xCodVended = CType(.Fields("COD_EMP").Value, String)
                    Else
                        xCodVended = Nothing
                    End If
                    If Not IsDBNull(.Fields("NOMBRE").Value) Then
                        xNomVended = .Fields("NOMBRE").Value
                    Else
                        xNomVended = Nothing
                    End If
                    If Not IsDBNull(.Fields("COD_CAR").Value) Then
                        xCodCar = .Fields("COD_CAR").Value
                    Else
                        xCodCar = Nothing
                    End If

                    cmbAsesor.Items.Add(xCodVended & "-" & xNomVended)
                    If xCodCar = "TRA" Then
                        cmbOptometrista.Items.Add(xCodVended & "-" & xNomVended)
                    End If

                    .MoveNext()
                End While
                .Close()
            End With
            'FIN ***************************************************

            'Carga las monedas en el combo ********************
            With Rs
                ' Every currency is listed; the default is the row with a non-null MONEDA_PREDO
                ' when sPVP_MonEXT is "x", otherwise the row with a non-null MONEDA_LOCAL; when
                ' several rows qualify, the last one read wins.
                .Open("Select *from SUMON", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                While Not .EOF
                    cmbMoneda.Items.Add(.Fields("TIP_MONEDA").Value)
                    If Globalvariables.sPVP_MonEXT = "x" Then
                        If Not IsDBNull(.Fields("MONEDA_PREDO").Value) Then
                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            xCodDivisa = .Fields("CODIGO").Value
                            xSimbolo = .Fields("SIMBOLO").Value
                            ' The rate is zeroed here and then set by Mostrar_Tasa.
                            xTasaVigen = 0.0
                        End If
                    Else
                        If Not IsDBNull(.Fields("MONEDA_LOCAL").Value) Then
                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            xCodDivisa = .Fields("CODIGO").Value
                            ' Only this branch sets xTipoMenda, so in the "x" branch it keeps its
                            ' earlier value, and that value steers Mostrar_Tasa.
                            xTipoMenda = .Fields("MONEDA_LOCAL").Value
                            xSimbolo = .Fields("SIMBOLO").Value
                            xTasaVigen = 0.0
                        End If
                    End If
                    .MoveNext()
                End While
                .Close()
            End With
            'FIN ************************************************

            Mostrar_Tasa()
            Panel5.Visible = False
            Panel9.Visible = False
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the client by code, or by ID when the code is empty, then fills the patient, type and
    ''' price fields, then the advisor's name from EMPL, and finally lists that ID's orders with
    ''' NRO_CARGA 0.
    ''' </summary>
    Private Sub ConsCliente()
        Dim xSqlClientes As String = Nothing
        Dim xSqlORDEN As String = Nothing

        ' Cleared so a client never keeps the ID, name, code or advisor of the previous one.
        xRifClien = Nothing
        xNombrePac = Nothing
        xApelliPac = Nothing
        xCodVended = Nothing
        xCodClient = Nothing
        txtpaciente.Text = Nothing
        Try
            Dim xDescripcClien As String
            Dim xCodClientAll As String

            ' Codes are left-padded with zeros to nine characters, e.g. "1234" has length 4 and
            ' becomes "000001234"; once padded, the later length checks cannot match, while empty
            ' or longer codes are left as they are.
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
                ' An empty code makes the lookup fall back to CED_CLIE, using the ID in txtCedula.
                If txtCodigo.Text <> Nothing Then
                    .Open("SELECT *FROM DATOCLIE Where CODIGO = '" & Replace(miCodigoClie, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                Else
                    .Open("SELECT *FROM DATOCLIE Where CED_CLIE = '" & Replace(txtCedula.Text, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                End If

                If Not .EOF Then

                    ' A null name or surname stays empty, as cleared above.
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
                        ' TIPO_PRECIO goes into xPrecioOferta, with 0 when it is null.
                        xPrecioOferta = .Fields("TIPO_PRECIO").Value
                    Else
                        xPrecioOferta = 0
                    End If
                    If Not IsDBNull(.Fields("CED_CLIE").Value) Then
                        txtCedula.Text = .Fields("CED_CLIE").Value
                    End If

                    ' For type "J", the responsible person's ID becomes xRifClien and is shown
                    ' with their name; "N" clears that label; any other type leaves cmbTCliente
                    ' and lblCliente unchanged.
                    If xTpoClient = "J" Then
                        xRifClien = .Fields("CED_RESP").Value
                        lblCliente.Text = .Fields("CED_RESP").Value & " " & .Fields("NOMB_RESP").Value
                        cmbTCliente.Text = "Jurídico"
                    ElseIf xTpoClient = "N" Then
                        cmbTCliente.Text = "Natural"
                        lblCliente.Text = Nothing
                    End If

                    ' Built as "ID-Name Surname", so empty name parts still leave the separators
                    ' in place.
                    txtpaciente.Text = txtCedula.Text & "-" & xNombrePac & " " & xApelliPac
                    ' The padded input is replaced by the stored code, and becomes empty when
                    ' CODIGO is null.
                    txtCodigo.Text = xCodClient
                End If
                .Close()
            End With

            ' This also runs when no client was found, so the label then shows no code.
            lblCodClie.Text = "Cod.Cliente: " & xCodClient

            'Busca Nombre de vendedor **************************************************
            With Rs
                ' cmbAsesor is set only when the client's employee exists and has status A;
                ' otherwise it keeps its text.
                .Open("Select *FROM Empl where COD_EMP = '" & xCodVended & "' and STATUS = 'A'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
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
            'FIN **************************************************************************

            'Busca N° de Orden *************************************************************
            With Rs
                ' Newest orders come first; items are appended, and cmbNroOrden is cleared by
                ' Limpiar, not here.
                .Open("Select *FROM SUORD WHERE CEDULA = '" & Replace(txtCedula.Text, "'", "''") & "' and NRO_CARGA = '" & 0 & "' order by Nro_Orden desc", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                While Not .EOF
                    cmbNroOrden.Items.Add(.Fields("NRO_ORDEN").Value)
                    .MoveNext()
                End While
                .Close()
            End With
            'FIN ***************************************************************************

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' For each row, cells 3 and 4 are multiplied, less the percent in cell 6; cell 8 is a tax
    ''' percent, with 0 meaning exempt. E.g. 2 × 50 with 10% off and 16% tax gives 100, a discount
    ''' of 10, a net of 90, tax 14.40 and a total of 104.40.
    ''' </summary>
    Public Sub CalTotaliza()
        Try
            DataGridView1.Focus()
            ' Focus makes the first cell current in .NET but not in Mono, where the grid cleared by
            ' txtCodigo_KeyPress is left with no current cell; it is made current here as well.
            If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)
            Dim xsColumnIndex, xsRowindex As Integer
            Dim sColumnIndex, sRowindex As Integer
            Dim xCurrentCell As DataGridViewCell
            xCurrentCell = DataGridView1.CurrentCell
            xsColumnIndex = xCurrentCell.ColumnIndex
            xsRowindex = xCurrentCell.RowIndex

            Dim xDes, xPrecio, xSubDescu, xT_Gravable, xExent As Double
            Dim Total, xPorcDescu, xPorcGravable, xImpuesto As Double
            Dim xTotColumna1, xTotColumna2 As Double
            Dim rowCellV1 As Double
            Dim rowCellV2 As Double
            Dim rowCellV3 As Double
            Dim rowCellV4 As Double
            Dim xValorCelda2 As String
            ' Reset before the loop, so the flag stays True only while some row still starts with
            ' DV.
            xValVisiMe = False
            'Rellena los datos del grid
            For Each row As DataGridViewRow In Me.DataGridView1.Rows
                xValorCelda2 = Convert.ToString(row.Cells(0).Value)
                rowCellV1 = Convert.ToDouble(row.Cells(6).Value)
                rowCellV2 = Convert.ToDouble(row.Cells(8).Value)
                rowCellV3 = Convert.ToDouble(row.Cells(3).Value)
                rowCellV4 = Convert.ToDouble(row.Cells(4).Value)
                xPrecio = rowCellV3 * rowCellV4

                ' The four comparisons together match "DV" in any letter case.
                If xValorCelda2 = "DV" Or xValorCelda2 = "Dv" Or xValorCelda2 = "dv" Or xValorCelda2 = "dV" Then
                    xValVisiMe = True
                End If

                xSubDescu = xPrecio * rowCellV1 / 100
                xPrecio = xPrecio - xSubDescu

                If rowCellV2 = 0.0 Then
                    xExent = xExent + xPrecio
                ElseIf rowCellV2 <> 0.0 Then
                    ' Tax is rounded to 2 decimals per line before summing, so the total tax can
                    ' differ from tax on the summed base.
                    xImpuesto = xImpuesto + Math.Round(xPrecio * rowCellV2 / 100, 2)
                    xT_Gravable = xT_Gravable + xPrecio
                End If

                xDes = xDes + xSubDescu
            Next

            txtExento.Text = FormatNumber(xExent, 2)
            txtDescuento.Text = FormatNumber(xDes, 2)
            txtImpuesto.Text = FormatNumber(xImpuesto, 2)
            txtGravable.Text = FormatNumber(xT_Gravable, 2)
            ' The discount was already taken off the exempt and taxable amounts, so it is not
            ' subtracted again here.
            txtTotal.Text = FormatNumber(xExent + xT_Gravable + xImpuesto, 2)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' The latest TASACAM row, by highest ID, is taken as the current rate; the lookup is by
    ''' MONEDA_DE or by MONEDA_A, depending on xTipoMenda and sPVP_MonEXT, both set in Limpiar.
    ''' </summary>
    Sub Mostrar_Tasa()
        Try
            ' Runs whenever xTipoMenda, taken from MONEDA_LOCAL, is anything but "x"; the rate is
            ' shown to 3 decimals, or hidden and zeroed when no row exists.
            If xTipoMenda <> "x" Then
                lblTasa.Visible = True
                With Rc
                    .Open("Select *from TASACAM Where MONEDA_DE = '" & xCodDivisa & "' ORDER BY ID DESC", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                    If Not .EOF Then
                        xTasaVigen = .Fields("Divisor").Value
                        lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3, TriState.False)
                    ElseIf .EOF Then
                        xTasaVigen = 0.0
                        lblTasa.Visible = False
                    End If
                    .Close()
                End With

            Else
                ' An empty sPVP_MonEXT also equals Nothing; in this branch lblTasa ends hidden
                ' even when a rate is found, and only xTasaVigen carries the result.
                If Globalvariables.sPVP_MonEXT = Nothing Then
                    xTasaVigen = 0.0
                    With Rc
                        .Open("Select *from TASACAM Where MONEDA_A = '" & xCodDivisa & "' ORDER BY ID DESC", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If Not .EOF Then
                            xTasaVigen = .Fields("Divisor").Value
                            lblTasa.Text = "Tasa a " & FormatNumber(xTasaVigen, 3, TriState.False)
                        ElseIf .EOF Then
                            xTasaVigen = 0.0
                            lblTasa.Visible = False
                        End If
                        .Close()
                    End With
                    lblTasa.Visible = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
