' Handles the buttons, check boxes and keys of the system configuration form. Everything goes
' through the shared ADO connection Cn and recordsets Rs and Rc. The Save button checks the fiscal
' credit-note range and the enabled panels, then writes the branch counters into CONTROL. It can
' also reset document registration dates for the day after the last close, calls each Gestion
' routine in order, and logs an AUDITORIA row. Panel6 and Panel7 are enabled by the backup and
' cloud check boxes, and that decides which fields Save requires.
Imports ADODB
Imports System.Data.SqlClient
Imports System.IO

Imports System.Data.OleDb


Partial Public Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

#Region "Declaracion de Variables"

#End Region

#Region "Botones, E-ventos"

    ''' <summary>
    ''' Imports the branch from the first CONTROL row as a new company, unless GEMPRESA already has
    ''' that branch code. The flag stays True when CONTROL is empty or the branch exists, and then
    ''' the existing company 00001 is loaded through BusEmpresa instead of being prefilled.
    ''' </summary>
    Private Sub btImporEmpr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImporEmpr.Click
        Dim xFlagImporSucus = True
        Rs.Open("Select *FROM CONTROL", Cn)

        If Not Rs.EOF Then
            ' The branch code is put in the text box first, so the text box can serve as the
            ' "still importable" marker further down.
            txtInnCod_Suc.Text = Rs.Fields("Cod_suc").Value
            '-----Verifico si la sucursal existe en la tabla de Empresas
            Rc.Open("Select *FROM GEMPRESA Where COD_Suc = '" & Replace(txtInnCod_Suc.Text, "'", "''") & "'", Cn)
            If Not Rc.EOF Then
                MsgBox("Sucursal Importada o Creada con Anterioridad", vbInformation)
                ' Clearing the code makes the import block below skip, and the flag stays True.
                txtInnCod_Suc.Text = Nothing
                xFlagImporSucus = True
            End If
            Rc.Close()
            '-----Fin de verificacion
            '-----Si la sucursal no existe hago el proceso de inportacion de datos
            If Not txtInnCod_Suc.Text = Nothing Then
                ' Both code fields are locked so the imported data stays tied to the branch read
                ' from CONTROL.
                txtCod_Empresa.Enabled = False
                txtInnCod_Suc.Enabled = False
                txtRazonSocial.Text = Rs.Fields("Nom_Suc").Value
                txtRif.Text = Rs.Fields("Rif_Suc").Value
                txtTeleLocal.Text = Rs.Fields("TLF_Suc").Value
                RichTextBox2.Text = Rs.Fields("Dir_Suc").Value
                xFlagImporSucus = False
            End If
            ' Whichever branch ran, the box ends up showing the logged-in branch code again, not
            ' the one read from CONTROL.
            txtInnCod_Suc.Text = innCod_Suc
        End If
        Rs.Close()

        ' The company code is always set to 00001 here, whether the data was imported or not.
        txtCod_Empresa.Text = "00001"
        If xFlagImporSucus = True Then
            Call BusEmpresa()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the company whose code is in txtCod_Empresa, after a confirmation prompt. Company
    ''' 00001 is protected, and the delete needs the PrivELI privilege.
    ''' </summary>
    Private Sub btSuprEmpr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSuprEmpr.Click
        If xCod_Tit = "00001" Then
            MsgBox("Esta registro no puede ser eliminado", vbCritical)
            Return
        End If

        ' Only "Y" allows deletion and only "N" shows the denial message. Any other PrivELI value
        ' does nothing at all.
        If PrivELI = "Y" Then
            Dim rpta3 As DialogResult
            rpta3 = MessageBox.Show("Realmente desea eliminar el registro?", " Eliminando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If rpta3 = DialogResult.Yes Then
                Cn.Execute("Delete FROM GEMPRESA Where COD_EMP = '" & Replace(Me.txtCod_Empresa.Text, "'", "''") & "'")
                MsgBox("Registro eliminado satisfactoriamente")
                ' Resets the form after the delete so the removed company's data is no longer
                ' shown.
                Call rBtNuevo()
            End If
        Else
            If PrivELI = "N" Then
                MsgBox("Acción denegada, usuario sin privilegio, comuníquese con el administrador del sistema...", vbInformation)
            End If
        End If
    End Sub

    Private Sub btNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNuevo.Click
        Call rBtNuevo()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub

    Private Sub btGuarda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btGuarda.Click
        ' ValidVariables runs before anything else, so every check and update below uses the
        ' values it leaves in the shared variables.
        Call ValidVariables()

        Try
            '----------Verificar la configuracion fiscal establecida para controlar el rango de numeracion de los cadabre de facturas
            Rs.Open("Select *from CONFIGFISCAL", , CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not Rs.EOF Then
                Dim xDesdeCreA As Integer = Rs.Fields("control_desde").Value
                Dim xHastaCreA As Integer = Rs.Fields("control_hasta").Value
                If xDesdeCreA > xUltNroCrA Or xHastaCreA < xUltNroCrA Then
                    MsgBox("Fuera del rango establecido")
                    ' The recordset is closed before the early return so the shared Rs can be
                    ' opened again later.
                    Rs.Close()
                    Return
                End If
            End If
            Rs.Close()
        Catch ex As Exception
            ' Any error while reading the fiscal range skips the range check, and the save carries
            ' on.
            If Rs.State = ADODB.ObjectStateEnum.adStateOpen Then Rs.Close()
        End Try

        ' Panel6 is enabled only while the backup check box is ticked, so a backup path is
        ' required only then.
        If Me.Panel6.Enabled = True Then
            If Me.txtRutaBackup.Text = Nothing Then
                MsgBox("Debe asignar ruta para el respaldo automático", vbInformation)
                Return
            End If
        End If

        ' Panel7 is enabled only while the cloud check box is ticked. Protocol and domain are both
        ' required before saving.
        If Me.Panel7.Enabled = True Then
            If Me.cmbProtocolSecurity.Text = Nothing Then
                MsgBox("Debe asignar protocolo de seguridad", vbInformation)
                Return
            End If
            If Me.txtDominioUrl.Text = Nothing Then
                MsgBox("Debe asignar dominio de acceso", vbInformation)
                Return
            End If
        End If

        '*************** Proceso de Actualizacion de Datos  *************************
        Dim rpta As DialogResult
        rpta = MessageBox.Show("Seguro de Modificar el Registro?", " Actualizando registro", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If rpta = DialogResult.Yes Then

            Try
                sPVPFactor = sPVPFactor

                ' All counters are written to the CONTROL row of the logged-in branch. If this
                ' fails, the error is shown but the rest of the save still runs.
                Cn.Execute("Update CONTROL set  Dir_Suc = '" & Replace(RichTextBox1.Text, "'", "''") & "', TLF_Suc = '" & Replace(txtTele1.Text, "'", "''") & "', Tlf_Suc1 = '" & Replace(txtTele2.Text, "'", "''") & "', Ult_Fact = '" & xUltNroFac & "', Ult_Abon = '" & xUltNroAbo & "', Ult_orden = '" & xUltNroPed & "', Ult_Creabo = '" & xUltNroCrA & "', Ult_Cred = '" & xUltNroCrF & "', Ult_N_Rece = '" & xUltNroRec & "', Ult_Ajuste = '" & xUltNroAju & "', Ult_N_Pedi = '" & xUltNroEnt & "', Nro_Dev = '" & xUltNroDev & "', Nro_Sal = '" & xUltNroSal & "', ULT_PRESU = '" & xUltNroPre & "', Ult_N_Env = '" & xUltNroNot & "', ID = '" & xUltNroNid & "', ULT_CLIENTE = '" & xUltNroCli & "', VEN_NC = '" & xDiasVeCre & "', FEC_CIER = '" & xUltFecDia & "' Where Cod_Suc = '" & innCod_Suc & "'")
            Catch ex As Exception
                MessageBox.Show(Err.Description)
            End Try
            '***************Si el check de Cierre diario esta activo. Actualizar los documentos a no registrados ***************

            If xActCierreDia = True Then
                Try
                    ' The close date is moved forward one day before the resets, so the documents
                    ' cleared are the ones dated the day after the stored close. FEC_CIER was
                    ' already written with the earlier value.
                    xUltFecDia = xUltFecDia.AddDays(1)

                    ' Each update compares the date as a short-date string. They share one Try, so
                    ' the first failure skips all later tables.
                    Cn.Execute("Update AJUSTE set FECHREG = null Where FECHA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update HIDEV_0 set FECHREG = null  Where FEC_DEV = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update NCPED set FECHREG = null Where FEC_NOTA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update NCPEDC set FECHREG = null Where FEC_NOTA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update NCPEDS set FECHREG = null Where FEC_NOTA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update PAGOS set FECHREG = null Where FEC_PAGO = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update SALIDA set FECHREG = null Where FEC_DOC = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update SIPED set FECHREG = null Where FECHA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update SIPEDS set FECHREG = null Where FECHA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update SIPEDC set FECHREG = null Where FECHA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update SUCONNOC set FECHREG = null Where FECHA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update SUFAC set FECHREG = null Where FEC_FAC = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update SUNOC set FECHREG = null Where FEC_NOTA = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update SUORD set FECHREG = null Where FEC_ORDEN = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")
                    Cn.Execute("Update cuadremoneda_1 set FECHREG = null Where dia_cierre = '" & FormatDateTime(xUltFecDia, DateFormat.ShortDate) & "'")

                Catch ex As Exception
                    MessageBox.Show(Err.Description)
                End Try
            End If

            ' Each configuration area is saved in this fixed order. The company record is saved
            ' only when a company code is present.
            Call GestionOperativo()
            Call GestionTaller()
            Call GestionMoneda()
            Call GestionPrecio()
            Call GestionImpuesto()
            Call GestionFactor()
            Call GestionRetencion()
            Call GestionAgenteIGTF()
            Call GestionTotalizaIGTF()
            If Not Me.txtCod_Empresa.Text = Nothing Then
                Call GestionEmpresa()
            End If
            Call GestionConfgFactura()
            Call GestionCloud()

            ' An audit row records the form caption, the current date and time, and the user as
            ' code-name. The numeric fields are left null.
            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Me.Text & "','Utilidades',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & innCod_Usu & "-" & innNom_Usu & "')")
            MsgBox("Actualización finalizada", vbInformation)
        End If

    End Sub

    ''' <summary>
    ''' Takes over the Enter key while DataGridView1 has focus or is editing, and every other key
    ''' goes to the default handling. Returning True makes the grid skip its own Enter behaviour,
    ''' even after an error.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Dim dgv_celdadgv As DataGridViewCell
        Dim Col As Integer
        Dim Row As Integer

        Try


            With Me.DataGridView1
                ' The selection mode is reset on every key press handled by the form.
                .SelectionMode = DataGridViewSelectionMode.RowHeaderSelect
                If Not (.Focused OrElse .IsCurrentCellInEditMode = True) Then Return MyBase.ProcessCmdKey(msg, keyData)
                '*****Si se presiona una tecla diferente a Enter
                If Not keyData = Keys.Enter Then Return MyBase.ProcessCmdKey(msg, keyData)

                dgv_celdadgv = Me.DataGridView1.CurrentCell
                Col = dgv_celdadgv.ColumnIndex
                Row = dgv_celdadgv.RowIndex

                ' Enter moves only within column 2. In any other column the current cell is set to
                ' itself, so the selection stays where it is.
                If Col = 2 Then
                    ' Changing the current cell first ends the edit, so the edited value is
                    ' committed before it is read on the next line. After the last row the move
                    ' wraps to row 2, not row 0.
                    dgv_celdadgv = Me.DataGridView1.Rows(If(Row = Me.DataGridView1.Rows.Count - 1, 2, Row + 1)).Cells(2)
                    Me.DataGridView1.CurrentCell = dgv_celdadgv
                    Dim xValor As String = Convert.ToString(Me.DataGridView1.Rows(Row).Cells(Col).Value)
                    ' The % is removed and then added back only for codes 17 to 21. For example, a
                    ' typed 12 or 12% both become 12%, while other rows keep the value without %.
                    xValor = Replace(xValor, "%", Nothing)
                    If Me.DataGridView1.Rows(Row).Cells(0).Value = "17" Then Me.DataGridView1.Rows(Row).Cells(2).Value = xValor & "%"
                    If Me.DataGridView1.Rows(Row).Cells(0).Value = "18" Then Me.DataGridView1.Rows(Row).Cells(2).Value = xValor & "%"
                    If Me.DataGridView1.Rows(Row).Cells(0).Value = "19" Then Me.DataGridView1.Rows(Row).Cells(2).Value = xValor & "%"
                    If Me.DataGridView1.Rows(Row).Cells(0).Value = "20" Then Me.DataGridView1.Rows(Row).Cells(2).Value = xValor & "%"
                    If Me.DataGridView1.Rows(Row).Cells(0).Value = "21" Then Me.DataGridView1.Rows(Row).Cells(2).Value = xValor & "%"

                    ' The same target cell is worked out again because dgv_celdadgv is assigned
                    ' again below.
                    If Row = Me.DataGridView1.Rows.Count - 1 Then
                        dgv_celdadgv = Me.DataGridView1.Rows(2).Cells(2)
                    Else
                        dgv_celdadgv = Me.DataGridView1.Rows(Row + 1).Cells(2)
                    End If

                End If
                Me.DataGridView1.CurrentCell = dgv_celdadgv
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return True

    End Function


    Private Sub cmbTpoPapel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTpoPapel.SelectedIndexChanged
        ' Only Carta and Oficio change the size label. Any other paper type leaves the previous
        ' text in place.
        If cmbTpoPapel.Text = "Carta" Then
            lblZisePapel.Text = "8.5 x 11 Pulgadas"
        ElseIf cmbTpoPapel.Text = "Oficio" Then
            lblZisePapel.Text = "8.5 x 14 Pulgadas"
        End If
    End Sub


    Private Sub txtMarIzq_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarIzq.KeyPress
        ' Filtering of what can be typed into the margin boxes is left to func.SoloNumeros.
        func.SoloNumeros(e)
    End Sub

    Private Sub txtMarDer_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarDer.KeyPress
        func.SoloNumeros(e)
    End Sub

    Private Sub txtMarSup_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarSup.KeyPress
        func.SoloNumeros(e)
    End Sub

    Private Sub txtMarInf_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMarInf.KeyPress
        func.SoloNumeros(e)
    End Sub

    Private Sub txtCod_Empresa_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCod_Empresa.KeyPress
        func.SoloNumeros(e)
        ' After the shared key routines run, Enter looks up the company with the typed code.
        func.enter(e)
        If e.KeyChar = Chr(13) Then '*****Si se presiona Enter
            Call BusEmpresa()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With Me.FolderBrowserDialog1
            ' The dialog always starts at the C drive root. Cancelling leaves the current path as
            ' it was.
            .SelectedPath = "C:\"
            If .ShowDialog() = DialogResult.OK Then
                Me.txtRutaBackup.Text = .SelectedPath
            End If
        End With
    End Sub


    ''' <summary>
    ''' stBackup holds 1 or 0 to match the check box. Toggling Panel6 also decides whether Save asks
    ''' for the backup path.
    ''' </summary>
    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = True Then
            stBackup = 1
            Me.Panel6.Enabled = True
        ElseIf CheckBox1.Checked = False Then
            stBackup = 0
            Me.Panel6.Enabled = False
        End If
    End Sub


    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' The handler runs on both check and uncheck without testing Checked. stPrograma keeps
        ' whatever value the last handler in the group wrote.
        stPrograma = "diario"
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        stPrograma = "semanal"
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        stPrograma = "quincenal"
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        stPrograma = "mensual"
    End Sub

    Private Sub ckbBrimetiaCloud_Click(sender As Object, e As EventArgs) Handles ckbBrimetiaCloud.Click
        If ckbBrimetiaCloud.Checked = True Then
            Me.Panel7.Enabled = True

        ElseIf ckbBrimetiaCloud.Checked = False Then
            ' Unticking clears protocol, domain and SSL before Panel7 is disabled. Save then skips
            ' the cloud checks and the old values are not kept.
            Me.cmbProtocolSecurity.Text = Nothing
            Me.txtDominioUrl.Text = Nothing
            Me.ckbSSLTS.Checked = False
            Me.Panel7.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tests that the cloud address answers. The address is the protocol text followed directly by
    ''' the domain text, with no separator added.
    ''' </summary>
    Private Sub btURL_Click(sender As Object, e As EventArgs) Handles btURL.Click
        Dim cookieJar As New System.Net.CookieContainer
        Dim mRequest As System.Net.HttpWebRequest
        Dim mReader As System.IO.StreamReader
        Dim mHeader, mSource As String
        Try
            If xUrlSecurity = 1 Then
                ' This sets TLS 1.2 for the whole process through ServicePointManager, so later
                ' web requests use it too.
                System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            End If

            ' For a scheme that is not HTTP, TryCast gives Nothing. The next line then throws, and
            ' the Catch shows the error.
            mRequest = TryCast(System.Net.WebRequest.Create(Me.cmbProtocolSecurity.Text & Me.txtDominioUrl.Text), System.Net.HttpWebRequest)
            mRequest.CookieContainer = cookieJar
            ' Ingresa el tipo de navegador que usaras para acceder 
            mRequest.UserAgent = "Mozilla/4.0 (compatible; MSIE 4.01; Windows CE; Smartphone; 176x220)"
            ' GetResponse throws for error status codes and unreachable hosts. Only a successful
            ' response reaches the success message.
            mReader = New System.IO.StreamReader(mRequest.GetResponse.GetResponseStream())
            mHeader = mReader.ReadToEnd
            mSource = mReader.ReadToEnd
            mReader.Close()
            MsgBox("Url Encontrado... Conexion establecida satisfactoriamente", MsgBoxStyle.Information)
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

#End Region

End Class
