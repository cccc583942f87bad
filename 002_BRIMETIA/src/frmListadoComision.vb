' Fills the commission work tables for the chosen range and seller, then prints them. The print
' button validates the inputs. Actualiza then creates the tables if needed, clears this user's
' rows, writes one header row and copies each matching COMISION row. The report opens only when at
' least one commission row was copied, and the audit row is written after it closes.
Imports ADODB

''' <summary>
''' Sellers' commissions for a date range: the COMISION rows the day close (frmCuadreCaja) writes
''' go to the work table TempComi, with the header in Cab_Arti, and print with rpListadoComision.
''' Both tables are read by user code, so only this user's rows are replaced.
''' </summary>
Public Class frmListadoComision

    ''' <summary>
    ''' Same builder as in frmListadoChequera: each value becomes an adVarChar parameter, with
    ''' Nothing and DBNull sent as empty text and the size kept at least 1.
    ''' </summary>
    Private Function Comando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandText = sql
        For Each valor As Object In valores
            Dim texto As String = If(valor Is Nothing OrElse IsDBNull(valor), "", CStr(valor))
            cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, Math.Max(1, texto.Length), texto))
        Next
        Return cmd
    End Function

    Private Shared Function Num(ByVal valor As Object) As Double
        If valor Is Nothing OrElse IsDBNull(valor) Then Return 0
        Return Convert.ToDouble(valor)
    End Function

    ''' <summary>
    ''' Each table is created in its own Try, so an existing Cab_Arti does not stop TempComi from
    ''' being created. Errors such as an already existing table are ignored.
    ''' </summary>
    Sub ArchTemporal()
        Try
            Cn.Execute("CREATE TABLE Cab_Arti (Cod_Suc NVARCHAR(05) ,Rif_Suc VARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(35) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Orden float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE TempComi (Cod_Suc NVARCHAR(05) ,Status NVARCHAR(01) ,Cod_Usu NVARCHAR(05) ,Fecha smalldatetime ,Cod_Emple NVARCHAR(05) ,Nom_Emple NVARCHAR(100) ,Cod_Cargo NVARCHAR(03) ,Nro_Orden float ,Nro_Factu float ,Mon_Venta float ,Mon_Exame float ,Mon_Atend float ,Mon_Entre float ,Mon_VtaDi float ,Mon_Geren float ,Mon_Devol float )")
        Catch ex As Exception
        End Try
    End Sub

    Function Actualiza() As Integer
        Dim xFilas As Integer = 0
        Dim xCodEmp As String = If(cmbVendedor.Text = "TODOS", Nothing, Mid(cmbVendedor.Text, 1, 5))
        ArchTemporal()
        ' Only this user's rows are removed, so other users' listings are left as they were.
        Comando("DELETE FROM Cab_Arti WHERE Cod_Usu = ?", innCod_Usu).Execute()
        Comando("DELETE FROM TempComi WHERE Cod_Usu = ?", innCod_Usu).Execute()
        ' One header row per user carries the branch data and the range as short date text; its
        ' article columns stay empty.
        Comando("INSERT INTO Cab_Arti (Cod_Suc,Cod_Usu,Rif_Suc,Nom_Suc,Desde,HASTA) VALUES (?,?,?,?,?,?)", innCod_Suc, innCod_Usu, innRif_Suc, innNom_Suc, DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString).Execute()
        With Rs
            ' Every COMISION row is read, and the filtering is done in code rather than in SQL.
            .Open("SELECT *FROM COMISION ORDER BY COD_EMP, FEC_CAN", Cn)
            Do While Not .EOF
                If Not IsDBNull(.Fields("FEC_CAN").Value) AndAlso CDate(.Fields("FEC_CAN").Value).Date >= DateTimePicker1.Value.Date AndAlso CDate(.Fields("FEC_CAN").Value).Date <= DateTimePicker2.Value.Date _
                   AndAlso (xCodEmp = Nothing OrElse Convert.ToString(.Fields("COD_EMP").Value) = xCodEmp) Then
                    xFilas = xFilas + 1
                    ' Each amount passes through Num, so null amounts are written as 0; MON_CRED
                    ' fills Mon_Devol.
                    Comando("INSERT INTO TempComi (Cod_Suc,Status,Cod_Usu,Fecha,Cod_Emple,Nom_Emple,Cod_Cargo,Nro_Orden,Nro_Factu,Mon_Venta,Mon_Exame,Mon_Atend,Mon_Entre,Mon_VtaDi,Mon_Geren,Mon_Devol) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
                            innCod_Suc, .Fields("STATUS").Value, innCod_Usu, CDate(.Fields("FEC_CAN").Value).ToShortDateString, .Fields("COD_EMP").Value, .Fields("NOMBRE").Value, .Fields("COD_CAR").Value,
                            Num(.Fields("NRO_ORDEN").Value), Num(.Fields("NRO_FAC").Value), Num(.Fields("MON_VEN").Value), Num(.Fields("EXAMEN").Value), Num(.Fields("ATENDIDO").Value),
                            Num(.Fields("ENTREGADO").Value), Num(.Fields("VENTADIR").Value), Num(.Fields("GERENTE").Value), Num(.Fields("MON_CRED").Value)).Execute()
                End If
                .MoveNext()
            Loop
            .Close()
        End With
        ' The count of copied commission rows; the header row is not counted.
        Return xFilas
    End Function

    Private Sub frmListadoComision_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        ' Both pickers start on today, so the default listing covers only the current day.
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        Try
            cmbVendedor.Items.Clear()
            cmbVendedor.Items.Add("TODOS")
            With Rs
                .Open("SELECT *FROM EMPL WHERE STATUS = 'A' ORDER BY COD_EMP", Cn)
                Do While Not .EOF
                    cmbVendedor.Items.Add(.Fields("COD_EMP").Value & "-" & .Fields("NOMBRE").Value)
                    .MoveNext()
                Loop
                .Close()
            End With
            cmbVendedor.Text = "TODOS"
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmListadoComision_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' In Visual Basic comparison a blank text equals Nothing.
        If cmbVendedor.Text = Nothing Then
            MsgBox("Seleccione vendedor", MsgBoxStyle.Information)
            cmbVendedor.Focus()
            Exit Sub
        End If
        ' An inverted range resets Hasta to today and waits for another click.
        If DateTimePicker2.Value < DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", vbInformation)
            DateTimePicker2.Value = Today
            Exit Sub
        End If
        Try
            ' Zero means no COMISION row matched; the message notes that commissions exist only
            ' after the day close.
            If Actualiza() = 0 Then
                MsgBox("No existen comisiones para el período, las comisiones se calculan en el cierre de día", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' The report is modal, so the audit row is written after it closes; it names no
            ' account, so NRO_TRANSACCION stays null.
            rpListadoComision.ShowDialog()
            Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REPORTE GENERADO',null,null,null,null,null,null,null, ?, ?, ?)", Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub

    ''' <summary>
    ''' Cab_Arti is shared with the other listings, each with its own columns, so it is dropped on
    ''' closing as they do. Errors are ignored when it was never created.
    ''' </summary>
    Private Sub frmListadoComision_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("Drop Table Cab_Arti")
        Catch ex As Exception
        End Try
    End Sub
End Class
