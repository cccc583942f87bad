' Prepares the SQL Server database the program works in: Form1 collects server, instance, login
' and database name, and ConectionSTRING opens Cn on master and then MiBase on the chosen
' database, creating that database through Cn when MiBase cannot open it. Button1_Click runs that
' step, copies the entered values into vGlobal, counts the tables already in the database through
' Cn and, when the count is zero and Procede is True, calls CreateTables. CreateTables runs a
' fixed series of CREATE TABLE methods on MiBase, each catching its own error so one failed table
' does not stop the rest, and then shows Form2. MiBase must be open before CreateTables runs, and
' Procede, which in this form only ConectionSTRING sets, gates everything after the connection
' attempt.
Imports ADODB
Public Class Form1
    ''' <summary>
    ''' Connection to the master database of the chosen instance. It runs CREATE DATABASE and the
    ''' table count, because both must work before the target database can be opened.
    ''' ConectionSTRING replaces it with a new object on every call.
    ''' </summary>
    Public Cn As Connection
    ''' <summary>
    ''' Connection opened on the database named in TextBox5. Every CREATE TABLE method executes on
    ''' it, so those methods depend on ConectionSTRING having opened it, either directly or after
    ''' creating the database.
    ''' </summary>
    Public MiBase As Connection
    ''' <summary>
    ''' Recordset used by Button1_Click for the table count. It is recreated before each use and
    ''' closed after reading, so it holds no open rows between clicks.
    ''' </summary>
    Public Rs As New Recordset
    ''' <summary>
    ''' Result of the last ConectionSTRING call: True when Cn opened and either MiBase opened or the
    ''' database was created. Button1_Click reads it to decide whether to build tables and move on
    ''' to Form2. It is not reset when ConectionSTRING starts, but the Finally after the first Open
    ''' overwrites it whenever Cn ends closed.
    ''' </summary>
    Public Procede As Boolean
    ''' <summary>
    ''' Builds the same ODBC connection string three times, differing only in the database keyword,
    ''' from the server (TextBox2), the instance, the user (TextBox1), the password (TextBox3) and
    ''' the database (TextBox5). It opens Cn on master and then tries MiBase. A failed MiBase open
    ''' leads to CREATE DATABASE on Cn and a second MiBase open. Errors are shown in message boxes
    ''' and hide Label7 instead of propagating, so callers learn the outcome only through Procede.
    ''' </summary>
    Sub ConectionSTRING()
        ' Set True only when this call ran a successful CREATE DATABASE. It selects the second
        ' MiBase open below and the Conexion Creada message.
        Dim NewBase As Boolean = False
        ' With Windows Authentication, Trusted_Connection=yes has the driver log in as the Windows
        ' user and ignore the user and password written into each string.
        Dim Trusted As String = If(ComboBox2.Text = "Windows Authentication", ";Trusted_Connection=yes", "")
        ' Fresh Connection objects on every call, so a second click of Button1 starts from new,
        ' closed connections rather than from the objects of a previous attempt.
        Cn = New Connection
        MiBase = New Connection

        ' The instance comes from the combo box and falls back to TextBox4, which Form1_Load shows
        ' when the registry lists no instance. In VB, comparing a String with Nothing using = is
        ' also True for an empty string, so a blank ComboBox1 (Text = "") still triggers the
        ' fallback. With ComboBox1 blank and TextBox4 holding SQLEXPRESS, Instance becomes
        ' SQLEXPRESS.
        vGlobal.Instance = ComboBox1.Text
        If vGlobal.Instance = Nothing Then
            vGlobal.Instance = TextBox4.Text
        End If

        Try
            ' With TextBox2 = PC01, instance SQLEXPRESS and user sa, the server part reads
            ' server=PC01\SQLEXPRESS and the database part reads database=master. The backslash is
            ' always inserted between the two, and every value goes into the string exactly as
            ' typed.
            Cn.ConnectionString = "driver={SQL Server};server=" & TextBox2.Text & "\" & vGlobal.Instance & ";uid=" & TextBox1.Text & ";pwd=" & TextBox3.Text & ";database=master" & Trusted
            ' CommandTimeout is in seconds and limits statements run through Cn.Execute, such as
            ' CREATE DATABASE. It does not limit how long Open waits; ADO controls that with
            ' ConnectionTimeout.
            Cn.CommandTimeout = 30
            ' Opening master first tests the server, instance and credentials before anything
            ' touches the target database. As a result, a failure of the later MiBase open, and
            ' only that failure, is read as a missing database.
            Cn.Open()
            Procede = True
        Catch ex As Exception
            ' Shows the driver's error text and hides the Label7 indicator that Button1_Click made
            ' visible. Procede is settled in the Finally below, not here.
            MessageBox.Show(ex.Message)
            Label7.Visible = False
        Finally
            ' Finally runs on both paths, so after this block Procede is True exactly when Cn is
            ' open: it is set True after a successful Open and forced False when Open threw and Cn
            ' stayed closed.
            If Cn.State = ADODB.ObjectStateEnum.adStateClosed Then
                Procede = False
            End If
        End Try


        ' A failed database open is treated as a missing database only when master is reachable.
        ' When Cn failed, neither the MiBase open nor CREATE DATABASE is attempted.
        If Procede = True Then
            Try
                ' Same string as Cn apart from database=, so MiBase reaches the target database
                ' with the same server, instance, login and Trusted suffix.
                MiBase.ConnectionString = "driver={SQL Server};server=" & TextBox2.Text & "\" & vGlobal.Instance & ";uid=" & TextBox1.Text & ";pwd=" & TextBox3.Text & ";database=" & TextBox5.Text & Trusted
                MiBase.CommandTimeout = 30
                MiBase.Open()
                ' Keeps NewBase False on the direct-open path, so for an existing database the
                ' second open below is skipped and no "created" message appears.
                NewBase = False
            Catch ex As Exception
                ' A failed open of MiBase is taken to mean the database does not exist yet. The
                ' name goes in square brackets with each ] doubled, so Ventas]2 becomes
                ' [Ventas]]2] and stays one identifier. The statement runs on Cn because there is
                ' no database yet to connect to. If it fails too, as when the database exists but
                ' the login cannot open it, both errors are shown and the attempt ends as failed.
                Try
                    Cn.Execute("CREATE DATABASE [" & TextBox5.Text.Replace("]", "]]") & "]")
                    NewBase = True
                Catch exc As Exception
                    MessageBox.Show(ex.Message & vbCrLf & exc.Message)
                    Label7.Visible = False
                    Procede = False
                End Try
            End Try
        End If

        ' This pause runs on every call, whatever happened above, and blocks the UI thread for one
        ' second. On the NewBase path it sits between CREATE DATABASE and the reopening of MiBase.
        System.Threading.Thread.Sleep(1000)
        ' Reached only after CREATE DATABASE succeeded. MiBase is opened again on the database
        ' that now exists, so CreateTables has a connection to run on.
        If NewBase = True Then
            Try
                ' Rebuilds the string used by the first MiBase attempt. Assigning ConnectionString
                ' works here because the failed Open left MiBase closed.
                MiBase.ConnectionString = "driver={SQL Server};server=" & TextBox2.Text & "\" & vGlobal.Instance & ";uid=" & TextBox1.Text & ";pwd=" & TextBox3.Text & ";database=" & TextBox5.Text & Trusted
                MiBase.CommandTimeout = 30
                MiBase.Open()
                ' The confirmation appears only after the reopen succeeds, because an exception
                ' from Open jumps past it to the Catch.
                MsgBox("Conexion Creada")
                ' On this path Procede already holds the True from the Cn block. The assignment
                ' restates it once MiBase is actually open.
                Procede = True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Label7.Visible = False
            Finally
                ' The test is on Cn, which is open on this path, so Procede does not change here.
                ' After a failed reopen it keeps the True from the first block, and only the
                ' message and the hidden Label7 report the failure.
                If Cn.State = ADODB.ObjectStateEnum.adStateClosed Then
                    Procede = False
                End If
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Runs each CREATE TABLE method in turn on MiBase. Every method traps its own exception, so
    ''' the sequence always reaches the end: a table that fails, for example because it already
    ''' exists, produces a message box or nothing, and the next table is still tried. No statement
    ''' declares keys or foreign keys, so the call order only decides the order of any error
    ''' messages.
    ''' </summary>
    Public Sub CreateTables()
        ' Each table is created by its own statement, with no transaction. If the run stops
        ' midway, the database keeps the tables already made. Because Button1_Click counts tables
        ' before calling this method, a later click sees a count above zero and skips the whole
        ' method.
        TABLEACCESO()
        TABLEACUSCOMP()
        TABLEAJUSTE()
        TABLEASISTEN()
        TABLEASISTEN_1()
        TABLECARGO()
        ' Several methods in this list have empty Catch blocks, so their failures show nothing
        ' while the others show ex.Message: TABLECARGO_1, TABLECTANC, TABLEDEPOSITOS,
        ' TABLEGEMPRESA, TABLEITTRANS, TABLEPARCHEQ, TABLESIPEDPRE, TABLESUCTA, TABLESUCTA_1,
        ' TABLESUVEHI and TABLEZEBRA.
        TABLECARGO_1()
        TABLECARGOS()
        TABLECLAVE()
        TABLECLIENTES()
        TABLECODIFICA()
        TABLECOMISION()
        TABLECONTEO()
        TABLECONTROL()
        TABLECORTEFINAN()
        TABLECOSTO()
        TABLECTANC()
        TABLECTAPAG()
        TABLECTAPAG_1()
        TABLED317668553()
        TABLEDATOCLIE()
        TABLEDBBACKUP()
        TABLEDEPOSITOS()
        TABLEDEVOLUC()
        TABLEDIVISA()
        TABLEEdoCtaLBan()
        TABLEEMPL()
        TABLEFECHA()
        TABLEGEMPRESA()
        TABLEHIDEV_0()
        TABLEHIDEV_1()
        TABLEINVHIS()
        TABLEINVTRA()
        TABLEITCAJA()
        TABLEITTRANS()
        TABLEIVA()
        TABLEMONTAJE()
        TABLENCPED()
        TABLENCPEDC()
        TABLENCPEDS()
        TABLENOM_CATE()
        TABLEORIREPE()
        TABLEPAGOS()
        TABLEPARCHEQ()
        TABLEPRECIOS()
        TABLEPRODUCTO()
        TABLEPROF_CLI()
        TABLEPROVEEDO()
        TABLERESPCONTEO()
        TABLES317668553()
        TABLESALIDA()
        TABLESALIDA_1()
        TABLESALIDAS()
        TABLESICAURE()
        TABLESIMOTIVO()
        TABLESIPED()
        TABLESIPED_NE()
        TABLESIPEDC()
        TABLESIPEDPRE()
        TABLESIPEDS()
        TABLESISUC()
        TABLESOBRES()
        TABLESUBAN()
        TABLESUCAJ()
        TABLESUCONNOC()
        TABLESUCTA()
        TABLESUCTA_1()
        TABLESUDESSO1()
        TABLESUDESSOB()
        TABLESUFAC()
        TABLESUFAC_1()
        TABLESUMON()
        TABLESUNOC()
        TABLESUNOC_1()
        TABLESUNOD()
        TABLESUNOD_1()
        TABLESUORD()
        TABLESUORD_1()
        TABLESUPAG()
        TABLESUPRE()
        TABLESUPRE_1()
        TABLESURET()
        TABLESUTAR()
        TABLESUTCT()
        TABLESUVEHI()
        TABLETABCAUSA()
        TABLETASACAM()
        TABLETEMP()
        TABLETIPOPRO()
        TABLEUBICA()
        TABLEVENCOM()
        TABLEVENHIS()
        TABLEVENTEMP()
        TABLEZEBRA()
        ' These last calls also reach methods with empty Catch blocks, so a failure of
        ' CONFIGFISCAL, either cuadremoneda table or HISIGTF leaves no message at all.
        TABLECONFIGFISCAL()
        TABLECUADREMONEDA()
        TABLECUADREMONEDA_1()
        TABLEHISIGTF()

        ' Hides the working indicator and opens Form2 once the last table has been tried, whether
        ' or not any CREATE TABLE failed. Button1_Click also calls Form2.Show right after this
        ' method returns.
        Label7.Visible = False
        Form2.Show()
    End Sub
    ''' <summary>
    ''' End stops the whole process, so closing Form1 with its close box also closes Form2 and every
    ''' other open form. Button1_Click keeps Form1 alive by hiding it, so this handler does not fire
    ''' on the normal path.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
    ''' <summary>
    ''' Fills ComboBox1 with the SQL Server instances registered on this machine, switches to a
    ''' free-text instance box when there are none, and presets the authentication mode, the server
    ''' type and the server name.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox4.Visible = False : Label7.Visible = False
        ' The 64-bit registry view is requested explicitly, so a 32-bit build still reads the
        ' native key where 64-bit SQL Server registers its instances instead of being redirected
        ' to WOW6432Node.
        Dim localServerRegistry As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(Microsoft.Win32.RegistryHive.LocalMachine, Microsoft.Win32.RegistryView.Registry64)
        ' Under this key each value name is an instance name, such as MSSQLSERVER for a default
        ' instance or SQLEXPRESS for a named one. OpenSubKey returns Nothing when the key does not
        ' exist, and the next test handles that case.
        Dim instances As Microsoft.Win32.RegistryKey = localServerRegistry.OpenSubKey("SOFTWARE\Microsoft\Microsoft SQL Server\Instance Names\SQL")
        If Not instances Is Nothing Then
            For Each reg As String In instances.GetValueNames()
                ComboBox1.Items.Add(reg)
                ' Only the first value name becomes the preselected instance; the rest are just
                ' listed. With values SQLEXPRESS and DEV, the combo starts on SQLEXPRESS.
                If (ComboBox1.Text = Nothing) Then ComboBox1.Text = reg
            Next
        End If
        ' In a single-line If, every colon-separated statement after Then belongs to the
        ' condition. Both showing TextBox4 and hiding ComboBox1 therefore happen only when no
        ' instance was found.
        If ComboBox1.Text = Nothing Then TextBox4.Visible = True : ComboBox1.Visible = False

        ' Starts with SQL Server authentication, the mode in which ConectionSTRING adds no
        ' Trusted_Connection and the typed user and password are used to log in.
        ComboBox2.Text = "SQL Server Authentication" : ComboBox3.Text = "Database Engine"
        ' My.Computer.Name is the local machine name, so the default server is this computer.
        ' ConectionSTRING appends a backslash and the instance to it.
        TextBox2.Text = My.Computer.Name

    End Sub
    ''' <summary>
    ''' Runs the whole registration: connect to or create the database, record the settings in
    ''' vGlobal, count the existing tables, create them when there are none, then hand over to
    ''' Form2. Apart from copying the settings and trying the count, nothing after ConectionSTRING
    ''' happens unless Procede is True.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' DoEvents lets the form repaint, so Label7 actually appears before the blocking
        ' connection work and the one-second sleep begin.
        Label7.Visible = True : Application.DoEvents()
        ConectionSTRING()

        ' A new Recordset on every click, so a failed Open on an earlier click cannot leave this
        ' one in an unexpected state.
        Rs = New Recordset()
        ' A Long starts at 0 and stays 0 when the count query throws or returns no row. The test
        ' below reads 0 as an empty database.
        Dim tTables As Long

        ' These copies are made after the connection attempt whether or not it succeeded, so
        ' vGlobal holds the entered values even when Procede ends False.
        vGlobal.Server = TextBox2.Text
        vGlobal.User = TextBox1.Text
        vGlobal.Password = TextBox3.Text
        vGlobal.Database = TextBox5.Text

        Try
            With Rs
                ' Runs on Cn, the master connection, and uses a three-part name to read the target
                ' database's catalog. With TextBox5 = Ventas the text is SELECT COUNT(*) AS tTable
                ' from [Ventas].sys.tables. sys.tables lists user tables only, so a newly created
                ' database counts 0. If Cn never opened, Open throws and control goes to the Catch
                ' below.
                .Open("SELECT COUNT(*) AS tTable from [" & TextBox5.Text.Replace("]", "]]") & "].sys.tables", Cn)
                If Not .EOF Then
                    ' COUNT(*) returns an int, which implicit conversion widens to Long on
                    ' assignment.
                    tTables = .Fields("tTable").Value
                End If
                ' Closing the recordset leaves Rs ready for the next click; Cn itself stays open.
                .Close()
            End With
        Catch ex As Exception
            ' Any error from the count ends up here with the same informational message, whatever
            ' its cause. tTables stays 0, so when Procede is True the code below still runs
            ' CreateTables.
            MsgBox("Para concluir con el proceso de registro de la herramienta, es indispensable el Driver SQL Server Express y tener configurada las instancia del servidor diríjase a la documentación de configuración de Welritia Administrative Soft o contacta al personal calificado por el canal de WhatsApp +58-0000-555-01-00", MsgBoxStyle.Information)
        End Try

        ' When ConectionSTRING failed, the form stays visible with its entries intact, so the user
        ' can correct them and click again.
        If Procede = True Then
            ' A database created a moment ago reports 0 and gets every table. One that already
            ' holds 12 tables gets none, even if some of the tables listed in CreateTables are
            ' missing from it.
            If tTables = 0 Then CreateTables() 'Lamar la creacion de las tablas que no existen
            Form2.Show()
            ' Hide keeps Form1 and the process alive. Closing Form1 would run Form1_FormClosed,
            ' whose End stops the application.
            Hide()
        End If


    End Sub
    ''' <summary>
    ''' Creates ACCESO: a USUARIO column of nvarchar(5) followed by single-character columns, one
    ''' per named option. Every column is nullable and there is no key, so several rows may carry
    ''' the same USUARIO. A failure, such as the table already existing, is shown and CreateTables
    ''' moves on.
    ''' </summary>
    Private Sub TABLEACCESO()
        Try
            ' The statement is assembled from string fragments joined with &. Each fragment must
            ' end in a comma, and only the last one closes both the column list and the call. A
            ' missing comma is reported by SQL Server at run time as a syntax error, not by the
            ' compiler.
            MiBase.Execute("CREATE TABLE ACCESO (USUARIO nvarchar(5) null," &
            "REGCLIE nvarchar(1)   NULL," &
            "REGEXAM nvarchar(1)  NULL," &
            "ASIGSOB nvarchar(1)  NULL," &
            "VTAORD nvarchar(1)  NULL," &
            "VTADIR nvarchar(1)  NULL," &
            "PRESU nvarchar(1)  NULL," &
            "CAJA nvarchar(1)  NULL," &
            "DEVCLIE nvarchar(1)  NULL," &
            "CIERDIA nvarchar(1)  NULL," &
            "REICLIE nvarchar(1)  NULL," &
            "DESINORD nvarchar(1)  NULL," &
            "SALIINV nvarchar(1)  NULL," &
            "MONTAJE nvarchar(1)  NULL," &
            "REIMFAC nvarchar(1)  NULL," &
            "REIMORD nvarchar(1)  NULL," &
            "REIMNCR nvarchar(1)  NULL," &
            "REIMABO nvarchar(1)  NULL," &
            "COMPROV nvarchar(1)  NULL," &
            "DEVPROV nvarchar(1)  NULL," &
            "NCPROV nvarchar(1)  NULL," &
            "LIBRCOM nvarchar(1)  NULL," &
            "ACTPREC nvarchar(1)  NULL," &
            "ENVSOBR nvarchar(1)  NULL," &
            "OTRAACT nvarchar(1)  NULL," &
            "CIERMES nvarchar(1)  NULL," &
            "AJUSINV nvarchar(1)  NULL," &
            "CLAVE nvarchar(1)  NULL," &
            "AJUSRES nvarchar(1)  NULL," &
            "SINCRSIS nvarchar(1)  NULL," &
            "CONSORD nvarchar(1)  NULL," &
            "CONSVTA nvarchar(1)  NULL," &
            "CONSPRO nvarchar(1)  NULL," &
            "IMPART nvarchar(1)  NULL," &
            "IMPVALO nvarchar(1)  NULL," &
            "IMPMONINV nvarchar(1)  NULL," &
            "IMPRESE nvarchar(1)  NULL," &
            "IMPEACVSVE nvarchar(1)  NULL," &
            "IMPRESDIA nvarchar(1)  NULL," &
            "IMPETIQ nvarchar(1)  NULL," &
            "IMPLIBINV nvarchar(1)  NULL," &
            "IMPCOSRENT nvarchar(1)  NULL," &
            "IMPCOSVTA nvarchar(1)  NULL," &
            "IMPROTAVTA nvarchar(1)  NULL," &
            "IMPVTATPOT nvarchar(1)  NULL," &
            "IMPANVTAME nvarchar(1)  NULL," &
            "IMPREVTAME nvarchar(1)  NULL," &
            "IMPCOMISVT nvarchar(1)  NULL," &
            "IMPLIBRVTA nvarchar(1)  NULL," &
            "IMPANALVTA nvarchar(1)  NULL," &
            "IMPSOBPEND nvarchar(1)  NULL," &
            "IMPDESINC nvarchar(1)  NULL," &
            "IMPORDLAB nvarchar(1)  NULL," &
            "IMPTRAREP nvarchar(1)  NULL," &
            "IMPPLANTRA nvarchar(1)  NULL," &
            "IMPAJUSINV nvarchar(1)  NULL," &
            "IMPENTMER nvarchar(1)  NULL," &
            "IMPCAJPAG nvarchar(1)  NULL," &
            "IMPNCDEV nvarchar(1)  NULL," &
            "IMPLISTCLI nvarchar(1)  NULL," &
            "MANMONE nvarchar(1)  NULL," &
            "MANTARJ nvarchar(1)  NULL," &
            "MANTBAN nvarchar(1)  NULL," &
            "MANCLIE nvarchar(1)  NULL," &
            "MANINGEM nvarchar(1)  NULL," &
            "MANCARG nvarchar(1)  NULL," &
            "MANPROF nvarchar(1)  NULL," &
            "MANLINSUB nvarchar(1)  NULL," &
            "MANCOLOR nvarchar(1)  NULL," &
            "MANCASPRO nvarchar(1)  NULL," &
            "MANPRODU nvarchar(1)  NULL," &
            "MANCOSTO nvarchar(1)  NULL," &
            "MANREGCON nvarchar(1)  NULL," &
            "MANTLAB nvarchar(1)  NULL," &
            "ASISPANT nvarchar(1)  NULL," &
            "ASISIMPR nvarchar(1)  NULL," &
            "IMPFISCA nvarchar(1)  NULL," &
            "AUTDESC nvarchar(1)  NULL," &
            "PENALEMP nvarchar(1) NULL)")
        Catch ex As Exception
            ' Showing ex.Message instead of rethrowing lets CreateTables continue with the next
            ' table.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEACUSCOMP()
        Try
            ' ID is a nullable float, not an identity, so whatever inserts rows must supply it.
            ' FECHA and FECH_ENTR are smalldatetime, which rounds seconds to the nearest minute.
            MiBase.Execute("CREATE TABLE ACUSCOMP (ID float null," &
            "FECHA smalldatetime NULL," &
            "NOTA nvarchar(20) NULL," &
            "COD_EMP nvarchar(5)  NULL," &
            "BENEFICIARIO nvarchar(100)  NULL," &
            "NRO_CTA nvarchar(20) NULL," &
            "BANCO nvarchar(30)  NULL," &
            "MONTO float  NULL," &
            "FECH_ENTR smalldatetime NULL," &
            "STATUS nvarchar(1)  NULL," &
            "OPERACION nvarchar(5) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEAJUSTE()
        Try
            ' COD_SUC is nvarchar(4) here while most tables use nvarchar(3), so a four-character
            ' branch code fits AJUSTE but is rejected on insert into PAGOS. COD_ARTI allows codes
            ' of up to 7 characters.
            MiBase.Execute("CREATE TABLE AJUSTE (COD_SUC nvarchar(4) null," &
            "NRO_PEDI nvarchar(7)   NULL," &
            "COD_ARTI nvarchar(7)  NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "CAN_ARTI float  NULL," &
            "PVP_ARTI float  NULL," &
            "CAN_ANTE float  NULL," &
            "FECHA    smalldatetime NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEASISTEN()
        Try
            ' HORA is nvarchar(14) text, not a time type, so times are stored as strings and sort
            ' as text. FECHA carries the day.
            MiBase.Execute("CREATE TABLE ASISTEN (COD_EMPRE nvarchar(5) null," &
            "COD_EMPL nvarchar(5)   NULL," &
            "FECHA smalldatetime  NULL," &
            "COD_DEPA nvarchar(5)  NULL," &
            "COD_CARG nvarchar(5)  NULL," &
            "HORA nvarchar(14)  NULL," &
            "Nro_Reg float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEASISTEN_1()
        Try
            ' Holds up to four readings per row in HORA1 to HORA4 plus a TOTAL, all as
            ' 14-character text, so any arithmetic on them happens outside the database.
            MiBase.Execute("CREATE TABLE ASISTEN_1 (NRO_REG float null," &
            "Cod_Empl nvarchar(5)   NULL," &
            "FECHA smalldatetime  NULL," &
            "DIA nvarchar(2)  NULL," &
            "HORA1 nvarchar(14)  NULL," &
            "HORA2 nvarchar(14)  NULL," &
            "HORA3 nvarchar(14)  NULL," &
            "HORA4 nvarchar(14)  NULL," &
            "TOTAL nvarchar(14) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECARGO()
        Try
            ' AÑO needs no brackets, because Ñ counts as a letter in SQL Server identifiers. It is
            ' a float column, while SUVEHI stores its AÑO as text.
            MiBase.Execute("CREATE TABLE CARGO (CODIGO nvarchar(7) null," &
            "TIPO nvarchar(15) NULL," &
            "PLACA nvarchar(10) NULL," &
            "AÑO float  NULL," &
            "MARCA nvarchar(20) NULL," &
            "MODELO nvarchar(20) NULL," &
            "COLOR nvarchar(10) NULL," &
            "CHOFER nvarchar(50) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECARGOS()
        Try
            ' Apart from DES_CAR and MON_VEN, every column after COD_CAR is a float. COD_CAR is
            ' nvarchar(3), the same width as COD_CAR in EMPL and COMISION.
            MiBase.Execute("CREATE TABLE CARGOS (COD_CAR nvarchar(3) null," &
            "DES_CAR nvarchar(20)   NULL," &
            "ATENDIDO float  NULL," &
            "ENTREGADO float  NULL," &
            "ATEN_ENTR float  NULL," &
            "V_DIRECTA float  NULL," &
            "EXAMEN_OPT float  NULL," &
            "GERENTE    float NULL," &
            "AUTOR_DSCT float NULL," &
            "PENALIZADO float NULL," &
            "MON_VEN nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECLAVE()
        Try
            ' CLAVE is the only column in this statement written without NULL or NOT NULL, so its
            ' nullability follows the session's ANSI null default instead of being fixed here. The
            ' other five columns are explicitly nullable.
            MiBase.Execute("CREATE TABLE CLAVE (CLAVE nvarchar(8)," &
            "NIVEL nvarchar(4) NULL," &
            "USUARIO nvarchar(5) NULL," &
            "INCLUIR nvarchar(1)  NULL," &
            "MODIFICAR nvarchar(1)  NULL," &
            "ELIMINAR nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECLIENTES()
        Try
            ' CODCLI is nvarchar(8), the width also used by COD_CLI in VENTEMP and CLIENTE in
            ' S317668553. VENCOM and VENHIS allow 14 characters for COD_CLI.
            MiBase.Execute("CREATE TABLE CLIENTES (CODCLI nvarchar(8) null," &
            "NOMBRE nvarchar(100) NULL," &
            "NUMRIF nvarchar(15) NULL," &
            "DIRECCION nvarchar(250) NULL," &
            "TELEFONO nvarchar(30)  NULL," &
            "CONTACTO nvarchar(100) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECODIFICA()
        Try
            ' Only two float columns. With no key, nothing stops two rows for the same TIPO_PRO.
            MiBase.Execute("CREATE TABLE CODIFICA (TIPO_PRO float null," &
            "ULT_CONS float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECOMISION()
        Try
            ' Holds per-employee figures as floats, with FEC_CAN and FECHREG as dates. COD_SUC is
            ' nvarchar(3), narrower than the nvarchar(5) COD_SUC in CONTROL, so a five-character
            ' code accepted there fails on insert here.
            MiBase.Execute("CREATE TABLE COMISION (COD_SUC nvarchar(3) null," &
            "COD_EMP nvarchar(5) NULL," &
            "NOMBRE nvarchar(100) NULL," &
            "COD_CAR nvarchar(3) NULL," &
            "STATUS nvarchar(1)  NULL," &
            "NRO_FAC float  NULL," &
            "NRO_ORDEN float  NULL," &
            "MON_VEN float NULL," &
            "CON_VENT nvarchar(1) NULL," &
            "MON_CRED float NULL," &
            "ATENDIDO float NULL," &
            "ENTREGADO float NULL," &
            "EXAMEN float NULL," &
            "VENTADIR float NULL," &
            "GERENTE float NULL," &
            "FEC_CAN smalldatetime NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECONTEO()
        Try
            ' COD_ARTI is nvarchar(15) here, wider than the nvarchar(7) in PRODUCTO. RESPCONTEO
            ' further down is created with exactly this column list.
            MiBase.Execute("CREATE TABLE CONTEO (FECHA smalldatetime null," &
            "UBICA nvarchar(30) NULL," &
            "TIPO_PRO nvarchar(40) NULL," &
            "NRORECORD float  NULL," &
            "COD_ARTI nvarchar(15) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "CAN_EXIS float  NULL," &
            "CAN_FIS float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECONTROL()
        Try
            ' The widest settings table. Some counters are nvarchar(7) text (ULT_MONTU to
            ' ULT_CARGO, NRO_DEV, NRO_AJUSTE), others are float (ULT_FACT, ULT_ORDEN and more),
            ' alongside branch data and one-character switches. Text counters compare as strings,
            ' so '0000010' and '10' are different values.
            MiBase.Execute("CREATE TABLE CONTROL (ULT_MONTU nvarchar(7) null," &
            "ULT_CRIST nvarchar(7) NULL," &
            "ULT_LCONT nvarchar(7) NULL," &
            "ULT_LIQUI nvarchar(7) NULL," &
            "ULT_MISCE nvarchar(7) NULL," &
            "ULT_LSOL nvarchar(7) NULL," &
            "ULT_CARGO nvarchar(7) NULL," &
            "ULT_FACT float  NULL," &
            "ULT_ABON float NULL," &
            "ULT_ORDEN float NULL," &
            "ULT_PRESU float NULL," &
            "COD_SUC nvarchar(5)  NULL," &
            "NOM_SUC nvarchar(40)  NULL," &
            "CLAVE nvarchar(6)  NULL," &
            "TLF_SUC nvarchar(10)  NULL," &
            "TLF_SUC1 nvarchar(10)  NULL," &
            "RIF_SUC nvarchar(12)  NULL," &
            "DIR_SUC nvarchar(80)  NULL," &
            "DIR_SUC2 nvarchar(40)  NULL," &
            "FEC_CIER smalldatetime NULL," &
            "NRO_DEV nvarchar(7)  NULL," &
            "ULT_CRED float NULL," &
            "FONDO float  NULL," &
            "FEC_RES smalldatetime NULL," &
            "FEC_LIS smalldatetime  NULL," &
            "NRO_AJUSTE nvarchar(7)  NULL," &
            "NIT_SUC nvarchar(10)  NULL," &
            "NRO_SAL float NULL," &
            "LINEAS float  NULL," &
            "VEN_NC float NULL," &
            "CIU_SUC nvarchar(15)  NULL," &
            "ULT_N_ENVI float NULL," &
            "ULT_AJUSTE float NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "NRO_SUC nvarchar(3)  NULL," &
            "FEC_N_SIST smalldatetime NULL," &
            "ULT_N_PEDI float NULL," &
            "ULT_N_RECE float NULL," &
            "ULT_N_AJUS float NULL," &
            "COD_PROV nvarchar(5)  NULL," &
            "ULT_N_REPE float NULL," &
            "ULT_CREABO float NULL," &
            "ULT_N_ENV float NULL," &
            "SERIAL nvarchar(15)  NULL," &
            "RESPUESTA nvarchar(100)  NULL," &
            "IMPRESORA nvarchar(1)  NULL," &
            "Nro_Reg float NULL," &
            "ULT_PRE float NULL," &
            "ZEBRA nvarchar(1)  NULL," &
            "IMPUESTO float NULL," &
            "ULT_RETENCION float NULL," &
            "COPIAS float NULL," &
            "CONFIG_IMP nvarchar(5)  NULL," &
            "PORT nvarchar(4)  NULL," &
            "ULT_CLIENTE nvarchar(7)  NULL," &
            "TP nvarchar(1)  NULL," &
            "ID FLOAT NULL," &
            "ADM nvarchar(1)  NULL," &
            "PVPFactor float  NULL," &
            "RUTA nvarchar(100)  NULL," &
            "TOT_IGTF nvarchar(1)  NULL," &
            "sFicha nvarchar(1)  NULL," &
            "Taller nvarchar(1)  NULL," &
            "PVPMonExt nvarchar(1)  NULL," &
            "PVPMonLib nvarchar(1)  NULL," &
            "PVPMonImp nvarchar(1)  NULL," &
            "IGTF nvarchar(1)  NULL," &
            "ConfTick nvarchar(2)  NULL," &
            "FirmVer nvarchar(6)  NULL," &
            "NENTREGA nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECORTEFINAN()
        Try
            ' PERIODO_DES names the period as free text of up to 50 characters; the two balances
            ' are floats.
            MiBase.Execute("CREATE TABLE CORTEFINAN (PERIODO_DES nvarchar(50) null," &
            "COD_EMP nvarchar(5) NULL," &
            "SALDO_INI float  NULL," &
            "SALDO_FIN float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECOSTO()
        Try
            ' COST_UNI, COST_TOT and COST_PROM are independent float columns, so nothing in the
            ' schema keeps COST_TOT equal to CAN_ARTI times COST_UNI.
            MiBase.Execute("CREATE TABLE COSTO (COD_ARTI nvarchar(7) null," &
            "DES_ARTI nvarchar(250) NULL," &
            "CAN_ARTI float NULL," &
            "COST_UNI float NULL," &
            "COST_TOT float  NULL," &
            "F_ULT_COM smalldatetime NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "COST_PROM float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECTAPAG()
        Try
            ' FACTURA and CONTROL are nvarchar(15) here, while NRO_FACT in SIPED allows 20
            ' characters. A 16- to 20-character invoice number fits SIPED but not CTAPAG.
            MiBase.Execute("CREATE TABLE CTAPAG (ID float null," &
            "FECHA smalldatetime NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "COD_PRO nvarchar(5) NULL," &
            "COD_PAG nvarchar(5) NULL," &
            "COND nvarchar(1)  NULL," &
            "FACTURA nvarchar(15)  NULL," &
            "CONTROL nvarchar(15) NULL," &
            "DIAS float  NULL," &
            "EXENTO float  NULL," &
            "MONTO float  NULL," &
            "IMPUESTO float  NULL," &
            "IVA float NULL," &
            "NETO float  NULL," &
            "OBS nvarchar(200) NULL," &
            "FEC_FACT smalldatetime NULL," &
            "Status nvarchar(1) NULL," &
            "FECHA_RETEN smalldatetime NULL," &
            "NRO_RETENCION float  NULL," &
            "IVA_RETENIDO float NULL," &
            "FECHA_ISLR smalldatetime NULL," &
            "MONTO_ISLR float NULL," &
            "ULT_ISLR nvarchar(14) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECTAPAG_1()
        Try
            ' MONTO, PAGO and SALDO are stored independently as floats. Any rule such as SALDO =
            ' MONTO - PAGO is kept by the code that writes the rows, not by the table.
            MiBase.Execute("CREATE TABLE CTAPAG_1 (ID float null," &
            "FECHA smalldatetime NULL," &
            "NOTA nvarchar(20) NULL," &
            "FACTURA nvarchar(15)  NULL," &
            "CONTROL nvarchar(15) NULL," &
            "REF_PAGO nvarchar(50) NULL," &
            "NCTA_BANC nvarchar(20) NULL," &
            "COD_CTABAN nvarchar(3) NULL," &
            "TIPO_PAGO float  NULL," &
            "NRO_PAGO float NULL," &
            "MONTO float NULL," &
            "PAGO float NULL," &
            "SALDO float NULL," &
            "FECECHO smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLED317668553()
        Try
            ' Has the same columns as SUORD_1, in the same order, except that TIPO_DIVI and
            ' TASA_CAMB are absent.
            MiBase.Execute("CREATE TABLE D317668553 (COD_SUC nvarchar(3) null," &
            "TIPO_ORDEN float NULL," &
            "NRO_ORDEN float NULL," &
            "COD_ARTI nvarchar(7)  NULL," &
            "CAN_ARTI float  NULL," &
            "TIP_ARTI nvarchar(1)  NULL," &
            "PVP_ARTI float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "TIPO_DESC float  NULL," &
            "B_DESC float  NULL," &
            "P_DESC float  NULL," &
            "PVP_BRUTO float  NULL," &
            "PVP_NETO float  NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "DESC_ADIC float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "DESC_CORP float  NULL," &
            "TIPO_PRO float  NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "PVP_ANTE float  NULL," &
            "CONTROL float NULL," &
            "MARCA nvarchar(30) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEDATOCLIE()
        Try
            ' Nothing in the schema makes a column unique. CODIGO and CED_CLIE are both
            ' nvarchar(14), and E_MAIL stops at 50 characters, so a longer address is rejected on
            ' insert.
            MiBase.Execute("CREATE TABLE DATOCLIE (COD_SUC nvarchar(3) null," &
            "CODIGO nvarchar(14)   NULL," &
            "CED_CLIE nvarchar(14)   NULL," &
            "NAC_CLIE nvarchar(10)  NULL," &
            "NOMB_CLIE nvarchar(100)  NULL," &
            "APEL_CLIE nvarchar(100)  NULL," &
            "DIRECC1 nvarchar(200)  NULL," &
            "DIRECC2 nvarchar(100)  NULL," &
            "CIUDAD nvarchar(14)  NULL," &
            "TELE_HAB nvarchar(14)  NULL," &
            "TELE_OFI nvarchar(14)  NULL," &
            "SEXO nvarchar(1)  NULL," &
            "OCUPACION nvarchar(20)  NULL," &
            "TIPO_CLIE nvarchar(1)  NULL," &
            "FECH_ING smalldatetime NULL," &
            "CED_RESP nvarchar(15)  NULL," &
            "NOMB_RESP nvarchar(100)  NULL," &
            "COD_EMP nvarchar(5)  NULL," &
            "DFISCAL nvarchar(1)  NULL," &
            "TIPO_VENTA nvarchar(1)  NULL," &
            "DIAS_CREDITO float NULL," &
            "LIMITE_CREDITO float NULL," &
            "TIPO_PRECIO float NULL," &
            "RISLR float NULL," &
            "RIVA float NULL," &
            "STATUS_CLIEN nvarchar(1)  NULL," &
            "DOC_ABIERTO float  NULL," &
            "DOC_MONTO float  NULL," &
            "DOC_CREDITO float  NULL," &
            "NIT nvarchar(10)  NULL," &
            "E_MAIL nvarchar(50) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEDBBACKUP()
        Try
            ' DIR_BACKUP allows 50 characters, so a longer folder path does not fit. The time is
            ' kept as text in HOR_BACKUP, beside the smalldatetime FEC_BACKUP.
            MiBase.Execute("CREATE TABLE DBBACKUP (COD_SUC nvarchar(3) null," &
            "DIR_BACKUP nvarchar(50)  NULL," &
            "FEC_BACKUP smalldatetime NULL," &
            "HOR_BACKUP nvarchar(20)  NULL," &
            "COD_USU nvarchar(5) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEDEVOLUC()
        Try
            ' T-SQL type names are case-insensitive, so nVARCHAR(20) is the same type as
            ' nvarchar(20). NRO_FAC is text here while NRO_ORDEN is a float.
            MiBase.Execute("CREATE TABLE DEVOLUC (COD_SUC nvarchar(3) null," &
            "COD_EMPL nvarchar(5)   NULL," &
            "FEC_DEV smalldatetime NULL," &
            "NRO_NOTA float  NULL," &
            "NRO_FAC nVARCHAR(20)  NULL," &
            "NRO_ORDEN float  NULL," &
            "MON_CRED nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEDIVISA()
        Try
            ' TIPO_DIVI nvarchar(3) has the same width as the TIPO_DIVI columns in PRODUCTO, SIPED
            ' and the sales tables.
            MiBase.Execute("CREATE TABLE DIVISA (TIPO_DIVI nvarchar(3) null," &
            "DESCRIPCIO nvarchar(30) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEEMPL()
        Try
            ' COD_EMP nvarchar(5) matches the COD_EMP width used in the other tables. FEC_DESACT
            ' is nullable, so rows can leave it empty.
            MiBase.Execute("CREATE TABLE EMPL (COD_EMP nvarchar(5) null," &
            "NOMBRE nvarchar(100) NULL," &
            "COD_CAR nvarchar(3) NULL," &
            "FEC_ING smalldatetime NULL," &
            "STATUS nvarchar(1) NULL," &
            "FEC_DESACT smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEFECHA()
        Try
            ' MES_PROC and ANO_PROC are text of 2 and 4 characters, so a month must carry its
            ' leading zero, as in 07, to compare correctly as a string.
            MiBase.Execute("CREATE TABLE FECHA (COD_SUC nvarchar(3) null," &
            "FEC_DIA smalldatetime NULL," &
            "MES_PROC nvarchar(2)  NULL," &
            "ANO_PROC nvarchar(4) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEHIDEV_0()
        Try
            ' HIDEV_1 below repeats COD_SUC, NRO_DEV, NRO_FACT and CONTROL from this table, but no
            ' constraint ties the two tables together.
            MiBase.Execute("CREATE TABLE HIDEV_0 (COD_SUC nvarchar(3) null," &
            "NRO_DEV float NULL," &
            "FEC_DEV smalldatetime NULL," &
            "HOR_DEV nvarchar(14)  NULL," &
            "COD_CAUSA nvarchar(3)  NULL," &
            "MOTIVO nvarchar(50)  NULL," &
            "COD_PROV nvarchar(5)  NULL," &
            "NRO_FACT nvarchar(20)  NULL," &
            "NRO_ORDEN float  NULL," &
            "CONTROL nvarchar(20)  NULL," &
            "OBSV1 nvarchar(70)  NULL," &
            "OBSV2 nvarchar(32)  NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEHIDEV_1()
        Try
            ' Quantities and amounts are floats. With no key, the same COD_ARTI can appear twice
            ' for one NRO_DEV.
            MiBase.Execute("CREATE TABLE HIDEV_1 (COD_SUC nvarchar(3) null," &
            "NRO_DEV float NULL," &
            "NRO_FACT nvarchar(20) NULL," &
            "CONTROL nvarchar(20) NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "CANT_DEV float NULL," &
            "CANT_ANT float NULL," &
            "PVP_ARTI float NULL," &
            "COST_UNIT float NULL," &
            "COST_TOT float NULL," &
            "P_IMPUESTO float NULL," &
            "B_IMPUESTO float NULL," &
            "P_DESC float NULL," &
            "B_DESC float NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEINVHIS()
        Try
            ' TIPO_PRO is nvarchar(2) here while PRODUCTO and TIPOPRO hold it as a float, so
            ' comparisons between them go through an implicit conversion of the text to float.
            MiBase.Execute("CREATE TABLE INVHIS (COD_SUC nvarchar(3) null," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "TIPO_PRO nvarchar(2) NULL," &
            "CAN_INICI float NULL," &
            "CAN_ENTRA float NULL," &
            "CAN_SALE float NULL," &
            "CAN_FINAL float NULL," &
            "COST_PROM float NULL," &
            "NRO_DOC float NULL," &
            "NRO_FAC nvarchar(20) NULL," &
            "FECHA smalldatetime NULL," &
            "TRANSAC float NULL," &
            "COS_PRO_IN float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEINVTRA()
        Try
            ' Shares NRO_DOC, NRO_FAC, FECHA, TRANSAC and the article columns with INVHIS. USUARIO
            ' allows 30 characters here, while ACCESO and CLAVE hold USUARIO as nvarchar(5).
            MiBase.Execute("CREATE TABLE INVTRA (COD_SUC nvarchar(3) null," &
            "NRO_DOC float NULL," &
            "NRO_FAC nvarchar(20) NULL," &
            "FECHA smalldatetime NULL," &
            "TRANSAC float NULL," &
            "TIPO_PRO nvarchar(2) NULL," &
            "CAN_ARTI float NULL," &
            "COSTO float NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "MOTIVO nvarchar(2) NULL," &
            "CASA nvarchar(10) NULL," &
            "MODELO nvarchar(8) NULL," &
            "COLOR nvarchar(10) NULL," &
            "LINEA nvarchar(10) NULL," &
            "SUB_LINEA nvarchar(10) NULL," &
            "CLASE nvarchar(10) NULL," &
            "TIPO_VISI nvarchar(8) NULL," &
            "USUARIO nvarchar(30) NULL," &
            "CONTROL nvarchar(20) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEITCAJA()
        Try
            ' IdTrans is a nullable float, not an identity, so the code that writes rows supplies
            ' its values. TPAGO is limited to 14 characters.
            MiBase.Execute("CREATE TABLE ITCAJA (IdTrans float null," &
            "FECHA smalldatetime NULL," &
            "COD_EMPR nvarchar(5)  NULL," &
            "Des_Trans nvarchar(10) NULL," &
            "Monto float NULL," &
            "TPAGO nvarchar(14) NULL," &
            "Concepto nvarchar(200) NULL," &
            "RPAGO nvarchar(20) NULL," &
            "COD_BANC nvarchar(3) NULL," &
            "COD_CTA nvarchar(5) NULL," &
            "OBSERVA nvarchar(200) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEIVA()
        Try
            ' A small table of float values. FEC_VIGPROV is its only date column.
            MiBase.Execute("CREATE TABLE IVA (IMPUESTO float null," &
            "TIPO nvarchar(1)  NULL," &
            "FACTOR float NULL," &
            "T_IMP nvarchar(4)  NULL," &
            "POR_RETE float NULL," &
            "FEC_VIGPROV smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEMONTAJE()
        Try
            ' Holds both COD_SUC and COD_SUCDES, each nvarchar(3). HORA and HORA_SAL are text kept
            ' beside the smalldatetime columns FECHA and FECHA_SAL.
            MiBase.Execute("CREATE TABLE MONTAJE (COD_SUC nvarchar(3) null," &
            "COD_SUCDES nvarchar(3) NULL," &
            "NRO_ORDEN float NULL," &
            "TIPO_ORDEN nvarchar(2) NULL," &
            "LITERAL nvarchar(40) NULL," &
            "FECHA smalldatetime NULL," &
            "HORA nvarchar(14) NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "CAN_ARTI float NULL," &
            "STATUS nvarchar(1) NULL," &
            "FECHREG smalldatetime NULL," &
            "CAJA float NULL," &
            "FECHA_SAL smalldatetime NULL," &
            "HORA_SAL nvarchar(14) NULL," &
            "TIPO_SUC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLENCPED()
        Try
            ' NCPED, NCPEDC and NCPEDS are created with identical column lists, so a change to one
            ' schema must be repeated in the other two to keep them alike.
            MiBase.Execute("CREATE TABLE NCPED (NRO_NOTA nvarchar(20) null," &
            "NRO_FAC nvarchar(20) NULL," &
            "MON_GRAV float NULL," &
            "MON_ACRED float NULL," &
            "MON_NETO float NULL," &
            "P_IMPUESTO float NULL," &
            "B_IMPUESTO float NULL," &
            "MON_TOTAL float NULL," &
            "FEC_NOTA smalldatetime NULL," &
            "CONTROL nvarchar(20) NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "NOM_PROV nvarchar(100) NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "B_DESC float NULL," &
            "NRO_RETENCION float NULL," &
            "IVA_RETENIDO float NULL," &
            "FECHA_FACT smalldatetime NULL," &
            "FECHA_RETEN smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLENCPEDC()
        Try
            MiBase.Execute("CREATE TABLE NCPEDC (NRO_NOTA nvarchar(20) null," &
            "NRO_FAC nvarchar(20) NULL," &
            "MON_GRAV float NULL," &
            "MON_ACRED float NULL," &
            "MON_NETO float NULL," &
            "P_IMPUESTO float NULL," &
            "B_IMPUESTO float NULL," &
            "MON_TOTAL float NULL," &
            "FEC_NOTA smalldatetime NULL," &
            "CONTROL nvarchar(20) NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "NOM_PROV nvarchar(100) NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "B_DESC float NULL," &
            "NRO_RETENCION float NULL," &
            "IVA_RETENIDO float NULL," &
            "FECHA_FACT smalldatetime NULL," &
            "FECHA_RETEN smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLENCPEDS()
        Try
            MiBase.Execute("CREATE TABLE NCPEDS (NRO_NOTA nvarchar(20) null," &
            "NRO_FAC nvarchar(20) NULL," &
            "MON_GRAV float NULL," &
            "MON_ACRED float NULL," &
            "MON_NETO float NULL," &
            "P_IMPUESTO float NULL," &
            "B_IMPUESTO float NULL," &
            "MON_TOTAL float NULL," &
            "FEC_NOTA smalldatetime NULL," &
            "CONTROL nvarchar(20) NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "NOM_PROV nvarchar(100) NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "B_DESC float NULL," &
            "NRO_RETENCION float NULL," &
            "IVA_RETENIDO float NULL," &
            "FECHA_FACT smalldatetime NULL," &
            "FECHA_RETEN smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLENOM_CATE()
        Try
            ' A lookup of short codes with a 30-character description. No code column is declared
            ' unique.
            MiBase.Execute("CREATE TABLE NOM_CATE (COD_SISTE nvarchar(4) null," &
            "COD_USO nvarchar(2) NULL," &
            "COD_DEFI nvarchar(10) NULL," &
            "DESCRIPCIO nvarchar(30) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEORIREPE()
        Try
            ' COD_ORIGEN nvarchar(2) has the width of the ORIREPE columns in SUORD, SUNOC and
            ' SUNOD and of COD_ORIGEN in SICAURE.
            MiBase.Execute("CREATE TABLE ORIREPE (COD_ORIGEN nvarchar(2) null," &
            "DESCRIPCIO nvarchar(40) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEPAGOS()
        Try
            ' NRO_TARJ allows 16 characters and NRO_CHEQ is a float. hor_fec is 14-character text
            ' kept beside the smalldatetime FEC_PAGO and FECHREG.
            MiBase.Execute("CREATE TABLE PAGOS (COD_SUC nvarchar(3) null," &
            "TIPO_VENTA nvarchar(2) NULL," &
            "NRO_DOCU float NULL," &
            "NRO_PAGO float NULL," &
            "MONT_VENTA float NULL," &
            "MON_PAGO float NULL," &
            "SALDO float NULL," &
            "TIPO_PAGO nvarchar(1) NULL," &
            "FEC_PAGO smalldatetime NULL," &
            "COD_PAGO nvarchar(2) NULL," &
            "LITERAL nvarchar(50) NULL," &
            "NRO_CHEQ float NULL," &
            "NRO_TARJ nvarchar(16) NULL," &
            "COD_BANCO nvarchar(30) NULL," &
            "NOTA_CONS float NULL," &
            "MONTO_IVA float NULL," &
            "CED_CLIE nvarchar(14) NULL," &
            "NOMB_CLIE nvarchar(100) NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "STATUS nvarchar(1) NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "hor_fec nVARCHAR(14) NULL," &
            "COD_USU nvarchar(5) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEPRECIOS()
        Try
            ' Current and earlier values sit side by side as floats (PVP_ARTI/PVP_ANT,
            ' PVP_USD/PVP_USD_A, TASA_CAM/TASA_ANT). The table enforces no relation between any of
            ' them.
            MiBase.Execute("CREATE TABLE PRECIOS (COD_ARTI nvarchar(7) null," &
            "DES_ARTI nvarchar(250) NULL," &
            "PVP_ARTI float NULL," &
            "PVP_OT float NULL," &
            "COSTO float NULL," &
            "IMPUESTO float NULL," &
            "LINEA nvarchar(10) NULL," &
            "SUB_LINEA nvarchar(10) NULL," &
            "TIPO_VISI nvarchar(10) NULL," &
            "FEC_VIG smalldatetime NULL," &
            "PVP_USD float NULL," &
            "PVP_NUE float NULL," &
            "TASA_CAM float NULL," &
            "FEC_CAM smalldatetime NULL," &
            "PVP_ANT float NULL," &
            "PVP_USD_A float NULL," &
            "TASA_ANT float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEPRODUCTO()
        Try
            ' COD_ARTI is nvarchar(7), with price columns PVP_ARTI to PVP_ARTI3, stock in CAN_EXIS
            ' and CAN_RESE, and one-character flags such as STATUS and PROMOCION. There is no key,
            ' so two rows with the same COD_ARTI are accepted.
            MiBase.Execute("CREATE TABLE PRODUCTO (COD_ARTI nvarchar(7) null," &
            "TIPO_PRO float NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "PVP_ARTI float NULL," &
            "PVP_ARTI1 float NULL," &
            "PVP_ARTI2 float NULL," &
            "PVP_ARTI3 float NULL," &
            "CAN_EXIS float NULL," &
            "CAN_RESE float NULL," &
            "COSTO float NULL," &
            "STATUS nvarchar(1) NULL," &
            "IMPUESTO float NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "LINEA nvarchar(10) NULL," &
            "SUB_LINEA nvarchar(10) NULL," &
            "CLASE nvarchar(10) NULL," &
            "GRUPO_PRE nvarchar(10) NULL," &
            "FABRI_CASA nvarchar(10) NULL," &
            "TIPO_VISI nvarchar(10) NULL," &
            "COLOR nvarchar(10) NULL," &
            "FEC_ING smalldatetime NULL," &
            "FEC_VIG smalldatetime NULL," &
            "FEC_MOD smalldatetime NULL," &
            "COST_PROM float NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "MODELO nvarchar(10) NULL," &
            "PVP_ANT float NULL," &
            "PVP_NUE float NULL," &
            "VTAS_GRAV nvarchar(1) NULL," &
            "COMP_GRAV nvarchar(1) NULL," &
            "COD_ALTER nvarchar(30) NULL," &
            "HORA_ING nvarchar(14) NULL," &
            "HORA_VIG nvarchar(14) NULL," &
            "PROMOCION nvarchar(1) NULL," &
            "INVENTARIO nvarchar(1) NULL," &
            "CAN_VTAS float NULL," &
            "DESCUENTO float NULL," &
            "STA_INV nvarchar(1) NULL," &
            "factor float NULL," &
            "TIPO_DIVI nvarchar(3) NULL," &
            "COSTO_DIVI float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEPROF_CLI()
        Try
            MiBase.Execute("CREATE TABLE PROF_CLI (COD_CARGO nvarchar(3) null," &
            "DES_CARGO nvarchar(20) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEPROVEEDO()
        Try
            ' COD_PROV nvarchar(5) matches the COD_PROV width in COSTO, SIPED and NCPED. The
            ' address gets two 250-character lines.
            MiBase.Execute("CREATE TABLE PROVEEDO (COD_PROV nvarchar(5) null," &
            "NOM_PROV nvarchar(100) NULL," &
            "TIP_PROV nvarchar(1) NULL," &
            "TLF1_PROV nvarchar(15) NULL," &
            "TLF2_PROV nvarchar(15) NULL," &
            "DIR1_PROV nvarchar(250) NULL," &
            "DIR2_PROV nvarchar(250) NULL," &
            "CIUDAD nvarchar(14) NULL," &
            "PAIS nvarchar(14) NULL," &
            "NRO_RIF nvarchar(15) NULL," &
            "NRO_NIT nvarchar(10) NULL," &
            "TIPO_CLIE nvarchar(1) NULL," &
            "NOM_RESP nvarchar(100) NULL," &
            "COND_PAGO float NULL," &
            "FORMA_PAGO nvarchar(1) NULL," &
            "EXP_FISCAL nvarchar(1) NULL," &
            "TIP_DIVISA nvarchar(3) NULL," &
            "ISLR float NULL," &
            "OTROS float NULL," &
            "SUSTRAE float NULL," &
            "PORC_RET float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLERESPCONTEO()
        Try
            ' Same columns, widths and order as CONTEO.
            MiBase.Execute("CREATE TABLE RESPCONTEO (FECHA smalldatetime null," &
            "UBICA nvarchar(30) NULL," &
            "TIPO_PRO nvarchar(40) NULL," &
            "NRORECORD float NULL," &
            "COD_ARTI nvarchar(15) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "CAN_EXIS float NULL," &
            "CAN_FIS float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLES317668553()
        Try
            ' Same columns as SUORD, except that CLIENTE is nvarchar(8) instead of 14 and there is
            ' no hor_fec column. A SELECT * copy between the two tables must allow for that.
            MiBase.Execute("CREATE TABLE S317668553 (COD_SUC nvarchar(3) null," &
            "NRO_ORDEN float NULL," &
            "TIPO_ORDEN float NULL," &
            "FEC_ORDEN smalldatetime  NULL," &
            "FEC_OFREC smalldatetime  NULL," &
            "T_CLIENTE nvarchar(1)  NULL," &
            "NOM_CLIE nvarchar(100)  NULL," &
            "CEDULA nvarchar(14)  NULL," &
            "MON_VEN float  NULL," &
            "DES_VEN float  NULL," &
            "IMPUESTO float  NULL," &
            "SALDO float  NULL," &
            "ABO_VEN1 float  NULL," &
            "ABO_VEN2 float  NULL," &
            "ABO_VEN3 float NULL," &
            "ABO_VEN4 float  NULL," &
            "ABO_VEN5 float  NULL," &
            "NRO_FACT float  NULL," &
            "FEC_FACT smalldatetime  NULL," &
            "NRO_ABO1 float  NULL," &
            "NRO_ABO2 float  NULL," &
            "NRO_ABO3 float NULL," &
            "NRO_ABO4 float  NULL," &
            "NRO_ABO5 float  NULL," &
            "NOTACRED nvarchar(1)  NULL," &
            "SOB_REP float  NULL," &
            "COD_EMP nvarchar(5)  NULL," &
            "COD_EMP2 nvarchar(5)  NULL," &
            "COD_OPT nvarchar(5)  NULL," &
            "FEC_REPE smalldatetime  NULL," &
            "CANT_REPE float  NULL," &
            "ORIREPE nvarchar(2)  NULL," &
            "COD_CAUSA nvarchar(3)  NULL," &
            "EMP_DETE nvarchar(5)  NULL," &
            "TIPO_PROMO float  NULL," &
            "CON_VENT nvarchar(1)  NULL," &
            "IMPRIME nvarchar(1)  NULL," &
            "NRO_CARGA float  NULL," &
            "COD_PROMO nvarchar(8)  NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "FECHREG smalldatetime  NULL," &
            "CON_PAGO float  NULL," &
            "COD_LABO nvarchar(5)  NULL," &
            "STATUS nvarchar(30)  NULL," &
            "CONTROL float  NULL," &
            "NRO_NOTA float  NULL," &
            "DIASREST nvarchar(2)  NULL," &
            "LITERAL nvarchar(30)  NULL," &
            "STATUS_VTAS nvarchar(1)  NULL," &
            "DIASTRANS float  NULL," &
            "USU_MODIFICA nvarchar(5)  NULL," &
            "CLIENTE nvarchar(8)  NULL," &
            "NRO_ENV float  NULL," &
            "NRO_EXAMEN float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESALIDA()
        Try
            ' MOTIVO is a float, the same type as COD_SALIDA in SALIDAS. OBS1 and OBS2 take 250
            ' characters each.
            MiBase.Execute("CREATE TABLE SALIDA (COD_SUC nvarchar(3) null," &
            "NRO_SUC float NULL," &
            "NRO_DOC float NULL," &
            "MOTIVO float NULL," &
            "NRO_REF float NULL," &
            "FEC_DOC smalldatetime NULL," &
            "FEC_ANU smalldatetime NULL," &
            "OBS1 nvarchar(250) NULL," &
            "OBS2 nvarchar(250) NULL," &
            "CLAVE nvarchar(8) NULL," &
            "STATUS nvarchar(1) NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "NOM_CLIE nvarchar(100) NULL," &
            "COD_EMP nvarchar(5) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESALIDA_1()
        Try
            ' Shares COD_SUC, NRO_SUC and NRO_DOC with SALIDA. NRO_FAC is a float here, while
            ' tables such as INVHIS hold NRO_FAC as nvarchar(20).
            MiBase.Execute("CREATE TABLE SALIDA_1 (COD_SUC nvarchar(3) null," &
            "NRO_SUC float NULL," &
            "NRO_DOC float NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "CANTIDAD float NULL," &
            "PVP_ARTI float NULL," &
            "STATUS nvarchar(1) NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "NRO_FAC float NULL," &
            "VTAS_GRAV nvarchar(1) NULL," &
            "COSTO float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESALIDAS()
        Try
            MiBase.Execute("CREATE TABLE SALIDAS (COD_SALIDA float null," &
            "DES_SALIDA nvarchar(30) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESICAURE()
        Try
            ' COD_CAUSA is nvarchar(3) here, as in HIDEV_0 and SUORD, but nvarchar(2) in TABCAUSA,
            ' so a three-character code fits those tables and not TABCAUSA.
            MiBase.Execute("CREATE TABLE SICAURE (COD_CAUSA nvarchar(3) null," &
            "DES_CAUSA nvarchar(60) NULL," &
            "COD_ORIGEN nvarchar(2) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESIMOTIVO()
        Try
            ' COD_MOTIVO is nvarchar(3) here, while SUNOC and SUNOD hold COD_MOTIVO as
            ' nvarchar(2).
            MiBase.Execute("CREATE TABLE SIMOTIVO (COD_MOTIVO nvarchar(3) null," &
            "DES_MOTIVO nvarchar(60) NULL," &
            "STATUS nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESIPED()
        Try
            ' Line rows carrying the currency columns TIPO_DIVI, TASA_CAMB and COST_MON and the
            ' retention columns NRO_RETENCION and IVA_RETENIDO. SIPEDPRE is created later with
            ' this same column list, except for the widths of NOM_PROV and Nota_Entrega.
            MiBase.Execute("CREATE TABLE SIPED (COD_SUC nvarchar(3) null," &
            "NRO_PEDI nvarchar(7) NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "CAN_ARTI float NULL," &
            "PVP_ARTI float NULL," &
            "COST_UNI float NULL," &
            "COST_TOT float NULL," &
            "P_IMPUESTO float NULL," &
            "B_IMPUESTO float NULL," &
            "CAN_ANTE float NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "NRO_FACT nvarchar(20) NULL," &
            "NRO_ORDEN nvarchar(20) NULL," &
            "FECHA smalldatetime NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "TIPO_DIVI nvarchar(3) NULL," &
            "TASA_CAMB float NULL," &
            "COST_MON float NULL," &
            "COST_PRO float NULL," &
            "CONTROL nvarchar(20) NULL," &
            "NOM_PROV nvarchar(100) NULL," &
            "P_DESC float NULL," &
            "B_DESC float NULL," &
            "CD_PAGO float NULL," &
            "STATUS nvarchar(1) NULL," &
            "USUARIO nvarchar(30) NULL," &
            "Sta_Pedi nvarchar(1) NULL," &
            "Cons_Reg float NULL," &
            "STA_ENTRADA nvarchar(1) NULL," &
            "Nota_Entrega nvarchar(20) NULL," &
            "NRO_RETENCION float NULL," &
            "IVA_RETENIDO float NULL," &
            "FECHA_FACT smalldatetime NULL," &
            "FECHA_RETEN smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESIPED_NE()
        Try
            ' PEDIDO nvarchar(7) has the width of NRO_PEDI in SIPED. GRAVABLE, EXENTO, BASE_IMP,
            ' DESCUENTO and NETO are floats stored independently.
            MiBase.Execute("CREATE TABLE SIPED_NE (FACTURA nvarchar(20) null," &
            "CONTROL nvarchar(20) NULL," &
            "PROVEEDOR nvarchar(5) NULL," &
            "FECHA smalldatetime NULL," &
            "ENTREGA float NULL," &
            "FECHA_NE smalldatetime NULL," &
            "PEDIDO nvarchar(7) NULL," &
            "GRAVABLE float NULL," &
            "EXENTO float NULL," &
            "BASE_IMP float NULL," &
            "DESCUENTO float NULL," &
            "NETO float NULL," &
            "TIPO_RECEPCION float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESIPEDC()
        Try
            ' COD_ARTI is nvarchar(35) here, far wider than the nvarchar(7) in SIPED and SIPEDS.
            ' The amounts are MONTO_UNI and MONTO_TOT rather than COST_UNI and COST_TOT.
            MiBase.Execute("CREATE TABLE SIPEDC (COD_SUC nvarchar(3) null," &
            "NRO_PEDI nvarchar(7) NULL," &
            "COD_ARTI nvarchar(35) NULL," &
            "CAN_ARTI float NULL," &
            "MONTO_UNI float NULL," &
            "MONTO_TOT float NULL," &
            "P_IMPUESTO float NULL," &
            "B_IMPUESTO float NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "NRO_FACT nvarchar(20) NULL," &
            "NRO_ORDEN nvarchar(20) NULL," &
            "FECHA smalldatetime NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "CONTROL nvarchar(20) NULL," &
            "NOM_PROV nvarchar(100) NULL," &
            "P_DESC float NULL," &
            "B_DESC float NULL," &
            "CD_PAGO float NULL," &
            "STATUS nvarchar(1) NULL," &
            "USUARIO nvarchar(30) NULL," &
            "NRO_RETENCION float NULL," &
            "IVA_RETENIDO float NULL," &
            "FECHA_FACT smalldatetime NULL," &
            "FECHA_RETEN smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESIPEDS()
        Try
            ' Like SIPED, but without PVP_ARTI, CAN_ANTE, TIPO_DIVI, TASA_CAMB, COST_MON,
            ' COST_PRO, P_DESC, B_DESC, Sta_Pedi and Cons_Reg.
            MiBase.Execute("CREATE TABLE SIPEDS (COD_SUC nvarchar(3) null," &
            "NRO_PEDI nvarchar(7) NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "CAN_ARTI float NULL," &
            "COST_UNI float NULL," &
            "COST_TOT float NULL," &
            "P_IMPUESTO float NULL," &
            "B_IMPUESTO float NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "NRO_FACT nvarchar(20) NULL," &
            "NRO_ORDEN nvarchar(20) NULL," &
            "FECHA smalldatetime NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "CONTROL nvarchar(20) NULL," &
            "NOM_PROV nvarchar(100) NULL," &
            "CD_PAGO float NULL," &
            "STATUS nvarchar(1) NULL," &
            "USUARIO nvarchar(30) NULL," &
            "STA_ENTRADA nvarchar(1) NULL," &
            "Nota_Entrega nvarchar(20) NULL," &
            "NRO_RETENCION float NULL," &
            "IVA_RETENIDO float NULL," &
            "FECHA_FACT smalldatetime NULL," &
            "FECHA_RETEN smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESISUC()
        Try
            ' NOM_SUC allows 30 characters here, against 40 in CONTROL and 100 in SUPRE, so a name
            ' that fits SUPRE may not fit here.
            MiBase.Execute("CREATE TABLE SISUC (COD_SUC nvarchar(3) null," &
            "NOM_SUC nvarchar(30) NULL," &
            "DIR_SUC nvarchar(60) NULL," &
            "CIU_SUC nvarchar(15) NULL," &
            "TEL_SUC nvarchar(20) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESOBRES()
        Try
            ' NRO_ORDEN and NRO_FACT are floats, the same type as in SUORD. Tipo_Orden is a float
            ' as well.
            MiBase.Execute("CREATE TABLE SOBRES (NRO_ORDEN float null," &
            "CEDULA nvarchar(14) NULL," &
            "NOMB_CLIE nvarchar(100) NULL," &
            "APEL_CLIE nvarchar(100) NULL," &
            "MON_VEN float NULL," &
            "ABONO float NULL," &
            "FEC_OFREC smalldatetime NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "NRO_FACT float NULL," &
            "NRO_ABONO float NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "Tipo_Orden float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUBAN()
        Try
            ' COD_BANC is nvarchar(5) here but nvarchar(3) in SUCTA and ITCAJA, so only codes of
            ' up to three characters fit all three tables.
            MiBase.Execute("CREATE TABLE SUBAN (COD_BANC nvarchar(5) null," &
            "NRO_CTA nvarchar(20) NULL," &
            "NOM_BANC nvarchar(30) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUCAJ()
        Try
            MiBase.Execute("CREATE TABLE SUCAJ (COD_CAJA nvarchar(3) null," &
            "NOM_CAJA nvarchar(200) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUCONNOC()
        Try
            ' CLAVE nvarchar(8) has the width of CLAVE in the CLAVE table. NRO_NOTA and NRO_DOC
            ' are floats, and TIP_DOC holds two characters.
            MiBase.Execute("CREATE TABLE SUCONNOC (NRO_NOTA float null," &
            "MONTO float NULL," &
            "FECHA smalldatetime NULL," &
            "NRO_DOC float NULL," &
            "TIP_DOC nvarchar(2) NULL," &
            "CLAVE nvarchar(8) NULL," &
            "MOTIVO1 nvarchar(100) NULL," &
            "MOTIVO2 nvarchar(30) NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUDESSO1()
        Try
            ' Rows are identified by NRO_ORDEN alone, the column they share with SUDESSOB, because
            ' neither table has a COD_SUC column.
            MiBase.Execute("CREATE TABLE SUDESSO1 (NRO_ORDEN float null," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "CAN_ARTI float NULL," &
            "TIP_ARTI float NULL," &
            "PVP_ARTI float NULL," &
            "ANTES float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUDESSOB()
        Try
            MiBase.Execute("CREATE TABLE SUDESSOB (NRO_ORDEN float null," &
            "FEC_ORDEN smalldatetime NULL," &
            "NOM_CLIE nvarchar(100) NULL," &
            "MON_VEN float NULL," &
            "DES_VEN float NULL," &
            "ABO_VEN1 float NULL," &
            "ABO_VEN2 float NULL," &
            "NRO_FACT float NULL," &
            "FEC_FACT smalldatetime NULL," &
            "NRO_ABO1 float NULL," &
            "NRO_ABO2 float NULL," &
            "NOTACRED nvarchar(1) NULL," &
            "FEC_DES smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUFAC()
        Try
            ' NRO_FAC is a float. DIRECCION allows 500 characters while DIRECCIO2 allows only 35,
            ' and hor_fec is text kept beside FEC_FAC.
            MiBase.Execute("CREATE TABLE SUFAC (COD_SUC nvarchar(3) null," &
            "NRO_FAC float NULL," &
            "FEC_FAC smalldatetime NULL," &
            "T_CLIENTE nvarchar(1) NULL," &
            "CEDULA nvarchar(15) NULL," &
            "NOM_CLIE nvarchar(100) NULL," &
            "OTORGADO nvarchar(30) NULL," &
            "DIRECCION nvarchar(500) NULL," &
            "DIRECCIO2 nvarchar(35) NULL," &
            "TELEFONO nvarchar(14) NULL," &
            "MON_VEN float NULL," &
            "DES_VEN float NULL," &
            "IMPUESTO float NULL," &
            "NOTACRED nvarchar(1) NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "COD_OPT nvarchar(5) NULL," &
            "NIT nvarchar(10) NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "TIPO_PROMO float NULL," &
            "CONTROL float NULL," &
            "NRO_NOTA float NULL," &
            "CONTACTO nvarchar(30) NULL," &
            "CONTRATO nvarchar(10) NULL," &
            "CONDICION nvarchar(20) NULL," &
            "hor_fec nVARCHAR(14) NULL," &
            "FECHA_PAGO smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUFAC_1()
        Try
            ' Shares COD_SUC and NRO_FAC with SUFAC. The price column here is PRE_ARTI, while
            ' SUORD_1 uses PVP_ARTI.
            MiBase.Execute("CREATE TABLE SUFAC_1 (COD_SUC nvarchar(3) null," &
            "NRO_FAC float NULL," &
            "COD_ARTI nvarchar(7)  NULL," &
            "CAN_ARTI float  NULL," &
            "PRE_ARTI float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "TIPO_DESC float  NULL," &
            "B_DESC float  NULL," &
            "P_DESC float  NULL," &
            "PVP_BRUTO float  NULL," &
            "PVP_NETO float  NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "DESC_ADIC float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "TIPO_PRO float  NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "TIPO_DIVI nvarchar(3)  NULL," &
            "TASA_CAMB float  NULL," &
            "CONTROL float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub TABLESUMON()
        Try
            ' MONEDA_LOCAL and MONEDA_PREDO are one-character flags. Nothing in the schema stops
            ' two rows from carrying the same flag value.
            MiBase.Execute("CREATE TABLE SUMON (TIP_MONEDA nvarchar(15) null," &
            "CAM_MONEDA float NULL," &
            "CODIGO nvarchar(3) NULL," &
            "MONEDA_LOCAL nvarchar(1) NULL," &
            "SIMBOLO nvarchar(5) NULL," &
            "MONEDA_PREDO nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUNOC()
        Try
            ' SUNOD below has the same columns, except hor_fec, which only SUNOC has.
            MiBase.Execute("CREATE TABLE SUNOC (NRO_NOTA float null," &
            "NRO_FAC float NULL," &
            "MON_CRED float NULL," &
            "MON_DISP float NULL," &
            "FEC_NOTA smalldatetime NULL," &
            "CEDULA nvarchar(15) NULL," &
            "TELEFONO nvarchar(14) NULL," &
            "CHEQUE nvarchar(10) NULL," &
            "BANCO nvarchar(50) NULL," &
            "ABONO nvarchar(1) NULL," &
            "COD_MOTIVO nvarchar(2) NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "FECHREG smalldatetime NULL," &
            "CON_VENT nvarchar(1) NULL," &
            "NOM_CLIE nvarchar(100) NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "COD_EMP2 nvarchar(5) NULL," &
            "COD_OPT nvarchar(5) NULL," &
            "ORIREPE nvarchar(2) NULL," &
            "FEC_REPE smalldatetime NULL," &
            "COD_CAUSA nvarchar(3) NULL," &
            "CONTROL float NULL," &
            "NRO_DOC float NULL," &
            "TIPODOC nvarchar(2) NULL," &
            "hor_fec nVARCHAR(14) NULL," &
            "DIASTRANS float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUNOC_1()
        Try
            ' SUNOD_1 below adds MARCA and a 100-character DES_ARTI to this list, after NRO_DOC.
            MiBase.Execute("CREATE TABLE SUNOC_1 (COD_SUC nvarchar(3) null," &
            "NRO_FAC float NULL," &
            "TIPODOC nvarchar(2)  NULL," &
            "COD_ARTI nvarchar(7)  NULL," &
            "CAN_ARTI float  NULL," &
            "PRE_ARTI float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "TIPO_DESC float  NULL," &
            "B_DESC float  NULL," &
            "P_DESC float  NULL," &
            "PVP_BRUTO float  NULL," &
            "PVP_NETO float  NULL," &
            "FECHREG smalldatetime NULL," &
            "NRO_NOTA float  NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "DESC_ADIC float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "DESC_CORP float  NULL," &
            "CONTROL float  NULL," &
            "NRO_DOC float  NULL," &
            "TIPO_DIVI nvarchar(3)  NULL," &
            "TASA_CAMB float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUNOD()
        Try
            MiBase.Execute("CREATE TABLE SUNOD (NRO_NOTA float null," &
            "NRO_FAC float NULL," &
            "MON_CRED float NULL," &
            "MON_DISP float NULL," &
            "FEC_NOTA smalldatetime NULL," &
            "CEDULA nvarchar(15) NULL," &
            "TELEFONO nvarchar(14) NULL," &
            "CHEQUE nvarchar(10) NULL," &
            "BANCO nvarchar(50) NULL," &
            "ABONO nvarchar(1) NULL," &
            "COD_MOTIVO nvarchar(2) NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "FECHREG smalldatetime NULL," &
            "CON_VENT nvarchar(1) NULL," &
            "NOM_CLIE nvarchar(100) NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "COD_EMP2 nvarchar(5) NULL," &
            "COD_OPT nvarchar(5) NULL," &
            "ORIREPE nvarchar(2) NULL," &
            "FEC_REPE smalldatetime NULL," &
            "COD_CAUSA nvarchar(3) NULL," &
            "CONTROL float NULL," &
            "NRO_DOC float NULL," &
            "TIPODOC nvarchar(2) NULL," &
            "DIASTRANS float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUNOD_1()
        Try
            ' DES_ARTI is nvarchar(100) here, shorter than the nvarchar(250) DES_ARTI in PRODUCTO,
            ' so a long description copied from there is rejected on insert.
            MiBase.Execute("CREATE TABLE SUNOD_1 (COD_SUC nvarchar(3) null," &
            "NRO_FAC float NULL," &
            "TIPODOC nvarchar(2)  NULL," &
            "COD_ARTI nvarchar(7)  NULL," &
            "CAN_ARTI float  NULL," &
            "PRE_ARTI float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "TIPO_DESC float  NULL," &
            "B_DESC float  NULL," &
            "P_DESC float  NULL," &
            "PVP_BRUTO float  NULL," &
            "PVP_NETO float  NULL," &
            "FECHREG smalldatetime NULL," &
            "NRO_NOTA float  NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "DESC_ADIC float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "DESC_CORP float  NULL," &
            "CONTROL float  NULL," &
            "NRO_DOC float  NULL," &
            "MARCA nvarchar(30) NULL," &
            "DES_ARTI nvarchar(100)  NULL," &
            "TIPO_DIVI nvarchar(3)  NULL," &
            "TASA_CAMB float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUORD()
        Try
            ' Five fixed pairs, ABO_VEN1 to ABO_VEN5 and NRO_ABO1 to NRO_ABO5, hold per-order
            ' amounts and numbers. A sixth pair has no column, so that limit is part of the
            ' schema.
            MiBase.Execute("CREATE TABLE SUORD (COD_SUC nvarchar(3) null," &
            "NRO_ORDEN float NULL," &
            "TIPO_ORDEN float NULL," &
            "FEC_ORDEN smalldatetime  NULL," &
            "FEC_OFREC smalldatetime  NULL," &
            "T_CLIENTE nvarchar(1)  NULL," &
            "NOM_CLIE nvarchar(100)  NULL," &
            "CEDULA nvarchar(14)  NULL," &
            "MON_VEN float  NULL," &
            "DES_VEN float  NULL," &
            "IMPUESTO float  NULL," &
            "SALDO float  NULL," &
            "ABO_VEN1 float  NULL," &
            "ABO_VEN2 float  NULL," &
            "ABO_VEN3 float NULL," &
            "ABO_VEN4 float  NULL," &
            "ABO_VEN5 float  NULL," &
            "NRO_FACT float  NULL," &
            "FEC_FACT smalldatetime  NULL," &
            "NRO_ABO1 float  NULL," &
            "NRO_ABO2 float  NULL," &
            "NRO_ABO3 float NULL," &
            "NRO_ABO4 float  NULL," &
            "NRO_ABO5 float  NULL," &
            "NOTACRED nvarchar(1)  NULL," &
            "SOB_REP float  NULL," &
            "COD_EMP nvarchar(5)  NULL," &
            "COD_EMP2 nvarchar(5)  NULL," &
            "COD_OPT nvarchar(5)  NULL," &
            "FEC_REPE smalldatetime  NULL," &
            "CANT_REPE float  NULL," &
            "ORIREPE nvarchar(2)  NULL," &
            "COD_CAUSA nvarchar(3)  NULL," &
            "EMP_DETE nvarchar(5)  NULL," &
            "TIPO_PROMO float  NULL," &
            "CON_VENT nvarchar(1)  NULL," &
            "IMPRIME nvarchar(1)  NULL," &
            "NRO_CARGA float  NULL," &
            "COD_PROMO nvarchar(8)  NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "FECHREG smalldatetime  NULL," &
            "CON_PAGO float  NULL," &
            "COD_LABO nvarchar(5)  NULL," &
            "STATUS nvarchar(30)  NULL," &
            "CONTROL float  NULL," &
            "NRO_NOTA float  NULL," &
            "DIASREST nvarchar(2)  NULL," &
            "LITERAL nvarchar(30)  NULL," &
            "STATUS_VTAS nvarchar(1)  NULL," &
            "DIASTRANS float  NULL," &
            "USU_MODIFICA nvarchar(5)  NULL," &
            "CLIENTE nvarchar(14)  NULL," &
            "NRO_ENV float  NULL," &
            "hor_fec nVARCHAR(14) NULL," &
            "NRO_EXAMEN float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUORD_1()
        Try
            ' Has the columns of D317668553 plus TIPO_DIVI and TASA_CAMB, placed before MARCA.
            MiBase.Execute("CREATE TABLE SUORD_1 (COD_SUC nvarchar(3) null," &
            "TIPO_ORDEN float NULL," &
            "NRO_ORDEN float NULL," &
            "COD_ARTI nvarchar(7)  NULL," &
            "CAN_ARTI float  NULL," &
            "TIP_ARTI nvarchar(1)  NULL," &
            "PVP_ARTI float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "TIPO_DESC float  NULL," &
            "B_DESC float  NULL," &
            "P_DESC float  NULL," &
            "PVP_BRUTO float  NULL," &
            "PVP_NETO float  NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "DESC_ADIC float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "DESC_CORP float  NULL," &
            "TIPO_PRO float  NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "PVP_ANTE float  NULL," &
            "CONTROL float  NULL," &
            "TIPO_DIVI nvarchar(3)  NULL," &
            "TASA_CAMB float NULL," &
            "MARCA nvarchar(30) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUPAG()
        Try
            ' COD_PAGO is nvarchar(5) here, while PAGOS stores COD_PAGO as nvarchar(2). COD_DEFI
            ' and COD_STRUC are floats.
            MiBase.Execute("CREATE TABLE SUPAG (COD_PAGO nvarchar(5) null," &
            "NOM_PAGO nvarchar(200) NULL," &
            "COD_DEFI float NULL," &
            "COD_STRUC float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUPRE()
        Try
            ' Each row carries its own branch values (NOM_SUC, TLF_SUC, RIF_SUC, Dir_Suc) instead
            ' of a reference to CONTROL or SISUC. Taller is nvarchar(15) here, while CONTROL has a
            ' one-character Taller.
            MiBase.Execute("CREATE TABLE SUPRE (COD_SUC nvarchar(3) null," &
            "NOM_SUC nvarchar(100) NULL," &
            "TLF_SUC nvarchar(30) NULL," &
            "RIF_SUC nvarchar(15) NULL," &
            "Dir_Suc nvarchar(250) NULL," &
            "NRO_PRE float NULL," &
            "FEC_PRE smalldatetime NULL," &
            "T_CLIENTE nvarchar(1) NULL," &
            "CEDULA nvarchar(15) NULL," &
            "NOM_CLIE nvarchar(100) NULL," &
            "DIRECCION nvarchar(500) NULL," &
            "TELEFONO nvarchar(14) NULL," &
            "MON_VEN float NULL," &
            "DES_VEN float NULL," &
            "IMPUESTO float NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "hor_fec nVARCHAR(14) NULL," &
            "Taller nvarchar(15) NULL," &
            "TIPO_SUC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUPRE_1()
        Try
            ' Shares COD_SUC and NRO_PRE with SUPRE. Unlike SUFAC_1, it has no FECHREG and no
            ' DESC_ADIC.
            MiBase.Execute("CREATE TABLE SUPRE_1 (COD_SUC nvarchar(3) null," &
            "NRO_PRE float NULL," &
            "COD_ARTI nvarchar(7)  NULL," &
            "CAN_ARTI float  NULL," &
            "PRE_ARTI float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "TIPO_DESC float  NULL," &
            "B_DESC float  NULL," &
            "P_DESC float  NULL," &
            "PVP_BRUTO float  NULL," &
            "PVP_NETO float  NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "TOTAL_NETO float  NULL," &
            "TIPO_PRO float  NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "TIPO_DIVI nvarchar(3)  NULL," &
            "TASA_CAMB float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESURET()
        Try
            MiBase.Execute("CREATE TABLE SURET (COD_RET nvarchar(5) null," &
            "NOM_RET nvarchar(50) NULL," &
            "FIGURA nvarchar(1) NULL," &
            "VALOR float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUTAR()
        Try
            MiBase.Execute("CREATE TABLE SUTAR (NOM_TARJ nvarchar(20) null," &
            "NOM_BANCO nvarchar(100) NULL," &
            "POR_RETENC float NULL," &
            "POR_IMPUES float NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "TIPO_SUC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLESUTCT()
        Try
            MiBase.Execute("CREATE TABLE SUTCT (CODIGO float null," &
            "DESCRIPCION nvarchar(20) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLETABCAUSA()
        Try
            ' COD_CAUSA here holds at most two characters; a longer value is rejected on insert.
            MiBase.Execute("CREATE TABLE TABCAUSA (COD_CAUSA nvarchar(2) null," &
            "DES_CAUSA nvarchar(60) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLETASACAM()
        Try
            ' ID is IDENTITY(1,1) NOT NULL, so SQL Server numbers rows 1, 2, 3 as they are
            ' inserted, and inserts must leave ID out of the column list. Numbers taken by failed
            ' or rolled-back inserts are not reused, so gaps can appear.
            MiBase.Execute("CREATE TABLE TASACAM (MONEDA_DE nvarchar(3) null," &
            "FEC_CAMBIO smalldatetime NULL," &
            "MULTIPLICA float NULL," &
            "MONEDA_A nvarchar(3) NULL," &
            "DIVISOR float NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "ID int IDENTITY(1,1) not NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLETEMP()
        Try
            ' Has the columns of ASISTEN_1 plus COD_SUC, RANGO1, RANGO2 and MES, in a different
            ' order.
            MiBase.Execute("CREATE TABLE TEMP (COD_SUC nvarchar(3) null," &
            "NRO_REG float NULL," &
            "DIA nvarchar(2)  NULL," &
            "HORA1 nvarchar(14)  NULL," &
            "HORA2 nvarchar(14)  NULL," &
            "HORA3 nvarchar(14)  NULL," &
            "HORA4 nvarchar(14)  NULL," &
            "TOTAL nvarchar(14)  NULL," &
            "FECHA smalldatetime  NULL," &
            "COD_EMPL nvarchar(5)  NULL," &
            "RANGO1 nvarchar(14)  NULL," &
            "RANGO2 nvarchar(14)  NULL," &
            "MES nvarchar(8) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLETIPOPRO()
        Try
            ' TIPO_PRO is a float here, as in PRODUCTO and CODIFICA. STA_INV allows 8 characters
            ' here but 1 in PRODUCTO.
            MiBase.Execute("CREATE TABLE TIPOPRO (TIPO_PRO float null," &
            "DESCRIPCIO nvarchar(100) NULL," &
            "STATUS nvarchar(1) NULL," &
            "STA_VTA nvarchar(1) NULL," &
            "PORC_DESC float NULL," &
            "STA_INV nvarchar(8) NULL," &
            "ST nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEUBICA()
        Try
            MiBase.Execute("CREATE TABLE UBICA (COD_UBICA nvarchar(4) null," &
            "DESCRIPCION nvarchar(30) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEVENCOM()
        Try
            ' VENHIS below repeats this column list and adds TIPO_DIVI, NROZ and TASA_CAMB, with
            ' hor_fec placed later. Code that copies rows from VENCOM to VENHIS by position must
            ' account for that order.
            MiBase.Execute("CREATE TABLE VENCOM (COD_SUC nvarchar(3) null," &
            "NRO_DOC float NULL," &
            "NRO_FAC float NULL," &
            "MOTIVO nvarchar(2) NULL," &
            "COND_VENT nvarchar(1) NULL," &
            "TRANSAC float NULL," &
            "FEC_FAC smalldatetime NULL," &
            "TIPO_PRO float NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "COS_ARTI float  NULL," &
            "CAN_ARTI float  NULL," &
            "PVP_ARTI float  NULL," &
            "PVP_BRUTO float  NULL," &
            "P_DESC float  NULL," &
            "B_DESC float  NULL," &
            "TIPO_DESC float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "PVP_NETO float  NULL," &
            "P_DESC_ADI float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "COD_EMP nvarchar(5)  NULL," &
            "COD_EMP2 nvarchar(5)  NULL," &
            "COD_OPT nvarchar(5)  NULL," &
            "COD_CLI nvarchar(14)  NULL," &
            "CEDULA nvarchar(15)  NULL," &
            "NOM_CLIE nvarchar(100)  NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "CASA nvarchar(10)  NULL," &
            "MODELO nvarchar(10)  NULL," &
            "COLOR nvarchar(10)  NULL," &
            "LINEA nvarchar(10)  NULL," &
            "SUB_LINEA nvarchar(10)  NULL," &
            "CLASE nvarchar(10)  NULL," &
            "TIPO_VISI nvarchar(10)  NULL," &
            "USUARIO nvarchar(30)  NULL," &
            "PVP_ANTE float  NULL," &
            "CONTROL float  NULL," &
            "COD_PROV nvarchar(5)  NULL," &
            "P_RETE float  NULL," &
            "hor_fec nVARCHAR(14) NULL," &
            "N_RETE nvarchar(15)  NULL," &
            "FECHA_RETEN smalldatetime NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub TABLEVENHIS()
        Try
            MiBase.Execute("CREATE TABLE VENHIS (COD_SUC nvarchar(3) null," &
            "NRO_DOC float NULL," &
            "NRO_FAC float NULL," &
            "MOTIVO nvarchar(2) NULL," &
            "COND_VENT nvarchar(1) NULL," &
            "TRANSAC float NULL," &
            "FEC_FAC smalldatetime NULL," &
            "TIPO_PRO float NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "COS_ARTI float  NULL," &
            "CAN_ARTI float  NULL," &
            "PVP_ARTI float  NULL," &
            "PVP_BRUTO float  NULL," &
            "P_DESC float  NULL," &
            "B_DESC float  NULL," &
            "TIPO_DESC float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "PVP_NETO float  NULL," &
            "P_DESC_ADI float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "COD_EMP nvarchar(5)  NULL," &
            "COD_EMP2 nvarchar(5)  NULL," &
            "COD_OPT nvarchar(5)  NULL," &
            "COD_CLI nvarchar(14)  NULL," &
            "CEDULA nvarchar(15)  NULL," &
            "NOM_CLIE nvarchar(100)  NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "CASA nvarchar(10)  NULL," &
            "MODELO nvarchar(10)  NULL," &
            "COLOR nvarchar(10)  NULL," &
            "LINEA nvarchar(10)  NULL," &
            "SUB_LINEA nvarchar(10)  NULL," &
            "CLASE nvarchar(10)  NULL," &
            "TIPO_VISI nvarchar(10)  NULL," &
            "USUARIO nvarchar(30)  NULL," &
            "PVP_ANTE float  NULL," &
            "CONTROL float  NULL," &
            "COD_PROV nvarchar(5)  NULL," &
            "P_RETE float  NULL," &
            "N_RETE nvarchar(15)  NULL," &
            "FECHA_RETEN smalldatetime NULL," &
            "TIPO_DIVI nvarchar(3)  NULL," &
            "NROZ float  NULL," &
            "hor_fec nVARCHAR(14) NULL," &
            "TASA_CAMB float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEVENTEMP()
        Try
            ' Adds MONTO_VTA, GRAVABLE, EXENTO, COD_GER and TIPO_MERC to the VENCOM columns,
            ' limits COD_CLI to 8 characters instead of 14, and has no P_RETE, N_RETE, FECHA_RETEN
            ' or hor_fec columns.
            MiBase.Execute("CREATE TABLE VENTEMP (COD_SUC nvarchar(3) null," &
            "NRO_DOC float NULL," &
            "NRO_FAC float NULL," &
            "MOTIVO nvarchar(2) NULL," &
            "COND_VENT nvarchar(1) NULL," &
            "TRANSAC float NULL," &
            "FEC_FAC smalldatetime NULL," &
            "TIPO_PRO float NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "COS_ARTI float  NULL," &
            "CAN_ARTI float  NULL," &
            "PVP_ARTI float  NULL," &
            "PVP_BRUTO float  NULL," &
            "P_DESC float  NULL," &
            "B_DESC float  NULL," &
            "MONTO_VTA float  NULL," &
            "GRAVABLE float  NULL," &
            "EXENTO float  NULL," &
            "TIPO_DESC float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "PVP_NETO float  NULL," &
            "P_DESC_ADI float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "COD_EMP nvarchar(5)  NULL," &
            "COD_EMP2 nvarchar(5)  NULL," &
            "COD_OPT nvarchar(5)  NULL," &
            "COD_GER nvarchar(5)  NULL," &
            "COD_CLI nvarchar(8)  NULL," &
            "CEDULA nvarchar(15)  NULL," &
            "NOM_CLIE nvarchar(100)  NULL," &
            "TIPO_SUC nvarchar(1)  NULL," &
            "CASA nvarchar(10)  NULL," &
            "MODELO nvarchar(10)  NULL," &
            "COLOR nvarchar(10)  NULL," &
            "LINEA nvarchar(10)  NULL," &
            "SUB_LINEA nvarchar(10)  NULL," &
            "CLASE nvarchar(10)  NULL," &
            "TIPO_VISI nvarchar(10)  NULL," &
            "USUARIO nvarchar(30)  NULL," &
            "PVP_ANTE float  NULL," &
            "CONTROL float  NULL," &
            "COD_PROV nvarchar(5)  NULL," &
            "TIPO_MERC nvarchar(1) NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLECARGO_1()
        Try
            ' Same columns as D317668553 with CODIGO nvarchar(15) added in front and COD_ARTI
            ' moved before TIPO_ORDEN. The empty Catch means a failure here shows nothing.
            MiBase.Execute("CREATE TABLE CARGO_1 (CODIGO nvarchar(15) null," &
            "COD_SUC nvarchar(3) NULL," &
            "COD_ARTI nvarchar(7) NULL," &
            "TIPO_ORDEN float NULL," &
            "NRO_ORDEN float NULL," &
            "CAN_ARTI float  NULL," &
            "TIP_ARTI nvarchar(1)  NULL," &
            "PVP_ARTI float  NULL," &
            "P_IMPUESTO float  NULL," &
            "B_IMPUESTO float  NULL," &
            "TIPO_DESC float  NULL," &
            "B_DESC float  NULL," &
            "P_DESC float  NULL," &
            "PVP_BRUTO float  NULL," &
            "PVP_NETO float  NULL," &
            "FECHREG smalldatetime NULL," &
            "TIPO_SUC nvarchar(1) NULL," &
            "DESC_ADIC float  NULL," &
            "B_DESC_ADI float  NULL," &
            "TOTAL_NETO float  NULL," &
            "DESC_CORP float  NULL," &
            "TIPO_PRO float  NULL," &
            "DES_ARTI nvarchar(250)  NULL," &
            "PVP_ANTE float  NULL," &
            "CONTROL float  NULL," &
            "MARCA nvarchar(30) NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLECTANC()
        Try
            ' Mirrors CTAPAG's columns, adds NOTA and FEC_NC, drops ULT_ISLR and moves FEC_FACT
            ' up. FACTURA, NOTA and CONTROL are each nvarchar(15).
            MiBase.Execute("CREATE TABLE CTANC (ID float null," &
                           "FECHA smalldatetime NULL," &
                           "FEC_FACT smalldatetime NULL," &
                           "COD_EMP nvarchar(5) NULL," &
                           "COD_PRO nvarchar(5) NULL," &
                           "COD_PAG nvarchar(5) NULL," &
                           "COND nvarchar(1) NULL," &
                           "FACTURA nvarchar(15) NULL," &
                           "NOTA nvarchar(15) NULL," &
                           "CONTROL nvarchar(15) NULL," &
                           "DIAS float NULL," &
                           "EXENTO float NULL," &
                           "MONTO float NULL," &
                           "IMPUESTO float NULL," &
                           "IVA float NULL," &
                           "NETO float NULL," &
                           "OBS nvarchar(200) NULL," &
                           "FEC_NC smalldatetime NULL," &
                           "Status nvarchar(1) NULL," &
                           "FECHA_RETEN smalldatetime NULL," &
                           "NRO_RETENCION float NULL," &
                           "IVA_RETENIDO float NULL," &
                           "FECHA_ISLR smalldatetime NULL," &
                           "MONTO_ISLR float NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLEDEPOSITOS()
        Try
            ' COD_ARTI and COD_ALMACEN are not declared unique together, so the same article can
            ' have two rows for one COD_ALMACEN. COD_ALTER has the 30-character width of COD_ALTER
            ' in PRODUCTO.
            MiBase.Execute("CREATE TABLE DEPOSITOS (TIPO_PRO float null," &
            "COD_ARTI nvarchar(7) NULL," &
            "COD_ALTER nvarchar(30) NULL," &
            "DES_ARTI nvarchar(250) NULL," &
            "COSTO float NULL," &
            "CAN_EXIS float NULL," &
            "FABRI_CASA nvarchar(10) NULL," &
            "COD_ALMACEN nvarchar(10) NULL," &
            "FEC_ING smalldatetime NULL," &
            "FEC_MOD smalldatetime NULL," &
            "COD_USU nvarchar(5) NULL," &
            "COD_PROV nvarchar(5) NULL," &
            "MODELO nvarchar(10) NULL)")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same column list as SIPED, except NOM_PROV nvarchar(200) and Nota_Entrega nvarchar(15). The
    ''' statement is a single long string rather than joined fragments, so an edit must keep every
    ''' comma inside it.
    ''' </summary>
    Private Sub TABLESIPEDPRE()
        Try
            ' As Configuración's Pre-Carga setting creates it (frmConfgurarSistema.GestionControl), which then fails quietly.
            MiBase.Execute("CREATE TABLE SIPEDPRE (COD_SUC nvarchar(3) null,NRO_PEDI nvarchar(7) NULL,COD_ARTI nvarchar(7) NULL,DES_ARTI nvarchar(250) NULL,CAN_ARTI float NULL,PVP_ARTI float NULL,COST_UNI float NULL,COST_TOT float NULL,P_IMPUESTO float NULL,B_IMPUESTO float NULL,CAN_ANTE float NULL,COD_PROV nvarchar(5) NULL,NRO_FACT nvarchar(20) NULL,NRO_ORDEN nvarchar(20) NULL,FECHA smalldatetime NULL,FECHREG smalldatetime NULL,TIPO_SUC nvarchar(1) NULL,TIPO_DIVI nvarchar(3) NULL,TASA_CAMB float NULL,COST_MON float NULL,COST_PRO float NULL,CONTROL nvarchar(20) NULL,NOM_PROV nvarchar(200) NULL,P_DESC float NULL,B_DESC float NULL,CD_PAGO float NULL,STATUS nvarchar(1) NULL,USUARIO nvarchar(30) NULL,Sta_Pedi nvarchar(1) NULL,Cons_Reg float NULL,STA_ENTRADA nvarchar(1) NULL,Nota_Entrega nvarchar(15) NULL,NRO_RETENCION float NULL,IVA_RETENIDO float NULL,FECHA_FACT smalldatetime NULL,FECHA_RETEN smalldatetime NULL)")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Columns here are varchar, not nvarchar, and have no NULL clause, so they take the session's
    ''' default nullability. AÑO is text of up to five characters rather than the float used in
    ''' CARGO.
    ''' </summary>
    Private Sub TABLESUVEHI()
        Try
            ' As Configuración's workshop setting creates it (frmConfgurarSistema.GestionControl), which then fails quietly.
            MiBase.Execute("CREATE TABLE SUVEHI (PLACA VARCHAR(15) ,SERIAL VARCHAR(50) ,MODELO VARCHAR(50) ,MARCA VARCHAR(50) ,AÑO VARCHAR(5) ,COLOR VARCHAR(50) ,kmh VARCHAR(30) ,CONDUCTOR VARCHAR(100) )")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Every column is text, including Precio, IVA and Monto at varchar(13), so amounts are stored
    ''' as formatted strings. nVARCHAR(05) is simply a width of 5.
    ''' </summary>
    Private Sub TABLEZEBRA()
        Try
            ' As Impresoras creates it for Godex labels (frmConfigPrint) when it is missing.
            MiBase.Execute("CREATE TABLE zebra (COD_SUC nVARCHAR(05) ," &
            "Cod_Arti  varchar(15) ," &
            "Des_Arti  varchar(100) ," &
            "Almacen   varchar(03) ," &
            "Fecha     varchar(10) ," &
            "Precio    varchar(13) ," &
            "IVA       varchar(13) ," &
            "Monto     varchar(13) ," &
            "DesPrea   varchar(15) ," &
            "DesPreb   varchar(15) ," &
            "DesPrec   varchar(15) )")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLEPARCHEQ()
        Try
            ' Holds X/Y float pairs and FontZ_ float sizes for each COD_BANCO. With no key, two
            ' rows for one COD_BANCO can exist side by side.
            MiBase.Execute("CREATE TABLE PARCHEQ (COD_BANCO nvarchar(5) null," &
            "COR_MON_X float NULL," &
            "COR_MON_Y float NULL," &
            "COR_BEN_X float NULL," &
            "COR_BEN_Y float NULL," &
            "COR_CAN_X float NULL," &
            "COR_CAN_Y float NULL," &
            "COR_FEC_X float NULL," &
            "COR_FEC_Y float NULL," &
            "COR_CAD_X float NULL," &
            "COR_CAD_Y float NULL," &
            "COR_END_X float NULL," &
            "COR_END_Y float NULL," &
            "FontZ_Mon float NULL," &
            "FontZ_Ben float NULL," &
            "FontZ_Cif float NULL," &
            "FontZ_Fec float NULL," &
            "FontZ_End float NULL," &
            "FontZ_Cad float NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLECONFIGFISCAL()
        Try
            ' Four groups of paper and margin settings told apart by suffix (none, N, P, A), eight
            ' 250-character text lines, and two image columns: FOTO of type IMAGE and LOGO as
            ' VARCHAR(MAX), with ID_LOGO beside it.
            MiBase.Execute("CREATE TABLE CONFIGFISCAL (COD_SUC nvarchar(3) null," &
                           "FORMA_PAPEL NVARCHAR(1) NULL," &
                           "TIPO_PAPEL NVARCHAR(10) NULL," &
                           "FORMA_PAPELN NVARCHAR(1) NULL," &
                           "TIPO_PAPELN NVARCHAR(10) NULL," &
                           "FORMA_PAPELP NVARCHAR(1) NULL," &
                           "TIPO_PAPELP NVARCHAR(10) NULL," &
                           "FORMA_PAPELA NVARCHAR(1) NULL," &
                           "TIPO_PAPELA NVARCHAR(10) NULL," &
                           "MARGEN_IZQ float NULL," &
                           "MARGEN_DER float NULL," &
                           "MARGEN_SUP float NULL," &
                           "MARGEN_INF float NULL," &
                           "MARGEN_IZQN float NULL," &
                           "MARGEN_DERN float NULL," &
                           "MARGEN_SUPN float NULL," &
                           "MARGEN_INFN float NULL," &
                           "MARGEN_IZQP float NULL," &
                           "MARGEN_DERP float NULL," &
                           "MARGEN_SUPP float NULL," &
                           "MARGEN_INFP float NULL," &
                           "MARGEN_IZQA float NULL," &
                           "MARGEN_DERA float NULL," &
                           "MARGEN_SUPA float NULL," &
                           "MARGEN_INFA float NULL," &
                           "LINEA1 NVARCHAR(250) NULL," &
                           "LINEA2 NVARCHAR(250) NULL," &
                           "LINEA3 NVARCHAR(250) NULL," &
                           "LINEA4 NVARCHAR(250) NULL," &
                           "LINEA5 NVARCHAR(250) NULL," &
                           "LINEA6 NVARCHAR(250) NULL," &
                           "LINEA7 NVARCHAR(250) NULL," &
                           "LINEA8 NVARCHAR(250) NULL," &
                           "FOTO IMAGE NULL," &
                           "ID_LOGO VARCHAR(50) NULL," &
                           "LOGO VARCHAR(MAX) NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLECUADREMONEDA()
        Try
            ' id is IDENTITY(1,1) NOT NULL, so SQL Server numbers rows from 1.
            ' cuadremoneda_1.cuadremoneda_id has the same int type, but no foreign key requires it
            ' to name an existing id.
            MiBase.Execute("CREATE TABLE cuadremoneda (id INT IDENTITY(1,1) NOT NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "denominacion nvarchar(50) NULL," &
            "valor float NULL," &
            "tipomoneda nvarchar(3) NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLECUADREMONEDA_1()
        Try
            ' Each row gets its own identity id. It also holds a closing day in dia_cierre and
            ' separate divisa and bolivar columns for fondo and entrega.
            MiBase.Execute("CREATE TABLE cuadremoneda_1 (id INT IDENTITY(1,1) NOT NULL," &
            "COD_SUC nvarchar(3) NULL," &
            "dia_cierre smalldatetime NULL," &
            "cuadremoneda_id int NULL," &
            "cantidad float NULL," &
            "fondo_divisa float NULL," &
            "fondo_bolivar float NULL," &
            "entrega_divisa float NULL," &
            "entrega_bolivar float NULL," &
            "fechreg smalldatetime NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLEEdoCtaLBan()
        Try
            ' IdReg is an identity, numbered like the cuadremoneda ids. Unlike the silent methods
            ' around it, this one shows the error message on failure.
            MiBase.Execute("CREATE TABLE EdoCtaLBan (IdReg INT IDENTITY(1,1) NOT NULL," &
                            "NRO_CTA nvarchar(20) NULL," &
                            "xRanIni smalldatetime NULL," &
                            "xRanFin smalldatetime NULL," &
                            "SaldoIni float NULL," &
                            "SaldoLib float NULL," &
                            "SaldoBan float NULL)")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLEGEMPRESA()
        Try
            ' COD_SUC is nvarchar(5), as in CONTROL. ULT_COMP, ULT_RETENCION and ULT_ISLR are
            ' float counters, and USUARIO keeps the five-character width used in ACCESO.
            MiBase.Execute("CREATE TABLE GEMPRESA (COD_EMP nvarchar(5) null," &
            "NOM_EMP nvarchar(100) NULL," &
            "RIF_EMP nvarchar(15) NULL," &
            "TLF_EMP nvarchar(50) NULL," &
            "DIR_EMP nvarchar(200) NULL," &
            "CON_EMP nvarchar(100) NULL," &
            "COD_SUC nvarchar(5) NULL," &
            "CIUDAD nvarchar(50) NULL," &
            "ULT_COMP float NULL," &
            "ULT_RETENCION float NULL," &
            "USUARIO nvarchar(5) NULL," &
            "Arch_IVA float NULL," &
            "ULT_ISLR float NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLESUCTA()
        Try
            ' COD_CTA nvarchar(5) matches the COD_CTA width in SUCTA_1 and ITCAJA. NRO_CTA allows
            ' 20 characters, as in SUBAN, ITTRANS and EdoCtaLBan.
            MiBase.Execute("CREATE TABLE SUCTA (COD_CTA nvarchar(5) null," &
            "COD_BANC nvarchar(3) NULL," &
            "NRO_CTA nvarchar(20) NULL," &
            "COD_EMP nvarchar(5) NULL," &
            "SAL_INI float NULL," &
            "SAL_FIN float NULL," &
            "FECHA smalldatetime NULL," &
            "STATUS nvarchar(1) NULL," &
            "OBS nvarchar(200) NULL," &
            "FEC_ANULA smalldatetime NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLESUCTA_1()
        Try
            ' NRO_CHE is nvarchar(8), so a nine-character number is rejected on insert. ESTADO is
            ' free text of up to 20 characters.
            MiBase.Execute("CREATE TABLE SUCTA_1 (COD_CTA nvarchar(5) null," &
            "NRO_CHE nvarchar(8) NULL," &
            "ESTADO nvarchar(20) NULL," &
            "FECHA smalldatetime NULL," &
            "MONTO float NULL," &
            "BENEFICIARIO nvarchar(100) NULL," &
            "MOTIVO nvarchar(200) NULL," &
            "FEC_ANULA smalldatetime NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLEITTRANS()
        Try
            ' ID is a nullable float rather than an identity, so the writer numbers the rows.
            ' TTRANSA and TIPO are text.
            MiBase.Execute("CREATE TABLE ITTRANS (ID float null," &
            "FECHA smalldatetime NULL," &
            "COD_EMPR nvarchar(5)  NULL," &
            "NRO_CTA nvarchar(20) NULL," &
            "TTRANSA nvarchar(10) NULL," &
            "TIPO nvarchar(20) NULL," &
            "REF nvarchar(20) NULL," &
            "Monto float NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ITCAJA()
        Try
            MiBase.Execute("CREATE TABLE ITCAJA (IdTrans float null," &
                           "FECHA smalldatetime NULL," &
                           "COD_EMPR nvarchar(5)  NULL," &
                           "Des_Trans nvarchar(10) NULL," &
                           "Monto float NULL," &
                           "TPAGO nvarchar(50) NULL," &
                           "Concepto nvarchar(200) NULL," &
                           "RPAGO nvarchar(20) NULL," &
                           "COD_BANC nvarchar(3) NULL," &
                           "COD_CTA nvarchar(5) NULL," &
                           "OBSERVA nvarchar(200) NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SUPAG()
        Try
            MiBase.Execute("CREATE TABLE SUPAG (COD_PAGO nvarchar(5) null," &
            "NOM_PAGO nvarchar(200) NULL," &
            "COD_DEFI float NULL," &
            "COD_STRUC float NULL)")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLECONFIGCORREO()
        Try
            MiBase.Execute("CREATE TABLE CONFIGCORREO (" &
            "Cod_Suc NVARCHAR(05) ," &
            "Usuario nVARCHAR(60) ," &
            "Clave   NVARCHAR(60) ," &
            "Flags_NUEVO nvarchar(1) ," &
            "Flags_Pagos nvarchar(1) ," &
            "Flags_Envio nvarchar(1) ," &
            "Flags_Recep nvarchar(1) ," &
            "Flags_Dispo nvarchar(1) ," &
            "Mensaje nvarchar(500) )")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TABLEHISIGTF()
        Try
            ' No column has a NULL clause, so nullability follows the session's default. BASE,
            ' P_IGTF, B_IGTF and NETO are independent floats, and the table does not keep NETO
            ' consistent with the others.
            MiBase.Execute("CREATE TABLE HISIGTF (" &
            "Cod_Suc NVARCHAR(05) ," &
            "NRO_DOC Float ," &
            "NRO_FAC Float ," &
            "CONTROL FLOAT ," &
            "TRANSAC Float ," &
            "FECHA smalldatetime ," &
            "BASE float ," &
            "P_IGTF Float ," &
            "B_IGTF Float ," &
            "NETO FLOAT )")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Compares the combo text with three fixed labels; any other text leaves both boxes as they
    ''' were. ConectionSTRING tests only for Windows Authentication, so the other two choices both
    ''' send uid and pwd from these boxes.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "Windows Authentication" Then
            ' The boxes are disabled but keep their text, and ConectionSTRING still writes that
            ' text into the connection string next to Trusted_Connection.
            TextBox1.Enabled = False
            TextBox3.Enabled = False
        ElseIf ComboBox2.Text = "SQL Server Authentication" Then
            TextBox1.Enabled = True
            TextBox3.Enabled = True
            ' Choosing SQL Server Authentication always resets the user to sa, replacing any name
            ' typed earlier. The password box keeps its contents.
            TextBox1.Text = "sa"
        ElseIf ComboBox2.Text = "Azure Active Directory" Then
            TextBox1.Enabled = True
            TextBox3.Enabled = True
            ' Clears the user name, so the sa default left by the other choice is not sent with
            ' this one.
            TextBox1.Text = Nothing
        End If
    End Sub
End Class
