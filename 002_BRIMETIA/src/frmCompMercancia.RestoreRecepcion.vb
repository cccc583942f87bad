' Two routines live here. One fetches a web page's HTML with a shared cookie container. The other
' reloads a supplier document's saved lines into this form. RestoreRecepcion reads every SIPEDC
' row matching the supplier code and document number typed in the text boxes. For each row it
' fills the header controls, looks up the currency and article description, and appends one grid
' row. After the loop it runs CalTotaliza, and StaRecorset always runs in the Finally block.
Imports System.Net
Imports System.IO
Imports System.Data.DataTable
Partial Public Class frmCompMercancia
    Inherits System.Windows.Forms.Form

    Public Function leerPaginaWeb(ByVal Url As String)
        ' Any failure, such as a bad URL or a network error, is swallowed, so the function then
        ' returns Nothing instead of text.
        Try
            Dim HttpPeticion As System.Net.HttpWebRequest
            HttpPeticion = System.Net.WebRequest.Create(Url)
            ' Reusing CookieJar across calls keeps cookies set by one response available to later
            ' requests.
            HttpPeticion.CookieContainer = CookieJar
            HttpPeticion.UserAgent = "Mozilla/4.0 (compatible; MSIE 4.01; Windows CE; Smartphone; 176x220)"
            Using HttpRespuesta As System.Net.WebResponse = HttpPeticion.GetResponse()

            Using sr As StreamReader = New StreamReader(HttpRespuesta.GetResponseStream)
            Dim Estado As String
            ' ReadToEnd consumes the whole response stream, and this first read is the one whose
            ' text becomes the result.
            Estado = sr.ReadToEnd
            ' Obtenemos el texto HTML completo de la página en la variable (string) Estado
            Dim htm2 As String
            htm2 = sr.ReadToEnd
            leerPaginaWeb = Estado
            sr.Close()
            End Using
            End Using
        Catch ex As Exception

        End Try

    End Function
    Public Sub RestoreRecepcion()
        Dim Cant_Arti As Double
        Dim Cod_Arti As String, Des_Arti As String, Tip_Sucu As String, Sta_Arti As String, n_Nro_Item As Integer, Por_IVA As Double
        Dim Mto_Arti As Double, Ord_Compra As String, Cd_Pago As String, Contro As String
        Dim Por_Desc As Double, Mto_Tota As Double
        Dim Cod_Sucu As String
        Dim IvaReten As Integer

        Try
            ' Doubling single quotes keeps each typed value inside its SQL string literal, so
            ' O'Neil is sent as O''Neil. Ordering by nro_retencion loads the grid rows in
            ' item-number order.
            Rs.Open("Select *from SIPEDC  where Cod_Prov = '" & Replace(txtCodProv.Text, "'", "''") & "' and nro_fact = '" & Replace(txtFactura.Text, "'", "''") & "' order by nro_retencion asc", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            While Rs.EOF = False
                ' The counter rises once per loaded row, so three matching rows add 3.
                xMaximoProgr = xMaximoProgr + 1

                ' Fields that are DBNull leave their variable unchanged, so a row with a null
                ' value reuses the previous row's value.
                If Not IsDBNull(Rs.Fields("COD_SUC").Value) Then Cod_Sucu = Rs.Fields("COD_SUC").Value
                ' Rx is closed after each lookup because the same object is reopened for the next
                ' query in the same pass.
                Rx.Open("SELECT *FROM SUMON WHERE CODIGO = '" & Replace(Cod_Sucu, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Rx.EOF = False Then
                    cmbMoneda.Text = Rx.Fields("TIP_MONEDA").Value
                End If
                Rx.Close()

                Rx.Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Rx.EOF = False Then
                    Dim nom_prov As String = Rx.Fields("NOM_PROV").Value
                End If
                Rx.Close()

                If Not IsDBNull(Rs.Fields("TIPO_SUC").Value) Then Tip_Sucu = Rs.Fields("TIPO_SUC").Value
                Sta_Entra = Tip_Sucu
                Panel5.Visible = False
                ' Only "F" and "N" change the caption, and any other type leaves Label3 as it was.
                If Tip_Sucu = "F" Then
                    Label3.Text = "Factura"
                ElseIf Tip_Sucu = "N" Then
                    Label3.Text = "Nota"
                End If

                If Not IsDBNull(Rs.Fields("NRO_ORDEN").Value) Then Ord_Compra = Rs.Fields("NRO_ORDEN").Value
                txtOrden.Text = Ord_Compra

                If Not IsDBNull(Rs.Fields("CONTROL").Value) Then Contro = Rs.Fields("CONTROL").Value
                txtControl.Text = Contro

                If Not IsDBNull(Rs.Fields("CD_PAGO").Value) Then Cd_Pago = Rs.Fields("CD_PAGO").Value
                txtDiaVence.Text = Cd_Pago
                If Not IsDBNull(Rs.Fields("COD_ARTI").Value) Then Cod_Arti = Rs.Fields("COD_ARTI").Value
                Rc.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & Replace(Cod_Arti, "'", "''") & "'", Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
                If Rc.EOF = False Then
                    Des_Arti = Rc.Fields("DES_ARTI").Value
                End If
                Rc.Close()
                If Not IsDBNull(Rs.Fields("CAN_ARTI").Value) Then Cant_Arti = Rs.Fields("CAN_ARTI").Value
                If Not IsDBNull(Rs.Fields("MONTO_UNI").Value) Then Mto_Arti = Rs.Fields("MONTO_UNI").Value
                If Not IsDBNull(Rs.Fields("STATUS").Value) Then Sta_Arti = Rs.Fields("STATUS").Value

                ' Stored "S" is shown as "G" and "N" as "E", while any other status passes through
                ' unchanged.
                If Sta_Arti = "S" Then
                    Sta_Arti = "G"
                End If
                If Sta_Arti = "N" Then
                    Sta_Arti = "E"
                End If

                If Not IsDBNull(Rs.Fields("P_DESC").Value) Then Por_Desc = Rs.Fields("P_DESC").Value
                If Not IsDBNull(Rs.Fields("MONTO_TOT").Value) Then Mto_Tota = Rs.Fields("MONTO_TOT").Value
                If Not IsDBNull(Rs.Fields("P_IMPUESTO").Value) Then Por_IVA = Rs.Fields("P_IMPUESTO").Value
                If Not IsDBNull(Rs.Fields("IVA_RETENIDO").Value) Then IvaReten = Rs.Fields("IVA_RETENIDO").Value
                If Not IsDBNull(Rs.Fields("NRO_RETENCION").Value) Then n_Nro_Item = Rs.Fields("NRO_RETENCION").Value
                ' The values follow the grid's column order, with an empty string in the second
                ' column.
                DataGridView1.Rows.Add(Cod_Arti, "", Des_Arti, Cant_Arti, Mto_Arti, Sta_Arti, Por_Desc, Mto_Tota, Por_IVA, IvaReten, n_Nro_Item)
                Rs.MoveNext()
            End While

            Rs.Close()
            ' Totals are recalculated once, after every row has been added.
            CalTotaliza()
            txtOrden.Focus()
            ' Leaving early here still runs the Finally block.
            Exit Sub
        Catch ex As Exception
            ' On error the loop stops, so the grid keeps only the rows added before the failure.
            MessageBox.Show(Err.Description)
        Finally
            StaRecorset()
        End Try
    End Sub


End Class
