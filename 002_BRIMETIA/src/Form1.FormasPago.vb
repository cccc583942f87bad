' Splits a sale's payment across cash, cheque, card, transfer/deposit, foreign-currency,
' credit-note and retention fields, and keeps the balance current. Cal_Dif converts every field
' into one currency with the current rate, subtracts them from the total in Pago and shows the
' remainder in Label21. Each Ins method opens the Frame5 detail panel for one payment type: it
' sets the shared Cod_Pago and EtiqPago, relabels the grid and inputs, fills Combo3 and then calls
' Cal_Trans. Cal_Trans totals the grid rows of type Cod_Pago and closes the panel once that total
' equals the field's amount. Limp_Trans blanks the grid rows of the current type.
Imports ADODB
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the outstanding balance from all seven payment fields, reformats them to two
    ''' decimals, colours the result and, when the IGTF flag is set, hands off to ActIGTFv.
    ''' </summary>
    Sub Cal_Dif()
        Try
            Dim NewCheque As Double, NewDeposito As Double, NewTarjeta As Double, NewEfectivo As Double, NewNota As Double, NewRetencion As Double, NewDivisa As Double
            ' Any value other than "x" divides the local fields by the rate and takes txtDiv as
            ' it is. With "x" the reverse holds, so txtDiv is always in the other currency from
            ' the rest, and the credit note in txtNot is local like the others. With a rate of
            ' 40, 400 in txtEfe or txtNot counts as 10, or 10 in txtDiv counts as 400.
            If xTipoMenda <> "x" Then
                NewEfectivo = FormatNumber(txtEfe.Text / xTasaVigen, 2)
                NewCheque = FormatNumber(txtChe.Text / xTasaVigen, 2)
                NewTarjeta = FormatNumber(txtTar.Text / xTasaVigen, 2)
                NewDeposito = FormatNumber(txtDep.Text / xTasaVigen, 2)
                NewNota = FormatNumber(txtNot.Text / xTasaVigen, 2)
                NewRetencion = FormatNumber(txtRet.Text / xTasaVigen, 2)
                ' The foreign field is only rounded in this branch, because it is already in the
                ' currency that the other fields are being divided into.
                NewDivisa = FormatNumber(txtDiv.Text, 2)
            Else
                NewEfectivo = FormatNumber(txtEfe.Text, 2)
                NewCheque = FormatNumber(txtChe.Text, 2)
                NewTarjeta = FormatNumber(txtTar.Text, 2)
                NewDeposito = FormatNumber(txtDep.Text, 2)
                NewNota = FormatNumber(txtNot.Text, 2)
                NewRetencion = FormatNumber(txtRet.Text, 2)
                NewDivisa = FormatNumber(txtDiv.Text * xTasaVigen, 2)
            End If
            ' Pago is compared in the same currency as the converted sum. Example with xTipoMenda
            ' not "x" and a rate of 40: Pago 30, txtEfe 800 (counts as 20) and txtDiv 5 give 30 -
            ' 25 = 5 still owed.
            Label21.Text = CDbl(Pago.Text) - (NewEfectivo + NewCheque + NewTarjeta + NewDeposito + NewNota + NewRetencion + NewDivisa)
            Label21.Text = FormatNumber(Label21.Text, 2)
            ' The fields are reformatted after the balance is taken, and each keeps its own
            ' currency; only the New* copies were converted.
            txtEfe.Text = FormatNumber(txtEfe.Text, 2)
            txtChe.Text = FormatNumber(txtChe.Text, 2)
            txtTar.Text = FormatNumber(txtTar.Text, 2)
            txtDep.Text = FormatNumber(txtDep.Text, 2)
            txtDiv.Text = FormatNumber(txtDiv.Text, 2)
            txtNot.Text = FormatNumber(txtNot.Text, 2)
            txtRet.Text = FormatNumber(txtRet.Text, 2)

            ' Zero counts as settled and turns blue; only a negative remainder turns red.
            If Label21.Text >= 0 Then Label21.ForeColor = Color.Blue
            If Label21.Text < 0 Then Label21.ForeColor = Color.Red

            ' ActIGTFv runs after Label21 holds the new balance, so it sees the updated figure.
            If Globalvariables.sIGTF = "x" Then
                ActIGTFv()
            End If

        Catch ex As Exception
            ' Non-numeric text in any field raises a conversion error that lands here; steps that
            ' ran before the failing line keep their effect.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Sums the grid's payment column (cell 5) for rows whose type (cell 1) matches Cod_Pago, then
    ''' shows in txtmonto how much of the field's amount is still undetailed.
    ''' </summary>
    Sub Cal_Trans()
        Try
            ' Reset first, because the loop only adds; without it every call would pile onto the
            ' previous total.
            Label24.Text = 0
            Dim TPE As String
            Dim MTE As String

            For Each Row As DataGridViewRow In DataGridView1.Rows
                TPE = Convert.ToString(Row.Cells(1).Value)
                MTE = Convert.ToString(Row.Cells(5).Value)

                ' Types 16 and 17 are added together when Cod_Pago is 16 or 17. IVA and ISLR
                ' retention rows therefore share one total, and both count against txtRet in the
                ' "16" and "17" cases below.
                If (TPE = "16" Or TPE = "17") And (Cod_Pago = "16" Or Cod_Pago = "17") Then
                    Label24.Text = Convert.ToDouble(Label24.Text) + Convert.ToDouble(MTE)
                Else
                    ' Every other type must match Cod_Pago exactly as a string.
                    If TPE = Cod_Pago Then
                        Label24.Text = Convert.ToDouble(Label24.Text) + Convert.ToDouble(MTE)
                    End If
                End If

            Next

            ' Example: txtChe is 500 and the grid has cheque rows of 200 and 300. Label24 becomes
            ' 500 and txtmonto 0, so the panel closes. With only the 200 row, txtmonto shows 300
            ' and the panel stays open.
            Select Case Cod_Pago
                Case "2"
                    txtmonto.Text = txtChe.Text - Convert.ToDouble(Label24.Text)
                    If Convert.ToDouble(Label24.Text) = Convert.ToDouble(txtChe.Text) Then
                        ' Completing a type moves focus on in the order cheque, card, deposit,
                        ' foreign currency, credit note, retention. This differs from the order of
                        ' the type codes.
                        Command2()
                        txtTar.Focus()
                    End If
                Case "3"
                    txtmonto.Text = txtTar.Text - Convert.ToDouble(Label24.Text)
                    If Convert.ToDouble(Label24.Text) = Convert.ToDouble(txtTar.Text) Then
                        Command2()
                        txtDep.Focus()
                    End If
                Case "4"
                    txtmonto.Text = txtDiv.Text - Convert.ToDouble(Label24.Text)
                    If Convert.ToDouble(Label24.Text) = Convert.ToDouble(txtDiv.Text) Then
                        Command2()
                        txtNot.Focus()
                    End If
                Case "6"
                    txtmonto.Text = txtDep.Text - Convert.ToDouble(Label24.Text)
                    If Convert.ToDouble(Label24.Text) = Convert.ToDouble(txtDep.Text) Then
                        Command2()
                        txtDiv.Focus()
                    End If
                Case "11"
                    txtmonto.Text = txtNot.Text - Convert.ToDouble(Label24.Text)
                    If Convert.ToDouble(Label24.Text) = Convert.ToDouble(txtNot.Text) Then
                        Command2()
                        txtRet.Focus()
                    End If
                Case "16"
                    txtmonto.Text = txtRet.Text - Convert.ToDouble(Label24.Text)
                    If Convert.ToDouble(Label24.Text) = Convert.ToDouble(txtRet.Text) Then
                        Command2()
                        ' Retention is the last step, so focus goes to Control when it is shown
                        ' and otherwise to btActualiza.
                        If Control.Visible = True Then Control.Focus()
                        If Control.Visible = False Then btActualiza.Focus()
                    End If
                Case "17"
                    txtmonto.Text = txtRet.Text - Convert.ToDouble(Label24.Text)
                    If Convert.ToDouble(Label24.Text) = Convert.ToDouble(txtRet.Text) Then
                        Command2()
                        If Control.Visible = True Then Control.Focus()
                        If Control.Visible = False Then btActualiza.Focus()
                    End If
            End Select

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Hides the detail panel; Cal_Trans calls it once a type's rows add up to its field.
    ''' </summary>
    Sub Command2()
        Me.Frame5.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the panel for cheques: it sets type "2", shows the cheque amount, relabels the grid
    ''' and inputs, and lists banks from SUBAN in Combo3.
    ''' </summary>
    Sub InsChe()
        Try
            Dim rs As Recordset
            ' A zero amount leaves before Cod_Pago is touched, so the previously selected type
            ' stays current.
            If txtChe.Text = 0 Then Exit Sub

            Cod_Pago = "2"
            EtiqPago = Me.Label6.Text
            Me.Label23.Text = "Monto Bs. " & txtChe.Text
            Me.Label32.Text = "Total Cheques"
            Me.Label33.Text = "Operaciones con Cheques"
            Me.Frame5.Visible = True
            ' Cheque numbers take up to 8 characters and the key up to 6.
            Me.txtdoc_finan.MaxLength = 8
            Me.txtdoc_finan.Enabled = True
            Me.txtcod_valid.MaxLength = 6
            Me.txtcod_valid.Enabled = True
            Me.Combo10.Visible = False
            Me.DataGridView1.Columns(2).HeaderText = "Nombre Banco"
            Me.DataGridView1.Columns(3).HeaderText = "Numero Cheque"
            Me.DataGridView1.Columns(4).HeaderText = "Clave"
            Me.DataGridView1.Columns(5).HeaderText = "Pago"
            Me.lblCab1.Text = "Nombre Banco"
            Me.lblCab2.Text = "Numero Cheque"
            Me.lblCab3.Text = "Clave"
            Me.lblCab4.Text = "Pago"

            Me.Combo3.Items.Clear()
            ' ConexionesBD.Rs is one recordset shared with the rest of the program; it is opened
            ' here and must be closed before anything else opens it.
            rs = ConexionesBD.Rs
            rs.Open("Select *From SUBAN order by Cod_Banc asc", ConexionesBD.Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            While rs.EOF = False
                Me.Combo3.Items.Add(rs.Fields("Nom_Banc").Value)
                rs.MoveNext()
            End While
            ' Assigning Nothing afterwards only drops this local reference; the Close is what
            ' frees the shared recordset for its next Open.
            rs.Close()
            rs = Nothing

            Me.Combo3.Focus()
            ' Cod_Pago must already be set so the total covers only cheque rows.
            Call Cal_Trans()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as InsChe for type "3"; the Combo3 list comes from the SUTAR table ordered by
    ''' name.
    ''' </summary>
    Sub InsTar()
        Try
            Dim rs As Recordset
            If txtTar.Text = 0 Then Exit Sub

            Cod_Pago = "3"
            EtiqPago = Me.Label7.Text
            Me.Label23.Text = "Monto Bs. " & txtTar.Text
            Me.Label32.Text = "Total Tarjetas"
            Me.Label33.Text = "Operaciones con Tarjetas"
            Me.Frame5.Visible = True
            ' Card numbers take up to 16 characters and the approval code up to 6.
            Me.txtdoc_finan.MaxLength = 16
            Me.txtcod_valid.MaxLength = 6
            Me.txtcod_valid.Enabled = True
            Me.txtdoc_finan.Enabled = True
            Me.Combo10.Visible = False
            Me.DataGridView1.Columns(2).HeaderText = "Nombre Tarjeta"
            Me.DataGridView1.Columns(3).HeaderText = "Numero Tarjeta"
            Me.DataGridView1.Columns(4).HeaderText = "Aprob"
            Me.DataGridView1.Columns(5).HeaderText = "Pago"
            Me.lblCab1.Text = "Nombre Tarjeta"
            Me.lblCab2.Text = "Numero Tarjeta"
            Me.lblCab3.Text = "Aprob"
            Me.lblCab4.Text = "Pago"
            Me.Combo3.Items.Clear()
            rs = ConexionesBD.Rs
            rs.Open("Select *From SUTAR order by Nom_Tarj asc", ConexionesBD.Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            While rs.EOF = False
                Me.Combo3.Items.Add(rs.Fields("NOM_TARJ").Value)
                rs.MoveNext()
            End While
            rs.Close()
            rs = Nothing

            Me.Combo3.Focus()
            Call Cal_Trans()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as InsChe for type "6", reusing the SUBAN bank list.
    ''' </summary>
    Sub InsDep()
        Try
            Dim rs As Recordset
            If txtDep.Text = 0 Then Exit Sub

            Cod_Pago = "6"
            EtiqPago = Me.Label8.Text
            Me.Label23.Text = "Monto Bs. " & txtDep.Text
            Me.Label32.Text = "Total Trans/Dep"
            Me.Label33.Text = "Operaciones con Trans/Dep"
            Me.Frame5.Visible = True
            Me.txtdoc_finan.MaxLength = 20
            Me.txtdoc_finan.Enabled = True
            ' Transfers have no validation code, so the field is set to 0 and locked.
            Me.txtcod_valid.Text = 0
            Me.txtcod_valid.Enabled = False
            Me.Combo10.Visible = False
            Me.DataGridView1.Columns(2).HeaderText = "Nombre Banco"
            Me.DataGridView1.Columns(3).HeaderText = "Referencia"
            Me.DataGridView1.Columns(4).HeaderText = ""
            Me.DataGridView1.Columns(5).HeaderText = "Pago"
            Me.lblCab1.Text = "Nombre Banco"
            Me.lblCab2.Text = "Referencia"
            Me.lblCab3.Text = ""
            Me.lblCab4.Text = "Pago"

            Me.Combo3.Items.Clear()
            rs = ConexionesBD.Rs
            rs.Open("Select *From SUBAN order by Cod_Banc asc", ConexionesBD.Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            While rs.EOF = False
                Me.Combo3.Items.Add(rs.Fields("Nom_Banc").Value)
                rs.MoveNext()
            End While
            rs.Close()
            rs = Nothing

            Me.Combo3.Focus()
            Call Cal_Trans()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the panel for type "4". Combo3 holds a fixed list of payment channels and Combo10
    ''' lists currencies; both document inputs are locked.
    ''' </summary>
    Sub InsDiv()
        Try
            Dim rs As Recordset
            If txtDiv.Text = 0 Then Exit Sub

            Cod_Pago = "4"
            EtiqPago = Me.Label9.Text
            Me.Label23.Text = "Monto $. " & txtDiv.Text
            Me.Label32.Text = "Total Divisa"
            Me.Label33.Text = "Operaciones con Divisa"
            Me.Frame5.Visible = True
            Me.txtdoc_finan.Enabled = False
            Me.txtcod_valid.Enabled = False
            Me.Combo10.Visible = True
            Me.DataGridView1.Columns(2).HeaderText = "Tipo de Divisa"
            Me.DataGridView1.Columns(3).HeaderText = "Referencia"
            Me.DataGridView1.Columns(4).HeaderText = ""
            Me.DataGridView1.Columns(5).HeaderText = "Pago"
            Me.lblCab1.Text = "Tipo de Divisa"
            Me.lblCab2.Text = "Referencia"
            Me.lblCab3.Text = ""
            Me.lblCab4.Text = "Pago"

            Me.Combo3.Items.Clear()
            Me.Combo10.Items.Clear()
            Me.Combo3.Items.Add("Efectivo")
            Me.Combo3.Items.Add("Tranferencia")
            Me.Combo3.Items.Add("Zelle")
            Me.Combo3.Items.Add("Bofa")
            Me.Combo3.Items.Add("Paypal")
            Me.Combo3.Items.Add("Payoneer")
            Me.Combo3.Items.Add("Airtm")
            Me.Combo3.Items.Add("Dash")
            Me.Combo3.Items.Add("Otros")
            rs = ConexionesBD.Rs
            ' Only currencies with no MONEDA_LOCAL value are loaded.
            rs.Open("Select *from SUMON Where MONEDA_LOCAL is null order by MONEDA_PREDO asc", ConexionesBD.Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            While rs.EOF = False
                Me.Combo10.Items.Add(rs.Fields("TIP_MONEDA").Value)
                ' Text is overwritten on each pass, so the selection ends on the last row in
                ' MONEDA_PREDO order.
                Me.Combo10.Text = rs.Fields("TIP_MONEDA").Value
                rs.MoveNext()
            End While
            rs.Close()
            rs = Nothing

            Me.Combo3.Focus()
            Call Cal_Trans()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the panel for credit notes, type "11". There is no database lookup; Combo3 offers a
    ''' single document type and the reference is capped at 7 characters.
    ''' </summary>
    Sub InsNot()
        Try
            If txtNot.Text = 0 Then Exit Sub

            Cod_Pago = "11"
            EtiqPago = "Nota | Crédito"
            Me.Label23.Text = "Monto Bs. " & txtNot.Text
            Me.Label32.Text = "Total Nota"
            Me.Label33.Text = "Operaciones con notas de crédito"
            Me.Frame5.Visible = True
            Me.txtdoc_finan.MaxLength = 7
            Me.txtdoc_finan.Enabled = True
            Me.txtcod_valid.Enabled = True
            Me.Combo10.Visible = False
            Me.DataGridView1.Columns(2).HeaderText = "Tipo de Documento"
            Me.DataGridView1.Columns(3).HeaderText = "Nro.Referencia NC"
            Me.DataGridView1.Columns(4).HeaderText = "Nro. Docuemento"
            Me.DataGridView1.Columns(5).HeaderText = "Pago"
            Me.lblCab1.Text = "Tipo de Documento"
            Me.lblCab2.Text = "Nro.Referencia NC"
            Me.lblCab3.Text = "Nro. Docuemento"
            Me.lblCab4.Text = "Pago"
            Me.Combo3.Items.Clear()
            Me.Combo3.Items.Add("OT - ORDEN / TRABAJO")
            Me.Combo3.Focus()
            Call Cal_Trans()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the panel for retentions. It first refuses when ActContrFac is set or the invoice tax
    ''' is zero, and in either case returns before Cod_Pago changes.
    ''' </summary>
    Sub InsRet()
        Try
            If txtRet.Text = 0 Then Exit Sub
            If ActContrFac = True Then
                MsgBox("IMPORTANTE… Debe poseer el físico del comprobante de retención, si no posee favor realizar factura parcial y esperar comprobante para cerrar venta.", MsgBoxStyle.Information)
                MsgBox("No Puede seleccionar esta modalidad de pago", MsgBoxStyle.Information)
                Exit Sub
            End If
            ' A zero tax amount means the invoice is exempt, and retentions are refused for it.
            If Convert.ToDouble(Impuesto.Text) = 0 Then
                MsgBox("No Puede seleccionar esta modalidad, Factura exenta del IVA", MsgBoxStyle.Critical)
                Exit Sub
            End If
            ' The type starts at "16" even though Combo3 also offers ISLR. Cal_Trans sums "16" and
            ' "17" together, so either row kind counts toward txtRet.
            Cod_Pago = "16"
            EtiqPago = ""
            Me.Label23.Text = "Monto Bs. " & txtRet.Text
            Me.Label32.Text = "Total Retención"
            Me.Label33.Text = "Operaciones con Retención"
            Me.Frame5.Visible = True
            Me.txtdoc_finan.MaxLength = 14
            Me.txtdoc_finan.Enabled = True
            Me.txtcod_valid.Enabled = True
            Me.Combo10.Visible = False
            Me.DataGridView1.Columns(2).HeaderText = "Operación"
            Me.DataGridView1.Columns(3).HeaderText = "Nro Comprobante"
            Me.DataGridView1.Columns(4).HeaderText = ""
            Me.DataGridView1.Columns(5).HeaderText = "Pago"
            Me.lblCab1.Text = "Operación"
            Me.lblCab2.Text = "Nro Comprobante"
            Me.lblCab3.Text = ""
            Me.lblCab4.Text = "Pago"

            Me.Combo3.Items.Clear()
            Me.Combo3.Items.Add("RETENCION IVA")
            Me.Combo3.Items.Add("RETENCION ISLR")
            Me.Combo3.Focus()
            Call Cal_Trans()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Blanks cells 1 to 7 of every row whose type equals Cod_Pago; the rows stay in the grid.
    ''' </summary>
    Sub Limp_Trans()
        Try
            Dim CAUX As String
            For Each Row As DataGridViewRow In DataGridView1.Rows
                CAUX = Convert.ToString(Row.Cells(1).Value)
                ' This is an exact match with no 16/17 pairing, so with Cod_Pago "16" any rows
                ' typed "17" keep their values.
                If CAUX = Cod_Pago Then
                    ' Once its type cell is empty, the row matches no payment code, so Cal_Trans
                    ' no longer counts it.
                    Row.Cells(1).Value = Nothing
                    Row.Cells(2).Value = Nothing
                    Row.Cells(3).Value = Nothing
                    Row.Cells(4).Value = Nothing
                    Row.Cells(5).Value = Nothing
                    Row.Cells(6).Value = Nothing
                    Row.Cells(7).Value = Nothing
                End If
            Next
            ' Label24 is zeroed directly rather than recomputed, which matches the now-empty set
            ' of rows of this type.
            Label24.Text = 0

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
End Class
