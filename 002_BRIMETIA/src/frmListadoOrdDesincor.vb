' Builds a written-off orders listing from a date range and prints it. Load opens the connection
' and sets the range from the first of the month to today. btImprimir_Click checks the range, then
' calls Actualiza. Actualiza creates the work tables if needed, clears this branch's rows, writes
' one Cab_Arti header and the Desin rows, and returns how many Desin rows it wrote. The report
' opens only when that count is above zero, and an AUDITORIA row is written after the report
' dialog closes.
Imports ADODB

''' <summary>
''' Written-off orders for a date range: each order frmDesincorOT wrote to SUDESSOB, with its
''' lines from SUDESSO1, goes to the work table DESIN (header in Cab_Arti) and prints with
''' rpListadoDesincorpora. Both tables are read by branch, so only this branch's rows are replaced.
''' </summary>
Public Class frmListadoOrdDesincor

    ''' <summary>
    ''' Every value is bound as adVarChar input text, and null or DBNull becomes an empty string.
    ''' The server converts the text to each column's type. The size is kept at least 1, so an empty
    ''' value still gets a usable length.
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

    ''' <summary>
    ''' Null gives 0. Val reads only the leading number, so "12.5abc" gives 12.5 and "abc" gives 0.
    ''' </summary>
    Private Shared Function Num(ByVal valor As Object) As Double
        If valor Is Nothing OrElse IsDBNull(valor) Then Return 0
        Return Val(Convert.ToString(valor))
    End Function

    ''' <summary>
    ''' Each CREATE TABLE fails once its table exists, and the error is ignored so the existing
    ''' table is reused. The separate Try blocks let Desin be created even when Cab_Arti already
    ''' exists.
    ''' </summary>
    Sub ArchTemporal()
        Try
            Cn.Execute("CREATE TABLE Cab_Arti (Cod_Suc NVARCHAR(05) ,Rif_Suc VARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(35) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Orden float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE Desin (Cod_Suc NVARCHAR(05) ,Cod_Usu NVARCHAR(05) ,Fecha smalldatetime ,Grupo NVARCHAR(100) ,Orden NVARCHAR(15) ,Fec_Ord smalldatetime ,Abo1_Venta float ,Abo2_Venta float ,P_Desc float ,B_Desc float ,Can_Arti float ,Cod_Arti NVARCHAR(07) ,Des_Arti NVARCHAR(250) ,Mont_Venta float ,Sald_Venta float )")
        Catch ex As Exception
        End Try
    End Sub

    Function Actualiza() As Integer
        Dim xFilas As Integer = 0
        ArchTemporal()
        ' Only rows with this branch's code are cleared before the tables are refilled.
        Comando("DELETE FROM Cab_Arti WHERE Cod_Suc = ?", innCod_Suc).Execute()
        Comando("DELETE FROM Desin WHERE Cod_Suc = ?", innCod_Suc).Execute()
        Comando("INSERT INTO Cab_Arti (Cod_Suc,Cod_Usu,Rif_Suc,Nom_Suc,Desde,HASTA) VALUES (?,?,?,?,?,?)", innCod_Suc, innCod_Usu, innRif_Suc, innNom_Suc, DateTimePicker1.Value.ToShortDateString, DateTimePicker2.Value.ToShortDateString).Execute()
        With Rs
            ' Every order is read, and the date filter is applied row by row below.
            .Open("SELECT *FROM SUDESSOB ORDER BY NRO_ORDEN", Cn)
            Do While Not .EOF
                ' Dates are compared by day, including both ends. Orders with a null FEC_DES are
                ' skipped.
                If Not IsDBNull(.Fields("FEC_DES").Value) AndAlso CDate(.Fields("FEC_DES").Value).Date >= DateTimePicker1.Value.Date AndAlso CDate(.Fields("FEC_DES").Value).Date <= DateTimePicker2.Value.Date Then
                    Dim xMonVen As Double = Num(.Fields("MON_VEN").Value), xDesVen As Double = Num(.Fields("DES_VEN").Value)
                    Dim xAbo1 As Double = Num(.Fields("ABO_VEN1").Value), xAbo2 As Double = Num(.Fields("ABO_VEN2").Value)
                    Dim xPoDesc As Double = 0
                    ' Discount as a percent of the amount: MON_VEN 200 and DES_VEN 15 give 7.5. An
                    ' amount of zero or less leaves 0, which avoids dividing by zero.
                    If xMonVen > 0 Then xPoDesc = Math.Round(xDesVen * 100 / xMonVen, 2)
                    ' A null order date becomes Nothing, which Comando sends as empty text.
                    Dim xFecOrd As String = If(IsDBNull(.Fields("FEC_ORDEN").Value), Nothing, CDate(.Fields("FEC_ORDEN").Value).ToShortDateString)
                    Dim xLineas As Integer = 0
                    ' One row per written-off line; an order without lines still gets its row.
                    Rc.Open(Comando("SELECT *FROM SUDESSO1 WHERE NRO_ORDEN = ?", .Fields("NRO_ORDEN").Value))
                    ' While xLineas is 0, the loop makes one pass even at EOF. That pass writes an
                    ' order with no lines with empty article fields.
                    Do While Not Rc.EOF Or xLineas = 0
                        Dim xCod As Object = Nothing, xDes As Object = Nothing, xCan As Double = 0
                        If Not Rc.EOF Then
                            xCod = Rc.Fields("COD_ARTI").Value : xDes = Rc.Fields("DES_ARTI").Value : xCan = Num(Rc.Fields("CAN_ARTI").Value)
                        End If
                        xLineas = xLineas + 1
                        xFilas = xFilas + 1
                        ' Sald_Venta is the amount minus both payments, so 200 - 50 - 30 gives
                        ' 120.
                        Comando("INSERT INTO Desin (Cod_Suc,Cod_Usu,Fecha,Grupo,Orden,Fec_Ord,Abo1_Venta,Abo2_Venta,P_Desc,B_Desc,Can_Arti,Cod_Arti,Des_Arti,Mont_Venta,Sald_Venta) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
                                innCod_Suc, innCod_Usu, CDate(.Fields("FEC_DES").Value).ToShortDateString, .Fields("NOM_CLIE").Value, .Fields("NRO_ORDEN").Value, xFecOrd,
                                xAbo1, xAbo2, xPoDesc, xDesVen, xCan, xCod, xDes, xMonVen, xMonVen - xAbo1 - xAbo2).Execute()
                        ' The loop leaves here after the empty-line row, because MoveNext at EOF
                        ' would raise an error.
                        If Rc.EOF Then Exit Do
                        Rc.MoveNext()
                    Loop
                    Rc.Close()
                End If
                .MoveNext()
            Loop
            .Close()
        End With
        Return xFilas
    End Function

    Private Sub frmListadoOrdDesincor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        DateTimePicker1.Value = New Date(Today.Year, Today.Month, 1)
        DateTimePicker2.Value = Today
    End Sub

    Private Sub frmListadoOrdDesincor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' An inverted range is rejected, and Hasta is reset to today.
        If DateTimePicker2.Value.Date < DateTimePicker1.Value.Date Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", vbInformation)
            DateTimePicker2.Value = Today
            Exit Sub
        End If
        Try
            ' When no rows were written, a message is shown and the report is not opened.
            If Actualiza() = 0 Then
                MsgBox("No existen órdenes desincorporadas para el período seleccionado", MsgBoxStyle.Information)
                Exit Sub
            End If
            rpListadoDesincorpora.ShowDialog()
            ' PROCESO stores the form caption, and USUARIO stores "code-name".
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
    Private Sub frmListadoOrdDesincor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("Drop Table Cab_Arti")
        Catch ex As Exception
        End Try
    End Sub
End Class
