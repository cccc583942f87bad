' Records inventory outputs: a SALIDA header and SALIDA_1 lines keyed by NRO_DOC, with stock taken
' from PRODUCTO for inventory-tracked items and, for motive 6, added to DEPOSITOS. Loading runs
' ConectADO and then Limpiar, which proposes CONTROL.NRO_SAL + 1 as the document number and fills
' the motive list. Choosing a motive sets xCodSalida and xTpoTras and decides which destination
' and employee fields show. Lines are typed into DataGridView1, where ProcessCmdKey turns Enter
' into product lookup, stock checks and line totals, and CalTotaliza refreshes the footer.
' btGuarda_Click writes lines, movements, an audit row and the header, advances CONTROL, prints
' through xPrinter or the nTicket80 page handler, and resets; entering an existing number loads it
' through BusSalida for printing or cancelling with btAnular. All queries share the recordsets Rs,
' Rx and Rc on Cn, so each Open must be closed before that recordset is reused, including inside
' methods called in between.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing
Imports System.Data.SqlClient
Imports System.Net

Public Class frmSalidasInventario
    ''' <summary>
    ''' Motive code of the current document. It is set from SALIDAS when a motive is picked, or from
    ''' SALIDA.MOTIVO when a saved document is loaded, and it steers the depot (6) and branch (99)
    ''' branches across the form, the DEPOSITOS update and the choice between report and ticket.
    ''' </summary>
    Dim xCodSalida As Integer
    ''' <summary>
    ''' Read from CONTROL.NRO_SUC by Limpiar and written into the Nro_Suc column of every SALIDA and
    ''' SALIDA_1 row this form saves.
    ''' </summary>
    Dim xNro_Suc As Integer
    ''' <summary>
    ''' Transaction type stored in INVTRA.Transac and passed to the report. It is assigned only in
    ''' cmbMotivo_SelectedIndexChanged (161 when a transport cargo exists, 162 for motive 6), so it
    ''' keeps the last value set there and starts at 0.
    ''' </summary>
    Dim xTpoTras As Integer
    ''' <summary>
    ''' STATUS of the document last loaded by BusSalida; btAnular refuses to cancel when it is "A".
    ''' </summary>
    Dim Sta As String
    ''' <summary>
    ''' True while a loaded document is shown, so the motive change raised by BusSalida keeps the
    ''' destination fields it filled instead of clearing them. Limpiar sets it back to False.
    ''' </summary>
    Dim Bus_Salida As Boolean = False
    ''' <summary>
    ''' True when CARGOS has a row with COD_CAR 'TRA'. It enables the employee code box for motive
    ''' 99 and makes busLogin act.
    ''' </summary>
    Dim xValTransporte As Boolean
    ''' <summary>
    ''' Label text for the person field under motive 99: "Cliente" by default, replaced by
    ''' CARGOS.DES_CAR when the transport cargo exists.
    ''' </summary>
    Dim xNomcargo As String
    ''' <summary>
    ''' Employee code found by busLogin, saved as SALIDA.cod_emp.
    ''' </summary>
    Dim Usuario As String
    Public cookies As String
    ''' <summary>
    ''' One container shared by every leerPaginaWeb request, so cookies set by the server on one
    ''' call are sent on the later calls made by the same form instance.
    ''' </summary>
    Dim CookieJar As New System.Net.CookieContainer
    Dim StringURL As String

    ''' <summary>
    ''' Doubles each single quote so text can sit inside a '...' SQL literal; for example TUBO 1/2'
    ''' becomes TUBO 1/2''. Only text values are passed through it; numbers and dates are
    ''' concatenated as they are.
    ''' </summary>
    Private Function SqlTexto(ByVal Valor As String) As String
        Return Replace(Valor, "'", "''")
    End Function

    ''' <summary>
    ''' Sends a GET to Url with the shared cookie container and a fixed user agent, and returns the
    ''' whole response body as text. Any exception is caught and dropped, so a failed request
    ''' returns Nothing and callers carry on.
    ''' </summary>
    Function leerPaginaWeb(ByVal Url As String)
        Try

            Dim elresultado As String
            '//Creas la conexión.
            Dim res As HttpWebRequest = TryCast(System.Net.WebRequest.Create(Url), HttpWebRequest)

            '//Almacenas cookies del sitio con la url
            res.CookieContainer = CookieJar

            '//Definimos el user agent con el que vamos a acceder al sitio
            res.UserAgent = "Mozilla/4.0 (compatible; MSIE 4.01; Windows CE; Smartphone; 176x220)"

            Dim Respuesta As StreamReader
            ' GetResponse sends the request; the reader wraps the response stream so the body can
            ' be read as text.
            Respuesta = New StreamReader(res.GetResponse.GetResponseStream)

            ' ReadToEnd consumes the whole stream, and this value is what the function returns.
            elresultado = Respuesta.ReadToEnd

            '//Definiendo el contenido que nos retorna el servidor/paginaweb
            Dim datos As String = Respuesta.ReadToEnd

            leerPaginaWeb = elresultado
            Respuesta.Close()
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Loads the saved output whose number is in txtDocumen: header fields, motive, employee code,
    ''' grid lines and destination, then locks the form so the document can only be printed or
    ''' cancelled. An unknown number resets the form through Limpiar.
    ''' </summary>
    Public Sub BusSalida()
        Dim ValNumero As Boolean
        Dim xCodProdu As String
        Dim Can_Arti As Double
        Dim xDes_Tras As String
        Dim xPrecio As Double

        ' The grid may have been disabled by an earlier load, and it has to be enabled before
        ' Focus can give it a current cell.
        If DataGridView1.Enabled = False Then
            DataGridView1.Enabled = True
        End If
        DataGridView1.Focus()
        ' Focus makes the first cell current in .NET but not in Mono; it is made current here as well.
        If DataGridView1.CurrentCell Is Nothing AndAlso DataGridView1.RowCount > 0 Then DataGridView1.CurrentCell = DataGridView1(0, 0)

        Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim ColIndex As Integer = cell.ColumnIndex
        Dim RowIndex As Integer = cell.RowIndex

        Try
            ' Motive 98 rows are excluded, so a number used only by a motive 98 output is reported
            ' as not existing. The literal 98 is concatenated into quotes as the text '98'.
            Rs.Open("SELECT *FROM SALIDA WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & _
                    "' AND MOTIVO <> '" & 98 & "'", Cn)
            If Not Rs.EOF Then
                If IsDBNull(Rs!NOM_CLIE.Value) = False Then
                    txtCliente.Text = Rs!NOM_CLIE
                Else
                    txtCliente.Text = vbNullString
                End If
                If IsDBNull(Rs!MOTIVO.Value) = False Then
                    xCodSalida = Rs!MOTIVO
                Else
                    xCodSalida = 0
                End If
                If IsDBNull(Rs!OBS1.Value) = False Then
                    txtObs.Text = Rs!OBS1
                Else
                    txtObs.Text = vbNullString
                End If

                If IsDBNull(Rs!STATUS.Value) = False Then
                    Sta = Rs!STATUS
                Else
                    Sta = vbNullString
                End If
                If IsDBNull(Rs!CLAVE.Value) = False Then
                    txtCodOpcMot.Text = Rs!CLAVE
                Else
                    Sta = vbNullString
                End If
                ' Motives 6 and 99 keep the destination description in OBS2, which btGuarda_Click
                ' fills from txtDescripcion.
                If xCodSalida = 6 Or xCodSalida = 99 Then
                    If IsDBNull(Rs!OBS2.Value) = False Then
                        txtDescripcion.Text = Rs!OBS2
                    Else
                        txtObs.Text = vbNullString
                    End If

                End If


                ' Header fields are locked so a loaded document cannot be edited; Limpiar enables
                ' them again.
                txtCodOpcMot.Enabled = False
                txtDocumen.Enabled = False
                txtCliente.Enabled = False
                cmbMotivo.Enabled = False
                txtObs.Enabled = False

                ValNumero = True
            ElseIf Rs.EOF Then
                MsgBox("Salida no existe", MsgBoxStyle.Information)
                ValNumero = False

            End If

            With Rs
                .Close()
            End With

            If ValNumero = True Then
                ' SALIDA stores the person's name, not the code, so the employee code is recovered
                ' by matching EMPL.nombre against that name.
                Rs.Open("Select *from EMPL where nombre = '" & SqlTexto(txtCliente.Text) & "'", Cn)
                If Not Rs.EOF Then
                    Me.TextBox1.Text = Rs!COD_EMP
                    Me.TextBox1.Enabled = False
                End If
                With Rs
                    .Close()
                End With
                Rs.Open("SElect *From SALIDAS WHERE Cod_SAlida = '" & xCodSalida & "'", Cn)
                If Not Rs.EOF Then
                    ' Bus_Salida is set before cmbMotivo.Text changes, because a selection change
                    ' runs cmbMotivo_SelectedIndexChanged, which would otherwise clear the
                    ' destination fields just loaded.
                    Bus_Salida = True
                    If IsDBNull(Rs!DES_SALIDA.Value) = False Then
                        cmbMotivo.Text = Rs!DES_SALIDA
                    End If
                End If

                With Rs
                    .Close()
                End With

                '*****************************************************************************
                '// BUSQUEDA ESPECIFICA/ DETALLE DE LA DESCRIPCIÓN DEL PRODUCTO
                '*****************************************************************************
                Rs.Open("SELECT *FROM SALIDA_1 WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & "'", Cn)
                ' Adds one grid row per saved line. Rows.Add returns the index of the added row,
                ' and the columns used are 0 code, 2 description, 3 quantity, 4 price and 7 line
                ' total.
                Do While Not Rs.EOF
                    RowIndex = DataGridView1.Rows.Add(1)
                    If IsDBNull(Rs!COD_ARTI.Value) = False Then
                        xCodProdu = Rs!COD_ARTI
                    Else
                        xCodProdu = vbNullString
                    End If
                    If IsDBNull(Rs!CANTIDAD.Value) = False Then
                        Can_Arti = Rs!CANTIDAD
                    Else
                        Can_Arti = 0
                    End If
                    If IsDBNull(Rs!PVP_ARTI.Value) = False Then
                        xPrecio = Rs!PVP_ARTI
                    Else
                        xPrecio = 0
                    End If

                    ' SALIDA_1 holds only the code, so the description comes from PRODUCTO.
                    Rx.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & SqlTexto(xCodProdu) & "'", Cn)
                    If Not Rx.EOF Then
                        xDes_Tras = Rx!DES_ARTI
                    End If
                    With Rx
                        .Close()
                    End With


                    Me.DataGridView1.Rows(RowIndex).Cells(0).Value = xCodProdu
                    Me.DataGridView1.Rows(RowIndex).Cells(2).Value = xDes_Tras
                    Me.DataGridView1.Rows(RowIndex).Cells(3).Value = Can_Arti
                    Me.DataGridView1.Rows(RowIndex).Cells(4).Value = xPrecio
                    ' The line total is quantity times saved price, so 3 units at 12.50 show
                    ' 37.50; CalTotaliza later sums this column.
                    Me.DataGridView1.Rows(RowIndex).Cells(7).Value = Can_Arti * xPrecio
                    Rs.MoveNext()
                Loop

                With Rs
                    .Close()
                End With
                ' For a depot output the code is looked up again from NOM_CATE (COD_USO '08') by
                ' the description saved in OBS2, and it replaces the CLAVE value shown earlier.
                If xCodSalida = 6 Then
                    Rs.Open("SElect *From NOM_CATE WHERE Cod_uso = '08' AND Descripcio = '" & SqlTexto(txtDescripcion.Text) & "'", Cn)
                    If Not Rs.EOF Then
                        If IsDBNull(Rs!COD_DEFI.Value) = False Then
                            txtCodOpcMot.Text = Rs!COD_DEFI
                        End If
                    End If

                    With Rs
                        .Close()
                    End With
                End If
                ' Disabling the grid keeps loaded lines read-only. CalTotaliza runs after all rows
                ' are added so the footer totals cover every row.
                DataGridView1.Enabled = False
                CalTotaliza()

            Else
                ' Limpiar proposes the next free number, so the number that was not found is
                ' replaced.
                Limpiar()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Resolves the depot code typed in txtCodOpcMot against NOM_CATE rows with COD_USO '08' and
    ''' shows its description. When no row matches, both fields are cleared so the save check in
    ''' btGuarda_Click sees the code as empty.
    ''' </summary>
    Public Sub BusDeposito()
        Try
            Rs.Open("SELECT *FROM NOM_CATE WHERE COD_USO = '08' AND " & _
            " COD_DEFI = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn)
            If Not Rs.EOF Then
                If IsDBNull(Rs!DESCRIPCIO.Value) = False Then
                    txtDescripcion.Text = Rs!DESCRIPCIO
                End If
            ElseIf Rs.EOF Then
                MsgBox("No existe almacén de depósito", MsgBoxStyle.Information)
                txtCodOpcMot.Text = vbNullString
                txtDescripcion.Text = vbNullString
            End If


            With Rs
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Public Sub xPrinter()

        ' Passes the document number, branch, user, motive, destination code and transaction type
        ' to rpSalidasInv and shows it modally; that form does its own printing from these values.
        With rpSalidasInv
            .txtDocumento.Text = txtDocumen.Text
            .txtCodSuc.Text = innCod_Suc
            .txtEmpleado.Text = innCod_Usu
            .txtsalida.Text = xCodSalida
            .txtNom_Cate.Text = txtCodOpcMot.Text
            .txtTransac.Text = xTpoTras
            .ShowDialog()
        End With

    End Sub
    ''' <summary>
    ''' PrintPage handler used for the 57, 75 and 80 ticket settings. It draws the branch header,
    ''' motive, destination, person, date and number, then one block per SALIDA_1 line valued at
    ''' current average cost, a total and the observation. The header and lines come from the
    ''' database by document number, while motive, destination, person and observation come from the
    ''' form's controls.
    ''' </summary>
    Private Sub nTicket80(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim xCodTemp As String
        Dim xDescripcion As String
        Dim xCostoMon As Double
        Dim ValImg1 As Boolean
        Dim ICopi As Long
        Dim xImagen As Image
        Dim xFuente As Font
        Dim Cantidad As Double
        Dim xCodProducto As String
        Dim Simbolo As String
        Dim ValCostoInv As Double
        Dim xTotalGen As Double
        Dim ListX As Long
        Dim ListX1 As Long
        Dim xDireSuc As String
        Dim xDireSuc1 As String
        Dim xDireSuc2 As String
        Dim xDireSuc3 As String
        Dim ListY As Long
        Dim xLogo As String
        Dim xNomSuc As String
        Dim xNomSuc1 As String
        Dim xRifSuc As String
        Dim xTelSuc As String
        Dim Rect As Rectangle

        Try
            ListX = 0
            ListX1 = 0
            ICopi = 0
            ListY = 0
            xFuente = New Font("Arial", 9, FontStyle.Regular)
            xRifSuc = Nothing
            xNomSuc = Nothing
            xNomSuc1 = Nothing
            xDireSuc = Nothing
            xDireSuc1 = Nothing
            xDireSuc2 = Nothing
            xDireSuc3 = Nothing
            xTelSuc = Nothing
            xImagen = Nothing
            xLogo = Nothing
            ValImg1 = True
            Simbolo = Nothing

            ' Each copy is drawn onto the same page; ListY is not reset, so every copy continues
            ' below the one before it.
            For ICopi = 1 To xCopiDoc
                Rs.Open("SELECT *FROM CONFIGFISCAL where COD_SUC = '" & innCod_Suc & "'", Cn)
                If Not Rs.EOF Then
                    ' ID_LOGO is the key given to ConsultaByte; a null LOGO column turns ValImg1
                    ' off so no image is loaded.
                    xLogo = Rs.Fields("ID_LOGO").Value
                    If IsDBNull(Rs.Fields("LOGO").Value) Then
                        ValImg1 = False
                    End If
                End If
                With Rs
                    .Close()
                End With

                If ValImg1 = True Then
                    xImagen = BytesToImagen(ConsultaByte(xLogo))
                    PictureBox1.Image = xImagen
                End If

                Rx.Open("Select *From CONTROL Where Cod_SUC = '" & innCod_Suc & "'", Cn)
                If Not Rx.EOF Then
                    xFuente = New Font("Arial", 8, FontStyle.Regular)
                    xRifSuc = Rx.Fields("RIF_SUC").Value
                    xNomSuc = Rx.Fields("NOM_SUC").Value
                    xDireSuc = Rx.Fields("DIR_SUC").Value
                    xTelSuc = Rx.Fields("TLF_SUC").Value & "/" & Rx.Fields("TLF_SUC1").Value

                    If xImagen IsNot Nothing Then
                        ListY = ListY + 0
                        ' The logo is indented more the narrower it is: a width above 160 gives
                        ' 10, above 140 gives 20, above 120 gives 30, and anything else 40. A
                        ' 150-wide logo gets 20.
                        If PictureBox1.Image.Size.Width > 170 Then
                            ListX = 10
                        ElseIf PictureBox1.Image.Size.Width > 160 Then
                            ListX = 10
                        ElseIf PictureBox1.Image.Size.Width > 150 Then
                            ListX = 20
                        ElseIf PictureBox1.Image.Size.Width > 140 Then
                            ListX = 20
                        ElseIf PictureBox1.Image.Size.Width > 130 Then
                            ListX = 30
                        ElseIf PictureBox1.Image.Size.Width > 120 Then
                            ListX = 30
                        Else
                            ListX = 40
                        End If
                        Rect = New Rectangle(New Point(ListX, ListY), PictureBox1.Image.Size)
                        e.Graphics.DrawImage(PictureBox1.Image, Rect)
                        ' The text starts 120 units below the logo's top whatever the logo's
                        ' height.
                        ListY = ListY + 120
                        ListX = 0
                    Else
                        ListY = ListY + 0
                        ListX = 0
                    End If

                    ' Centres text by treating a line as 29 characters of 5 units each: a
                    ' 12-character RIF starts at (29 - 12) * 5 = 85.
                    ListX = (29 - Len(xRifSuc)) * 5
                    e.Graphics.DrawString(xRifSuc, xFuente, System.Drawing.Brushes.Black, ListX, ListY)

                    ' Names shorter than 30 characters are centred on one line; longer ones are
                    ' cut into a first line of 29 characters and a second line from the rest.
                    If Len(xNomSuc) < 30 Then
                        ListX = 0
                        ListX = (29 - Len(xNomSuc)) * 5
                        xNomSuc = xNomSuc
                    ElseIf Len(xNomSuc) > 29 Then
                        ListX1 = 0
                        ListX1 = (29 - Len(xNomSuc1)) * 5
                        xNomSuc1 = Mid(xNomSuc, 29, 53)
                        xNomSuc = Mid(xNomSuc, 1, 29)
                    End If
                    ListY = ListY + 15
                    e.Graphics.DrawString(xNomSuc, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    If xNomSuc1 <> Nothing Then
                        ListY = ListY + 15
                        e.Graphics.DrawString(xNomSuc1, xFuente, System.Drawing.Brushes.Black, ListX1, ListY)
                    End If

                    ListX = 0
                    ' Addresses are drawn left-aligned in chunks of about 24 to 29 characters,
                    ' with one extra row for each chunk that exists.
                    If Len(xDireSuc) < 30 Then
                        xDireSuc = xDireSuc
                    ElseIf Len(xDireSuc) > 29 And Len(xDireSuc) < 54 Then
                        xDireSuc1 = Mid(xDireSuc, 30, 53)
                        xDireSuc = Mid(xDireSuc, 1, 29)
                    ElseIf Len(xDireSuc) > 53 And Len(xDireSuc) < 58 Then
                        xDireSuc2 = Mid(xDireSuc, 53, 77)
                        xDireSuc1 = Mid(xDireSuc, 30, 53)
                        xDireSuc = Mid(xDireSuc, 1, 29)
                    ElseIf Len(xDireSuc) > 79 Then
                        xDireSuc3 = Mid(xDireSuc, 78, 101)
                        xDireSuc2 = Mid(xDireSuc, 54, 77)
                        xDireSuc1 = Mid(xDireSuc, 30, 53)
                        xDireSuc = Mid(xDireSuc, 1, 29)
                    End If
                    ListY = ListY + 15
                    e.Graphics.DrawString(xDireSuc, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    If xDireSuc1 <> Nothing Then
                        ListY = ListY + 15
                        e.Graphics.DrawString(xDireSuc1, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    End If
                    If xDireSuc2 <> Nothing Then
                        ListY = ListY + 15
                        e.Graphics.DrawString(xDireSuc2, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    End If
                    If xDireSuc3 <> Nothing Then
                        ListY = ListY + 15
                        e.Graphics.DrawString(xDireSuc3, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    End If

                    ListY = ListY + 15
                    ListX = 0
                    e.Graphics.DrawString(xTelSuc, xFuente, System.Drawing.Brushes.Black, ListX, ListY)

                    ListY = ListY + 30
                    ListX = 20
                    e.Graphics.DrawString(cmbMotivo.Text, xFuente, System.Drawing.Brushes.Black, ListX, ListY)

                    ListY = ListY + 30
                    ListX = 0
                    e.Graphics.DrawString("TRASLADO A:", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    ListY = ListY + 15
                    ListX = 5
                    e.Graphics.DrawString(txtCodOpcMot.Text & " " & txtDescripcion.Text, xFuente, System.Drawing.Brushes.Black, ListX, ListY)

                    ListY = ListY + 15
                    ListX = 0
                    e.Graphics.DrawString("MOTORIZADO:", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    ListY = ListY + 15
                    ListX = 5
                    e.Graphics.DrawString(txtCliente.Text, xFuente, System.Drawing.Brushes.Black, ListX, ListY)

                    ' Date and number come from the saved SALIDA header, but the time printed is
                    ' the current time of day, not the time of saving.
                    Rc.Open("SELECT *FROM SALIDA WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & "'", Cn)
                    If Not Rc.EOF Then
                        ListY = ListY + 15
                        ListX = 0
                        e.Graphics.DrawString("FECHA/HORA:", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                        ListY = ListY + 15
                        ListX = 5
                        e.Graphics.DrawString(Rc.Fields("FEC_DOC").Value & " " & TimeOfDay, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                        ListY = ListY + 15
                        ListX = 5
                        ListX1 = 100
                        e.Graphics.DrawString("NOTA NRO...", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                        e.Graphics.DrawString(Rc.Fields("NRO_DOC").Value, xFuente, System.Drawing.Brushes.Black, ListX1, ListY)
                    End If
                    With Rc
                        .Close()
                    End With

                    ListY = ListY + 15
                    ListX = 0
                    e.Graphics.DrawString("----------------------------------------------", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                End If
                With Rx
                    .Close()
                End With

                ' INFORMACIÓN DEL PRODUCTO
                '**********************************
                xTotalGen = 0
                ' Lines are read again from SALIDA_1, so only saved lines print, not rows still in
                ' the grid.
                Rs.Open("SELECT *FROM SALIDA_1 WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & "'", Cn)
                Do While Not Rs.EOF
                    xCodProducto = Rs.Fields("COD_ARTI").Value
                    Cantidad = Rs.Fields("CANTIDAD").Value
                    Rc.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & SqlTexto(xCodProducto) & "'", Cn)
                    If Not Rc.EOF Then
                        xDescripcion = Mid(Rc.Fields("DES_ARTI").Value, 1, 24)
                        If IsDBNull(Rc.Fields("COD_ALTER").Value) = False Then
                            xCodTemp = Rc.Fields("COD_ALTER").Value
                        Else
                            xCodTemp = xCodProducto
                        End If
                        ' The line's cost is the product's current COST_PROM, not the price saved
                        ' in SALIDA_1, times the quantity, and FormatNumber rounds it to two decimals.
                        xCostoMon = FormatNumber(Rc.Fields("COST_PROM").Value * Cantidad, 2)
                    End If
                    With Rc
                        .Close()
                    End With

                    ' The unit cost shown is the rounded line cost divided by the quantity,
                    ' rounded again. With COST_PROM 3.333 and 3 units the line is 10.00 and the
                    ' unit 3.33, so quantity times unit need not equal the line total.
                    ValCostoInv = xCostoMon / Cantidad
                    xTotalGen = xTotalGen + xCostoMon
                    ValCostoInv = FormatNumber(ValCostoInv, 2)

                    ' The currency symbol follows sPVP_MonEXT: "x" picks the SUMON row marked
                    ' MONEDA_PREDO, anything else the one marked MONEDA_LOCAL. The symbol left by
                    ' the last line is also used for the grand total.
                    If sPVP_MonEXT = "x" Then
                        Rc.Open("SELECT *FROM SUMON WHERE MONEDA_PREDO = 'x'", Cn)
                        If Not Rc.EOF Then
                            Simbolo = Rc.Fields("SIMBOLO").Value
                        End If
                        Rc.Close()
                    Else
                        Rc.Open("SELECT *FROM SUMON WHERE MONEDA_LOCAL = 'x'", Cn)
                        If Not Rc.EOF Then
                            Simbolo = Rc.Fields("SIMBOLO").Value
                        End If
                        Rc.Close()
                    End If

                    ListY = ListY + 15
                    ListX = 0
                    e.Graphics.DrawString(xCodTemp, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    ListY = ListY + 15
                    ListX = 0
                    e.Graphics.DrawString(xDescripcion, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    ListY = ListY + 15
                    ListX = 0
                    e.Graphics.DrawString(Cantidad & "x" & ValCostoInv, xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    ListY = ListY + 15
                    ListX = 0
                    ListX1 = 50
                    e.Graphics.DrawString("Total..........", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                    e.Graphics.DrawString(Simbolo & xCostoMon, xFuente, System.Drawing.Brushes.Black, ListX1, ListY)

                    Rs.MoveNext()
                Loop
                With Rs
                    .Close()
                End With

                ListY = ListY + 15
                ListX = 0
                e.Graphics.DrawString("----------------------------------------------", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                ListY = ListY + 16
                ListX = 0
                ListX1 = 100
                ' The grand total is the sum of the already rounded line costs, rounded once more.
                xTotalGen = FormatNumber(xTotalGen, 2)
                e.Graphics.DrawString("TOTAL ... ", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                e.Graphics.DrawString(Simbolo & xTotalGen, xFuente, System.Drawing.Brushes.Black, ListX1, ListY)

                ListY = ListY + 15
                ListX = 0
                e.Graphics.DrawString("Observacion", xFuente, System.Drawing.Brushes.Black, ListX, ListY)
                ListY = ListY + 15
                ListX = 5
                e.Graphics.DrawString(txtObs.Text, xFuente, System.Drawing.Brushes.Black, ListX, ListY)

                ' The whole ticket is one page.
                e.HasMorePages = False
            Next
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Resolves the branch code typed in txtCodOpcMot against SISUC and shows its name; an unknown
    ''' code clears both fields, as in BusDeposito.
    ''' </summary>
    Public Sub BusSucursal()
        Try
            Rs.Open("SELECT *FROM SISUC WHERE COD_SUC = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn)
            If Not Rs.EOF Then
                If IsDBNull(Rs.Fields("NOM_SUC").Value) = False Then
                    txtDescripcion.Text = Rs.Fields("NOM_SUC").Value
                End If
            ElseIf Rs.EOF Then
                MsgBox("No existe almacén de depósito", MsgBoxStyle.Information)
                txtCodOpcMot.Text = vbNullString
                txtDescripcion.Text = vbNullString
            End If

            With Rs
                .Close()
            End With
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Puts the form into new-document state: unlocked fields, empty grid, next proposed number,
    ''' motive list reloaded, default motive chosen and transport settings read again. It runs on
    ''' load, after each save or cancel, and when a searched number is not found.
    ''' </summary>
    Public Sub Limpiar()
        Call StaRecorset()
        Try
            TextBox1.Enabled = True
            DataGridView1.Rows.Clear()
            DataGridView1.Enabled = True
            cmbMotivo.Items.Clear()
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            Bus_Salida = False
            txtCodOpcMot.Text = vbNullString
            txtDescripcion.Text = vbNullString
            txtCliente.Text = vbNullString
            txtObs.Text = vbNullString
            txtDocumen.Enabled = True
            txtCliente.Enabled = True
            txtCodOpcMot.Enabled = True
            txtDescripcion.Enabled = False
            txtObs.Enabled = True
            cmbMotivo.Enabled = True

            lblFecha.Text = "Fecha = " & Today
            TextBox1.Text = vbNullString
            xValTransporte = False
            xNomcargo = "Cliente"
            Dim PS As New Drawing.Printing.PrinterSettings
            Dim v1 As String = PS.PrinterName
            ' When the default printer's name does not contain "POS" (for example "POS-80" does),
            ' the ticket setting is cleared, so saving and printing use the rpSalidasInv report
            ' instead of a ticket.
            Dim V2 As Long = v1.IndexOf("POS")
            If V2 < 0 Then
                xConfTick = Nothing
            End If

            Rs.Open("Select *From Control", Cn)
            If Not Rs.EOF Then
                If IsDBNull(Rs!NRO_SAL.Value) = False Then
                    ' Proposes the number after the last saved one: NRO_SAL 41 gives 42. An empty
                    ' counter starts at 1.
                    txtDocumen.Text = Rs!NRO_SAL + 1
                Else
                    txtDocumen.Text = 1
                End If

                If IsDBNull(Rs!NRO_SUC.Value) = False Then
                    xNro_Suc = Rs!NRO_SUC
                End If
            End If
            With Rs
                .Close()
            End With

            Rs.Open("SElect *From SALIDAS order by Cod_SAlida", Cn)
            Do While Not Rs.EOF
                If Not IsDBNull(Rs!DES_SALIDA.Value) Then
                    cmbMotivo.Items.Add(Rs!DES_SALIDA)
                End If
                Rs.MoveNext()
            Loop

            With Rs
                .Close()
            End With
            ' Runs before the CARGOS check below, so a motive change raised here still sees
            ' xValTransporte as False, as set above.
            cmbMotivo.Text = "DEPOSITOS EN ALMACEN"
            txtDocumen.Focus()
            With Rs
                .Open("SELECT *FROM CARGOS WHERE COD_CAR = 'TRA'", Cn)
                If Not .EOF Then
                    xValTransporte = True
                    xNomcargo = .Fields("DES_CAR").Value
                End If
                .Close()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Sums column 3 (quantity) and column 7 (line total) over every grid row into the two footer
    ''' boxes. Cells left empty convert to 0; rows of 2 at 10.00 and 1.5 at 4.50 give 3.50 items and
    ''' 14.50.
    ''' </summary>
    Public Sub CalTotaliza()
        Dim xTotal As Double
        Dim xCant As Double
        Dim TotalLinea As Double
        Dim Ca As Double

        Try
            DataGridView1.Focus()

            Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
            Dim ColIndex As Integer = cell.ColumnIndex
            Dim RowIndex As Integer = cell.RowIndex

            For Each Fila As DataGridViewRow In DataGridView1.Rows
                'Separamos los datos de la fila 
                TotalLinea = Convert.ToDouble(Fila.Cells(7).Value)
                Ca = Convert.ToDouble(Fila.Cells(3).Value)

                xCant = xCant + Ca
                xTotal = xTotal + TotalLinea

            Next
            txtTotItems.Text = FormatNumber(xCant, 2)
            txtTotal.Text = FormatNumber(xTotal, 2)

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Appends a row, puts the current cell on column 0 of the row that was current, and opens the
    ''' product lookup without blocking; frmconsultaInv fills the grid itself.
    ''' </summary>
    Public Sub BusInv()

        Try
            DataGridView1.Focus()

            Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
            Dim ColIndex As Integer = cell.ColumnIndex
            Dim RowIndex As Integer = cell.RowIndex
            DataGridView1.Rows.Add(1)


            ' FormAct tells the shared lookup forms which screen opened them; this form uses 35
            ' for its product, depot and branch lookups and 85 for the employee lookup.
            FormAct = 35
            cell = Me.DataGridView1.Rows(RowIndex).Cells(0)
            Me.DataGridView1.CurrentCell = cell
            Me.DataGridView1.Focus()


            frmconsultaInv.Show()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub


    ''' <summary>
    ''' KeyPreview is on, so these keys reach the form even while the grid has focus. Delete is the
    ''' only way to remove rows, because the grid disallows user deletion. The uncommitted new row
    ''' is excluded because removing it raises an error, and so is a cell being edited, where
    ''' Delete erases a character.
    ''' </summary>
    Private Sub frmSalidasInventario_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Si presionó la tecla ESC
        If e.KeyCode = Keys.Escape Then
            Me.Close()

        ElseIf e.KeyCode = Keys.Delete AndAlso Me.DataGridView1.CurrentRow IsNot Nothing AndAlso Not Me.DataGridView1.CurrentRow.IsNewRow AndAlso Not Me.DataGridView1.IsCurrentCellInEditMode Then
            Me.DataGridView1.Rows.Remove(Me.DataGridView1.CurrentRow)
            CalTotaliza()
        End If

    End Sub

    Private Sub frmSalidasInventario_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection has to exist before Limpiar runs its queries.
        ConectADO()
        Call Limpiar()

    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick

        Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
        Dim ColIndex As Integer = cell.ColumnIndex
        Dim RowIndex As Integer = cell.RowIndex
        FormAct = 35
        ' Clicking column 1 opens the product lookup for that row.
        If ColIndex = 1 Then
            BusInv()
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' The cast expects every edited column to use a TextBox editor. Column 0 forces capitals
        ' so typed product codes go into the PRODUCTO queries in upper case.
        Dim txtColumna As TextBox = CType(e.Control, TextBox)

        If DataGridView1.CurrentCellAddress.X = 0 Then
            txtColumna.CharacterCasing = CharacterCasing.Upper
        Else
            txtColumna.CharacterCasing = CharacterCasing.Normal
        End If
    End Sub

    ''' <summary>
    ''' Takes over Enter while the grid has focus or is editing, and returns True so the grid does
    ''' not also handle it. Enter on column 0 looks up and validates the product, Enter on column 3
    ''' checks the quantity, and after a valid step the line total and footer are recomputed; every
    ''' other key goes to the base class.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
           ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Dim Existencia As Double
        Dim xCantOrg As Double
        Dim xginv As Boolean = False
        Dim Exi As Double
        Dim ProductoExiste As Boolean
        Dim Costo As String
        Dim Precio As Double
        Dim xImpuesto As String
        Dim xStaInv As String
        Dim CodProducto As String
        Dim TotalArti As Double
        Dim SubTotal As Double
        Dim ValRes As Double
        Dim xInv As String

        Try
            ' Selection mode is set again on every key, so no other code can leave it different
            ' while typing.
            Me.DataGridView1.SelectionMode = DataGridViewSelectionMode.RowHeaderSelect

            'Si el control DataGridView tiene el foco
            If Me.DataGridView1.Focused _
            OrElse Me.DataGridView1.IsCurrentCellInEditMode Then
                'Si se presionó la tecla ENTER
                If keyData = Keys.Enter Then
                    'Guarde el índice de columna y fila actual del control DataGridView
                    Dim cell As DataGridViewCell = Me.DataGridView1.CurrentCell
                    Dim ColIndex As Integer = cell.ColumnIndex
                    Dim RowIndex As Integer = cell.RowIndex
                    'Sí es la última columna de DataGridView, establezca la primera columna como la columna actual 
                    'de DataGridView y desplace el foco a una nueva fila del control DataGridView
                    If ColIndex = Me.DataGridView1.Columns.Count - 1 Then
                        If RowIndex = Me.DataGridView1.Rows.Count - 1 Then
                            cell = Me.DataGridView1.Rows(0).Cells(0)
                        Else
                            cell = Me.DataGridView1.Rows(RowIndex + 1).Cells(0)

                        End If

                    Else
                        'De lo contrario, Desplace el foco a la siguiente celda de la grilla
                        If ColIndex = 0 Then
                            cell = Me.DataGridView1.Rows(RowIndex).Cells(ColIndex + 1)
                            Me.DataGridView1.CurrentCell = cell
                            CodProducto = Convert.ToString(Me.DataGridView1.Rows(RowIndex).Cells(ColIndex).Value)

                            ' The product's available quantity is CAN_EXIS minus CAN_RESE: 10 in
                            ' stock with 3 reserved leaves 7.
                            Rs.Open("Select *From Producto Where Cod_arti = '" & SqlTexto(CodProducto) & "'", Cn)
                            If Not Rs.EOF Then
                                ProductoExiste = True
                                If IsDBNull(Rs!COSTO.Value) = False Then
                                    Costo = Rs!COSTO
                                Else
                                    Costo = Nothing
                                End If

                                If IsDBNull(Rs!CAN_EXIS.Value) = False Then
                                    Existencia = Rs!CAN_EXIS
                                Else
                                    Existencia = 0
                                End If
                                If IsDBNull(Rs!CAN_RESE.Value) = False Then
                                    ValRes = Rs!CAN_RESE
                                Else
                                    ValRes = 0
                                End If
                                If IsDBNull(Rs!STA_INV.Value) = False Then
                                    xStaInv = Rs!STA_INV
                                Else
                                    xStaInv = Nothing
                                End If

                                If IsDBNull(Rs!INVENTARIO.Value) = False Then
                                    xInv = Rs!INVENTARIO
                                Else
                                    xInv = Nothing
                                End If

                                If IsDBNull(Rs!VTAS_GRAV.Value) = False Then
                                    xImpuesto = Rs!VTAS_GRAV
                                Else
                                    xImpuesto = Nothing
                                End If

                                If IsDBNull(Rs!DES_Arti.Value) = False Then
                                    Me.DataGridView1.Rows(RowIndex).Cells(2).Value = Rs!DES_Arti
                                Else
                                    Me.DataGridView1.Rows(RowIndex).Cells(2).Value = vbNullString
                                End If
                                If IsDBNull(Rs!CAN_VTAS.Value) = False Then
                                    ' CAN_VTAS becomes the starting quantity and COSTO the price
                                    ' in column 4.
                                    Me.DataGridView1.Rows(RowIndex).Cells(3).Value = Rs!CAN_VTAS
                                Else
                                    Me.DataGridView1.Rows(RowIndex).Cells(3).Value = vbNullString
                                End If
                                Me.DataGridView1.Rows(RowIndex).Cells(4).Value = Costo

                                If IsDBNull(Rs!IMPUESTO.Value) = False Then
                                    Me.DataGridView1.Rows(RowIndex).Cells(8).Value = Rs!IMPUESTO
                                Else
                                    Me.DataGridView1.Rows(RowIndex).Cells(8).Value = vbNullString
                                End If
                                If IsDBNull(Rs!TIPO_PRO.Value) = False Then
                                    Me.DataGridView1.Rows(RowIndex).Cells(9).Value = Rs!TIPO_PRO
                                Else
                                    Me.DataGridView1.Rows(RowIndex).Cells(9).Value = vbNullString
                                End If

                                Exi = Existencia - ValRes
                            Else
                                Exi = 0
                                xImpuesto = Nothing
                                xInv = Nothing
                                xStaInv = Nothing
                                ProductoExiste = False
                            End If

                            With Rs
                                .Close()
                            End With

                            ' Column 5 gets "G" when VTAS_GRAV is "S" and "E" when it is "N"; for
                            ' "N" the tax value in column 8 is cleared as well.
                            If xImpuesto = "S" Then
                                Me.DataGridView1.Rows(RowIndex).Cells(5).Value = "G"
                            ElseIf xImpuesto = "N" Then
                                Me.DataGridView1.Rows(RowIndex).Cells(8).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(5).Value = "E"
                            End If
                            ' These checks run in order and only the first match applies. A
                            ' tracked product ("I") with nothing available, an unknown or empty
                            ' code, a product held with STA_INV "R", or the code 4999999 each show
                            ' a message and blank the row; only a product that passes all of them
                            ' moves on to the quantity.
                            If xInv = "I" And Exi = 0 And CodProducto <> "4999999" Then
                                MsgBox("La cantidad es superior a la existencia...", MsgBoxStyle.Information)
                                Me.DataGridView1.Rows(RowIndex).Cells(0).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(2).Value = vbNullString

                                Me.DataGridView1.Rows(RowIndex).Cells(3).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(4).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(5).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(6).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(7).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(8).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(9).Value = vbNullString

                                cell = Me.DataGridView1.Rows(RowIndex).Cells(0)
                                xginv = False

                            ElseIf ProductoExiste = False Then
                                MsgBox("No Existe Código de Producto ó el campo esta en blanco...", MsgBoxStyle.Information)
                                Me.DataGridView1.Rows(RowIndex).Cells(0).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(2).Value = vbNullString

                                Me.DataGridView1.Rows(RowIndex).Cells(3).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(4).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(5).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(6).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(7).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(8).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(9).Value = vbNullString

                                cell = Me.DataGridView1.Rows(RowIndex).Cells(0)
                                xginv = False
                            ElseIf xStaInv = "R" And CodProducto <> "4999999" Then
                                MsgBox("producto retenido por proceso de inventario...", MsgBoxStyle.Information)
                                Me.DataGridView1.Rows(RowIndex).Cells(0).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(2).Value = vbNullString

                                Me.DataGridView1.Rows(RowIndex).Cells(3).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(4).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(5).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(6).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(7).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(8).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(9).Value = vbNullString

                                xginv = False
                            ElseIf CodProducto = "4999999" Then
                                MsgBox("Código exclusivo para Orden de Trabajo...", MsgBoxStyle.Information)
                                Me.DataGridView1.Rows(RowIndex).Cells(0).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(2).Value = vbNullString

                                Me.DataGridView1.Rows(RowIndex).Cells(3).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(4).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(5).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(6).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(7).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(8).Value = vbNullString
                                Me.DataGridView1.Rows(RowIndex).Cells(9).Value = vbNullString


                                xginv = False
                            Else
                                SubTotal = Convert.ToDouble(Me.DataGridView1.Rows(RowIndex).Cells(6).Value)
                                If xInv = "S" Then
                                    Me.DataGridView1.Rows(RowIndex).DefaultCellStyle.ForeColor = Color.Red
                                End If
                                ' Column 0 plus 3 is the quantity column, which is where a valid
                                ' product sends the cursor.
                                cell = Me.DataGridView1.Rows(RowIndex).Cells(ColIndex + 3)
                                xginv = True
                            End If
                        ElseIf ColIndex = 3 Then
                            ' Exi is a local that starts at 0 on each call, so on column 3 the
                            ' stock is always read again from PRODUCTO.
                            If Exi = 0 Then
                                CodProducto = Convert.ToString(Me.DataGridView1.Rows(RowIndex).Cells(0).Value)
                                xCantOrg = Convert.ToDouble(Me.DataGridView1.Rows(RowIndex).Cells(3).Value)
                                SubTotal = Convert.ToDouble(Me.DataGridView1.Rows(RowIndex).Cells(6).Value)
                                Rs.Open("Select *From Producto Where Cod_arti = '" & SqlTexto(CodProducto) & "'", Cn)
                                If Not Rs.EOF Then
                                    If IsDBNull(Rs.Fields("CAN_EXIS").Value) = False Then
                                        Existencia = Rs.Fields("CAN_EXIS").Value
                                    Else
                                        Existencia = 0
                                    End If
                                    If IsDBNull(Rs.Fields("CAN_RESE").Value) = False Then
                                        ValRes = Rs.Fields("CAN_RESE").Value
                                    Else
                                        ValRes = 0
                                    End If

                                    If IsDBNull(Rs!INVENTARIO.Value) = False Then
                                        xInv = Rs!INVENTARIO
                                    Else
                                        xInv = Nothing
                                    End If

                                    Exi = Existencia - ValRes
                                End If
                                With Rs
                                    .Close()
                                End With

                            End If

                            cell = Me.DataGridView1.Rows(RowIndex).Cells(ColIndex + 1)
                            Me.DataGridView1.CurrentCell = cell
                            TotalArti = Convert.ToDouble(Me.DataGridView1.Rows(RowIndex).Cells(3).Value)

                            ' A quantity of 0 or less keeps the cursor on the quantity. A tracked
                            ' product asked for more than it has available shows a message and
                            ' stays there too; otherwise the cursor goes to column 0 of the next
                            ' row.
                            If TotalArti <= 0 Then
                                MsgBox("Cantidad debe ser superior a 0...", MsgBoxStyle.Information)
                                cell = Me.DataGridView1.Rows(RowIndex).Cells(3)
                            Else
                                If TotalArti > Exi And xInv = "I" Then
                                    MsgBox("La cantidad es superior a la existencia...", MsgBoxStyle.Information)
                                    Me.DataGridView1.Rows(RowIndex).Cells(3).Value = xCantOrg
                                    cell = Me.DataGridView1.Rows(RowIndex).Cells(3)
                                Else
                                    cell = Me.DataGridView1.Rows(RowIndex).Cells(ColIndex + 1)
                                    cell = Me.DataGridView1.Rows(RowIndex + 1).Cells(0)

                                End If
                            End If

                            xginv = True
                        End If

                        ' The price column is made read-only after any Enter that is not on it, so
                        ' a price set from COSTO cannot be typed over.
                        If ColIndex <> 4 Then
                            Me.DataGridView1.Rows(RowIndex).Cells(4).ReadOnly = True
                        End If
                    End If

                    'Desplace el foco a la celda actual de DataGridView
                    Me.DataGridView1.CurrentCell = cell
                    'Si el valor del control DataGridView a cambiado y no es un nuevo registro
                    If xginv = True Then
                        'Guarde los cambios realizados o cree el nuevo registro
                        TotalArti = Convert.ToDouble(Me.DataGridView1.Rows(RowIndex).Cells(3).Value)
                        Precio = Convert.ToDouble(Me.DataGridView1.Rows(RowIndex).Cells(4).Value)
                        ' The line total is quantity times price rounded to two decimals: 3 ×
                        ' 1.333 = 3.999 gives 4.00, which CalTotaliza then adds to the footer.
                        SubTotal = TotalArti * Precio
                        SubTotal = Math.Round(SubTotal, 2)

                        Me.DataGridView1.Rows(RowIndex).Cells(7).Value = SubTotal
                        CalTotaliza()
                    End If
                Else
                    Return MyBase.ProcessCmdKey(msg, keyData)
                End If
            Else
                Return MyBase.ProcessCmdKey(msg, keyData)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Enter is reported as handled even after an exception, once the message has been shown.
        Return True

    End Function


    ''' <summary>
    ''' Sets the screen up for the chosen motive: the code is looked up by description, 6 shows a
    ''' depot code with "Usuario", 99 shows a branch code with the cargo name, and other motives
    ''' hide the destination fields. When a transport cargo exists, motive 99 also shows the
    ''' employee code box and fills the person field from it.
    ''' </summary>
    Private Sub cmbMotivo_SelectedIndexChanged(ByVal sender As Object, _
              ByVal e As System.EventArgs) Handles cmbMotivo.SelectedIndexChanged

        Label1.Visible = True
        txtCodOpcMot.Visible = True
        txtDescripcion.Visible = True
        ' A new document drops the destination typed for the previous motive; a loaded one keeps
        ' the values BusSalida set.
        If Bus_Salida = False Then
            txtCodOpcMot.Text = vbNullString
            txtDescripcion.Text = vbNullString
        End If
        If xValTransporte = True Then
            xTpoTras = 161
        End If
        If xValTransporte = True Then
            txtCliente.Width = 491
        End If

        TextBox1.Visible = False
        Label5.Visible = False
        txtCliente.Location = New System.Drawing.Point(94, 35)
        txtCliente.Enabled = True
        Rx.Open("SElect *From SALIDAS Where des_SALIDA= '" & SqlTexto(cmbMotivo.Text) & "'", Cn)

        If Not Rx.EOF Then
            If IsDBNull(Rx!COD_SALIDA.Value) = False Then
                ' If the description matches no SALIDAS row, xCodSalida keeps its previous value.
                xCodSalida = Rx!COD_SALIDA

            End If

        End If
        With Rx
            .Close()
        End With
        Label6.Text = "Cliente"
        If xCodSalida = 6 Then
            xTpoTras = 162
            Label6.Text = "Usuario"
            Label1.Text = "Almacén"
        Else
            If xCodSalida = 99 Then
                Label6.Text = xNomcargo
                Label1.Text = "Sucursal"
                ' With a transport cargo the person comes from busLogin, so the name box is locked
                ' and moved right to make room for the code box.
                If xValTransporte = True Then
                    txtCliente.Enabled = False
                End If
                If xValTransporte = True Then
                    TextBox1.Visible = True
                End If
                If xValTransporte = True Then
                    Label5.Visible = True
                End If
                If xValTransporte = True Then
                    txtCliente.Width = 418
                End If
                If xValTransporte = True Then
                    txtCliente.Location = New System.Drawing.Point(167, 35)
                End If
            Else
                Label1.Visible = False
                txtCodOpcMot.Visible = False
                txtDescripcion.Visible = False
            End If
        End If
    End Sub

    Private Sub txtDocumen_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDocumen.KeyPress

        func.SoloNumeros(e)

        ' Enter on the number loads that saved document.
        If e.KeyChar = Chr(13) Then
            BusSalida()
        End If

    End Sub

    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        ' The form is reset before closing, so a reopened instance starts from a new number.
        Limpiar()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves the new output. It checks required fields and that the number is unused, then writes
    ''' each grid line and its stock effects. If at least one line had a code, it writes the audit
    ''' row, header and counter, prints and resets.
    ''' </summary>
    Private Sub btGuarda_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btGuarda.Click

        Dim Pasa As Boolean
        Dim xCod As String
        Dim xDes_Tras As String
        Dim xCanArti As Double
        Dim xPrecio As Double
        Dim xTypeProd As Integer
        Dim Cantidad As Double
        Dim xCosto As Double
        Dim xModelo As String
        Dim xColor As String
        Dim xLinea As String
        Dim xSubLinea As String
        Dim xClase As String
        Dim xTipoVisibleM As String
        Dim xCasaFabri As String
        Dim xCodAlter As String
        Dim sExit As Double
        Dim sFechReg As String
        Dim xTipo_Pro As Integer
        Dim xPVP As Double
        Dim ValConvert As Double
        Dim xImpuest As Double
        Dim xCodProve As String
        Dim xStrinDesX As String
        Dim xStrinDesZ As String
        Dim nTicketx80 As System.Drawing.Printing.PrintDocument
        Dim nTicketx75 As System.Drawing.Printing.PrintDocument
        Dim nTicketx57 As System.Drawing.Printing.PrintDocument

        ' ValidateChildren runs every Validated handler first, which resolves depot, branch and
        ' employee codes. And binds before Or here, so saving is blocked when the destination code
        ' is visible but empty or the employee code is visible but empty.
        If ValidateChildren() And (txtCodOpcMot.Text = vbNullString And txtCodOpcMot.Visible = True Or TextBox1.Text = vbNullString And TextBox1.Visible = True) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
        Else
            Pasa = True
            Dim xMotivox As String = cmbMotivo.Text

            Try
                'Busco si la salida ya fue procesada con aterioridad
                Rs.Open("SELECT *FROM SALIDA WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & "'", Cn)
                If Not Rs.EOF Then
                    MsgBox("Proceso guardado con anterioridad", MsgBoxStyle.Information)
                    Pasa = False
                End If
                Rs.Close()

                If ValidateChildren() And txtDocumen.Text = vbNullString Then
                    MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
                    Pasa = False
                Else

                    If Pasa = True Then
                        ' Pasa is set again only after a row with a code, so a grid without codes
                        ' writes no audit, header or counter.
                        Pasa = False
                        'Recorro datagrid para grabar el detalle de la salida
                        For Each Fila As DataGridViewRow In DataGridView1.Rows

                            xCod = Convert.ToString(Fila.Cells(0).Value)
                            xDes_Tras = Convert.ToString(Fila.Cells(2).Value)
                            xCanArti = Convert.ToDouble(Fila.Cells(3).Value)
                            xPrecio = Convert.ToDouble(Fila.Cells(4).Value)
                            ' Column 9 holds TIPO_PRO as set by ProcessCmdKey; an empty cell gives
                            ' 0.
                            xTypeProd = CInt(Convert.ToDouble(Fila.Cells(9).Value))

                            Cantidad = xCanArti

                            If xCod <> vbNullString Then
                                ' A code missing from PRODUCTO writes nothing for that row, but
                                ' the row still counts for Pasa below.
                                Rs.Open("Select *From Producto Where Cod_arti = '" & SqlTexto(xCod) & "'", Cn)
                                If Not Rs.EOF Then
                                    If IsDBNull(Rs.Fields("COST_PROM").Value) = False Then
                                        xCosto = Rs.Fields("COST_PROM").Value
                                    Else
                                        xCosto = 0
                                    End If

                                    If IsDBNull(Rs.Fields("Modelo").Value) = False Then
                                        xModelo = Rs.Fields("Modelo").Value
                                    Else
                                        xModelo = vbNullString
                                    End If
                                    If IsDBNull(Rs.Fields("Color").Value) = False Then
                                        xColor = Rs.Fields("Color").Value
                                    Else
                                        xColor = vbNullString
                                    End If
                                    If IsDBNull(Rs.Fields("Linea").Value) = False Then
                                        xLinea = Rs.Fields("Linea").Value
                                    Else
                                        xLinea = vbNullString
                                    End If
                                    If IsDBNull(Rs.Fields("SUB_Linea").Value) = False Then
                                        xSubLinea = Rs.Fields("SUB_Linea").Value
                                    Else
                                        xSubLinea = vbNullString
                                    End If
                                    If IsDBNull(Rs.Fields("clase").Value) = False Then
                                        xClase = Rs.Fields("clase").Value
                                    Else
                                        xClase = vbNullString
                                    End If
                                    If IsDBNull(Rs.Fields("Tipo_Visi").Value) = False Then
                                        xTipoVisibleM = Rs.Fields("Tipo_Visi").Value
                                    Else
                                        xTipoVisibleM = vbNullString
                                    End If

                                    If IsDBNull(Rs.Fields("FABRI_CASA").Value) = False Then
                                        xCasaFabri = Rs.Fields("FABRI_CASA").Value
                                    Else
                                        xCasaFabri = vbNullString
                                    End If

                                    If IsDBNull(Rs.Fields("COD_ALTER").Value) = False Then
                                        xCodAlter = Rs.Fields("COD_ALTER").Value
                                    Else
                                        xCodAlter = vbNullString
                                    End If

                                    ' Each line is saved with status 'D' and tipo_suc 'N', at the
                                    ' quantity and price shown in the grid.
                                    Cn.Execute("Insert into Salida_1 (Cod_suc,Nro_suc,Nro_doc,Cod_arti,cantidad,pvp_arti,status,fechreg,tipo_suc,nro_fac) values ('" & innCod_Suc & "', '" & xNro_Suc & "', '" & SqlTexto(txtDocumen.Text) & "', '" & SqlTexto(xCod) & "', '" & xCanArti & "', '" & xPrecio & "', 'D', '" & vbNullString & "', 'N', '" & vbNullString & "')")
                                    ' Only inventory-tracked products ("I") get an INVTRA
                                    ' movement, valued at COST_PROM and typed by xTpoTras, and
                                    ' have their stock reduced.
                                    If Rs.Fields("INVENTARIO").Value = "I" Then
                                        Cn.Execute("Insert into INVTRA (Cod_Suc,Nro_Doc,Nro_Fac,Fecha,Transac,Tipo_pro,Can_Arti,Costo,Cod_Arti,Des_Arti,Motivo,Casa,Modelo,Color,Linea,Sub_Linea,Clase,Tipo_Visi,Usuario,Control) values ('" & innCod_Suc & "', '" & SqlTexto(txtDocumen.Text) & "', '" & vbNullString & "', '" & Today & "', '" & xTpoTras & "', '" & xTypeProd & "', '" & xCanArti & "', '" & xCosto & "', '" & SqlTexto(xCod) & "', '" & SqlTexto(xDes_Tras) & "', '" & vbNullString & "', '" & SqlTexto(xCasaFabri) & "', '" & SqlTexto(xModelo) & "', '" & SqlTexto(xColor) & "', '" & SqlTexto(xLinea) & "', '" & SqlTexto(xSubLinea) & "', '" & SqlTexto(xClase) & "', '" & SqlTexto(xTipoVisibleM) & "', '" & innCod_Usu & "', '" & vbNullString & "')")

                                        ' The new stock is the value read before this save minus
                                        ' the quantity: 20 in stock less 4 leaves 16.
                                        sExit = Rs.Fields("CAN_EXIS").Value - xCanArti
                                        Cn.Execute("Update PRODUCTO set Can_Exis = '" & sExit & "' where Cod_arti = '" & SqlTexto(xCod) & "'")
                                    End If

                                    If IsDBNull(Rs.Fields("FEC_ING").Value) = False Then
                                        sFechReg = Rs.Fields("FEC_ING").Value
                                    Else
                                        sFechReg = Today
                                    End If

                                    xTipo_Pro = If(IsDBNull(Rs.Fields("TIPO_PRO").Value), 0, Rs.Fields("TIPO_PRO").Value)
                                    xPVP = If(IsDBNull(Rs.Fields("PVP_ARTI").Value), 0, Rs.Fields("PVP_ARTI").Value)
                                    ValConvert = If(IsDBNull(Rs.Fields("COSTO").Value), 0, Rs.Fields("COSTO").Value)
                                    xImpuest = If(IsDBNull(Rs.Fields("IMPUESTO").Value), 0, Rs.Fields("IMPUESTO").Value)
                                    ' Appending an empty string turns a null COD_PROV into empty
                                    ' text.
                                    xCodProve = Rs.Fields("COD_PROV").Value & ""

                                End If

                                With Rs
                                    .Close()
                                End With

                                '************************************************************
                                'Busco si el codigo del motivo de salida es 06
                                'para ser registrada en tabla de depositos en caso que no exista 
                                'y sumar o restar si está registrado
                                '***********************************************************
                                If xCodSalida = "06" Then
                                    ' DEPOSITOS rows are matched by product code and the chosen depot.
                                    Rs.Open("Select *From DEPOSITOS Where Cod_arti = '" & SqlTexto(xCod) & "' AND COD_ALMACEN = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn)
                                    ' A product new to this depot gets a row holding the quantity
                                    ' and the grid price; an existing row is raised by the
                                    ' quantity, so 5 already there plus 3 gives 8.
                                    If Rs.EOF Then
                                        Cn.Execute("Insert into DEPOSITOS (TIPO_PRO,COD_ARTI,COD_ALTER,DES_ARTI,COSTO,CAN_EXIS,FABRI_CASA,COD_ALMACEN,FEC_ING,COD_USU) values ('" & xTypeProd & "', '" & SqlTexto(xCod) & "', '" & SqlTexto(xCodAlter) & "', '" & SqlTexto(xDes_Tras) & "', '" & xPrecio & "', '" & xCanArti & "', '" & SqlTexto(xCasaFabri) & "', '" & SqlTexto(txtCodOpcMot.Text) & "', '" & Today & "', '" & innCod_Usu & "')")

                                    ElseIf Rs.EOF = False Then
                                        xCanArti = xCanArti + Rs.Fields("CAN_EXIS").Value
                                        Cn.Execute("Update DEPOSITOS SET CAN_EXIS = '" & xCanArti & "', FEC_MOD = '" & Today & "' Where Cod_arti = '" & SqlTexto(xCod) & "' AND COD_ALMACEN = '" & SqlTexto(txtCodOpcMot.Text) & "'")
                                    End If
                                    With Rs
                                        .Close()
                                    End With
                                End If
                                '***************************************************
                                ' Grabar registro de Inventario m3
                                '***************************************************

                                If xStCloud = "x" Then
                                    Try
                                        Dim FechaMov As Date
                                        Dim xFecMov As String
                                        Dim xStrinDes As String
                                        Dim xStrinDesY As String
                                        Dim xax As String
                                        Dim StringURL As String
                                        Dim cookies As String

                                        FechaMov = Today
                                        xFecMov = FechaMov.ToString("yyyy-MM-dd")

                                        ' Semicolons and slashes in the description and alternate
                                        ' code become spaces before escaping, so the text cannot
                                        ' split the field list or the URL path.
                                        xStrinDes = Replace(xDes_Tras, ";", " ")
                                        xStrinDesX = Uri.EscapeDataString(If(Replace(xStrinDes, "/", " "), ""))

                                        xStrinDesY = Replace(xCodAlter, ";", " ")
                                        xStrinDesZ = Uri.EscapeDataString(If(Replace(xStrinDesY, "/", " "), ""))
                                        ' With xUrlSecurity 1 the process is switched to TLS 1.2
                                        ' before the request; this setting applies to the whole
                                        ' application.
                                        If xUrlSecurity = 1 Then
                                            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                                        End If
                                        xax = innCod_Suc & ";" & xFecMov & ";SALIDA;" & Uri.EscapeDataString(xMotivox) & ";" & Uri.EscapeDataString(txtDocumen.Text) & ";" & xStrinDesZ & ";" & Uri.EscapeDataString(xCod) & ";" & xStrinDesX & ";" & Cantidad & ";" & innCod_Usu & ";" & Uri.EscapeDataString(txtDescripcion.Text) & ";" & Uri.EscapeDataString(txtCliente.Text)
                                        StringURL = xUrlProtocol & xUrlDomain & "/ligajusticiainvtra/" & xax
                                        cookies = leerPaginaWeb(StringURL)

                                    Catch ex As Exception

                                    End Try
                                    Try
                                        Dim FechaMov As Date
                                        Dim xxTermino As String
                                        Dim StringURL As String
                                        Dim cookies As String

                                        'Conversión del formato de fecha
                                        FechaMov = CDate(sFechReg)
                                        sFechReg = FechaMov.ToString("yyyy-MM-dd")

                                        If xUrlSecurity = 1 Then
                                            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                                        End If
                                        ' sExit and the other product values come from the last
                                        ' product read in this loop, and fields this form does not
                                        ' know are filled with the text NA or fixed numbers.
                                        xxTermino = Uri.EscapeDataString(xCod) & ";" & xTipo_Pro & ";" & xStrinDesX & ";" & xPVP & ";" & sExit & ";" & ValConvert & ";" & xImpuest & ";" & innCod_Suc & ";NA;NA;NA;NA;NA;" & 1 & ";NA;NA;NA;" & sFechReg & ";" & sFechReg & ";" & sFechReg & ";" & ValConvert & ";" & Uri.EscapeDataString(If(xCodProve, "")) & ";NA;" & xPVP & ";" & 0 & ";S;S;" & xStrinDesZ & ";I;" & 1 & ";" & 0 & ";NA;" & 0

                                        StringURL = xUrlProtocol & xUrlDomain & "/ligajusticiaproducto/" & xxTermino
                                        cookies = leerPaginaWeb(StringURL)
                                    Catch ex As Exception

                                    End Try
                                End If

                                Pasa = True
                            End If
                        Next

                        'Registro en Auditoria
                        If Pasa = True Then

                            ' The audit row records the form title, the motive as
                            ' code-description, the document number, the time and the user as
                            ' code-name.
                            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','" & "REGISTRO NUEVO" & "','" & xCodSalida & "-" & _
                            SqlTexto(cmbMotivo.Text) & "','" & SqlTexto(txtDocumen.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & SqlTexto(innNom_Usu) & "')")


                            'Grabando la salida general
                            Cn.Execute("Insert into Salida(Cod_Suc,Nro_Suc,Nro_Doc,Motivo,Nro_ref,Fec_Doc,Fec_Anu,obs1,OBS2,clave,status,fechreg,tipo_suc,nom_clie,cod_emp) values ('" & innCod_Suc & "', '" & xNro_Suc & "', '" & SqlTexto(txtDocumen.Text) & "', '" & xCodSalida & "', '" & vbNullString & "', '" & Today & "', '" & vbNullString & "', '" & SqlTexto(txtObs.Text) & "', '" & SqlTexto(txtDescripcion.Text) & "', '" & SqlTexto(txtCodOpcMot.Text) & "', '" & vbNullString & "', '" & vbNullString & "', 'N', '" & SqlTexto(txtCliente.Text) & "', '" & SqlTexto(Usuario) & "')")
                            'Actualizando el control de las salidas
                            Cn.Execute("Update Control set Nro_Sal = '" & SqlTexto(txtDocumen.Text) & "' Where Cod_Suc = '" & innCod_Suc & "'")
                            'Limpio el documento para una nueva salida
                            If xConfTick = Nothing Then
                                xPrinter()
                            ElseIf xConfTick = "57" And xCodSalida = 99 Then
                                nTicketx57 = New Drawing.Printing.PrintDocument
                                AddHandler nTicketx57.PrintPage, AddressOf nTicket80

                                nTicketx57.Print()
                            ElseIf xConfTick = "75" And xCodSalida = 99 Then
                                nTicketx75 = New Drawing.Printing.PrintDocument
                                AddHandler nTicketx75.PrintPage, AddressOf nTicket80

                                nTicketx75.Print()
                            ElseIf xConfTick = "80" And xCodSalida = 99 Then
                                nTicketx80 = New Drawing.Printing.PrintDocument
                                AddHandler nTicketx80.PrintPage, AddressOf nTicket80

                                nTicketx80.Print()
                            Else
                                xPrinter()
                            End If

                            Call Limpiar()
                        End If

                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Marks the number box with an error icon when left empty and clears the icon otherwise.
    ''' </summary>
    Private Sub txtDocumen_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDocumen.Validated
        Try
            If Me.txtDocumen.Text.Length > 0 Then
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty destination code opens the depot or branch lookup for motive 6 or 99
    ''' modally; with text it resolves the code directly. Other motives do nothing here.
    ''' </summary>
    Private Sub txtCodOpcMot_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodOpcMot.KeyPress
        If e.KeyChar = Chr(13) Then
            FormAct = 35
            If txtCodOpcMot.Text = vbNullString Then
                If xCodSalida = 6 Then
                    frmConsDepositosInv.ShowDialog()
                ElseIf xCodSalida = 99 Then
                    frmConsSucursaInv.ShowDialog()
                End If
            Else
                If xCodSalida = 6 Then
                    BusDeposito()
                ElseIf xCodSalida = 99 Then
                    BusSucursal()
                End If
            End If
        End If

        func.enter(e)
    End Sub

    ''' <summary>
    ''' Leaving the box resolves the code again for motives 6 and 99, so a code typed without Enter
    ''' is still checked; empty text sets the error icon.
    ''' </summary>
    Private Sub txtCodOpcMot_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodOpcMot.Validated
        Try
            If Me.txtCodOpcMot.Text.Length > 0 Then
                erroricono.SetError(sender, "")

                If xCodSalida = 6 Then
                    Call BusDeposito()
                ElseIf xCodSalida = 99 Then
                    Call BusSucursal()
                End If
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If
        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' These hidden buttons change only from code. Setting Checked back to False raises this event
    ''' again, which then returns at once.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = False Then Exit Sub
        Call BusDeposito()
        RadioButton1.Checked = False

    End Sub

    ''' <summary>
    ''' Same pattern as RadioButton1, for the branch lookup.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = False Then Exit Sub
        Call BusSucursal()
        RadioButton2.Checked = False

    End Sub

    ''' <summary>
    ''' Cancels the loaded output: it marks the header 'A' with today's cancel date, sets each saved
    ''' line's quantity to 0, gives tracked stock back and writes an audit row. The grid quantities
    ''' are the ones given back, so this depends on the grid still showing the loaded lines.
    ''' </summary>
    Private Sub btAnular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAnular.Click
        Dim ValCod As String
        Dim CanDoc As String
        ' Sta comes from the last BusSalida, so a document already marked 'A' is refused.
        If Sta <> "A" Then
            Cn.Execute("Update Salida set Status = 'A', Fec_Anu = '" & Today & "' Where Nro_doc = '" & SqlTexto(txtDocumen.Text) & "'")
            For Each Fila As DataGridViewRow In DataGridView1.Rows
                ValCod = Convert.ToString(Fila.Cells(0).Value)
                CanDoc = Convert.ToDouble(Fila.Cells(3).Value)
                If ValCod <> vbNullString Then
                    Rs.Open("Select *FROM Salida_1 Where Nro_doc = '" & SqlTexto(txtDocumen.Text) & "' and cod_arti = '" & SqlTexto(ValCod) & "'", Cn)
                    ' Only a line saved with the document gives its quantity back to stock.
                    Dim LineaGuardada As Boolean = Not Rs.EOF
                    If LineaGuardada Then
                        Cn.Execute("Update Salida_1 set Cantidad = '" & 0 & "' where Cod_arti = '" & SqlTexto(ValCod) & "' and Nro_doc = '" & SqlTexto(txtDocumen.Text) & "'")
                    End If
                    With Rs
                        .Close()
                    End With

                    Rs.Open("Select *From Producto Where Cod_arti = '" & SqlTexto(ValCod) & "'", Cn)
                    If Not Rs.EOF And LineaGuardada Then
                        If Rs!INVENTARIO = "I" Then
                            ' The grid quantity is added back to current stock: 16 plus 4 gives
                            ' 20.
                            CanDoc = Rs.Fields("Can_Exis").Value + CanDoc
                            Cn.Execute("Update PRODUCTO set Can_Exis = '" & CanDoc & "' where Cod_arti = '" & SqlTexto(ValCod) & "'")
                        End If
                    End If
                    With Rs
                        .Close()
                    End With

                End If
            Next
            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','" & "REGISTRO ANULADO" & "','" & xCodSalida & "-" & _
                        SqlTexto(cmbMotivo.Text) & "','" & SqlTexto(txtDocumen.Text) & "',NULL,NULL,NULL,NULL,NULL, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & SqlTexto(innNom_Usu) & "')")


            Call Limpiar()
        Else
            MsgBox("Salida Anulada con Anterioridad", MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Prints a document only when its number exists in SALIDA, choosing ticket or report by the
    ''' same rules as saving.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        Dim Val1 As Boolean = False
        Dim nTicketx80 As System.Drawing.Printing.PrintDocument
        Dim nTicketx75 As System.Drawing.Printing.PrintDocument
        Dim nTicketx57 As System.Drawing.Printing.PrintDocument

        Rs.Open("SELECT *FROM SALIDA WHERE NRO_DOC = '" & SqlTexto(txtDocumen.Text) & "'", Cn)
        If Not Rs.EOF Then
            Val1 = True
        ElseIf Rs.EOF Then
            MsgBox("No existe", MsgBoxStyle.Information)
        End If
        With Rs
            .Close()
        End With
        If Val1 = True Then

            If xConfTick = Nothing Then
                xPrinter()
            ElseIf xConfTick = "57" And xCodSalida = 99 Then
                nTicketx57 = New Drawing.Printing.PrintDocument
                AddHandler nTicketx57.PrintPage, AddressOf nTicket80
                nTicketx57.Print()
            ElseIf xConfTick = "75" And xCodSalida = 99 Then
                nTicketx75 = New Drawing.Printing.PrintDocument
                AddHandler nTicketx75.PrintPage, AddressOf nTicket80
                nTicketx75.Print()
            ElseIf xConfTick = "80" And xCodSalida = 99 Then
                nTicketx80 = New Drawing.Printing.PrintDocument
                AddHandler nTicketx80.PrintPage, AddressOf nTicket80
                nTicketx80.Print()
            Else
                xPrinter()
            End If
        End If
    End Sub

    Private Sub txtCodOpcMot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodOpcMot.TextChanged

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Enter with an empty code opens the employee lookup with FormAct 85; with a code it runs
        ' busLogin.
        func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            If TextBox1.Text = vbNullString Then
                FormAct = 85
                frmConsEmpl.ShowDialog()
            Else
                Call busLogin()
            End If

        End If
        If Me.txtCliente.Text <> vbNullString Then
            func.enter(e)
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub
    ''' <summary>
    ''' Pads the typed employee code with zeros to five digits ("7" becomes "00007", "123" becomes
    ''' "00123") and looks up an active employee with cargo TRA. A match fills Usuario and the
    ''' person's name; nothing happens when no transport cargo exists.
    ''' </summary>
    Sub busLogin()
        If xValTransporte = True Then
            If Len(TextBox1.Text) = 1 Then
                Me.TextBox1.Text = "0000" & TextBox1.Text
            End If
            If Len(TextBox1.Text) = 2 Then
                Me.TextBox1.Text = "000" & TextBox1.Text
            End If
            If Len(TextBox1.Text) = 3 Then
                Me.TextBox1.Text = "00" & TextBox1.Text
            End If
            If Len(TextBox1.Text) = 4 Then
                Me.TextBox1.Text = "0" & TextBox1.Text
            End If
            Rs.Open("Select *FROM EMPL Where COD_EMP = '" & SqlTexto(TextBox1.Text) & "' and STATUS = 'A' AND COD_CAR='TRA'", Cn)
            If Not Rs.EOF Then
                Usuario = Rs.Fields("Cod_Emp").Value
                txtCliente.Text = Rs.Fields("NOMBRE").Value

            ElseIf Rs.EOF Then
                MsgBox("Usuario no existe", MsgBoxStyle.Information)
                TextBox1.Focus()
            End If
            With Rs
                .Close()
            End With
        End If
    End Sub


    ''' <summary>
    ''' CheckedChanged fires when the button is checked and again when it is unchecked here, so
    ''' busLogin runs on both changes.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton3.CheckedChanged
        Call busLogin()
        RadioButton3.Checked = False
    End Sub

    ''' <summary>
    ''' Leaving the code box runs busLogin, so a code typed without Enter is still looked up.
    ''' </summary>
    Private Sub TextBox1_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox1.Validated
        Try
            If Me.TextBox1.Text.Length > 0 Then
                Call busLogin()
                erroricono.SetError(sender, "")
            Else
                erroricono.SetError(sender, "Este datos es obligatorio")
            End If


        Catch ex As Exception
            erroricono.SetError(sender, Err.Description)
        End Try
    End Sub

    Private Sub txtDocumen_TextChanged(sender As Object, e As EventArgs) Handles txtDocumen.TextChanged

    End Sub

    Private Sub txtDescripcion_TextChanged(sender As Object, e As EventArgs) Handles txtDescripcion.TextChanged

    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

    End Sub
End Class
