' Shows a startup splash form that loads connection settings from the CrFile.dsn file, connects,
' checks the license and then hands off to frmLoginAcceso. On load it parses the DSN file into
' shared globals, calls ConectADO, then runs Security, which reads the license status through the
' Sec connection and may end the process. After that it fixes the thread culture and starts a 2.5
' second timer. The timer, a click or the Enter key opens the login form and closes this one;
' Escape closes it without opening the login form.
Imports System.Windows.Forms
Imports ADODB
Imports System.IO

Public Class frmPresentacion

#Region "LIBRERIA DE FUNCIONES"
    ''' <summary>
    ''' Scans the DSN file line by line, and the first line with each wanted prefix wins, because
    ''' each flag is cleared on its first match. Blank lines are skipped. Any read error is shown in
    ''' a message box and the remaining values keep whatever they already hold.
    ''' </summary>
    Public Sub AbreDSNConexin()
        Dim CadLinea As String = ""
        Dim nLen As Long, flagPass As Boolean, nPosi As Long

        Dim flagServidor As Boolean, flagInstancia As Boolean, flagUser As Boolean
        flagServidor = True
        flagInstancia = True
        flagUser = True
        flagPass = True
        Dim nTamServer As Long = 0

        Try
            Dim nomArchivo As String = (Application.StartupPath & "\") & "CrFile.dsn"
            Dim lector As New StreamReader(nomArchivo)
            NomServer = Nothing
            Do While lector.Peek <> -1
                CadLinea = lector.ReadLine()
                ''SI LEE UNA LINEA VACIA (ENTER) NO HACE NADA, PASA A SIGUIENTE LECTURA'''''
                If String.IsNullOrEmpty(CadLinea) Then
                Else
                    If flagServidor Then
                        nLen = Len(CadLinea)
                        NomServer = Mid(CadLinea, 1, 4)
                        If NomServer = "WSID" Then
                            ' Only the last pass counts: Mid(line, 6, nLen) returns the rest of
                            ' the line after "WSID=". For example, "WSID=PC01" gives "PC01".
                            For nPosi = 1 To nLen
                                NomServer = Mid(CadLinea, 6, nPosi)
                            Next
                            flagServidor = False
                        End If
                    End If
                    If flagInstancia Then
                        nLen = Len(CadLinea)
                        cInstanciaSQL = Mid(CadLinea, 1, 6)
                        If cInstanciaSQL = "SERVER" Then
                            ' The offset skips "SERVER=" (7 characters), then the server name,
                            ' then one separator, so the value starts at name length + 9. With
                            ' NomServer "PC01", "SERVER=PC01\SQLEXPRESS" gives "SQLEXPRESS" from
                            ' position 13. This relies on the WSID line coming before the SERVER
                            ' line.
                            nTamServer = NomServer.Length + 9
                            For nPosi = 1 To nLen
                                cInstanciaSQL = Mid(CadLinea, nTamServer, nPosi)
                            Next
                            flagInstancia = False
                        End If
                    End If
                    If flagUser Then
                        nLen = Len(CadLinea)
                        cUserConexion = Mid(CadLinea, 1, 3)
                        If cUserConexion = "UID" Then
                            For nPosi = 1 To nLen
                                ' Takes the text after "UID=" from position 5.
                                cUserConexion = Mid(CadLinea, 5, nPosi)
                            Next
                            flagUser = False
                        End If
                    End If
                    If flagPass Then
                        nLen = Len(CadLinea)
                        cUserPassword = Mid(CadLinea, 1, 3)
                        ' The prefix check is an exact, case-sensitive match on "PWd". The value
                        ' is then taken after "PWd=".
                        If cUserPassword = "PWd" Then
                            For nPosi = 1 To nLen
                                cUserPassword = Mid(CadLinea, 5, nPosi)
                            Next
                            flagPass = False
                        End If
                    End If
                End If
            Loop
            lector.Close()
        Catch ex As Exception
            MsgBox("Se presento un problema al leer el archivo: " & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "")
        End Try
    End Sub


    ''' <summary>
    ''' Loads the first row of the license table into globals, labels the form by its status code
    ''' and counts demo rows. A failed query only shows a warning, and execution goes on to the
    ''' checks below.
    ''' </summary>
    Public Sub Security()
        Dim NroRestantes As Integer


        Try
            Dim Rst As Recordset
            Rst = Rs
            Rst.Open("Select *from spt_fallback_dbs", Sec)

            If Rst.EOF = False Then
                IdRegisttrValite = Rst.Fields!xsereg.Value
                IdLicenciaValite = Rst.Fields!xserlic.Value
                ValidAcceso = Rst.Fields!xsersta.Value
            End If
            Rst.Close()
            Rst = Nothing

        Catch ex As Exception
            MsgBox("Infracción de uso de licencia", MsgBoxStyle.Exclamation)
        End Try


        ' With no license number read, the user is told and End stops the whole application.
        If IdLicenciaValite = Nothing Then

            MsgBox("No se registro una licencia valida comuniquese con su proveedor de software")
            End

        End If
        If ValidAcceso = "D" Then
            Label4.Text = "Licencia Demo Nro. " & IdLicenciaValite
        ElseIf ValidAcceso = "O" Then
            Label4.Text = "Licencia Nro. " & IdLicenciaValite
        ElseIf ValidAcceso = "C" Then
            MsgBox("Demo caduco solicite activación", MsgBoxStyle.Information)

            Label4.Text = "Licencia Infringida Nro. " & IdLicenciaValite
        End If

        Dim _RsDemo As Recordset = Rs
        _RsDemo.Open("Select Count(xserdemodate) from spt_fallback_demo", Sec)
        ' Remaining demo uses are 15 minus the row count. For example, 12 rows leave 3.
        NroRestantes = 15 - _RsDemo.Fields(0).Value
        If NroRestantes <= 0 Then
        End If

        _RsDemo.Close()
        _RsDemo = Nothing

    End Sub

#End Region

#Region "EVENTOS DEL FORMULARIO"

    Private Sub frmPresentacion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        frmLoginAcceso.Show()
        Me.Hide()
        Me.Close()
    End Sub


    Private Sub frmPresentacion_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.Enter Then
            frmLoginAcceso.Show()
            Me.Hide()
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' The DSN values are read before ConectADO, and Security runs after it because it opens
    ''' recordsets on Sec.
    ''' </summary>
    Private Sub frmPresentacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call AbreDSNConexin()
        ConectADO()
        Text = My.Application.Info.ProductName
        Call Security()

        ' Uses Spanish culture but with dot decimals and comma grouping, so 1234.5 formats as
        ' "1,234.5". Dates use the short pattern day/month/year.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("es-ES")
        System.Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.ShortDatePattern = "dd/MM/yyyy"
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = "."
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyGroupSeparator = ","
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = "."
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberGroupSeparator = ","

        Timer1.Interval = 2500
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The timer is disabled first so it cannot fire again. Any exception during the switch
            ' to the login form is ignored.
            Timer1.Enabled = False
            frmLoginAcceso.Show()
            Me.Hide()
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


#End Region

End Class
