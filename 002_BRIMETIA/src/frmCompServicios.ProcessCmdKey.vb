' Handles data entry for a services purchase form whose grid rows are filled one cell at a time
' with the Enter key. ProcessCmdKey catches Enter while the grid has focus, moves to the next cell
' and, depending on the column just left, looks up the product in PRODUCTO, creates a new product
' with its code counters, or recomputes the row total before calling CalTotaliza. Every query goes
' through CrearComando on the shared connection Cn, and the shared recordsets Rs and Rc are opened
' and closed within each step. The currency combo loads xTipoMenda and the currency symbol, and
' the cost conversion in the code column depends on them. The remaining handlers pass button
' clicks to Limpiar, Guardar, Anular and xPrinter, search providers, and flag required text boxes
' that are empty.
#Region "Importaciones"
Imports System
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Windows.Forms.MessageBox
#End Region
Partial Public Class frmCompServicios
    Inherits System.Windows.Forms.Form

#Region "Declaracion de variables"
#End Region

    'Crea un comando con parametros para evitar concatenar valores en la consulta
    Private Function CrearComando(ByVal sql As String, ByVal ParamArray valores() As String) As ADODB.Command
        Dim cmd As New ADODB.Command
        ' The command runs on the shared connection Cn, so Cn must already be open before the
        ' caller calls Open or Execute with it.
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        For Each valor As String In valores
            Dim texto As String = If(valor, "")
            ' Each value becomes a positional adVarWChar input parameter, in the same order as the
            ' ? markers in the SQL. Its size is the text length but never below 1, so "ABC" gets
            ' size 3 and a Nothing value, turned into "" above, still gets a valid size of 1.
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

