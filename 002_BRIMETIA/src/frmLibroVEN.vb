' Builds a sales ledger for a chosen month or date range by filling two scratch tables, Cabecera
' and LibrVen, and then opening one of two report forms. The print button runs the steps in a
' fixed order: ArchTemporal creates the tables, ActBDTemp refills the current user's rows from
' VENHIS, and Compras writes purchase totals from CTAPAG minus CTANC into that user's Cabecera
' row. ActBDTemp sets nMes and nAnio, and Compras reads them afterwards, so Compras must not run
' first. xProcede carries success from one step to the next, xOrden records which option button
' chose the period, and closing the form drops both tables.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.DataRow
Public Class frmLibroVEN

    ''' <summary>
    ''' Period mode: 1 means month and year typed in Text1, 2 means a date range from the two
    ''' pickers. Set only by the option button handlers, and read by ActBDTemp to choose how Mes is
    ''' filled.
    ''' </summary>
    Dim xOrden As Long
    ''' <summary>
    ''' Set True only when ActBDTemp finishes its loop, and set False by either fill routine on
    ''' error. btImprimir checks it after each step, and Compras never sets it back to True.
    ''' </summary>
    Dim xProcede As Boolean

    ''' <summary>
    ''' Creates the two scratch tables the report reads. The form's close handler drops them again.
    ''' </summary>
    Public Sub ArchTemporal()
        Try
            ' Any error from the create is swallowed, so a run still goes on when the table is
            ' left over from an earlier one.
            Cn.Execute("CREATE TABLE Cabecera (Cod_Suc NVARCHAR(05) ,Rif_Suc nVARCHAR(15) ,Cod_Usu nVARCHAR(05) ,Nom_Suc VARCHAR(100) ,Desde VARCHAR(10) ,HASTA VARCHAR(10) ,Des_Arti VARCHAR(100) ,Cod_Arti VARCHAR(7) ,Comp_Exen float , Comp_Adic float , Comp_Redu float , Comp_Gene float , Comp_Rete float , Can_Exis float , Can_Rese float , Orden float )")
        Catch ex As Exception

        End Try
        Try
            ' Same swallow-on-error pattern as Cabecera. The later inserts and updates depend on
            ' these column names.
            Cn.Execute("CREATE TABLE LibrVen (COD_Suc NVARCHAR(5) ,Cod_Usu nvarchar(5) ,NROZ NVARCHAR(5) ,Grupo VARCHAR(50) ,Cod_Emp nvarchar(5) ,Fecha Smalldatetime ,Nro_Fac varchar(15) ,Nro_Doc varchar(7) ,Control varchar(15) ,Cliente varchar(200) ,Cedula varchar(14) ,Transac Float ,Cod_Arti VARCHAR(15) ,Des_Arti VARCHAR(100) ,igtf Float ,Can_Arti Float ,Bru_Arti Float ,Pde_ArtiJ Float ,Bde_Arti Float ,PIm_Arti Float ,BIm_ArtiJ Float ,P_Rete Float ,N_Rete nvarchar(15) ,Net_Arti Float ,Pde_ArtiN Float ,BIm_ArtiN Float )")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Rewrites this user's LibrVen rows, one row per VENHIS invoice number and TRANSAC pair, plus
    ''' one Cabecera header row. Each base is split by client type and the sign is flipped for
    ''' TRANSAC 251.
    ''' </summary>
    Public Sub ActBDTemp()

        Try
            Dim Renglon As Integer
            Dim Fec_Reten As String
            Dim Desc_Arti As Double
            Dim Pde_ArtiN As Double
            Dim Pde_ArtiJ As Double
            Dim Bde_Arti As Double
            Dim Bsi_Arti As Double
            Dim PIm_Arti As Double
            Dim BIm_ArtiJ As Double
            Dim Net_Arti As Double
            Dim N_Rete As String
            Dim PorRet As Double
            Dim Nro_Fact As String
            Dim Nom_Cli As String
            Dim Cedula As String
            Dim Control As String
            Dim Nro_Doc As String
            Dim Fec_Fac As String
            Dim NOri As String
            Dim Tpo_Cli As String
            Dim Bim_ArtiN As Double
            Dim Expor As String
            Dim IGTF As Double
            Dim Porreten As Double
            Dim Mes As String
            ' In month mode Text1 is read as two month characters, a separator, then the year. For
            ' example "03/YYYY" gives nMes "03" and nAnio the text from position 4 on. The earlier
            ' nPer assignments are overwritten by the Mid calls.
            If Option1.Checked Then
                nMes = nPer(Text1.Text)
                nAnio = nPer(Text1.Text)
                nMes = Mid(Text1.Text, 1, 2)
                nAnio = Mid(Text1.Text, 4, 8)
            ElseIf Option2.Checked Then
                nMes = DateTimePicker1.Value
                nAnio = DateTimePicker2.Value
            End If

            ' In month mode nMes must convert to a number. A non-numeric value throws into the
            ' Catch below, and a number outside 1 to 12 leaves Mes unassigned. In range mode Mes
            ' takes the first picker's value.
            If xOrden = 1 Then
                If Convert.ToDouble(nMes) = 1 Then
                    Mes = "ENERO"
                ElseIf Convert.ToDouble(nMes) = 2 Then
                    Mes = "FEBRERO"
                ElseIf Convert.ToDouble(nMes) = 3 Then
                    Mes = "MARZO"
                ElseIf Convert.ToDouble(nMes) = 4 Then
                    Mes = "ABRIL"
                ElseIf Convert.ToDouble(nMes) = 5 Then
                    Mes = "MAYO"
                ElseIf Convert.ToDouble(nMes) = 6 Then
                    Mes = "JUNIO"
                ElseIf Convert.ToDouble(nMes) = 7 Then
                    Mes = "JULIO"
                ElseIf Convert.ToDouble(nMes) = 8 Then
                    Mes = "AGOSTO"
                ElseIf Convert.ToDouble(nMes) = 9 Then
                    Mes = "SEPTIEMBRE"
                ElseIf Convert.ToDouble(nMes) = 10 Then
                    Mes = "OCTUBRE"
                ElseIf Convert.ToDouble(nMes) = 11 Then
                    Mes = "NOVIEMBRE"
                ElseIf Convert.ToDouble(nMes) = 12 Then
                    Mes = "DICIEMBRE"
                End If
            ElseIf xOrden = 2 Then
                Mes = nMes
            End If

            ' Only the current user's rows are cleared, so each run replaces that user's previous
            ' output.
            Cn.Execute("Delete From LibrVen where cod_usu = '" & innCod_Usu & "'")
            Cn.Execute("Delete From Cabecera where cod_usu = '" & innCod_Usu & "'")

            ' Desde holds Mes and Hasta holds the year or second date. The header row is later
            ' found by Compras through cod_suc and cod_usu.
            Cn.Execute("Insert Into Cabecera (Rif_Suc,Cod_Usu,Cod_suc,Nom_Suc,Desde,Hasta,Des_Arti,Orden) Values ('" & innRif_Suc & "', '" & innCod_Usu & "', '" & innCod_Suc & "', '" & innNom_Suc & "', '" & TextoSQL(Mes) & "', '" & TextoSQL(nAnio) & "', '" & Nothing & "', '" & xOrden & "')")

            Dim Rs As ADODB.Recordset = ConexionesBD.Rs

            Dim Registro1 As ADODB.Recordset

            Dim Registro2 As ADODB.Recordset

            If Option1.Checked Then
                ' Month mode filters VENHIS with DatePart on FEC_FAC and sorts by invoice number.
                Rs.Open("Select *FROM VENHIS Where DatePart(Month,FEC_FAC) = '" & TextoSQL(nMes) & "' and DatePart(Year,Fec_FAC) = '" & TextoSQL(nAnio) & "' order by Nro_Fac asc", Cn)
                If Rs.EOF Then
                    ' With no sales in the month, one zero-valued row dated the first of the month
                    ' with TRANSAC 201 is written. LibrVen therefore still holds a row for the
                    ' period.
                    Cn.Execute("Insert Into LibrVen (Cod_Usu,Cod_Suc,Cod_Emp,Fecha,Nro_Fac,Nro_Doc,Control,Transac,Cliente,Cedula,Bru_Arti,Pde_ArtiJ,Bde_Arti,Pim_Arti,Bim_ArtiJ,Net_Arti,Grupo,DES_ARTI,P_RETE,N_RETE,COD_ARTI,CAN_ARTI,Pde_ArtiN,Bim_ArtiN) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & Nothing & "', '01/" & TextoSQL(nMes) & "/" & TextoSQL(nAnio) & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 201 & "', '" & Nothing & "', '" & Nothing & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & SerialImpfi & "', '" & innRif_Suc & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 0 & "', '" & 0 & "')")
                End If
            ElseIf Option2.Checked Then
                Rs.Open("Select *FROM VENHIS Where FEC_FAC >= '" & DateTimePicker1.Value & "' and FEC_FAC <= '" & DateTimePicker2.Value & "' order by Nro_Fac asc", Cn)
                If Rs.EOF Then
                    ' Range mode places the zero placeholder at the first picker's date.
                    Cn.Execute("Insert Into LibrVen (Cod_Usu,Cod_Suc,Cod_Emp,Fecha,Nro_Fac,Nro_Doc,Control,Transac,Cliente,Cedula,Bru_Arti,Pde_ArtiJ,Bde_Arti,Pim_Arti,Bim_ArtiJ,Net_Arti,Grupo,DES_ARTI,P_RETE,N_RETE,COD_ARTI,CAN_ARTI,Pde_ArtiN,Bim_ArtiN) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & Nothing & "', '" & DateTimePicker1.Value & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 201 & "', '" & Nothing & "', '" & Nothing & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & 0 & "', '" & SerialImpfi & "', '" & innRif_Suc & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 0 & "', '" & 0 & "')")
                End If
            End If

            ' Each VENHIS row is processed in full before the next one. Expor is reset but never
            ' used afterwards.
            Do While Not Rs.EOF
                Expor = 0
                IGTF = 0
                Tpo_Cli = Nothing
                Nro_Fact = Rs.Fields("NRO_FAC").Value
                ' The client name is cut to its first 35 characters.
                Nom_Cli = Mid(Rs.Fields("Nom_Clie").Value, 1, 35)
                Cedula = Rs.Fields("Cedula").Value
                Control = Rs.Fields("Control").Value
                Nro_Doc = Rs.Fields("NRO_DOC").Value
                Renglon = Rs.Fields("TRANSAC").Value
                Fec_Fac = Rs.Fields("Fec_Fac").Value
                Net_Arti = Rs.Fields("Pvp_Neto").Value
                Desc_Arti = Rs.Fields("B_Desc").Value
                PIm_Arti = Rs.Fields("P_Impuesto").Value
                ' Bsi_Arti is the gross amount less the discount. For example Pvp_Bruto 100 and
                ' B_Desc 10 give 90.
                Bsi_Arti = Rs.Fields("Pvp_Bruto").Value - Desc_Arti
                If Not IsDBNull(Rs.Fields("P_RETE").Value) Then
                    Porreten = Rs.Fields("P_RETE").Value
                Else
                    Porreten = 0
                End If
                If Not IsDBNull(Rs.Fields("N_RETE").Value) Then
                    N_Rete = Rs.Fields("N_RETE").Value
                Else
                    N_Rete = Nothing
                End If

                If Not IsDBNull(Rs.Fields("FECHA_RETEN").Value) Then
                    Fec_Reten = Rs.Fields("FECHA_RETEN").Value
                Else
                    Fec_Reten = Nothing
                End If

                If Not IsDBNull(Rs.Fields("NROZ").Value) Then
                    NOri = Rs.Fields("NROZ").Value
                Else
                    NOri = Nothing
                End If

                ' The client type comes from SUFAC and then SUORD, both matched by NRO_DOC. When
                ' both match, the SUORD value wins because it is read second.
                Registro1 = Rc
                Registro1.Open("Select *from SUFAC Where Nro_FAC = '" & TextoSQL(Nro_Doc) & "'", Cn)
                If Not Registro1.EOF Then
                    Tpo_Cli = Registro1.Fields("T_Cliente").Value
                End If
                Registro1.Close()
                Registro1 = Nothing

                Registro2 = Rc
                Registro2.Open("Select *from SUORD Where Nro_Orden = '" & TextoSQL(Nro_Doc) & "'", Cn)
                If Not Registro2.EOF Then
                    Tpo_Cli = Registro2.Fields("T_Cliente").Value
                End If
                Registro2.Close()
                Registro2 = Nothing

                ' A row with no type found counts as "N". Any other value, such as one not "J" or
                ' "N", leaves both BIm_ArtiJ and Bim_ArtiN at 0.
                If Tpo_Cli = Nothing Then Tpo_Cli = "N"
                If Tpo_Cli = "J" Then
                    BIm_ArtiJ = Rs.Fields("B_Impuesto").Value
                Else
                    BIm_ArtiJ = 0
                End If

                If Tpo_Cli = "N" Then
                    Bim_ArtiN = Rs.Fields("B_Impuesto").Value
                Else
                    Bim_ArtiN = 0
                End If

                ' Taxed rows put the net-of-discount amount in Pde_ArtiJ or Pde_ArtiN by client
                ' type. For example 90 for a "J" client gives Pde_ArtiJ 90, Pde_ArtiN 0 and
                ' Bde_Arti 0. Zero-tax rows put it in Bde_Arti instead. A negative P_Impuesto
                ' matches neither branch and keeps the previous row's values.
                If Rs.Fields("P_Impuesto").Value > 0 Then
                    Bde_Arti = 0
                    If Tpo_Cli = "J" Then
                        Pde_ArtiJ = Rs.Fields("Pvp_Bruto").Value - Desc_Arti
                    Else
                        Pde_ArtiJ = 0
                    End If

                    If Tpo_Cli = "N" Then
                        Pde_ArtiN = Rs.Fields("Pvp_Bruto").Value - Desc_Arti
                    Else
                        Pde_ArtiN = 0
                    End If
                ElseIf Rs.Fields("P_Impuesto").Value = 0 Then
                    Bde_Arti = Rs.Fields("Pvp_Bruto").Value - Desc_Arti
                    Pde_ArtiJ = 0
                    Pde_ArtiN = 0
                End If
                ' The retained amount is the tax base times the percent. For example B_Impuesto
                ' 14.4 at 75 gives 10.8. It is stored in the CAN_ARTI column.
                If Porreten > 0 Then
                    PorRet = (Rs.Fields("B_Impuesto").Value * Porreten) / 100
                Else
                    PorRet = 0
                End If

                ' TRANSAC 251 rows negate every amount, so they subtract from the totals the
                ' report sums.
                If Renglon = 251 Then
                    Bsi_Arti = Bsi_Arti * -1
                    Net_Arti = Net_Arti * -1
                    Bde_Arti = Bde_Arti * -1
                    Pde_ArtiJ = Pde_ArtiJ * -1
                    Pde_ArtiN = Pde_ArtiN * -1
                    BIm_ArtiJ = BIm_ArtiJ * -1
                    Bim_ArtiN = Bim_ArtiN * -1
                    Desc_Arti = Desc_Arti * -1

                    If Renglon = 251 Then
                        ' When Tpo_Imp is "F", a 251 row takes its Nro_Doc from the Control of
                        ' another VENHIS row with the same invoice number and a different TRANSAC.
                        ' If none is found, Nro_Doc stays unchanged.
                        If Tpo_Imp = "F" Then
                            Registro2 = Rc
                            Registro2.Open("Select *from VENHIS Where Nro_FAC = '" & TextoSQL(Nro_Fact) & "' and  transac <> '" & 251 & "'", Cn)
                            If Not Registro2.EOF Then
                                Nro_Doc = Registro2.Fields("Control").Value
                            End If
                            Registro2.Close()
                            Registro2 = Nothing
                        End If

                    End If


                End If
                ' IGTF is only looked up when sIGTF is "x". It is matched by invoice and TRANSAC,
                ' stays 0 if no match is found, and is negated for 251 rows.
                If sIGTF = "x" Then
                    Registro2 = Rc
                    Registro2.Open("Select *from hisigtf Where Nro_FAC = '" & TextoSQL(Nro_Fact) & "' and transac = '" & Renglon & "'", Cn)
                    If Not Registro2.EOF Then
                        IGTF = Registro2.Fields("b_igtf").Value
                    End If
                    Registro2.Close()
                    Registro2 = Nothing
                    If Renglon = 251 Then
                        IGTF = IGTF * -1
                    End If
                End If

                Registro2 = Rc
                ' This checks whether an earlier VENHIS row with the same invoice and TRANSAC pair
                ' already produced a LibrVen row.
                Registro2.Open("Select *FROM LibrVen Where Nro_Fac = '" & TextoSQL(Nro_Fact) & "' and Transac = '" & Renglon & "' order by nro_Fac asc", Cn)
                If Registro2.EOF Then
                    ' Columns are reused for other data: Cod_Emp gets the client type, Grupo gets
                    ' SerialImpfi, DES_ARTI gets innRif_Suc, COD_ARTI gets the retention date and
                    ' CAN_ARTI gets the retained amount. The report reads them under these names.
                    Cn.Execute("Insert Into LibrVen (Cod_Usu,Cod_Suc,Cod_Emp,Fecha,Nro_Fac,Nro_Doc,Control,Transac,Cliente,Cedula,Bru_Arti,Pde_ArtiJ,Bde_Arti,Pim_Arti,Bim_ArtiJ,Net_Arti,Grupo,DES_ARTI,P_RETE,N_RETE,COD_ARTI,CAN_ARTI,NROZ,Pde_ArtiN,Bim_ArtiN,igtf) Values ('" & innCod_Usu & "', '" & innCod_Suc & "', '" & TextoSQL(Tpo_Cli) & "', '" & TextoSQL(Fec_Fac) & "', '" & TextoSQL(Nro_Fact) & "', '" & TextoSQL(Nro_Doc) & "', '" & TextoSQL(Control) & "', '" & Renglon & "', '" & TextoSQL(Nom_Cli) & "', '" & TextoSQL(Cedula) & "', '" & Bsi_Arti & "', '" & Pde_ArtiJ & "', '" & Bde_Arti & "', '" & PIm_Arti & "', '" & BIm_ArtiJ & "', '" & Net_Arti & "', '" & SerialImpfi & "', '" & innRif_Suc & "', '" & Porreten & "', '" & TextoSQL(N_Rete) & "', '" & TextoSQL(Fec_Reten) & "', '" & PorRet & "', '" & TextoSQL(NOri) & "', '" & Pde_ArtiN & "', '" & Bim_ArtiN & "', '" & IGTF & "')")
                Else
                    ' Later lines of the same pair are folded into the existing row. The stored
                    ' values are added to this line's values and the sum is written back.
                    Do While Not Registro2.EOF
                        PorRet = PorRet + Registro2.Fields("CAN_Arti").Value
                        Bsi_Arti = Bsi_Arti + Registro2.Fields("Bru_Arti").Value
                        Net_Arti = Net_Arti + Registro2.Fields("Net_Arti").Value
                        BIm_ArtiJ = BIm_ArtiJ + Registro2.Fields("Bim_ArtiJ").Value
                        Bim_ArtiN = Bim_ArtiN + Registro2.Fields("Bim_ArtiN").Value
                        ' The bucket that matches this line's tax is summed. The other bucket is
                        ' copied from the stored row, so it is not reset to this line's zero.
                        If PIm_Arti > 0 Then
                            Pde_ArtiJ = Pde_ArtiJ + Registro2.Fields("Pde_ArtiJ").Value
                            Pde_ArtiN = Pde_ArtiN + Registro2.Fields("Pde_ArtiN").Value
                            Bde_Arti = Registro2.Fields("Bde_Arti").Value
                        ElseIf PIm_Arti = 0 Then
                            Bde_Arti = Bde_Arti + Registro2.Fields("Bde_Arti").Value
                            Pde_ArtiJ = Registro2.Fields("Pde_ArtiJ").Value
                            Pde_ArtiN = Registro2.Fields("Pde_ArtiN").Value
                        End If
                        ' A positive stored rate replaces this line's rate, so a row that mixes
                        ' taxed and zero-tax lines keeps a nonzero PIm_Arti.
                        If Registro2.Fields("PIm_Arti").Value > 0 Then
                            PIm_Arti = Registro2.Fields("PIm_Arti").Value
                        End If
                        Cn.Execute("Update LibrVen set CAN_Arti = '" & PorRet & "', Bru_Arti = '" & Bsi_Arti & "', Pde_ArtiJ = '" & Pde_ArtiJ & "', Bde_Arti = '" & Bde_Arti & "', PIm_Arti = '" & PIm_Arti & "', BIm_ArtiJ = '" & BIm_ArtiJ & "', Net_arti = '" & Net_Arti & "', Pde_ArtiN = '" & Pde_ArtiN & "', BIm_ArtiN = '" & Bim_ArtiN & "' Where Nro_Fac = '" & TextoSQL(Nro_Fact) & "' and Transac = '" & Renglon & "'")
                        Registro2.MoveNext()
                    Loop
                End If
                Registro2.Close()
                Registro2 = Nothing
                Rs.MoveNext()
            Loop
            Rs.Close()
            Rs = Nothing
            ' This is reached only when every VENHIS row has been written, and it gates the call
            ' to Compras.
            xProcede = True
        Catch ex As Exception
            ' Any failure, including a bad month value or a null in a field read without an
            ' IsDBNull check, shows the message and stops btImprimir before the report opens.
            MessageBox.Show(Err.Description)
            xProcede = False
            StaRecorset()
        End Try
    End Sub
    ''' <summary>
    ''' Totals the period's purchases and writes them into this user's Cabecera row. It uses the
    ''' same nMes and nAnio, or picker range, that ActBDTemp used.
    ''' </summary>
    Public Sub Compras()
        Dim Comp_Adic As Double
        Dim Comp_Exen As Double
        Dim Comp_Gene As Double
        Dim Comp_Rete As Double
        Try
            Dim MontosICI As Double
            Dim MontosIR As Double
            Dim MontosIAE As Double
            Dim MontosRI As Double
            Dim Rs As ADODB.Recordset = ConexionesBD.Rs
            If Option1.Checked Then
                ' Only COD_EMP '00001' entries are read, excluding status 'B' and cond 'G'. For
                ' example two invoices with EXENTO 50 and 30 add 80 to Comp_Exen.
                Rs.Open("Select *FROM CTAPAG Where DatePart(Month,Fecha) = '" & TextoSQL(nMes) & "' and DatePart(Year,Fecha) = '" & TextoSQL(nAnio) & "' AND COD_EMP = '00001' and status <> 'B' and cond <> 'G' order by Fecha asc", Cn)
            ElseIf Option2.Checked Then
                Rs.Open("Select *FROM CTAPAG Where Fecha >= '" & DateTimePicker1.Value & "' and Fecha <= '" & DateTimePicker2.Value & "' AND COD_EMP = '00001' and status <> 'B' and cond <> 'G' order by Fecha asc", Cn)
            End If
            ' IVA_RETENIDO may be null and then counts as 0. MONTO, EXENTO and Impuesto are read
            ' without a null check.
            Do While Not Rs.EOF
                MontosIR = 0
                MontosICI = 0
                MontosIAE = 0
                MontosRI = 0
                MontosICI = Rs.Fields("MONTO").Value
                MontosIR = Rs.Fields("EXENTO").Value
                If Not IsDBNull(Rs.Fields("IVA_RETENIDO").Value) Then
                    MontosRI = Rs.Fields("IVA_RETENIDO").Value
                Else
                    MontosRI = 0
                End If

                MontosIAE = Rs.Fields("Impuesto").Value
                Comp_Exen = Comp_Exen + MontosIR
                Comp_Gene = Comp_Gene + MontosICI
                Comp_Adic = Comp_Adic + MontosIAE
                Comp_Rete = Comp_Rete + MontosRI
                Rs.MoveNext()
            Loop
            Rs.Close()
            Rs = Nothing

            Dim Rs2 As ADODB.Recordset
            Rs2 = ConexionesBD.Rs
            If Option2.Checked Then
                Rs2.Open("Select *FROM CTANC Where Fecha >= '" & DateTimePicker1.Value & "' and Fecha <= '" & DateTimePicker2.Value & "' and COD_EMP = '00001' order by fecha asc", Cn)
            ElseIf Option1.Checked Then
                Rs2.Open("Select *FROM CTANC Where DatePart(Month,FECHA) = '" & TextoSQL(nMes) & "' and DatePart(Year,FECHA) = '" & TextoSQL(nAnio) & "' and COD_EMP = '00001' order by fecha asc", Cn)
            End If
            Do While Not Rs2.EOF
                MontosIR = 0
                MontosICI = 0
                MontosIAE = 0
                MontosRI = 0
                ' CTANC amounts are negated and then added, so these entries subtract from the
                ' CTAPAG totals. For example 80 exempt minus a 20 exempt note leaves 60.
                MontosICI = Rs2.Fields("MONTO").Value * -1
                MontosIR = Rs2.Fields("EXENTO").Value * -1
                If Not IsDBNull(Rs2.Fields("IVA_RETENIDO").Value) Then
                    MontosRI = Rs2.Fields("IVA_RETENIDO").Value * -1
                Else
                    MontosRI = 0
                End If
                MontosIAE = Rs2.Fields("Impuesto").Value * -1
                Comp_Exen = Comp_Exen + MontosIR
                Comp_Gene = Comp_Gene + MontosICI
                Comp_Adic = Comp_Adic + MontosIAE
                Comp_Rete = Comp_Rete + MontosRI
                Rs2.MoveNext()
            Loop
            Rs2.Close()
            Rs2 = Nothing

            ' Comp_Adic and Comp_Redu are written as 0 here, while Comp_Exen, Comp_Gene and
            ' Comp_Rete take the totals. If the header row is missing, nothing is updated.
            Cn.Execute("Update Cabecera set Comp_Exen = '" & Comp_Exen & "', Comp_Adic = '" & 0 & "', Comp_Redu = '" & 0 & "', Comp_Gene = '" & Comp_Gene & "', Comp_Rete = '" & Comp_Rete & "' Where cod_suc = '" & innCod_Suc & "' and cod_usu = '" & innCod_Usu & "'")
            Comp_Exen = 0
            Comp_Gene = 0
            Comp_Adic = 0
            Comp_Rete = 0
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            xProcede = False
        End Try
    End Sub

    ''' <summary>
    ''' Dropping the tables on close means the next print recreates them. Errors such as a table
    ''' that is already gone are ignored.
    ''' </summary>
    Private Sub frmLibroVEN_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("Drop Table Cabecera")
            Cn.Execute("Drop Table LibrVen")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub frmLibroVEN_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' Setting Option1 here fires its handler, which sets xOrden to 1 and shows the month and year
    ''' input.
    ''' </summary>
    Private Sub frmLibroVEN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ConectADO()
        Option1.Checked = True
        ' Text1 gets the characters after the first three of today's date text. With a two-digit
        ' day and a separator first, this leaves month and year in the form the month mode parses.
        Text1.Text = Mid(Today, 4, 9)
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
    End Sub

    ''' <summary>
    ''' Runs the steps in order and stops at the first one that leaves xProcede False. The audit row
    ''' is written only after a report dialog closes.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click
        ArchTemporal()
        ActBDTemp()
        If Not xProcede Then Exit Sub
        Compras()
        If Not xProcede Then Exit Sub
        ' Tpo_Imp "F" selects rpLibroVEN, and any other value selects rpLibroVENFl.
        If Tpo_Imp = "F" Then
            rpLibroVEN.ShowDialog()
        Else
            rpLibroVENFl.ShowDialog()
        End If
        ' The audit entry records the form caption, the current date and time, and the user code
        ' joined to the user name with a hyphen.
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','REPORTE GENERADO',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This shows the month and year text box and hides the date pickers.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option1.CheckedChanged
        xOrden = 1
        DateTimePicker1.Visible = False
        DateTimePicker2.Visible = False
        Label5.Visible = False
        Label2.Visible = True
        Label3.Visible = True
        Text1.Visible = True
    End Sub

    ''' <summary>
    ''' This shows the two date pickers and hides the month and year text box.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option2.CheckedChanged
        xOrden = 2
        DateTimePicker1.Visible = True
        DateTimePicker2.Visible = True
        Label5.Visible = True
        Label2.Visible = False
        Label3.Visible = False
        Text1.Visible = False
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal. For example a'b
    ''' becomes a''b.
    ''' </summary>
    Private Function TextoSQL(ByVal Valor As String) As String
        Return Replace(Valor, "'", "''")
    End Function
End Class
