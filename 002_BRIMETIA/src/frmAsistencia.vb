' Records an employee's daily attendance as four clock times: a morning entry and exit and an
' afternoon entry and exit. Limpiar resets the form and reads the next register number from
' Control for the branch in innCod_Suc. Buscar then loads the employee, the job title and any
' times already saved for today, and stamps the current time into the first empty slot. btGuarda
' totals the worked time and inserts or updates today's rows. Every query reuses the shared
' recordset Rs over connection Cn, so each Open must be closed before the next one runs.
Imports ADODB
Public Class frmAsistencia
    ''' <summary>
    ''' Next register number, read from Control in Limpiar and written to Asisten, Asisten_1 and
    ''' Control when a new day's record is inserted.
    ''' </summary>
    Dim Reg As Integer
    Dim xCodCargo As String

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal in the concatenated
    ''' queries below.
    ''' </summary>
    Private Function TextoSql(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    Sub Buscar()
        'completa el codigo con "0" a la izquierda 
        If Len(txtCodEmp.Text) = 1 Then
            txtCodEmp.Text = "0000" & txtCodEmp.Text
        ElseIf Len(txtCodEmp.Text) = 2 Then
            txtCodEmp.Text = "000" & txtCodEmp.Text
        ElseIf Len(txtCodEmp.Text) = 3 Then
            txtCodEmp.Text = "00" & txtCodEmp.Text
        ElseIf Len(txtCodEmp.Text) = 4 Then
            txtCodEmp.Text = "0" & txtCodEmp.Text
        End If

        '\\\\\\ Buscando  Empleados \\\\\\\\
        With Rs
            .Open("Select *From Empl where Cod_Emp = '" & TextoSql(txtCodEmp.Text) & "' and STATUS = 'A'", Cn)
            If Not .EOF Then
                lblNombre.Text = .Fields("Nombre").Value
                xCodCargo = .Fields("Cod_Car").Value
                txtCodEmp.Enabled = False
            Else
                MsgBox("Emplado no Existe", MsgBoxStyle.Critical)
                xCodCargo = Nothing
                txtCodEmp.Text = Nothing
            End If
            .Close()
        End With
        ' An unknown or inactive employee clears the code above, so the job-title and hours
        ' lookups are skipped.
        If txtCodEmp.Text = Nothing Then Exit Sub

        '\\\\\\ Buscando el Cargo del Empleados \\\\\\
        Rs.Open("Select *From CArgos where Cod_Car = '" & TextoSql(xCodCargo) & "'", Cn)
        If Not Rs.EOF Then
            lblCargo.Text = xCodCargo & "-" & Rs.Fields("DES_CAR").Value
        End If
        Rs.Close()

        '\\\\\\ Buscando Horas  de Empleados \\\\\\\\
        With Rs
            ' With no row for today, the four time boxes keep the "00:00:00" values set by
            ' Limpiar.
            .Open("Select *From Asisten_1 where Cod_Empl = '" & TextoSql(txtCodEmp.Text) & "' and Fecha = '" & Today & "'", Cn)
            If Not .EOF Then
                Horas0.Text = .Fields("hora1").Value
                Horas1.Text = .Fields("hora2").Value
                Horas2.Text = .Fields("hora3").Value
                Horas3.Text = .Fields("hora4").Value
            End If
            .Close()
        End With

        '\\\\ Determina el Campo a Registrar \\\\
        ' A free slot holds midnight: "00:00:00" from Limpiar, or "0:00:00" as Registrar saves it.
        If CDate(Horas0.Text) = #12:00:00 AM# Then
            Horas0.Text = TimeOfDay
        ElseIf CDate(Horas1.Text) = #12:00:00 AM# Then
            Horas1.Text = TimeOfDay
        ElseIf CDate(Horas2.Text) = #12:00:00 AM# Then
            Horas2.Text = TimeOfDay
        ElseIf CDate(Horas3.Text) = #12:00:00 AM# Then
            Horas3.Text = TimeOfDay
        End If

    End Sub

    Sub Limpiar()
        txtCodEmp.Enabled = True
        txtCodEmp.Text = Nothing
        lblCargo.Text = Nothing
        lblNombre.Text = Nothing
        xCodCargo = Nothing
        RadioButton1.Checked = False
        Horas0.Text = "00:00:00"
        Horas1.Text = "00:00:00"
        Horas2.Text = "00:00:00"
        Horas3.Text = "00:00:00"

        '\\\\\\\\ Aqui es para que quedne cargado el ultimo registro ingresado. \\\\\\\\\\\\\\\\\\\\
        With Rs
            ' With no Control row for the branch, Reg keeps its previous value. A null Nro_Reg
            ' starts the numbering at 1.
            .Open("Select *From Control Where Cod_SUC = '" & innCod_Suc & "'", Cn)
            If Not .EOF Then
                If IsDBNull(.Fields("Nro_Reg").Value) Then
                    Reg = 1
                Else
                    Reg = .Fields("Nro_Reg").Value + 1
                End If
            End If

            .Close()
        End With
        txtCodEmp.Focus()
    End Sub

    Private Sub frmAsistencia_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmAsistencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    Private Sub txtCodEmp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodEmp.KeyPress
        func.enter(e)
        ' Enter with an empty code opens the employee search dialog. Enter with a code runs the
        ' lookup.
        If e.KeyChar = Chr(13) Then
            FormAct = 83
            If txtCodEmp.Text = Nothing Then
                frmConsEmpl.ShowDialog()
                btGuarda.Focus()
            Else
                Buscar()
            End If
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Any change of the check, including Limpiar setting it to False, sets it back to True and
        ' reruns Buscar.
        RadioButton1.Checked = True
        Buscar()
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        If txtCodEmp.Text = Nothing Then
            FormAct = 83
            frmConsEmpl.ShowDialog()
        Else
            Dim Dia, h0, h1 As Integer
            Dim FL, FS, SS, SL As Date
            Dim Totales As String
            FL = FormatDateTime(CDate(Horas0.Text), vbLongTime)
            FS = FormatDateTime(CDate(Horas1.Text), vbLongTime)
            SL = FormatDateTime(CDate(Horas2.Text), vbLongTime)
            SS = FormatDateTime(CDate(Horas3.Text), vbLongTime)
            ' Day of the month as a number, so "07" is stored as 7.
            Dia = Format(Today, "dd")

            ' Each half-day counts only when its exit is later than its entry, so an unfilled exit
            ' at midnight adds 0. For example, 08:00–12:00 gives 240 minutes and 13:00–17:30 gives
            ' 270, so (240 + 270) / 60 = 8.5 hours.
            Totales = (IIf(FS > FL, DateDiff(DateInterval.Minute, FL, FS), 0) + IIf(SS > SL, DateDiff(DateInterval.Minute, SL, SS), 0)) / 60
            Totales = FormatNumber(Convert.ToDouble(Totales), 2, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)

            ' Splits "8.50" into h0 = 8 and h1 = 30 minutes, and "10.25" into 10 and 15. Any other
            ' length leaves both at 0.
            If Len(Totales) = 5 Then
                h0 = Mid(Totales, 1, 2)
                h1 = Mid(Totales, 4, 5) * 60 / 100
            ElseIf Len(Totales) = 4 Then
                h0 = Mid(Totales, 1, 1)
                h1 = Mid(Totales, 3, 4) * 60 / 100
            End If
            If h1 > 60 Then
                h0 = h0 + 1
                h1 = h1 - 60
            End If
            ' Produces hours and minutes, so 8 and 30 give "8:30".
            Totales = h0 & ":" & Format(h1, "00")

            '\\\\\ Buscando si el Empleado ya esta y si no esta lo Agrega \\\\\
            Rs.Open("Select *From Asisten where Cod_Empl = '" & TextoSql(txtCodEmp.Text) & "' and Fecha = '" & Today & "'", Cn)
            ' The first save of the day inserts the summary and detail rows and writes Reg back to
            ' Control. Later saves of the same day only update the four times and the total, and
            ' Reg is not written again.
            If Rs.EOF Then
                Cn.Execute("Insert Into Asisten (Cod_Empre,Cod_Empl,Fecha,Cod_Depa,Cod_Carg,Hora,Nro_reg) Values ('" & innCod_Suc & "', '" & TextoSql(txtCodEmp.Text) & "', '" & Today & "', '" & Nothing & "', '" & TextoSql(xCodCargo) & "', '" & TimeOfDay & "', '" & Reg & "')")
                Cn.Execute("Insert Into Asisten_1 (COD_EMPL,FECHA,DIA,HORA1,HORA2,HORA3,HORA4,Nro_Reg,Total) Values ('" & TextoSql(txtCodEmp.Text) & "', '" & Today & "', '" & Dia & "', '" & FL & "', '" & FS & "', '" & SL & "', '" & SS & "', '" & Reg & "', '" & Totales & "')")
                Cn.Execute("Update Control Set Nro_Reg = '" & Reg & "' where cod_suc = '" & innCod_Suc & "'")
            ElseIf Not Rs.EOF Then
                Cn.Execute("Update ASISTEN_1 set HORA1 = '" & FL & "', HORA2 = '" & FS & "', HORA3 = '" & SL & "', HORA4 = '" & SS & "', TOTAL = '" & Totales & "' Where Cod_Empl = '" & TextoSql(txtCodEmp.Text) & "' and Fecha = '" & Today & "'")
            End If
            Rs.Close()
        End If
    End Sub

    ''' <summary>
    ''' Closing the form is also reachable by pressing Escape through the KeyUp handler.
    ''' </summary>
    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub
End Class
