' Resets the sales form between transactions and draws a narrow receipt from a PrintPage handler.
' limpiar empties the customer, payment and totals controls, both grids and the form-level
' document, payment, currency and tax variables, so the next sale starts from zero. nTicket57
' reads the branch header and logo from CONFIGFISCAL and CONTROL, then the item rows of the
' current document from SUFAC_1 or SUORD_1, drawing everything top-down with one running vertical
' offset. The handler reads Nro_Docu, Nro_Ref_Not and the Cedula, Razon and Atendido boxes, so
' limpiar must only run after the page has been printed.
Imports TfhkaNet.IF.VE
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports ADODB


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Puts the form back to its empty state. Amount boxes get FormatNumber(0, 2), which is zero
    ''' with two decimals in the current culture, rather than blank text.
    ''' </summary>
    Public Sub limpiar()
        Cedula.Text = Nothing
        Razon.Text = Nothing
        Atendido.Text = Nothing
        Combo1.Text = Nothing
        Combo2.Text = Nothing
        Globalvariables.xNotaEntre = False

        ' Setting Combo.Text does not remove the entries, so the item lists are cleared
        ' separately.
        Combo1.Items.Clear()
        Combo2.Items.Clear()


        Pago.Text = FormatNumber(0, 2)
        txtEfe.Text = FormatNumber(0, 2)
        txtChe.Text = FormatNumber(0, 2)
        txtTar.Text = FormatNumber(0, 2)
        txtDep.Text = FormatNumber(0, 2)
        txtDiv.Text = FormatNumber(0, 2)
        txtNot.Text = FormatNumber(0, 2)
        txtRet.Text = FormatNumber(0, 2)

        Label21.Text = FormatNumber(0, 2)
        Label41.Text = FormatNumber(0, 2)

        Control.Text = Nothing
        Exento.Text = FormatNumber(0, 2)
        Gravable.Text = FormatNumber(0, 2)
        Impuesto.Text = FormatNumber(0, 2)
        Total.Text = FormatNumber(0, 2)
        Saldo.Text = FormatNumber(0, 2)
        Igtf.Text = FormatNumber(0, 2)


        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()

        ' From here on, the form-level sale state is reset: document and reference numbers,
        ' currency, rate, payment and IGTF amounts, and the validation flags. The receipt handler
        ' reads several of these.
        Nro_Ref_Abo = 0
        Nro_Ref_Fac = 0
        Nro_Ref_Con = 0
        Nro_Ref_Not = 0
        Cedu_cli = Nothing
        xDFi = Nothing : xTFi = Nothing : Bus_Ate = Nothing
        Bus_Ent = Nothing : Bus_Opt = Nothing : Cond_Vta = Nothing : xTipo_Pago = Nothing : T_DOC1 = Nothing
        CodCliVta = Nothing : DiasResta = Nothing : xCodDivisa = Nothing : xTipoMenda = Nothing
        xTasaVigen = 0 : xSimbolo = Nothing : xSimbProc = Nothing : Nro_Docu = 0
        Mon_Pag = 0 : Con_Doc = Nothing : Cod_Pago = Nothing : Cod_Desc = Nothing : Nro_Pago = 0 : EtiqPago = Nothing
        xCod = Nothing : xCosSAli = 0 : xTPrecio = 0 : xTBrutoB = 0 : xTDescue = 0 : xTImpues = 0 : xTNetoFa = 0
        cmd = Nothing : cantidad = Nothing : monto = Nothing : Nro_Cf_Tmp = Nothing : Nro_Cf = Nothing : forma = Nothing
        xTpo = Nothing : CFDesItem = Nothing : CFCanItem = Nothing : CFPreItem = Nothing : CFImpItem = Nothing : xPrintCodDisa = Nothing
        sIMP_TIGTF = Nothing : sIMP_IGTF = 0
        mPIGTF = Nothing : mIGTF = 0
        BaseIGTF = 0
        dllBaseIGTF = 0
        MontoDiviFis = Nothing
        ArVal_Efe = False : ArVal_Div = False : Val_CodGen = False

    End Sub

    ''' <summary>
    ''' Draws every copy onto the same single page. N3 is the vertical position in page units and is
    ''' never reset between copies, so each copy is drawn below the previous one. Font starts at
    ''' Arial 9 and is replaced by Arial 8 only when a CONTROL row exists. Each branch query escapes
    ''' single quotes in the branch code by doubling them.
    ''' </summary>
    Private Sub nTicket57(ByVal sender As Object, ByVal e As PrintPageEventArgs)
        Dim flCall As Boolean
        Dim Marge_Izquierdo As Long, Marge_Izquierdo1 As Long, N3 As Long, LogoImage As Image
        Dim Font As Font, copia As Long
        Dim xItem As String, Cantid As Double, Descri As String, preci As Double, preun As Double
        Dim xMoneda As String
        Dim xCod_Suc As String, xNom_Suc As String, xDir_Suc As String, xPar_Pri As String, xPar_Seg As String, xPar_Ter As String, xPar_Cua As String
        Dim xTlf_Suc As String, Id_Logo As String
        Try
            Marge_Izquierdo = 0
            Marge_Izquierdo1 = 0
            copia = 0
            N3 = 0

            Font = New Font("Arial", 9, FontStyle.Regular)
            xCod_Suc = Nothing : xNom_Suc = Nothing : xPar_Seg = Nothing : xDir_Suc = Nothing : xPar_Pri = Nothing : xPar_Ter = Nothing : xPar_Cua = Nothing
            xTlf_Suc = Nothing : LogoImage = Nothing : Id_Logo = Nothing
            flCall = True : xMoneda = Nothing

            ' If Globalvariables.xCopiDoc is zero or less, the loop body never runs and the page
            ' stays blank.
            For copia = 1 To Globalvariables.xCopiDoc
                With Rs
                    .Open("SELECT *FROM CONFIGFISCAL where COD_SUC = '" & Replace(Globalvariables.innCod_Suc, "'", "''") & "'", Cn)
                    If Not .EOF Then
                        Id_Logo = .Fields("ID_LOGO").Value
                        ' flCall is never set back to True, so a null LOGO in one copy also
                        ' suppresses the logo load for every later copy.
                        If IsDBNull(.Fields("LOGO").Value) Then flCall = False
                    End If
                    .Close()
                End With
                If flCall = True Then
                    ' LogoImage keeps its value across iterations, so the later width test still
                    ' sees the image loaded for an earlier copy.
                    LogoImage = BytesToImagen(ConsultaByte(Id_Logo))
                    PictureBox1.Image = LogoImage
                End If

                With Rx
                    .Open("Select *From CONTROL Where Cod_SUC = '" & Replace(Globalvariables.innCod_Suc, "'", "''") & "'", Cn)
                    If Not .EOF Then
                        ' The 9 pt font is disposed before being replaced, so only one Font
                        ' instance is alive at a time. The Finally block disposes whichever one
                        ' remains.
                        If Font IsNot Nothing Then Font.Dispose()
                        Font = New Font("Arial", 8, FontStyle.Regular)
                        xCod_Suc = .Fields("RIF_SUC").Value
                        xNom_Suc = .Fields("NOM_SUC").Value
                        xDir_Suc = .Fields("DIR_SUC").Value
                        xTlf_Suc = .Fields("TLF_SUC").Value & "/" & .Fields("TLF_SUC1").Value

                        If Not LogoImage Is Nothing Then
                            N3 = N3 + 0
                            ' The logo's left margin shrinks as the image gets wider. Above 160
                            ' gives 10, above 140 gives 20, above 120 gives 30, and anything else
                            ' gives 40. For example, a 145-wide logo is drawn at x = 20.
                            If PictureBox1.Image.Size.Width > 170 Then
                                Marge_Izquierdo = 10
                            ElseIf PictureBox1.Image.Size.Width > 160 Then
                                Marge_Izquierdo = 10
                            ElseIf PictureBox1.Image.Size.Width > 150 Then
                                Marge_Izquierdo = 20
                            ElseIf PictureBox1.Image.Size.Width > 140 Then
                                Marge_Izquierdo = 20
                            ElseIf PictureBox1.Image.Size.Width > 130 Then
                                Marge_Izquierdo = 30
                            ElseIf PictureBox1.Image.Size.Width > 120 Then
                                Marge_Izquierdo = 30
                            Else
                                Marge_Izquierdo = 40
                            End If
                            Dim p1 As New Point(Marge_Izquierdo, N3)
                            Dim imgRectangle As New Rectangle(p1, PictureBox1.Image.Size)
                            e.Graphics.DrawImage(PictureBox1.Image, imgRectangle)
                            ' The offset moves down a fixed 120 units whatever the logo's real
                            ' height is.
                            N3 = N3 + 120
                            Marge_Izquierdo = 0
                        Else
                            N3 = N3 + 0
                            Marge_Izquierdo = 0
                        End If

                        ' Centres the text on a 24-character line at about 5 units per character.
                        ' A 12-character RIF gets (24 - 12) * 5 = 60.
                        Marge_Izquierdo = (24 - Len(xCod_Suc)) * 5
                        ' caracteres rif
                        e.Graphics.DrawString(xCod_Suc, Font, Brushes.Black, Marge_Izquierdo, N3)
                        ' Names under 25 characters are centred on one line. Longer names are cut
                        ' at 24 characters, and up to 48 more go on a second, separately centred
                        ' line.
                        If Len(xNom_Suc) < 25 Then
                            Marge_Izquierdo = 0 : Marge_Izquierdo = (24 - Len(xNom_Suc)) * 5
                            xNom_Suc = xNom_Suc
                        ElseIf Len(xNom_Suc) > 24 Then
                            Marge_Izquierdo = 0
                            xPar_Seg = Mid$(xNom_Suc, 25, 48)
                            Marge_Izquierdo1 = 0 : Marge_Izquierdo1 = (24 - Len(xPar_Seg)) * 5
                            xNom_Suc = Mid$(xNom_Suc, 1, 24)
                        End If
                        N3 = N3 + 15
                        e.Graphics.DrawString(xNom_Suc, Font, Brushes.Black, Marge_Izquierdo, N3)
                        If xPar_Seg <> Nothing Then
                            N3 = N3 + 15
                            e.Graphics.DrawString(xPar_Seg, Font, Brushes.Black, Marge_Izquierdo1, N3)
                        End If

                        Marge_Izquierdo = 0
                        ' Splits the address into 24-character lines: one line under 25
                        ' characters, two up to 48, three up to 72. Beyond 72, the fourth piece
                        ' takes up to 96 characters from position 73. All address lines start at x
                        ' = 0.
                        If Len(xDir_Suc) < 25 Then
                            xDir_Suc = xDir_Suc
                        ElseIf Len(xDir_Suc) > 24 And Len(xDir_Suc) < 49 Then
                            xPar_Pri = Mid$(xDir_Suc, 25, 48)
                            xDir_Suc = Mid$(xDir_Suc, 1, 24)
                        ElseIf Len(xDir_Suc) > 48 And Len(xDir_Suc) < 73 Then
                            xPar_Ter = Mid$(xDir_Suc, 49, 24)
                            xPar_Pri = Mid$(xDir_Suc, 25, 24)
                            xDir_Suc = Mid$(xDir_Suc, 1, 24)
                        ElseIf Len(xDir_Suc) > 72 Then
                            xPar_Cua = Mid$(xDir_Suc, 73, 96)
                            xPar_Ter = Mid$(xDir_Suc, 49, 24)
                            xPar_Pri = Mid$(xDir_Suc, 25, 24)
                            xDir_Suc = Mid$(xDir_Suc, 1, 24)
                        End If
                        N3 = N3 + 15
                        e.Graphics.DrawString(xDir_Suc, Font, Brushes.Black, Marge_Izquierdo, N3)
                        If xPar_Pri <> Nothing Then
                            N3 = N3 + 15
                            e.Graphics.DrawString(xPar_Pri, Font, Brushes.Black, Marge_Izquierdo, N3)
                        End If
                        If xPar_Ter <> Nothing Then
                            N3 = N3 + 15
                            e.Graphics.DrawString(xPar_Ter, Font, Brushes.Black, Marge_Izquierdo, N3)
                        End If
                        If xPar_Cua <> Nothing Then
                            N3 = N3 + 15
                            e.Graphics.DrawString(xPar_Cua, Font, Brushes.Black, Marge_Izquierdo, N3)
                        End If
                        N3 = N3 + 15
                        Marge_Izquierdo = 0
                        e.Graphics.DrawString(xTlf_Suc, Font, Brushes.Black, Marge_Izquierdo, N3)

                        N3 = N3 + 30
                        Marge_Izquierdo = 0
                        e.Graphics.DrawString("CEDULA/RIF:", Font, Brushes.Black, Marge_Izquierdo, N3)
                        N3 = N3 + 15
                        Marge_Izquierdo = 5
                        e.Graphics.DrawString(Cedula.Text, Font, Brushes.Black, Marge_Izquierdo, N3)

                        N3 = N3 + 15
                        Marge_Izquierdo = 0
                        e.Graphics.DrawString("RAZON SOCIAL:", Font, Brushes.Black, Marge_Izquierdo, N3)
                        N3 = N3 + 15
                        Marge_Izquierdo = 5
                        e.Graphics.DrawString(Razon.Text, Font, Brushes.Black, Marge_Izquierdo, N3)

                        N3 = N3 + 15
                        Marge_Izquierdo = 0
                        e.Graphics.DrawString("FECHA/HORA:", Font, Brushes.Black, Marge_Izquierdo, N3)
                        N3 = N3 + 15
                        Marge_Izquierdo = 5
                        ' Today and TimeOfDay are turned into text by the current culture's date
                        ' and time formats.
                        e.Graphics.DrawString(Today & " " & TimeOfDay, Font, Brushes.Black, Marge_Izquierdo, N3)

                        N3 = N3 + 15
                        Marge_Izquierdo = 5
                        Marge_Izquierdo1 = 100
                        e.Graphics.DrawString("RECIBO...", Font, Brushes.Black, Marge_Izquierdo, N3)
                        e.Graphics.DrawString(Nro_Ref_Not, Font, Brushes.Black, Marge_Izquierdo1, N3)

                        N3 = N3 + 15
                        Marge_Izquierdo = 0
                        e.Graphics.DrawString("----------------------------------------------", Font, Brushes.Black, Marge_Izquierdo, N3)
                    End If
                    .Close()
                End With

                ' Det is declared inside the copy loop, but assigning Nothing sets the Double to
                ' 0. This restarts the running total for each copy.
                Dim Det As Double : Det = Nothing
                With Rs
                    ' Globalvariables.Tpo_Vta selects the detail table: VD reads SUFAC_1 by
                    ' NRO_FAC, and OT reads SUORD_1 by NRO_ORDEN. Nro_Docu is written inside
                    ' quotes as a text literal.
                    If Globalvariables.Tpo_Vta = "VD" Then .Open("SELECT *FROM SUFAC_1 WHERE NRO_FAC = '" & Nro_Docu & "'", Cn)
                    If Globalvariables.Tpo_Vta = "OT" Then .Open("SELECT *FROM SUORD_1 WHERE NRO_ORDEN = '" & Nro_Docu & "'", Cn)

                    Do While Not .EOF
                        xItem = .Fields("COD_ARTI").Value
                        Cantid = .Fields("CAN_ARTI").Value

                        Descri = Mid$(.Fields("DES_ARTI").Value, 1, 24)


                        ' FormatNumber gives a two-decimal string, which is then converted back to
                        ' Double. Trailing zeros are therefore lost when printed. For example,
                        ' PVP_NETO 25.50 with CAN_ARTI 3 gives preun 8.5, and the line shows
                        ' "3x8.5".
                        preci = FormatNumber(.Fields("PVP_NETO").Value, 2)
                        preun = preci / Cantid

                        ' The total adds the already-rounded line amounts, so it can differ
                        ' slightly from the sum of the unrounded PVP_NETO values.
                        Det = Det + preci
                        preun = FormatNumber(preun, 2)

                        ' When TIPO_DIVI is null, xMoneda keeps its previous value, and that value
                        ' is used as the SUMON code. When SUMON has no match, the code itself is
                        ' printed in place of a symbol.
                        If Not IsDBNull(.Fields("TIPO_DIVI").Value) Then xMoneda = .Fields("TIPO_DIVI").Value
                        Rc.Open("SELECT *FROM SUMON WHERE CODIGO = '" & Replace(xMoneda, "'", "''") & "'", Cn)
                        If Not Rc.EOF Then xMoneda = Rc.Fields("SIMBOLO").Value
                        Rc.Close()


                        ' Each item takes four lines of 15 units: code, description cut to 24
                        ' characters, quantity times unit price, and line total.
                        N3 = N3 + 15 : Marge_Izquierdo = 0
                        e.Graphics.DrawString((xItem), Font, Brushes.Black, Marge_Izquierdo, N3)

                        N3 = N3 + 15 : Marge_Izquierdo = 0
                        e.Graphics.DrawString((Descri), Font, Brushes.Black, Marge_Izquierdo, N3)

                        N3 = N3 + 15 : Marge_Izquierdo = 0
                        e.Graphics.DrawString(Cantid & "x" & preun, Font, Brushes.Black, Marge_Izquierdo, N3)

                        N3 = N3 + 15 : Marge_Izquierdo = 0 : Marge_Izquierdo1 = 50
                        e.Graphics.DrawString("Total..........", Font, Brushes.Black, Marge_Izquierdo, N3)
                        e.Graphics.DrawString(xMoneda & preci, Font, Brushes.Black, Marge_Izquierdo1, N3)

                        .MoveNext()
                    Loop
                    .Close()
                End With

                N3 = N3 + 15
                Marge_Izquierdo = 0
                e.Graphics.DrawString("----------------------------------------------", Font, Brushes.Black, Marge_Izquierdo, N3)

                N3 = N3 + 16
                Marge_Izquierdo = 0
                Marge_Izquierdo1 = 100
                Det = FormatNumber(Det, 2)
                e.Graphics.DrawString("TOTAL ... ", Font, Brushes.Black, Marge_Izquierdo, N3)
                ' The grand total is prefixed with the currency symbol left by the last item read.
                ' If there were no items, xMoneda is still Nothing and only the number is printed.
                e.Graphics.DrawString(xMoneda & Det, Font, Brushes.Black, Marge_Izquierdo1, N3)

                N3 = N3 + 15
                Marge_Izquierdo = 0
                e.Graphics.DrawString("VENDEDOR", Font, Brushes.Black, Marge_Izquierdo, N3)
                N3 = N3 + 15
                Marge_Izquierdo = 5
                e.Graphics.DrawString(Atendido.Text, Font, Brushes.Black, Marge_Izquierdo, N3)

                N3 = N3 + 15
                Marge_Izquierdo = 0
                e.Graphics.DrawString("Pedido Nro.", Font, Brushes.Black, Marge_Izquierdo, N3)
                N3 = N3 + 15
                Marge_Izquierdo = 0
                e.Graphics.DrawString(Nro_Docu, Font, Brushes.Black, Marge_Izquierdo, N3)

                N3 = N3 + 20
                Marge_Izquierdo = 0
                ' False on every pass, so the print job always ends after this one page, however
                ' many copies were drawn.
                e.HasMorePages = False
            Next
        Catch ex As Exception
            ' Err.Description holds the caught exception's message. Drawing stops at the point of
            ' failure, and the Finally block still runs.
            MessageBox.Show(Err.Description)
        Finally
            ' State is a bit mask, so the open flag is tested with And. A recordset left open by
            ' an exception is closed here, so the next print can open it again.
            If (Rs.State And ObjectStateEnum.adStateOpen) <> 0 Then Rs.Close()
            If (Rx.State And ObjectStateEnum.adStateOpen) <> 0 Then Rx.Close()
            If (Rc.State And ObjectStateEnum.adStateOpen) <> 0 Then Rc.Close()
            If Font IsNot Nothing Then Font.Dispose()
        End Try
    End Sub

End Class
