' Sets up a branch's database on first run and then hands off to Form3. On load it opens MiBase
' with Windows authentication, and Consulta fills the fields from any existing CONTROL row and
' locks them; a locked TextBox1 later tells Button1_Click that setup was already done. On a first
' configuration the click runs three steps in order. Registro opens Cn to master and creates two
' tables, Licencia derives two strings from a network adapter's MAC address and stores them
' through Cn, and Actualiza seeds the business tables in MiBase that are still empty. Every valid
' click rewrites CrFile.dsn before showing Form3 and hiding this form.
Imports System.Security.Principal
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Data.SqlClient
Imports ADODB
Imports System.Data.Sql
Imports Microsoft.Win32

Public Class Form2
    ''' <summary>
    ''' Connection to the master database. Only Registro opens it, using the SQL login from vGlobal,
    ''' and Licencia then reuses it; it stays Nothing until the first-run path is taken.
    ''' </summary>
    Public Cn As ADODB.Connection
    ''' <summary>
    ''' Connection to vGlobal.Database on this computer's instance. Form2_Load opens it, and
    ''' Consulta and Actualiza use it.
    ''' </summary>
    Public MiBase As ADODB.Connection

    ''' <summary>
    ''' Rs serves Actualiza's per-table checks, and Rc serves Consulta and Licencia. Each is opened
    ''' and closed around one query, so the same recordset can be reused for the next table.
    ''' </summary>
    Public Rs    As ADODB.Recordset
    Public Rc    As ADODB.Recordset

    Dim x As Long
    ''' <summary>
    ''' Working state for Licencia. Keys and IdReg are only ever appended to and never reset, so
    ''' they hold the result of the single Licencia call; Hex0 buffers up to four characters before
    ''' they move into IdReg.
    ''' </summary>
    Dim Hex, ObjMacAdress, Hex0, IdReg, Keys As String
    Dim colNetAdapters, objWMIService As Object
    Dim strComputer As String

    ''' <summary>
    ''' Doubles each single quote so user text can sit inside a quoted SQL literal built by
    ''' concatenation; for example, a'b becomes a''b. Every TextBox value written to SQL passes
    ''' through here, but computed values such as Today, IdReg and Keys do not.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Private Sub Consulta()
        Try
            With Rc
                ' Only the first row is read. A column is copied into its box only when it is not
                ' NULL, so a NULL leaves the box as it was.
                .Open("SELECT *FROM CONTROL", MiBase)
                If .EOF = False Then
                    If IsDBNull(.Fields("COD_SUC").Value) = False Then TextBox1.Text = .Fields("COD_SUC").Value
                    If IsDBNull(.Fields("NRO_SUC").Value) = False Then TextBox2.Text = .Fields("NRO_SUC").Value
                    If IsDBNull(.Fields("NOM_SUC").Value) = False Then TextBox3.Text = .Fields("NOM_SUC").Value
                    If IsDBNull(.Fields("RIF_SUC").Value) = False Then TextBox4.Text = .Fields("RIF_SUC").Value
                    If IsDBNull(.Fields("DIR_SUC").Value) = False Then TextBox5.Text = .Fields("DIR_SUC").Value
                    If IsDBNull(.Fields("TLF_SUC").Value) = False Then TextBox6.Text = .Fields("TLF_SUC").Value
                    If IsDBNull(.Fields("TLF_SUC1").Value) = False Then TextBox7.Text = .Fields("TLF_SUC1").Value
                    If IsDBNull(.Fields("CIU_SUC").Value) = False Then TextBox8.Text = .Fields("CIU_SUC").Value
                    ' Locking the fields marks the branch as already configured; Button1_Click
                    ' reads TextBox1.Enabled to skip Registro, Licencia and Actualiza.
                    TextBox1.Enabled = False
                    TextBox2.Enabled = False
                    TextBox3.Enabled = False
                    TextBox4.Enabled = False
                    TextBox5.Enabled = False
                    TextBox6.Enabled = False
                    TextBox7.Enabled = False
                    TextBox8.Enabled = False
                End If
                ' Rc is closed here so that Licencia can open it again later.
                .Close()
            End With


        Catch ex As Exception
            ' Any failure, including a missing CONTROL table, is only shown; loading continues
            ' with the fields left editable, so setup will run on the click.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Registro()

        ''Crea Conexion
        Cn = New ADODB.Connection
        Try
            ' SQL authentication against master on vGlobal.Server's named instance; for example,
            ' server SRV and instance X give server=SRV\X.
            Cn.ConnectionString = "driver={SQL Server};server=" + vGlobal.Server + "\" + vGlobal.Instance + ";uid=" + vGlobal.User + ";pwd=" + vGlobal.Password + ";database=master"
            Cn.CommandTimeout = 30   'SEGUNDOS
            ' If the connection cannot be opened, the message is shown and End stops the whole
            ' application, so Licencia never runs without an open Cn.
            Cn.Open()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            End
        End Try

        Try
            ' Both tables are created in master rather than in the application database. If the
            ' first CREATE fails, for instance because the table already exists, the second one is
            ' not attempted.
            Cn.Execute("CREATE TABLE spt_fallback_dbs (xserautorize nvarchar(40) null,xserlegit NVARCHAR(12) NULL,xserdate SMALLDATETIME NULL,xsereg NVARCHAR(24) NULL,xserlic NVARCHAR(12) NULL,xsersta NVARCHAR(1) NULL)")
            Cn.Execute("CREATE TABLE spt_fallback_demo (xseridday INT IDENTITY(1,1) NOT NULL,xserdemodate SMALLDATETIME NULL,xserdemoreg NVARCHAR(12) NULL)")
        Catch ex As Exception
            ' A failure here hides the busy label and reports the message but does not stop
            ' Button1_Click, which still goes on to Licencia and Actualiza.
            Label8.Visible = False
            Application.DoEvents()
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub Licencia()

        Dim i As Long

        ' "." makes the WMI moniker target the local computer.
        strComputer = "."
        objWMIService = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" _
        & strComputer & "\root\cimv2")
        colNetAdapters = objWMIService.ExecQuery _
        ("Select * from Win32_NetworkAdapterConfiguration where IPEnabled=TRUE")

        ' Each pass overwrites ObjMacAdress, so only the last adapter returned is used. With no
        ' adapter it stays Nothing, Len gives 0, the loop below does nothing, and IdReg and Keys
        ' stay empty.
        For Each objNetAdapter In colNetAdapters
            ObjMacAdress = objNetAdapter.MACAddress
        Next

        ' Walks the MAC one character at a time, skipping colons. Keys collects the raw hex
        ' digits, and each digit is also expanded into a two-character pair: 0 to 5 get the
        ' prefixes A to F, 6 to 9 get A to D, and the letters A to F get a digit suffix. The tests
        ' run in order, so once Hex has grown to two characters none of the later one-character
        ' tests can match.
        For i = 1 To Len(ObjMacAdress)
            If Mid(ObjMacAdress, i, 1) <> ":" Then
                Hex = Mid(ObjMacAdress, i, 1)
                Keys = Keys & Hex
                If Hex = "0" Or Hex = "6" Then Hex = "A" & Hex
                If Hex = "1" Or Hex = "7" Then Hex = "B" & Hex
                If Hex = "2" Or Hex = "8" Then Hex = "C" & Hex
                If Hex = "3" Or Hex = "9" Then Hex = "D" & Hex
                If Hex = "4" Then Hex = "E" & Hex
                If Hex = "5" Then Hex = "F" & Hex
                If Hex = "A" Then Hex = Hex & "6"
                If Hex = "B" Then Hex = Hex & "7"
                If Hex = "C" Then Hex = Hex & "8"
                If Hex = "D" Then Hex = Hex & "9"
                If Hex = "E" Then Hex = Hex & "4"
                If Hex = "F" Then Hex = Hex & "5"
                Hex0 = Hex0 & Hex
                ' Every two MAC digits yield four characters, which move to IdReg. For 0A the
                ' pairs are A0 and A6, so IdReg gains A0A6 and Keys gains 0A; a 12-digit MAC gives
                ' 12 characters in Keys and 24 in IdReg, matching the widths of xserlic and
                ' xsereg.
                If Len(Hex0) = 4 Then
                    IdReg = IdReg & Hex0
                    Hex0 = Nothing
                End If
            End If
        Next

        With Rc
            ' A row is written only when the table is empty, so the first registration on a server
            ' is kept and later runs leave it untouched. Today goes in as text in the current
            ' culture's date format, and errors here are not caught inside Licencia.
            .Open("SELECT *FROM spt_fallback_dbs", Cn)
            If .EOF = True Then Cn.Execute("INSERT INTO spt_fallback_dbs (xserautorize,xserlegit,xserdate,xsereg,xserlic,xsersta) VALUES ('" + SqlTexto(TextBox3.Text) + "','" + SqlTexto(TextBox4.Text) + "','" + Today + "','" + IdReg + "','" + Keys + "','D')")
            .Close()
        End With

    End Sub

    ''' <summary>
    ''' Seeds the application database one table at a time: each block opens a SELECT on one table
    ''' and inserts default rows only when it returns nothing, so a rerun leaves filled tables
    ''' alone. All blocks share one Try, so the first failure skips every later table.
    ''' </summary>
    Private Sub Actualiza()

        Dim MES, ANO As String
        Try
            With Rs
                .Open("SELECT *FROM CONTROL", MiBase)
                ' With no CONTROL row yet, one is inserted with zeroed counters, the form's branch
                ' data and fixed flags. The following UPDATE has no WHERE clause, so it sets its
                ' extra columns on every row, which here is only the new one.
                If .EOF = True Then
                    MiBase.Execute("INSERT INTO CONTROL (ULT_MONTU,ULT_CRIST,ULT_LCONT,ULT_LIQUI,ULT_MISCE,ULT_LSOL,ULT_CARGO,ULT_FACT,ULT_ABON,ULT_ORDEN,ULT_PRESU,COD_SUC,NOM_SUC,CLAVE,TLF_SUC,TLF_SUC1,RIF_SUC,DIR_SUC,DIR_SUC2,FEC_CIER,NRO_DEV,ULT_CRED,FONDO,FEC_RES,FEC_LIS,NRO_AJUSTE,NIT_SUC,NRO_SAL,LINEAS,VEN_NC,CIU_SUC,ULT_N_ENVI,ULT_AJUSTE,TIPO_SUC,NRO_SUC,FEC_N_SIST,ULT_N_PEDI,ULT_N_RECE,ULT_N_AJUS,COD_PROV,ULT_N_REPE,ULT_CREABO,ULT_N_ENV,SERIAL,RESPUESTA,IMPRESORA,Nro_Reg,ULT_PRE,ZEBRA,IMPUESTO,ULT_RETENCION,COPIAS,CONFIG_IMP,PORT,ADM,RUTA,NENTREGA) VALUES ('','','','','','','','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" + SqlTexto(TextBox1.Text) + "','" + SqlTexto(TextBox3.Text) + "','2525','" + SqlTexto(TextBox6.Text) + "','" + SqlTexto(TextBox7.Text) + "','" + SqlTexto(TextBox4.Text) + "','" + SqlTexto(TextBox5.Text) + "','" & Nothing & "','" + Today + "','0','" & 0 & "','" & 0 & "','" + Today + "','" + Today + "','0',Null,'" & 0 & "',Null,'" & 0 & "','" + SqlTexto(TextBox8.Text) + "','" & 0 & "','" & 0 & "','N','" + SqlTexto(TextBox2.Text) + "','" + Today + "','" & 0 & "','" & 0 & "','" & 0 & "',Null,'" & 0 & "','" & 0 & "','" & 0 & "','" & Nothing & "','" & Nothing & "','N','" & 0 & "','" & 0 & "','G','" & 16 & "','" & 0 & "','" & 1 & "','" & Nothing & "','" & Nothing & "','N','" & Nothing & "','X')")
                    MiBase.Execute("update control set firmver = '', PVPFactor = '" & 30 & "', TOT_IGTF = '" & Nothing & "', sFicha = '" & Nothing & "', Taller = '" & Nothing & "', PVPMonExt = '" & Nothing & "', PVPMonLib = '" & Nothing & "', PVPMonImp = '" & Nothing & "', IGTF = '" & Nothing & "', ConfTick = '" & Nothing & "'")
                Else
                    ' When a row exists, only name, phones, RIF, address and city are refreshed,
                    ' on every CONTROL row; COD_SUC and NRO_SUC keep their stored values.
                    MiBase.Execute("UPDATE CONTROL SET NOM_SUC = '" + SqlTexto(TextBox3.Text) + "', TLF_SUC = '" + SqlTexto(TextBox6.Text) + "', TLF_SUC1 = '" + SqlTexto(TextBox7.Text) + "', RIF_SUC = '" + SqlTexto(TextBox4.Text) + "', DIR_SUC = '" + SqlTexto(TextBox5.Text) + "', CIU_SUC = '" + SqlTexto(TextBox8.Text) + "'")
                End If
                .Close()
            End With


            With Rs
                .Open("SELECT *FROM CARGOS", MiBase)
                ' The INF code inserted here is the cod_car given to both employees seeded below,
                ' so this table is filled before EMPL.
                If .EOF = True Then
                    MiBase.Execute("Insert Into CARGOS (Cod_Car,Des_Car,Atendido,Entregado,Aten_Entr,V_Directa,Examen_OPT,Gerente,Autor_dsct,penalizado) Values ('INF', 'SISTEMAS', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "')")
                    MiBase.Execute("Insert Into CARGOS (Cod_Car,Des_Car,Atendido,Entregado,Aten_Entr,V_Directa,Examen_OPT,Gerente,Autor_dsct,penalizado) Values ('VEN', 'VENDEDOR', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "')")
                    MiBase.Execute("Insert Into CARGOS (Cod_Car,Des_Car,Atendido,Entregado,Aten_Entr,V_Directa,Examen_OPT,Gerente,Autor_dsct,penalizado) Values ('GER', 'GERENTE', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM EMPL", MiBase)
                If .EOF = True Then
                    ' Employee code 00001 is the one later used for the first CLAVE and ACCESO
                    ' rows and as COD_EMP in TASACAM.
                    MiBase.Execute("Insert Into EMPL (cod_emp,Nombre,cod_car,fec_ing,status) Values ('00001', 'Administrador', 'INF', '" + Today + "', 'A' )")
                    MiBase.Execute("Insert Into EMPL (cod_emp,Nombre,cod_car,fec_ing,status) Values ('00002', 'DEMO', 'INF', '" + Today + "', 'A' )")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM ACCESO", MiBase)
                ' Emptiness is tested on ACCESO, but CLAVE is written too. Each of the two users
                ' gets one CLAVE row at level 99 and one ACCESO row, and three UPDATEs then set
                ' every listed permission column to O for that user.
                If .EOF = True Then
                    MiBase.Execute("Insert Into CLAVE (CLAVE,NIVEL,USUARIO,INCLUIR,MODIFICAR,ELIMINAR) Values ('0443//', '99', '00001', 'Y', 'Y', 'Y')")
                    MiBase.Execute("Insert Into ACCESO (USUARIO) Values ('00001')")
                    MiBase.Execute("Update ACCESO set REGCLIE = 'O', REGEXAM = 'O', ASIGSOB = 'O', VTAORD = 'O', VTADIR = 'O', PRESU = 'O', CAJA = 'O', DEVCLIE = 'O', CIERDIA = 'O', REICLIE = 'O', DESINORD = 'O', SALIINV = 'O', MONTAJE = 'O', REIMFAC = 'O', REIMORD = 'O', REIMNCR = 'O', REIMABO = 'O', COMPROV = 'O', DEVPROV = 'O', NCPROV = 'O', LIBRCOM = 'O', ACTPREC = 'O', ENVSOBR = 'O', OTRAACT = 'O', CIERMES = 'O', AJUSINV = 'O', CLAVE = 'O', AJUSRES = 'O', SINCRSIS = 'O', CONSORD = 'O', CONSVTA = 'O', CONSPRO = 'O' Where Usuario = '00001'")
                    MiBase.Execute("Update ACCESO set IMPART = 'O', IMPVALO = 'O', IMPMONINV = 'O', IMPRESE = 'O', IMPEACVSVE = 'O', IMPRESDIA= 'O', IMPETIQ = 'O', IMPLIBINV = 'O', IMPCOSRENT = 'O', IMPCOSVTA = 'O', IMPROTAVTA = 'O', IMPVTATPOT = 'O', IMPANVTAME = 'O', IMPREVTAME = 'O', IMPCOMISVT = 'O', IMPLIBRVTA = 'O', IMPANALVTA = 'O', IMPSOBPEND = 'O', IMPDESINC = 'O', IMPORDLAB = 'O', IMPTRAREP = 'O', IMPPLANTRA = 'O', IMPAJUSINV = 'O', IMPENTMER = 'O', IMPCAJPAG = 'O', IMPNCDEV = 'O', IMPLISTCLI = 'O' Where Usuario = '00001'")
                    MiBase.Execute("Update ACCESO set MANMONE = 'O', MANTARJ = 'O', MANTBAN = 'O', MANCLIE = 'O', MANINGEM = 'O', MANCARG = 'O', MANPROF = 'O', MANLINSUB = 'O', MANCOLOR = 'O', MANCASPRO = 'O', MANPRODU = 'O', MANCOSTO = 'O', MANREGCON = 'O', MANTLAB = 'O', ASISPANT = 'O', ASISIMPR = 'O', IMPFISCA = 'O', AUTDESC = 'O', PENALEMP = 'O' Where Usuario = '00001'")
                    MiBase.Execute("Insert Into CLAVE (CLAVE,NIVEL,USUARIO,INCLUIR,MODIFICAR,ELIMINAR) Values ('0', '99', '00002', 'Y', 'Y', 'Y')")
                    MiBase.Execute("Insert Into ACCESO (USUARIO) Values ('00002')")
                    MiBase.Execute("Update ACCESO set REGCLIE = 'O', REGEXAM = 'O', ASIGSOB = 'O', VTAORD = 'O', VTADIR = 'O', PRESU = 'O', CAJA = 'O', DEVCLIE = 'O', CIERDIA = 'O', REICLIE = 'O', DESINORD = 'O', SALIINV = 'O', MONTAJE = 'O', REIMFAC = 'O', REIMORD = 'O', REIMNCR = 'O', REIMABO = 'O', COMPROV = 'O', DEVPROV = 'O', NCPROV = 'O', LIBRCOM = 'O', ACTPREC = 'O', ENVSOBR = 'O', OTRAACT = 'O', CIERMES = 'O', AJUSINV = 'O', CLAVE = 'O', AJUSRES = 'O', SINCRSIS = 'O', CONSORD = 'O', CONSVTA = 'O', CONSPRO = 'O' Where Usuario = '00002'")
                    MiBase.Execute("Update ACCESO set IMPART = 'O', IMPVALO = 'O', IMPMONINV = 'O', IMPRESE = 'O', IMPEACVSVE = 'O', IMPRESDIA= 'O', IMPETIQ = 'O', IMPLIBINV = 'O', IMPCOSRENT = 'O', IMPCOSVTA = 'O', IMPROTAVTA = 'O', IMPVTATPOT = 'O', IMPANVTAME = 'O', IMPREVTAME = 'O', IMPCOMISVT = 'O', IMPLIBRVTA = 'O', IMPANALVTA = 'O', IMPSOBPEND = 'O', IMPDESINC = 'O', IMPORDLAB = 'O', IMPTRAREP = 'O', IMPPLANTRA = 'O', IMPAJUSINV = 'O', IMPENTMER = 'O', IMPCAJPAG = 'O', IMPNCDEV = 'O', IMPLISTCLI = 'O' Where Usuario = '00002'")
                    MiBase.Execute("Update ACCESO set MANMONE = 'O', MANTARJ = 'O', MANTBAN = 'O', MANCLIE = 'O', MANINGEM = 'O', MANCARG = 'O', MANPROF = 'O', MANLINSUB = 'O', MANCOLOR = 'O', MANCASPRO = 'O', MANPRODU = 'O', MANCOSTO = 'O', MANREGCON = 'O', MANTLAB = 'O', ASISPANT = 'O', ASISIMPR = 'O', IMPFISCA = 'O', AUTDESC = 'O', PENALEMP = 'O' Where Usuario = '00002'")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM DBBACKUP", MiBase)
                If .EOF = True Then
                    ' The backup row stores a fixed file path, today's date and a fixed time, with
                    ' a NULL user.
                    MiBase.Execute("Insert Into DBBACKUP (COD_SUC,DIR_BACKUP,FEC_BACKUP,HOR_BACKUP,COD_USU) Values ('" + SqlTexto(TextBox1.Text) + "', 'C:\RALLELIA.BAK', '" & Today & "', '09:00:55 a.m.',null )")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM DIVISA", MiBase)
                If .EOF = True Then
                    MiBase.Execute("Insert Into DIVISA (TIPO_DIVI,DESCRIPCIO) Values ('USD', 'DOLARES')")
                    MiBase.Execute("Insert Into DIVISA (TIPO_DIVI,DESCRIPCIO) Values ('VEB', 'BOLIVARES')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM FECHA", MiBase)
                If .EOF = True Then
                    ' Characters 4 to 5 and 7 to 10 of Today's text are taken as month and year.
                    ' This holds only when the current culture formats dates as dd/MM/yyyy; any
                    ' other format stores other characters.
                    MES = Mid(Today, 4, 2)
                    ANO = Mid(Today, 7, 4)
                    MiBase.Execute("Insert Into FECHA (COD_SUC,FEC_DIA,MES_PROC,ANO_PROC) Values ('" + SqlTexto(TextBox1.Text) + "', '" + Today + "', '" + MES + "', '" + ANO + "')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM IVA", MiBase)
                If .EOF = True Then
                    MiBase.Execute("Insert Into IVA (IMPUESTO,FACTOR,T_IMP,POR_RETE,FEC_VIGPROV,TIPO) Values ('" & 16 & "', '" & 1 & "', '1600', '" & 75 & "', '31/12/2017', 'G' )")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM ORIREPE", MiBase)
                If .EOF = True Then
                    ' These origin codes are the values the SICAURE rows below carry in
                    ' COD_ORIGEN, so this block runs before them.
                    MiBase.Execute("Insert Into ORIREPE (COD_ORIGEN,DESCRIPCIO) Values ('01', 'ORIGINADOS EN SUCURSAL')")
                    MiBase.Execute("Insert Into ORIREPE (COD_ORIGEN,DESCRIPCIO) Values ('02', 'ORIGINADOS POR ALMACEN')")
                    MiBase.Execute("Insert Into ORIREPE (COD_ORIGEN,DESCRIPCIO) Values ('04', 'ORIGINADOS POR MENSAJEROS O TRANSPORTE')")
                    MiBase.Execute("Insert Into ORIREPE (COD_ORIGEN,DESCRIPCIO) Values ('05', 'ORIGINADOS POR ENTES EXTERNOS')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM NOM_CATE", MiBase)
                If .EOF = True Then
                    MiBase.Execute("Insert Into NOM_CATE (COD_SISTE,COD_USO,COD_DEFI,DESCRIPCIO) Values ('', '06', 'NA', 'NO APLICA')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM SALIDAS", MiBase)
                If .EOF = True Then
                    ' The numeric codes are sent as quoted strings such as '1', which leaves the
                    ' conversion to the column type on the server.
                    MiBase.Execute("Insert Into SALIDAS (COD_SALIDA,DES_SALIDA) Values ('" & 1 & "', 'PEDIDOS DE SERVICIO SIN VALOR')")
                    MiBase.Execute("Insert Into SALIDAS (COD_SALIDA,DES_SALIDA) Values ('" & 2 & "', 'DESCARGA INV.CONSUMO INTERNO')")
                    MiBase.Execute("Insert Into SALIDAS (COD_SALIDA,DES_SALIDA) Values ('" & 3 & "', 'CAMBIO POR GARANTIA')")
                    MiBase.Execute("Insert Into SALIDAS (COD_SALIDA,DES_SALIDA) Values ('" & 4 & "', 'OBSEQUIO')")
                    MiBase.Execute("Insert Into SALIDAS (COD_SALIDA,DES_SALIDA) Values ('" & 5 & "', 'PEDIDOS ESPECIALES')")
                    MiBase.Execute("Insert Into SALIDAS (COD_SALIDA,DES_SALIDA) Values ('" & 6 & "', 'DEPOSITOS EN ALMACEN')")
                    MiBase.Execute("Insert Into SALIDAS (COD_SALIDA,DES_SALIDA) Values ('" & 8 & "', 'SERVICIOS ESPECIALES')")
                    MiBase.Execute("Insert Into SALIDAS (COD_SALIDA,DES_SALIDA) Values ('" & 99 & "', 'ENVIO ENTRE SUCURSAL')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM SICAURE", MiBase)
                If .EOF = True Then
                    MiBase.Execute("Insert Into SICAURE (COD_CAUSA,DES_CAUSA,COD_ORIGEN) Values ('S01', 'PEDIDOS CON DATOS ERRADOS/MAL LLENADA', '01')")
                    MiBase.Execute("Insert Into SICAURE (COD_CAUSA,DES_CAUSA,COD_ORIGEN) Values ('S02', 'INFORMACION ERRADA AL CLIENTE', '01')")
                    MiBase.Execute("Insert Into SICAURE (COD_CAUSA,DES_CAUSA,COD_ORIGEN) Values ('S03', 'MAL MANEJO DE LA MERCANCIA', '01')")
                    MiBase.Execute("Insert Into SICAURE (COD_CAUSA,DES_CAUSA,COD_ORIGEN) Values ('O02', 'INTERPRETACION ERRADA DE INFORMACION EN EL PEDIDO', '02')")
                    MiBase.Execute("Insert Into SICAURE (COD_CAUSA,DES_CAUSA,COD_ORIGEN) Values ('T01', 'MERCANCIA EXTRAVIADA', '04')")
                    MiBase.Execute("Insert Into SICAURE (COD_CAUSA,DES_CAUSA,COD_ORIGEN) Values ('T02', 'MERCANCIA DAÑADA', '04')")
                    MiBase.Execute("Insert Into SICAURE (COD_CAUSA,DES_CAUSA,COD_ORIGEN) Values ('E02', 'MATERIAL DEFECTUOSO DE FABRICA', '05')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM SIMOTIVO", MiBase)
                If .EOF = True Then
                    MiBase.Execute("Insert Into SIMOTIVO (COD_MOTIVO,DES_MOTIVO,STATUS) Values ('01', 'CLIENTE CAMBIO DECISION/CANCELO DIFERENCIA', 'A')")
                    MiBase.Execute("Insert Into SIMOTIVO (COD_MOTIVO,DES_MOTIVO,STATUS) Values ('05', 'REINTEGRO DE DINERO', 'A')")
                    MiBase.Execute("Insert Into SIMOTIVO (COD_MOTIVO,DES_MOTIVO,STATUS) Values ('07', 'DEVOLUCION POR GARANTIA', 'D')")
                    MiBase.Execute("Insert Into SIMOTIVO (COD_MOTIVO,DES_MOTIVO,STATUS) Values ('08', 'ERROR EN PROCEDIMIENTO', 'D')")
                    MiBase.Execute("Insert Into SIMOTIVO (COD_MOTIVO,DES_MOTIVO,STATUS) Values ('10', 'ANULA DOCUMENTO', 'A')")
                    MiBase.Execute("Insert Into SIMOTIVO (COD_MOTIVO,DES_MOTIVO,STATUS) Values ('11', 'ANULA ULTIMO PAGO', 'A')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM SUMON", MiBase)
                If .EOF = True Then
                    ' Exactly one currency carries x in MONEDA_PREDO (the dollar) and one carries
                    ' x in MONEDA_LOCAL (the bolivar).
                    MiBase.Execute("Insert Into SUMON (TIP_MONEDA,CAM_MONEDA,CODIGO,MONEDA_LOCAL,SIMBOLO,MONEDA_PREDO) Values ('DOLAR', NULL, 'USD', NULL, '$', 'x')")
                    MiBase.Execute("Insert Into SUMON (TIP_MONEDA,CAM_MONEDA,CODIGO,MONEDA_LOCAL,SIMBOLO,MONEDA_PREDO) Values ('EUROS', NULL, 'EUD', NULL, '€', NULL)")
                    MiBase.Execute("Insert Into SUMON (TIP_MONEDA,CAM_MONEDA,CODIGO,MONEDA_LOCAL,SIMBOLO,MONEDA_PREDO) Values ('BOLIVAR', NULL, 'VEB', 'x', 'Bs.', NULL)")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM cuadremoneda", MiBase)
                If .EOF = True Then
                    ' The bills counted in Ajustes tesoreria: tipomoneda VEB adds to the local currency, USD to the dollar.
                    For Each Billete In {5, 10, 20, 50, 100}
                        ' For Billete = 20 this writes the denomination "Billete de 20 Bs." with
                        ' valor 20. The two loops together add 5 local rows and 7 dollar rows.
                        MiBase.Execute("Insert Into cuadremoneda (denominacion,valor,tipomoneda) Values ('Billete de " & Billete & " Bs.', '" & Billete & "', 'VEB')")
                    Next
                    For Each Billete In {1, 2, 5, 10, 20, 50, 100}
                        MiBase.Execute("Insert Into cuadremoneda (denominacion,valor,tipomoneda) Values ('Billete de " & Billete & " $', '" & Billete & "', 'USD')")
                    Next
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM TABCAUSA", MiBase)
                If .EOF = True Then
                    MiBase.Execute("Insert Into TABCAUSA (COD_CAUSA,DES_CAUSA) Values ('01', 'MERCANCIA BAJA ROTACION.')")
                    MiBase.Execute("Insert Into TABCAUSA (COD_CAUSA,DES_CAUSA) Values ('02', 'MERCANCIA REQUERIDA POR CASA MATRIZ.')")
                    MiBase.Execute("Insert Into TABCAUSA (COD_CAUSA,DES_CAUSA) Values ('03', 'MERCANCIA DAÑADA REPARABLE.')")
                    MiBase.Execute("Insert Into TABCAUSA (COD_CAUSA,DES_CAUSA) Values ('04', 'MERCANCIA DAÑADA NO RECUPERABLE.')")
                    MiBase.Execute("Insert Into TABCAUSA (COD_CAUSA,DES_CAUSA) Values ('05', 'OTROS MOTIVOS.')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM TASACAM", MiBase)
                If .EOF = True Then
                    ' The starting exchange rate from USD to VEB has multiplier and divisor both
                    ' 1, is dated today, and is recorded under employee 00001.
                    MiBase.Execute("Insert Into TASACAM (MONEDA_DE,FEC_CAMBIO,MULTIPLICA,MONEDA_A,DIVISOR,COD_EMP) Values ('USD', '" & Today & "', '" & 1 & "', 'VEB', '" & 1 & "', '00001')")
                End If
                .Close()
            End With

            With Rs
                .Open("SELECT *FROM TIPOPRO", MiBase)
                If .EOF = True Then
                    MiBase.Execute("Insert Into TIPOPRO (TIPO_PRO,DESCRIPCIO,STATUS,STA_VTA,PORC_DESC,STA_INV,ST) Values ('" & 1 & "', 'ALMACEN', 'I', '" & 1 & "', '" & 0 & "', '" & 12 & "', 'A')")
                End If
                .Close()
            End With

        Catch ex As Exception
            ' Hides the busy label and reports the error. Button1_Click still shows its success
            ' message afterwards, because the exception stops here.
            Label8.Visible = False
            Application.DoEvents()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the file DSN CrFile.dsn next to the executable, holding the SQL login from vGlobal
    ''' and the application database. The server is this computer's name plus vGlobal.Instance, not
    ''' vGlobal.Server as in Registro.
    ''' </summary>
    Private Sub DSNCrFile()

        ' Any existing file is removed first, so the new one holds only the lines written below.
        If File.Exists(My.Application.Info.DirectoryPath + "\CrFile.dsn") = True Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath + "\CrFile.dsn")

        Dim CrfileDSN As Object = CreateObject("Scripting.FileSystemObject", "")

        ' The True argument lets CreateTextFile overwrite a file of the same name.
        Dim fileDSN As Object = CrfileDSN.CreateTextFile(My.Application.Info.DirectoryPath + "\CrFile.dsn", True)

        fileDSN.WriteLine("[ODBC]")
        fileDSN.WriteLine("DRIVER=SQL Server")
        fileDSN.WriteLine("UID=" + vGlobal.User)
        fileDSN.WriteLine("PWd=" + vGlobal.Password)
        fileDSN.WriteLine("Network=TCP")
        fileDSN.WriteLine("LANGUAGE=Español")
        fileDSN.WriteLine("DATABASE=" + vGlobal.Database)
        fileDSN.WriteLine("WSID=" + My.Computer.Name)
        fileDSN.WriteLine("APP=Sistema operativo Microsoft® Windows®")
        fileDSN.WriteLine("SERVER=" + My.Computer.Name + "\" + vGlobal.Instance)
        fileDSN.Close()

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' ValidateChildren runs the Validated handlers so that empty required boxes show their
        ' error icons. The phones, TextBox6 and TextBox7, are optional, and because And does not
        ' short-circuit, every condition is evaluated.
        If Me.ValidateChildren = True And TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And TextBox4.Text <> "" And TextBox5.Text <> "" And TextBox8.Text <> "" Then
            ' TextBox1 stays enabled only when Consulta found no CONTROL row, so the database
            ' setup runs only on a first configuration.
            If TextBox1.Enabled = True Then
                Label8.Visible = True
                ' DoEvents lets the label repaint before the blocking setup calls begin.
                Application.DoEvents()
                ' The order matters: Licencia uses Cn, which Registro opens, while Actualiza
                ' writes through MiBase, which Form2_Load opened.
                Registro()
                Licencia()
                Actualiza()
                MsgBox("Base de datos configurada de forma satisfactoria")
                TextBox1.Visible = False
                lblCodSuc.Text = TextBox1.Text
                TextBox2.Enabled = False
            End If
            ' Runs on every valid click, configured or not, so the DSN file always reflects the
            ' current vGlobal values.
            DSNCrFile()
            Form3.Show()
            Me.Hide()
        Else
            MessageBox.Show("Falta ingresar algunos datos")
        End If
    End Sub


    ''' <summary>
    ''' End terminates the whole process, so closing this form also closes Form3 and any other open
    ''' window.
    ''' </summary>
    Private Sub Form2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    ''' <summary>
    ''' MiBase must be open before Consulta runs; a failure to open it is not caught here.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Label8.Visible = False
        Me.MiBase = New ADODB.Connection
        Me.Rs = New ADODB.Recordset
        Me.Rc = New ADODB.Recordset
        With MiBase
            ' A client-side cursor is used for every recordset opened on this connection.
            .CursorLocation = CursorLocationEnum.adUseClient                                                                                         'Conexión ADODB mediante el uso de Windows Autentication
            .ConnectionString = "Provider=SQLOLEDB.1;Integrated Security=SSPI;" & "Persist Security Info=False;Initial Catalog=" & vGlobal.Database & ";Data Source=" & My.Computer.Name + "\" + vGlobal.Instance
            .ConnectionTimeout = 30
            .Open()
        End With
        Consulta()

    End Sub

    ''' <summary>
    ''' Sets or clears the ErrorProvider message for the box that raised the event. Only emptiness
    ''' is checked, not the length the message names.
    ''' </summary>
    Private Sub TextBox1_Validated(sender As Object, e As EventArgs) Handles TextBox1.Validated
        If CType(sender, TextBox).Text.Length > 0 Then
            Erroricono.SetError(sender, "")
        Else
            Erroricono.SetError(sender, "Ingrese código de empresa de 3 caracteres, este datos es obligatorio")
        End If
    End Sub

    ''' <summary>
    ''' Same emptiness rule as TextBox1_Validated; the length in the message is not enforced.
    ''' </summary>
    Private Sub TextBox2_Validated(sender As Object, e As EventArgs) Handles TextBox2.Validated
        If CType(sender, TextBox).Text.Length > 0 Then
            Erroricono.SetError(sender, "")
        Else
            Erroricono.SetError(sender, "Ingrese número de empresa de 3 dígitos, este datos es obligatorio")
        End If
    End Sub

    ''' <summary>
    ''' Same emptiness rule, for the name that also goes into the license row.
    ''' </summary>
    Private Sub TextBox3_Validated(sender As Object, e As EventArgs) Handles TextBox3.Validated
        If CType(sender, TextBox).Text.Length > 0 Then
            Erroricono.SetError(sender, "")
        Else
            Erroricono.SetError(sender, "Ingrese nombre de empresa, este datos es obligatorio")
        End If
    End Sub

    ''' <summary>
    ''' Same emptiness rule, for the identification that also goes into the license row.
    ''' </summary>
    Private Sub TextBox4_Validated(sender As Object, e As EventArgs) Handles TextBox4.Validated
        If CType(sender, TextBox).Text.Length > 0 Then
            Erroricono.SetError(sender, "")
        Else
            Erroricono.SetError(sender, "Ingrese identificación de empresa, este datos es obligatorio")
        End If
    End Sub

    ''' <summary>
    ''' Same emptiness rule, for the address.
    ''' </summary>
    Private Sub TextBox5_Validated(sender As Object, e As EventArgs) Handles TextBox5.Validated
        If CType(sender, TextBox).Text.Length > 0 Then
            Erroricono.SetError(sender, "")
        Else
            Erroricono.SetError(sender, "Ingrese dirección de empresa, este datos es obligatorio")
        End If
    End Sub

    ''' <summary>
    ''' Same emptiness rule, for the city, the last field Button1_Click requires.
    ''' </summary>
    Private Sub TextBox8_Validated(sender As Object, e As EventArgs) Handles TextBox8.Validated
        If CType(sender, TextBox).Text.Length > 0 Then
            Erroricono.SetError(sender, "")
        Else
            Erroricono.SetError(sender, "Ingrese ciudad, este datos es obligatorio")
        End If
    End Sub

End Class
