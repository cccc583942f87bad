' Event handlers and a provider lookup for a form with a provider code, currency and product-type
' combos, and an item grid. Every query goes through the shared recordset Rs on connection Cn, so
' each open is closed before the next one. Loading clears the form, then fills the currency list
' and the module-level currency variables, then the product types. Keyboard shortcuts route to
' clearing, voiding, saving and a provider dialog. The same FormAct value, 22, is set before the
' provider dialog opens and before an item lookup from the grid.
Partial Public Class frmCompServicios
    Inherits System.Windows.Forms.Form

    Public Sub BusProv()
        If Len(txtCodProv.Text) = 5 Then txtCodProv.Text = txtCodProv.Text
        ' The checks run in order, so only one pads a code. Once padded to five characters, later
        ' lengths no longer match. For example "12" becomes "00012". Empty codes and codes longer
        ' than five stay as typed.
        If Len(txtCodProv.Text) = 4 Then txtCodProv.Text = "0" & txtCodProv.Text
        If Len(txtCodProv.Text) = 3 Then txtCodProv.Text = "00" & txtCodProv.Text
        If Len(txtCodProv.Text) = 2 Then txtCodProv.Text = "000" & txtCodProv.Text
        If Len(txtCodProv.Text) = 1 Then txtCodProv.Text = "0000" & txtCodProv.Text

        Try
            ' Quotes are doubled so the code can sit inside a SQL string literal.
            Rs.Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & Replace(txtCodProv.Text, "'", "''") & "'", Cn)
            If Not Rs.EOF Then
                If Not IsDBNull(Rs.Fields("NOM_PROV").Value) Then txtProveedor.Text = Rs.Fields("NOM_PROV").Value
                ' A found provider locks the code box. A missing one leaves it editable for
                ' another try.
                txtCodProv.Enabled = False
            ElseIf Rs.EOF Then
                MsgBox("No existe proveedor", vbInformation)
                txtCodProv.Enabled = True
            End If
            Rs.Close()
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub frmCompServicios_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Try
            If e.KeyCode = Keys.Escape Then
                Me.Close()
            ElseIf e.KeyCode = Keys.F2 Then
                Limpiar()
            ElseIf e.KeyCode = Keys.F3 Then
                With frmProveedor
                    FormAct = 22
                    .ShowDialog()
                End With
            ElseIf e.KeyCode = Keys.F9 Then
                Anular()
            ElseIf e.KeyCode = Keys.F12 Then
                Guardar()
            ElseIf e.KeyCode = Keys.Delete AndAlso Not DataGridView1.IsCurrentCellInEditMode Then
                DataGridView1.Rows.Remove(DataGridView1.CurrentRow)
                CalTotaliza()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub frmCompServicios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Dim x As String = Nothing

        Limpiar()

        Try
            ' rs1 and rs3 refer to the same object as Rs. That is why rs1 is closed before rs3
            ' opens it again.
            Dim rs1 As ADODB.Recordset = Rs
            rs1.Open("Select *from SUMON", Cn)
            While Not rs1.EOF
                cmbMoneda.Items.Add(rs1.Fields("TIP_MONEDA").Value)
                ' If several rows have a non-null MONEDA_LOCAL, the last one read sets the
                ' selected text and the currency variables.
                If Not IsDBNull(rs1.Fields("MONEDA_LOCAL").Value) Then
                    cmbMoneda.Text = rs1.Fields("TIP_MONEDA").Value
                    xCodDivisa = rs1.Fields("CODIGO").Value
                    xTipoMenda = rs1.Fields("MONEDA_LOCAL").Value
                    xSimbolo = rs1.Fields("SIMBOLO").Value
                    xTasaVigen = 0
                End If
                ' If several rows qualify, the last one read gives the predominant currency code.
                If Not IsDBNull(rs1.Fields("MONEDA_PREDO").Value) Then xCodDiviPredo = rs1.Fields("CODIGO").Value
                rs1.MoveNext()
            End While
            rs1.Close() : rs1 = Nothing

            Mostrar_Tasa()

            Dim rs3 As ADODB.Recordset = Rs
            ' The filter returns only product type 9, and that row becomes the selected entry.
            rs3.Open("SELECT *FROM TIPOPRO WHERE STATUS = 'S' and TIPO_PRO = '" & 9 & "' ORDER BY TIPO_PRO ASC", Cn)
            While Not rs3.EOF
                If Not IsDBNull(rs3.Fields("DESCRIPCIO").Value) Then
                    cmbTipoProducto.Items.Add(rs3.Fields("DESCRIPCIO").Value)
                    If rs3.Fields("TIPO_PRO").Value = 9 Then
                        cmbTipoProducto.Text = rs3.Fields("DESCRIPCIO").Value
                        ActPanel5 = False
                    End If
                    If rs3.Fields("TIPO_PRO").Value = 2 Then
                        ActPanel5 = True
                    End If
                End If
                rs3.MoveNext()
            End While
            rs3.Close() : rs3 = Nothing

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        Dim FilaActual As Integer
        Dim ColumActual As Integer

        Dim dgCellCell As DataGridViewCell
        dgCellCell = DataGridView1.CurrentCell
        ColumActual = dgCellCell.ColumnIndex
        FilaActual = dgCellCell.RowIndex
        FormAct = 22

        ' Only clicks in the second column, index 1, start an item lookup.
        If ColumActual = 1 Then
            BusInv()
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim keyPressed As TextBox
        keyPressed = e.Control

        ' The grid reuses editing controls, so the casing is set on every edit. Column 0 is
        ' uppercased and other columns are reset to Normal. The cast assumes every editor is a
        ' TextBox.
        If DataGridView1.CurrentCellAddress.X = 0 Then
            keyPressed.CharacterCasing = CharacterCasing.Upper
        Else
            keyPressed.CharacterCasing = CharacterCasing.Normal
        End If
    End Sub
End Class
