''' <summary>
''' Builds and prints a report of IGTF records between two dates by loading them into two working
''' tables that the report reads. Printing first makes sure the tables exist, then clears and
''' refills them, shows the report dialog and writes an audit row. All database work goes through
''' the shared connection Cn and recordset Rs. The working tables are dropped when the form closes,
''' so each session starts from fresh tables.
''' </summary>
Public Class frmListadoAnalisisIGTF

    Private Sub frmListadoAnalisisIGTF_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call ConectADO() 'conectar base ado

        Call Limpiar()

    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub btImprimir_Click(sender As Object, e As EventArgs) Handles btImprimir.Click


        ' A "Hasta" date earlier than "Desde" resets "Hasta" to today and produces no report, so
        ' the user must press print again.
        If DateTimePicker2.Value < DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", vbInformation)
            DateTimePicker2.Value = Today
        Else
            ArchTemporal()

            ' The tables are filled before the report dialog opens because the report reads them.
            ' The audit row is written only after the dialog closes.
            Actualiza_IGTF()
            rpListadoAnalisisIGTF.ShowDialog()
            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Text, "'", "''") & "','" & "REPORTE GENERADO" & "',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
        End If

    End Sub

    Public Sub ArchTemporal()

        ' Any error from CREATE TABLE is ignored, so a table that already exists is kept and
        ' reused.
        Try
            Cn.Execute("CREATE TABLE Cab_Arti (Cod_Suc NVARCHAR(05) ,Rif_Suc VARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(35) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Orden float )")

        Catch ex As Exception


        End Try

        Try

            Cn.Execute("CREATE TABLE PagTe1 (Cod_Suc NVARCHAR(05) ,Cod_Sucu varchar(05) ,TIPO_VENTA nvarchar(02) ,Nro_Docu Float ,Nro_Pago Float ,MONT_VENTA Float ,Mon_Pago Float ,Saldo Float ,TIPO_PAGO nvarchar(01) ,FEC_PAGO smalldatetime ,Cod_pago nvarchar(02) ,Literal nvarchar(50) ,NRO_CHEQ nvarchar(15) ,Nro_Tarj nvarchar(16) ,COD_BANCO nvarchar(30) ,NOTA_CONS Float ,MONTO_IVA Float ,CED_CLIE nvarchar(14) ,NOMB_CLIE nvarchar(40) ,Cod_Emp nvarchar(05) ,Status nvarchar(01) ,FECHREG smalldatetime ,TIPO_SUC nvarchar(01) ,Po_Comi float ,Bs_Comi float )")

        Catch ex As Exception


        End Try

    End Sub

    Public Sub Actualiza_IGTF()
        Dim TipDoc As String
        Dim BIgtf As Double
        Dim MIgtf As Double

        Try
            TipDoc = Nothing

            ' Both tables are emptied first, so the report holds only this run's header and detail
            ' rows.
            Cn.Execute("Delete From PagTe1")

            Cn.Execute("Delete From Cab_Arti")

            ' One header row carries the branch, user and date range for the report, with Orden
            ' fixed at 1.
            Cn.Execute("Insert Into Cab_Arti (Cod_Suc,Cod_Usu,Rif_Suc,Nom_Suc,Desde,hasta,Orden) Values ('" & Replace(innCod_Suc, "'", "''") & "', '" & Replace(innCod_Usu, "'", "''") & "', '" & Replace(innRif_Suc, "'", "''") & "', '" & Replace(innNom_Suc, "'", "''") & "', '" & DateTimePicker1.Value & "', '" & DateTimePicker2.Value & "', '" & 1 & "')")

            Rs.Open("Select *From HISIGTF Where FECHA >= '" & DateTimePicker1.Value & "' and FECHA <= '" & DateTimePicker2.Value & "'", Cn)
            ' When the range has no records, one all-zero detail row dated at "Desde" is inserted,
            ' so the report still has a detail row to print.
            If Rs.EOF Then
                Cn.Execute("Insert Into pagte1 (COD_SUC,NRO_DOCU,NRO_PAGO,TIPO_VENTA,FEC_PAGO,MONT_VENTA,PO_COMI,BS_COMI) Values ('" & Replace(innCod_Suc, "'", "''") & "', '" & 0 & "', '" & 0 & "', '" & Nothing & "', '" & DateTimePicker1.Value & "', '" & 0 & "', '" & 0 & "', '" & 0 & "')")
            End If
            Do While Not Rs.EOF
                ' A TRANSAC value that matches none of the three codes keeps the type from the
                ' previous row, or Nothing on the first row.
                If Rs.Fields("TRANSAC").Value = 201 Then TipDoc = "VD"
                If Rs.Fields("TRANSAC").Value = 211 Then TipDoc = "OT"
                If Rs.Fields("TRANSAC").Value = 251 Then TipDoc = "DV"

                BIgtf = Rs.Fields("BASE").Value
                MIgtf = Rs.Fields("B_IGTF").Value

                ' Rows of type DV are stored as negatives. For example, BASE 100 and B_IGTF 3
                ' become -100 and -3, so they subtract from the report totals.
                If TipDoc = "DV" Then
                    BIgtf = BIgtf * -1
                    MIgtf = MIgtf * -1
                End If

                ' NRO_DOC is stored in NRO_DOCU, NRO_FAC in NRO_PAGO, the signed base in
                ' MONT_VENTA, P_IGTF in PO_COMI and the signed amount in BS_COMI.
                Cn.Execute("Insert Into pagte1 (COD_SUC,NRO_DOCU,NRO_PAGO,TIPO_VENTA,FEC_PAGO,MONT_VENTA,PO_COMI,BS_COMI) Values ('" & Replace(innCod_Suc, "'", "''") & "', '" & Rs.Fields("NRO_DOC").Value & "', '" & Rs.Fields("NRO_FAC").Value & "', '" & TipDoc & "', '" & Rs.Fields("Fecha").Value & "', '" & BIgtf & "', '" & Rs.Fields("P_IGTF").Value & "', '" & MIgtf & "')")

                Rs.MoveNext()
            Loop

            Rs.Close()

        Catch ex As Exception
            ' The shared recordset is closed on error so that a later Rs.Open on it does not fail.
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    Public Sub Limpiar()
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
    End Sub

    Private Sub frmListadoAnalisisIGTF_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' If the first drop fails, the second is skipped, because both share one Try.
            Cn.Execute("Drop Table Cab_Arti")
            Cn.Execute("Drop Table PagTe1")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmListadoAnalisisIGTF_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

End Class
