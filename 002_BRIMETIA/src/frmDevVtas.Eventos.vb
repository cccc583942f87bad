' Event handlers for a returns form that builds a return against either an order (OPC_DEV = 1) or
' an invoice (OPC_DEV = 2). Load opens the ADO connection, resets shared state, fills the motive
' list from SIMOTIVO and sets up the grid for the chosen mode. Enter in the grid recalculates a
' row's amount, and the checkbox clicks in invoice mode refresh totals; both go through calculo.
' Accept runs a series of checks that each set Ban_Logic, then on confirmation either prints to
' the fiscal device or posts through ActProcNormal. After printing, the timers read device status,
' and Timer1 posts when Nro_Cf differs from the number it reads.
Imports ADODB
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraBars

Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Connects first because the SIMOTIVO query below runs on Cn, then shapes the form for the
    ''' mode held in OPC_DEV.
    ''' </summary>
    Private Sub frmDevVtas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Conectar con la Base de Datos
        ConexionesBD.ConectADO()

        Text2.Enabled = False
        Text3.Enabled = False
        Text4.Enabled = False
        Text5.Visible = False
        Text6.Visible = False
        Text7.Visible = False
        ComboBox1.Visible = False
        Label13.Visible = False
        xTpoNotaGenera = 251

        'Limpiar Variables
        xNroTpPago = Nothing
        ' These shared values are reset on every load so totals and document numbers left from an
        ' earlier use of the form do not carry over.
        Ult_Sob = 0
        Nro_Docu = 0
        Valic_Ord = False

        Frame23.Visible = False

        ' The eight totals boxes are display-only and start at zero formatted with two decimals,
        ' until calculo fills them.
        txtneto0.Enabled = False
        txtneto0.Text = FormatNumber(0, 2)
        txtneto1.Enabled = False
        txtneto1.Text = FormatNumber(0, 2)
        txtneto2.Enabled = False
        txtneto2.Text = FormatNumber(0, 2)
        txtneto3.Enabled = False
        txtneto3.Text = FormatNumber(0, 2)
        txtneto4.Enabled = False
        txtneto4.Text = FormatNumber(0, 2)
        txtneto5.Enabled = False
        txtneto5.Text = FormatNumber(0, 2)
        txtneto6.Enabled = False
        txtneto6.Text = FormatNumber(0, 2)
        txtneto7.Enabled = False
        txtneto7.Text = FormatNumber(0, 2)

        Label28.Text = "Impuesto  " & IVA

        ' OPC_DEV picks the caption and the document label. Any value other than 1 or 2 leaves
        ' both as designed, and Tpo_Imp "N" shows the invoice number label instead of the
        ' reference label.
        If OPC_DEV = 1 Then
            Me.Text = "Devolución en abonos"
            Label1.Text = "Nro.Orden:  "
        ElseIf OPC_DEV = 2 Then
            Me.Text = "Devolución en facturas"
            If Tpo_Imp = "N" Then
                Label1.Text = "Nro.Factura:"
            Else
                Label1.Text = "Nro.Referencia:"
            End If
        End If

        Label22.Text = Me.Text

        txtcontrol.Enabled = False

        'Cargando el Formulario
        'Opciones:Devolucion en Ordenes o Vtas.
        'Opc_Mot=10 Mot. Devolucion ordenes de Trabajo
        'Opc_Mot=11 Mot. Devolucion de Refacciones

        With Rs
            ' Only motives with the listed codes are offered. Code "10" is preselected for orders
            ' and "11" for invoices, and Combo1_SelectedIndexChanged maps the chosen description
            ' back to Opc_Mot.
            .Open("Select *From SIMOTIVO order by Cod_Motivo asc", Cn)
            While Not .EOF
                If !COD_MOTIVO = "01" Or !COD_MOTIVO = "02" Or !COD_MOTIVO = "04" _
                Or !COD_MOTIVO = "05" Or !COD_MOTIVO = "06" _
                Or !COD_MOTIVO = "07" Or !COD_MOTIVO = "08" Or !COD_MOTIVO = "10" Or !COD_MOTIVO = "11" Then
                    Combo1.Items.Add(!DES_MOTIVO)
                    If OPC_DEV = 1 And !COD_MOTIVO = "10" Then
                        Combo1.Text = !DES_MOTIVO
                    End If
                    If OPC_DEV = 2 And !COD_MOTIVO = "11" Then
                        Combo1.Text = !DES_MOTIVO
                    End If
                End If
                .MoveNext()
            End While
            .Close()
        End With


        ' Column 0 (the selection checkbox) is the only column set editable here. Amounts in
        ' column 6 are written by ProcessCmdKey, not typed.
        DataGridView1.AllowUserToAddRows = True

        DataGridView1.Columns(0).ReadOnly = False
        DataGridView1.Columns(1).ReadOnly = True
        DataGridView1.Columns(2).ReadOnly = True
        DataGridView1.Columns(3).ReadOnly = True
        DataGridView1.Columns(4).ReadOnly = True
        DataGridView1.Columns(5).ReadOnly = True
        DataGridView1.Columns(6).ReadOnly = True
        DataGridView1.Columns(7).ReadOnly = True

        If OPC_DEV = 2 Then
            ' Invoice mode only: a checkbox is laid over the header of column 0, placed from that
            ' header cell's display rectangle (row -1 is the header row) plus an offset of 8,2.
            ' Its handlers are attached here, so they do not exist in order mode, where column 0
            ' is hidden instead.
            Dim rect As Rectangle = DataGridView1.GetCellDisplayRectangle(0, -1, True)
            Dim pCheckBoxHeader As Point = rect.Location
            Checkboxheader.Location = New Point(pCheckBoxHeader.X + 8, pCheckBoxHeader.Y + 2)
            Checkboxheader.Size = New Size(18, 18)
            Checkboxheader.BackColor = Color.White
            DataGridView1.Controls.Add(Checkboxheader)
            AddHandler Checkboxheader.Click, AddressOf headercheckbox_Click
            AddHandler DataGridView1.CellContentClick, AddressOf datagridview_cellclick
        ElseIf OPC_DEV = 1 Then
            DataGridView1.Columns(0).Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Takes over Enter while the grid has focus or is editing, and passes other keys to the base
    ''' class. On the last column Enter moves to the first cell of the next row, or wraps to row 0.
    ''' On column 0 it does nothing. On columns 3 and 4 it moves one cell right and recalculates the
    ''' row. Returning True marks Enter as handled, including after a caught error.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            Dim Cantidad As Double
            Dim Pvp_Ref As Double
            Dim Por_Desc As Double
            Dim Descuento As Double
            Dim Cant_Desc As Double
            Dim Impor_Grid As String
            DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect

            ' check to see that we are currently editing
            If DataGridView1.Focused OrElse DataGridView1.IsCurrentCellInEditMode Then
                ' only interested in ENTER key for this example
                If keyData <> Keys.Enter Then
                    Return MyBase.ProcessCmdKey(msg, keyData)
                Else
                    Dim cell As DataGridViewCell = DataGridView1.CurrentCell
                    Dim colIndex As Integer = cell.ColumnIndex
                    Dim rowIndex As Integer = cell.RowIndex

                    If colIndex = DataGridView1.Columns.Count - 1 Then
                        ' go to the first cell on the next row, 
                        ' or first cell if on last row
                        If rowIndex = DataGridView1.Rows.Count - 1 Then
                            cell = DataGridView1.Rows(0).Cells(0)
                        Else
                            cell = DataGridView1.Rows(rowIndex + 1).Cells(0)
                        End If
                        If cell.Visible Then
                            DataGridView1.CurrentCell = cell
                        End If

                    ElseIf colIndex = 0 Then
                    ElseIf colIndex = 3 Then
                        'Tecla Enter 
                        cell = DataGridView1.Rows(rowIndex).Cells(colIndex + 1)
                        DataGridView1.CurrentCell = cell
                        Cantidad = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(3).Value)
                        Pvp_Ref = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(4).Value)
                        Por_Desc = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(7).Value)
                        Descuento = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(5).Value)

                        ' Amount = quantity × price − discount, then column 7's percentage of that
                        ' is added. Example: 2 × 50 − 10 = 90; 90 × 16 / 100 = 14.4; stored as
                        ' 104.40. Impor_Grid is a String, so each step converts through text and
                        ' CDbl.
                        If Por_Desc > 0 Then
                            Impor_Grid = Cantidad * Pvp_Ref - Descuento
                            Cant_Desc = CDbl(Impor_Grid) * Por_Desc / 100
                            Impor_Grid = CDbl(Impor_Grid) + Cant_Desc
                        Else
                            Impor_Grid = Cantidad * Pvp_Ref - Descuento
                        End If

                        Impor_Grid = FormatNumber(Impor_Grid, 2)
                        DataGridView1.Rows(rowIndex).Cells(6).Value = Impor_Grid
                        ' Sets xCelAlter before calculo refreshes the form totals from the edited
                        ' row.
                        xCelAlter = True
                        calculo()
                    ElseIf colIndex = 4 Then
                        'Tecla Enter 
                        cell = DataGridView1.Rows(rowIndex).Cells(colIndex + 1)
                        DataGridView1.CurrentCell = cell
                        Cantidad = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(3).Value)
                        Pvp_Ref = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(4).Value)
                        Por_Desc = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(7).Value)
                        Descuento = Convert.ToDouble(DataGridView1.Rows(rowIndex).Cells(5).Value)

                        If Por_Desc > 0 Then
                            Impor_Grid = Cantidad * Pvp_Ref - Descuento
                            Cant_Desc = CDbl(Impor_Grid) * Por_Desc / 100
                            Impor_Grid = CDbl(Impor_Grid) + Cant_Desc
                        Else
                            Impor_Grid = Cantidad * Pvp_Ref - Descuento
                        End If

                        Impor_Grid = FormatNumber(Impor_Grid, 2)
                        DataGridView1.Rows(rowIndex).Cells(6).Value = Impor_Grid
                        xCelAlter = True
                        calculo()
                    End If
                End If
            Else
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' EndEdit commits any pending checkbox edit before the header's state is copied to every row's
    ''' CheckBoxColumn cell, so calculo sees the final selection.
    ''' </summary>
    Private Sub headercheckbox_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim box As DataGridViewCheckBoxCell
        DataGridView1.EndEdit()
        For Each Row As DataGridViewRow In DataGridView1.Rows
            box = TryCast(Row.Cells("CheckBoxColumn"), DataGridViewCheckBoxCell)
            box.Value = Checkboxheader.Checked
        Next
        calculo()
    End Sub

    ''' <summary>
    ''' The header box is checked only when every row's displayed checkbox value is true. Header
    ''' clicks (row -1) skip this sync but still recalculate.
    ''' </summary>
    Private Sub datagridview_cellclick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        DataGridView1.EndEdit()

        If e.RowIndex >= 0 Then
            Dim blnSelected As Boolean = True
            For Each Row As DataGridViewRow In DataGridView1.Rows
                If Not Convert.ToBoolean(Row.Cells("CheckBoxColumn").EditedFormattedValue) Then
                    blnSelected = False
                    Exit For
                End If
            Next
            Checkboxheader.Checked = blnSelected
        End If
        calculo()
    End Sub

    ''' <summary>
    ''' Both buttons are disabled so another click cannot start a second run. Every check below runs
    ''' even after one fails, so several messages can appear. Any failure re-enables the buttons and
    ''' exits before the confirmation.
    ''' </summary>
    Private Sub cmdaceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdaceptar.Click
        Dim wBoolValidInv As Boolean
        Try
            cmdaceptar.Enabled = False
            cmdcancelar.Enabled = False

            Ban_Logic = False

            ' An order date that is not set falls back to the invoice date, so the date rules
            ' below always compare a value against Today.
            If FecOrdenT = Nothing Then
                FecOrdenT = FecFact
            End If

            'Validando que elemento no posee Nota de Crédito
            With Rx
                ' An existing SUNOC row for ValiNroDoc means the document already has a credit
                ' note, so it is blocked. Single quotes are doubled to keep the value inside the
                ' SQL literal.
                .Open("Select *FROM SUNOC Where Nro_doc = '" & Replace(ValiNroDoc, "'", "''") & "'", Cn)
                If Not .EOF Then
                    Ban_Logic = True
                    MsgBox("Transacción con nota de crédito. Registro no ingresado", MsgBoxStyle.Information)
                Else
                    Ban_Logic = False
                End If
                .Close()
            End With

            ' The rules below combine mode, motive, TPO, Tpo_Imp, VAL_ULT_PAGO and whether the
            ' date is today. For example, in invoice mode with motive "11" and TPO "VD", an
            ' earlier invoice is blocked by the "Cliente posee pago" rule and a same-day one by
            ' the "Anule documento" rule, so that combination never passes.
            If OPC_DEV = 2 And Opc_Mot = "10" And FecFact <> Today And Tpo_Imp = "F" Then
                MsgBox("No puede hacer Devolucion por esta Modalidad, Cliente posee pago", MsgBoxStyle.Information)
                Ban_Logic = True
            End If

            If OPC_DEV = 1 And TPO = "OT" And Opc_Mot = "10" And VAL_ULT_PAGO = False And FecOrdenT <> Today Then
                MsgBox("No puede hacer Devolucion por esta Modalidad, Cliente posee pago en días anteriores", MsgBoxStyle.Information)
                Ban_Logic = True
            End If

            ' This order rule covers every case of the earlier rule that also checks VAL_ULT_PAGO,
            ' so that case shows two messages.
            If OPC_DEV = 1 And TPO = "OT" And Opc_Mot = "10" And FecOrdenT <> Today Then
                MsgBox("No puede hacer Devolucion por esta Modalidad, Orden de días anteriores", MsgBoxStyle.Information)
                Ban_Logic = True
            End If

            If OPC_DEV = 2 And Opc_Mot = "11" And FecFact <> Today Then
                MsgBox("No puede hacer Devolucion por esta Modalidad, Cliente posee pago", MsgBoxStyle.Information)
                Ban_Logic = True
            End If

            If OPC_DEV = 2 And TPO = "VD" And Opc_Mot = "11" And FecFact = Today Then
                MsgBox("No puede hacer Devolucion por esta Modalidad. Anule documento", MsgBoxStyle.Information)
                Ban_Logic = True
            End If

            If OPC_DEV = 2 And TPO = "OT" And Opc_Mot = "10" And VAL_ULT_PAGO = False And Tpo_Imp = "F" Then
                MsgBox("No puede hacer Devolucion por esta Modalidad, Cliente posee pago en días anteriores", MsgBoxStyle.Information)
                Ban_Logic = True
            End If

            ' A zero selected total in invoice mode means no lines are checked. The text is
            ' compared as a number.
            If txtneto6.Text = 0 And OPC_DEV = 2 Then
                MsgBox("Debes seleccionar Ítems de la factura a afectar para la nota", MsgBoxStyle.Information)
                Ban_Logic = True
            End If

            ' An inventory check that returns False blocks the return without a message here.
            wBoolValidInv = Verifica_Reb_Inv()
            If wBoolValidInv = False Then
                Ban_Logic = True
            End If

            ' An empty Text3 means the loaded client has no tax id, and the return is refused.
            If Text3.Text = Nothing Then
                MsgBox("Existe un error de carga con este documento seleccionado, cliente no posee Rif edítelo y vuelva a ejecutar el proceso", MsgBoxStyle.Information)
                Ban_Logic = True
            End If

            If Ban_Logic = True Then
                cmdaceptar.Enabled = True
                cmdcancelar.Enabled = True
                Exit Sub
            End If

            ' On Yes, invoices with Tpo_Imp "F" go to the fiscal printer chosen by CONFIG_IMP.
            ' PF220 and PF300 use PrintFiscal, the other listed codes read status with StaHKA and
            ' then call PrintFiscal0, and any unlisted code prints nothing here. Non-fiscal
            ' invoices and orders post directly through ActProcNormal. After Yes the buttons stay
            ' disabled.
            Select Case MsgBox("Se procede a Generar" & ComboBox1.Text & ", ¿Seguro de Hacerlo?", MsgBoxStyle.YesNo + MsgBoxStyle.Information)
                Case MsgBoxResult.Yes
                    'SUBRUTINA PARA VERIFICAR QUE ACTUALIZACIONES PASARAN AL ARCHIVO SNPRODVEN Y QUE CUENTAS DE CXC DEBEN 
                    'APARECER AFECTADAS EN DEVOLUCION DE VENTAS INCLUIDO AQUI LA CARGA DEL CLIENTE Y EL MONTO DEL TOTAL A DEVOLVER
                    'ACTUALIZACION MEDIANTE LAS TABLAS TEMPORALES PENDIENTES QUE DEBEN SER CARGADAS A PRODUCCION
                    If OPC_DEV = 2 And Tpo_Imp = "F" Then
                        If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then
                            Call PrintFiscal()
                        ElseIf CONFIG_IMP = "PP1F3" Or CONFIG_IMP = "PFPP9" Or CONFIG_IMP = "PF280" Or CONFIG_IMP = "PF350" Or CONFIG_IMP = "PF812" _
                                Or CONFIG_IMP = "M1120" Or CONFIG_IMP = "H7000" Or CONFIG_IMP = "HKA80" Or CONFIG_IMP = "HK112" Or CONFIG_IMP = "DT230" Or _
                                CONFIG_IMP = "D1125" Or CONFIG_IMP = "D1140" Or CONFIG_IMP = "P3100" Then
                            Call StaHKA()
                            Call PrintFiscal0()
                        End If
                        'SE EJECUTA ESTA SUBRUTINA PARA PROCESOS NORMALES, INCLUSO PARA ORDEN DE TRABAJO
                        'PARA DEVCOL, SI ES DEVOLUCION DE ORDEN SE CARGA DEVCOL PARA USO DEL MRECALMA
                        'YA QUE SE NECESITA LOS DATOS PARA GENERAR NOTA DE FISCAL
                    ElseIf OPC_DEV = 2 And Tpo_Imp = "N" Then
                        Call ActProcNormal()
                    ElseIf OPC_DEV = 1 Then
                        Call ActProcNormal()
                    End If

                    ' Opc_Mot holds a motive code and is compared here as a number, so "11"
                    ' matches.
                    If Opc_Mot = 11 Then
                        MsgBox("Favor ejecute un mantenimiento de archivos temporales para restablecer el saldo de esta venta", MsgBoxStyle.Information)
                    End If

                Case MsgBoxResult.No
                    cmdaceptar.Enabled = True
                    cmdcancelar.Enabled = True
            End Select

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Limpiar resets the form's state before the form closes.
    ''' </summary>
    Private Sub cmdcancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancelar.Click
        Call Limpiar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' SoloNumeros filters the keystroke. Enter loads the document through Buscar and then turns
    ''' off the grid's new row, so only the loaded lines remain.
    ''' </summary>
    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        func.SoloNumeros(e)
        If e.KeyChar = Chr(Keys.Enter) Then
            Call Buscar()
            DataGridView1.AllowUserToAddRows = False
        End If
    End Sub

    ''' <summary>
    ''' Looks up the selected description in SIMOTIVO and stores its code in Opc_Mot. If nothing
    ''' matches, Opc_Mot keeps its previous value.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        Try

            With Rc
                .Open("Select *From SIMOTIVO where Des_Motivo = '" & Replace(Combo1.Text, "'", "''") & "'", Cn)
                If Not .EOF Then
                    Opc_Mot = !Cod_motivo
                End If
                .Close()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btNroCont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNroCont.Click
        Call cmdnrocont()
    End Sub

    ''' <summary>
    ''' Runs once per enable because it turns itself off. Without the StaPFPnp path it refreshes
    ''' status through StaHKA and takes Text8 as the number. With it, the number is four characters
    ''' starting at position 34 of the first non-empty line of StPNPDLL.TXT (for a 40-character
    ''' line, characters 34 to 37). Posting through ActProcNormal happens only when Nro_Cf differs
    ''' from that number.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If StaPFPnp = False Then
            Call StaHKA()
            Nro_Cf_Tmp = Text8.Text
        ElseIf StaPFPnp = True Then
            Try
                Timer2.Enabled = False
                ' Timer2 is stopped so it does not read the same file on its own while this tick
                ' handles it.
                Dim archivo As String = System.Windows.Forms.Application.StartupPath & "\StPNPDLL.TXT"
                Dim sArchivo As New StreamReader(archivo)
                Dim cadena As String
                Text8.Text = Nothing

                While sArchivo.Peek <> -1
                    cadena = sArchivo.ReadLine

                    If String.IsNullOrEmpty(cadena) Then
                        Continue While
                    End If

                    ' Only the first non-empty line is kept, and later lines are read and ignored.
                    If Text8.Text = Nothing Then
                        Text8.Text = cadena
                    End If
                End While
                sArchivo.Close()
                Nro_Cf_Tmp = Mid(Text8.Text, 34, 4)
            Catch ex As Exception
                MsgBox("Se presento un problema al leer el archivo: " & ex.Message, MsgBoxStyle.Critical, "")
            End Try
        End If

        If Not Nro_Cf = Nro_Cf_Tmp Then
            Call ActProcNormal()
        End If
    End Sub

    ''' <summary>
    ''' A one-shot status read like Timer1's file path: it fills Text8 with the first non-empty line
    ''' of StPNPDLL.TXT but makes no comparison and posts nothing.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Timer2.Enabled = False
            Dim archivo As String = System.Windows.Forms.Application.StartupPath & "\StPNPDLL.TXT"
            Dim sArchivo As New StreamReader(archivo)
            Dim cadena As String
            Text8.Text = Nothing

            While sArchivo.Peek <> -1
                cadena = sArchivo.ReadLine
                If String.IsNullOrEmpty(cadena) Then
                    Continue While
                End If

                If Text8.Text = Nothing Then
                    Text8.Text = cadena
                End If
            End While
            sArchivo.Close()

        Catch ex As Exception
            MsgBox("Se presento un problema al leer el archivo: " & ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub

    ''' <summary>
    ''' Runs no code. Searching happens only when Enter is pressed in Text1_KeyPress.
    ''' </summary>
    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged

    End Sub
End Class
