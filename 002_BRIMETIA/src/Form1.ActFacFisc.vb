' Builds StPNPDLL.TXT, a line-based command file beside the executable that describes one fiscal
' invoice, then launches StPNPDLL.exe to act on it. Act_Fac_Fisc writes an opening block with the
' connection string and customer, one four-line group per detail row of the sale or order, a
' payment/IGTF block, footer text and a closing PFtotal marker. The executable starts only if the
' whole file was written without an exception. Afterwards the method blocks the calling thread for
' 25 seconds and then enables Timer1 at a 3-second interval.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Threading
Imports System.Diagnostics
Imports System.Security.Permissions
Imports System.Data.SqlClient
Imports TfhkaNet.IF
Imports Microsoft.Reporting.WinForms
Imports System.Linq
Imports Microsoft.VisualBasic.PowerPacks
Imports DevExpress.XtraPrinting.BarCode

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub Act_Fac_Fisc()
        Dim Dcto_Item, Por_Desc, Dcto_Glob As Double
        Dim Archivo_Ok As Boolean = False
        StaPFPnp = True
        ' Mid is 1-based, so this takes up to 8 characters starting at the 44th character of
        ' Text2.
        Nro_Cf = Mid(Text2.Text, 44, 8)
        '----Start StPNPDLL
        Try
            Dim Ruta As String
            Ruta = Application.StartupPath & "\StPNPDLL.TXT"

            ' The Using block creates or overwrites the file and closes it even when an exception
            ' jumps to the Catch.
            Using vEscPtr As New StreamWriter(Ruta)
            If Not File.Exists(Ruta) Then
                Dim fs As FileStream
                fs = File.Create(Ruta)
                fs.Close()
            End If
            vEscPtr.WriteLine(ConexionP)
            vEscPtr.WriteLine("PFabrefiscal")
            vEscPtr.WriteLine(Razon.Text)
            vEscPtr.WriteLine(Cedula.Text)

            With Rs
                ' Only VD reads Sufac_1 and only OT reads Suord_1; any other Tpo_Vta leaves Rs
                ' unopened.
                If Tpo_Vta = "VD" Then
                    .Open("select *from Sufac_1 where Nro_Fac = '" & CStr(Nro_Docu) & "'", Cn)
                End If
                If Tpo_Vta = "OT" Then
                    .Open("select *from Suord_1 where Nro_Orden = '" & CStr(Nro_Docu) & "'", Cn)
                End If

                While Not .EOF
                    ' The tax code is the rate times 100, padded to four characters: 16 gives
                    ' "1600", 8 gives "800" then "0800", and 0 gives "0000".
                    If .Fields("P_Impuesto").Value > 0 Then
                        xTpo = "G"
                        CFImpItem = Convert.ToString(.Fields("P_Impuesto").Value) * 100
                        If .Fields("P_Impuesto").Value < 10 Then CFImpItem = "0" & CFImpItem
                    ElseIf .Fields("P_Impuesto").Value = 0 Then
                        xTpo = "E"
                        CFImpItem = "0000"
                    End If
                    CFDesItem = .Fields("Cod_Arti").Value & " " & .Fields("Des_Arti").Value
                    CFCanItem = .Fields("Can_Arti").Value

                    If Tpo_Vta = "VD" Then CFPreItem = .Fields("Pre_Arti").Value
                    If Tpo_Vta = "OT" Then CFPreItem = .Fields("Pvp_Arti").Value
                    ' An empty xTipoMenda converts the price with xTasaVigen before the discount.
                    ' For example, price 10, rate 36 and P_Desc 5 give 360, minus 18, so 342 is
                    ' written.
                    If xTipoMenda = vbNullString Then CFPreItem = Convert.ToDouble(CFPreItem) * xTasaVigen
                    Por_Desc = .Fields("P_Desc").Value
                    Dcto_Glob = CDbl(Convert.ToDouble(CFPreItem) * .Fields("P_Desc").Value / 100)
                    Dcto_Item = Dcto_Item + Dcto_Glob
                    CFPreItem = Convert.ToDouble(CFPreItem) - Dcto_Glob

                    CFCanItem = FormatNumber(Convert.ToDouble(CFCanItem), 0)
                    CFPreItem = Math.Round(Convert.ToDouble(CFPreItem), 2)
                    Dcto_Item = Math.Round(Dcto_Item, 2)

                    ' Each item is written as four lines in a fixed order: description,
                    ' whole-number quantity, price rounded to 2 decimals, tax code.
                    vEscPtr.WriteLine(CFDesItem)
                    vEscPtr.WriteLine(CFCanItem)
                    vEscPtr.WriteLine(CFPreItem)

                    vEscPtr.WriteLine(CFImpItem)

                    .MoveNext()
                End While
                .Close()
            End With

            ' Any sIGTF other than "x" writes only PFparcial and skips the IGTF block.
            If Not sIGTF = "x" Then
                vEscPtr.WriteLine("PFparcial")
            ElseIf sIGTF = "x" Then
                ' This case needs foreign currency in txtDiv or ActIGTF set. Both xTipoMenda tests
                ' below multiply by xTasaVigen, so the base is scaled in every branch.
                If Convert.ToDouble(txtDiv.Text) <> 0 Or ActIGTF = True Then
                    If BaseIGTF = Convert.ToDouble(Total.Text) Then
                        If xTipoMenda = vbNullString Then
                            BaseIGTF = BaseIGTF * xTasaVigen
                        End If
                        If Not xTipoMenda = vbNullString Then
                            BaseIGTF = BaseIGTF * xTasaVigen
                        End If
                        BaseIGTF = FormatNumber(BaseIGTF, 2)
                        dllBaseIGTF = FormatNumber(BaseIGTF, 2)
                        ' After rounding to 2 decimals, the base is sent in cents as a whole
                        ' number: 100 at a rate of 36.5 gives 3650.00, then 365000.
                        BaseIGTF = CLng(Convert.ToString(BaseIGTF) * 100)
                        ' "E|U|" is used when the base equals Total, taken directly or after
                        ' conversion at the rate.
                        vEscPtr.WriteLine("E|U|")
                        vEscPtr.WriteLine(BaseIGTF)
                    ElseIf xTipoMenda = "x" And FormatNumber(BaseIGTF * xTasaVigen, 2) = FormatNumber(Convert.ToDouble(Total.Text), 2) Then
                        If xTipoMenda = vbNullString Then
                            BaseIGTF = BaseIGTF * xTasaVigen
                        End If
                        If Not xTipoMenda = vbNullString Then
                            BaseIGTF = BaseIGTF * xTasaVigen
                        End If
                        BaseIGTF = FormatNumber(BaseIGTF, 2)
                        dllBaseIGTF = FormatNumber(BaseIGTF, 2)
                        BaseIGTF = CLng(Convert.ToString(BaseIGTF) * 100)
                        vEscPtr.WriteLine("E|U|")
                        vEscPtr.WriteLine(BaseIGTF)
                    Else
                        ' Here the base differs from Total, so the amount is sent under "E|B|";
                        ' dllBaseIGTF keeps the rounded amount before it is converted to cents.
                        If BaseIGTF <> Convert.ToDouble(Total.Text) Then
                            If xTipoMenda = vbNullString Then
                                BaseIGTF = BaseIGTF * xTasaVigen
                            End If
                            If Not xTipoMenda = vbNullString Then
                                BaseIGTF = BaseIGTF * xTasaVigen
                            End If
                            BaseIGTF = FormatNumber(BaseIGTF, 2)
                            dllBaseIGTF = FormatNumber(BaseIGTF, 2)
                            BaseIGTF = CLng(Convert.ToString(BaseIGTF) * 100)
                            vEscPtr.WriteLine("E|B|")
                            vEscPtr.WriteLine(BaseIGTF)
                        End If
                    End If
                Else
                    ' This branch is reached only when txtDiv is zero and ActIGTF is False, so
                    ' PFparcial is written whichever inner condition holds.
                    If Convert.ToDouble(txtEfe.Text) = 0 And Convert.ToDouble(txtChe.Text) = 0 And Convert.ToDouble(txtTar.Text) = 0 And
                       Convert.ToDouble(txtDep.Text) = 0 And Convert.ToDouble(txtNot.Text) = 0 And Convert.ToDouble(txtRet.Text) = 0 And
                       Convert.ToDouble(txtDiv.Text) = 0 Then
                        vEscPtr.WriteLine("PFparcial")

                    ElseIf Convert.ToDouble(txtDiv.Text) = 0 Or ActIGTF = False Then
                        vEscPtr.WriteLine("PFparcial")
                    End If
                End If
            End If

            ' Footer lines come after the payment block. OT adds the order number, and branch MBO
            ' adds an extra notice before the PFtotal terminator.
            vEscPtr.WriteLine("REF. Nro. " & Nro_Ref_Fac)
            If Tpo_Vta = "OT" Then
                vEscPtr.WriteLine("VEN " & Atendido.Text & " Ord. #" & Nro_Docu)
            End If
            If Tpo_Vta = "VD" Then
                vEscPtr.WriteLine("VEN " & Atendido.Text)
            End If
            vEscPtr.WriteLine("Dir: " & xDFi)
            vEscPtr.WriteLine("Tlf: " & xTFi)
            If innCod_Suc = "MBO" Then vEscPtr.WriteLine("Factura pagada al tener sello y firma")
            vEscPtr.WriteLine("PFtotal")
            vEscPtr.Close()
            End Using
            Archivo_Ok = True

        Catch ex As Exception
            ' On any error Archivo_Ok stays False, so the executable is not started; Rs is closed
            ' with its own errors ignored because it may already be closed or never opened.
            MessageBox.Show(Err.Description)
            OfLinePrintFiscal = False
            Try
                Rs.Close()
            Catch
            End Try
        End Try
        Try
            Dim proc As New Process()
            Dim Path As String
            Path = System.IO.Path.GetFullPath(Application.StartupPath & "\StPNPDLL.exe")
            proc.StartInfo.FileName = Path
            proc.StartInfo.UseShellExecute = True
            proc.StartInfo.RedirectStandardOutput = False
            ' The process is started only after a complete file. Dispose releases the handle
            ' without waiting for or ending the started program.
            If Archivo_Ok Then proc.Start()
            proc.Dispose()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            OfLinePrintFiscal = False
        End Try
        ' Sleep runs on the thread that called this method, so the form does not respond during
        ' these 25 seconds.
        Thread.Sleep(25000)
        Timer1.Interval = 3000
        Timer1.Enabled = True
    End Sub

End Class
