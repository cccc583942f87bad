' Builds an attendance report for a date range, either for all employees or for one chosen
' employee. On load, the form calls ConectADO and fills the employee combo with active employees.
' Picking a name stores that employee's code in xCodEmpl. Printing checks the dates, makes sure
' two scratch tables exist, and refills them from ASISTEN_1 with each employee's name, position
' and status added. It then shows the report form and writes an audit row. The recordsets rs and
' rc are shared by every method, so each one must be closed before it is reopened.
Imports ADODB
Public Class frmListadodeAsistencia

    ''' <summary>
    ''' Holds the selected employee's code; Nothing means the report covers every employee.
    ''' </summary>
    Dim xCodEmpl As String = Nothing
    Dim xNomEmpl As String = Nothing
    Dim xCodCarg As String = Nothing
    Dim xDesCarg As String = Nothing
    Dim xStatusE As String = Nothing

    ''' <summary>
    ''' Each value becomes a string through "" &amp; valor, so Nothing is sent as an empty string.
    ''' Values are appended in order as Unicode input parameters, matching the ? placeholders by
    ''' position. For example, Comando(sql, 42) adds one parameter "42" with size 2, and Math.Max
    ''' keeps an empty value at size 1. Dates are also sent as text.
    ''' </summary>
    Private Function Comando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = cn
        cmd.CommandText = sql
        For Each valor As Object In valores
            Dim texto As String = "" & valor
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(texto.Length, 1), texto))
        Next
        Return cmd
    End Function

    Sub ArchTemporal()
        Try
            ' Errors are swallowed, so calling this again when the tables already exist does
            ' nothing harmful.
            cn.Execute("CREATE TABLE tmpASISTEN (" & _
                        "Cod_Suc NVARCHAR(05) ," & _
                        "Rif_Suc VARCHAR(15) ," & _
                        "Nom_Suc VARCHAR(100) ," & _
                        "Desde VARCHAR(10) ," & _
                        "HASTA VARCHAR(10) ," & _
                        "Hora nVARCHAR(14) , " & _
                        "Nro_Reg float )")
        Catch ex As Exception
        End Try
        Try
            cn.Execute("CREATE TABLE tmpASISTEN_1 (" & _
                        "Cod_Suc NVARCHAR(05) ," & _
                        "Nro_Reg float ," & _
                        "Cod_Empl nVARCHAR(05) ," & _
                        "Nom_Empl nVARCHAR(30) ," & _
                        "Cod_Car nVARCHAR(3) ," & _
                        "Des_Car nVARCHAR(20) , " & _
                        "Status nVARCHAR(10) ," & _
                        "Fecha Smalldatetime ," & _
                        "Dia nvarchar(02) ," & _
                        "Hora1 nvarchar(14) ," & _
                        "Hora2 nvarchar(14) ," & _
                        "Hora3 nvarchar(14) ," & _
                        "Hora4 nvarchar(14) ," & _
                        "Total nvarchar(14) )")

        Catch ex As Exception
        End Try
    End Sub

    Sub Actualiza_Temporal()
        Try
            ' Both tables are emptied first, so each print starts fresh. The header row then
            ' stores branch data, the date range, the current time and Nro_Reg 0.
            cn.Execute("DELETE FROM tmpASISTEN")
            cn.Execute("DELETE FROM tmpASISTEN_1")
            Comando("INSERT INTO tmpASISTEN (Cod_suc,Rif_Suc,Nom_Suc,Desde,Hasta,Hora,Nro_Reg) values (?, ?,?,?,?,?,?)", innCod_Suc, innRif_Suc, innNom_Suc, DateTimePicker1.Value, DateTimePicker2.Value, TimeOfDay, 0).Execute()

            ' In VB, a String compared with = Nothing is also True when it is empty, so an empty
            ' code selects all rows.
            If xCodEmpl = Nothing Then
                rs.Open(Comando("Select *From ASISTEN_1 Where FECHA >= ? and FECHA <= ? order by Nro_Reg asc", DateTimePicker1.Value, DateTimePicker2.Value))
            Else
                rs.Open(Comando("Select *From ASISTEN_1 Where COD_EMPL = ? and FECHA >= ? and FECHA <= ? order by Nro_Reg asc", xCodEmpl, DateTimePicker1.Value, DateTimePicker2.Value))
            End If

            While Not rs.EOF
                Dim xCodigo As String = rs.Fields("COD_EMPL").Value
                ' These are reset for every row so that when a lookup fails, the previous
                ' employee's values do not carry over.
                xNomEmpl = Nothing
                xCodCarg = Nothing
                xDesCarg = Nothing
                xStatusE = Nothing
                rc.Open(Comando("SELECT *FROM EMPL WHERE COD_EMP = ?", xCodigo))
                If Not rc.EOF Then
                    xNomEmpl = rc.Fields("NOMBRE").Value
                    xCodCarg = rc.Fields("COD_CAR").Value
                    ' Any status other than "A", including an empty one, is shown as Egresado.
                    If rc.Fields("STATUS").Value = "A" Then
                        xStatusE = "Activo"
                    Else
                        xStatusE = "Egresado"
                    End If
                End If
                ' rc must be closed before it is reopened for the position lookup.
                rc.Close()

                ' If the employee was not found, xCodCarg is Nothing and is sent as an empty
                ' string, which leaves Des_Car empty unless CARGOS has such a code.
                rc.Open(Comando("SELECT *FROM CARGOS WHERE COD_CAR = ?", xCodCarg))
                If Not rc.EOF Then
                    xDesCarg = rc.Fields("DES_CAR").Value
                End If
                rc.Close()

                Comando("INSERT INTO tmpASISTEN_1 (Cod_Suc,Nro_Reg,Cod_Empl,Nom_Empl,Cod_Car,Des_Car,Status,Fecha,Dia,Hora1,Hora2,Hora3,Hora4,Total) " & _
                        "Values (?, ?,?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", innCod_Suc, rs.Fields("NRO_REG").Value, xCodigo, xNomEmpl, xCodCarg, xDesCarg, xStatusE, rs.Fields("FECHA").Value, rs.Fields("DIA").Value, rs.Fields("HORA1").Value, rs.Fields("HORA2").Value, rs.Fields("HORA3").Value, rs.Fields("HORA4").Value, rs.Fields("TOTAL").Value).Execute()
                rs.MoveNext()
            End While
            rs.Close()
        Catch ex As Exception
            ' Whichever recordsets are still open after a failure are closed, so the next Open on
            ' them does not fail.
            MessageBox.Show(Err.Description)
            If rc.State <> ADODB.ObjectStateEnum.adStateClosed Then rc.Close()
            If rs.State <> ADODB.ObjectStateEnum.adStateClosed Then rs.Close()
        End Try
    End Sub

    Sub Limpiar()
        cmbEmpleado.Items.Clear()
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        '-----------------------------------CARGO LOS EMPLEADOS-------------------------------------------------
        cmbEmpleado.Items.Add("")
        Try
            rs.Open("SELECT *FROM EMPL WHERE STATUS = 'A'", cn)
            Do While Not rs.EOF
                cmbEmpleado.Items.Add(rs.Fields("NOMBRE").Value)
                rs.MoveNext()
            Loop
            rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Errors are ignored so that closing still works when the tables were never created.
    ''' </summary>
    Private Sub frmListadodeAsistencia_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            cn.Execute("Drop Table tmpASISTEN")
            cn.Execute("Drop Table tmpASISTEN_1")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmListadodeAsistencia_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmListadodeAsistencia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' A reversed range is rejected and Hasta is reset to today before anything is built.
        If DateTimePicker2.Value < DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", MsgBoxStyle.Information)
            DateTimePicker2.Value = Today
            Exit Sub
        End If

        ' The table creation must run before the refill, because the refill deletes from and
        ' inserts into those tables.
        ArchTemporal()
        Actualiza_Temporal()

        rpListadodeAsistencia.ShowDialog()
        ' The audit row is written only after the report dialog closes. The form title is recorded
        ' as the process.
        Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REPORTE GENERADO',null,null,null,null,null,null,null, ?, ?, ?)", Me.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
    End Sub

    Private Sub cmbEmpleado_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbEmpleado.SelectedIndexChanged
        Try
            xCodEmpl = Nothing
            ' When several employees share a name, the first row returned supplies the code. When
            ' no row matches, xCodEmpl stays Nothing and the report covers everyone.
            rs.Open(Comando("SELECT *FROM EMPL WHERE NOMBRE = ?", cmbEmpleado.Text))
            If Not rs.EOF Then
                xCodEmpl = rs.Fields("COD_EMP").Value
            End If
            rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