#Region "NAVEGACION EN EL MANTENIMIENTO"

    ''' <summary>
    ''' Returning True tells WinForms that the key was handled, which stops the grid's own Enter
    ''' behaviour of moving straight down a row.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim xCod As String, xCostoIni As String
        Dim xGrab As Double = 0
        Dim xStaInve As String
        Dim StaProd As Boolean = False
        Dim ProdDefi As Boolean
        Dim xCompGrav As String
        Try
            ' The selection mode is set again on every key press, before the focus check, so it
            ' applies even when the key is handed to the base class.
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            ' Keys are only intercepted while the grid has focus or a cell is being edited. In any
            ' other case, and for any key other than Enter, the normal form handling runs.
            If DataGridView1.Focused = True OrElse DataGridView1.IsCurrentCellInEditMode = True Then
            Else
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            If keyData <> Keys.Enter Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
            'para que el enter recorra de fila y columna
            Dim curCelda As DataGridViewCell = DataGridView1.CurrentCell

            ' If the grid has no current cell, curCelda is Nothing, this line throws, and the
            ' outer Catch shows the message.
            Dim nColumna As Integer = curCelda.ColumnIndex
            Dim nFila As Integer = curCelda.RowIndex
            ' obtener la ultima columna del datagrim
            If nColumna = DataGridView1.Columns.Count - 1 Then
                'obtener la ultima fila del datagrin
                If nFila = DataGridView1.Rows.Count - 1 Then
                    'Se situa en la ultima celda
                    curCelda = DataGridView1.Rows(0).Cells(0)
                Else
                    curCelda = DataGridView1.Rows(nFila + 1).Cells(0)
                End If
            ElseIf nColumna = 0 Then
                ' Focus is moved to column 1 first, then the product code typed in column 0 is
                ' read.
                curCelda = DataGridView1.Rows(nFila).Cells(nColumna + 1)
                DataGridView1.CurrentCell = curCelda
                xCod = Convert.ToString(DataGridView1.Rows(nFila).Cells(nColumna).Value)
                With Rs
                    ' The code is passed as a parameter. Rs is closed again at the end of this
                    ' With block so that later steps can reuse it.
                    .Open(CrearComando("Select *From Producto Where Cod_arti = ?", xCod))
                    If Not .EOF Then
                        ' ProdDefi records whether the code exists. The branch with ProdDefi =
                        ' False further down treats the code as a new product whose description
                        ' will be typed in column 2.
                        ProdDefi = True
                        If Not IsDBNull(.Fields!COSTO.Value) Then
                            xCostoIni = CStr(.Fields!COSTO.Value)
                        Else
                            xCostoIni = Nothing
                        End If
                        If Not IsDBNull(.Fields!STA_INV.Value) Then
                            xStaInve = CStr(.Fields!STA_INV.Value)
                        Else
                            xStaInve = Nothing
                        End If
                        If Not IsDBNull(.Fields!INVENTARIO.Value) Then
                            xValueInve = CStr(.Fields!INVENTARIO.Value)
                        Else
                            xValueInve = Nothing
                        End If
                        If Not IsDBNull(.Fields!COMP_GRAV.Value) Then
                            xCompGrav = CStr(.Fields!COMP_GRAV.Value)
                        Else
                            xCompGrav = Nothing
                        End If
                        'recupera descripcion del articulo
                        If Not IsDBNull(.Fields!DES_Arti.Value) Then
                            DataGridView1.Rows(nFila).Cells(2).Value = .Fields!DES_Arti.Value
                        Else
                            DataGridView1.Rows(nFila).Cells(2).Value = Nothing
                        End If
                        'recupera cantidad del articulo
                        If Not IsDBNull(.Fields!CAN_VTAS.Value) Then
                            DataGridView1.Rows(nFila).Cells(3).Value = .Fields!CAN_VTAS.Value
                        Else
                            DataGridView1.Rows(nFila).Cells(3).Value = Nothing
                        End If
                        ' The stored cost is converted between local currency and foreign
                        ' currency. With sPVP_MonEXT empty and xTipoMenda not "x", a cost of 100
                        ' at a rate xTasaVigen of 4 becomes "25". With both set to "x" it becomes
                        ' "400". Any other combination keeps the cost as stored. A Nothing cost
                        ' converts to 0.
                        If sPVP_MonEXT = Nothing Then
                            If xTipoMenda = "x" Then
                                xCostoIni = xCostoIni
                            Else
                                'Se diferencia los costos de acuerdo a la divisa y moneda local
                                xCostoIni = CStr(Convert.ToDouble(xCostoIni) / xTasaVigen)
                            End If
                        ElseIf sPVP_MonEXT = "x" Then
                            If xTipoMenda = "x" Then
                                'divisa en PVP externo
                                xCostoIni = CStr(Convert.ToDouble(xCostoIni) * xTasaVigen)
                            Else
                                xCostoIni = xCostoIni
                            End If
                        End If
                        'recupera precio de compra
                        DataGridView1.Rows(nFila).Cells(4).Value = xCostoIni
                        If Not IsDBNull(.Fields!IMPUESTO.Value) Then
                            DataGridView1.Rows(nFila).Cells(8).Value = .Fields!IMPUESTO.Value
                        Else
                            DataGridView1.Rows(nFila).Cells(8).Value = Nothing
                        End If
                        If Not IsDBNull(.Fields!TIPO_PRO.Value) Then
                            DataGridView1.Rows(nFila).Cells(9).Value = .Fields!TIPO_PRO.Value
                        Else
                            DataGridView1.Rows(nFila).Cells(9).Value = Nothing
                        End If
                    Else
                        xCompGrav = Nothing
                        xValueInve = Nothing
                        xStaInve = Nothing
                        ProdDefi = False
                    End If
                    .Close()
                End With
                'para evitar que modifiquen la columna 2
                DataGridView1.Rows(nFila).Cells(2).ReadOnly = True
                ' A COMP_GRAV of "S" marks the row as taxable ("G"). A COMP_GRAV of "N" marks it
                ' as exempt ("E") and clears its tax rate in column 8. Any other value leaves
                ' column 5 as it was.
                If xCompGrav = "S" Then
                    DataGridView1.Rows(nFila).Cells(5).Value = "G"
                ElseIf xCompGrav = "N" Then
                    DataGridView1.Rows(nFila).Cells(8).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(5).Value = "E"
                End If
                ' The inventory check comes first, so an inventory product is rejected even when
                ' it is also held or has the reserved code. The row is wiped in columns 0, 2 to 5
                ' and 7 to 9, and focus returns to column 0.
                If xValueInve = "I" Then
                    MsgBox("Los productos de inventario no aplican para entradas de servicios ", MsgBoxStyle.Information)
                    DataGridView1.Rows(nFila).Cells(0).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(2).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(3).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(4).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(5).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(7).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(8).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(9).Value = Nothing
                    curCelda = DataGridView1.Rows(nFila).Cells(0)
                    StaProd = False
                ElseIf ProdDefi = False Then
                    DataGridView1.Rows(nFila).Cells(2).ReadOnly = False
                    ' Mono keeps a cell of a read-only column read-only; the column is opened as well.
                    DataGridView1.Columns(2).ReadOnly = False
                    ' Once a line is accepted, the currency combo is disabled, so the currency can
                    ' no longer change under the rows already entered.
                    If cmbMoneda.Enabled = True Then cmbMoneda.Enabled = False
                    'visualizacion de articulo por producir
                    If xValueInve = "S" Then DataGridView1.Rows(nFila).DefaultCellStyle.ForeColor = Color.Red
                    curCelda = DataGridView1.Rows(nFila).Cells(nColumna + 2)
                    If ActPanel5 = True Then Panel5.Visible = True
                    StaProd = True
                ElseIf xStaInve = "R" And xCod <> "4999999" Then
                    MsgBox("producto retenido por proceso de inventario...", MsgBoxStyle.Information)
                    DataGridView1.Rows(nFila).Cells(0).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(2).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(3).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(4).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(5).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(7).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(8).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(9).Value = Nothing
                    StaProd = False
                ElseIf xCod = "4999999" Then
                    MsgBox("Código exclusivo para Orden de Trabajo...", MsgBoxStyle.Information)
                    DataGridView1.Rows(nFila).Cells(0).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(2).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(3).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(4).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(5).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(7).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(8).Value = Nothing
                    DataGridView1.Rows(nFila).Cells(9).Value = Nothing
                    StaProd = False
                Else
                    If cmbMoneda.Enabled = True Then cmbMoneda.Enabled = False
                    If xValueInve = "S" Then DataGridView1.Rows(nFila).DefaultCellStyle.ForeColor = Color.Red
                    curCelda = DataGridView1.Rows(nFila).Cells(nColumna + 3)
                    StaProd = True
                End If
                'Captura el Tipo de producto(c,m,c,o,l,m)
            ElseIf nColumna = 2 Then
                ' BusTipo runs before the code swap below. After the swap, the typed code is kept
                ' in addCodiAlte and column 0 holds addCodiProd, which becomes the code that is
                ' looked up and inserted.
                BusTipo()
                curCelda = DataGridView1.Rows(nFila).Cells(nColumna + 1)
                DataGridView1.CurrentCell = curCelda
                addCodiAlte = Convert.ToString(DataGridView1.Rows(nFila).Cells(0).Value)
                DataGridView1.Rows(nFila).Cells(0).Value = addCodiProd
                xCod = Convert.ToString(DataGridView1.Rows(nFila).Cells(0).Value)
                Dim xDesc As String = Convert.ToString(DataGridView1.Rows(nFila).Cells(nColumna).Value)
                With Rs
                    ' If a product with this code already exists, nothing is inserted, but the tax
                    ' marks below are still written to the row.
                    .Open(CrearComando("Select *From PRODUCTO Where Cod_arti = ?", xCod))
                    Try
                    If .EOF Then
                        ' When StCorr is "A", CODIFICA keeps the last sequence number for each
                        ' product type Prod_Loc. A row is created if none exists, and an existing
                        ' ULT_CONS is only replaced when the new code compares greater, so the
                        ' counter only moves forward.
                        If StCorr = "A" Then
                            'Recupera la ultima codificacion del producto
                            With Rc
                                .Open("Select *From CODIFICA Where TIPO_PRO = '" & Prod_Loc & "'", Cn)
                                If .EOF Then
                                    CrearComando("Insert Into CODIFICA (Tipo_Pro,Ult_Cons) Values ('" & Prod_Loc & "', ?)", xCod).Execute()
                                Else
                                    If Not .EOF Then
                                        If .Fields!ULT_CONS.Value < xCod Then
                                            CrearComando("Update CODIFICA set Ult_Cons = ? Where Tipo_Pro = '" & Prod_Loc & "'", xCod).Execute()
                                        End If
                                    End If
                                End If
                                .Close()
                            End With
                        End If
                        'Inserta cuando es un nuevo producto
                        CrearComando("Insert Into PRODUCTO (Cod_Arti,Tipo_Pro,Des_Arti,Pvp_Arti,Status,Impuesto,Promocion,Cod_Suc,Linea,Sub_Linea,Clase,Grupo_Pre,Fabri_Casa,Tipo_Visi,Color,Fec_Ing,Cod_Prov,Modelo,Vtas_Grav,Comp_Grav,Cod_Alter,Hora_Ing,Can_exis,Can_Rese,Inventario,Can_Vtas,Descuento,costo,cost_prom,factor) Values (?, '" & Prod_Loc & "', ?, '" & 0 & "', 'A', '" & xPorc_IVA & "', 'N', '" & innCod_Suc & "', 'NA', 'NA', '" & Clas_Loc & "', '" & Clas_Loc & "', 'NA', 'NA', 'NA', '" & Today & "', ?, '" & Nothing & "', 'S', 'S', ?, '" & Nothing & "', '" & 0 & "', '" & 0 & "', 'S', '" & 1 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & sPVPFactor & "')", xCod, xDesc, txtCodProv.Text, addCodiAlte).Execute()
                        ' The CONTROL column that is updated depends on Prod_Loc. Types 1 to 6 and
                        ' 8 each update their own ULT_ column for the branch innCod_Suc, while any
                        ' other value updates none.
                        If Prod_Loc = 1 Then
                            CrearComando("Update CONTROL set ULT_LSOL = ? Where COD_SUC = '" & innCod_Suc & "'", xCod).Execute()
                        End If
                        If Prod_Loc = 2 Then
                            CrearComando("Update CONTROL set ULT_MONTU = ? Where COD_SUC = '" & innCod_Suc & "'", xCod).Execute()
                        End If
                        If Prod_Loc = 3 Then
                            CrearComando("Update CONTROL set ULT_CRIST = ? Where COD_SUC = '" & innCod_Suc & "'", xCod).Execute()
                        End If
                        If Prod_Loc = 4 Then
                            CrearComando("Update CONTROL set ULT_LCONT = ? Where COD_SUC = '" & innCod_Suc & "'", xCod).Execute()
                        End If
                        If Prod_Loc = 5 Then
                            CrearComando("Update CONTROL set ULT_LIQUI = ? Where COD_SUC = '" & innCod_Suc & "'", xCod).Execute()
                        End If
                        If Prod_Loc = 6 Then
                            CrearComando("Update CONTROL set ULT_MISCE = ? Where COD_SUC = '" & innCod_Suc & "'", xCod).Execute()
                        End If
                        If Prod_Loc = 8 Then
                            CrearComando("Update CONTROL set ULT_CARGO = ? Where COD_SUC = '" & innCod_Suc & "'", xCod).Execute()
                        End If
                    End If
                    Finally
                        ' The Finally block closes Rs even when an insert or update throws. The
                        ' exception then reaches the outer Catch.
                        .Close()
                    End Try
                End With
                ' The new-description row is always marked taxable, with the current rate
                ' xPorc_IVA and type Prod_Loc, whether or not a product was inserted.
                DataGridView1.Rows(nFila).Cells(5).Value = "G"
                DataGridView1.Rows(nFila).Cells(8).Value = xPorc_IVA
                DataGridView1.Rows(nFila).Cells(9).Value = Prod_Loc
            ElseIf nColumna = 3 Then
                ' Leaving the quantity column only moves focus to the cost column. The total waits
                ' until the cost is entered.
                curCelda = DataGridView1.Rows(nFila).Cells(nColumna + 1)
                DataGridView1.CurrentCell = curCelda
                'cantidad
                Dim xCant As Double = Convert.ToDouble(DataGridView1.Rows(nFila).Cells(3).Value)
            ElseIf nColumna = 4 Then
                curCelda = DataGridView1.Rows(nFila).Cells(nColumna + 1)
                DataGridView1.CurrentCell = curCelda
                xGrab = 0
                ' The typed cost goes through CalPrecio and is then rounded to 2 decimals with
                ' Val, which reads a period as the decimal point. For example, 12.3456 is stored
                ' as 12.35.
                xCostoIni = Convert.ToString(DataGridView1.Rows(nFila).Cells(nColumna).Value)
                xCostoIni = CalPrecio(xCostoIni)
                DataGridView1.Rows(nFila).Cells(nColumna).Value = Math.Round(Val(xCostoIni), 2)
                ' This replaces the target set just above, so after a cost is entered, Enter moves
                ' to column 0 of the next row.
                curCelda = DataGridView1.Rows(nFila + 1).Cells(0)
                StaProd = True
            ElseIf nColumna = 5 Then
                curCelda = DataGridView1.Rows(nFila).Cells(nColumna + 1)
            ElseIf nColumna = 6 Then
                curCelda = DataGridView1.Rows(nFila).Cells(nColumna + 1)
            ElseIf nColumna = 7 Then
                ' Column 7 ends the row only when it is not the last column, because the
                ' last-column case is handled first.
                curCelda = DataGridView1.Rows(nFila + 1).Cells(0)
                StaProd = False
            End If
            ' The cell chosen by whichever branch ran becomes current here, once for all branches.
            DataGridView1.CurrentCell = curCelda
            ' xGrab is a discount percentage, and every path that reaches this point leaves it at
            ' 0. For example, quantity 3 and cost 12.50 give a total of 37.50 in column 7, and
            ' then CalTotaliza updates the form totals.
            If StaProd = True Then
                'Captura la cantidad
                Dim Cantidad As Double = Convert.ToDouble(DataGridView1.Rows(nFila).Cells(3).Value)
                Dim xPvp As Double = Convert.ToDouble(DataGridView1.Rows(nFila).Cells(4).Value)
                Dim TasaImpuesto As Double = Convert.ToDouble(DataGridView1.Rows(nFila).Cells(8).Value)

                'Calculo monto del descuento  
                xGrab = Cantidad * xPvp * xGrab / 100
                Dim TotalRow As Double = (Cantidad * xPvp) - xGrab
                Dim MontoImpue_inde As Double = (TotalRow * TasaImpuesto) / 100
                TotalRow = Math.Round(TotalRow, 2)
                DataGridView1.Rows(nFila).Cells(7).Value = TotalRow
                CalTotaliza()
            End If
        Catch ex As Exception
            ' Errors are only shown to the user, and the method still returns True, so Enter is
            ' handled even when a step fails.
            MsgBox(ex.Message)
        End Try
        Return True '<------ Evento que detecta el complemento que oprimen la tecla enter 

    End Function
#End Region
    Private Sub cmbMoneda_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbMoneda.SelectedIndexChanged
        Try
            With Rc
                ' The currency is looked up by the text of the combo. If it is not found,
                ' xCodDivisa, xSimbolo and xTipoMenda keep their previous values.
                .Open(CrearComando("Select *from SUMON Where Tip_Moneda = ?", cmbMoneda.Text))
                If Not .EOF Then
                    xCodDivisa = .Fields!Codigo.Value
                    xSimbolo = .Fields!SIMBOLO.Value
                    If Not IsDBNull(.Fields!MONEDA_LOCAL.Value) Then
                        ' xTipoMenda is the value that the cost conversion in the grid compares
                        ' with "x".
                        xTipoMenda = .Fields!MONEDA_LOCAL.Value
                    Else
                        xTipoMenda = Nothing
                    End If
                End If
                .Close()
            End With
            ' The total labels are rebuilt with the currency symbol, and Mostrar_Tasa runs after
            ' the fields are loaded.
            Label11.Text = "Descuento " & xSimbolo
            Label10.Text = "Exento " & xSimbolo
            Label9.Text = "Gravable " & xSimbolo
            Label7.Text = "Impuesto  " & IVA & " " & xSimbolo
            Label12.Text = "Total " & xSimbolo
            Mostrar_Tasa()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNuevo.Click
        ' Limpiar resets the form for a new entry.
        Limpiar()
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        BusProv()
    End Sub

    Private Sub txtCodProv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodProv.KeyPress
        If e.KeyChar = Chr(13) Then
            ' FormAct is set to 22 before either path. An empty code opens the provider search
            ' dialog, and a filled code is looked up with BusProv.
            FormAct = 22
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else
                BusProv()
            End If
        End If
    End Sub

    '"Salir: para vaciar los datos skipeados"'
    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        ' The form is cleared before it closes.
        Limpiar()
        Close()
    End Sub

    Private Sub btAddProv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAddProv.Click
        With frmProveedor
            ' FormAct is set to 22 before the provider dialog opens, just as it is before the
            ' provider search.
            FormAct = 22
            .ShowDialog()
        End With
    End Sub
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        Guardar()
    End Sub
    Private Sub btAnular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAnular.Click
        Anular()
    End Sub
    Private Sub btPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btPrint.Click
        xPrinter()
    End Sub

    Private Sub cmbtipoent_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbtipoent.SelectedIndexChanged
        ' Sta_Entra keeps only the first character of the selected entry type.
        Sta_Entra = Mid(cmbtipoent.Text, 1, 1)
    End Sub

    Private Sub txtFactura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFactura.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtOrden_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOrden.KeyPress
        ' SoloNumeros runs before enter, so the order number field takes digits only.
        func.SoloNumeros(e)
        func.enter(e)
    End Sub

    Private Sub txtControl_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtControl.KeyPress
        func.enter(e)
    End Sub
    Private Sub txtCodProv_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodProv.Validated
        ' An empty provider code sets the "required" error on erroricono, and a filled code clears
        ' it. The invoice and control fields below follow the same rule.
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(sender, "")
            Else
                Me.erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(sender, Err.Description)
        End Try
    End Sub
    Private Sub txtFactura_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFactura.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(sender, "")
            Else
                Me.erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(sender, Err.Description)
        End Try
    End Sub
    Private Sub txtControl_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtControl.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(sender, "")
            Else
                Me.erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub btBusRecep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBusRecep.Click
        ' A provider must be chosen first. The reception search panel then opens with the search
        ' type "Entrada" and focus on txtRecep.
        If txtCodProv.Text = Nothing Then
            MsgBox("Seleccione proveedor para búsqueda de recepción", MsgBoxStyle.Information)
            Exit Sub
        End If
        Panel6.Visible = True
        cmbTpoBus.Text = "Entrada"
        txtRecep.Focus()
    End Sub
End Class
