' Computes the totals of a sales return from the grid and hands the return to a fiscal printer
' through a command file and an external program. calculo reads the grid rows, splits each row's
' net amount into taxed and exempt totals, and writes the results into the txtneto text boxes.
' PrintFiscal writes StPNPDLL.TXT in the startup folder, launches StPNPDLL.exe, and starts Timer1.
' PrintFiscal reads txtneto6 and txtneto7, so the totals must already be in those boxes when it
' runs. Both methods also rely on form-level state such as OPC_DEV, sIGTF, sPagosDiv and BaseIGTF.
Imports System.IO

Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    Private Sub calculo()
        Dim PreVen As Double = 0
        Dim CantDev As Double = 0
        Dim descu As Double = 0
        Dim MnIva As Double = 0
        Dim BaImpNeto As Double = 0
        Dim BaImpNETOIva As Double = 0
        Dim CanNetoSinDes As Double = 0
        Dim CanNetoConIva As Double = 0
        Dim msum1 As Double = 0
        Dim Ctotal As Double = 0
        Dim BImponibleNeto As Double = 0

        ' Columns 3 and 4 start locked. When OPC_DEV is 2, the loop unlocks only those cells on
        ' checked rows.
        DataGridView1.Columns(3).ReadOnly = True
        DataGridView1.Columns(4).ReadOnly = True

        Try
            DataGridView1.Focus()

            For Each row As DataGridViewRow In DataGridView1.Rows
                ' When OPC_DEV is 2, only checked rows count toward the totals. When it is 1,
                ' every row counts. Any other value adds nothing, but the text boxes are still
                ' rewritten.
                If OPC_DEV = 2 Then
                    If row.Cells(0).Value = True Then
                        CantDev = Convert.ToDouble(row.Cells(4).Value)
                        PreVen = Convert.ToDouble(row.Cells(3).Value)
                        descu = Convert.ToDouble(row.Cells(5).Value)
                        CanNetoSinDes = Convert.ToDouble(row.Cells(6).Value)
                        MnIva = Convert.ToDouble(row.Cells(7).Value)

                        ' Discounts accumulate here, and txtneto1 later shows the sum with its
                        ' sign flipped.
                        BaImpNeto = BaImpNeto + descu

                        ' A row with a positive tax rate adds its net to the taxed total and its
                        ' tax to BaImpNETOIva. For example, quantity 2, price 50, discount 10 and
                        ' rate 16 give a net of 90 and a tax of 14.4. A row with a zero rate adds
                        ' its net to the exempt total Ctotal.
                        If MnIva > 0 Then
                            CanNetoConIva += ((CantDev * PreVen) - descu)
                            BImponibleNeto = ((CantDev * PreVen) - descu) * MnIva / 100
                        Else
                            Ctotal += ((CantDev * PreVen) - descu)
                            BImponibleNeto = 0
                        End If

                        BaImpNETOIva += BImponibleNeto
                        msum1 += CanNetoSinDes

                        ' FormatNumber returns a string, and assigning it back to a Double rounds
                        ' each running total to two decimals after every row.
                        BaImpNeto = FormatNumber(BaImpNeto, 2)
                        BaImpNETOIva = FormatNumber(BaImpNETOIva, 2)
                        CanNetoConIva = FormatNumber(CanNetoConIva, 2)
                        Ctotal = FormatNumber(Ctotal, 2)
                        msum1 = FormatNumber(msum1, 2)

                        row.Cells(3).ReadOnly = False
                        row.Cells(4).ReadOnly = False
                    End If
                ElseIf OPC_DEV = 1 Then
                    CantDev = Convert.ToDouble(row.Cells(4).Value)
                    PreVen = Convert.ToDouble(row.Cells(3).Value)
                    descu = Convert.ToDouble(row.Cells(5).Value)
                    CanNetoSinDes = Convert.ToDouble(row.Cells(6).Value)
                    MnIva = Convert.ToDouble(row.Cells(7).Value)

                    BaImpNeto = BaImpNeto + descu

                    If MnIva > 0 Then
                        CanNetoConIva += ((CantDev * PreVen) - descu)
                        BImponibleNeto = ((CantDev * PreVen) - descu) * MnIva / 100
                    Else
                        Ctotal += ((CantDev * PreVen) - descu)
                        BImponibleNeto = 0
                    End If

                    BaImpNETOIva += BImponibleNeto

                    msum1 += CanNetoSinDes

                    BaImpNeto = FormatNumber(BaImpNeto, 2)
                    BaImpNETOIva = FormatNumber(BaImpNETOIva, 2)
                    CanNetoConIva = FormatNumber(CanNetoConIva, 2)
                    Ctotal = FormatNumber(Ctotal, 2)
                    msum1 = FormatNumber(msum1, 2)
                End If

                ' The boxes are rewritten on every pass, so they end up holding the totals after
                ' the last row. With no rows, they keep their old text.
                txtneto1.Text = Convert.ToDouble(BaImpNeto) * -1
                txtneto2.Text = Convert.ToDouble(CanNetoConIva)
                txtneto3.Text = Convert.ToDouble(Ctotal)
                txtneto5.Text = Convert.ToDouble(BaImpNETOIva)
                txtneto6.Text = Convert.ToDouble(msum1)
            Next
        Catch ex As Exception
            ' A cell that cannot be converted stops the loop, and the boxes keep the totals
            ' reached so far.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub PrintFiscal()
        Dim Suma1 As Double
        Dim tasa As String = Nothing
        Dim CantFac As Double
        Dim PreFac As Double
        Dim Dir As String
        Dim miarch As StreamWriter
        Dim fs As System.IO.FileStream
        Dim dia, mes, ano As String

        ' This flag is set before the file is written, so it is on even if writing or the launch
        ' fails.
        StaPFPnp = True


        ' Left-pads the control number to seven digits, so "45" becomes "0000045". An empty value,
        ' or one of seven or more characters, is left unchanged.
        If Len(txtcontrol.Text) = 1 Then
            txtcontrol.Text = "000000" + txtcontrol.Text
        ElseIf Len(txtcontrol.Text) = 2 Then
            txtcontrol.Text = "00000" + txtcontrol.Text
        ElseIf Len(txtcontrol.Text) = 3 Then
            txtcontrol.Text = "0000" + txtcontrol.Text
        ElseIf Len(txtcontrol.Text) = 4 Then
            txtcontrol.Text = "000" + txtcontrol.Text
        ElseIf Len(txtcontrol.Text) = 5 Then
            txtcontrol.Text = "00" + txtcontrol.Text
        ElseIf Len(txtcontrol.Text) = 6 Then
            txtcontrol.Text = "0" + txtcontrol.Text
        End If

        ' Text4 is read as dd/mm/yyyy. Characters 9–10 are the last two digits of the year, so the
        ' box is rewritten as dd/mm/yy.
        dia = Mid(Text4.Text, 1, 2)
        mes = Mid(Text4.Text, 4, 2)
        ano = Mid(Text4.Text, 9, 2)


        Text4.Text = dia + "/" + mes + "/" + ano

        Nro_Cf = Mid(Text8.Text, 34, 4)

        Dir = Application.StartupPath + "\StPNPDLL.TXT"

        ' StreamWriter creates or overwrites the file, so every call starts from an empty file.
        miarch = New StreamWriter(Dir)

        If Not File.Exists(Dir) Then
            fs = File.Create(Dir)
            fs.Close()
        End If

        ' The file has one value per line, in this order: connection, the PFDevolucion command,
        ' header fields, the padded control number, the date, and a fixed time. Four lines per
        ' item follow, then the closing section.
        miarch.WriteLine(ConexionP)
        miarch.WriteLine("PFDevolucion")
        miarch.WriteLine(Text2.Text)
        miarch.WriteLine(Text3.Text)
        miarch.WriteLine(txtcontrol.Text)
        miarch.WriteLine(BusSerImp)
        miarch.WriteLine(Text4.Text)
        miarch.WriteLine("12:00")


        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Only checked rows with a non-empty code are written. Here column 3 is read as
            ' quantity and column 4 as unit price.
            If row.Cells(0).Value = True Then
                xCod = Convert.ToString(row.Cells(1).Value)
                xDes = Convert.ToString(row.Cells(2).Value)
                xCan = Convert.ToDouble(row.Cells(3).Value)
                xpre = Convert.ToDouble(row.Cells(4).Value)
                xBdes = Convert.ToDouble(row.Cells(5).Value)
                xPdes = Convert.ToDouble(row.Cells(8).Value)
                xTpo = Convert.ToString(row.Cells(7).Value)

                If xCod <> Nothing Then
                    ' The rate becomes a four-digit string by multiplying by 100 and adding a
                    ' leading zero below 10. For example, 16 gives "1600", 8 gives "800" and then
                    ' "0800", and 0 gives "0000".
                    If Convert.ToDouble(xTpo) > 0 Then
                        tasa = Convert.ToString(xTpo) * 100
                        If Convert.ToString(xTpo) < 10 Then
                            tasa = "0" & tasa
                        End If
                    ElseIf xTpo = 0 Then
                        tasa = "0000"
                    End If

                    Dim DesPlu As String = (xCod + " " + xDes)

                    CantFac = Convert.ToDouble(xCan)

                    PreFac = Convert.ToDouble(xpre)

                    ' Column 8 is a discount percentage applied to the unit price. For example, a
                    ' price of 100 with 10 in column 8 is written as 90.
                    Dim DesItem As Double = (PreFac * Convert.ToDouble(xPdes) / 100)

                    PreFac = PreFac - DesItem

                    Suma1 += DesItem

                    ' The quantity is written as a whole number and the price with two decimals.
                    CantFac = FormatNumber(CantFac, 0)
                    PreFac = FormatNumber(PreFac, 2)
                    Suma1 = FormatNumber(Suma1, 2)

                    miarch.WriteLine(DesPlu)
                    miarch.WriteLine(CantFac)
                    miarch.WriteLine(PreFac)
                    miarch.WriteLine(tasa)

                End If
            End If
        Next

        ' Without the "x" flag, only the PFparcial marker is written.
        If sIGTF <> "x" Then
            miarch.WriteLine("PFparcial")
        End If

        If sIGTF = "x" Then
            ' With foreign-currency payments, "E|U|" is written when BaseIGTF matches txtneto6
            ' rounded to whole units, and "E|B|" otherwise. The base then follows in cents, so
            ' 123.45 becomes 12345. dllBaseIGTF keeps the two-decimal value.
            If sPagosDiv <> 0 Then
                If FormatNumber(BaseIGTF, 0) = FormatNumber(Convert.ToDouble(txtneto6.Text), 0) Then
                    BaseIGTF = FormatNumber(BaseIGTF, 2)
                    dllBaseIGTF = FormatNumber(BaseIGTF, 2)
                    BaseIGTF = CLng(Convert.ToString(BaseIGTF) * 100)
                    miarch.WriteLine("E|U|")
                    miarch.WriteLine(BaseIGTF)
                Else
                    BaseIGTF = FormatNumber(BaseIGTF, 2)
                    dllBaseIGTF = FormatNumber(BaseIGTF, 2)
                    BaseIGTF = CLng(Convert.ToString(BaseIGTF) * 100)
                    miarch.WriteLine("E|B|")
                    miarch.WriteLine(BaseIGTF)
                End If
            ElseIf sPagosDiv = 0 Then
                miarch.WriteLine("PFparcial")
            End If
        End If

        miarch.WriteLine("Ref No. " & Str(Ult_Cred) & "Tpo Doc. " & TPO & "Nro. Doc. " & ValiNroDoc)
        miarch.WriteLine("Monto Original de Factura " & Convert.ToString(txtneto6.Text))
        miarch.WriteLine("Monto Disponible para consumir " & Convert.ToString(txtneto7.Text))

        miarch.WriteLine("PFtotal")
        ' Closing flushes the file, so it must come before the external program is launched to
        ' read it.
        miarch.Close()

        Try
            Dim plantilla As New Process
            ' The program starts through the shell and is not waited on. Dispose releases only the
            ' Process handle.
            Dim RutaFN As String = System.IO.Path.GetFullPath(Application.StartupPath + "\StPNPDLL.exe")
            plantilla.StartInfo.FileName = RutaFN
            plantilla.StartInfo.UseShellExecute = True
            plantilla.StartInfo.RedirectStandardOutput = False
            plantilla.Start()
            plantilla.Dispose()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

        ' Timer1 is enabled after the launch, so its Tick handler first runs 15 seconds later.
        Timer1.Interval = 15000 '15000=15segundos
        Timer1.Enabled = True
    End Sub

End Class
