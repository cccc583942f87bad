' Builds a cash-receipts listing for the chosen date range, grouped by payment type and label in
' summary mode (FormAct 40) or one row per payment of the type picked in cmbFiltro in detailed
' mode (FormAct 41). Load creates two work tables, PAGTE1 and Cab_Ord1. btImprimir calls ActBDTmp,
' which empties and refills both tables from Pagos, and then shows rpIngresoCaja or
' rpIngresoCajaDetalle only if ActBDTmpOk was set. cmbFiltro turns its text into Ord_1, the
' payment code used by the detailed query. Closing the form or pressing btSalir drops both work
' tables, so they exist only while the form is open.
Imports ADODB
Public Class frmIngresoCajaResumen
    ''' <summary>
    ''' Payment code chosen in cmbFiltro. It stays 0 until a listed entry is selected and is
    ''' compared with COD_PAGO only in detailed mode.
    ''' </summary>
    Dim Ord_1 As Long

    ''' <summary>
    ''' True when the last ActBDTmp run finished writing all rows.
    ''' </summary>
    Private ActBDTmpOk As Boolean

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal, e.g. ab'c becomes
    ''' ab''c. Nothing is returned as Nothing, which concatenates as an empty string.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        If valor Is Nothing Then Return Nothing
        Return valor.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reads each Pagos row in the range and turns its Cod_Pago into a label (Tra_Banc) and a tipo
    ''' (Tip_Pago). Along the way it adds income to Tot_Ing and card commission plus tax to Tot_Ded,
    ''' writes PAGTE1 rows, and then writes one Cab_Ord1 totals row. Any exception shows a message
    ''' and leaves ActBDTmpOk False.
    ''' </summary>
    Public Sub ActBDTmp()

        Dim Tra_Banc As String = Nothing
        Dim I As String
        Dim Lst_Pago As Boolean = True
        Dim Nota_Cons As String = 0
        Dim Str_MTotal As Double = 0

        Dim Tot_Ing As Double = 0
        Dim Tot_Ded As Double = 0

        Dim MPor_Reten As Double
        Dim MPor_Iva As Double
        Dim MComG_Iva As Double
        Dim MNBS_Comi As Double

        Dim NRef_Cheq As String
        Dim NRef_Tran As String

        Dim VFLAG As Boolean

        Dim TipVen As String
        Dim nDocu As String
        Dim Cod_Banc As String
        Dim Tip_Pago As String
        Dim MPago As Double
        Dim J As Long

        '''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''Limpio tablas temporales
        ''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim CoP As String
        ' Cleared first, so a failure anywhere below leaves the flag False and btImprimir skips
        ' the report.
        ActBDTmpOk = False
        Try
            ' Both tables are emptied on every run, so rows from an earlier print cannot match the
            ' summary-mode grouping lookup below.
            Cn.Execute("DELETE FROM PAGTE1")
            Cn.Execute("DELETE FROM Cab_Ord1")

            '''''''''''''''''''''''''''''''''''''''''''''''''
            If FormAct = 40 Then
                ' Rows with a null Literal are excluded in both modes. The dates are concatenated
                ' in the pickers' string form.
                Rs.Open("Select *From Pagos Where FEC_PAGO >= '" & DateTimePicker1.Value & "' and FEC_PAGO <= '" & DateTimePicker2.Value & "' AND NOT literal is NULL", Cn)
            Else
                If FormAct = 41 Then
                    ' Detailed mode also filters on Ord_1, so only payments of the selected type
                    ' are read.
                    Rs.Open("Select *From Pagos Where COD_PAGO = '" & Ord_1 & "' and FEC_PAGO >= '" & DateTimePicker1.Value & "' and FEC_PAGO <= '" & DateTimePicker2.Value & "' AND NOT literal is NULL", Cn)
                End If
            End If

            ''REGISTRO 1
            If Rs.EOF Then

                ' When the range has no payments, one zero-amount row is written so PAGTE1 is not
                ' empty. Summary mode labels it Efectivo with code 1; detailed mode uses the
                ' filter text and Ord_1.
                If FormAct = 40 Then
                    Cn.Execute("Insert Into pagte1 (Cod_Emp,Cod_Suc,Cod_Pago,Literal,Mon_Pago,tipo_pago) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & 1 & "', 'Efectivo', '" & 0 & "', '" & 0 & "')")
                End If

                If FormAct = 41 Then
                    Cn.Execute("Insert Into pagte1 (Cod_Emp,Cod_Suc,Cod_Pago,Literal,Mon_Pago,tipo_pago) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & Ord_1 & "', '" & SqlTexto(cmbFiltro.Text) & "', '" & 0 & "', '" & 0 & "')")
                End If

            End If

            '''''''''''''''''''''''''''''''''''''''''''''''''
            ''' Recorre las siguientes tablas
            ''''''''''''''''''''''''''''''''''''''''''''''''''
            While Rs.EOF = False

                TipVen = Rs!TIPO_VENTA
                nDocu = Rs!Nro_Docu

                ' A null code leaves CoP as Nothing, which matches none of the branches below and
                ' ends up labelled "Otros".
                If Not IsDBNull(Rs!Cod_Pago.Value) Then
                    CoP = Rs!Cod_Pago
                Else
                    CoP = Nothing
                End If

                MPago = Rs!Mon_Pago
                Tip_Pago = Nothing

                If IsDBNull(Rs!Cod_Banco.Value) Then Cod_Banc = Nothing Else Cod_Banc = Rs!Cod_Banco
                If IsDBNull(Rs!Nro_CheQ.Value) Then NRef_Cheq = Nothing Else NRef_Cheq = Rs!Nro_CheQ
                If IsDBNull(Rs!Nro_tarj.Value) Then NRef_Tran = Nothing Else NRef_Tran = Rs!Nro_tarj
                ' Nota_Cons is a String, so a null becomes "0" through implicit conversion.
                If IsDBNull(Rs!NOTA_Cons.Value) Then Nota_Cons = 0 Else Nota_Cons = Rs!NOTA_Cons

                ' Codes 1, 2, 3 and 6 always add to Tot_Ing, and code 4 does so only in detailed
                ' mode. Codes 5, 7, 11, 13, 16, 17 and any other code only get a label and add
                ' nothing to either total.
                If CoP = "1" Then
                    Tra_Banc = "Efectivo"
                    Tot_Ing = Tot_Ing + MPago

                    ''Cheque
                Else
                    If CoP = "2" Then

                        ' The bank name comes from Suban by Cod_Banco. An unknown or null bank
                        ' gives "Otros Bancos".
                        Rc.Open("Select *From Suban Where Cod_Banc = '" & SqlTexto(Cod_Banc) & "'", Cn)
                        If Rc.EOF Then
                            Tra_Banc = "Otros Bancos"
                            Tip_Pago = 1
                        Else
                            Tra_Banc = Rc!Nom_Banc
                            Tip_Pago = 1
                        End If

                        Rc.Close()

                        Tot_Ing = Tot_Ing + MPago
                    Else
                        If CoP = "3" Then

                            If IsDBNull(Rs!Literal.Value) Then
                                Tra_Banc = "Otras Tarjetas"
                                Tip_Pago = 2
                            Else
                                Tra_Banc = Rs!Literal
                                Tip_Pago = 2
                            End If
                            ' carga los porcentajes de la tarjeta
                            Rc.Open("SElect *From SUTAR where nom_tarj = '" & SqlTexto(Tra_Banc) & "'", Cn)
                            ' If the card name is not in SUTAR, both percentages stay 0 from the
                            ' per-row reset, so no deduction is taken.
                            If Rc.EOF = False Then
                                MPor_Reten = Rc!Por_Retenc
                                MPor_Iva = Rc!Por_Impues
                            End If

                            Rc.Close()

                            ' Example: MPago 1000 with Por_Retenc 2 and Por_Impues 16 gives a
                            ' commission of 20 and a tax of 160. Tot_Ing grows by 1000 and Tot_Ded
                            ' by 180.
                            MNBS_Comi = ((MPago * MPor_Reten) / 100)
                            MComG_Iva = ((MPago * MPor_Iva) / 100)
                            Tot_Ing = Tot_Ing + MPago
                            Tot_Ded = Tot_Ded + MNBS_Comi + MComG_Iva
                        Else
                            If CoP = "6" Then
                                'Tran/Depo el N° del campo corresponde al Cod_Banc
                                'Busco el nombre del banco en Suban
                                Rc.Open("Select *From Suban Where Cod_Banc = '" & SqlTexto(Cod_Banc) & "'", Cn)
                                If Rc.EOF Then
                                    Tra_Banc = "Otros Bancos"
                                    Tip_Pago = 3
                                Else
                                    Tra_Banc = Rc!Nom_Banc
                                    Tip_Pago = 3
                                End If

                                Rc.Close()

                                Tot_Ing = Tot_Ing + MPago
                            Else
                                If CoP = "4" Then
                                    'Divisas se refleja el Cod_Pago a 4

                                    If FormAct = 40 Then
                                        ' In summary mode this branch adds nothing to Tot_Ing.
                                        ' Tra_Banc is Nothing on entry because of the end-of-row
                                        ' reset.
                                        MPor_Reten = Rs!NOTA_Cons
                                        VFLAG = False
                                        ' The label is built from the characters before the first
                                        ' space, e.g. "ABC DEF" gives "ABC". VFLAG stays True once
                                        ' set, so every later word is ignored.
                                        For J = 1 To Len(Rs!Literal)

                                            I = Mid(Rs!Literal, J, 1)

                                            If I = " " Then
                                                VFLAG = True
                                            Else

                                                If VFLAG = False Then
                                                    Tra_Banc = Tra_Banc & I
                                                End If
                                            End If
                                        Next J

                                    Else
                                        If FormAct = 41 Then
                                            ' The listed channel names are removed
                                            ' case-insensitively, so the DOLAR test and position
                                            ' 16 below apply only to the remaining text.
                                            Tra_Banc = Rs!Literal

                                            Tra_Banc = Replace(Tra_Banc, "Efectivo", Nothing, 1, -1, CompareMethod.Text)
                                            Tra_Banc = Replace(Tra_Banc, "Zelle", Nothing, 1, -1, CompareMethod.Text)
                                            Tra_Banc = Replace(Tra_Banc, "Bofa", Nothing, 1, -1, CompareMethod.Text)
                                            Tra_Banc = Replace(Tra_Banc, "Paypal", Nothing, 1, -1, CompareMethod.Text)
                                            Tra_Banc = Replace(Tra_Banc, "Payoneer", Nothing, 1, -1, CompareMethod.Text)
                                            Tra_Banc = Replace(Tra_Banc, "Airtm", Nothing, 1, -1, CompareMethod.Text)
                                            Tra_Banc = Replace(Tra_Banc, "Dash", Nothing, 1, -1, CompareMethod.Text)
                                            Tra_Banc = Replace(Tra_Banc, "Otros", Nothing, 1, -1, CompareMethod.Text)

                                            ''Separación del valor de la divisa que viene concatenado en el literal
                                            If InStr(Tra_Banc, "DOLAR") <> 0 Then
                                                ' Mid with a length past the end returns the rest of
                                                ' the string, so a 20-character text yields
                                                ' characters 16 to 20. A start beyond the length
                                                ' yields an empty string.
                                                Nota_Cons = Mid(Tra_Banc, 16, Len(Tra_Banc))
                                            Else
                                                Nota_Cons = 0
                                            End If

                                            ''Este campo contiene el %porcentaje de retención, el cual se usa ahora para conservar el valor de la tasa del dólar
                                            MPor_Reten = Rs!NOTA_Cons
                                            ' The stripped text was needed only to obtain
                                            ' Nota_Cons, so the stored label is the full Literal.
                                            Tra_Banc = Rs!Literal

                                            '''si el valor es 0 (todos los registros tienen valor 0 excepto los dolares)
                                            If MPago = 0 Then
                                                Nota_Cons = 0
                                            End If
                                            Tot_Ing = Tot_Ing + MPago
                                        End If
                                    End If
                                Else
                                    ' Credit, employee and credit-note codes get fixed labels,
                                    ' while 13, 16 and 17 keep their Literal as the label.
                                    If CoP = "5" Then
                                        Tra_Banc = "Credito"

                                    Else
                                        If CoP = "7" Then
                                            Tra_Banc = "Empleado"

                                        Else
                                            If CoP = "11" Then
                                                Tra_Banc = "Nota de Credito"
                                            Else
                                                If CoP = "13" Then
                                                    Tra_Banc = Rs!Literal
                                                Else
                                                    If CoP = "16" Then
                                                        Tra_Banc = Rs!Literal
                                                    Else
                                                        If CoP = "17" Then
                                                            Tra_Banc = Rs!Literal
                                                        Else
                                                            Tra_Banc = "Otros"
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

                ' Zero-amount payments are skipped entirely, so they neither create nor update a
                ' PAGTE1 row.
                If MPago <> 0 Then
                    ' Rounds to two decimals: FormatNumber produces a formatted string, which is
                    ' converted back to Double on assignment.
                    MPago = FormatNumber(MPago, 2)
                    'Se verifica que no se repita este registro
                    If FormAct = 40 Then
                        ' Summary rows are keyed by Literal plus Cod_pago. The first match inserts
                        ' a row and later matches add into it, e.g. two cash payments of 100 and
                        ' 50 give one Efectivo/1 row holding 150.
                        Rc.Open("Select *From PAGTE1 Where  Literal = '" & SqlTexto(Tra_Banc) & "' and Cod_pago = '" & SqlTexto(CoP) & "'", Cn)
                        If Rc.EOF Then
                            ' PO_COMI and NOTA_CONS both receive MPor_Reten. MONTO_IVA gets the
                            ' tax percentage and MONT_VENTA the tax amount.
                            Cn.Execute("Insert Into pagte1 (Cod_Emp,Cod_Suc,Cod_Pago,Literal,Mon_Pago,tipo_pago,PO_COMI,BS_COMI,MONTO_IVA,MONT_VENTA,NOTA_CONS) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & SqlTexto(CoP) & "', '" & SqlTexto(Tra_Banc) & "', '" & MPago & "', '" & Tip_Pago & "', '" & MPor_Reten & "', '" & MNBS_Comi & "', '" & MPor_Iva & "', '" & MComG_Iva & "', '" & MPor_Reten & "')")
                        Else
                            If Rc.EOF = False Then
                                ' The update rewrites only the amount, commission and tax columns,
                                ' so the percentages stay as inserted by the first row of the
                                ' group.
                                MPago = MPago + Rc!Mon_Pago
                                MNBS_Comi = MNBS_Comi + Rc!BS_COMI
                                MComG_Iva = MComG_Iva + Rc!MONT_VENTA
                                Cn.Execute("Update PAGTE1 set MONT_VENTA = '" & MComG_Iva & "', BS_COMI = '" & MNBS_Comi & "', Mon_PAGO = '" & MPago & "' where Literal = '" & SqlTexto(Tra_Banc) & "' and Cod_pago = '" & SqlTexto(CoP) & "'")
                            End If
                        End If
                        Rc.Close()
                    Else
                        If FormAct = 41 Then
                            ' Saldo is the amount times Nota_Cons, e.g. 10 × 36.5 = 365. Rows
                            ' whose Nota_Cons is "0" get a Saldo of 0.
                            Str_MTotal = FormatNumber(MPago * Convert.ToDouble(Nota_Cons), 2)
                            ' Writes one row per payment, with no grouping. CED_CLIE is filled
                            ' from COD_USU and FEC_PAGO from the payment row.
                            Cn.Execute("Insert Into pagte1 (Cod_Emp,Tipo_Venta,Nro_Docu,Cod_Pago,FEC_PAGO,Literal,Mon_Pago,tipo_pago,NRO_CHEQ,NRO_TARJ,nota_cons,po_comi,Bs_Comi,Monto_Iva,Mont_Venta,CED_CLIE,Saldo) Values ('" & innCod_Usu & "','" & SqlTexto(TipVen) & "','" & SqlTexto(nDocu) & "', '" & SqlTexto(CoP) & "', '" & Rs!Fec_Pago & "', '" & SqlTexto(Tra_Banc) & "', '" & MPago & "', '" & Tip_Pago & "', '" & SqlTexto(NRef_Cheq) & "', '" & SqlTexto(NRef_Tran) & "', '" & Convert.ToDouble(Nota_Cons) & "', '" & MPor_Reten & "', '" & MNBS_Comi & "', '" & MPor_Iva & "', '" & MComG_Iva & "', '" & Rs!COD_USU & "', '" & Str_MTotal & "')")
                        End If
                    End If
                End If

                ' These values are reset for every row. The other values keep their last values.
                MPor_Reten = 0
                MPor_Iva = 0
                MNBS_Comi = 0
                MComG_Iva = 0
                ' Must be Nothing before the next row, because the summary-mode code 4 branch
                ' appends characters to it.
                Tra_Banc = Nothing
                Rs.MoveNext()
            End While
            Rs.Close()

            '''''''''''''''''''''''''''''''''''''''''''''''''
            ''' Recorre las siguientes tablas ________ FIN
            '''''''''''''''''''''''''''''''''''''''''''''''''
            '''quito las notas de creditos que no tengan q ver con cambios de mercancía
            If FormAct = 41 Then
                ' This second pass reads every code-13 payment in the range, regardless of Ord_1.
                ' When its SUNOC note has Cod_motivo 10 or 11, every PAGTE1 row with that document
                ' number is deleted, whatever its payment code.
                Rs.Open("Select *From Pagos Where FEC_PAGO >= '" & DateTimePicker1.Value & "' and FEC_PAGO <= '" & DateTimePicker2.Value & "' AND COD_PAGO = '" & 13 & "'", Cn)
                While Rs.EOF = False
                    nDocu = Rs!Nro_Docu

                    Rc.Open("Select *FROM SUNOC where nro_doc = '" & SqlTexto(nDocu) & "'", Cn)
                    If Rc.EOF = False Then
                        If Rc.Fields("Cod_motivo").Value = 10 Or Rc.Fields("Cod_motivo").Value = 11 Then 'este codigo es el de devoluciones
                            Cn.Execute("Delete From Pagte1 where nro_docu = '" & SqlTexto(nDocu) & "'")
                        End If
                    End If

                    Rc.Close()

                    Rs.MoveNext()
                End While

                Rs.Close()
            End If
            'Quito los ajustes fin

            Tot_Ing = FormatNumber(Tot_Ing, 2)
            Tot_Ded = FormatNumber(Tot_Ded, 2)

            ' Writes a single header row. Tota_InDe is the net amount, e.g. income 1000 less
            ' deductions 180 stores 820. The item columns are written as empty strings.
            Cn.Execute("Insert Into Cab_Ord1 (Cod_Usu,Cod_suc,Nom_Suc,Desde,Hasta,Des_Arti,Cod_Arti,Can_Exis,Orden,Resu_Dedu,Resu_Ingr,Tota_InDe) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & innNom_Suc & "', '" & DateTimePicker1.Value & "', '" & DateTimePicker2.Value & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Tot_Ded & "', '" & Tot_Ing & "', '" & Tot_Ing - Tot_Ded & "' )")

            ' Set only after the header row is written, so a partly filled table never reaches the
            ' report.
            ActBDTmpOk = True
        Catch EX As Exception
            ' Rc and Rs are closed if still open, so the next run can call Open on them again.
            MessageBox.Show(Err.Description)
            If Rc.State = ObjectStateEnum.adStateOpen Then Rc.Close()
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Each CREATE TABLE runs in its own Try, so an error on the first one, such as the table
    ''' already existing, does not stop the second. All errors are discarded.
    ''' </summary>
    Sub ArchTemp()
        Try
            Cn.Execute("CREATE TABLE Cab_Ord1 (Cod_Suc VARCHAR(05) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(35) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Resu_Ingr float , Resu_Dedu float , Tota_InDe float , Orden float )")
        Catch ex As Exception
        End Try

        Try
            Cn.Execute("CREATE TABLE PAGTE1 (Cod_suc nvarchar(05) ,TIPO_VENTA nvarchar(02) ,Nro_Docu Float ,Nro_Pago Float ,MONT_VENTA Float ,Mon_Pago Float ,Saldo Float ,TIPO_PAGO nvarchar(01) ,FEC_PAGO smalldatetime ,Cod_pago nvarchar(02) ,Literal nvarchar(50) ,NRO_CHEQ nvarchar(15) ,Nro_Tarj nvarchar(16) ,COD_BANCO nvarchar(30) ,NOTA_CONS Float ,MONTO_IVA Float ,CED_CLIE nvarchar(14) ,NOMB_CLIE nvarchar(40) ,Cod_Emp nvarchar(05) ,Status nvarchar(01) ,FECHREG smalldatetime ,TIPO_SUC nvarchar(01) ,Po_Comi float ,Bs_Comi float )")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Separate Try blocks let one table be dropped even if the other is missing. This also runs
    ''' after btSalir has already dropped both, and those errors are ignored.
    ''' </summary>
    Private Sub frmIngresoCajaResumen_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("DROP TABLE PAGTE1")
        Catch ex As Exception

        End Try

        Try
            Cn.Execute("DROP TABLE Cab_Ord1")
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmIngresoCajaResumen_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' ConectADO is called before ArchTemp because ArchTemp's commands go through Cn. Both pickers
    ''' start at today, so the default range is a single day.
    ''' </summary>
    Private Sub frmIngresoCajaResumen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call StaRecorset()
        Call ConectADO()
        Call ArchTemp()

        DateTimePicker1.Value = Today()
        DateTimePicker2.Value = Today()

        ' FormAct picks the mode. Summary mode hides the filter because its query ignores Ord_1.
        If FormAct = 40 Then
            Label16.Text = "Listado ingreso en caja  (Resumido)"

            Label5.Visible = False
            cmbFiltro.Visible = False
        End If

        If FormAct = 41 Then
            Label16.Text = "Listado ingreso en caja  (Detallado)"
            cmbFiltro.Text = "EFECTIVO"
            Label5.Visible = True
            cmbFiltro.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The report form is shown only when ActBDTmp has finished writing every row.
    ''' </summary>
    Private Sub btImprimir_Click(sender As Object, e As EventArgs) Handles btImprimir.Click
        ''''''''''''''''''''
        ActBDTmp()
        ''''''''''''''''''''
        If Not ActBDTmpOk Then Return

        If FormAct = 40 Then
            rpIngresoCaja.Show()
        Else
            If FormAct = 41 Then
                rpIngresoCajaDetalle.Show()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Drops the tables and then closes the form. Closing raises FormClosed, which repeats the
    ''' drops with its errors ignored.
    ''' </summary>
    Private Sub btSalir_Click(sender As Object, e As EventArgs) Handles btSalir.Click
        Try
            Cn.Execute("DROP TABLE PAGTE1")
        Catch ex As Exception

        End Try

        Try
            Cn.Execute("DROP TABLE Cab_Ord1")
        Catch ex As Exception

        End Try

        Call StaRecorset()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Maps the filter text to the Cod_Pago values tested in ActBDTmp using exact comparisons. Text
    ''' that matches no entry leaves Ord_1 unchanged.
    ''' </summary>
    Private Sub cmbFiltro_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbFiltro.SelectedIndexChanged
        If cmbFiltro.Text = "EFECTIVO" Then
            Ord_1 = 1
            Return
        End If

        If cmbFiltro.Text = "CHEQUE" Then
            Ord_1 = 2
            Return
        End If

        If cmbFiltro.Text = "TARJETA" Then
            Ord_1 = 3
            Return
        End If

        If cmbFiltro.Text = "DIVISA" Then
            Ord_1 = 4
            Return
        End If

        If cmbFiltro.Text = "CREDITO" Then
            Ord_1 = 5
            Return
        End If

        If cmbFiltro.Text = "TRANS/DEPOSITO" Then
            Ord_1 = 6
            Return
        End If

        If cmbFiltro.Text = "NOTA DE CREDITO" Then
            Ord_1 = 11
            Return
        End If

        If cmbFiltro.Text = "Retención IVA" Then
            Ord_1 = 16
            Return
        End If

        If cmbFiltro.Text = "Retención ISLR" Then
            Ord_1 = 17
            Return
        End If

    End Sub
End Class
