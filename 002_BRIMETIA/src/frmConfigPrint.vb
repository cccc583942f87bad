' Configures how the program prints for the current branch: fiscal or Windows printer, serial
' port, label mode, copy count and ticket width. On load it connects, fills the COM list and calls
' Buscar, which copies the stored CONTROL and IVA values into the controls. Change handlers then
' set shared globals (Tpo_Imp, CONFIG_IMP, ConexionP, xConfTick) and some write at once through
' EjecutarSQL, while closing the form runs Upd_Act to save the rest. Each fiscal printer action
' opens the port in ConexionP, checks the printer, acts, then closes the port. Some handlers also
' change the schema by adding or dropping CONTROL columns and creating or dropping the ZEBRA
' table.
Imports System.Data.SqlClient
Imports ADODB

Imports ADODB.DataTypeEnum

Imports TfhkaNet
Imports TfhkaNet.IF
Imports TfhkaNet.IF.VE

Public Class frmConfigPrint

    ''' <summary>
    ''' Holds "M", "Z" or "G", set by the three label option handlers and saved by Upd_Act into the
    ''' ZEBRA column; if no option was ever checked it is Nothing, which EjecutarSQL stores as an
    ''' empty string.
    ''' </summary>
    Dim ValidZebra As String                    'Validar Impresora de etiquetas

    'Variables para impresora fiscal
    Dim Impresora As New TfhkaNet.IF.VE.Tfhka
    Dim Respuesta As Boolean
    Dim Reporte As TfhkaNet.IF.VE.ReportData
    Dim ReporteArray As TfhkaNet.IF.VE.ReportData()
    Dim cadena As TfhkaNet.IF.VE.ReportData()
    Dim ReporteS1 As TfhkaNet.IF.VE.S1PrinterData
    Dim ReporteS2 As TfhkaNet.IF.VE.S2PrinterData
    Dim ReporteS3 As TfhkaNet.IF.VE.S3PrinterData
    Dim ReporteS4 As TfhkaNet.IF.VE.S4PrinterData
    Dim ReporteS5 As TfhkaNet.IF.VE.S5PrinterData
    Dim ReporteS8E As TfhkaNet.IF.VE.S8EPrinterData
    Dim ReporteS8P As TfhkaNet.IF.VE.S8PPrinterData

    Dim StatusError As PrinterStatus
    Dim ModeloPais As SVPrinterData
    '--------botones para serial pnp pf220/300-----------
    Dim localizador As String


    ''' <summary>
    ''' Writes the port in ConexionP and the line PFSerial to StPNPDLL.TXT beside the executable,
    ''' starts StPNPDLL.exe from the same folder, then arms Timer1 so Timer1_Tick reads the file
    ''' back one second later. CmdScanSerie stays disabled until that tick re-enables it, so a
    ''' second scan cannot begin while one is pending. Each step has its own Try, so a failed write
    ''' still launches the helper and still arms the timer.
    ''' </summary>
    Public Sub stPNPDLL()
        CmdScanSerie.Enabled = False
        Try
            Dim archivo As String = Application.StartupPath + "\" + "StPNPDLL.TXT"   'Variable tipo cadena que será usada para 
            ' The StreamWriter constructor already creates or truncates the file, so it ends up
            ' holding only the two lines written below.
            Dim lector As New System.IO.StreamWriter(archivo)              'llamar al constructor de la clase StreamWriter, que        nos permite crear el archivo
            If System.IO.File.Exists(archivo) = False Then
                Dim sw As System.IO.FileStream = System.IO.File.Create(archivo)
                sw.Close()                                              'se cierra el archivo para salvaguardar la escritura de datos.
            End If
            lector.WriteLine(ConexionP)                      'Se escribe en el archivo 
            lector.WriteLine("PFSerial")                                       'Usando la propiedad WriteLine, una linea adicional
            lector.Close()
        Catch ex As Exception                                   'para manejar el error en caso que no se este en condiciones de escribir 
            MessageBox.Show(Err.Description)
        End Try
        Try
            Dim proceso As New Process()
            Dim FullPathName = System.IO.Path.GetFullPath(Application.StartupPath + "\" + "StPNPDLL.exe")
            proceso.StartInfo.FileName = FullPathName
            ' With shell execute the helper starts without this code waiting on it; Dispose only
            ' releases the Process object here.
            proceso.StartInfo.UseShellExecute = True
            proceso.StartInfo.RedirectStandardOutput = False
            proceso.Start()
            proceso.Dispose()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
        ' One-second delay before the read-back; the tick handler turns the timer off first, so it
        ' fires once per scan.
        Timer1.Interval = 1000
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads StPNPDLL.TXT line by line, skipping empty lines, so Text1 ends with the last non-empty
    ''' line. For example, if the file still holds what stPNPDLL wrote (the port, then PFSerial),
    ''' Text1 shows PFSerial. The file is then deleted so the next scan starts from nothing. The
    ''' button is re-enabled outside the Try, so it comes back even when reading fails.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Try
            Timer1.Enabled = False

            Dim Archivo As String = Application.StartupPath + "\" + "StPNPDLL.TXT"
            Dim Lector As New System.IO.StreamReader(Archivo)
            Dim Linea As String

            Text1.Text = Nothing
            Do While Lector.Peek <> -1
                Linea = Lector.ReadLine
                If String.IsNullOrEmpty(Linea) Then
                    Continue Do
                Else
                    Text1.Text = Linea
                End If
            Loop

            Lector.Close()

            If System.IO.File.Exists(Archivo) = True Then
                System.IO.File.Delete(Archivo)
            End If

        Catch ex As Exception
            MsgBox("Se presento un problema al leer el archivo: " & ex.Message, MsgBoxStyle.Critical, ":::Aprendamos de Programación:::")
        End Try
        CmdScanSerie.Enabled = True
    End Sub


    ''' <summary>
    ''' Fills the form from the CONTROL and IVA rows. Impresora "N" selects the Windows entry, and
    ''' "F" with a CONFIG_IMP code selects the matching fiscal model text; a code not listed leaves
    ''' Combo2 as it was. The codes here must match those set in Combo2_SelectedIndexChanged.
    ''' Assigning Checked on the option buttons and Check1 raises their CheckedChanged handlers when
    ''' the value changes, so ValidZebra and the NENTREGA/ConfTick columns are written as a side
    ''' effect of loading.
    ''' </summary>
    Public Sub Buscar()
        ' Combo3 shows the global Firmware before any query runs, so it is set even if the CONTROL
        ' read fails.
        Combo3.Text = Firmware
        Dim rs As Recordset = Rc
        ' rs was assigned from Rc just before this Open, so the reads below go through the same
        ' object that runs this query.
        Rc.Open("Select *FROM CONTROL", Cn)
        If Not rs.EOF Then
            Try
                If rs.Fields("Impresora").Value = "N" Then
                    Combo2.Text = "Impresora predeterminada de Windows"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "PF220" Then
                    Combo2.Text = "Impresora fiscal PNP PF-220"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "PF300" Then
                    Combo2.Text = "Impresora fiscal PNP PF-300"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "PP1F3" Then
                    Combo2.Text = "Impresora fiscal Aclas PP1F3"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "PFPP9" Then
                    Combo2.Text = "Impresora fiscal Aclas PP9"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "PF280" Then
                    Combo2.Text = "Impresora fiscal Bixolon SRP 280"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "PF350" Then
                    Combo2.Text = "Impresora fiscal Bixolon SRP 350"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "PF812" Then
                    Combo2.Text = "Impresora fiscal Bixolon SRP 812"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "M1120" Then
                    Combo2.Text = "Impresora fiscal OkiData ML 1120"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "H7000" Then
                    Combo2.Text = "Impresora fiscal StarMicronic HSP7000"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "HKA80" Then
                    Combo2.Text = "Impresora fiscal HKA HKA 80"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "HK112" Then
                    Combo2.Text = "Impresora fiscal HKA HKA 112"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "DT230" Then
                    Combo2.Text = "Impresora Dascom DT 230"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "D1125" Then
                    Combo2.Text = "Impresora fiscal Tally Dascom 1125"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "D1140" Then
                    Combo2.Text = "Impresora fiscal Tally Dascom DT1140"
                End If
                If rs.Fields("Impresora").Value = "F" And rs.Fields("CONFIG_IMP").Value = "P3100" Then
                    Combo2.Text = "Impresora fiscal Pantum P3100DL"
                End If

                If rs.Fields("ZEBRA").Value = "M" Then
                    OPC_Eti1.Checked = True
                End If
                If rs.Fields("ZEBRA").Value = "Z" Then
                    OPC_Eti2.Checked = True
                End If
                If rs.Fields("ZEBRA").Value = "G" Then
                    OPC_Eti3.Checked = True
                End If

                ' Port, SERIAL and COPIAS are copied only when not null, so a null field leaves
                ' the designer value in place.
                If Not IsDBNull(rs.Fields("Port").Value) Then
                    Combo1.Text = rs.Fields("Port").Value
                End If

                If Not IsDBNull(rs.Fields("SERIAL").Value) Then
                    Text1.Text = rs.Fields("SERIAL").Value
                End If

                If Not IsDBNull(rs.Fields("COPIAS").Value) Then
                    Text2.Text = rs.Fields("COPIAS").Value
                End If

            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
            '-----------------------------------------------
            Try

                ' NENTREGA has its own Try because unchecking Check1 drops the column; a missing
                ' field throws and the box stays unchecked.
                If Not IsDBNull(rs.Fields("NENTREGA").Value) Then
                    If rs.Fields("NENTREGA").Value = "x" Then
                        Check1.Checked = True
                    End If
                End If

            Catch ex As Exception
                Check1.Checked = False
            End Try

            '-----------------------------------------------
            Try

                ' Only "57", "75" and "80" map to texts; any other non-null value still shows
                ' Combo4 but leaves its text unchanged.
                If Not IsDBNull(rs.Fields("ConfTick").Value) Then

                    Combo4.Visible = True
                    If rs.Fields("ConfTick").Value = "57" Then
                        Combo4.Text = "Configurar Ticket a 57mm"
                    End If
                    If rs.Fields("ConfTick").Value = "75" Then
                        Combo4.Text = "Configurar Ticket a 75mm"
                    End If
                    If rs.Fields("ConfTick").Value = "80" Then
                        Combo4.Text = "Configurar Ticket a 80mm"
                    End If

                End If

            Catch ex As Exception
                ' A missing ConfTick column lands here, hiding Combo4 and clearing xConfTick.
                Check1.Checked = False
                Combo4.Visible = False
                xConfTick = Nothing
            End Try

        End If

        rs.Close()
        rs = Nothing

        'EL SIGUIENTE SCRIP ES PREVENTIVO SI ALGUN USUARIO TENGA VIEJA LA BASE DE DATOS QDC NO SE CIERRE EL SISTEMA, CUANDO NO ENCONTRO ESTE CAMPO AL INGRESAR

        Try

            ' The IVA read has its own Try with an empty Catch, so a missing IMP_IGTF column or a
            ' failed open leaves TextBox1 as the designer set it.
            Dim rsx As Recordset = Rc
            Rc.Open("Select *FROM IVA", Cn)
            If Not rsx.EOF Then
                If Not IsDBNull(rsx.Fields("IMP_IGTF").Value) Then
                    ' The stored number is shown with a percent sign, e.g. 3 becomes "3%", and
                    ' null shows "0%".
                    TextBox1.Text = rsx.Fields("IMP_IGTF").Value & "%"
                Else
                    TextBox1.Text = "0%"
                End If

                ' A value above zero locks the box, so the stored percentage can only be typed in
                ' while it is 0.
                If rsx.Fields("IMP_IGTF").Value > 0 Then
                    TextBox1.Enabled = False
                Else
                    TextBox1.Enabled = True
                End If

            End If
            rsx.Close()                    'Cerrando las conexion
            rsx = Nothing
        Catch ex As Exception

        End Try


        ' A hidden Check1 means ticket options are off: xNENTREGA is cleared and Combo4 hidden
        ' whatever was stored.
        If Check1.Visible = False Then
            xNENTREGA = ""
            Combo4.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Turns the chosen printer text into the globals Tpo_Imp ("N" for Windows, "F" for fiscal) and
    ''' the five-character CONFIG_IMP code that Upd_Act saves and Buscar maps back. Every control is
    ''' shown first; the Windows entry then hides them all and clears CONFIG_IMP. PF-220 and PF-300
    ''' keep the reprint and report groups visible but disabled, while the other fiscal models
    ''' enable them. Text that matches no branch keeps the previous Tpo_Imp and CONFIG_IMP.
    ''' </summary>
    Private Sub Combo2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Combo2.SelectedIndexChanged

        Label12.Visible = True
        Combo3.Visible = True
        Label6.Visible = True
        Label4.Visible = True
        Label3.Visible = True
        Combo1.Visible = True
        Text1.Visible = True
        CmdScanSerie.Visible = True
        grBoxFactura.Visible = True
        grBoxReporte.Visible = True

        If Combo2.Text = "Impresora predeterminada de Windows" Then
            CONFIG_IMP = ""
            Tpo_Imp = "N"
            Label12.Visible = False
            Combo3.Visible = False
            grBoxFactura.Enabled = False
            grBoxReporte.Enabled = False
            Label6.Visible = False
            Label4.Visible = False
            Label3.Visible = False
            Combo1.Visible = False
            Text1.Visible = False
            CmdScanSerie.Visible = False
            grBoxFactura.Visible = False
            grBoxReporte.Visible = False

        ElseIf Combo2.Text = "Impresora fiscal PNP PF-220" Then
            ' PF220 and PF300 are the two codes CmdScanSerie sends through the external StPNPDLL
            ' helper instead of the Tfhka object.
            Tpo_Imp = "F"
            CONFIG_IMP = "PF220"
            grBoxFactura.Enabled = False
            grBoxReporte.Enabled = False

        ElseIf Combo2.Text = "Impresora fiscal PNP PF-300" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "PF300"
            grBoxFactura.Enabled = False
            grBoxReporte.Enabled = False

        ElseIf Combo2.Text = "Impresora fiscal Aclas PP1F3" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "PP1F3"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal Aclas PP9" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "PFPP9"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal Bixolon SRP 280" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "PF280"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal Bixolon SRP 350" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "PF350"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal Bixolon SRP 812" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "PF812"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal OkiData ML 1120" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "M1120"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal StarMicronic HSP7000" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "H7000"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal HKA HKA 80" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "HKA80"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal HKA HKA 112" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "HK112"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora Dascom DT 230" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "DT230"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal Tally Dascom 1125" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "D1125"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal Tally Dascom DT1140" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "D1140"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        ElseIf Combo2.Text = "Impresora fiscal Pantum P3100DL" Then
            Tpo_Imp = "F"
            CONFIG_IMP = "P3100"
            grBoxFactura.Enabled = True
            grBoxReporte.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Runs sql on Cn with each value bound, in order, to the next ? mark as a Unicode string input
    ''' parameter. Nothing becomes an empty string, and the declared size is the text length but at
    ''' least 1, so "" is sent with size 1 and "COM3" with size 4. Errors from Execute are not
    ''' caught here; each caller decides whether to retry, alter the table or ignore them.
    ''' </summary>
    Private Sub EjecutarSQL(ByVal sql As String, ByVal ParamArray valores() As String)
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        For Each valor As String In valores
            Dim dato As String = If(valor, "")
            cmd.Parameters.Append(cmd.CreateParameter("", adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(1, dato.Length), dato))
        Next
        cmd.Execute()
    End Sub

    ''' <summary>
    ''' Saves copies, printer type, model code, label mode, port and serial to the CONTROL row of
    ''' branch innCod_Suc; the values must stay in the same order as the ? marks. CInt rounds the
    ''' Val result to even, so "2.6" is stored as 3 and "2.5" as 2, and xCopiDoc is given the same
    ''' count computed the same way.
    ''' </summary>
    Sub Upd_Act()

        ' Text2 should hold a whole number. Val reads empty or non-numeric text as 0 copies, so the
        ' other settings are still saved.
        EjecutarSQL("Update CONTROL set copias = ?, Impresora = ?, CONFIG_IMP= ?, ZEBRA = ?, PORT = ?, SERIAL = ? " & _
                   "Where Cod_Suc = ?", CStr(CInt(Val(Text2.Text))), Tpo_Imp, CONFIG_IMP, ValidZebra, Combo1.Text, Text1.Text, innCod_Suc)
        xCopiDoc = CInt(Val(Text2.Text))

    End Sub

    ''' <summary>
    ''' Every way of leaving the form (Escape, btSalir or the window's close box) ends here, so the
    ''' settings are saved however the form is closed.
    ''' </summary>
    Private Sub frmConfigPrint_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Upd_Act()
    End Sub

    Private Sub frmConfigPrint_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
        ' F12 is the only way in this form to unlock the printer model and firmware lists, which
        ' Load disables.
        If e.KeyCode = Keys.F12 Then
            Combo2.Enabled = True
            Combo3.Enabled = True
        End If
    End Sub

    Private Sub frmConfigPrint_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' The connection is set up before Buscar and before any handler runs a query.
        ConectADO()
        Combo2.Enabled = False
        Combo3.Enabled = False

        ' COM1 to COM100 are added before Buscar, so a stored port such as COM3 matches an item in
        ' the list.
        For x As Long = 1 To 100
            Combo1.Items.Add("COM" & x)
        Next

        Buscar()

    End Sub

    ''' <summary>
    ''' Checking writes NENTREGA 'x' and a blank ConfTick for this branch; if that update fails,
    ''' both columns are added to CONTROL and the update is tried again. Unchecking drops both
    ''' columns, so the stored ticket width is removed as well, and on the next load Buscar finds no
    ''' NENTREGA and leaves the box unchecked. Errors from the drops are ignored.
    ''' </summary>
    Private Sub Check1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles Check1.CheckedChanged

        If Check1.Checked = True Then
            Try
                EjecutarSQL("UPDATE CONTROL SET NENTREGA = 'x', ConfTick = '' WHERE COD_SUC = ?", innCod_Suc)
            Catch ex As Exception
                Cn.Execute("Alter Table CONTROL add NENTREGA nvarchar(1)")
                Cn.Execute("Alter Table CONTROL add ConfTick nvarchar(2)")
                EjecutarSQL("UPDATE CONTROL SET NENTREGA = 'x', ConfTick = ''  WHERE COD_SUC = ?", innCod_Suc)
            End Try

            xNENTREGA = "x"
            Combo4.Visible = True
            Combo4.Text = Nothing
            xConfTick = Nothing

        ElseIf Check1.Checked = False Then
            Try
                Cn.Execute("Alter Table CONTROL drop column NENTREGA")
                Cn.Execute("Alter Table CONTROL drop column ConfTick")
            Catch ex As Exception

            End Try
            xNENTREGA = Nothing
            xConfTick = Nothing
            Combo4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Fills Text1 with the printer's registered machine number. PF-220 and PF-300 go through
    ''' stPNPDLL and Timer1. Other models open the port in ConexionP through the Tfhka object, check
    ''' that the printer answers, and read the number from the S1 status data. The port is closed
    ''' after both the normal path and an exception, so the next command can open it again.
    ''' </summary>
    Private Sub CmdScanSerie_Click(sender As System.Object, e As System.EventArgs) Handles CmdScanSerie.Click

        Text1.Text = Nothing
        If CONFIG_IMP = "PF220" Or CONFIG_IMP = "PF300" Then
            stPNPDLL()
        Else

            localizador = "abrir"
            Try
                Respuesta = Impresora.OpenFpCtrl(ConexionP)
                If Respuesta = True Then
                    Respuesta = Impresora.CheckFPrinter()
                    If Respuesta = True Then
                        ReporteS1 = Impresora.GetS1PrinterData()
                        Text1.Text = ReporteS1.RegisteredMachineNumber
                        localizador = "cerrar"
                    Else
                        MsgBox(My.Resources.texto.offline, MsgBoxStyle.Critical)
                        Text1.Text = Nothing
                    End If
                Else
                    MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
                    Text1.Text = Nothing
                End If
                Impresora.CloseFpCtrl()
            Catch ex As Exception
                Impresora.CloseFpCtrl()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' ConexionP is the shared port name used by every fiscal call in this form and written to the
    ''' helper file by stPNPDLL.
    ''' </summary>
    Private Sub Combo1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        ConexionP = Combo1.Text
    End Sub

    ''' <summary>
    ''' Writes FirmVer into every CONTROL row, since the update has no branch filter, and copies the
    ''' choice to the global Firmware. If the update fails, the column is added as nvarchar(6) and
    ''' the update is run again.
    ''' </summary>
    Private Sub Combo3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles Combo3.SelectedIndexChanged
        Try
            EjecutarSQL("Update CONTROL set FirmVer = ?", Combo3.Text)
            Firmware = Combo3.Text
        Catch ex As Exception
            Cn.Execute("Alter Table CONTROL add FirmVer nvarchar(6)")
            EjecutarSQL("Update CONTROL set FirmVer = ?", Combo3.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Adds an audit row with the form caption as PROCESO, 'Utilidades' as ACCION, today's short
    ''' date, the time as HH:mm:ss and the user as code-dash-name. Close then raises FormClosed, so
    ''' the audit row is written before Upd_Act saves. Only this button writes the audit row;
    ''' leaving with Escape does not.
    ''' </summary>
    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        EjecutarSQL("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'Utilidades',null,null,null,null,null,null,null, ?, ?, ?)", Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Mode "M": ZEBRA is probed by opening it; if it exists it is closed and dropped, and if it is
    ''' missing the Open throws and nothing else runs. The handler does not test Checked, so it also
    ''' runs when the option is cleared.
    ''' </summary>
    Private Sub OPC_Eti1_CheckedChanged(sender As Object, e As EventArgs) Handles OPC_Eti1.CheckedChanged

        ValidZebra = "M"

        Try
            Rs.Open("SELECT *FROM ZEBRA", Cn)
            Rs.Close()
            Cn.Execute("Drop Table ZEBRA")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mode "Z" handles the ZEBRA table the same way as mode "M": it is dropped if present.
    ''' </summary>
    Private Sub OPC_Eti2_CheckedChanged(sender As Object, e As EventArgs) Handles OPC_Eti2.CheckedChanged

        ValidZebra = "Z"

        Try
            Rs.Open("SELECT *FROM ZEBRA", Cn)
            Rs.Close()
            Cn.Execute("Drop Table ZEBRA")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' "G" is the only mode that keeps a ZEBRA table; when the probe fails, the table is created
    ''' with the columns below.
    ''' </summary>
    Private Sub OPC_Eti3_CheckedChanged(sender As Object, e As EventArgs) Handles OPC_Eti3.CheckedChanged

        ValidZebra = "G"

        Try
            Rs.Open("Select *From ZEBRA", Cn)
            Rs.Close()
        Catch ex As Exception
            Cn.Execute("CREATE TABLE zebra (COD_SUC nVARCHAR(05) ," & _
                                           "Cod_Arti  varchar(15) ," & _
                                           "Des_Arti  varchar(100) ," & _
                                           "Almacen   varchar(03) ," & _
                                           "Fecha     varchar(10) ," & _
                                           "Precio    varchar(13) ," & _
                                           "IVA       varchar(13) ," & _
                                           "Monto     varchar(13) ," & _
                                           "DesPrea   varchar(15) ," & _
                                           "DesPreb   varchar(15) ," & _
                                           "DesPrec   varchar(15) )")
        End Try

    End Sub

    ''' <summary>
    ''' Sends a raw reprint command for an invoice range: "RF" followed by the start and end
    ''' numbers, each zero-padded to seven digits. For example, 15 and 20 give RF00000150000020.
    ''' Convert.ToInt32 rounds the numeric box values. On any exception the port is closed and the
    ''' puertocerrado message is shown.
    ''' </summary>
    Private Sub cmdPrintFact_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrintFact.Click

        Try
            Respuesta = Impresora.OpenFpCtrl(ConexionP)
            If Respuesta = True Then
                Respuesta = Impresora.CheckFPrinter()       '- Verifica si la impresora está en línea 
                If Respuesta = True Then
                    Dim xIniRawF As Int32 = Convert.ToInt32(rimpFacIni.Value)               'Guardando el numero de Factura Inicial
                    Dim xFinRawF As Int32 = Convert.ToInt32(rimpFacFin.Value)               'Guardando el numero de Factura Final
                    Dim cmd As String = "RF" & xIniRawF.ToString("D7") & xFinRawF.ToString("D7")

                    Respuesta = Impresora.SendCmd(cmd)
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
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same open, check and close steps as cmdPrintFact, but asks for the Z reports
    ''' between the two numeric boxes; Int drops any fraction of their values.
    ''' </summary>
    Private Sub cmdPrintZReport_Click(sender As System.Object, e As System.EventArgs) Handles cmdPrintZReport.Click

        Try
            Respuesta = Impresora.OpenFpCtrl(ConexionP)
            If Respuesta = True Then
                Respuesta = Impresora.CheckFPrinter()       '- Verifica si la impresora está en línea 
                If Respuesta = True Then
                    Impresora.PrintZReport(Int(NImpIni.Value), Int(NImpFin.Value))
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
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Strips the percent sign and derives the padded T_IGTF form. For example, "16%" gives "16"
    ''' and "1600", and "3%" gives "3" and "0300". Both are written to every IVA row. This only runs
    ''' when sIGTF has a value: a Nothing or empty sIGTF compares equal to Nothing, so the message
    ''' is shown instead. Database errors are swallowed.
    ''' </summary>
    Private Sub TextBox1_Validated(sender As Object, e As EventArgs) Handles TextBox1.Validated
        Dim sRemplazar As String        'porcentaje sin simbolo%
        Dim sRemplazar2 As String       'Porcentaje con (.00 al final)
        Try
            If sIGTF <> Nothing Then
                sRemplazar = Replace(TextBox1.Text, "%", "")
                If Len(sRemplazar) >= 2 Then
                    sRemplazar2 = sRemplazar & "00"
                ElseIf Len(sRemplazar) = 1 Then
                    sRemplazar2 = "0" & sRemplazar & "00"
                End If

                EjecutarSQL("Update IVA set IMP_IGTF = ?, T_IGTF = ?", sRemplazar, sRemplazar2)

            Else
                MsgBox("Esta opción no se encuentra habilitada, diríjase a configuración de sistema y habilite: [condición de agente de percepción del IGTF]", MsgBoxStyle.Information)
                Exit Sub
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Maps the chosen width to "57", "75" or "80" and empty text to Nothing; any other text keeps
    ''' the previous xConfTick. The value is saved for this branch, with Nothing stored as an empty
    ''' string by EjecutarSQL. Errors are ignored, for example when unchecking Check1 has dropped
    ''' the ConfTick column.
    ''' </summary>
    Private Sub Combo4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo4.SelectedIndexChanged
        If Combo4.Text = "" Then
            xConfTick = Nothing
        End If
        If Combo4.Text = "Configurar Ticket a 57mm" Then
            xConfTick = "57"
        End If
        If Combo4.Text = "Configurar Ticket a 75mm" Then
            xConfTick = "75"
        End If
        If Combo4.Text = "Configurar Ticket a 80mm" Then
            xConfTick = "80"
        End If

        Try
            EjecutarSQL("Update CONTROL set ConfTick = ? Where COD_SUC = ?", xConfTick, innCod_Suc)
        Catch ex As Exception

        End Try

    End Sub
End Class
