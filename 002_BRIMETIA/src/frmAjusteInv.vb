' Records inventory adjustments: each grid row holds a product code, description, quantity and
' cost, all under a seven-digit adjustment number typed or proposed in txtDocumen. Limpiar
' proposes the next number from the Control table, and BusAjuste reloads a stored adjustment
' read-only. ProcessCmdKey turns Enter in the grid into product lookup, validation and cell
' movement. btGuarda_Click writes every coded row to AJUSTE, posts stock movements for products
' whose INVENTARIO is "I", optionally pushes each row to a web service through leerPaginaWeb, then
' writes an audit row and advances ULT_AJUSTE. The Load handler calls ConectADO before Limpiar
' issues the first query.
Imports System.Net
Imports System.IO

Public Class frmAjusteInv
    Public cookies As String
    ''' <summary>
    ''' Shared by every request leerPaginaWeb makes, so cookies set by one call are sent on later
    ''' calls from the same form instance.
    ''' </summary>
    Dim CookieJar As New CookieContainer
    Dim StringURL As String

    ''' <summary>
    ''' Performs a GET on Url and returns the whole response body as a string. Any exception,
    ''' including a failed connection or an error status, is caught and the function returns
    ''' Nothing, so callers never see an error.
    ''' </summary>
    Public Function leerPaginaWeb(ByVal Url As String)
        Try
            Dim request As HttpWebRequest = TryCast(WebRequest.Create(Url), HttpWebRequest)
            request.CookieContainer = CookieJar
            request.UserAgent = "Mozilla/4.0 (compatible; MSIE 4.01; Windows CE; Smartphone; 176x220)"
            ' The Using blocks dispose the response and reader even when reading throws.
            Using respuesta As WebResponse = request.GetResponse
                Using lector As New StreamReader(respuesta.GetResponseStream)
                    Dim resultado As String = lector.ReadToEnd
                    Dim resto As String = lector.ReadToEnd
                    leerPaginaWeb = resultado
                    lector.Close()
                End Using
            End Using
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Builds a parameterized text command on Cn. Each value becomes one positional input
    ''' parameter, bound to the ? markers in the order given.
    ''' </summary>
    Private Function CrearComando(ByVal Sql As String, ByVal ParamArray Valores() As Object) As ADODB.Command
        Dim Cmd As New ADODB.Command
        Cmd.ActiveConnection = Cn
        Cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        Cmd.CommandText = Sql
        For Each Valor As Object In Valores
            ' Nothing and DBNull both become an empty string. Other values go through CStr, so
            ' numbers and dates take the current culture's format, e.g. 5.5 may become "5,5".
            Dim Texto As String = If(Valor Is Nothing OrElse IsDBNull(Valor), "", CStr(Valor))
            ' Every parameter is sent as adVarChar sized to its text. Math.Max keeps the size at
            ' least 1, so an empty string is declared with size 1.
            Cmd.Parameters.Append(Cmd.CreateParameter("", ADODB.DataTypeEnum.adVarChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(Texto)), Texto))
        Next
        Return Cmd
    End Function

    ''' <summary>
    ''' Loads the adjustment whose NRO_PEDI equals txtDocumen into the grid. If none exists, it
    ''' shows a message and resets the form through Limpiar.
    ''' </summary>
    Public Sub BusAjuste()
        Dim Xstgrabar As Boolean
        Dim I As Integer

        If DataGridView1.Enabled = False Then DataGridView1.Enabled = True
        DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)

        Dim Dg1 As DataGridViewCell = DataGridView1.CurrentCell

        Dim col As Integer = Dg1.ColumnIndex
        Dim fil As Integer = Dg1.RowIndex
        Dim Cod_art As String, Des_art As String
        Dim Can_art As Double

        Try
            ' Left-pads the number to seven digits. Each length matches at most one line, because
            ' padding always brings it to 7 and later tests look for shorter lengths. E.g. "42"
            ' has length 2, so it becomes "0000042". Empty or longer text is left unchanged.
            If (Len(txtDocumen.Text)) = 7 Then txtDocumen.Text = txtDocumen.Text
            If (Len(txtDocumen.Text)) = 6 Then txtDocumen.Text = "0" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 5 Then txtDocumen.Text = "00" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 4 Then txtDocumen.Text = "000" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 3 Then txtDocumen.Text = "0000" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 2 Then txtDocumen.Text = "00000" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 1 Then txtDocumen.Text = "000000" + txtDocumen.Text


            Dim Rs As ADODB.Recordset = ConexionesBD.Rs
            ' The padded text is passed as a parameter, so it must match NRO_PEDI exactly, leading
            ' zeros included.
            Rs.Open(CrearComando("SELECT *FROM AJUSTE WHERE NRO_PEDI = ?", Me.txtDocumen.Text))

            If Not Rs.EOF Then
                Xstgrabar = True
            ElseIf Rs.EOF Then
                MsgBox("Ajuste no existe", MsgBoxStyle.Information)
                Xstgrabar = False
            End If
            Rs.Close()
            Rs = Nothing

            ' The first query only decided whether the adjustment exists. The rows are read again
            ' here to fill the grid.
            If Xstgrabar Then
                Rs = ConexionesBD.Rs

                Rs.Open(CrearComando("SELECT *FROM AJUSTE WHERE NRO_PEDI = ?", Me.txtDocumen.Text))

                ' Clears old rows first, so the grid shows only this adjustment's lines.
                Me.DataGridView1.Rows.Clear()
                Do While Not Rs.EOF
                    I = DataGridView1.Rows.Add(1)

                    If Not IsDBNull(Rs.Fields("COD_ARTI").Value) Then
                        Cod_art = Rs.Fields("COD_ARTI").Value
                    Else
                        Cod_art = Nothing
                    End If

                    If Not IsDBNull(Rs.Fields("DES_ARTI").Value) Then
                        Des_art = Rs.Fields("DES_ARTI").Value
                    Else
                        Des_art = Nothing
                    End If

                    If Not IsDBNull(Rs.Fields("CAN_ARTI").Value) Then
                        Can_art = Rs.Fields("CAN_ARTI").Value
                    Else
                        Can_art = 0
                    End If

                    Dim Monto As Double
                    If Not IsDBNull(Rs.Fields("PVP_ARTI").Value) Then
                        Monto = Rs.Fields("PVP_ARTI").Value
                    Else
                        Monto = 0
                    End If

                    ' Column 1 is left untouched. Columns 0, 2, 3 and 4 hold code, description,
                    ' quantity and the stored PVP_ARTI value, the same columns btGuarda_Click
                    ' reads back.
                    Me.DataGridView1.Rows(I).Cells(0).Value = Cod_art
                    Me.DataGridView1.Rows(I).Cells(2).Value = Des_art
                    Me.DataGridView1.Rows(I).Cells(3).Value = Can_art
                    Me.DataGridView1.Rows(I).Cells(4).Value = Monto

                    Rs.MoveNext()
                Loop

                Rs.Close()
                Rs = Nothing

                ' Disabling the grid makes a loaded adjustment view-only. Limpiar enables it
                ' again.
                Me.DataGridView1.Enabled = False
            Else
                ' Reached when the number was not found, so the form returns to a fresh
                ' adjustment.
                Limpiar()
            End If

            Exit Sub


        Catch ex As Exception
            ' Err.Description carries the text of the exception just caught.
            MessageBox.Show("" + Err.Description())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form for a new adjustment: empty grid, today's date, and the next number taken
    ''' from ULT_AJUSTE.
    ''' </summary>
    Public Sub Limpiar()

        Call StaRecorset()

        Try
            Me.DataGridView1.Rows.Clear()
            Me.DataGridView1.Enabled = True

            ' Unchecking raises RadioButton1_CheckedChanged only if the button was checked. That
            ' handler calls BusAjuste with the number still in txtDocumen, before the new number
            ' is loaded below.
            Me.RadioButton1.Checked = False
            Me.txtDocumen.Enabled = True

            lblFecha.Text = "Fecha = " & Today
            Dim Rs As ADODB.Recordset = ConexionesBD.Rs
            ' Uses the first Control row returned. If the table is empty, txtDocumen keeps its
            ' current text.
            Rs.Open("Select *From Control", Cn)

            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("ULT_AJUSTE").Value) Then
                    ' The increment is numeric, so a stored "0000041" yields 42, which is padded
                    ' below to "0000042". A null ULT_AJUSTE starts numbering at 1.
                    Me.txtDocumen.Text = Rs.Fields("ULT_AJUSTE").Value + 1
                Else
                    Me.txtDocumen.Text = 1
                End If
            End If
            Rs.Close()
            Rs = Nothing

            ' Same seven-digit padding as BusAjuste, e.g. 1 becomes "0000001".
            If (Len(txtDocumen.Text)) = 7 Then txtDocumen.Text = txtDocumen.Text
            If (Len(txtDocumen.Text)) = 6 Then txtDocumen.Text = "0" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 5 Then txtDocumen.Text = "00" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 4 Then txtDocumen.Text = "000" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 3 Then txtDocumen.Text = "0000" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 2 Then txtDocumen.Text = "00000" + txtDocumen.Text
            If (Len(txtDocumen.Text)) = 1 Then txtDocumen.Text = "000000" + txtDocumen.Text


            txtDocumen.Focus()

        Catch ex As Exception
            MessageBox.Show("" + Err.Description())
        End Try
    End Sub
    ''' <summary>
    ''' Appends a grid row, makes column 0 of the row that was current the current cell, and opens
    ''' frmconsultaInv.
    ''' </summary>
    Public Sub BusInv()
        Try
            DataGridView1.Focus()

            Dim Dg1 As DataGridViewCell = Me.DataGridView1.CurrentCell

            Dim col As Integer = Dg1.ColumnIndex
            Dim fil As Integer = Dg1.RowIndex

            ' Adds the row before the lookup form opens, so the grid always keeps a row after the
            ' one being filled.
            Me.DataGridView1.Rows.Add(1)

            FormAct = 36

            Dg1 = Me.DataGridView1.Rows(fil).Cells(0)
            Me.DataGridView1.CurrentCell = Dg1
            Me.DataGridView1.Focus()

            ' Show is non-modal, so BusInv returns at once while frmconsultaInv stays open.
            frmconsultaInv.Show()

        Catch ex As Exception
            MessageBox.Show("" + Err.Description())
        End Try
    End Sub

    ''' <summary>
    ''' Fills rpAjusteInv with the adjustment number, branch and user, then shows it modally. The
    ''' caller waits until it closes.
    ''' </summary>
    Public Sub xPrinter()
        With rpAjusteInv
            .txtDocumento.Text = txtDocumen.Text
            .txtCodSuc.Text = innCod_Suc
            .txtEmpleado.Text = innCod_Usu
            .ShowDialog()
        End With
    End Sub

    Private Sub frmAjusteInv_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.Delete AndAlso Not DataGridView1.IsCurrentCellInEditMode Then
            DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
        End If

    End Sub

    Private Sub frmAjusteInv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The order matters: Limpiar queries Cn, so ConectADO runs first.
        Call ConectADO()
        Call Limpiar()
    End Sub
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Dim Dg1 As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim col As Integer = Dg1.ColumnIndex
        Dim fil As Integer = Dg1.RowIndex

        FormAct = 36

        ' A click in column 1 starts the product lookup through BusInv.
        If col = 1 Then
            Call BusInv()
        End If

    End Sub
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing



        ' Assumes every editing control is a TextBox. A column with another editor type makes this
        ' cast throw.
        Dim tb As TextBox = CType(e.Control, TextBox)

        ' The grid reuses one editing TextBox across cells, so casing must be set on each edit.
        ' Codes in column 0 are upper-cased, and every other column gets Normal back.
        If DataGridView1.CurrentCellAddress.X = 0 Then
            tb.CharacterCasing = CharacterCasing.Upper
        Else
            tb.CharacterCasing = CharacterCasing.Normal
        End If


    End Sub

    ''' <summary>
    ''' Intercepts keys before the grid handles them. Only Enter is handled here, and only while the
    ''' grid is focused or editing. Enter in column 0 looks up and validates the product, and Enter
    ''' in column 3 moves to the next row. Enter in the last column wraps to column 0 of the next
    ''' row, or of row 0 when on the last row.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim grabarok As Boolean = False
        Dim xstSrVta As Boolean
        Dim Des_art, Tip_art, Cod_Alter, Cod_Prov, Fecha, Costo As String
        Dim ExiArt, RetArt, ExhoStock, ImpAnt, Exis_Ant, XCosPro, ImpArt, Total, XDcto, TotDcto As Double
        Dim Grava_Imp, Inventario, StaInv As String
        Dim XXcodProd As String
        Dim Qry As String
        Dim Dg1 As DataGridViewCell
        Dim col, fil As Integer
        Dim Rs As ADODB.Recordset
        Try

            Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
            ' When the grid is neither focused nor editing, every key gets normal form processing.
            If DataGridView1.Focused = False AndAlso DataGridView1.IsCurrentCellInEditMode = False Then
                Return MyBase.ProcessCmdKey(msg, keyData)
            Else
                If keyData = Keys.Enter Then
                    Dg1 = Me.DataGridView1.CurrentCell
                    col = Dg1.ColumnIndex
                    fil = Dg1.RowIndex

                    ' Wrap example: with 10 columns and 4 rows, Enter at column 9 of row 3 goes to
                    ' row 0, column 0.
                    If col = DataGridView1.Columns.Count - 1 Then
                        If fil = DataGridView1.Rows.Count - 1 Then
                            Dg1 = Me.DataGridView1.Rows(0).Cells(0)
                        Else
                            Dg1 = Me.DataGridView1.Rows(fil + 1).Cells(0)
                        End If
                    ElseIf col = 0 Then

                        ' Making column 1 current before the lookup commits the code being edited,
                        ' so the value read on the next line is the typed text.
                        Dg1 = Me.DataGridView1.Rows(fil).Cells(col + 1)
                        Me.DataGridView1.CurrentCell = Dg1

                        Qry = Convert.ToString(DataGridView1.Rows(fil).Cells(col).Value)

                        Rs = ConexionesBD.Rs
                        ' All product data is read by the code in column 0. A blank code is sent
                        ' as an empty string.
                        Rs.Open(CrearComando("Select *From Producto Where Cod_arti = ?", Qry))
                        If Not Rs.EOF Then

                            xstSrVta = True
                            If Not IsDBNull(Rs.Fields("COSTO").Value) Then
                                Costo = Rs.Fields("COSTO").Value
                            Else
                                Costo = Nothing
                            End If

                            If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                                ExiArt = Rs.Fields("CAN_EXIS").Value
                            Else
                                ExiArt = 0
                            End If

                            If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then
                                RetArt = Rs.Fields("CAN_RESE").Value
                            Else
                                RetArt = 0
                            End If


                            If Not IsDBNull(Rs.Fields("STA_INV").Value) Then
                                StaInv = Rs.Fields("STA_INV").Value
                            Else
                                StaInv = Nothing
                            End If

                            If Not IsDBNull(Rs.Fields("INVENTARIO").Value) Then
                                Inventario = Rs.Fields("INVENTARIO").Value
                            Else
                                Inventario = Nothing
                            End If

                            If Not IsDBNull(Rs.Fields("VTAS_GRAV").Value) Then
                                Grava_Imp = Rs.Fields("VTAS_GRAV").Value
                            Else
                                Grava_Imp = Nothing
                            End If

                            'des_art
                            If Not IsDBNull(Rs.Fields("DES_Arti").Value) Then
                                DataGridView1.Rows(fil).Cells(2).Value = Rs.Fields("DES_Arti").Value
                            Else
                                DataGridView1.Rows(fil).Cells(2).Value = Nothing
                            End If

                            If Not IsDBNull(Rs.Fields("CAN_VTAS").Value) Then
                                ' The quantity column starts with CAN_VTAS formatted to 0
                                ' decimals. The user then edits this value.
                                DataGridView1.Rows(fil).Cells(3).Value = FormatNumber(Rs.Fields("CAN_VTAS").Value, 0)
                            Else
                                DataGridView1.Rows(fil).Cells(3).Value = 0
                            End If

                            DataGridView1.Rows(fil).Cells(4).Value = Costo

                            If Not IsDBNull(Rs.Fields("IMPUESTO").Value) Then
                                DataGridView1.Rows(fil).Cells(8).Value = Rs.Fields("IMPUESTO").Value
                            Else
                                DataGridView1.Rows(fil).Cells(8).Value = Nothing
                            End If

                            If Not IsDBNull(Rs.Fields("TIPO_PRO").Value) Then
                                DataGridView1.Rows(fil).Cells(9).Value = Rs.Fields("TIPO_PRO").Value
                            Else
                                DataGridView1.Rows(fil).Cells(9).Value = Nothing
                            End If

                            ' Free stock is existence minus reserved, e.g. 10 - 3 = 7.
                            ExhoStock = ExiArt - RetArt
                        Else
                            ExhoStock = 0
                            Grava_Imp = Nothing
                            Inventario = Nothing
                            StaInv = Nothing
                            xstSrVta = False

                        End If

                        Rs.Close()
                        Rs = Nothing


                        ' VTAS_GRAV "S" marks column 5 "G". "N" marks it "E" and clears the tax in
                        ' column 8. Any other value leaves both cells as filled above.
                        If Grava_Imp = "S" Then
                            DataGridView1.Rows(fil).Cells(5).Value = "G"
                        ElseIf Grava_Imp = "N" Then
                            DataGridView1.Rows(fil).Cells(8).Value = Nothing
                            DataGridView1.Rows(fil).Cells(5).Value = "E"
                        End If

                        ' The checks run in this order and only the first match applies. Each
                        ' rejection clears columns 0 and 2 to 9 and sets grabarok False. Column 1
                        ' is never cleared.
                        If Inventario <> "I" Then
                            MsgBox("Los códigos de servicios no pueden ser ajustados...", MsgBoxStyle.Information)
                            DataGridView1.Rows(fil).Cells(0).Value = Nothing
                            DataGridView1.Rows(fil).Cells(2).Value = Nothing
                            DataGridView1.Rows(fil).Cells(3).Value = Nothing
                            DataGridView1.Rows(fil).Cells(4).Value = Nothing
                            DataGridView1.Rows(fil).Cells(5).Value = Nothing
                            DataGridView1.Rows(fil).Cells(6).Value = Nothing
                            DataGridView1.Rows(fil).Cells(7).Value = Nothing
                            DataGridView1.Rows(fil).Cells(8).Value = Nothing
                            DataGridView1.Rows(fil).Cells(9).Value = Nothing

                            Dg1 = Me.DataGridView1.Rows(fil).Cells(0)
                            grabarok = False
                        ElseIf xstSrVta = False Then
                            MsgBox("No Existe Código de Producto ó el campo esta en blanco...", MsgBoxStyle.Information)
                            DataGridView1.Rows(fil).Cells(0).Value = Nothing
                            DataGridView1.Rows(fil).Cells(2).Value = Nothing
                            DataGridView1.Rows(fil).Cells(3).Value = Nothing
                            DataGridView1.Rows(fil).Cells(4).Value = Nothing
                            DataGridView1.Rows(fil).Cells(5).Value = Nothing
                            DataGridView1.Rows(fil).Cells(6).Value = Nothing
                            DataGridView1.Rows(fil).Cells(7).Value = Nothing
                            DataGridView1.Rows(fil).Cells(8).Value = Nothing
                            DataGridView1.Rows(fil).Cells(9).Value = Nothing

                            Dg1 = Me.DataGridView1.Rows(fil).Cells(0)
                            grabarok = False
                        ElseIf StaInv = "R" And Qry <> "4999999" Then
                            MsgBox("producto retenido por proceso de inventario...", MsgBoxStyle.Information)
                            DataGridView1.Rows(fil).Cells(0).Value = Nothing
                            DataGridView1.Rows(fil).Cells(2).Value = Nothing
                            DataGridView1.Rows(fil).Cells(3).Value = Nothing
                            DataGridView1.Rows(fil).Cells(4).Value = Nothing
                            DataGridView1.Rows(fil).Cells(5).Value = Nothing
                            DataGridView1.Rows(fil).Cells(6).Value = Nothing
                            DataGridView1.Rows(fil).Cells(7).Value = Nothing
                            DataGridView1.Rows(fil).Cells(8).Value = Nothing
                            DataGridView1.Rows(fil).Cells(9).Value = Nothing

                            grabarok = False
                        ElseIf Qry = "4999999" Then
                            MsgBox("Código exclusivo para Orden de Trabajo...", MsgBoxStyle.Information)
                            DataGridView1.Rows(fil).Cells(0).Value = Nothing
                            DataGridView1.Rows(fil).Cells(2).Value = Nothing
                            DataGridView1.Rows(fil).Cells(3).Value = Nothing
                            DataGridView1.Rows(fil).Cells(4).Value = Nothing
                            DataGridView1.Rows(fil).Cells(5).Value = Nothing
                            DataGridView1.Rows(fil).Cells(6).Value = Nothing
                            DataGridView1.Rows(fil).Cells(7).Value = Nothing
                            DataGridView1.Rows(fil).Cells(8).Value = Nothing
                            DataGridView1.Rows(fil).Cells(9).Value = Nothing

                            grabarok = False
                        Else

                            TotDcto = Convert.ToDouble(Me.DataGridView1.Rows(fil).Cells(6).Value)
                            If Inventario = "S" Then
                                Me.DataGridView1.Rows(fil).DefaultCellStyle.ForeColor = Color.Red
                            End If

                            ' Accepted products jump to column 3 (0 + 3), so the user types the
                            ' quantity next.
                            Dg1 = Me.DataGridView1.Rows(fil).Cells(col + 3)
                            grabarok = True
                        End If

                    ElseIf col = 3 Then
                        ' Enter in the quantity column. The product is read again to refresh
                        ' existence, reserved stock and INVENTARIO.
                        If ExhoStock = 0 Then

                            Qry = Convert.ToString(DataGridView1.Rows(fil).Cells(0).Value)
                            XCosPro = Convert.ToDouble(Me.DataGridView1.Rows(fil).Cells(3).Value)
                            TotDcto = Convert.ToDouble(Me.DataGridView1.Rows(fil).Cells(6).Value)

                            Rs = ConexionesBD.Rs
                            Rs.Open(CrearComando("Select *From Producto Where Cod_arti = ?", Qry))
                            If Not Rs.EOF Then
                                If Not IsDBNull(Rs.Fields("CAN_EXIS").Value) Then
                                    ExiArt = Rs.Fields("CAN_EXIS").Value
                                Else
                                    ExiArt = 0
                                End If

                                If Not IsDBNull(Rs.Fields("CAN_RESE").Value) Then
                                    RetArt = Rs.Fields("CAN_RESE").Value
                                Else
                                    RetArt = 0
                                End If

                                If Not IsDBNull(Rs.Fields("INVENTARIO").Value) Then
                                    Inventario = Rs.Fields("INVENTARIO").Value
                                Else
                                    Inventario = Nothing
                                End If

                                ExhoStock = ExiArt - RetArt
                            End If
                            Rs.Close()
                            Rs = Nothing
                        End If
                        Dg1 = Me.DataGridView1.Rows(fil).Cells(col + 1)
                        Me.DataGridView1.CurrentCell = Dg1
                        XCosPro = Convert.ToDouble(Me.DataGridView1.Rows(fil).Cells(3).Value)

                        Dg1 = Me.DataGridView1.Rows(fil).Cells(col + 1)

                        ' Focus moves to column 0 of the next row. This needs a row after the
                        ' current one, which BusInv's added row or the grid's new row provides.
                        Dg1 = Me.DataGridView1.Rows(fil + 1).Cells(0)
                        grabarok = True
                    End If
                    ' Column 4 becomes read-only after Enter in any other column, so the cost
                    ' filled from the product stays fixed.
                    If col <> 4 Then
                        DataGridView1.Rows(fil).Cells(4).ReadOnly = True
                    End If

                Else
                    Return MyBase.ProcessCmdKey(msg, keyData)
                End If
            End If

            ' Applies the target cell chosen above. Branches that set no new target keep the cell
            ' already current.
            Me.DataGridView1.CurrentCell = Dg1

            ' For accepted rows, quantity times column 4 is rounded to 2 decimals, e.g. 3 × 2.5 =
            ' 7.5.
            If grabarok = True Then

                XCosPro = Convert.ToDouble(Me.DataGridView1.Rows(fil).Cells(3).Value)
                XDcto = Convert.ToDouble(Me.DataGridView1.Rows(fil).Cells(4).Value)
                ImpArt = XCosPro * XDcto
                ImpArt = Math.Round(ImpArt, 2)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' Returning True marks Enter as handled, so the grid's own Enter movement does not also
        ' run. This happens even after an error was shown.
        Return True


    End Function

    Private Sub txtDocumen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtDocumen.KeyPress

        Call func.SoloNumeros(e)

        ' Enter (character 13) in the number box loads that adjustment.
        If e.KeyChar = Chr(13) Then
            BusAjuste()
        End If

    End Sub

    Private Sub btRefresh_Click(sender As Object, e As EventArgs) Handles btRefresh.Click
        Call Limpiar()
    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        ' Resets the form before closing it.
        Limpiar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the grid as a new adjustment, unless the number already exists in AJUSTE. Rows without
    ''' a code are skipped. The audit row, the ULT_AJUSTE update, printing and reset happen only if
    ''' at least one coded row was processed. Each statement runs on its own: if a later row throws,
    ''' the Catch stops the loop and the rows already written remain.
    ''' </summary>
    Private Sub btGuarda_Click(sender As Object, e As EventArgs) Handles btGuarda.Click

        Dim I, Stk_Act As Double
        Dim Cod_Art, Des_art, Tip_art, Cod_Alter, Cod_Prov, Fecha As String
        Dim Exis_Ant As Double
        Dim TotStk, ExiArt, RetArt, costo, Exho, ImpAnt_ As Double
        Dim Ub_Art, Grava_Imp, Inventario As String
        Dim Fila As DataGridViewRow
        Dim ImpuestoProducto As Double
        Dim Impuesto As Double
        Dim XFecha As String
        Dim PvpArt, Costop, XcosPro As Double
        Dim TipoPro As Integer
        Dim psDes_art, psCod_Alter As String


        Dim xGrabar As Boolean = True
        Dim Cod_Pedi As String = Nothing
        Dim Cod_PedidDev As String = Nothing

        Dim Can_All0, Can_Exis, Can_Exis_ByCod, Can_Exis0, VersionVB As Double
        Dim Cod_Exis, Des_Arti, Des_arti0, Cod_Art0 As String
        Try
            Dim Rs As ADODB.Recordset = ConexionesBD.Rs

            ' The number must not already exist. A second save of the same adjustment is refused
            ' here.
            Rs.Open(CrearComando("SELECT *FROM AJUSTE WHERE NRO_PEDI = ?", Me.txtDocumen.Text))

            If Not Rs.EOF Then
                MsgBox("Proceso guardado con anterioridad", MsgBoxStyle.Information)
                xGrabar = False
            End If
            Rs.Close()
            Rs = Nothing

            ' ValidateChildren runs the children's validation handlers, including
            ' txtDocumen_Validated, which sets the error icon. The save is stopped when it returns
            ' True and the number box is empty.
            If Me.ValidateChildren = True And txtDocumen.Text = Nothing Then
                MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                xGrabar = False
            Else

                If xGrabar = True Then

                    ' Reset here and set True again by each row that has a code. A grid with no
                    ' coded rows therefore writes no header, audit or Control update.
                    xGrabar = False

                    For Each Fila In Me.DataGridView1.Rows
                        Cod_Art = Convert.ToString(Fila.Cells(0).Value)
                        Des_art = Convert.ToString(Fila.Cells(2).Value)
                        Stk_Act = Convert.ToDouble(Fila.Cells(3).Value)
                        PvpArt = Convert.ToDouble(Fila.Cells(4).Value)
                        Can_All0 = Stk_Act

                        ' Skips the grid's trailing new row and any row left blank by a rejected
                        ' lookup.
                        If Cod_Art <> Nothing Then
                            Dim Rs_Art As ADODB.Recordset = ConexionesBD.Rs

                            Rs_Art.Open(CrearComando("Select *From Producto Where Cod_arti = ?", Cod_Art))
                            If Not Rs_Art.EOF Then
                                Exis_Ant = Rs_Art.Fields("CAN_EXIS").Value
                                ' CAN_ANTE keeps the existence before the adjustment. CAN_EXIS
                                ' must not be null, or the assignment above throws and ends the
                                ' save in the Catch.
                                CrearComando("Insert into AJUSTE (COD_SUC,NRO_PEDI,COD_ARTI,DES_ARTI,CAN_ARTI,PVP_ARTI,CAN_ANTE,FECHA,TIPO_SUC) values (?, ?, ?, ?, ?, ?, ?, ?, 'N')", innCod_Suc, Me.txtDocumen.Text, Cod_Art, Des_art, Stk_Act, PvpArt, Exis_Ant, Today).Execute()
                                ' Only inventory products ("I") get a movement in INVTRA and a
                                ' stock update. For other products, just the AJUSTE row is
                                ' written.
                                If Rs_Art.Fields("INVENTARIO").Value = "I" Then
                                    CrearComando("Insert into INVTRA (Cod_Suc,Nro_Doc,Nro_Fac,Fecha,Transac,Tipo_pro,Can_Arti,Costo,Cod_Arti,Des_Arti,Motivo,Casa,Modelo,Color,Linea,Sub_Linea,Clase,Tipo_Visi,Usuario,Control) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", innCod_Suc, Me.txtDocumen.Text, Cod_Pedi, Today, 153, Rs_Art.Fields("Tipo_Pro").Value, Stk_Act, Rs_Art.Fields("COST_PROM").Value, Cod_Art, Des_art, Cod_PedidDev, Rs_Art.Fields("FABRI_CASA").Value, Rs_Art.Fields("Modelo").Value, Rs_Art.Fields("Color").Value, Rs_Art.Fields("Linea").Value, Rs_Art.Fields("SUB_Linea").Value, Rs_Art.Fields("clase").Value, Rs_Art.Fields("Tipo_Visi").Value, innCod_Usu, Cod_PedidDev).Execute()
                                    ' New existence is the old value plus the grid quantity, e.g.
                                    ' 10 + 5 = 15, or 10 + (-3) = 7 for a negative quantity.
                                    Stk_Act = Rs_Art.Fields("CAN_EXIS").Value + Stk_Act
                                    CrearComando("Update PRODUCTO set Can_Exis = ? where Cod_arti = ?", Stk_Act, Cod_Art).Execute()
                                End If
                                ' These fields are read without null checks, so a null TIPO_PRO,
                                ' PVP_ARTI, COSTO, IMPUESTO or COD_PROV makes the save stop in the
                                ' Catch.
                                TipoPro = Rs_Art.Fields("TIPO_PRO").Value

                                Costop = Rs_Art.Fields("PVP_ARTI").Value

                                If Not IsDBNull(Rs_Art.Fields("FEC_ING").Value) Then
                                    Fecha = Rs_Art.Fields("FEC_ING").Value
                                Else
                                    Fecha = Today
                                End If

                                If Not IsDBNull(Rs_Art.Fields("COD_ALTER").Value) Then
                                    Cod_Alter = Rs_Art.Fields("COD_ALTER").Value
                                Else
                                    Cod_Alter = Nothing
                                End If

                                Costo = Rs_Art.Fields("COSTO").Value

                                ImpuestoProducto = Rs_Art.Fields("IMPUESTO").Value
                                Cod_prov = Rs_Art.Fields("COD_PROV").Value

                            Else
                                ' A code missing from PRODUCTO still gets no AJUSTE row, but its
                                ' web-service fields below fall back to zeros, today and Nothing.
                                Exis_Ant = 0
                                TipoPro = 0
                                Costop = 0
                                Fecha = Today
                                Cod_Alter = Nothing
                                Costo = 0
                                ImpuestoProducto = 0
                                Cod_prov = Nothing
                            End If

                            Rs_Art.Close()
                            Rs_Art = Nothing
                            ' Marks that at least one row was processed, which enables the header
                            ' steps after the loop.
                            xGrabar = True

                            ' Grabando Cabecera Justicia Llamada Webservice Pasar los Datos Justicia
                            If Globalvariables.xStCloud = "x" Then

                                ' Each web call has its own Try, so a failure in one call skips
                                ' neither the other call nor the rest of the save.
                                Try
                                    ' ""  Primera Url  Inv_tra

                                    Dim FechaActual As DateTime = Today
                                    Dim FechaDocumento As String

                                    FechaDocumento = FechaActual.ToString("yyyy-MM-dd")

                                    Dim psDes_art1 As String
                                    Dim psCod_Alter1 As String

                                    ' Semicolons separate the fields in the URL and slashes
                                    ' separate path segments, so both become spaces before
                                    ' escaping, e.g. "CABLE 2/3;ROJO" becomes "CABLE 2 3 ROJO".
                                    ' If() supplies "" when Replace returns Nothing.
                                    psDes_art1 = Replace(Des_art, ";", " ")
                                    psDes_art = Uri.EscapeDataString(If(Replace(psDes_art1, "/", " "), ""))
                                    psCod_Alter1 = Replace(Cod_Alter, ";", " ")
                                    psCod_Alter = Uri.EscapeDataString(If(Replace(psCod_Alter1, "/", " "), ""))

                                    Dim xUrl, xResult, xTxtCadena As String

                                    ' ServicePointManager.SecurityProtocol is process-wide, so
                                    ' this also affects later HTTPS requests from the rest of the
                                    ' program.
                                    If Globalvariables.xUrlSecurity = 1 Then
                                        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
                                    End If

                                    ' The first call sends the movement as one path segment of
                                    ' twelve ;-separated fields. The quantity is concatenated with
                                    ' the current culture's number format.
                                    xTxtCadena = Globalvariables.innCod_Suc & ";" & FechaDocumento & ";AJUSTE;NO DEFINIDO;" & Uri.EscapeDataString(Me.txtDocumen.Text) & ";" & psCod_Alter & ";" & Uri.EscapeDataString(Cod_Art) & ";" & psDes_art & ";" & Can_All0 & ";" & Globalvariables.innCod_Usu & ";NO DEFINIDO;NO DEFINIDO"
                                    xUrl = Globalvariables.xUrlProtocol + Globalvariables.xUrlDomain + "/ligajusticiainvtra/" + xTxtCadena
                                    xResult = leerPaginaWeb(xUrl)

                                Catch ex As Exception
                                End Try
                                '  ""  Segunda Url Producto Case
                                Try

                                    Dim result1 As String

                                    Dim xUrl1, xResult1, xTxtCadena1 As String

                                    If Globalvariables.xUrlSecurity = 1 Then
                                        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
                                    End If

                                    ' Sends the resulting existence, previous existence plus
                                    ' quantity, e.g. 10 + 5 = 15. This is independent of whether
                                    ' the local update ran.
                                    XcosPro = Exis_Ant + Can_All0

                                    Dim FechaDocumento1 As DateTime = CDate(Fecha)
                                    Dim psFecha As String

                                    psFecha = FechaDocumento1.ToString("yyyy-MM-dd")

                                    ' The product record is sent positionally, so field order must
                                    ' match what the service expects. FEC_ING or today is sent as
                                    ' yyyy-MM-dd in three positions.
                                    xTxtCadena1 = Uri.EscapeDataString(Cod_Art) & ";" & TipoPro & ";" & psDes_art & ";" & Costop & ";" & XcosPro & ";" & Costo & ";" & ImpuestoProducto & ";" & Globalvariables.innCod_Suc & ";" & "NA" & ";" & "NA" & ";" & "NA" & ";" & "NA" & ";" & "NA" & ";" & "1" & ";" & "NA" & ";" & "NA" & ";" & "NA" & ";" & psFecha & ";" & psFecha & ";" & psFecha & ";" & Costo & ";" & Uri.EscapeDataString(If(Cod_prov, "")) & ";" & "NA" & ";" & Costop & ";" & 0 & ";S;S;" & psCod_Alter & ";I;" & 1 & ";" & 0 & ";" & "NA" & ";" & 0
                                    xUrl1 = Globalvariables.xUrlProtocol + Globalvariables.xUrlDomain + "/ligajusticiaproducto/" + xTxtCadena1
                                    xResult1 = leerPaginaWeb(xUrl1)

                                Catch ex As Exception
                                End Try

                            End If
                        End If

                    Next

                    ' Runs only if at least one coded row was saved.
                    If xGrabar = True Then
                        CrearComando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REGISTRO NUEVO','Lote',?,NULL,NULL,NULL,NULL,NULL, ?, ?, ?)", Me.Text, Me.txtDocumen.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu + "-" + innNom_Usu).Execute()
                        ' Storing this number as ULT_AJUSTE for the branch lets Limpiar propose
                        ' the following number next time.
                        CrearComando("Update Control set ULT_AJUSTE = ? Where Cod_Suc = ?", Me.txtDocumen.Text, innCod_Suc).Execute()
                        Call xPrinter()
                        Call Limpiar()
                    End If
                End If
            End If

            Exit Sub

        Catch ex As Exception
            MessageBox.Show("" + Err.Description())
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Shows the error icon while the number box is empty. Setting "" clears it.
    ''' </summary>
    Private Sub txtDocumen_Validated(sender As Object, e As EventArgs) Handles txtDocumen.Validated
        Try
            If CType(sender, TextBox).Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking, so Limpiar's Checked = False also triggers a search.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Call BusAjuste()
    End Sub

    ''' <summary>
    ''' Reprints using the number currently in txtDocumen.
    ''' </summary>
    Private Sub btImprimir_Click(sender As Object, e As EventArgs) Handles btImprimir.Click

        Call xPrinter()

    End Sub

End Class
