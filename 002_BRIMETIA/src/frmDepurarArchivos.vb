' Runs a database maintenance pass over the sales data, driven by Button2. It first calls
' KILL_VTA_DUPL to purge direct-sale payments that already appear in the sales history. It then
' fills in zero exchange rates on order detail rows and recomputes each active order's installment
' and balance columns from its recorded payments. Finally it drops a fixed list of 47 tables.
' Every query reuses the shared Rs, Rx and rc objects, so each one is closed before it is opened
' again, and the progress bar is sized before any work starts and reset by Limpiar at the end.
Imports System.Windows.Forms

Public Class frmDepurarArchivos

    ''' <summary>
    ''' For each PAGOS row of type 'VD' with no payment date, checks whether VENHIS holds an invoice
    ''' with the same number, and if so deletes that number from SUFAC_1, SUFAC and PAGOS. Rx is
    ''' opened and closed inside the Rs loop, so it must be closed before the next row's lookup.
    ''' Button2 calls this before its row counts feed the progress bar, so these deletions add no
    ''' progress steps.
    ''' </summary>
    Public Sub KILL_VTA_DUPL()
        Dim TOT As Double
        Rs.Open("SELECT *from PAGOS Where TIPO_VENTA = 'VD' AND FEC_PAGO IS NULL", Cn)
        Do While Not Rs.EOF
            ' The document number is read into a Double and concatenated between quotes, so every
            ' lookup and delete below matches on its string form.
            TOT = Rs.Fields("Nro_Docu").Value
            Rx.Open(" Select *fROM VENHIS where Nro_Fac = '" & TOT & "'", Cn)
            If Not Rx.EOF Then
                ' Str puts a leading space before a positive number, so the message shows a space
                ' after the '#'.
                MsgBox("Se procede a la eliminación de venta directa, Nro.Doc# " & Str(TOT) & "... Recuerde realizar ajuste de reservado antes de procesar ventas", MsgBoxStyle.Information)

                Cn.Execute("Delete from SUFAC_1 Where Nro_fac = '" & TOT & "'")
                Cn.Execute("Delete from SUFAC Where Nro_fac = '" & TOT & "'")
                Cn.Execute("Delete from PAGOS Where Nro_DOCU = '" & TOT & "'")
            End If
            Rx.Close()
            Rs.MoveNext()
        Loop
        Rs.Close()
        ' Runs once after the loop, whether or not anything was deleted, and removes client rows
        ' whose CED_CLIE is an empty string.
        Cn.Execute("DELETE FROM DATOCLIE WHERE CED_CLIE = ''")
    End Sub
    
    ''' <summary>
    ''' Value is zeroed before Maximum and Minimum drop to zero, so the value is already inside the
    ''' new range when they change.
    ''' </summary>
    Public Sub Limpiar()
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 0
        ProgressBar1.Minimum = 0
        Label1.Text = Nothing
    End Sub


    Private Sub frmDepurarArchivos_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' Calls ConectADO before either button can start work.
    ''' </summary>
    Private Sub frmDepurarArchivos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ConectADO()
    End Sub

    ''' <summary>
    ''' The order of steps matters: duplicate direct sales go first, then exchange rates on SUORD_1,
    ''' then balances on Suord. The balance pass relies on the TASA_CAMB values written just before
    ''' it. The table drops sit outside this Try, so they still run after a failure here.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' valor minimo y  maximo
        Try
            ProgressBar1.Value = 0

            Dim ASTO, ASAL As Integer
            ASTO = 0 : ASAL = 0
            ' Concatenating 0 yields TASA_CAMB = '0'. This count must match the filter of the rate
            ' loop below, because each row of that loop advances the bar one step.
            Rs.Open("Select Count(NRO_ORDEN) FROM Suord_1 where TIPO_DIVI <> 'VEB' and TASA_CAMB = '" & 0 & "'", Cn)
            If Rs.Fields(0).Value > 0 Then ASTO = Rs.Fields(0).Value
            Application.DoEvents()
            Rs.Close()
            Rs.Open("Select Count(NRO_ORDEN) FROM Suord where NOTACRED is null and STATUS_VTAS = 'A'", Cn)
            If Rs.Fields(0).Value > 0 Then ASTO = ASTO + Rs.Fields(0).Value
            Application.DoEvents()
            Rs.Close()
            ' The 47 extra steps are one per table dropped after the Try. For example, 3 rate rows
            ' and 10 active orders give a Maximum of 60.
            ASTO = ASTO + 47
            ProgressBar1.Maximum = ASTO
            Label1.Text = ".:. Favor espere..."

            Dim Nro_Doc As Double

            'AJUSTE PARA LAS VENTA DIRECTAS DUPLICADAS
            Call KILL_VTA_DUPL()

            'Verificación de Tasa_Cambio en Orden
            Dim Fecha As Date
            Dim TIPO_DIVI, TIPODIVI As String
            Dim TASA_STOC As Double

            '****************************************************************************************
            rs.Open("Select NRO_ORDEN,TIPO_DIVI,TASA_CAMB from Suord_1 where TIPO_DIVI <> 'VEB' and TASA_CAMB = '" & 0 & "'", cn)
            Do While Not rs.EOF
                Nro_Doc = rs.Fields("Nro_Orden").Value
                rx.Open("Select NRO_ORDEN, FEC_ORDEN from SUORD Where NRO_ORDEN = '" & Nro_Doc & "'", cn)
                ' When no SUORD row exists, Fecha becomes the default Date, so the TASACAM lookup
                ' usually finds nothing and the rate stays 0.
                If Not rx.EOF Then Fecha = rx.Fields("Fec_Orden").Value Else Fecha = Nothing
                rx.Close()
                rx.Open("Select FEC_CAMBIO, DIVISOR, ID from TASACAM Where FEC_CAMBIO = '" & Fecha & "' order by ID desc", cn)
                If Not rx.EOF Then TASA_STOC = rx.Fields("Divisor").Value
                rx.Close()

                cn.Execute("Update SUORD_1 Set TASA_CAMB = '" & TASA_STOC & "' Where Nro_Orden = '" & Nro_Doc & "'")

                ' Resetting here stops one order's rate from being written to the next order when
                ' that order's date has no TASACAM row. Such a row is written back as '0'.
                TASA_STOC = 0.0#

                'BARRA DE PROGRESO
                If ProgressBar1.Value < ASTO Then
                    ProgressBar1.Value = ProgressBar1.Value + 1
                    Application.DoEvents()
                End If
                rs.MoveNext()
            Loop
            rs.Close()
            '****************************************************************************************


            Dim TOT, Abo1, Abo2, Abo3, Abo4, Abo5, Al_md As Double
            ' Only active orders (STATUS_VTAS 'A') without a credit note are rebalanced. The
            ' amount owed is Mon_Ven minus the converted sum of the order's 'OT' payments, clamped
            ' at zero.
            rs.Open("Select NRO_ORDEN, MON_VEN, SALDO, NOTACRED, STATUS_VTAS, Abo_Ven1, Abo_Ven2, Abo_Ven3, Abo_Ven4, Abo_Ven5 From Suord Where NOTACRED is null and STATUS_VTAS = 'A'", cn)
            Do While Not rs.EOF
                Nro_Doc = rs.Fields("Nro_Orden").Value
                Al_md = rs.Fields("Mon_Ven").Value
                TOT = 0.0#

                ' Null installment columns count as 0, so the comparison with the recomputed total
                ' further down works on plain numbers.
                If Not IsDBNull(rs.Fields("Abo_Ven1").Value) Then Abo1 = rs.Fields("Abo_Ven1").Value Else Abo1 = 0
                If Not IsDBNull(rs.Fields("Abo_Ven2").Value) Then Abo2 = rs.Fields("Abo_Ven2").Value Else Abo2 = 0
                If Not IsDBNull(rs.Fields("Abo_Ven3").Value) Then Abo3 = rs.Fields("Abo_Ven3").Value Else Abo3 = 0
                If Not IsDBNull(rs.Fields("Abo_Ven4").Value) Then Abo4 = rs.Fields("Abo_Ven4").Value Else Abo4 = 0
                If Not IsDBNull(rs.Fields("Abo_Ven5").Value) Then Abo5 = rs.Fields("Abo_Ven5").Value Else Abo5 = 0

                ' TIPODIVI keeps the order's own currency code. TIPO_DIVI is then replaced by the
                ' SUMON MONEDA_LOCAL flag ("x", or "Y" when null). If no SUMON row matches,
                ' TIPO_DIVI keeps the raw code, neither branch below applies, and no payments are
                ' counted.
                TIPO_DIVI = Nothing : TIPODIVI = Nothing
                rx.Open("Select TIPO_DIVI, NRO_ORDEN, TASA_CAMB From SUORD_1 Where Nro_ORDEN = '" & Nro_Doc & "'", cn)
                If Not rx.EOF Then
                    If Not IsDBNull(rx.Fields("TIPO_DIVI").Value) Then TIPO_DIVI = rx.Fields("TIPO_DIVI").Value Else TIPO_DIVI = Nothing
                    TIPODIVI = TIPO_DIVI
                End If
                rx.Close()
                ' In Visual Basic an empty string also compares equal to Nothing, so orders with a
                ' blank currency fall back to the SUMON row flagged as local.
                If TIPO_DIVI = Nothing Then rx.Open("Select CODIGO, MONEDA_LOCAL From SUMON Where MONEDA_LOCAL = 'x'", cn) Else rx.Open("Select CODIGO, MONEDA_LOCAL From SUMON Where CODIGO = '" & TIPO_DIVI & "'", cn)
                If Not rx.EOF Then
                    If Not IsDBNull(rx.Fields("MONEDA_LOCAL").Value) Then TIPO_DIVI = rx.Fields("MONEDA_LOCAL").Value Else TIPO_DIVI = "Y"
                End If
                rx.Close()

                ' Payments with a null LITERAL are skipped. Each remaining payment is converted
                ' into the order's currency before it is added to TOT.
                rx.Open("Select TIPO_VENTA,NRO_DOCU,NRO_PAGO,LITERAL,MON_PAGO,COD_PAGO,NOTA_CONS,FEC_PAGO From PAGOS Where TIPO_VENTA = 'OT' and Nro_Docu = '" & Nro_Doc & "' AND literal IS NOT NULL", cn)
                Do While Not rx.EOF
                    Fecha = FormatDateTime(rx.Fields("FEC_PAGO").Value, DateFormat.ShortDate)
                    Dim NroPago As Integer
                    NroPago = rx.Fields("NRO_PAGO").Value
                    TASA_STOC = 0.0#

                    ' The exact-date rate is tried first. If it is missing or zero, the fallback
                    ' takes the highest-ID row dated earlier, ordered by ID rather than by date.
                    rc.Open("Select FEC_CAMBIO, DIVISOR, ID from TASACAM Where FEC_CAMBIO = '" & Fecha & "' order by ID desc", cn)
                    If Not rc.EOF Then TASA_STOC = rc.Fields("Divisor").Value
                    rc.Close()

                    If TASA_STOC = 0.0# Then
                        rc.Open("Select FEC_CAMBIO, DIVISOR, ID from TASACAM Where FEC_CAMBIO < '" & Fecha & "' order by ID desc", cn)
                        If Not rc.EOF Then TASA_STOC = rc.Fields("Divisor").Value
                        rc.Close()
                    End If

                    Dim Cod_Pago As String
                    Dim Con_dolar, Nota_Cons As Double
                    Cod_Pago = rx.Fields("Cod_Pago").Value

                    ' Code 11 payments reference a document in SUNOC. When SUNOC_1 shows that the
                    ' document's currency is not VEB, the payment is treated as code 4 below.
                    If Cod_Pago = 11 Then
                        Nota_Cons = rx.Fields("NOTA_Cons").Value
                        rc.Open("Select NRO_NOTA, NRO_DOC from SUNOC where Nro_Doc = '" & Nota_Cons & "'", cn)
                        If Not rc.EOF Then Nota_Cons = rc.Fields("Nro_Nota").Value
                        rc.Close()
                        rc.Open("Select NRO_NOTA, NRO_DOC, TIPO_DIVI from SUNOC_1 where Nro_NOTA = '" & Nota_Cons & "'", cn)
                        If Not rc.EOF Then If Not rc.Fields("TIPO_DIVI").Value = "VEB" Then Cod_Pago = 4
                        rc.Close()
                    End If

                    ' For an order in the local currency, code 4 amounts are multiplied by the
                    ' latest rate on or before the payment date for the MONEDA_PREDO currency. For
                    ' example, 20 at a divisor of 50 adds 1000. If no SUMON row is flagged
                    ' MONEDA_PREDO, TIPODIVI still holds the order's own code from SUORD_1.
                    If TIPO_DIVI = "x" Then
                        If Cod_Pago = 4 Then
                            rc.Open("Select CODIGO, MONEDA_LOCAL, MONEDA_PREDO From SUMON Where MONEDA_PREDO = 'x'", cn)
                            If Not rc.EOF AndAlso Not IsDBNull(rc.Fields("Codigo").Value) Then TIPODIVI = rc.Fields("Codigo").Value
                            rc.Close()
                            Fecha = rx.Fields("Fec_Pago").Value
                            rc.Open("Select *From TASACAM Where MONEDA_DE = '" & TIPODIVI & "' and FEC_CAMBIO <= '" & Fecha & "' order by ID desc", cn)
                            If Not rc.EOF AndAlso Not IsDBNull(rc.Fields("Divisor").Value) Then Con_dolar = rc.Fields("Divisor").Value Else Con_dolar = 0
                            rc.Close()
                            TOT = TOT + (rx.Fields("Mon_Pago").Value * Con_dolar)
                        Else
                            ' Code 5 payments never reduce the balance. This test reads the stored
                            ' code, not the possibly remapped Cod_Pago.
                            If rx.Fields("Cod_Pago").Value <> "5" Then TOT = TOT + (rx.Fields("Mon_Pago").Value)
                        End If
                    ElseIf TIPO_DIVI = "Y" Then
                        If Cod_Pago = 4 Then
                            TOT = TOT + (rx.Fields("Mon_Pago").Value)
                        Else
                            If rx.Fields("Cod_Pago").Value <> "5" AndAlso TASA_STOC <> 0 Then TOT = TOT + (rx.Fields("Mon_Pago").Value / TASA_STOC)
                        End If
                    End If

                    rx.MoveNext()
                Loop
                rx.Close()
                ' For example, Mon_Ven 500 with converted payments of 120 leaves 380. Overpayment
                ' yields 0, never a negative balance.
                TOT = Al_md - TOT
                If TOT < 0 Then
                    TOT = 0
                End If

                ' When the remaining amount differs from the sum of the five installments, all
                ' five are rewritten: the whole figure goes into ABO_VEN1 and the other four are
                ' zeroed.
                If TOT <> Abo1 + Abo2 + Abo3 + Abo4 + Abo5 Then
                    cn.Execute("Update Suord Set ABO_VEN1 = '" & TOT & "', ABO_VEN2 = '" & 0 & "', ABO_VEN3 = '" & 0 & "', ABO_VEN4 = '" & 0 & "', ABO_VEN5 = '" & 0 & "' Where Nro_Orden = '" & Nro_Doc & "'")
                End If


                ' FormatNumber returns text rounded to two decimals, and assigning it back to the
                ' Double stores the rounded value used for Saldo.
                TOT = FormatNumber(TOT, 2)
                cn.Execute("Update Suord Set Saldo = '" & TOT & "' Where Nro_Orden = '" & Nro_Doc & "'")

                'BARRA DE PROGRESO
                If ProgressBar1.Value < ASTO Then
                    ProgressBar1.Value = ProgressBar1.Value + 1
                    Application.DoEvents()
                End If
                rs.MoveNext()
            Loop
            rs.Close()
        Catch ex As Exception
            ' Err.Description carries the message of the caught exception. Any of the three shared
            ' objects left open is closed so later opens do not fail.
            MessageBox.Show(Err.Description)
            If rc.State <> ADODB.ObjectStateEnum.adStateClosed Then rc.Close()
            If rx.State <> ADODB.ObjectStateEnum.adStateClosed Then rx.Close()
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            ' Raises Maximum so that the 47 unconditional increments below cannot push Value past
            ' it, which the ProgressBar would reject with an exception.
            If ProgressBar1.Maximum < ProgressBar1.Value + 47 Then ProgressBar1.Maximum = ProgressBar1.Value + 47
        End Try

        ' Each drop has its own empty Catch, so a table that does not exist or cannot be dropped
        ' is skipped and the remaining drops still run. The bar moves one step after every
        ' attempt, whatever its outcome.
        Try
            Cn.Execute("Drop Table S1401201")
        Catch ex As Exception
        End Try
        ' These increments are not guarded against Maximum. They rely on the 47 steps reserved
        ' when the bar was sized, or on the widening in the Catch.
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Articulo")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table LibrInv")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Cab_Arti")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Cab_Ord")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table MovInv")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Etiqueta")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table CostoVe1")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Ventas")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table RotaVen")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table VentaPro")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Libr_Ven")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table SuprgAna")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table TempComi")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table SobTemp1")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Desin")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Ord_Lab")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Ord_Rep")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Ajustem")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table NotaCre")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table PagTemp")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table PagTe")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table ExaTemp")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Temp1")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table ClTemp")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table NCTemp")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            ' Caja0 through Caja6 are dropped in sequence, each attempt counting as one of the 47
            ' reserved steps.
            Cn.Execute("Drop Table Caja0")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Caja1")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Caja2")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Caja3")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Caja4")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Caja5")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Caja6")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table SIPTEMP")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Cab_Ord1")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table DETPAG")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table MONTEMP")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            ' CAJA and CAJA_1 are separate attempts from the numbered Caja tables above.
            Cn.Execute("Drop Table CAJA")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table CAJA_1")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table CIERINV")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table COMPFISCO")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table DECLARA")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table PagTe1")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Cab_ven")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table Paciente")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            Cn.Execute("Drop Table venacred")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()
        Try
            ' Items is the last of the 47 drops. If both order loops processed exactly as many
            ' rows as were counted, Value now equals Maximum.
            Cn.Execute("Drop Table Items")
        Catch ex As Exception
        End Try
        ProgressBar1.Value = ProgressBar1.Value + 1
        Application.DoEvents()


        ' The message appears even when the Catch above reported an error, since every drop
        ' swallows its own failures.
        MsgBox("Ajuste Culminado Satisfactoramente", MsgBoxStyle.Information)
        ' Resets the bar and label so the form can run the pass again.
        Call Limpiar()
    End Sub

   
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
