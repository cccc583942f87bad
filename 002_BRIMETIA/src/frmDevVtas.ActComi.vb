' Writes a returned-sale credit note into the VENCOM table and prints its voucher. Act_Comi runs
' three passes in order. First it inserts one VENCOM row per SUNOC_1 line of note Ult_Cred, with
' recomputed amounts. Then it fills product details for each article in DataGridView1, and finally
' header data from the Sunoc record whose Nro_Fac is Text1. The later updates find the rows by the
' Ult_Cred/Ult_Fac pair written by the insert. CrearComando builds the parameterized commands on
' Cn. cmdprinter acts only when Tpo_Imp is "N": OPC_DEV 1 shows the abono report, and OPC_DEV 2
' shows the credit note report with totals summed from SUNOC_1 and IGTF amounts.
Partial Public Class frmDevVtas
    Inherits System.Windows.Forms.Form


    Private Sub Act_Comi()

        Try

            Dim Rs As ADODB.Recordset = ConexionesBD.Rs
            ' Each line of the note yields exactly one inserted VENCOM row; a note with no lines
            ' inserts nothing, and the later updates then match no rows.
            Rs.Open("Select *FROM SUNOC_1 Where Nro_NOTA = '" & Ult_Cred & "'", Cn)

            Do While Not Rs.EOF

                'DETERMINAMOS LA MONEDA DE CONEXION
                If BusMonLoc = False Then
                    'SI LA MONEDA ES DIVISA
                    Bus_ItemDivi = Rs.Fields("TASA_CAMB").Value
                Else
                    'SI LA MONEDA ES BOLIVARES
                    Bus_ItemDivi = 0
                End If

                Dim PvpBruto As Double
                Dim BaseDescu As Double
                Dim MontoImpu As Double
                Dim BaseImpo As Double
                Dim PvpNeto As Double

                'CALCULAMOS EL PVP POR CANTIDAD SEGUN EL TIPO DE DESCUENTO
                If Bus_ItemDivi > 0 Then

                    ' With TASA_CAMB 5 and Pre_Arti 10, the unit price becomes 50 in local
                    ' currency.
                    PvpBruto = Rs.Fields("Pre_Arti").Value * Bus_ItemDivi

                End If

                ' Bus_ItemDivi is 0 whenever BusMonLoc is True, so the stored price is used
                ' unconverted; a negative rate takes neither branch and leaves PvpBruto at 0.
                If Bus_ItemDivi = 0 Then

                    PvpBruto = Rs.Fields("Pre_Arti").Value

                End If

                ' Worked line: price 50, quantity 2 gives 100; P_Desc 10 gives discount 10;
                ' P_Impuesto 16 taxes the remaining 90 for 14.4; net is 104.4.
                BaseImpo = PvpBruto * Rs.Fields("Can_Arti").Value
                'CALCULAMOS LA BASE DE DESCUENTO
                BaseDescu = (BaseImpo * Rs.Fields("P_Desc").Value) / 100

                'CALCULAMOS EL MONTO DE IMPUESTO
                MontoImpu = (BaseImpo - BaseDescu) * Rs.Fields("P_Impuesto").Value / 100

                'CALCULAMOS EL PVP NETO SERA IGUAL A LA BASE DE IMPONIBLE
                PvpNeto = BaseImpo - BaseDescu + MontoImpu

                'FORMATEAMOS AL ESTANDAR DE 2 NUMEROS DECIMALES
                PvpBruto = FormatNumber(PvpBruto, 2)
                ' FormatNumber returns text rounded to two decimals, which is converted back to
                ' Double on assignment, so the inserted figures are the rounded ones while PvpNeto
                ' is rounded from unrounded parts.
                BaseDescu = FormatNumber(BaseDescu, 2)
                PvpNeto = FormatNumber(PvpNeto, 2)
                MontoImpu = FormatNumber(MontoImpu, 2)
                BaseImpo = FormatNumber(BaseImpo, 2)

                'INSERTAMOS EL REGISTRO EN LA TABLA VENCOM
                CrearComando("Insert Into VENCOM (cod_suc,Nro_doc,Nro_fac,motivo,cond_vent,transac,fec_fac,tipo_pro,cod_arti,des_arti,cos_arti,can_arti,Pvp_Arti,Pvp_bruto,p_desc,b_desc,tipo_desc,p_impuesto,b_impuesto,pvp_neto,p_desc_adi,b_desc_adi,total_neto,Cod_emp,cod_emp2,cod_opt,cod_cli,cedula,nom_clie,tipo_suc,casa,modelo,color,linea,sub_linea,clase,tipo_visi,usuario,pvp_ante,control,cod_prov) values (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                    innCod_Suc, Ult_Cred, Ult_Fac, "", "A", xTpoNotaGenera, Today, "", Rs.Fields("Cod_Arti").Value, "", 0, Rs.Fields("Can_Arti").Value, PvpBruto, BaseImpo, Rs.Fields("P_Desc").Value, BaseDescu, Rs.Fields("Tipo_Desc").Value, Rs.Fields("P_Impuesto").Value, MontoImpu, PvpNeto, Rs.Fields("Desc_Adic").Value, Rs.Fields("B_Desc_Adi").Value, PvpNeto,
                    "", "", "", "", "", "", Rs.Fields("Tipo_Suc").Value,
                    "", "", "", "", "", "", "", "", "", Rs.Fields("Control").Value, "").Execute()

                'LIMPIAMOS LAS VARIABLES
                PvpBruto = 0
                ' VB locals declared without an initializer inside a loop keep their value between
                ' iterations, so these resets stop one line's figures from leaking into the next.
                BaseDescu = 0
                PvpNeto = 0
                MontoImpu = 0
                BaseImpo = 0

                Rs.MoveNext()

            Loop

            Rs.Close()
            Rs = Nothing

            ' Column index 1 of each grid row is taken as the article code; rows with no Producto
            ' match keep the blank descriptions and zero cost written by the insert.
            For Each fila As DataGridViewRow In DataGridView1.Rows

                xCod = Convert.ToString(fila.Cells(1).Value)
                Dim Rs2 As ADODB.Recordset = ConexionesBD.Rs
                ' Open receives the Command built by CrearComando as its source, so the query runs
                ' on Cn with the code bound as a parameter.
                Rs2.Open(CrearComando("select *From Producto where Cod_Arti = ?", xCod))

                If Not Rs2.EOF Then

                    ' Every VENCOM row of this note with that article code gets the same product
                    ' values, so repeated articles are all updated.
                    CrearComando("Update VENCOM Set Tipo_pro = ?, Des_Arti = ?, cos_arti = ?, Casa = ?, modelo = ?, color = ?, Linea = ?, Sub_Linea = ?, clase = ?, Tipo_Visi = ?, pvp_ante  = ?,  Cod_Prov = ? where Nro_Doc = ? and Nro_Fac = ? and Cod_arti = ?",
                        Rs2.Fields("Tipo_Pro").Value, Rs2.Fields("Des_Arti").Value, Rs2.Fields("Costo").Value, Rs2.Fields("FABRI_CASA").Value, Rs2.Fields("MODELO").Value, Rs2.Fields("Color").Value, Rs2.Fields("Linea").Value, Rs2.Fields("SUB_Linea").Value, Rs2.Fields("clase").Value, Rs2.Fields("Tipo_Visi").Value, Rs2.Fields("Pvp_Ant").Value, Rs2.Fields("Cod_Prov").Value,
                        Ult_Cred, Ult_Fac, xCod).Execute()


                End If

                Rs2.Close()
                Rs2 = Nothing

            Next

            xCod = vbNullString
            Dim Rs4 As ADODB.Recordset = ConexionesBD.Rs
            ' The header is looked up by the invoice number typed in Text1, not by the note
            ' number.
            Rs4.Open(CrearComando("Select *From Sunoc where Nro_Fac = ?", Text1.Text))

            If Not Rs4.EOF Then

                ' Cedula and customer name come from the form's Text3 and Text2, while the motive
                ' and employee codes come from Sunoc.
                CrearComando("Update VENCOM set Motivo = ?, Cod_emp = ?, Cod_emp2 = ?, Cod_Opt = ?, Cedula = ?, Nom_Clie = ? where Nro_Doc = ? and Nro_fac = ?",
                    Rs4.Fields("Cod_motivo").Value, Rs4.Fields("Cod_Emp").Value, Rs4.Fields("Cod_Emp2").Value, Rs4.Fields("Cod_Opt").Value, Text3.Text, Text2.Text, Ult_Cred, Ult_Fac).Execute()

            End If


            Rs4.Close()
            Rs4 = Nothing

        Catch ex As Exception

            ' Any failure skips the remaining steps and only shows a message, so rows already
            ' inserted or updated stay as they are.
            MessageBox.Show(Err.Description)

        End Try

    End Sub

    ''' <summary>
    ''' Values bind by position to the ? placeholders, in the order passed.
    ''' </summary>
    Private Function CrearComando(ByVal sql As String, ByVal ParamArray valores() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Cn
        cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        cmd.CommandText = sql
        For Each v As Object In valores
            ' Nothing and DBNull become empty text. Every other value is sent as its CStr text, so
            ' numbers and dates travel as strings in the current culture's format.
            Dim s As String = If(v Is Nothing OrElse IsDBNull(v), "", CStr(v))
            ' The parameter size is the text length, kept at least 1 so an empty value still gets
            ' a positive size.
            cmd.Parameters.Append(cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(s.Length, 1), s))
        Next
        Return cmd
    End Function

    ''' <summary>
    ''' Any Tpo_Imp other than "N", or any OPC_DEV other than 1 or 2, shows nothing.
    ''' </summary>
    Private Sub cmdprinter()
        Dim sbDeducciones As Double
        Dim TotalMontoExento As Double
        Dim sMontoGrabado As Double
        Dim sMontoIva As Double
        Dim MontoTotal As Double
        'Parte pertenenciente a cuando se devuelve dinero
        If Tpo_Imp = "N" Then

            '--VARIABLES NUEVAS--
            Dim xPagoIGTFBs As Double 'Guarda monto en Bs. para hacer pago en tienda.  y para imprimir
            Dim xIGTFDolar As Double 'Guarda monto en Dolar.
            'Abonos
            If OPC_DEV = 1 Then

                With rpNcAbonos

                    .txtCodSuc.Text = innCod_Suc
                    .txtCedula.Text = Text3.Text
                    .txtNota.Text = Ult_Cred 'Aqui Colocamos la nota para la Cual hicimos el abono. 
                    .txtMotivo.Text = Opc_Mot
                    .txtEmpleado.Text = Aten
                    .txtCodMoneda.Text = BusMoneda
                    .ShowDialog()

                End With


            ElseIf OPC_DEV = 2 Then

                Dim rsD As ADODB.Recordset = ConexionesBD.Rs
                rsD.Open("select *from sunoc_1 where nro_nota = '" & Ult_Cred & "'", Cn)

                Do While Not rsD.EOF

                    sbDeducciones = sbDeducciones + rsD.Fields("b_desc").Value
                    ' A line with any nonzero tax rate counts as taxable after discount; for
                    ' example pvp_bruto 100 less b_desc 10 adds 90. A zero-rate line adds the same
                    ' difference to the exempt total instead.
                    If rsD.Fields("p_impuesto").Value <> 0 Then

                        sMontoGrabado = sMontoGrabado + rsD.Fields("pvp_bruto").Value - rsD.Fields("b_desc").Value
                        sMontoIva = sMontoIva + rsD.Fields("b_impuesto").Value

                    Else

                        TotalMontoExento = TotalMontoExento + rsD.Fields("pvp_bruto").Value - rsD.Fields("b_desc").Value

                    End If

                    ' The total sums each line's stored net, not the grouped subtotals.
                    MontoTotal = MontoTotal + rsD.Fields("pvp_neto").Value
                    rsD.MoveNext()

                Loop
                rsD.Close()
                rsD = Nothing

                'Calculamos IGTF en Dolares y en Bolivares
                xPagoIGTFBs = Convert.ToDouble(txtneto7.Text)
                ' This method has no error handler, so non-numeric text in txtneto7 raises to the
                ' caller. With 200 and mIGTF 3, the IGTF is 6.
                xIGTFDolar = xPagoIGTFBs * mIGTF / 100
                'Ahora verificamos la moneda para IGTF
                'Para facilitar Calculos de IGTF
                If xMonedaLocal = "x" Then
                    ' With xTasaCambio 5, those figures become 30 and 1000.
                    xIGTFDolar = xIGTFDolar * xTasaCambio
                    xPagoIGTFBs = xPagoIGTFBs * xTasaCambio
                End If

                With rpNotaCreOT

                    .txtCodSuc.Text = Nothing
                    .txtTasa.Text = Bus_ItemDivi
                    .txtCedula.Text = Text3.Text
                    .txtEmpleado.Text = Aten
                    .txtNota.Text = Ult_Cred
                    .txtDoc.Text = ValiNroDoc
                    .txtTpoVta.Text = TPO
                    .txtFecPago.Text = Text4.Text
                    'Validaciones IGTF
                    .txtPagoIGTF.Text = FormatNumber(BaseIGTF, 2)
                    .txtPagoIGTFDolar.Text = FormatNumber(xPagoIGTFBs, 2)
                    .txtIGTF.Text = FormatNumber(sPagosDiv, 2)
                    .txtIGTFDolar.Text = FormatNumber(xIGTFDolar, 2)
                    .txtCodMoneda.Text = BusMoneda
                    ' The report always receives "G" here, whatever Tpo_Imp held.
                    .txtTpo_Imp.Text = "G"
                    .txtMotivo.Text = Opc_Mot
                    .txtDscto.Text = FormatNumber(sbDeducciones, 2)
                    .txtGrab.Text = FormatNumber(sMontoGrabado, 2)
                    .txtExen.Text = FormatNumber(TotalMontoExento, 2)
                    .txtImpu.Text = FormatNumber(sMontoIva, 2)
                    .txtTotal.Text = FormatNumber(MontoTotal, 2)
                    .ShowDialog()

                End With

            End If

        End If

    End Sub


End Class
