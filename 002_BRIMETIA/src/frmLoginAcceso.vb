' Runs the login screen. On load it connects, preselects employee 00002 and makes sure a fixed
' audit employee 00003 exists, together with its CLAVE and ACCESO rows and the AUDITORIA table.
' Entering an employee code pads it to five digits and looks it up in EMPL; Enter in the password
' box or Button2 then checks the password against CLAVE. The user code, name, level and
' INCLUIR/MODIFICAR/ELIMINAR flags are left in Globalvariables for frmMenu, which opens on
' success. Every query shares the connection Cn and the single recordset Rs, which each step opens
' and closes in turn.
Imports ADODB
Public Class frmLoginAcceso
    ''' <summary>
    ''' Counts AceptaAcceso calls made with a non-empty password. It is never reset, so attempts
    ''' made under different user codes add up.
    ''' </summary>
    Dim ValIntFal As Integer
    ''' <summary>
    ''' True only after the typed password matched the decrypted CLAVE value in the latest
    ''' AceptaAcceso call.
    ''' </summary>
    Dim nAcceso As Boolean
    Dim A As String

    ''' <summary>
    ''' Loads employee 00002 as the current user and fills the hidden password box with a
    ''' placeholder. It then rebuilds the 00003 records and makes sure AUDITORIA exists.
    ''' </summary>
    Sub Limpiar()

        TextBox1.Text = Nothing
        TextBox2.Text = Nothing
        TextBox3.Text = Nothing

        Try

            With Rs
                .Open("Select *FROM EMPL where COD_EMP = '" & "00002" & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

                If .EOF = False Then
                    Globalvariables.innCod_Usu = .Fields("Cod_Emp").Value
                    Globalvariables.innNom_Usu = .Fields("NOMBRE").Value
                    TextBox2.Text = .Fields("NOMBRE").Value
                    TextBox1.Text = Globalvariables.innCod_Usu
                    TextBox3.Text = "1"
                    TextBox3.Visible = False
                    Label2.Visible = False

                    .MoveNext()
                End If
                .Close()
            End With

        Catch ex As Exception
            ' Rs is closed on error because the later blocks reopen it, and ADO rejects opening a
            ' recordset that is already open.
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            MsgBox(Err.Description)

        End Try

        ''''''''''Carga Data por defecto para el Sistema

        With Rs
            ' If EMPL has any row whose NOMBRE is not the audit name, the 00003 rows in EMPL,
            ' CLAVE and ACCESO are deleted. The next block then recreates them fresh.
            .Open("Select *FROM EMPL WHERE NOMBRE <> 'SENIAT'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

            If .EOF = False Then

                Cn.Execute("delete from empl where cod_emp = '" & "00003" & "'")
                Cn.Execute("delete from clave where usuario = '00003'")
                Cn.Execute("delete from acceso where usuario = '00003'")

            End If
            .Close()
        End With


        With Rs
            ' This block runs only when no 00003 employee is left, either because the previous
            ' block deleted it or because it never existed.
            .Open("Select *FROM EMPL WHERE COD_EMP = '" & "00003" & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

            If .EOF = True Then
                Cn.Execute("INSERT INTO EMPL (COD_EMP,NOMBRE,COD_CAR,FEC_ING,STATUS) VALUES ('" & "00003" & "','SENIAT','AUD','" & Today & "','A')")
                ' ENCRIPTAR leaves its result in Globalvariables.Encripta1, which is stored as the
                ' password with any quotes doubled.
                ENCRIPTAR("SENIAT")
                Cn.Execute("Insert Into CLAVE (CLAVE,NIVEL,USUARIO,INCLUIR,MODIFICAR,ELIMINAR) Values ('" & Replace(Globalvariables.Encripta1, "'", "''") & "', '99', '" & "00003" & "', 'N', 'N', 'N')")
                Cn.Execute("Insert Into ACCESO (USUARIO) Values ('" & "00003" & "')")
                ' The permission columns are set in three UPDATE statements against the ACCESO row
                ' just inserted for 00003.
                Cn.Execute("Update ACCESO set REGCLIE = 'R', REGEXAM = 'R', ASIGSOB = 'R', VTAORD = 'R', VTADIR = 'R', PRESU = 'R', CAJA = 'R', DEVCLIE = 'R', CIERDIA = 'R', REICLIE = 'R', DESINORD = 'R', SALIINV = 'R', MONTAJE = 'R', REIMFAC = 'O', REIMORD = 'O', REIMNCR = 'O', REIMABO = 'O', COMPROV = 'R', DEVPROV = 'R', NCPROV = 'R', LIBRCOM = 'O', ACTPREC = 'R', ENVSOBR = 'R', OTRAACT = 'O', CIERMES = 'R', AJUSINV = 'R', CLAVE = 'R', AJUSRES = 'R', SINCRSIS = 'R', CONSORD = 'O', CONSVTA = 'O', CONSPRO = 'O' Where Usuario = '" & "00003" & "'")
                Cn.Execute("Update ACCESO set IMPART = 'O', IMPVALO = 'O', IMPMONINV = 'O', IMPRESE = 'O', IMPEACVSVE = 'O', IMPRESDIA= 'O', IMPETIQ = 'R', IMPLIBINV = 'O', IMPCOSRENT = 'O', IMPCOSVTA = 'O', IMPROTAVTA = 'O', IMPVTATPOT = 'O', IMPANVTAME = 'O', IMPREVTAME = 'R', IMPCOMISVT = 'O', IMPLIBRVTA = 'O', IMPANALVTA = 'O', IMPSOBPEND = 'O', IMPDESINC = 'O', IMPORDLAB = 'O', IMPTRAREP = 'O', IMPPLANTRA = 'O', IMPAJUSINV = 'O', IMPENTMER = 'O', IMPCAJPAG = 'O', IMPNCDEV = 'O', IMPLISTCLI = 'O' Where Usuario = '" & "00003" & "'")
                Cn.Execute("Update ACCESO set MANMONE = 'R', MANTARJ = 'R', MANTBAN = 'R', MANCLIE = 'R', MANINGEM = 'R', MANCARG = 'R', MANPROF = 'R', MANLINSUB = 'R', MANCOLOR = 'R', MANCASPRO = 'R', MANPRODU = 'R', MANCOSTO = 'R', MANREGCON = 'R', MANTLAB = 'R', ASISPANT = 'R', ASISIMPR = 'R', IMPFISCA = 'R', AUTDESC = 'R', PENALEMP = 'R' Where Usuario = '" & "00003" & "'")
            End If
            .Close()
        End With

        'Datos para Sentencias
        Try
            ' If CREATE TABLE fails, for example because AUDITORIA already exists, the error is
            ' swallowed and loading continues.
            Cn.Execute("CREATE TABLE AUDITORIA (id INT IDENTITY(1,1) NOT NULL,PROCESO nvarchar(100) NULL,ACCION nvarchar(100) NULL,TIPO nvarchar(250) NULL,NRO_TRANSACCION nvarchar(50) NULL,NRO_VENTA nvarchar(50) NULL,NRO_FACTURA nvarchar(50)  NULL,MONTO FLOAT NULL,IMPUESTO FLOAT NULL,TOTAL FLOAT NULL,FEC_ING date NULL,HOR_ING time NULL,USUARIO nvarchar(250) NULL)")
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Looks up the typed employee code. On a hit it stores the code and name in Globalvariables
    ''' and shows the name.
    ''' </summary>
    Sub busLogin()
        Try
            ' Only one of these checks can match, because padding always reaches five characters.
            ' For example, "12" becomes "00012". Codes of five or more characters are left
            ' unchanged.
            If Len(TextBox1.Text) = 1 Then
                TextBox1.Text = "0000" + TextBox1.Text
            End If
            If Len(TextBox1.Text) = 2 Then
                TextBox1.Text = "000" + TextBox1.Text
            End If
            If Len(TextBox1.Text) = 3 Then
                TextBox1.Text = "00" + TextBox1.Text
            End If
            If Len(TextBox1.Text) = 4 Then
                TextBox1.Text = "0" + TextBox1.Text
            End If
            With Rs
                ' Only active employees (STATUS 'A') whose COD_CAR is not 'TRA' can log in.
                .Open("Select *FROM EMPL Where COD_EMP = '" & Replace(TextBox1.Text, "'", "''") & "' and STATUS = 'A' AND COD_CAR<>'TRA'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)

                If .EOF = False Then
                    Globalvariables.innCod_Usu = .Fields("Cod_Emp").Value
                    Globalvariables.innNom_Usu = .Fields("NOMBRE").Value
                    TextBox2.Text = .Fields("NOMBRE").Value
                    ' For any employee but 00002 the password box is emptied and shown. For 00002
                    ' it keeps the state set by Limpiar.
                    If Not .Fields("COD_EMP").Value = "00002" Then
                        TextBox3.Text = Nothing
                        TextBox3.Visible = True
                        Label2.Visible = True
                    End If
                ElseIf .EOF = True Then
                    MsgBox("Usuario no existe", MsgBoxStyle.Information)
                    TextBox1.Focus()
                End If
                .Close()
            End With
        Catch ex As Exception
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the password for the user stored in Globalvariables.innCod_Usu, not for the current
    ''' TextBox1 text. A code edited without pressing Enter is therefore ignored.
    ''' </summary>
    Sub AceptaAcceso()

        Try

            'Condicion Para el ingreso falso
            If Not TextBox3.Text = Nothing Then
                ValIntFal = ValIntFal + 1
            End If
            With Rs
                ' The CLAVE row supplies the level, the stored encrypted password and the three
                ' privilege flags.
                .Open("Select *From Clave Where Usuario = '" & Replace(Globalvariables.innCod_Usu, "'", "''") & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If .EOF = False Then
                    Globalvariables.Niv_Usu = .Fields("Nivel").Value
                    DESENCRIPTAR(.Fields("CLAVE").Value)
                    ' DESENCRIPTAR leaves the plain value in Globalvariables.Desencri1, which is
                    ' compared with what was typed.
                    If TextBox3.Text = Globalvariables.Desencri1 Then
                        nAcceso = True
                        Globalvariables.PrivINC = .Fields("INCLUIR").Value
                        Globalvariables.PrivMOD = .Fields("MODIFICAR").Value
                        Globalvariables.PrivELI = .Fields("ELIMINAR").Value
                    ElseIf TextBox3.Text = Nothing Then
                        nAcceso = False
                        MsgBox("Debes Ingresar Clave", MsgBoxStyle.Information)
                    ElseIf Not TextBox3.Text = Globalvariables.Encripta1 Then
                        MsgBox("Clave Invalida " & Convert.ToString(ValIntFal) & " Intento Fallido", MsgBoxStyle.Information)

                        ' PROCESO receives the form caption, which is the product name set in
                        ' Load. USUARIO is "code-name", with quotes doubled.
                        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Text, "'", "''") & "','" & "Inicio de Sesión Fallida, clave invalida" & "',null,null,null,null,null,null,null, '" & Today.ToShortDateString() & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu, "'", "''") & "')")
                        nAcceso = False
                        TextBox3.Text = Nothing
                        TextBox3.Focus()
                    End If
                ' Without a CLAVE row the login is refused whatever password was typed.
                ElseIf .EOF = True Then
                    nAcceso = False
                    MsgBox("Perfil de acceso no creado, comuníquese con el administrador del sistema", MsgBoxStyle.Information)
                End If
                .Close()
            End With
            ' For example, after three wrong passwords the fourth wrong one shows this message and
            ' End stops the whole application at once.
            If ValIntFal = 4 AndAlso Not nAcceso Then
                MsgBox("No Puede Realizar más Intentos", MsgBoxStyle.Information)
                End
            ElseIf nAcceso Then

                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Text, "'", "''") & "','" & "Inicio de Sesión satisfactoria" & "',null,null,null,null,null,null,null, '" & Today.ToShortDateString() & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu, "'", "''") & "')")
                ' frmMenu is filled from the Globalvariables values before it is shown, then this
                ' form hides and closes.
                frmMenu.txtNomUser.Caption = Globalvariables.innCod_Usu & "-" & Globalvariables.innNom_Usu
                frmMenu.txtFecha.Caption = "Fecha:   " & Today
                frmMenu.Show()
                Me.Hide()
                Me.Close()
            End If
        Catch ex As Exception
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub frmLoginAcceso_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The connection must be opened before Limpiar, which queries through Cn. The caption must be
    ''' set before any AUDITORIA row is written, since those rows copy Text.
    ''' </summary>
    Private Sub frmLoginAcceso_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Text = My.Application.Info.ProductName
        Limpiar()
    End Sub

    ''' <summary>
    ''' Pressing Enter with an empty code opens the employee lookup dialog. Otherwise it runs
    ''' busLogin on the typed code.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        func.SoloNumeros(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            If TextBox1.Text = Nothing Then
                ' FormAct is set before frmConsEmpl opens modally.
                FormAct = 81
                With frmConsEmpl
                    .ShowDialog()
                End With
            Else
                busLogin()
            End If
        End If
        ' func.enter is passed the key event only once a name has been found.
        If Not TextBox2.Text = Nothing Then
            func.enter(e)
        End If
    End Sub

    Private Sub TextBox3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox3.KeyPress

        If e.KeyChar = ChrW(Keys.Enter) Then
            AceptaAcceso()
        End If

    End Sub

    ''' <summary>
    ''' Unchecking the button raises CheckedChanged again, so busLogin runs a second time. The
    ''' second call finds the button already unchecked and raises no further event.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        busLogin()
        RadioButton1.Checked = False
    End Sub

    ''' <summary>
    ''' End stops the application immediately without closing forms normally.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        AceptaAcceso()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
