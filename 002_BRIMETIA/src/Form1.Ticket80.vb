' Prints a receipt onto a print page and runs sales checks on the same form. nTicket80 handles a
' PrintPage event. It reads the branch logo and header data, then the item lines of an invoice or
' an order, and draws each line at a running vertical offset while summing a total. Pag_NC takes
' credit-note amounts from the grid off the SUNOC balance and opens a partial credit-note report
' when a balance remains. Valid_Rif and Val_Dupl_Fact set flags that the form reads (Picture6
' visibility, ErrFACUsa). The shared recordsets Rs, Rx and Rc are opened and closed within each
' step on connection Cn, so each must be closed before it is opened again.
Imports System.Data.SqlClient
Imports TfhkaNet.IF
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Layout works with two x offsets and one y offset. MP is the left x, NP is the x of a second
    ''' column, and Z is the running y. Most lines move Z down by 15. The whole ticket is drawn
    ''' Globalvariables.xCopiDoc times.
    ''' </summary>
    Private Sub nTicket80(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim MP, NP, Z As Long
            Dim FTe As System.Drawing.Font
            Dim Codigo As String
            Dim Descr As String, Cant As Double
            Dim Mont, PrecU, Tot_fact As Double
            MP = 0
            NP = 0
            Dim X As Long = 0
            Z = 0

            ' Rellenamos Telefono Rif Direccion
            FTe = New System.Drawing.Font("Arial", 9, FontStyle.Regular)
            ' DirSu1 to DirSu4 hold wrapped continuation lines of the name and address. Each one
            ' is drawn only when it has been filled.
            Dim Rif As String = Nothing : Dim NomSuc As String = Nothing ' Variables Para el Nombre y el Rif
            Dim DirSu1 As String = Nothing : Dim DirSuc As String = Nothing ' Variables para la Direccion
            Dim DirSu3 As String = Nothing : Dim DirSu4 As String = Nothing
            Dim TelSuc As String = Nothing ' Variable para el Telefono
            Dim DirSu2 As String = Nothing
            Dim ImaM As Image = Nothing
            Dim IdLogo As String = Nothing
            Dim logo As Boolean = True
            Dim simb As String = Nothing

            ' Z carries over from one copy to the next, so each later copy is drawn further down
            ' the same page.
            For X = 1 To Globalvariables.xCopiDoc
                With Rs
                    ' The branch code is escaped by doubling single quotes. logo starts True and
                    ' turns False only when a row is found with a null LOGO. If no row exists,
                    ' logo stays True and IdLogo stays Nothing.
                    .Open("SELECT *FROM CONFIGFISCAL where COD_SUC = '" + Replace(Globalvariables.innCod_Suc, "'", "''") + "'", Cn)
                    If Not .EOF Then
                        IdLogo = .Fields("ID_LOGO").Value
                        If IsDBNull(.Fields("LOGO").Value) Then
                            logo = False
                        End If
                    End If
                    .Close()
                End With

                If logo = True Then
                    ' The logo bytes stored under ID_LOGO become an Image, which is placed in
                    ' PictureBox1. The header block below reads that image for its size and draws
                    ' it.
                    ImaM = BytesToImagen(ConsultaByte(IdLogo))
                    PictureBox1.Image = ImaM
                End If

                With Rx
                    .Open("Select *From CONTROL Where Cod_SUC = '" + Replace(Globalvariables.innCod_Suc, "'", "''") + "'", Cn)
                    If Not .EOF Then
                        ' The 9pt font is disposed and replaced by 8pt only when the branch has a
                        ' CONTROL row.
                        FTe.Dispose()
                        FTe = New System.Drawing.Font("Arial", 8, FontStyle.Regular)
                        Rif = .Fields("RIF_SUC").Value
                        NomSuc = .Fields("NOM_SUC").Value
                        DirSuc = .Fields("DIR_SUC").Value
                        TelSuc = .Fields("TLF_SUC").Value & "/" & .Fields("TLF_SUC1").Value

                        If Not ImaM Is Nothing Then
                            Z = Z + 0
                            Dim xPoint As System.Drawing.Point
                            Dim xSize As System.Drawing.Rectangle
                            ' Wider logos get a smaller left offset. A width of 175 gives 10, 145
                            ' gives 20, 125 gives 30, and 120 or less gives 40.
                            If PictureBox1.Image.Size.Width > 170 Then
                                MP = 10
                            ElseIf PictureBox1.Image.Size.Width > 160 Then
                                MP = 10
                            ElseIf PictureBox1.Image.Size.Width > 150 Then
                                MP = 20
                            ElseIf PictureBox1.Image.Size.Width > 140 Then
                                MP = 20
                            ElseIf PictureBox1.Image.Size.Width > 130 Then
                                MP = 30
                            ElseIf PictureBox1.Image.Size.Width > 120 Then
                                MP = 30
                            Else
                                MP = 40
                            End If

                            xPoint = New System.Drawing.Point(MP, Z)
                            xSize = New System.Drawing.Rectangle(xPoint, PictureBox1.Image.Size)
                            e.Graphics.DrawImage(PictureBox1.Image, xSize)
                            ' A fixed 120 units are reserved under the logo, whatever the image's
                            ' real height.
                            Z = Z + 120
                            MP = 0
                        Else
                            Z = Z + 0
                            MP = 0
                        End If

                        ' The RIF is roughly centred by moving right 5 units for each character
                        ' short of 29. A 12-character RIF gives (29-12)*5 = 85.
                        MP = (29 - Len(Rif)) * 5
                        e.Graphics.DrawString(Rif, FTe, System.Drawing.Brushes.Black, MP, Z)
                        ' A name of up to 29 characters is centred on one line. A longer name is
                        ' cut at 29, and characters 30 onward go to a second centred line at NP. A
                        ' 40-character name gives a first line of 29 at x 0 and a second line of
                        ' 11 at (29-11)*5 = 90.
                        If Len(NomSuc) < 30 Then
                            MP = 0
                            MP = (29 - Len(NomSuc)) * 5
                            NomSuc = NomSuc
                        ElseIf Len(NomSuc) > 29 Then
                            MP = 0
                            NP = 0
                            DirSu1 = Mid(NomSuc, 30, 53)
                            NP = (29 - Len(DirSu1)) * 5
                            NomSuc = Mid(NomSuc, 1, 29)
                        End If
                        Z = Z + 15
                        e.Graphics.DrawString(NomSuc, FTe, System.Drawing.Brushes.Black, MP, Z)
                        ' In VB a String compared with Nothing is compared with the empty string,
                        ' so an empty continuation is skipped as well.
                        If Not DirSu1 = Nothing Then
                            Z = Z + 15
                            e.Graphics.DrawString(DirSu1, FTe, System.Drawing.Brushes.Black, NP, Z)
                        End If
                        MP = 0
                        ' The address wraps to at most four lines: the first 29 characters, then
                        ' 24-character chunks starting at 30, 54 and 78. A 60-character address
                        ' gives lines of 29, 24 and 7 characters.
                        If Len(DirSuc) < 30 Then
                            DirSuc = DirSuc
                        ElseIf Len(DirSuc) > 29 And Len(DirSuc) < 54 Then
                            DirSu2 = Mid(DirSuc, 30, 24)
                            DirSuc = Mid(DirSuc, 1, 29)
                        ElseIf Len(DirSuc) > 53 And Len(DirSuc) < 78 Then
                            DirSu3 = Mid(DirSuc, 54, 24)
                            DirSu2 = Mid(DirSuc, 30, 24)
                            DirSuc = Mid(DirSuc, 1, 29)
                        ElseIf Len(DirSuc) > 77 Then
                            DirSu4 = Mid(DirSuc, 78, 24)
                            DirSu3 = Mid(DirSuc, 54, 24)
                            DirSu2 = Mid(DirSuc, 30, 24)
                            DirSuc = Mid(DirSuc, 1, 29)
                        End If
                        Z = Z + 15
                        e.Graphics.DrawString(DirSuc, FTe, System.Drawing.Brushes.Black, MP, Z)
                        If Not DirSu2 = Nothing Then
                            Z = Z + 15
                            e.Graphics.DrawString(DirSu2, FTe, System.Drawing.Brushes.Black, MP, Z)
                        End If
                        If Not DirSu3 = Nothing Then
                            Z = Z + 15
                            e.Graphics.DrawString(DirSu3, FTe, System.Drawing.Brushes.Black, MP, Z)
                        End If
                        If Not DirSu4 = Nothing Then
                            Z = Z + 15
                            e.Graphics.DrawString(DirSu4, FTe, System.Drawing.Brushes.Black, MP, Z)
                        End If

                        Z = Z + 15 : MP = 0
                        e.Graphics.DrawString(TelSuc, FTe, System.Drawing.Brushes.Black, MP, Z)
                        Z = Z + 30 : MP = 0
                        ' The customer ID and business name come from the Cedula and Razon text
                        ' boxes, not from the database.
                        e.Graphics.DrawString("CEDULA/RIF:", FTe, System.Drawing.Brushes.Black, MP, Z)
                        Z = Z + 15 : MP = 5
                        e.Graphics.DrawString(Cedula.Text, FTe, System.Drawing.Brushes.Black, MP, Z)
                        Z = Z + 15 : MP = 0
                        e.Graphics.DrawString("RAZON SOCIAL:", FTe, System.Drawing.Brushes.Black, MP, Z)

                        Z = Z + 15 : MP = 5
                        e.Graphics.DrawString(Razon.Text, FTe, System.Drawing.Brushes.Black, MP, Z)

                        Z = Z + 15 : MP = 0
                        e.Graphics.DrawString("FECHA/HORA:", FTe, System.Drawing.Brushes.Black, MP, Z)

                        Z = Z + 15 : MP = 5
                        ' Today and TimeOfDay are turned into text using the current culture's
                        ' date and time formats.
                        e.Graphics.DrawString(Today & " " & TimeOfDay, FTe, System.Drawing.Brushes.Black, MP, Z)
                        Z = Z + 15 : MP = 5
                        NP = 100
                        e.Graphics.DrawString("RECIBO...", FTe, System.Drawing.Brushes.Black, MP, Z)
                        ' The reference Nro_Ref_Not is drawn on the same line as its label, in the
                        ' second column at x 100.
                        e.Graphics.DrawString(Nro_Ref_Not, FTe, System.Drawing.Brushes.Black, NP, Z)

                        Z = Z + 15 : MP = 0
                        e.Graphics.DrawString("----------------------------------------------", FTe, System.Drawing.Brushes.Black, MP, Z)
                    End If
                    .Close()
                End With

                Tot_fact = 0

                With Rs
                    ' Tpo_Vta picks the source. "VD" reads invoice lines from SUFAC_1 by NRO_FAC,
                    ' and "OT" reads order lines from SUORD_1 by NRO_ORDEN. With any other value
                    ' Rs is not opened here.
                    If Tpo_Vta = "VD" Then
                        .Open("SELECT *FROM SUFAC_1 WHERE NRO_FAC = '" & Nro_Docu & "'", Cn)
                    End If
                    If Tpo_Vta = "OT" Then
                        .Open("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = '" & Nro_Docu & "'", Cn)
                    End If

                    Do While Not .EOF
                        Codigo = .Fields("COD_ARTI").Value
                        Cant = .Fields("CAN_ARTI").Value
                        Descr = Mid(.Fields("DES_ARTI").Value, 1, 24)
                        ' The line amount is rounded to two decimals through FormatNumber before
                        ' it feeds the unit price and the running total. Mont 30 with Cant 4 gives
                        ' a PrecU of 7.5.
                        Mont = FormatNumber(.Fields("PVP_NETO").Value, 2)
                        PrecU = Mont / Cant
                        Tot_fact = Tot_fact + Mont
                        PrecU = FormatNumber(PrecU, 2)
                        ' When TIPO_DIVI is null, simb keeps the value from the previous item.
                        If Not IsDBNull(.Fields("TIPO_DIVI").Value) Then
                            simb = .Fields("TIPO_DIVI").Value
                        End If

                        ' The currency code is looked up in SUMON and replaced by its display
                        ' symbol. If no row matches, simb keeps the code as it is.
                        Rc.Open("SELECT *FROM SUMON WHERE CODIGO = '" + Replace(simb, "'", "''") + "'", Cn)
                        If Not Rc.EOF Then
                            simb = Rc.Fields("SIMBOLO").Value
                        End If
                        Rc.Close()

                        ' Each item takes four 15-unit lines: the code, the first 24 characters of
                        ' the description, quantity x unit price, and the line total at x 50.
                        Z = Z + 15 : MP = 0
                        e.Graphics.DrawString(Codigo, FTe, System.Drawing.Brushes.Black, MP, Z)
                        Z = Z + 15 : MP = 0
                        e.Graphics.DrawString(Descr, FTe, System.Drawing.Brushes.Black, MP, Z)

                        Z = Z + 15 : MP = 0
                        e.Graphics.DrawString(Cant & "x" & PrecU, FTe, System.Drawing.Brushes.Black, MP, Z)

                        Z = Z + 15 : MP = 0
                        NP = 50
                        e.Graphics.DrawString("Total..........", FTe, System.Drawing.Brushes.Black, MP, Z)
                        e.Graphics.DrawString(simb & Mont, FTe, System.Drawing.Brushes.Black, NP, Z)

                        .MoveNext()
                    Loop
                    .Close()
                End With

                Z = Z + 15 : MP = 0
                e.Graphics.DrawString("----------------------------------------------", FTe, System.Drawing.Brushes.Black, MP, Z)
                Z = Z + 16 : MP = 0
                NP = 100
                ' The grand total adds up the already rounded line amounts and is rounded once
                ' more. It is prefixed with the last item's currency symbol.
                Tot_fact = FormatNumber(Tot_fact, 2)
                e.Graphics.DrawString("TOTAL ... ", FTe, System.Drawing.Brushes.Black, MP, Z)
                e.Graphics.DrawString(simb & Tot_fact, FTe, System.Drawing.Brushes.Black, NP, Z)
                Z = Z + 15 : MP = 0
                e.Graphics.DrawString("VENDEDOR", FTe, System.Drawing.Brushes.Black, MP, Z)
                Z = Z + 15 : MP = 5
                e.Graphics.DrawString(Atendido.Text, FTe, System.Drawing.Brushes.Black, MP, Z)
                Z = Z + 15 : MP = 0
                e.Graphics.DrawString("Pedido Nro.", FTe, System.Drawing.Brushes.Black, MP, Z)

                Z = Z + 15 : MP = 0
                e.Graphics.DrawString(Nro_Docu, FTe, System.Drawing.Brushes.Black, MP, Z)
                Z = Z + 20 : MP = 0
                ' All copies go on a single page, so no further PrintPage events are requested.
                e.HasMorePages = False
            Next
            FTe.Dispose()
        Catch ex As Exception
            ' After the message, any shared recordset still open is closed, because a later Open
            ' on an already open ADO recordset raises an error.
            MessageBox.Show(Err.Description)
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            If Rx.State = ADODB.ObjectStateEnum.adStateOpen Then Rx.Close()
            If Rc.State = ADODB.ObjectStateEnum.adStateOpen Then Rc.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Only grid rows whose column 1 is "11" are handled. Column 3 holds the note number and column
    ''' 5 the amount to apply against that note's available balance.
    ''' </summary>
    Public Sub Pag_NC()
        Try
            Dim Nota As String : Dim Monto As Double : Dim dev As Double, orden As Integer
            Dim Nro_Nota As String
            Dim Fila As DataGridViewRow
            For Each Fila In DataGridView1.Rows
                Nota = Convert.ToString(Fila.Cells(1).Value)

                If Nota = "11" Then
                    Nro_Nota = Convert.ToString(Fila.Cells(3).Value)
                    Monto = Convert.ToDouble(Fila.Cells(5).Value)
                    dev = 0 : orden = 0

                    With Rs
                        .Open("Select *FROM SUNOC Where Nro_Nota = '" & Convert.ToDouble(Nro_Nota) & "'", Cn)
                        ' The inner Finally closes Rs even when the update fails, and the
                        ' exception still reaches the outer Catch.
                        Try
                            If Not .EOF Then
                                Cedu_cli = .Fields("CEDULA").Value
                                orden = .Fields("NRO_DOC").Value
                                ' With MON_DISP 100 and Monto 40, 60 is written back and then
                                ' triggers the partial note report below. If Monto equals the
                                ' balance, dev is 0 and no report opens.
                                dev = .Fields("MON_DISP").Value - Monto
                                Cn.Execute("Update SUNOC set MON_DISP = '" & dev & "' Where Nro_Nota = '" & Convert.ToDouble(Nro_Nota) & "'")
                            End If
                        Finally
                            .Close()
                        End Try
                    End With

                    Monto = FormatNumber(Monto, 2)
                    ' dev is rounded before the > 0 test, so a remainder below 0.005 counts as
                    ' zero.
                    dev = FormatNumber(dev, 2)

                    If dev > 0 Then
                        MsgBox("Coloque papel en blanco para Imprimir N/C Parcial")
                        ' The report gets the branch code and the order number taken from NRO_DOC.
                        ' ShowDialog blocks, so the notes are printed one at a time in grid order.
                        With rpNCParcial
                            .txtCodSuc.Text = innCod_Suc
                            .txtOrden.Text = orden
                            .ShowDialog()
                        End With
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Picture6 is hidden first and shown if any character of Cedula.Text is a space, dot, hyphen
    ''' or underscore. "V-123" shows it, and empty text leaves it hidden.
    ''' </summary>
    Public Sub Valid_Rif()
        Picture6.Visible = False
        Dim i As Long
        Dim carac As String = Nothing
        For i = 1 To Len(Cedula.Text)
            carac = Mid(Cedula.Text, i, 1)

            If carac = " " Or carac = "." Or carac = "-" Or carac = "_" Then
                Picture6.Visible = True
            End If
        Next
    End Sub
    ''' <summary>
    ''' ErrFACUsa ends as True when the last lookup run found no row and False when it found one.
    ''' For "OT" sales, SUFAC is checked only when VENHIS had no match. When Tpo_Imp is "N", the
    ''' control-number lookup overwrites both earlier results.
    ''' </summary>
    Public Sub Val_Dupl_Fact()
        Try
            With Rs
                .Open("Select *FROM VENHIS Where NRO_FAC = '" & Nro_Ref_Fac & "'", Cn)
                If Not .EOF Then
                    ErrFACUsa = False
                Else
                    ErrFACUsa = True
                End If
                .Close()
            End With
            If ErrFACUsa = True And Tpo_Vta = "OT" Then
                With Rs
                    .Open("Select *FROM SUFAC Where NRO_FAC = '" & Nro_Ref_Fac & "'", Cn)
                    If Not .EOF Then
                        ErrFACUsa = False
                    Else
                        ErrFACUsa = True
                    End If
                    .Close()
                End With
            End If
            If Tpo_Imp = "N" Then
                With Rs
                    ' Control.Text goes through Convert.ToInt64, so non-numeric text throws into
                    ' the Catch before the progress bar advances.
                    .Open("Select *FROM VENHIS Where control = '" & Convert.ToInt64(Control.Text) & "'", Cn)
                    If Not .EOF Then
                        ErrFACUsa = False
                    Else
                        ErrFACUsa = True
                    End If
                    .Close()
                End With
            End If
            ' The progress bar moves by one only when every lookup above completed without an
            ' exception.
            ProgressBar1.Value = ProgressBar1.Value + 1
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
