' Saves a supplier payment order from the form. It checks the amounts and selections and collects
' up to five payment instruments from MSFlexGrid2. It then walks the invoices marked "SI" in
' MSFlexGrid1, writing CTAPAG_1 rows and updating CTAPAG, GEMPRESA, SUCTA_1 and SUCTA inside one
' ADO transaction on Cn. The instruments are spent across invoices in grid order, and a slot's
' unused remainder carries to the next invoice. Form controls such as Saldo, Text1, Text3, Combo2
' and Total serve as working variables, and module fields such as xNroPaCTA, xMonPago and
' xAjusimpo are read and overwritten throughout.
Option Strict Off
Option Explicit On
Imports ADODB
Imports System.Drawing.Printing
Partial Public Class frmOrdenPago
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Doubles each single quote so the value can sit inside a quoted SQL literal, e.g. a'b becomes
	''' a''b; the save handler wraps most text values from controls with it.
	''' </summary>
	Private Function SqlTexto(ByVal valor As String) As String
		Return Replace(valor, "'", "''")
	End Function

	''' <summary>
	''' Saves the payment order. It checks the input, spreads up to five payment instruments over
	''' the selected invoices, and writes withholding, adjustment and payment rows. It also updates
	''' the account balances, audits and prints. The rows are written in one transaction, so if an
	''' exception stops the loop, the rows already written are undone and Limpiar is skipped.
	''' </summary>
	Private Sub Command2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Command2.Click
		' Five parallel slots, one per instrument row of MSFlexGrid2, each holding bank, account,
		' number, amount and type. A slot whose amount is zero counts as free when filling and as
		' spent when paying.
		Dim Bco1 As String
		Dim Bco2 As String
		Dim Bco3 As String
		Dim Bco4 As String
		Dim Bco5 As String
		
		Dim Cta1 As String
		Dim Cta2 As String
		Dim Cta3 As String
		Dim Cta4 As String
		Dim Cta5 As String
		
		Dim Nro1 As String
		Dim Nro2 As String
		Dim Nro3 As String
		Dim Nro4 As String
		Dim Nro5 As String
		
		Dim Mon1 As Double
		Dim Mon2 As Double
		Dim Mon3 As Double
		Dim Mon4 As Double
		Dim Mon5 As Double
		
		Dim NroPag1 As Long
		Dim NroPag2 As Long
		Dim NroPag3 As Long
		Dim NroPag4 As Long
		Dim NroPag5 As Long
		
        Dim TpoPago1 As String
        Dim TpoPago2 As String
        Dim TpoPago3 As String
        Dim TpoPago4 As String
        Dim TpoPago5 As String
		
		Dim Rs As ADODB.Recordset
		
		Dim vPago As Double
		Dim vImpuesto As Double
		
		' True unless the user declines the adjustment; when False, no adjustment row is written
		' and no invoice is set to status 'C'.
		Dim Band As Boolean
		Dim n As MsgBoxResult
		' Set only once the transaction is open and cleared right after commit, so the Catch rolls
		' back only work that is still pending.
		Dim enTrans As Boolean
		' nFacSel counts the selected invoices before the save loop; nFacVista counts those
		' processed so far, letting the loop recognise the last one.
		Dim nFacSel, nFacVista As Integer
		
		Try
			'Definiendo variable Bandera
			Band = True
			
			'Calculando ajuste para no dejar deudas
			xAjusimpo = CDbl(Saldo.Text) - CDbl(Label32.Text)
			
			' Runs after xAjusimpo is computed, so non-numeric text in Saldo or Label32 throws
			' into the Catch before the privilege message can appear.
			If PrivINC = "N" Then
				MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
				Exit Sub
			End If
			' Example: Saldo 1000 and Label32 990 give a difference of 10; answering Yes lowers
			' Saldo to 990, while No keeps 1000 and sets Band to False. A negative difference
			' stops the save.
			If xAjusimpo > 0 Then
				MsgBox("Diferencia de Bs. " & Str(xAjusimpo))
				Select Case MsgBox("Desea ajustar el monto de Pago para finiquitar la factura", vbYesNo)
					Case vbYes
						Saldo.Text = CDbl(Saldo.Text) - xAjusimpo
						Band = True
					Case vbNo
						Band = False
				End Select
			ElseIf xAjusimpo < 0 Then 
				MsgBox("Monto a pagar no puede ser mayor al saldo", MsgBoxStyle.Critical)
				Exit Sub
			End If
			
			xMontFacPro = 0
			aAbonFac = 0
			
			' A zero amount in Label32 ticks Check6, which lets the save skip the
			' cheque-beneficiary check below.
			If CDbl(Label32.Text) = 0 Then
				Check6.Checked = True
			End If
			
			If Combo3.Text = Nothing Then
				MsgBox("Seleccione Forma de Pago", MsgBoxStyle.Information)
				Exit Sub
			End If
			
			' Bank and account are required only when the payment type xTpoPagoF is above zero.
			If Combo1.Text = Nothing And xTpoPagoF > 0 Then
				MsgBox("Seleccione Banco", MsgBoxStyle.Information)
				Exit Sub
			End If
			
			If Combo2.Text = Nothing And xTpoPagoF > 0 Then
				MsgBox("Seleccione Cuenta Bancaria", MsgBoxStyle.Information)
				Exit Sub
			End If
			
			''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
			''Si la forma de pago es cheque verificamos representante de empresa o tercero'
			If Check6.Checked = False And Text6.Text = Nothing Then
				MsgBox("Selecciones Beneficiario del Chque", MsgBoxStyle.Information)
				Exit Sub
			End If
			''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
			
			If Check1.Checked = False Then
				' These shared amounts are zeroed when their box is unchecked, so code reading
				' them later sees no value for that concept.
				aImpuFac = 0
			End If
			
			If Check2.Checked = False Then
				aMontFac = 0
			End If
			
			If Check3.Checked = False Then
				aNetoFac = 0
			End If
			
			If Check7.Checked = False Then
				aISLRReb = 0
			End If
			
			Dim xrow1 As DataGridViewRow
			Dim xRow2 As DataGridViewRow

			
			For Each xrow1 In MSFlexGrid2.Rows
				' The cheque or transfer line, not a cash line added after it, gives the number and
				' the amount that mark the cheque and lower the account's balance below.
				If CLng(xrow1.Cells(0).Value) > 0 Then Text3.Text = CStr(xrow1.Cells(3).Value) : xMonPago = CDbl(xrow1.Cells(4).Value) : vPago = xMonPago
				' Each grid row fills the first slot whose amount is still zero. Example: rows of
				' 500 and 300 give Mon1 = 500 and Mon2 = 300. A row with a zero amount leaves its
				' slot free, so the next row overwrites it. Once all five slots hold amounts,
				' further rows are dropped.
				If Mon1 = 0 Then
					Mon1 = CDbl(xrow1.Cells(4).Value)
					Bco1 = CStr(xrow1.Cells(1).Value)
					Cta1 = CStr(xrow1.Cells(2).Value)
					TpoPago1 = CStr(xrow1.Cells(0).Value)
					Nro1 = CStr(xrow1.Cells(3).Value)
					
					NroPag1 = NroPag1 + 1
				ElseIf Mon2 = 0 Then 
					Mon2 = CDbl(xrow1.Cells(4).Value)
					Bco2 = CStr(xrow1.Cells(1).Value)
					Cta2 = CStr(xrow1.Cells(2).Value)
					TpoPago2 = CStr(xrow1.Cells(0).Value)
					Nro2 = CStr(xrow1.Cells(3).Value)
					
					NroPag2 = NroPag2 + 1
				ElseIf Mon3 = 0 Then 
					Mon3 = CDbl(xrow1.Cells(4).Value)
					Bco3 = CStr(xrow1.Cells(1).Value)
					Cta3 = CStr(xrow1.Cells(2).Value)
					TpoPago3 = CStr(xrow1.Cells(0).Value)
					Nro3 = CStr(xrow1.Cells(3).Value)
					
					NroPag3 = NroPag3 + 1
				ElseIf Mon4 = 0 Then 
					Mon4 = CDbl(xrow1.Cells(4).Value)
					Bco4 = CStr(xrow1.Cells(1).Value)
					Cta4 = CStr(xrow1.Cells(2).Value)
					TpoPago4 = CStr(xrow1.Cells(0).Value)
					Nro4 = CStr(xrow1.Cells(3).Value)
					
					NroPag4 = NroPag4 + 1
				ElseIf Mon5 = 0 Then 
					Mon5 = CDbl(xrow1.Cells(4).Value)
					Bco5 = CStr(xrow1.Cells(1).Value)
					Cta5 = CStr(xrow1.Cells(2).Value)
					TpoPago5 = CStr(xrow1.Cells(0).Value)
					Nro5 = CStr(xrow1.Cells(3).Value)
					
					NroPag5 = NroPag5 + 1
				End If
			Next 
			
			' The selected count must be known before the save loop so that the adjustment can be
			' placed on the last selected invoice.
			For Each xRow2 In MSFlexGrid1.Rows
				If CStr(xRow2.Cells(0).Value) = "SI" Then nFacSel = nFacSel + 1
			Next
			
			Cn.BeginTrans()
			enTrans = True
			For Each xRow2 In MSFlexGrid1.Rows
				If CStr(xRow2.Cells(0).Value) = "SI" Then
					' Column 8 holds the CTAPAG ID written into every row for this invoice, column
					' 1 the invoice number, and column 11 the control number.
					Text1.Text = CDbl(xRow2.Cells(8).Value)
					Factura.Text = CStr(xRow2.Cells(1).Value)
					
					xConFactu = CStr(xRow2.Cells(11).Value)
					xRetChk1 = CDbl(xRow2.Cells(5).Value)
					xRetChk2 = CDbl(xRow2.Cells(6).Value)
					xRetChk3 = CDbl(xRow2.Cells(7).Value)
					
					' The working balance subtracts columns 5, 6 and 7, as the batch total below
					' does.
					Saldo.Text = CDbl(xRow2.Cells(10).Value) - (CDbl(xRow2.Cells(5).Value) + CDbl(xRow2.Cells(6).Value) + CDbl(xRow2.Cells(7).Value))
					
					' In batch mode, Text2 and Total are reloaded for each invoice. Otherwise
					' Total keeps its earlier value, and that value is the MONTO of every row
					' below.
					If xOrdLote = True Then
						Text2.Text = CDbl(xRow2.Cells(10).Value) - (xRetChk1 + xRetChk2 + xRetChk3)
						Total.Text = CDbl(xRow2.Cells(9).Value)
					End If
					
					Rs = ConexionesBD.Rs
					' Reads the open invoice for this company, supplier and ID. vImpuesto is never
					' reset, so xImpuFac is the tax total of all selected invoices so far: taxes
					' of 16 and 32 leave 48 after the second invoice.
					Rs.Open("Select *FROM CTAPAG Where COD_EMP = '" & SqlTexto(xCod_Tit) & "' and COD_PRO = '" & SqlTexto(xCodProvc) & "' and Status = 'A' and ID = '" & SqlTexto(Text1.Text) & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified, -1)
					If Rs.EOF = False Then
	                    xMontFacPro = xMontFacPro + (Rs.Fields("monto").Value + Rs.Fields("EXENTO").Value)
	                    vImpuesto += Rs.Fields("Impuesto").Value
					End If
					Rs.Close()
					Rs = Nothing
					xImpuFac = vImpuesto
					
					'Chk 1 Inseriendo o actualizando registro de Iva retenido
					If xRetChk1 > 0 And Check1.Enabled = True Then
						xNroPaCTA = xNroPaCTA + 1
						Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 4 & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xRetChk1 & "', '" & CDbl(Total.Text) - xRetChk1 & "')")
					End If

					'Chk 2 Inseriendo o actualizando registro de Iva retenido		
					If xRetChk2 > 0 And Check2.Enabled = True Then
						xNroPaCTA = xNroPaCTA + 1
						Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 5 & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xRetChk2 & "', '" & CDbl(Total.Text) - xRetChk2 & "')")
					End If

					'Chk 3 Inseriendo o actualizando registro de Iva retenido
					If xRetChk3 > 0 And Check3.Enabled = True Then
						xNroPaCTA = xNroPaCTA + 1
						Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 7 & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xRetChk3 & "', '" & CDbl(Total.Text) - xRetChk3 & "')")
					End If
					
					'Iva retenido por Reembolso
					If Check7.Checked = True Then
						' The TIPO_PAGO 10 row is written only when the second retention exceeds
						' aISLRReb and Check7 is enabled. Its PAGO and SALDO come from xSustraendo
						' and xRetChk7IVA.
						If xRetChk2 - aISLRReb > 0 Then
							If Check7.Enabled = True Then
								xNroPaCTA = xNroPaCTA + 1
								Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 10 & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xSustraendo & "', '" & CDbl(Total.Text) - xRetChk7IVA & "')")
							End If
						End If
					End If
					
					'Aqui el ajuste
					' The adjustment is the whole order's difference, so it is written once, on the
					' last selected invoice: the instruments, spent in grid order, leave that one short.
					nFacVista = nFacVista + 1
					' With three selected invoices, only the third gets the TIPO_PAGO 9 row, and
					' only if the user accepted the adjustment.
					If xAjusimpo <> 0 And Band = True And nFacVista = nFacSel Then
						xNroPaCTA = xNroPaCTA + 1
						Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & 9 & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xAjusimpo & "', '" & CDbl(Total.Text) - (xAjusimpo) & "')")
					End If
					
					' aAbonFac accumulates column 4 over all selected invoices.
					aAbonFac = aAbonFac + CDbl(xRow2.Cells(4).Value)
					
					' In batch mode, Text2 equals column 10 minus the three retentions, so this
					' reduces to minus the adjustment: 1000 - (100 + 10) - 900 = -10.
					xTotAjusImp = CDbl(xRow2.Cells(10).Value) - (xRetChk1 + xRetChk2 + xRetChk3 + xAjusimpo) - CDbl(Text2.Text)
					
					' The invoice is closed when that value minus Label32 is at most 1, giving a
					' tolerance of one unit.
					If Band = True And xTotAjusImp - CDbl(Label32.Text) <= 1 Then
						Cn.Execute("Update CTAPAG Set STATUS = 'C' Where ID = '" & SqlTexto(Text1.Text) & "'")
					End If
					
					'Registrando comprobante contable de egreso
					Cn.Execute("Update GEMPRESA Set ULT_COMP = '" & xUltComEg & "' Where Cod_Emp = '" & SqlTexto(xCod_Tit) & "'")
					' Text3 starts as the number taken from the grid loop. From the second invoice
					' on, it holds the number of the last instrument applied in the previous pass,
					' because the payment blocks below overwrite it.
					Cn.Execute("Update SUCTA_1 Set ESTADO = 'PAGADO', FECHA = '" & FecComp & "', MONTO = '" & vPago & "', BENEFICIARIO = '" & SqlTexto(Text6.Text) & "' Where Cod_CTA = '" & SqlTexto(xCodCtaB) & "' and Nro_Che = '" & SqlTexto(Text3.Text) & "' ")

	                'Aquí se agregó para ubsanar salvedad por caja
	                Cn.Execute("Update SUCTA Set SAL_FIN = '" & xMonFinCta - vPago & "' Where Cod_CTA = '" & SqlTexto(xCodCtaB) & "'")

	                ' Applies slot 1 to this invoice's balance. If they are equal, both go to
	                ' zero. If the balance is smaller, it is paid in full and the slot keeps the
	                ' rest for the next invoice. If the balance is larger, the slot is spent and
	                ' the remainder waits for the next slot. Example: balance 700, Mon1 500 and
	                ' Mon2 300 give a row of 500 with 200 left, then a row of 200 with 0 left, and
	                ' Mon2 keeps 100.
	                If CDbl(Saldo.Text) > 0 Then
						If Mon1 > 0 Then
							xCod_Ban = Bco1
							Combo2.Text = Cta1
							xTpoPagoF = CLng(TpoPago1)
	                        Text3.Text = Nro1
	                        ' The row number is advanced past the rows already written before
	                        ' the payment row is inserted.
	                        xNroPaCTA = xNroPaCTA + 1
							
							If CDbl(Saldo.Text) = Mon1 Then
								xMonPago = Mon1
								Mon1 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							ElseIf CDbl(Saldo.Text) < Mon1 Then 
								xMonPago = CDbl(Saldo.Text)
								Mon1 = Mon1 - xMonPago
								Saldo.Text = 0
							ElseIf CDbl(Saldo.Text) > Mon1 Then 
								xMonPago = Mon1
								Mon1 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							End If


	                        ' PAGO is the amount applied from this slot and SALDO is the invoice
	                        ' balance left after it. REF_PAGO, account, bank and type come from
	                        ' the slot, and they stay in Text3, Combo2, xCod_Ban and xTpoPagoF
	                        ' afterwards.
	                        Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & SqlTexto(Text3.Text) & "', '" & SqlTexto(Combo2.Text) & "', '" & SqlTexto(xCod_Ban) & "', '" & xTpoPagoF & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xMonPago & "', '" & CDbl(Saldo.Text) & "')")

	                    End If
					End If
					
					' Same rule for slot 2, reached only if slot 1 left a balance or was already
					' spent.
					If CDbl(Saldo.Text) > 0 Then
						If Mon2 > 0 Then
							xCod_Ban = Bco2
							Combo2.Text = Cta2
							xTpoPagoF = CLng(TpoPago2)
	                        Text3.Text = Nro2
	                        xNroPaCTA = xNroPaCTA + 1
							
							If CDbl(Saldo.Text) = Mon2 Then
								xMonPago = Mon2
								Mon2 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							ElseIf CDbl(Saldo.Text) < Mon2 Then 
								xMonPago = CDbl(Saldo.Text)
								Mon2 = Mon2 - xMonPago
								Saldo.Text = 0
							ElseIf CDbl(Saldo.Text) > Mon2 Then 
								xMonPago = Mon2
								Mon2 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							End If


	                        Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & SqlTexto(Text3.Text) & "', '" & SqlTexto(Combo2.Text) & "', '" & SqlTexto(xCod_Ban) & "', '" & xTpoPagoF & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xMonPago & "', '" & CDbl(Saldo.Text) & "')")

	                    End If
					End If
					
					' Same rule for slot 3; a zero balance at this point skips the remaining slots
					' for this invoice.
					If CDbl(Saldo.Text) > 0 Then
						If Mon3 > 0 Then
							xCod_Ban = Bco3
							Combo2.Text = Cta3
							xTpoPagoF = CLng(TpoPago3)
	                        Text3.Text = Nro3
	                        xNroPaCTA = xNroPaCTA + 1
							
							If CDbl(Saldo.Text) = Mon3 Then
								xMonPago = Mon3
								Mon3 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							ElseIf CDbl(Saldo.Text) < Mon3 Then 
								xMonPago = CDbl(Saldo.Text)
								Mon3 = Mon3 - xMonPago
								Saldo.Text = 0
							ElseIf CDbl(Saldo.Text) > Mon3 Then 
								xMonPago = Mon3
								Mon3 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							End If


	                        Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & SqlTexto(Text3.Text) & "', '" & SqlTexto(Combo2.Text) & "', '" & SqlTexto(xCod_Ban) & "', '" & xTpoPagoF & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xMonPago & "', '" & CDbl(Saldo.Text) & "')")

	                    End If
					End If
					
					' Same rule for slot 4.
					If CDbl(Saldo.Text) > 0 Then
						If Mon4 > 0 Then
							xCod_Ban = Bco4
							Combo2.Text = Cta4
							xTpoPagoF = CLng(TpoPago4)
	                        Text3.Text = Nro4
	                        xNroPaCTA = xNroPaCTA + 1
							If CDbl(Saldo.Text) = Mon4 Then
								xMonPago = Mon4
								Mon4 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							ElseIf CDbl(Saldo.Text) < Mon4 Then 
								xMonPago = CDbl(Saldo.Text)
								Mon4 = Mon4 - xMonPago
								Saldo.Text = 0
							ElseIf CDbl(Saldo.Text) > Mon4 Then 
								xMonPago = Mon4
								Mon4 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							End If


	                        Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & SqlTexto(Text3.Text) & "', '" & SqlTexto(Combo2.Text) & "', '" & SqlTexto(xCod_Ban) & "', '" & xTpoPagoF & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xMonPago & "', '" & CDbl(Saldo.Text) & "')")

	                    End If
					End If
					
					' Same rule for slot 5; any balance left after it stays unpaid in Saldo for
					' this invoice.
					If CDbl(Saldo.Text) > 0 Then
						If Mon5 > 0 Then
							xCod_Ban = Bco5
							Combo2.Text = Cta5
							xTpoPagoF = CLng(TpoPago5)
	                        Text3.Text = Nro5
	                        xNroPaCTA = xNroPaCTA + 1
							If CDbl(Saldo.Text) = Mon5 Then
								xMonPago = Mon5
								Mon5 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							ElseIf CDbl(Saldo.Text) < Mon5 Then 
								xMonPago = CDbl(Saldo.Text)
								
								Mon5 = Mon5 - xMonPago
								Saldo.Text = 0
							ElseIf CDbl(Saldo.Text) > Mon5 Then 
								xMonPago = Mon5
								Mon5 = 0
								Saldo.Text = CDbl(Saldo.Text) - xMonPago
							End If


	                        Cn.Execute("Insert Into CTAPAG_1 (ID,FECHA,NOTA,FACTURA,CONTROL,REF_PAGO,NCTA_BANC,COD_CTABAN,TIPO_PAGO,NRO_PAGO,MONTO,PAGO,SALDO) Values ('" & SqlTexto(Text1.Text) & "', '" & FecComp & "', '" & SqlTexto(Comprobante.Text) & "', '" & SqlTexto(Factura.Text) & "', '" & SqlTexto(xConFactu) & "', '" & SqlTexto(Text3.Text) & "', '" & SqlTexto(Combo2.Text) & "', '" & SqlTexto(xCod_Ban) & "', '" & xTpoPagoF & "', '" & xNroPaCTA & "', '" & CDbl(Total.Text) & "', '" & xMonPago & "', '" & CDbl(Saldo.Text) & "')")

	                    End If
					End If
				End If
			Next xRow2
			
		
			' Text2 ends as the cheque amount vPago, plus xRetChk7IVA in batch mode.
			If xOrdLote = True Then Text2.Text = (vPago) + xRetChk7IVA
			If xOrdLote = False Then Text2.Text = (vPago)
			' After commit, enTrans is False, so a failure in the audit insert or in printing does
			' not undo the saved rows.
			Cn.CommitTrans()
			enTrans = False
			
			MsgBox("Registro actualizado satisfactoriamente", MsgBoxStyle.Information)

	        ' Runs outside the transaction. It records the last processed invoice's ID, voucher
	        ' and number, and the Saldo left after its payments.
	        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Text) & "','REGISTRO ACTUALIZADO','Factura','ID-" & SqlTexto(Text1.Text) & "','" & SqlTexto(Comprobante.Text) & "','" & SqlTexto(Factura.Text) & "','" & CDbl(Saldo.Text) & "',NULL,'" & CDbl(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")

			' With a cheque amount, cancelling the first prompt skips only the voucher; the cheque
			' prompt still follows, and PrintCheq runs only on OK. Without a cheque amount, only
			' PrintComp2 is offered.
			If PrintMontoChe > 0 Then
				Select Case MsgBox("Favor verifique que la impresora esté disponible para emisión del comprobante, luego presione aceptar", MsgBoxStyle.OkCancel)
					Case vbOK
	                    PrintComp()
	                Case vbCancel
	            End Select
	            n = MsgBox("Favor, Vuelva a introducir comprobante en la impresora para emisión del cheque luego presiones Aceptar", MsgBoxStyle.OkCancel)
				
	            If n = vbOK Then
	                PrintCheq()
	            End If
	        Else
	            Select Case MsgBox("Favor verifique que la impresora esté disponible para emisión del comprobante, luego presione aceptar", MsgBoxStyle.OkCancel)
	                Case vbOK
	                    PrintComp2()
	                Case vbCancel
	            End Select
	        End If
			'*********************************************************
			'Fin de la impresion del cheque
			Limpiar()
		Catch ex As Exception
			' Any failure shows the message here, undoes the rows written in the save loop,
			' and the form is not cleared.
			If enTrans Then Cn.RollbackTrans()
			MessageBox.Show(Err.Description)
		End Try

	End Sub

End Class
