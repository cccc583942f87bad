' Drives a fiscal printer through the Impresora object to print a return or debit document from
' the form's grid, and to read or request the printer's status. PrintFiscal0 opens the connection
' on Globalvariables.ConexionP and checks the printer. It then sends header lines from the form's
' text boxes, one item command per checked grid row, and closing commands chosen by
' Globalvariables.sIGTF and Firmware, and it closes the connection in both the normal and the
' exception path. StaHKA uses the same open, check and close sequence to put the last credit note
' number into Text8, which PrintFiscal0 copies into Nro_Cf. StaPNP instead passes a status request
' to an external program through a text file, and both PrintFiscal0 and StaPNP end by starting a
' timer.
Imports System.IO.Ports
Imports TfhkaNet.IF.VE
Imports System.Threading
Imports System.Runtime.CompilerServices
Imports TfhkaNet.IF

Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prints the return document in one printer session. It sends header lines, then one command
    ''' per checked grid row, then the closing commands. Any exception is shown, and Timer1 is
    ''' started in every case.
    ''' </summary>
    Private Sub PrintFiscal0()

        Dim tarifa As String = Nothing
        Dim Item As String = Nothing
        Dim cantidad As Double
        Dim precio As Double
        Dim cant As String = 0
        Dim pre As String = 0
        ' Left-pads the affected invoice number with zeros to seven characters, so "45" (length 2)
        ' becomes "0000045". Empty text and text of seven or more characters stay unchanged. The
        ' padded value is written back to txtcontrol, so it also changes what the form shows.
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

        ' Text8 holds the last credit note number that StaHKA reads from the printer, so Nro_Cf
        ' gets that value before printing starts.
        Nro_Cf = Me.Text8.Text


        Try

            ' The rest of the session runs only if both the port opens and CheckFPrinter succeeds.
            ' Later SendCmd calls each overwrite Respuesta, and the method does not branch on
            ' those results.
            Respuesta = Impresora.OpenFpCtrl(Globalvariables.ConexionP)
            If Respuesta = True Then
                Respuesta = Impresora.CheckFPrinter()
                If Respuesta = True Then


                    ' The two models named here take the header as separate prefixed fields
                    ' ("iR*", "iS*", and so on) followed by numbered free lines i01 to i03. Every
                    ' other model gets all eight values as numbered lines i01 to i08.
                    If Globalvariables.CONFIG_IMP = "PF812" Or Globalvariables.CONFIG_IMP = "HKA80" Then
                        cmd = "iR*" + Text3.Text            'RIF
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "iS*" + Text2.Text       ' RAZON SOCIAL
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "iF*" + txtcontrol.Text     'FACTURA AFECTADA
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "iD*" + Text4.Text              'FECHA
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "iI*" + BusSerImp      'SERIAL IMPRESORA
                        Respuesta = Impresora.SendCmd(cmd)

                        ' Str puts a leading space before a non-negative number, so Ult_Cred = 123
                        ' is sent as "Ref NC No.:  123" with two spaces.
                        cmd = "i01Ref NC No.: " + Str(Ult_Cred)     ' ULTIMO CREDITO
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i02Tpo Doc.: " + TPO          'TIPO DE DOCUMENTO
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i03Documento.: " + ValiNroDoc          ' VALIDACION ULTIMO DOCUMENTO
                        Respuesta = Impresora.SendCmd(cmd)

                    Else
                        cmd = "i01Rif.: " + Text3.Text            'RIF
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i02Razon.: " + Text2.Text       ' RAZON SOCIAL
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i03Fac.Afe.: " + txtcontrol.Text     'FACTURA AFECTADA
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i04Fecha.: " + Text4.Text              'FECHA
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i05Serial.: " + BusSerImp      'SERIAL IMPRESORA
                        Respuesta = Impresora.SendCmd(cmd)

                        cmd = "i06Ref NC No.: " + Str(Ult_Cred)     ' ULTIMO CREDITO
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i07Tpo Doc.: " + TPO          'TIPO DE DOCUMENTO
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "i08Documento.: " + ValiNroDoc          ' VALIDACION ULTIMO DOCUMENTO
                        Respuesta = Impresora.SendCmd(cmd)

                    End If


                    ' Builds one item command per grid row. The columns used are 0 (check mark), 1
                    ' (code), 2 (description), 3 (quantity), 4 (price), 5 (amount subtracted from
                    ' the price) and 7 (the value that selects the tax rate).
                    For Each row As DataGridViewRow In Me.DataGridView1.Rows

                        ' Only rows whose check mark cell is True are printed; unchecked rows and
                        ' rows with no value are skipped.
                        If row.Cells(0).Value = True Then
                            xCod = Convert.ToString(row.Cells(1).Value)
                            xDes = Convert.ToString(row.Cells(2).Value)
                            xCan = Convert.ToString(row.Cells(3).Value)                         ' CANTIDAD
                            xTpo = Convert.ToString(row.Cells(7).Value)
                            xpre = Convert.ToString(row.Cells(4).Value)
                            xBdes = Convert.ToString(row.Cells(5).Value)

                            ' Convert.ToString gives "" for an empty cell, and a string compared
                            ' with Nothing is equal to "", so rows without a code, such as the
                            ' grid's new-row placeholder, are skipped.
                            If xCod <> Nothing Then
                                ' A positive value in column 7 selects rate letter "G" and zero
                                ' selects "E". The letter later picks the second character of the
                                ' item command ("1" or "0").
                                If Convert.ToDouble(xTpo) > 0 Then
                                    tarifa = "G"
                                ElseIf xTpo = 0 Then
                                    tarifa = "E"
                                End If

                                ' The description sent to the printer is the code, a space, then
                                ' the description text, for example "A12 Cable".
                                Item = xCod & " " & xDes

                                If Globalvariables.CONFIG_IMP = "PF812" Or Globalvariables.CONFIG_IMP = "HKA80" Then
                                    Item = Item
                                Else
                                    ' Other printer models get the item text cut to its first 35
                                    ' characters.
                                    Item = Mid(Item, 1, 35)
                                End If


                                cantidad = Convert.ToDouble(xCan)

                                ' The unit price sent is the column 4 price minus the column 5
                                ' amount. For example, 25.00 - 2.50 gives 22.50.
                                precio = Convert.ToDouble(xpre) - Convert.ToDouble(xBdes)


                                ' FormatNumber rounds and returns text, which is converted back to
                                ' Double. Quantity keeps three decimals and price keeps two, so
                                ' 10.456 becomes 10.46.
                                cantidad = FormatNumber(cantidad, 3, , ,)
                                precio = FormatNumber(precio, 2, , ,)
                                xpre = precio
                                xCan = cantidad

                                ' A price that rounds to zero is sent as 0.1, so after scaling
                                ' below it becomes "10".
                                If xpre = 0 Then                '-----------------------------correcion precios 0-----------------------------
                                    xpre = 0.1
                                End If

                                ' Prices and quantities are sent as fixed-width integer digit
                                ' strings whose width depends on Firmware. Ver_1 and Ver_3 use 10
                                ' digits for price and 8 for quantity; Ver_2 uses 16 and 17.
                                If Globalvariables.Firmware = "Ver_1" Or Globalvariables.Firmware = "Ver_3" Then

                                    ' Multiplying by 100 turns the two-decimal price into whole
                                    ' cents. CLng rounds to the nearest integer, so a product such
                                    ' as 1234.9999 from 12.35 * 100 still gives 1235.
                                    pre = Convert.ToString(CLng(CDbl(xpre) * 100))                  ' CONVIERTE EL DECIMAL

                                    ' The length checks run from longest to shortest, and each
                                    ' padding brings the length to 10, so at most one check fires.
                                    ' For example, "1250" becomes "0000001250". Values already
                                    ' longer than 10 digits pass through unpadded.
                                    If Len(pre) = 10 Then                       'PARA COMPLETAR CON 0 HASTA 10 DIGITOS
                                        pre = pre
                                    End If

                                    If Len(pre) = 9 Then
                                        pre = "0" + pre
                                    End If

                                    If Len(pre) = 8 Then
                                        pre = "00" + pre
                                    End If

                                    If Len(pre) = 7 Then
                                        pre = "000" + pre
                                    End If

                                    If Len(pre) = 6 Then
                                        pre = "0000" + pre
                                    End If

                                    If Len(pre) = 5 Then
                                        pre = "00000" + pre
                                    End If

                                    If Len(pre) = 4 Then
                                        pre = "000000" + pre
                                    End If

                                    If Len(pre) = 3 Then
                                        pre = "0000000" + pre
                                    End If

                                    If Len(pre) = 2 Then
                                        pre = "00000000" + pre
                                    End If

                                    If Len(pre) = 1 Then
                                        pre = "000000000" + pre
                                    End If

                                    ' CANTIDAD
                                    cant = Convert.ToString(CLng(CDbl(xCan) * 1000))

                                    ' The quantity was scaled by 1000 (three decimals) and is
                                    ' padded the same way to 8 digits, so 2.5 becomes "2500" and
                                    ' then "00002500".
                                    If Len(cant) = 8 Then                       'PARA COMPLETAR CON 0 HASTA 8 DIGITOS
                                        cant = cant
                                    End If

                                    If Len(cant) = 7 Then
                                        cant = "0" + cant
                                    End If

                                    If Len(cant) = 6 Then
                                        cant = "00" + cant
                                    End If

                                    If Len(cant) = 5 Then
                                        cant = "000" + cant
                                    End If

                                    If Len(cant) = 4 Then
                                        cant = "0000" + cant
                                    End If

                                    If Len(cant) = 3 Then
                                        cant = "00000" + cant
                                    End If

                                    If Len(cant) = 2 Then
                                        cant = "000000" + cant
                                    End If

                                    If Len(cant) = 1 Then
                                        cant = "0000000" + cant
                                    End If

                                ElseIf Globalvariables.Firmware = "Ver_2" Then

                                    ' Ver_2 uses the same cents conversion, padded to 16 digits.
                                    ' For example, 22.50 becomes "2250" and then
                                    ' "0000000000002250".
                                    pre = Convert.ToString(CLng(CDbl(xpre) * 100))                  ' CONVIERTE EL DECIMAL

                                    If Len(pre) = 16 Then                       'PARA COMPLETAR CON 0 HASTA 16 DIGITOS
                                        pre = pre
                                    End If

                                    If Len(pre) = 15 Then
                                        pre = "0" + pre
                                    End If

                                    If Len(pre) = 14 Then
                                        pre = "00" + pre
                                    End If

                                    If Len(pre) = 13 Then
                                        pre = "000" + pre
                                    End If

                                    If Len(pre) = 12 Then
                                        pre = "0000" + pre
                                    End If

                                    If Len(pre) = 11 Then
                                        pre = "00000" + pre
                                    End If

                                    If Len(pre) = 10 Then
                                        pre = "000000" + pre
                                    End If

                                    If Len(pre) = 9 Then
                                        pre = "0000000" + pre
                                    End If

                                    If Len(pre) = 8 Then
                                        pre = "00000000" + pre
                                    End If

                                    If Len(pre) = 7 Then
                                        pre = "000000000" + pre
                                    End If

                                    If Len(pre) = 6 Then
                                        pre = "0000000000" + pre
                                    End If

                                    If Len(pre) = 5 Then
                                        pre = "00000000000" + pre
                                    End If

                                    If Len(pre) = 4 Then
                                        pre = "000000000000" + pre
                                    End If

                                    If Len(pre) = 3 Then
                                        pre = "0000000000000" + pre
                                    End If

                                    If Len(pre) = 2 Then
                                        pre = "00000000000000" + pre
                                    End If

                                    If Len(pre) = 1 Then
                                        pre = "000000000000000" + pre
                                    End If

                                    ' Cantidad
                                    cant = Convert.ToString(CLng(CDbl(xCan) * 1000))

                                    ' The Ver_2 quantity is padded to 17 digits, so 2.5 becomes
                                    ' "00000000000002500".
                                    If Len(cant) = 17 Then                       'PARA COMPLETAR CON 0 HASTA 17 DIGITOS
                                        cant = cant
                                    End If

                                    If Len(cant) = 16 Then
                                        cant = "0" + cant
                                    End If

                                    If Len(cant) = 15 Then
                                        cant = "00" + cant
                                    End If

                                    If Len(cant) = 14 Then
                                        cant = "000" + cant
                                    End If

                                    If Len(cant) = 13 Then
                                        cant = "0000" + cant
                                    End If

                                    If Len(cant) = 12 Then
                                        cant = "00000" + cant
                                    End If

                                    If Len(cant) = 11 Then
                                        cant = "000000" + cant
                                    End If

                                    If Len(cant) = 10 Then
                                        cant = "0000000" + cant
                                    End If

                                    If Len(cant) = 9 Then
                                        cant = "00000000" + cant
                                    End If

                                    If Len(cant) = 8 Then
                                        cant = "000000000" + cant
                                    End If

                                    If Len(cant) = 7 Then
                                        cant = "0000000000" + cant
                                    End If

                                    If Len(cant) = 6 Then
                                        cant = "00000000000" + cant
                                    End If

                                    If Len(cant) = 5 Then
                                        cant = "000000000000" + cant
                                    End If

                                    If Len(cant) = 4 Then
                                        cant = "0000000000000" + cant
                                    End If

                                    If Len(cant) = 3 Then
                                        cant = "00000000000000" + cant
                                    End If

                                    If Len(cant) = 2 Then
                                        cant = "000000000000000" + cant
                                    End If

                                    If Len(cant) = 1 Then
                                        cant = "0000000000000000" + cant
                                    End If
                                End If


                                ' The combo box text chooses the command prefix: "`" when "Notas
                                ' de Débitos" is selected and "d" otherwise. The full command is
                                ' the prefix, the rate digit, the padded price, the padded
                                ' quantity and the item text, for example "d1" + "0000002250" +
                                ' "00002500" + "A12 Cable".
                                If ComboBox1.Text = "Notas de Débitos" Then
                                    If tarifa = "G" Then
                                        cmd = "`1" + pre + cant + Item      'DEVOLUCION      NCREDITO
                                    End If
                                    If tarifa = "E" Then
                                        cmd = "`0" + pre + cant + Item      'DEVOLUCION
                                    End If
                                Else
                                    If tarifa = "G" Then
                                        cmd = "d1" + pre + cant + Item      'DEVOLUCION      NCREDITO
                                    End If
                                    If tarifa = "E" Then
                                        cmd = "d0" + pre + cant + Item      'DEVOLUCION
                                    End If
                                End If
                                ' One SendCmd per printed row, so the printer receives the items
                                ' in grid order.
                                Respuesta = Impresora.SendCmd(cmd)


                            End If
                        End If
                    Next row

                    ' Closing sequence when sIGTF is anything other than "x": "3" then "101", with
                    ' "199" added only on Ver_3 firmware.
                    If Globalvariables.sIGTF <> "x" Then
                        cmd = "3"
                        Respuesta = Impresora.SendCmd(cmd)
                        cmd = "101"
                        Respuesta = Impresora.SendCmd(cmd)

                        If Globalvariables.Firmware = "Ver_3" Then
                            cmd = "199"
                            Respuesta = Impresora.SendCmd(cmd)
                        End If
                    End If
                    ' Closing sequence when sIGTF is "x". It always starts with "3" and always
                    ' ends with "199"; what comes between depends on sPagosDiv and BaseIGTF.
                    If Globalvariables.sIGTF = "x" Then
                        cmd = "3"
                        Respuesta = Impresora.SendCmd(cmd)
                        ' A non-zero sPagosDiv leads to one of two paths, chosen by whether
                        ' BaseIGTF matches the net total in txtneto6.
                        If Not sPagosDiv = 0 Then
                            ' Both sides are rounded to whole units and compared as formatted
                            ' text, so 100.4 and 99.6 both give "100" and count as equal. A
                            ' non-numeric txtneto6 throws here and ends the session through the
                            ' Catch block.
                            If FormatNumber(BaseIGTF, 0, , ,) = FormatNumber(Convert.ToDouble(txtneto6.Text), 0, , ,) Then

                                cmd = "120"
                                dllBaseIGTF = FormatNumber(BaseIGTF, 2, , ,)
                                Respuesta = Impresora.SendCmd(cmd)
                            Else
                                ' When the totals differ, BaseIGTF is rounded to two decimals and
                                ' stored in BaseIGTF, dllBaseIGTF and MontoDiviFis, so later code
                                ' sees the rounded value.
                                BaseIGTF = FormatNumber(BaseIGTF, 2, , ,)
                                dllBaseIGTF = FormatNumber(BaseIGTF, 2, , ,)
                                MontoDiviFis = BaseIGTF
                                ' The amount is turned into cents and left-padded to 12 digits
                                ' with the same longest-to-shortest checks as the item prices. For
                                ' example, 35.40 becomes "3540" and then "000000003540".
                                MontoDiviFis = Convert.ToString(CLng(CDbl(MontoDiviFis) * 100))
                                If Len(MontoDiviFis) = 12 Then
                                    MontoDiviFis = MontoDiviFis
                                End If

                                If Len(MontoDiviFis) = 11 Then
                                    MontoDiviFis = "0" + MontoDiviFis
                                End If

                                If Len(MontoDiviFis) = 10 Then
                                    MontoDiviFis = "00" + MontoDiviFis
                                End If

                                If Len(MontoDiviFis) = 9 Then
                                    MontoDiviFis = "000" + MontoDiviFis
                                End If
                                If Len(MontoDiviFis) = 8 Then
                                    MontoDiviFis = "0000" + MontoDiviFis
                                End If
                                If Len(MontoDiviFis) = 7 Then
                                    MontoDiviFis = "00000" + MontoDiviFis
                                End If
                                If Len(MontoDiviFis) = 6 Then
                                    MontoDiviFis = "000000" + MontoDiviFis
                                End If
                                If Len(MontoDiviFis) = 5 Then
                                    MontoDiviFis = "0000000" + MontoDiviFis
                                End If
                                If Len(MontoDiviFis) = 4 Then
                                    MontoDiviFis = "00000000" + MontoDiviFis
                                End If
                                If Len(MontoDiviFis) = 3 Then
                                    MontoDiviFis = "000000000" + MontoDiviFis
                                End If
                                If Len(MontoDiviFis) = 2 Then
                                    MontoDiviFis = "0000000000" + MontoDiviFis
                                End If
                                If Len(MontoDiviFis) = 1 Then
                                    MontoDiviFis = "00000000000" + MontoDiviFis
                                End If
                                ' The padded amount follows the "220" prefix in a single command,
                                ' and "101" is sent after it.
                                cmd = "220" + MontoDiviFis
                                Respuesta = Impresora.SendCmd(cmd)
                                cmd = "101"
                                Respuesta = Impresora.SendCmd(cmd)
                            End If
                        Else
                            ' This branch is reached only when sPagosDiv is zero, so "101" is sent
                            ' here without any amount.
                            If sPagosDiv = 0 Then
                                cmd = "101"
                                Respuesta = Impresora.SendCmd(cmd)
                            End If
                        End If
                        ' Sent at the end of every sIGTF = "x" path, whatever the payment branch
                        ' was.
                        cmd = "199"
                        Respuesta = Impresora.SendCmd(cmd)

                    End If


                Else
                    ' CheckFPrinter failed after the port opened; a message is shown and nothing
                    ' is sent to the printer.
                    MsgBox(My.Resources.texto.offline, MsgBoxStyle.Critical)
                End If
            Else
                ' The port could not be opened. CloseFpCtrl is still called below, as on every
                ' path through the Try block.
                MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
            End If
            ' Closing here and again in the Catch block means the connection is released whether
            ' the commands finish or an exception stops them partway.
            Impresora.CloseFpCtrl()
        Catch ex As Exception
            ' An exception can stop the command sequence partway, after some lines have already
            ' reached the printer; the connection is closed before the error text is shown.
            Impresora.CloseFpCtrl()
            MessageBox.Show(Err.Description)
        End Try
        ' Runs after both success and failure, so Timer1 always fires about three seconds (3000
        ' ms) after a print attempt.
        Timer1.Interval = 3000
        Timer1.Enabled = True

    End Sub
    ''' <summary>
    ''' Requests the printer status through the external StPNPDLL.exe program instead of through
    ''' Impresora. It writes the connection setting and the word "PFStatus" as two lines of
    ''' StPNPDLL.TXT in the startup folder, starts the program, and then starts Timer2.
    ''' </summary>
    Private Sub StaPNP()

        Dim Archivo As String
        Dim Existe As Boolean
        Archivo = Application.StartupPath & "\StPNPDLL.TXT"
        ' Creating the StreamWriter creates the file or truncates an existing one, so the file
        ' holds only the two lines written below.
        Dim ArchivoT As New System.IO.StreamWriter(Archivo)

        Try
            Existe = System.IO.File.Exists(Archivo)
            If Not (Existe) Then
                Dim Fs As IO.FileStream
                Fs = IO.File.Create(Archivo)
                Fs.Close()
            End If
        Catch ex As Exception
            ' Muestra el error.
            MessageBox.Show(Err.Description)
        End Try

        ' The program reads this file: the first line is the connection from
        ' Globalvariables.ConexionP and the second is the request name.
        ArchivoT.WriteLine(Globalvariables.ConexionP)   '----conexionp----
        ArchivoT.WriteLine("PFStatus")
        ArchivoT.Close()

        Try

            ' The program is started from the application's startup folder. If the launch fails,
            ' the error is shown and Timer2 is still started.
            Dim objProcess As New System.Diagnostics.Process()
            Dim FilePath As String = System.IO.Path.GetFullPath(Application.StartupPath & "\StPNPDLL.exe")
            objProcess.StartInfo.FileName = FilePath
            ' With shell execute on, output is not redirected. This method does not wait for the
            ' program to exit.
            objProcess.StartInfo.UseShellExecute = True
            objProcess.StartInfo.RedirectStandardOutput = False
            objProcess.Start()
            ' Disposing the Process object only releases its handle; the started program keeps
            ' running on its own.
            objProcess.Dispose()

        Catch ex As Exception
            MessageBox.Show(Err.Description)

        End Try

        ' Timer2 fires every 1000 ms from now on, while the external program works in the
        ' background.
        Timer2.Interval = 1000
        Timer2.Enabled = True
    End Sub
    ''' <summary>
    ''' Opens the printer, checks it, and copies LastCreditNoteNumber from the S1 status data into
    ''' Text8, then closes the connection. PrintFiscal0 later reads Text8 into Nro_Cf. Any exception
    ''' closes the connection and shows the port-closed message instead of the exception text.
    ''' </summary>
    Private Sub StaHKA()
        Try

            Respuesta = Impresora.OpenFpCtrl(Globalvariables.ConexionP)
            If Respuesta = True Then
                Respuesta = Impresora.CheckFPrinter()
                If Respuesta = True Then
                    ReporteS1 = Impresora.GetS1PrinterData()
                    Text8.Text = ReporteS1.LastCreditNoteNumber
                Else
                    MsgBox(My.Resources.texto.offline, MsgBoxStyle.Critical)
                End If
            Else
                MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
            End If
            Impresora.CloseFpCtrl()


        Catch ex As Exception
            Impresora.CloseFpCtrl()
            MessageBox.Show(My.Resources.texto.puertocerrado, "")
        End Try

    End Sub

    ''' <summary>
    ''' Escape clears the form through Limpiar and then closes it. A form receives key events from a
    ''' focused child control only when KeyPreview is on.
    ''' </summary>
    Private Sub frmDevVtas_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        ' Any exception from Limpiar or Close is caught and ignored, so pressing Escape never
        ' shows an error.
        Try
            If e.KeyCode = Keys.Escape Then
                Call Limpiar()
                Me.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
