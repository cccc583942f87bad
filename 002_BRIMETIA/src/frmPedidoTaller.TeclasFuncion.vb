' Entry points for an order form: bTF3 resets the form and opens a client search, bTF4 opens
' client creation prefilled with the typed ID, and bTf10 and bTF9 check required fields and then
' save through ValidBusOrden and GrabaRegBD. Before each dialog or save, these methods set shared
' flags (FormAct, Tpo_Vta, xIrDesglose, xValBtGua) for the called code. Limpiar puts the form back
' to a blank order, reloading the advisor and currency lists and the next order number from
' ValidUltOrden. Every query uses the one recordset rs on connection cn, so each use opens and
' closes it before the next can open it.
Imports ADODB

Partial Public Class frmPedidoTaller
    Inherits System.Windows.Forms.Form

    Public Sub bTF3()
        Call Limpiar()
        ' FormAct is set before the modal dialog is shown, so its value is in place while the
        ' dialog runs; bTF4 uses 8.
        FormAct = 7

        With frmConsultaCliente
            .TextBox1.Focus()
            .ShowDialog()
        End With
        ' ShowDialog blocks until the search form closes, so focus moves to the advisor list only
        ' afterwards.
        cmbAsesor.Focus()
    End Sub
    Public Sub bTF4()
        FormAct = 8
        With frmAddCliente
            .txtCedClie.Text = txtCedula.Text
            .ShowDialog()
        End With
    End Sub
    Public Sub bTf10()
        Tpo_Vta = "OT"
        xIrDesglose = False

        ' Without a claim number (txtSiniestro), code, patient and advisor are required; any one
        ' blank, or a failed child validation, stops the save.
        If ValidateChildren() = False Or (txtSiniestro.Text = vbNullString And (txtCodigo.Text = vbNullString Or txtpaciente.Text = vbNullString Or cmbAsesor.Text = vbNullString)) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Exit Sub
        ElseIf txtSiniestro.Text <> vbNullString And (txtCodigo.Text = vbNullString Or txtpaciente.Text = vbNullString Or cmbAsesor.Text = vbNullString Or txtSeguro.Text = vbNullString Or txtPlaca.Text = vbNullString Or txtpoliza.Text = vbNullString) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' xValBtGua is raised before ValidBusOrden, and TempRep is read after it, so the save runs
        ' only when that call leaves TempRep True.
        xValBtGua = True
        Call ValidBusOrden()
        If TempRep = True Then
            Call GrabaRegBD()
        Else
            MsgBox("No se Actualizaron los registros", MsgBoxStyle.Information)
        End If
    End Sub
    Public Sub bTF9()
        Dim xArea As String = Nothing

        ' A value of "C" in ValidAcceso stops this path before any database access.
        If ValidAcceso = "C" Then
            MsgBox("Demo caduco solicite activación", MsgBoxStyle.Information)
            Exit Sub
        End If
        With rs
            ' Single quotes in the user code are doubled so the value stays inside the SQL string
            ' literal.
            .Open("Select *From ACCESO Where Usuario = '" & Replace(innCod_Usu, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If .EOF = False AndAlso IsDBNull(.Fields("CAJA").Value) = False Then
                xArea = .Fields("CAJA").Value
            End If
            .Close()
        End With
        ' Only a CAJA value of "O" lets the save run; with no ACCESO row or a null CAJA, xArea
        ' stays Nothing, which compares as an empty string, so the user gets the restricted-access
        ' message.
        If xArea = "O" Then
            ' Ir a Venta
            Tpo_Vta = "OT"
            ' Same save flow as bTf10, but with xIrDesglose set to True.
            xIrDesglose = True

            ' Unlike bTf10, code, patient and advisor are required here whether or not a claim
            ' number is present.
            If ValidateChildren() = False Or (txtCodigo.Text = vbNullString Or txtpaciente.Text = vbNullString Or cmbAsesor.Text = vbNullString) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Exit Sub
            ElseIf txtSiniestro.Text <> vbNullString And (txtCodigo.Text = vbNullString Or txtpaciente.Text = vbNullString Or cmbAsesor.Text = vbNullString Or txtSeguro.Text = vbNullString Or txtPlaca.Text = vbNullString Or txtpoliza.Text = vbNullString) Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                Exit Sub
            End If

            xValBtGua = True
            Call ValidBusOrden()
            If TempRep = True Then
                Call GrabaRegBD()
            Else
                MsgBox("No se Actualizaron los registros", MsgBoxStyle.Information)
            End If
            Exit Sub
        Else
            MsgBox("Acceso Restringido, Comuníquese con el administrador del sistema", MsgBoxStyle.Information)
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Reads the branch's last order number from CONTROL and keeps the next one in xUlt_Orden, e.g.
    ''' ULT_ORDEN 41 gives 42; a null value gives 1.
    ''' </summary>
    Private Sub ValidUltOrden()
        Try
            With rs
                .Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If .EOF = False Then
                    If IsDBNull(.Fields("ULT_ORDEN").Value) = False Then
                        xUlt_Orden = .Fields("ULT_ORDEN").Value + 1
                    Else
                        xUlt_Orden = 1
                    End If
                    lblUlt_Orden.Text = xUlt_Orden
                ' With no CONTROL row for the branch the number starts at 1, but lblUlt_Orden
                ' keeps whatever it showed before.
                ElseIf .EOF = True Then
                    xUlt_Orden = 1
                End If
                .Close()
            End With
        Catch ex As Exception
            ' Errors are only reported in a message box, so callers such as Limpiar carry on
            ' afterwards.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form to a blank order: clears inputs, totals, insurance fields and session
    ''' variables, then reloads the advisor and currency lists.
    ''' </summary>
    Private Sub Limpiar()
        Call StaRecorset()
        Dim xCodCarg As String = Nothing
        Try
            txtCedula.Text = vbNullString
            DataGridView1.Enabled = True
            cmbNroOrden.Items.Clear()
            ' Mono: a current cell in the new row makes Clear add that row, left with a stale index that breaks painting.
            DataGridView1.CurrentCell = Nothing
            DataGridView1.Rows.Clear()
            cmbAsesor.Items.Clear()
            cmbMoneda.Items.Clear()
            xSaldoOrd = 0
            Modifica = False
            xValBtGua = False
            txtCodigo.Text = vbNullString
            cmbAsesor.Text = vbNullString
            cmbTCliente.Text = vbNullString
            lblCliente.Text = vbNullString
            txtpaciente.Text = vbNullString
            xCodVended = Nothing
            xNomVended = Nothing
            xApelliPac = Nothing
            xTpoClient = Nothing
            txtTotal.Text = vbNullString
            txtGravable.Text = vbNullString
            txtExento.Text = vbNullString
            txtDescuento.Text = vbNullString
            txtImpuesto.Text = vbNullString
            txtpoliza.Text = vbNullString
            cmbMoneda.Enabled = True
            ' ValidUltOrden opens and closes rs itself, so it has to finish before the EMPL query
            ' below reuses the same recordset.
            Call ValidUltOrden()
            xTpoLente = 1
            txtCodSeguro.Text = vbNullString
            txtSeguro.Text = vbNullString
            txtCodPlaca.Text = vbNullString
            txtPlaca.Text = vbNullString
            txtSiniestro.Text = vbNullString
            txtVerPlaca.Text = vbNullString
            RichTextBox1.Text = vbNullString

            With rs
                ' Active employees except code 00003 fill the advisor list; after the loop
                ' xCodVended and xNomVended hold the values of the last row read.
                .Open("Select *from EMPL where STATUS = 'A' and cod_emp <> '00003'", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                Do While .EOF = False

                    If IsDBNull(.Fields("COD_EMP").Value) = False Then
                        xCodVended = .Fields("COD_EMP").Value
                    Else
                        xCodVended = Nothing
                    End If
                    If IsDBNull(.Fields("NOMBRE").Value) = False Then
                        xNomVended = .Fields("NOMBRE").Value
                    Else
                        xNomVended = Nothing
                    End If
                    If IsDBNull(.Fields("COD_CAR").Value) = False Then
                        xCodCarg = .Fields("COD_CAR").Value
                    Else
                        xCodCarg = Nothing
                    End If

                    ' Entries take the form code, hyphen, name; a null code or name is
                    ' concatenated as empty, so such a row still adds an entry like "00012-".
                    cmbAsesor.Items.Add(xCodVended & "-" & xNomVended)

                    .MoveNext()
                Loop
                .Close()

                .Open("Select *from SUMON", cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

                Do While .EOF = False

                    ' Every currency is listed; the one selected depends on sPVP_MonEXT: "x" picks
                    ' the row with MONEDA_PREDO set, anything else picks the row with MONEDA_LOCAL
                    ' set, and if several rows qualify the last one read wins.
                    cmbMoneda.Items.Add(.Fields("TIP_MONEDA").Value)
                    ' Moneda en la que se realiza cotizacion
                    If sPVP_MonEXT = "x" Then
                        If IsDBNull(.Fields("MONEDA_PREDO").Value) = False Then
                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            xCodDivisa = .Fields("CODIGO").Value
                            xSimbolo = .Fields("SIMBOLO").Value
                            ' The rate is zeroed whenever a currency is selected; Mostrar_Tasa
                            ' runs only after both queries have closed rs.
                            xTasaVigen = 0
                        End If
                    Else
                        If IsDBNull(.Fields("MONEDA_LOCAL").Value) = False Then
                            cmbMoneda.Text = .Fields("TIP_MONEDA").Value
                            xCodDivisa = .Fields("CODIGO").Value
                            ' Only the local-currency branch stores xTipoMenda.
                            xTipoMenda = .Fields("MONEDA_LOCAL").Value
                            xSimbolo = .Fields("SIMBOLO").Value
                            xTasaVigen = 0
                        End If
                    End If

                    .MoveNext()
                Loop
                .Close()
            End With
            Call Mostrar_Tasa()

            ' Panel5 is hidden last, after the lists and rate have been reloaded.
            Panel5.Visible = False
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

End Class
