''' <summary>
''' Builds a scratch DECLARA table of withholding records for one company and date range, then opens
''' a summary report with running totals. Load connects and fills the company combo, and picking a
''' company sets xCod_Tit and xRif_Empre. The accept button creates the table, fills it through
''' ActualizaReg, and shows the report only if no error was flagged. ActualizaReg clears the table
''' first, so each run holds only the current range, and the table is dropped when the form closes.
''' The totals are form fields: ActualizaReg resets and sums them, and btAceptar_Click copies them
''' into the report.
''' </summary>
Public Class frmAnalDeclaraISLR
    Dim xRif_Empre As String
    ''' <summary>
    ''' Sums, in order, of EXENTO, monto, MONTO_ISLR and Neto over the fetched CTAPAG rows.
    ''' </summary>
    Dim xTotalizaExe, xTotalizaGra, xTotalizaIva, xTotalizaTot As Double
    ''' <summary>
    ''' Set by the catch in ActualizaReg; btAceptar_Click reads it to skip the report.
    ''' </summary>
    Dim xErrorReg As Boolean

    Public Sub ArchTemporal()
        Try
            ' Every column is text, so amounts are stored as strings. Errors are swallowed, so a
            ' repeat call while the table still exists does nothing.
            Cn.Execute("CREATE TABLE DECLARA (NRO_PEDI NVARCHAR(07) ,RIF_AGEN    varchar(12) ,PERIODO     nvarchar(20) ,FECHA       nvarchar(20) ,TIPO_OPE    nvarchar(05) ,TIPO_DOC    nvarchar(05) ,RIF_PROV    nvarchar(15) ,NRO_DOC     nvarchar(20) ,NRO_CON     nvarchar(20) ,MONTO       nvarchar(20) ,BASE        nvarchar(20) ,IVA         nvarchar(20) ,NRO_DOC_AF  nvarchar(20) ,NRO_COMPRO  nvarchar(20) ,EXENTO      nvarchar(20) ,ALICUOTA    nvarchar(20) ,NRO_EXPEDI  nvarchar(20) )")
        Catch ex As System.Exception
        End Try
    End Sub

    Public Sub ActualizaReg()
        Dim xFec_Fec, xFecha, yFec_Fact, xPeriodo As String
        Dim xfecha1, xFecha2 As Date
        Dim xFact_Doc, xCont_Num, xMonto_Doc, xPorc_Trib, xOrden_Que, xBase, xIva As String
        Dim yRif_Prov, yISLR, xTipo_Doc As String
        Dim xExento, xNeto, xFactura, xAlicuota As String
        xErrorReg = False
        Try
            ' Removes rows left by an earlier click before refilling.
            Cn.Execute("Delete From Declara")
            xfecha1 = DateTimePicker1.Value
            xFecha2 = DateTimePicker2.Value
            xTotalizaExe = 0
            xTotalizaGra = 0
            xTotalizaIva = 0
            xTotalizaTot = 0
            ' Invariant ISO formatting keeps the date text independent of the machine culture.
            ' Both ends are inclusive, rows with status 'B' are left out, and the result is
            ' ordered by ULT_ISLR.
            Rs.Open("Select *From CTAPAG Where FECHA_ISLR >= '" & xfecha1.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "' and FECHA_ISLR <= '" & xFecha2.ToString("yyyy-MM-dd'T'HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "' and COD_EMP = '" & SqlText(xCod_Tit) & "'  and status <> 'B' ORDER BY ULT_ISLR ASC", Cn)
            While Not Rs.EOF
                ' Only rows with a positive ULT_ISLR are written to DECLARA. The totals further
                ' down sit outside this If, so they are added for every fetched row.
                If Not IsDBNull(Rs!ULT_ISLR.Value) AndAlso Rs!ULT_ISLR.Value > 0 Then
                    xFec_Fec = Rs!ID.Value
                    xFact_Doc = Rs!Cod_Pro.Value
                    ' PERIODO takes the first six characters of ULT_ISLR; for example, 12345678
                    ' gives 123456.
                    If Not IsDBNull(Rs!ULT_ISLR.Value) Then xPeriodo = Mid(Rs!ULT_ISLR.Value, 1, 6)
                    xFecha = ""
                    If Not IsDBNull(Rs!fec_fact.Value) Then xFecha = Format(Rs!fec_fact.Value, "yyyy-MM-dd")
                    xTipo_Doc = "C"
                    ' Each record gets the fixed codes "C" for TIPO_OPE and "01" for TIPO_DOC.
                    xOrden_Que = "01"

                    yRif_Prov = ""
                    ' Finds the supplier by Cod_Pro. If there is no match, RIF_PROV is written as
                    ' an empty string.
                    Rc.Open("Select *FROM PROVEEDO Where cod_Prov = '" & SqlText(xFact_Doc) & "'", Cn)
                    If Not Rc.EOF Then
                        If Not IsDBNull(Rc!NRO_RIF.Value) Then yRif_Prov = Rc!NRO_RIF.Value
                        If Not IsDBNull(Rc!ISLR.Value) Then yISLR = Rc!ISLR.Value
                    End If
                    Rc.Close()

                    xFactura = ""
                    xCont_Num = ""
                    If Not IsDBNull(Rs!Factura.Value) Then xFactura = Rs!Factura.Value
                    If Not IsDBNull(Rs!Control.Value) Then xCont_Num = Rs!Control.Value
                    If Not IsDBNull(Rs!ULT_ISLR.Value) Then xPorc_Trib = Rs!ULT_ISLR.Value
                    xBase = 0
                    xIva = 0
                    xMonto_Doc = If(IsDBNull(Rs!MONTO_ISLR.Value), "0", Rs!MONTO_ISLR.Value)
                    xAlicuota = If(IsDBNull(Rs!iva.Value), "0", Rs!iva.Value)
                    yFec_Fact = If(IsDBNull(Rs!monto.Value), "0", Rs!monto.Value)
                    xExento = If(IsDBNull(Rs!EXENTO.Value), "0", Rs!EXENTO.Value)
                    xNeto = If(IsDBNull(Rs!Neto.Value), "0", Rs!Neto.Value)

                    ' Skips the insert when a row with the same NRO_COMPRO (ULT_ISLR) and NRO_PEDI
                    ' (ID) already exists. That row's amounts still go into the totals.
                    Rc.Open("Select *FROM DECLARA WHERE  NRO_COMPRO = '" & SqlText(xPorc_Trib) & "' and NRO_PEDI = '" & SqlText(xFec_Fec) & "'", Cn)
                    If Rc.EOF Then
                        ' Mapping: Neto goes to MONTO, monto to BASE, MONTO_ISLR to IVA, ULT_ISLR
                        ' to NRO_COMPRO, and iva to ALICUOTA. NRO_DOC_AF and NRO_EXPEDI get "0",
                        ' and RIF_AGEN gets the selected company's RIF.
                        Cn.Execute("INSERT INTO DECLARA (NRO_PEDI,RIF_AGEN, Periodo, Fecha, TIPO_OPE, TIPO_DOC, RIF_PROV, Nro_Doc, NRO_CON, monto, BASE, IVA, NRO_DOC_AF, NRO_COMPRO, EXENTO, ALICUOTA, NRO_EXPEDI) VALUES ('" & SqlText(xFec_Fec) & "', '" & SqlText(xRif_Empre) & "', '" & SqlText(xPeriodo) & "', '" & SqlText(xFecha) & "', '" & SqlText(xTipo_Doc) & "', '" & SqlText(xOrden_Que) & "', '" & SqlText(yRif_Prov) & "', '" & SqlText(xFactura) & "', '" & SqlText(xCont_Num) & "', '" & SqlText(xNeto) & "', '" & SqlText(yFec_Fact) & "', '" & SqlText(xMonto_Doc) & "', '" & SqlText(xBase) & "', '" & SqlText(xPorc_Trib) & "', '" & SqlText(xExento) & "', '" & SqlText(xAlicuota) & "', '" & SqlText(xIva) & "')")
                    End If
                    Rc.Close()
                End If
                xTotalizaExe = xTotalizaExe + Convert.ToDouble(xExento)
                xTotalizaGra = xTotalizaGra + Convert.ToDouble(yFec_Fact)
                xTotalizaIva = xTotalizaIva + Convert.ToDouble(xMonto_Doc)
                xTotalizaTot = xTotalizaTot + Convert.ToDouble(xNeto)
                Rs.MoveNext()
            End While
            Rs.Close()
        Catch ex As System.Exception
            ' On an error the loop stops early, and btAceptar_Click does not open the report.
            MessageBox.Show(Err.Description)
            ' Closes only the recordsets that are still open, so the shared Rs and Rc can be
            ' opened again on the next click.
            If Rc.State = ADODB.ObjectStateEnum.adStateOpen Then Rc.Close()
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
            xErrorReg = True
        End Try
    End Sub


    Public Sub Limpiar()
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today

        Try
            ' With no active company yet, code "00001" is assumed.
            If xCod_Tit = Nothing Then
                xCod_Tit = "00001"
            End If

            Rs.Open("Select *FROM GEMPRESA order by Cod_EMP asc", Cn)

            'Cargar combo de empresas
            While Not Rs.EOF
                ' The combo holds names only. Combo5_SelectedIndexChanged maps the chosen name
                ' back to its code and RIF.
                Combo5.Items.Add(Rs.Fields("Nom_Emp").Value)
                Rs.MoveNext()
            End While
            Rs.Close()

            'DETERMINAR CODIGO DE LA EMPRESA ACTIVA
            Rs.Open("SELECT *FROM GEMPRESA WHERE COD_EMP = '" & SqlText(xCod_Tit) & "'")

            If Not Rs.EOF Then
                ' Shows the active company's name in the combo.
                Combo5.Text = Rs.Fields("NOM_EMP").Value
            End If
            Rs.Close()

        Catch ex As System.Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmAnalDeclaraISLR_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Drop errors are ignored, for example when accept was never clicked and the table
            ' does not exist.
            Cn.Execute("Drop Table DECLARA")
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub frmAnalDeclaraISLR_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmAnalDeclaraISLR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    Private Sub btAceptar_Click(sender As Object, e As EventArgs) Handles btAceptar.Click
        ArchTemporal()
        ActualizaReg()
        ' A failed fill leaves the report unopened.
        If xErrorReg Then Exit Sub
        With rpResumenIVAProveedor
            .txtCodEmpresa.Text = xCod_Tit
            ' The Double totals go into the text boxes through implicit string conversion.
            .txtExen.Text = xTotalizaExe
            .txtGrab.Text = xTotalizaGra
            .txtImpu.Text = xTotalizaIva
            .txtTota.Text = xTotalizaTot
            .Show()
        End With
    End Sub

    Private Sub Combo5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo5.SelectedIndexChanged
        Try
            ' Looks up the company by its displayed name. If several rows share that name, the
            ' first row supplies the code and RIF.
            Rx.Open("Select *FROM GEMPRESA Where Nom_Emp = '" & SqlText(Combo5.Text) & "'", Cn)

            If Not Rx.EOF Then
                xCod_Tit = Rx.Fields("Cod_Emp").Value
                xRif_Empre = Rx.Fields("RIF_EMP").Value
            End If

            Rx.Close()

        Catch ex As System.Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Function SqlText(ByVal value As String) As String
        ' Doubles single quotes so a value can sit inside a SQL string literal; for example, a'b
        ' becomes a''b.
        Return Replace(value, "'", "''")
    End Function
End Class
