Imports System.IO

''' <summary>
''' 001's setup as a user runs it: Form1 (server, instance, database) → Form2 (company, licence,
''' CrFile.dsn) → Form3 (fiscal settings). Form3's save ends its process with End, so the setup
''' runs in a child process of this test assembly (Main "instalar") on its own data folder.
''' </summary>
Public Module Instalacion
    Public Const Instancia As String = "SQLEXPRESS"

    Public ReadOnly Property Bin As String
        Get
            Return Path.GetDirectoryName(New Uri(GetType(Instalacion).Assembly.CodeBase).LocalPath)
        End Get
    End Property

    ''' <summary>A new data folder for the SQL Server stand-in, set up by 001; returns the folder.</summary>
    Public Function NuevaEmpresa(Optional conIGTF As Boolean = False) As String
        Dim datos = Path.Combine(Path.GetTempPath(), "brimetia-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(datos)
        Hijo("instalar" & If(conIGTF, " igtf", ""), datos)
        Environment.SetEnvironmentVariable("SQLSERVER_DATA", datos)
        Return datos
    End Function

    ''' <summary>
    ''' 001's Form3 opened again on the company of the current data folder, as a user re-runs the setup: the step
    ''' named (a Shared Sub of RegistroTests taking the form), if any, acts on the loaded form, then Finalizar saves.
    ''' </summary>
    Public Sub Fiscal(Optional paso As String = Nothing)
        Hijo("fiscal" & If(paso Is Nothing, "", " " & paso), Environment.GetEnvironmentVariable("SQLSERVER_DATA"))
    End Sub

    ''' <summary>This assembly's Main in a child process on the data folder given; fails unless it ends with 0 (001's End).</summary>
    Private Sub Hijo(argumentos As String, datos As String)
        Dim inicio As New ProcessStartInfo("mono", """" & Path.Combine(Bin, "BRIMETIA.Tests.exe") & """ " & argumentos) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        inicio.EnvironmentVariables("SQLSERVER_DATA") = datos
        inicio.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p = Process.Start(inicio)
            Dim salida = p.StandardOutput.ReadToEndAsync()
            Dim errores = p.StandardError.ReadToEnd()
            If Not p.WaitForExit(180000) Then p.Kill() : Throw New TimeoutException("001 no terminó")
            If p.ExitCode <> 0 Then Throw New Exception("001 terminó con " & p.ExitCode & ": " & salida.Result & errores)
        End Using
    End Sub

    ''' <summary>First column of the first row of a query on the company database (or master); Nothing when no row.</summary>
    Public Function Valor(sql As String, Optional base As String = "RALLELIA") As Object
        Dim cn As New ADODB.Connection With {.ConnectionString = "driver={SQL Server};server=" & Environment.MachineName & "\" & Instancia & ";uid=sa;pwd=clave;database=" & base}
        cn.Open()
        Dim rs As New ADODB.Recordset
        rs.Open(sql, cn)
        Valor = If(rs.EOF, Nothing, rs.Fields(0).Value)
        rs.Close()
        cn.Close()
    End Function

    ''' <summary>The child process: drives 001's three forms and ends with Form3's End ("fiscal": Form3 alone, see Fiscal).</summary>
    Function Main(args As String()) As Integer
        If args.Length = 0 OrElse (args(0) <> "instalar" AndAlso args(0) <> "fiscal") Then Return 2
        Dim cajas As New MsgBoxes
        If args(0) = "fiscal" Then
            ' What Form1 leaves in vGlobal for the installed company.
            RegistroBrimetia.vGlobal.Server = Environment.MachineName : RegistroBrimetia.vGlobal.Instance = Instancia
            RegistroBrimetia.vGlobal.User = "sa" : RegistroBrimetia.vGlobal.Password = "clave" : RegistroBrimetia.vGlobal.Database = "RALLELIA"
            Dim fiscal = RegistroBrimetia.My.MyProject.Forms.Form3
            fiscal.Show()
            If args.Length > 1 Then GetType(RegistroTests).GetMethod(args(1)).Invoke(Nothing, {fiscal})
            fiscal.Button1.PerformClick()
            Console.Error.WriteLine(String.Join(" | ", cajas.Textos))
            Return 3
        End If
        Dim f1 = RegistroBrimetia.My.MyProject.Forms.Form1
        f1.Show()
        f1.TextBox1.Text = "sa" : f1.TextBox3.Text = "clave" : f1.TextBox4.Text = Instancia : f1.TextBox5.Text = "RALLELIA"
        f1.Button1.PerformClick()
        Dim f2 = RegistroBrimetia.My.MyProject.Forms.Form2
        f2.TextBox1.Text = "001" : f2.TextBox2.Text = "001" : f2.TextBox3.Text = "ÓPTICA DEMO C.A."
        f2.TextBox4.Text = "J-12345678-9" : f2.TextBox5.Text = "AV. PRINCIPAL" : f2.TextBox6.Text = "0212-5550000" : f2.TextBox8.Text = "CARACAS"
        f2.Button1.PerformClick()
        Dim f3 = RegistroBrimetia.My.MyProject.Forms.Form3
        f3.RadioButton1.Checked = True : f3.Combo2.Text = "Impresora fiscal HKA HKA 80"
        f3.TextBox6.Text = "16"
        f3.CheckBox1.Checked = args.Contains("igtf") : f3.TextBox5.Text = If(f3.CheckBox1.Checked, "3", "")
        f3.Button1.PerformClick()
        Console.Error.WriteLine(String.Join(" | ", cajas.Textos))
        Return 3
    End Function
End Module
