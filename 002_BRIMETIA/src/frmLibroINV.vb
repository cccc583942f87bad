' Prints the inventory book for the month typed as mm/aaaa. The print click runs nPer on the typed
' text and stops if nErr is set. Actualiza then reads the period from nMes and nAnio, empties and
' refills Cabecera and LibrInv from that month's INVHIS rows, and returns how many rows it wrote.
' When that count is nonzero, rpLibroINV is shown and an AUDITORIA row is written afterwards.
' ConectADO runs at load, before any query on the shared Cn and Rs.
Imports ADODB

''' <summary>
''' Inventory book of a month (mm/aaaa): the month's INVHIS rows, which the month close
''' (frmCierreMes) writes, go to the work table LibrInv and print with rpLibroINV.
''' </summary>
Public Class frmLibroINV

    ''' <summary>
    ''' Adds one adVarChar input parameter per value, in the order of the ? marks, so numbers travel
    ''' as text. Nothing and DBNull become an empty string, and the size is at least 1 so an empty
    ''' value still has a valid length.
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
    ''' Val reads only the leading number, so null, empty or non-numeric input gives 0.
    ''' </summary>
    Private Shared Function Num(ByVal valor As Object) As Double
        If valor Is Nothing OrElse IsDBNull(valor) Then Return 0
        Return Val(Convert.ToString(valor))
    End Function

    ''' <summary>
    ''' Same layouts as frmLibroCOM (Cabecera) and frmCierreMes (LibrInv); an existing table is
    ''' reused.
    ''' </summary>
    Sub ArchTemporal()
        ' Every CREATE error is swallowed, not only "table exists", so a failure for another
        ' reason surfaces at the DELETE that follows.
        Try
            Cn.Execute("CREATE TABLE Cabecera (Cod_Suc NVARCHAR(05) ,Rif_Suc nVARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(100) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Orden float )")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TABLE LibrInv (Rif_Suc nVARCHAR(15) ,Cod_Suc nvarchar(05) ,Cod_Usu nvarchar(05) ,Cod_arti VARCHAR(7) ,Des_Arti VARCHAR(250) ,Tipo_Pro float ,Can_Inic FLOAT ,Cost_Ini FLOAT ,Can_Entr FLOAT ,Can_Sali FLOAT ,Can_Fina FLOAT ,Cost_Pro FLOAT ,Nro_Doc FLOAT ,Nro_Fac FLOAT ,Fecha smalldatetime ,Trans FLOAT )")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills Cabecera and LibrInv for the period and returns the number of products written.
    ''' rpLibroINV reads both tables whole, so they are emptied first.
    ''' </summary>
    Function Actualiza() As Integer
        Dim xFilas As Integer = 0
        ' CInt throws on a non-numeric period, and the click handler's Catch reports it.
        Dim xMes As Integer = CInt(nMes), xAnio As Integer = CInt(nAnio)
        ArchTemporal()
        Cn.Execute("DELETE FROM Cabecera")
        Cn.Execute("DELETE FROM LibrInv")
        ' Desde holds the upper-case month name in the current culture and HASTA holds the year,
        ' so the report header shows a month and year rather than a range.
        Comando("INSERT INTO Cabecera (Cod_Suc,Rif_Suc,Cod_Usu,Nom_Suc,Desde,HASTA,Orden) VALUES (?,?,?,?,?,?,'1')", innCod_Suc, innRif_Suc, innCod_Usu, innNom_Suc, UCase(MonthName(xMes)), xAnio).Execute()
        With Rs
            ' The whole INVHIS table is read in code order and filtered by month in code, so the
            ' database does no date filtering.
            .Open("SELECT *FROM INVHIS ORDER BY COD_ARTI", Cn)
            Do While Not .EOF
                ' Rows with a null FECHA are skipped. For example, with xMes 3, a row dated in
                ' March of another year fails the year test.
                If Not IsDBNull(.Fields("FECHA").Value) AndAlso CDate(.Fields("FECHA").Value).Month = xMes AndAlso CDate(.Fields("FECHA").Value).Year = xAnio Then
                    ' Each inserted row is counted, so an article with several INVHIS rows in the
                    ' month adds more than one.
                    xFilas = xFilas + 1
                    ' The month close keeps exits negative; the book shows them as quantities.
                    Comando("INSERT INTO LibrInv (Rif_Suc,Cod_Suc,Cod_Usu,Cod_arti,Des_Arti,Tipo_Pro,Can_Inic,Cost_Ini,Can_Entr,Can_Sali,Can_Fina,Cost_Pro,Nro_Doc,Nro_Fac,Fecha,Trans) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
                            innRif_Suc, innCod_Suc, innCod_Usu, .Fields("COD_ARTI").Value, .Fields("DES_ARTI").Value, Num(.Fields("TIPO_PRO").Value),
                            Num(.Fields("CAN_INICI").Value), Num(.Fields("COS_PRO_IN").Value), Num(.Fields("CAN_ENTRA").Value), Math.Abs(Num(.Fields("CAN_SALE").Value)),
                            Num(.Fields("CAN_FINAL").Value), Num(.Fields("COST_PROM").Value), Num(.Fields("NRO_DOC").Value), Num(.Fields("NRO_FAC").Value),
                            CDate(.Fields("FECHA").Value).ToShortDateString, Num(.Fields("TRANSAC").Value)).Execute()
                End If
                .MoveNext()
            Loop
            .Close()
        End With
        Return xFilas
    End Function

    Private Sub frmLibroINV_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Text1.Text = Today.ToString("MM/yyyy")
        Label7.Visible = False
    End Sub

    Private Sub frmLibroINV_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ' VB treats an empty string as equal to Nothing, so this catches a blank box.
        If Text1.Text = Nothing Then
            MsgBox("Ingrese período a consultar (mm/aaaa)", MsgBoxStyle.Information)
            Text1.Focus()
            Exit Sub
        End If
        nPer(Text1.Text)
        If nErr Then Exit Sub
        Try
            Label7.Visible = True
            btImprimir.Enabled = False
            ' DoEvents lets Label7 and the disabled button repaint before the long Actualiza runs.
            Application.DoEvents()
            If Actualiza() = 0 Then
                MsgBox("No existe inventario cerrado para el período, verifique cierre de mes", MsgBoxStyle.Information)
            Else
                rpLibroINV.ShowDialog()
                ' ShowDialog is modal, so the audit row is written only after the report closes.
                ' PROCESO gets the form caption and NRO_TRANSACCION gets the period.
                Comando("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES (?,'REPORTE GENERADO',null,?,null,null,null,null,null, ?, ?, ?)", Text, Text1.Text, Today.ToShortDateString, TimeOfDay.ToString("HH:mm:ss"), innCod_Usu & "-" & innNom_Usu).Execute()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Finally restores the label and the button on success, on an empty period and on
            ' error.
            Label7.Visible = False
            btImprimir.Enabled = True
        End Try
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub
End Class
