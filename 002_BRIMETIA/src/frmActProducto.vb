' Maintains product records in the PRODUCTO table through a Windows form. The user enters a
' supplier, warehouse type and brand by code, and the lookup routines fill in the names and copy
' each row's settings into form-level fields. Combo box handlers turn the visible status, tax and
' price-condition choices into one-letter codes held in those same fields. The save handler builds
' its INSERT or UPDATE from those fields and the text boxes, so lookups and selections must run
' before saving. New article codes can be proposed from a per-type counter in CODIFICA, which
' saving advances. Every query reuses the shared recordsets Rs or Rc over Cn, so each is closed
' before the next one opens, and Limpiar resets the form after load, save, delete and refresh.
Imports ADODB

Public Class frmActProducto

    ''' <summary>
    ''' Status code A, B or C. cmbStatus_SelectedIndexChanged and BusInv set it, and btGuarda writes
    ''' it to STATUS.
    ''' </summary>
    Dim Stat_Loc As String
    ''' <summary>
    ''' S when sales are taxed and N when they are exempt. It is written to VTAS_GRAV, and BusInv
    ''' also uses it to decide whether to look up the tax type.
    ''' </summary>
    Dim Vtas_Loc As String
    ''' <summary>
    ''' S or N for purchases, written to COMP_GRAV. It is set in the same way as Vtas_Loc.
    ''' </summary>
    Dim Comp_Loc As String
    ''' <summary>
    ''' Price condition N, P, O or M, written to PROMOCION.
    ''' </summary>
    Dim Cond_Loc As String
    ''' <summary>
    ''' IMPUESTO value taken from CONTROL, PRODUCTO or IVA, whichever was read last. Both tax combos
    ''' overwrite it, so the later selection wins.
    ''' </summary>
    Dim Impu_Loc As String
    ''' <summary>
    ''' Tax type letter (E, G, A or R) used to query IVA by TIPO. When a combo text matches none of
    ''' the four choices, it keeps its previous letter.
    ''' </summary>
    Dim xTpoImp As String
    ''' <summary>
    ''' Status column of TIPOPRO, defaulting to "I". It is saved as INVENTARIO.
    ''' </summary>
    Dim TpoInvOp As String
    ''' <summary>
    ''' Sta_Vta of TIPOPRO, defaulting to 1. It is saved as CAN_VTAS.
    ''' </summary>
    Dim TpoCanVt As String
    ''' <summary>
    ''' PORC_DESC of TIPOPRO, defaulting to 0. It is saved as DESCUENTO.
    ''' </summary>
    Dim TpoDscto As String
    ''' <summary>
    ''' St column of TIPOPRO. Only the value "A" turns on proposing codes from CODIFICA in
    ''' BusAlmacen and advancing the counter in btGuarda.
    ''' </summary>
    Dim StCorr As String
    ''' <summary>
    ''' "INV" followed by the two-digit type number, for example INV03, saved as CLASE.
    ''' </summary>
    Dim Clas_Loc As String
    ''' <summary>
    ''' TIPO_PRO of the last warehouse found. It builds Clas_Loc, seeds new article codes and picks
    ''' which CONTROL column btGuarda updates.
    ''' </summary>
    Dim Prod_Loc As String
    ''' <summary>
    ''' Always copied from Clas_Loc and saved as GRUPO_PRE.
    ''' </summary>
    Dim Grup_Loc As String

    ''' <summary>
    ''' Doubles every single quote so the text can sit inside a '...' SQL literal, for example it's
    ''' becomes it''s.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Sets all four price boxes to cost times (1 + factor/100). For example, cost 100 and factor
    ''' "25.00%" give 1.25, so every price becomes 125.00.
    ''' </summary>
    Public Sub Calcular()
        Try
            Dim Factor As String = Replace(txtFactor.Text, "%", "")
            ' Factor is declared as a String, so the computed multiplier is stored back as text
            ' and converted again on each line below.
            Factor = (CDbl(Factor) / 100) + 1
            txtPreciVenta.Text = Convert.ToDouble(txtCosto.Text) * Convert.ToDouble(Factor)
            txtPreciMinimo.Text = Convert.ToDouble(txtCosto.Text) * Convert.ToDouble(Factor)
            txtPreciOferta.Text = Convert.ToDouble(txtCosto.Text) * Convert.ToDouble(Factor)
            txtPreciMaximo.Text = Convert.ToDouble(txtCosto.Text) * Convert.ToDouble(Factor)
            ' Formatting runs after the arithmetic, so the products are computed from the
            ' unformatted numbers.
            txtCosto.Text = FormatNumber(txtCosto.Text, 2)
            txtPreciVenta.Text = FormatNumber(txtPreciVenta.Text, 2)
            txtPreciMinimo.Text = FormatNumber(txtPreciMinimo.Text, 2)
            txtPreciOferta.Text = FormatNumber(txtPreciOferta.Text, 2)
            txtPreciMaximo.Text = FormatNumber(txtPreciMaximo.Text, 2)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form to a blank new product. It rebuilds the tax lists from IVA, reloads the
    ''' price factor and default tax from CONTROL for the branch innCod_Suc, and moves focus to the
    ''' supplier code.
    ''' </summary>
    Public Sub Limpiar()
        Call StaRecorset()
        ' Unchecking a radio button raises its CheckedChanged handler, so a lookup can run here
        ' before the text boxes below are cleared.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        txtCodAlmacen.Enabled = True
        txtCodArticulo.Enabled = True
        txtPreciVenta.Enabled = True
        txtPreciMinimo.Enabled = True
        txtPreciOferta.Enabled = True
        txtPreciMaximo.Enabled = True
        ' Shows today's date until BusInv replaces it with the stored FEC_ING.
        Label26.Text = "Fecha Ingreso: " & Today
        txtCodProv.Text = Nothing
        txtProveedor.Text = Nothing
        txtCodAlmacen.Text = Nothing
        txtAlmacen.Text = Nothing
        txtCodArticulo.Text = Nothing
        txtDescripcion.Text = Nothing
        txtCodAlter.Text = Nothing
        txtCodMarca.Text = Nothing
        txtMarca.Text = Nothing
        txtCosto.Text = FormatNumber(0, 2)
        txtPreciVenta.Text = FormatNumber(0, 2)
        txtPreciMinimo.Text = FormatNumber(0, 2)
        txtPreciOferta.Text = FormatNumber(0, 2)
        txtPreciMaximo.Text = FormatNumber(0, 2)
        ' Both lists always start with Exento, followed by one entry per IVA row whose TIPO is G,
        ' A or R. Two rows with the same TIPO give duplicate entries, and other TIPO values add
        ' nothing.
        cmbVtasImp.Items.Clear()
        cmbCompImp.Items.Clear()
        cmbCompImp.Items.Add("Exento")
        cmbVtasImp.Items.Add("Exento")
        Dim Rsx As Recordset
        Try
            ' Rsx refers to the same Recordset object as Rs, so closing one closes the other.
            Rsx = Rs
            Rs.Open("SELECT *FROM IVA", Cn)
            Do While Rsx.EOF = False
                If Rsx.Fields("TIPO").Value = "G" Then
                    cmbCompImp.Items.Add("Gravable")
                    cmbVtasImp.Items.Add("Gravable")
                End If
                If Rsx.Fields("TIPO").Value = "A" Then
                    cmbCompImp.Items.Add("Adicional")
                    cmbVtasImp.Items.Add("Adicional")
                End If
                If Rsx.Fields("TIPO").Value = "R" Then
                    cmbCompImp.Items.Add("Reducido")
                    cmbVtasImp.Items.Add("Reducido")
                End If
                Rsx.MoveNext()
            Loop
            Rsx.Close()
            Rsx = Nothing
        Catch ex As Exception
            ' If reading IVA throws, rows with a NULL TIPO are deleted and Rs is closed so later
            ' Open calls on it can proceed. The lists keep only the entries added before the
            ' failure.
            Cn.Execute("DELETE FROM IVA WHERE TIPO IS NULL")
            Rs.Close()
        End Try
        ' Setting Text to a listed item can select it and so raise the SelectedIndexChanged
        ' handlers, which set Stat_Loc, the tax codes and Cond_Loc.
        cmbStatus.Text = "Activo"
        cmbVtasImp.Text = "Gravable"
        cmbCompImp.Text = "Gravable"
        cmbCondicion.Text = "Precio Normal"
        Dim RsCond As Recordset
        RsCond = Rs
        ' This query is outside any Try, so a failure here propagates to the caller.
        RsCond.Open("SELECT *FROM CONTROL WHERE COD_SUC = '" & innCod_Suc & "'", Cn)
        ' When the branch has no CONTROL row, txtFactor and Impu_Loc keep whatever they held
        ' before.
        If RsCond.EOF = False Then
            If IsDBNull(RsCond.Fields("PVPFactor").Value) = False Then
                txtFactor.Text = RsCond.Fields("PVPFactor").Value
            Else
                txtFactor.Text = 0
            End If
            If IsDBNull(RsCond.Fields("IMPUESTO").Value) = False Then
                Impu_Loc = RsCond.Fields("IMPUESTO").Value
            Else
                Impu_Loc = 0
            End If
        End If
        RsCond.Close()
        RsCond = Nothing
        ' A factor of 30 is shown as "30.00%". Calcular and btGuarda strip the percent sign before
        ' using it.
        txtFactor.Text = FormatNumber(txtFactor.Text, 2) & "%"
        txtCodProv.Focus()
    End Sub

    ''' <summary>
    ''' Left-pads the supplier code with zeros to five characters, then shows the supplier name from
    ''' PROVEEDO.
    ''' </summary>
    Public Sub BusProv()
        If Len(txtCodProv.Text) = 5 Then
            txtCodProv.Text = txtCodProv.Text
        End If
        ' For example, "42" becomes "00042". Empty codes and codes longer than five characters are
        ' left as they are.
        If Len(txtCodProv.Text) = 4 Then
            txtCodProv.Text = "0" & txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 3 Then
            txtCodProv.Text = "00" & txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 2 Then
            txtCodProv.Text = "000" & txtCodProv.Text
        End If
        If Len(txtCodProv.Text) = 1 Then
            txtCodProv.Text = "0000" & txtCodProv.Text
        End If
        Try
            Dim RsProv As Recordset
            RsProv = Rs
            Rs.Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & SqlTexto(txtCodProv.Text) & "'", Cn)
            If RsProv.EOF = False Then
                If IsDBNull(RsProv.Fields("NOM_PROV").Value) = False Then
                    txtProveedor.Text = RsProv.Fields("NOM_PROV").Value
                End If
            ElseIf RsProv.EOF = True Then
                ' On a miss, txtProveedor keeps its previous text.
                MsgBox("No existe proveedor", MsgBoxStyle.Information)
            End If
            RsProv.Close()
            RsProv = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the warehouse type in TIPOPRO and loads its settings into the form fields. It
    ''' derives the class code and, for a new article under automatic coding, proposes the next
    ''' article code.
    ''' </summary>
    Public Sub BusAlmacen()
        Try
            Dim RsAlma As Recordset
            RsAlma = Rs
            RsAlma.Open("SELECT *FROM dbo.TIPOPRO WHERE TIPO_PRO = '" & SqlTexto(txtCodAlmacen.Text) & "'", Cn)
            If RsAlma.EOF = False Then
                If IsDBNull(RsAlma.Fields("DESCRIPCIO").Value) = False Then
                    txtAlmacen.Text = RsAlma.Fields("DESCRIPCIO").Value
                End If
                ' Each NULL column falls back to a fixed default so the later INSERT always has a
                ' value.
                If IsDBNull(RsAlma.Fields("Status").Value) = False Then
                    TpoInvOp = RsAlma.Fields("Status").Value
                Else
                    TpoInvOp = "I"
                End If
                If IsDBNull(RsAlma.Fields("Tipo_Pro").Value) = False Then
                    Prod_Loc = RsAlma.Fields("Tipo_Pro").Value
                Else
                    Prod_Loc = 0
                End If
                If IsDBNull(RsAlma.Fields("Sta_Vta").Value) = False Then
                    TpoCanVt = RsAlma.Fields("Sta_Vta").Value
                Else
                    TpoCanVt = 1
                End If
                If IsDBNull(RsAlma.Fields("PORC_DESC").Value) = False Then
                    TpoDscto = RsAlma.Fields("PORC_DESC").Value
                Else
                    TpoDscto = 0
                End If
                If IsDBNull(RsAlma.Fields("St").Value) = False Then
                    StCorr = RsAlma.Fields("St").Value
                Else
                    StCorr = Nothing
                End If
                ' The code box is locked once the warehouse is found, so switching type requires
                ' Limpiar.
                txtCodAlmacen.Enabled = False
            ElseIf RsAlma.EOF = True Then
                MsgBox("No existe Almacén", MsgBoxStyle.Information)
                txtCodAlmacen.Enabled = True
            End If
            RsAlma.Close()
            RsAlma = Nothing
            ' A one-character type "3" gives "INV03" and "12" gives "INV12". Longer types leave
            ' Clas_Loc unchanged.
            If Len(Prod_Loc) = 1 Then
                Clas_Loc = "INV" & "0" & Prod_Loc
            ElseIf Len(Prod_Loc) = 2 Then
                Clas_Loc = "INV" & Prod_Loc
            End If
            Grup_Loc = Clas_Loc
            ' A proposal is made only when the description is empty, which keeps BusInv's call
            ' from replacing the code of an existing article.
            If StCorr = "A" And txtDescripcion.Text = Nothing Then
                Dim RsCor As Recordset
                RsCor = Rs
                RsCor.Open("Select *FROM CODIFICA Where TIPO_PRO = '" & Prod_Loc & "'", Cn)
                ' With no counter row, the type is followed by zeros and a final 1 to make seven
                ' characters, for example "3" gives "3000001" and "12" gives "1200001".
                If RsCor.EOF = True Then 'Llama registo del control
                    If Len(Prod_Loc.ToString) = 1 Then
                        txtCodArticulo.Text = Prod_Loc & "00000" & 1
                    End If
                    If Len(Prod_Loc.ToString) = 2 Then
                        txtCodArticulo.Text = Prod_Loc & "0000" & 1
                    End If
                    If Len(Prod_Loc.ToString) = 3 Then
                        txtCodArticulo.Text = Prod_Loc & "000" & 1
                    End If
                    If Len(Prod_Loc.ToString) = 4 Then
                        txtCodArticulo.Text = Prod_Loc & "00" & 1
                    End If
                    If Len(Prod_Loc.ToString) = 5 Then
                        txtCodArticulo.Text = Prod_Loc & "0" & 1
                    End If
                    If Len(Prod_Loc.ToString) = 6 Then
                        txtCodArticulo.Text = Prod_Loc & 1
                    End If
                    If Len(Prod_Loc.ToString) = 7 Then
                        txtCodArticulo.Text = 1
                    End If
                ElseIf RsCor.EOF = False Then 'Llama del primer registro
                    ' With a counter row, the next code is the last one plus 1, for example
                    ' 3000007 gives "3000008". The box is then locked so the proposal is saved as
                    ' is.
                    txtCodArticulo.Text = CStr(RsCor.Fields("ULT_CONS").Value + 1)
                End If
                RsCor.Close()
                RsCor = Nothing
                txtCodArticulo.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Loads an existing article from PRODUCTO into the form and maps its stored codes back to
    ''' combo texts. When no article is found, it calls Limpiar.
    ''' </summary>
    Public Sub BusInv()
        Dim Resx As Boolean
        Try
            Dim RsInv As Recordset
            RsInv = Rs
            ' Only the article code is matched here, while the update and delete statements also
            ' match Tipo_Pro.
            RsInv.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & SqlTexto(txtCodArticulo.Text) & "'", Cn)
            If RsInv.EOF = False Then
                If IsDBNull(RsInv.Fields("FEC_ING").Value) = False Then
                    Label26.Text = "Fecha Ingreso: " & RsInv.Fields("FEC_ING").Value
                End If
                If IsDBNull(RsInv.Fields("DES_ARTI").Value) = False Then
                    txtDescripcion.Text = RsInv.Fields("DES_ARTI").Value
                End If
                If IsDBNull(RsInv.Fields("COD_PROV").Value) = False Then
                    txtCodProv.Text = RsInv.Fields("COD_PROV").Value
                End If
                If IsDBNull(RsInv.Fields("TIPO_PRO").Value) = False Then
                    txtCodAlmacen.Text = RsInv.Fields("TIPO_PRO").Value
                End If
                If IsDBNull(RsInv.Fields("COD_ALTER").Value) = False Then
                    txtCodAlter.Text = RsInv.Fields("COD_ALTER").Value
                End If
                If IsDBNull(RsInv.Fields("FABRI_CASA").Value) = False Then
                    txtCodMarca.Text = RsInv.Fields("FABRI_CASA").Value
                End If
                If IsDBNull(RsInv.Fields("MODELO").Value) = False Then
                    txtUbicacion.Text = RsInv.Fields("MODELO").Value
                End If
                ' A NULL STATUS, VTAS_GRAV or COMP_GRAV leaves the field at its earlier value.
                If IsDBNull(RsInv.Fields("STATUS").Value) = False Then
                    Stat_Loc = RsInv.Fields("STATUS").Value
                End If
                If IsDBNull(RsInv.Fields("VTAS_GRAV").Value) = False Then
                    Vtas_Loc = RsInv.Fields("VTAS_GRAV").Value
                End If
                If IsDBNull(RsInv.Fields("COMP_GRAV").Value) = False Then
                    Comp_Loc = RsInv.Fields("COMP_GRAV").Value
                End If
                If IsDBNull(RsInv.Fields("IMPUESTO").Value) = False Then
                    Impu_Loc = RsInv.Fields("IMPUESTO").Value
                Else
                    Impu_Loc = 0
                End If
                If IsDBNull(RsInv.Fields("PROMOCION").Value) = False Then
                    Cond_Loc = RsInv.Fields("PROMOCION").Value
                Else
                    Cond_Loc = "N"
                End If
                If IsDBNull(RsInv.Fields("COSTO").Value) = False Then
                    txtCosto.Text = RsInv.Fields("COSTO").Value
                Else
                    txtCosto.Text = 0
                End If
                If IsDBNull(RsInv.Fields("PVP_ARTI").Value) = False Then
                    txtPreciVenta.Text = RsInv.Fields("PVP_ARTI").Value
                Else
                    txtPreciVenta.Text = 0
                End If
                If IsDBNull(RsInv.Fields("PVP_ARTI1").Value) = False Then
                    txtPreciMinimo.Text = RsInv.Fields("PVP_ARTI1").Value
                Else
                    txtPreciMinimo.Text = 0
                End If
                If IsDBNull(RsInv.Fields("PVP_ARTI2").Value) = False Then
                    txtPreciOferta.Text = RsInv.Fields("PVP_ARTI2").Value
                Else
                    txtPreciOferta.Text = 0
                End If
                If IsDBNull(RsInv.Fields("PVP_ARTI3").Value) = False Then
                    txtPreciMaximo.Text = RsInv.Fields("PVP_ARTI3").Value
                Else
                    txtPreciMaximo.Text = 0
                End If
                ' Locking the code keeps it from being changed after loading, because the UPDATE
                ' finds the row by this code.
                txtCodArticulo.Enabled = False
                Resx = True
            ElseIf RsInv.EOF = True Then
                MsgBox("No existe codigo", MsgBoxStyle.Information)
                txtCodArticulo.Enabled = True
                txtDescripcion.Enabled = True
                Resx = False
            End If
            RsInv.Close()
            RsInv = Nothing
            ' Taxed sales take their combo text from the IVA row whose IMPUESTO matches the
            ' article's. Both combos receive the same type.
            If Vtas_Loc = "S" Then
                Dim RsImp As Recordset
                RsImp = Rs
                RsImp.Open("SELECT *FROM IVA WHERE IMPUESTO = '" & Impu_Loc & "'", Cn)
                If RsImp.EOF = False Then
                    If RsImp.Fields("TIPO").Value = "G" Then
                        cmbCompImp.Text = "Gravable"
                        cmbVtasImp.Text = "Gravable"
                    End If
                    If RsImp.Fields("TIPO").Value = "A" Then
                        cmbCompImp.Text = "Adicional"
                        cmbVtasImp.Text = "Adicional"
                    End If
                    If RsImp.Fields("TIPO").Value = "R" Then
                        cmbCompImp.Text = "Reducido"
                        cmbVtasImp.Text = "Reducido"
                    End If
                End If
                RsImp.Close()
                RsImp = Nothing
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try
        If Resx = True Then
            ' Refills the supplier, warehouse and brand names. BusAlmacen runs after the
            ' description is filled, so it reloads the type settings without proposing a new code.
            Call BusProv()
            Call BusAlmacen()
            Call BusMarca()
            ' An unknown status code leaves the combo text as it was.
            If Stat_Loc = "A" Then
                cmbStatus.Text = "Activo"
            ElseIf Stat_Loc = "B" Then
                cmbStatus.Text = "Retirado"
            ElseIf Stat_Loc = "C" Then
                cmbStatus.Text = "Consignado"
            End If
            ' Only exempt values are handled here, because taxed ones were already set from IVA
            ' above.
            If Vtas_Loc = "S" Then
            ElseIf Vtas_Loc = "N" Then
                cmbVtasImp.Text = "Exento"
            End If
            If Comp_Loc = "S" Then
            ElseIf Comp_Loc = "N" Then
                cmbCompImp.Text = "Exento"
            End If
            If Cond_Loc = "N" Then
                cmbCondicion.Text = "Precio Normal"
            ElseIf Cond_Loc = "P" Then
                cmbCondicion.Text = "Precio Mínimo"
            ElseIf Cond_Loc = "O" Then
                cmbCondicion.Text = "Precio Oferta"
            ElseIf Cond_Loc = "M" Then
                cmbCondicion.Text = "Precio Máximo"
            End If
            ' Prices of a loaded article are read-only. The UPDATE in btGuarda does not write the
            ' PVP columns.
            txtPreciVenta.Enabled = False
            txtPreciMinimo.Enabled = False
            txtPreciOferta.Enabled = False
            txtPreciMaximo.Enabled = False
            txtCosto.Text = FormatNumber(txtCosto.Text, 2)
            txtPreciVenta.Text = FormatNumber(txtPreciVenta.Text, 2)
            txtPreciMinimo.Text = FormatNumber(txtPreciMinimo.Text, 2)
            txtPreciOferta.Text = FormatNumber(txtPreciOferta.Text, 2)
            txtPreciMaximo.Text = FormatNumber(txtPreciMaximo.Text, 2)
        Else
            Call Limpiar()
        End If
    End Sub

    ''' <summary>
    ''' Shows the brand description from NOM_CATE rows with COD_USO '06' for the entered code.
    ''' </summary>
    Public Sub BusMarca()
        Try
            Dim Rsc As Recordset
            Rsc = Rs
            Rs.Open("SELECT *FROM NOM_CATE WHERE COD_USO = '06' AND " & _
          " COD_DEFI = '" & SqlTexto(txtCodMarca.Text) & "'", Cn)
            If Rsc.EOF = False Then
                If IsDBNull(Rsc.Fields("DESCRIPCIO").Value) = False Then
                    txtMarca.Text = Rsc.Fields("DESCRIPCIO").Value
                End If
            ElseIf Rsc.EOF = True Then
                MsgBox("No existe marca y linea", MsgBoxStyle.Information)
            End If
            Rsc.Close()
            Rsc = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmActProducto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    ''' <summary>
    ''' ConectADO is called before Limpiar, which immediately opens queries on Cn.
    ''' </summary>
    Private Sub frmActProducto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ConectADO()
        Call Limpiar()
    End Sub

    Private Sub btRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRefresh.Click
        Call Limpiar()
    End Sub

    ''' <summary>
    ''' Inserts a new product, or updates an existing one when its code is already in PRODUCTO. It
    ''' clears the form only on success.
    ''' </summary>
    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        ' ValidateChildren raises the Validated handlers below, which set the error icons. The
        ' save then stops when any of the four required boxes is empty.
        If Me.ValidateChildren And _
        (txtCodProv.Text = Nothing Or txtCodAlmacen.Text = Nothing Or txtCodArticulo.Text = Nothing Or txtDescripcion.Text = Nothing) Then
            MsgBox("Existen errores de carga, favor verifique los iconos en rojo", MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim Factor As Double
        ' "30.00%" becomes 30, then 1.3, which is stored in the FACTOR column.
        Factor = Replace(txtFactor.Text, "%", "")
        Factor = (Factor / 100) + 1
        Dim RsAlma As Recordset
        RsAlma = Rs
        Try
        ' The found or missing row decides between the INSERT and UPDATE branches.
        RsAlma.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & SqlTexto(txtCodArticulo.Text) & "'", Cn)
        If RsAlma.EOF = True Then 'Grabar Producto
            ' Automatic coding keeps CODIFICA's last code per warehouse type. This query reads
            ' through Rc, not Rs.
            If StCorr = "A" Then
                Dim RsCor As Recordset
                RsCor = Rc
                RsCor.Open("Select *From CODIFICA Where TIPO_PRO = '" & SqlTexto(txtCodAlmacen.Text) & "'", Cn)
                If RsCor.EOF = True Then  'Llama registo del control
                    Dim LenPro As Long
                    LenPro = Len(txtCodAlmacen.Text)
                    ' The first counter row for a type is created only when the article code
                    ' starts with the warehouse code, for example warehouse "3" with code
                    ' "3000001". A mismatch only shows a message, and the product insert below
                    ' still runs.
                    If Mid(txtCodArticulo.Text, 1, LenPro) <> txtCodAlmacen.Text And StCorr = "A" Then
                        MsgBox("código no pertenece al almacén")
                    Else
                        Cn.Execute("Insert Into CODIFICA (Tipo_Pro,Ult_Cons) " & _
                                 "Values ('" & SqlTexto(txtCodAlmacen.Text) & "', '" & SqlTexto(txtCodArticulo.Text) & "')")
                    End If
                ElseIf RsCor.EOF = False Then 'Llama del primer registro
                    ' The counter is raised only when the saved code is above the stored one, so
                    ' saving a lower code does not move it back.
                    If RsCor.Fields("ULT_CONS").Value < txtCodArticulo.Text Then
                        Cn.Execute("Update CODIFICA set Ult_Cons = '" & SqlTexto(txtCodArticulo.Text) & "' Where Tipo_Pro = '" & SqlTexto(txtCodAlmacen.Text) & "'")
                    End If
                End If
                RsCor.Close()
                RsCor = Nothing
            End If
            ' Most values come from the form-level fields, so the warehouse lookup and combo
            ' selections must have run first. Fixed values fill the rest: stock and reserved
            ' amounts 0, several descriptive columns "NA", both dates today, modification date
            ' NULL, average cost equal to cost.
            Cn.Execute("INSERT INTO PRODUCTO (COD_ARTI,TIPO_PRO,DES_ARTI,PVP_ARTI,CAN_EXIS,CAN_RESE,COSTO,STATUS,IMPUESTO,COD_SUC," & _
            "LINEA,SUB_LINEA,CLASE,GRUPO_PRE,FABRI_CASA,TIPO_VISI,COLOR,FEC_ING,FEC_VIG,FEC_MOD,COST_PROM,COD_PROV,MODELO,PVP_ANT,PVP_NUE," & _
            "VTAS_GRAV,COMP_GRAV,COD_ALTER,HORA_ING,HORA_VIG,PROMOCION,INVENTARIO,CAN_VTAS,DESCUENTO,STA_INV,factor,PVP_ARTI1,PVP_ARTI2,PVP_ARTI3)" & _
            "VALUES('" & SqlTexto(txtCodArticulo.Text) & "','" & SqlTexto(txtCodAlmacen.Text) & "','" & SqlTexto(txtDescripcion.Text) & "','" & SqlTexto(txtPreciVenta.Text) & "','" & 0 & "','" & 0 & "','" & _
            SqlTexto(txtCosto.Text) & "','" & Stat_Loc & "','" & Impu_Loc & "','" & innCod_Suc & "','" & "NA" & "','" & "NA" & "','" & _
            Clas_Loc & "','" & Grup_Loc & "','" & SqlTexto(txtCodMarca.Text) & "','" & "NA" & "','" & "NA" & "','" & Today & "','" & Today & "',NULL,'" & _
            SqlTexto(txtCosto.Text) & "','" & SqlTexto(txtCodProv.Text) & "','" & SqlTexto(txtUbicacion.Text) & "','" & 0 & "','" & 0 & "','" & _
            Vtas_Loc & "','" & Comp_Loc & "','" & SqlTexto(txtCodAlter.Text) & "','" & TimeOfDay & "','" & TimeOfDay & "','" & _
            Cond_Loc & "','" & TpoInvOp & "','" & TpoCanVt & "','" & TpoDscto & "', NULL,'" & Factor & "','" & _
            SqlTexto(txtPreciMinimo.Text) & "','" & SqlTexto(txtPreciOferta.Text) & "','" & SqlTexto(txtPreciMaximo.Text) & "')")
            ' Types 1 to 6 and 8 each record the new code in their own CONTROL column for the
            ' branch. Type 7 and other types update nothing.
            If Prod_Loc = 1 Then
                Cn.Execute("Update CONTROL set ULT_LSOL = '" & SqlTexto(txtCodArticulo.Text) & "' Where COD_SUC = '" & innCod_Suc & "'")
            End If
            If Prod_Loc = 2 Then
                Cn.Execute("Update CONTROL set ULT_MONTU = '" & SqlTexto(txtCodArticulo.Text) & "' Where COD_SUC = '" & innCod_Suc & "'")
            End If
            If Prod_Loc = 3 Then
                Cn.Execute("Update CONTROL set ULT_CRIST = '" & SqlTexto(txtCodArticulo.Text) & "' Where COD_SUC = '" & innCod_Suc & "'")
            End If
            If Prod_Loc = 4 Then
                Cn.Execute("Update CONTROL set ULT_LCONT = '" & SqlTexto(txtCodArticulo.Text) & "' Where COD_SUC = '" & innCod_Suc & "'")
            End If
            If Prod_Loc = 5 Then
                Cn.Execute("Update CONTROL set ULT_LIQUI = '" & SqlTexto(txtCodArticulo.Text) & "' Where COD_SUC = '" & innCod_Suc & "'")
            End If
            If Prod_Loc = 6 Then
                Cn.Execute("Update CONTROL set ULT_MISCE = '" & SqlTexto(txtCodArticulo.Text) & "' Where COD_SUC = '" & innCod_Suc & "'")
            End If
            If Prod_Loc = 8 Then
                Cn.Execute("Update CONTROL set ULT_CARGO = '" & SqlTexto(txtCodArticulo.Text) & "' Where COD_SUC = '" & innCod_Suc & "'")
            End If
        ElseIf RsAlma.EOF = False Then 'Actuliza Producto
            ' Updates descriptive, cost, tax-flag and factor columns and stamps FEC_MOD. Prices,
            ' IMPUESTO and TIPO_PRO are not changed. The row must match both the code and the
            ' warehouse type.
            Cn.Execute("Update PRODUCTO set modelo = '" & SqlTexto(txtUbicacion.Text) & "', " & _
            " COSTO = '" & SqlTexto(txtCosto.Text) & "', Can_Vtas = '" & Convert.ToDouble(TpoCanVt) & "', DESCUENTO = '" & TpoDscto & "'," & _
            " Des_Arti = '" & SqlTexto(txtDescripcion.Text) & "', Status = '" & Stat_Loc & "', Promocion = '" & Cond_Loc & "'," & _
            " Fabri_casa = '" & SqlTexto(txtCodMarca.Text) & "', Cod_Prov = '" & SqlTexto(txtCodProv.Text) & "', Vtas_Grav = '" & Vtas_Loc & "'," & _
            " Comp_Grav = '" & Comp_Loc & "', Cod_Alter = '" & SqlTexto(txtCodAlter.Text) & "', FACTOR = '" & Factor & "', FEC_MOD = '" & Today & "'" & _
            " Where Cod_Arti = '" & SqlTexto(txtCodArticulo.Text) & "' and Tipo_Pro = '" & SqlTexto(txtCodAlmacen.Text) & "'")
        End If
        RsAlma.Close()
        RsAlma = Nothing
        Catch ex As Exception
            ' After an error, both shared recordsets are closed so later queries can open them.
            ' The method exits without clearing, so the entered data stays on screen.
            MessageBox.Show(Err.Description)
            If Rc.State = ObjectStateEnum.adStateOpen Then Rc.Close()
            If Rs.State = ObjectStateEnum.adStateOpen Then Rs.Close()
            Exit Sub
        End Try
        Call Limpiar()
    End Sub

    ''' <summary>
    ''' Requires PrivELI "Y". It deletes the product only if it has no stock, no sales in VENHIS and
    ''' no INVTRA movements, and the user confirms. None of these queries is inside a Try.
    ''' </summary>
    Private Sub btEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btEliminar.Click
        If PrivELI = "Y" Then
            Dim Bnd As Boolean
            Dim RsInv As Recordset
            RsInv = Rs
            ' Matches only rows with Can_Exis above zero, so any row found means stock exists.
            RsInv.Open("Select *From PRODUCTO Where Cod_Arti = '" & SqlTexto(txtCodArticulo.Text) & "' and Tipo_Pro = '" & SqlTexto(txtCodAlmacen.Text) & "' AND Can_Exis > '" & 0 & "'", Cn)
            If RsInv.EOF = False Then
                MsgBox("Codigo con Existencia, No se puede eliminar")
                Bnd = False
            Else
                Bnd = True
            End If
            RsInv.Close()
            RsInv = Nothing
            ' Each later check runs only while Bnd is still True, so the first blocking reason is
            ' the only message shown.
            If Bnd = True Then
                Dim RsVent As Recordset
                RsVent = Rs
                RsVent.Open("Select *From VENHIS Where Cod_Arti = '" & SqlTexto(txtCodArticulo.Text) & "' and Tipo_Pro = '" & SqlTexto(txtCodAlmacen.Text) & "'", Cn)
                If RsVent.EOF = False Then
                    MsgBox("Codigo Asociado a una Venta, No se puede eliminar")
                    Bnd = False
                Else
                    Bnd = True
                End If
                RsVent.Close()
                RsVent = Nothing
            End If
            If Bnd = True Then
                Dim RsTran As Recordset
                RsTran = Rs
                RsTran.Open("Select *From INVTRA Where Cod_Arti = '" & SqlTexto(txtCodArticulo.Text) & "' and Tipo_Pro = '" & SqlTexto(txtCodAlmacen.Text) & "'", Cn)
                If RsTran.EOF = False Then
                    MsgBox("Código con movimiento de inventario, No se puede eliminar")
                    Bnd = False
                Else
                    Bnd = True
                End If
                RsTran.Close()
                RsTran = Nothing
            End If
            ' Each check closes Rs before the next opens, and the delete runs only after an
            ' explicit Yes.
            If Bnd = True Then
                Dim Resultado As DialogResult = MessageBox.Show("Seguro en eliminar registro?", " eliminando producto", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Resultado = DialogResult.Yes Then
                    Cn.Execute("Delete FROM PRODUCTO Where cod_arti = '" & SqlTexto(txtCodArticulo.Text) & "' and Tipo_Pro = '" & SqlTexto(txtCodAlmacen.Text) & "'")
                    Call Limpiar()
                End If
            End If
        ElseIf PrivELI = "N" Then
            ' A PrivELI value other than "Y" or "N" does nothing.
            MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", MsgBoxStyle.Information)
            Call Limpiar()
        End If
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Call Limpiar()
        Close()
    End Sub

    Private Sub cmbStatus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbStatus.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Turns the status text into the one-letter code that btGuarda saves.
    ''' </summary>
    Private Sub cmbStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbStatus.SelectedIndexChanged
        If cmbStatus.Text = "Activo" Then
            Stat_Loc = "A"
        ElseIf cmbStatus.Text = "Retirado" Then
            Stat_Loc = "B"
        ElseIf cmbStatus.Text = "Consignado" Then
            Stat_Loc = "C"
        End If
    End Sub

    Private Sub cmbVtasImp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbVtasImp.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Sets the sales tax flag and type letter, then reads the IMPUESTO for that type from IVA
    ''' through Rc.
    ''' </summary>
    Private Sub cmbVtasImp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbVtasImp.SelectedIndexChanged
        If cmbVtasImp.Text = "Exento" Then
            Vtas_Loc = "N"
            xTpoImp = "E"
        ElseIf cmbVtasImp.Text = "Gravable" Then
            Vtas_Loc = "S"
            xTpoImp = "G"
        ElseIf cmbVtasImp.Text = "Adicional" Then
            Vtas_Loc = "S"
            xTpoImp = "A"
        ElseIf cmbVtasImp.Text = "Reducido" Then
            Vtas_Loc = "S"
            xTpoImp = "R"
        End If
        Dim RsImp As Recordset
        RsImp = Rc
        ' If several IVA rows share the type, the first one returned supplies Impu_Loc. When no
        ' row matches, Impu_Loc keeps its earlier value.
        RsImp.Open("SELECT *FROM IVA WHERE TIPO = '" & xTpoImp & "'", Cn)
        If RsImp.EOF = False Then
            Impu_Loc = RsImp.Fields("IMPUESTO").Value
        End If
        RsImp.Close()
        RsImp = Nothing
    End Sub

    Private Sub cmbCompImp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbCompImp.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Works like the sales combo but sets Comp_Loc. It shares xTpoImp and Impu_Loc, so whichever
    ''' combo changes last decides the saved IMPUESTO.
    ''' </summary>
    Private Sub cmbCompImp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCompImp.SelectedIndexChanged
        If cmbCompImp.Text = "Exento" Then
            Comp_Loc = "N"
            xTpoImp = "E"
        ElseIf cmbCompImp.Text = "Gravable" Then
            Comp_Loc = "S"
            xTpoImp = "G"
        ElseIf cmbCompImp.Text = "Adicional" Then
            Comp_Loc = "S"
            xTpoImp = "A"
        ElseIf cmbCompImp.Text = "Reducido" Then
            Comp_Loc = "S"
            xTpoImp = "R"
        End If
        Dim Rsimp As Recordset
        Rsimp = Rc
        Rsimp.Open("SELECT *FROM IVA WHERE TIPO = '" & xTpoImp & "'", Cn)
        If Rsimp.EOF = False Then
            Impu_Loc = Rsimp.Fields("IMPUESTO").Value
        End If
        Rsimp.Close()
        Rsimp = Nothing
    End Sub

    Private Sub cmbCondicion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbCondicion.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Turns the price condition into N, P, O or M for PROMOCION. Other text leaves Cond_Loc
    ''' unchanged.
    ''' </summary>
    Private Sub cmbCondicion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCondicion.SelectedIndexChanged
        If cmbCondicion.Text = "Precio Normal" Then
            Cond_Loc = "N"
        ElseIf cmbCondicion.Text = "Precio Mínimo" Then
            Cond_Loc = "P"
        ElseIf cmbCondicion.Text = "Precio Oferta" Then
            Cond_Loc = "O"
        ElseIf cmbCondicion.Text = "Precio Máximo" Then
            Cond_Loc = "M"
        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged is raised both when the button becomes checked and when it is unchecked, so
    ''' the lookup runs in both cases.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Call BusProv()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Call BusAlmacen()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Call BusInv()
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Call BusMarca()
    End Sub

    ''' <summary>
    ''' Filters the key with func.SoloNumeros, then on Enter opens the supplier search when the box
    ''' is empty or looks up the typed code.
    ''' </summary>
    Private Sub txtCodProv_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodProv.KeyPress
        func.SoloNumeros(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' FormAct is set to 32 before either path runs.
            FormAct = 32
            If txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else
                Call BusProv()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows or clears the required-field error icon that btGuarda's message refers to. The same
    ''' pattern repeats for warehouse, article, brand and description.
    ''' </summary>
    Private Sub txtCodProv_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodProv.Validated
        Try
            If DirectCast(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(DirectCast(sender, Control), "")
            Else
                Me.erroricono.SetError(DirectCast(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(DirectCast(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Enter either opens the warehouse search modally or runs BusAlmacen, which may also propose
    ''' an article code.
    ''' </summary>
    Private Sub txtCodAlmacen_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodAlmacen.KeyPress
        func.SoloNumeros(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            FormAct = 32
            If txtCodAlmacen.Text = Nothing Then
                frmConsAlmacenInv.ShowDialog()
            Else
                Call BusAlmacen()
            End If
        End If
    End Sub

    Private Sub txtCodAlmacen_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodAlmacen.Validated
        Try
            If DirectCast(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(DirectCast(sender, Control), "")
            Else
                Me.erroricono.SetError(DirectCast(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(DirectCast(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Enter with an empty box opens the article search with Show, not ShowDialog, so this handler
    ''' returns at once. Otherwise the typed code is loaded with BusInv.
    ''' </summary>
    Private Sub txtCodArticulo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodArticulo.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            FormAct = 32
            If txtCodArticulo.Text = Nothing Then
                frmconsultaInv.Show()
            Else
                Call BusInv()
            End If
        End If
    End Sub

    Private Sub txtCodArticulo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodArticulo.Validated
        Try
            If DirectCast(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(DirectCast(sender, Control), "")
            Else
                Me.erroricono.SetError(DirectCast(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(DirectCast(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' func.enter runs after the Enter check here, while the other boxes call it first.
    ''' </summary>
    Private Sub txtCodMarca_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodMarca.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            FormAct = 32
            If txtCodMarca.Text = Nothing Then
                frmConsMarcasInv.ShowDialog()
            Else
                Call BusMarca()
            End If
        End If
        func.enter(e)
    End Sub

    Private Sub txtCodMarca_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodMarca.Validated
        Try
            If DirectCast(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(DirectCast(sender, Control), "")
            Else
                Me.erroricono.SetError(DirectCast(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(DirectCast(sender, Control), Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Enter passes the cost through CalPrecio and then recomputes all four prices from the factor.
    ''' </summary>
    Private Sub txtCosto_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCosto.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCosto.Text = CalPrecio(txtCosto.Text)
            Call Calcular()
        End If
    End Sub

    Private Sub txtDescripcion_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtDescripcion.KeyPress
        func.enter(e)
    End Sub

    Private Sub txtCodAlter_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodAlter.KeyPress
        func.enter(e)
    End Sub

    ''' <summary>
    ''' Enter in a price box only passes the cost through CalPrecio. The typed price itself is not
    ''' recalculated.
    ''' </summary>
    Private Sub txtPreciVenta_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPreciVenta.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCosto.Text = CalPrecio(txtCosto.Text)
        End If
    End Sub

    Private Sub txtPreciMinimo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPreciMinimo.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCosto.Text = CalPrecio(txtCosto.Text)
        End If
    End Sub

    Private Sub txtPreciOferta_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPreciOferta.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCosto.Text = CalPrecio(txtCosto.Text)
        End If
    End Sub

    Private Sub txtPreciMaximo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPreciMaximo.KeyPress
        func.soloPrecio(e)
        func.enter(e)
        If e.KeyChar = ChrW(Keys.Enter) Then
            txtCosto.Text = CalPrecio(txtCosto.Text)
        End If
    End Sub

    Private Sub txtCodArticulo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodArticulo.TextChanged
    End Sub

    Private Sub txtCosto_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCosto.TextChanged
    End Sub

    Private Sub txtCodMarca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodMarca.TextChanged
    End Sub

    Private Sub txtDescripcion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescripcion.TextChanged
    End Sub

    Private Sub txtDescripcion_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescripcion.Validated
        Try
            If DirectCast(sender, TextBox).Text.Length > 0 Then
                Me.erroricono.SetError(DirectCast(sender, Control), "")
            Else
                Me.erroricono.SetError(DirectCast(sender, Control), "Este datos es obligatorio")
            End If
        Catch ex As Exception
            Me.erroricono.SetError(DirectCast(sender, Control), Err.Description)
        End Try
    End Sub

    Private Sub txtCodAlmacen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodAlmacen.TextChanged

    End Sub
End Class
