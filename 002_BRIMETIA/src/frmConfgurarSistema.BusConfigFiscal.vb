' Loads the system configuration form from the database and prepares it for a new company.
' BusConfigFiscal fills the current branch's print settings for four layouts (orientation, paper
' type and margins), its header lines, its logo and its backup schedule from CONFIGFISCAL and
' DBBACKUP. BusEmpresa loads a company by its five-digit code and hands off to rBtNuevo when no
' row exists, and rBtNuevo clears the fields and proposes the next free code. Every query uses the
' shared connection Cn and the shared recordsets Rs and Rc, and each recordset is closed before it
' is opened again. Company "00001" is handled apart: only it shows the logo controls, and its name
' and RIF stay locked.
Partial Public Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

    Public Sub BusConfigFiscal()
        Dim VerLogo As Boolean
        Dim stImagen As Image
        Dim stLogo As String = Nothing
        VerLogo = True

        'Set la configuracion de orientacion de papel
        Me.rdVertical.Checked = True
        ' These defaults remain for any layout whose CONFIGFISCAL value is null or unexpected, and
        ' for every field when the branch has no row.
        Me.rdVerticalN.Checked = True
        Me.rdVerticalP.Checked = True
        Me.rdVerticalA.Checked = True
        'Set el tipo de papel
        Me.cmbTpoPapel.Text = "Carta"
        Me.cmbTpoPapelN.Text = "Carta"
        Me.cmbTpoPapelP.Text = "Carta"
        Me.cmbTpoPapelA.Text = "Carta"
        'Set los margenes
        Me.txtMarIzq.Text = 0
        Me.txtMarDer.Text = 0
        Me.txtMarSup.Text = 0
        Me.txtMarInf.Text = 0

        Me.txtMarIzqN.Text = 0
        Me.txtMarDerN.Text = 0
        Me.txtMarSupN.Text = 0
        Me.txtMarInfN.Text = 0

        Me.txtMarIzqP.Text = 0
        Me.txtMarDerP.Text = 0
        Me.txtMarSupP.Text = 0
        Me.txtMarInfP.Text = 0

        Me.txtMarIzqA.Text = 0
        Me.txtMarDerA.Text = 0
        Me.txtMarSupA.Text = 0
        Me.txtMarInfA.Text = 0

        'Busca backup
        stBackup = 0
        ' The backup controls start unchecked, on the daily schedule, with the panel disabled and
        ' both dates set to today; they stay that way unless stBackup reads as 1.
        Me.CheckBox1.Checked = False
        Me.RadioButton1.Checked = True
        Panel6.Enabled = False
        Me.DateTimePicker1.Value = Today
        Me.DateTimePicker2.Value = Today

        Try
            With Rs
                ' This reads stBackup from the current branch's row. The value is checked again
                ' further down.
                .Open("SELECT stBackup FROM CONFIGFISCAL WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
                ' When the branch has no row, stBackup keeps the 0 set above.
                If Not .EOF Then
                    If Not IsDBNull(.Fields("stBackup").Value) Then
                        stBackup = .Fields("stBackup").Value
                    End If

                    ' Only 0 and 1 are handled; any other stored value leaves the defaults
                    ' untouched.
                    If stBackup = 0 Then
                        CheckBox1.Checked = False
                        Panel6.Enabled = False
                    ElseIf stBackup = 1 Then
                        CheckBox1.Checked = True
                        Panel6.Enabled = True

                        With Rc
                            ' Rc is used here because Rs is still open on the CONFIGFISCAL row.
                            .Open("SELECT *FROM DBBACKUP WHERE COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
                            If Not .EOF Then
                                Me.txtRutaBackup.Text = .Fields("DIR_BACKUP").Value
                                Me.DateTimePicker1.Value = .Fields("FEC_INI_PROGRAMA").Value
                                Me.DateTimePicker2.Value = .Fields("FEC_BACKUP").Value
                                ' stPrograma is not reset in this method, so when DBBACKUP has no
                                ' row it keeps its earlier value and the radio button below
                                ' follows that value.
                                stPrograma = .Fields("PROGRAMA").Value
                            End If
                            .Close()
                        End With

                        ' The match is exact and lowercase; any other text keeps RadioButton1, set
                        ' as the default above.
                        If stPrograma = "diario" Then
                            Me.RadioButton1.Checked = True
                        ElseIf stPrograma = "semanal" Then
                            Me.RadioButton2.Checked = True
                        ElseIf stPrograma = "quincenal" Then
                            Me.RadioButton3.Checked = True
                        ElseIf stPrograma = "mensual" Then
                            Me.RadioButton4.Checked = True
                        End If
                    End If
                End If

                .Close()
            End With
        Catch ex As Exception
            ' Whichever recordset was left open is closed here, because ADO will not Open a
            ' recordset that is already open and the next Try reopens Rs.
            If Rc IsNot Nothing AndAlso Rc.State <> ADODB.ObjectStateEnum.adStateClosed Then Rc.Close()
            If Rs IsNot Nothing AndAlso Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            Dim faltaColumna As Boolean = False
            Try
                ' WHERE 1 = 0 returns no rows, so this statement can only fail on the column or
                ' table itself. Any other error from the Try above skips the schema change.
                Cn.Execute("SELECT stBackup FROM CONFIGFISCAL WHERE 1 = 0")
            Catch exCol As Exception
                faltaColumna = True
            End Try
            If faltaColumna Then
                ' When the stBackup column is missing, these statements add stBackup, empty
                ' DBBACKUP, add two columns and drop COD_USU.
                Cn.Execute("Alter Table CONFIGFISCAL add stBackup float")
                Cn.Execute("Truncate table DBBACKUP")
                Cn.Execute("Alter Table DBBACKUP add FEC_INI_PROGRAMA smalldatetime")
                Cn.Execute("Alter Table DBBACKUP add PROGRAMA NVARCHAR(10)")
                Cn.Execute("Alter Table DBBACKUP DROP COLUMN COD_USU")
            End If
        End Try

        'Busca configuracion diseño
        Try
            With Rs
                ' The same branch row is read again, this time with all its columns.
                .Open("SELECT *FROM CONFIGFISCAL where COD_SUC = '" & Replace(innCod_Suc, "'", "''") & "'", Cn)
                If Not .EOF Then
                    ' Each of the four layouts follows the same rule: "V" selects vertical, "H"
                    ' selects horizontal, and any other value keeps the vertical default.
                    If .Fields("FORMA_PAPEL").Value = "V" Then
                        Me.rdVertical.Checked = True
                    ElseIf .Fields("FORMA_PAPEL").Value = "H" Then
                        Me.rdHorizontal.Checked = True
                    End If

                    If .Fields("FORMA_PAPELN").Value = "V" Then
                        Me.rdVerticalN.Checked = True
                    ElseIf .Fields("FORMA_PAPELN").Value = "H" Then
                        Me.rdHorizontalN.Checked = True
                    End If

                    If .Fields("FORMA_PAPELP").Value = "V" Then
                        Me.rdVerticalP.Checked = True
                    ElseIf .Fields("FORMA_PAPELP").Value = "H" Then
                        Me.rdHorizontalP.Checked = True
                    End If

                    If .Fields("FORMA_PAPELA").Value = "V" Then
                        Me.rdVerticalA.Checked = True
                    ElseIf .Fields("FORMA_PAPELA").Value = "H" Then
                        Me.rdHorizontalA.Checked = True
                    End If

                    If Not IsDBNull(.Fields("TIPO_PAPEL").Value) Then Me.cmbTpoPapel.Text = .Fields("TIPO_PAPEL").Value
                    If Not IsDBNull(.Fields("TIPO_PAPELN").Value) Then Me.cmbTpoPapelN.Text = .Fields("TIPO_PAPELN").Value
                    If Not IsDBNull(.Fields("TIPO_PAPELP").Value) Then Me.cmbTpoPapelP.Text = .Fields("TIPO_PAPELP").Value
                    If Not IsDBNull(.Fields("TIPO_PAPELA").Value) Then Me.cmbTpoPapelA.Text = .Fields("TIPO_PAPELA").Value

                    ' Margins are stored in hundredths, so a stored 150 is shown as 1.5. The
                    ' Double is turned into text using the current culture, so a comma-decimal
                    ' culture shows "1,5".
                    If Not IsDBNull(.Fields("MARGEN_IZQ").Value) Then Me.txtMarIzq.Text = .Fields("MARGEN_IZQ").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_DER").Value) Then Me.txtMarDer.Text = .Fields("MARGEN_DER").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_SUP").Value) Then Me.txtMarSup.Text = .Fields("MARGEN_SUP").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_INF").Value) Then Me.txtMarInf.Text = .Fields("MARGEN_INF").Value / 100

                    If Not IsDBNull(.Fields("MARGEN_IZQN").Value) Then Me.txtMarIzqN.Text = .Fields("MARGEN_IZQN").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_DERN").Value) Then Me.txtMarDerN.Text = .Fields("MARGEN_DERN").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_SUPN").Value) Then Me.txtMarSupN.Text = .Fields("MARGEN_SUPN").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_INFN").Value) Then Me.txtMarInfN.Text = .Fields("MARGEN_INFN").Value / 100

                    If Not IsDBNull(.Fields("MARGEN_IZQP").Value) Then Me.txtMarIzqP.Text = .Fields("MARGEN_IZQP").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_DERP").Value) Then Me.txtMarDerP.Text = .Fields("MARGEN_DERP").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_SUPP").Value) Then Me.txtMarSupP.Text = .Fields("MARGEN_SUPP").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_INFP").Value) Then Me.txtMarInfP.Text = .Fields("MARGEN_INFP").Value / 100

                    If Not IsDBNull(.Fields("MARGEN_IZQA").Value) Then Me.txtMarIzqA.Text = .Fields("MARGEN_IZQA").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_DERA").Value) Then Me.txtMarDerA.Text = .Fields("MARGEN_DERA").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_SUPA").Value) Then Me.txtMarSupA.Text = .Fields("MARGEN_SUPA").Value / 100
                    If Not IsDBNull(.Fields("MARGEN_INFA").Value) Then Me.txtMarInfA.Text = .Fields("MARGEN_INFA").Value / 100

                    ' A null header line leaves the text box with whatever it already held,
                    ' because this method does not clear these boxes.
                    If Not IsDBNull(.Fields("linea1").Value) Then Me.txtLinea1.Text = Convert.ToString(.Fields("linea1").Value)
                    If Not IsDBNull(.Fields("linea2").Value) Then Me.txtLinea2.Text = Convert.ToString(.Fields("linea2").Value)
                    If Not IsDBNull(.Fields("linea3").Value) Then Me.txtLinea3.Text = Convert.ToString(.Fields("linea3").Value)
                    If Not IsDBNull(.Fields("linea4").Value) Then Me.txtLinea4.Text = Convert.ToString(.Fields("linea4").Value)
                    If Not IsDBNull(.Fields("linea5").Value) Then Me.txtLinea5.Text = Convert.ToString(.Fields("linea5").Value)
                    If Not IsDBNull(.Fields("linea6").Value) Then Me.txtLinea6.Text = Convert.ToString(.Fields("linea6").Value)
                    If Not IsDBNull(.Fields("linea7").Value) Then Me.txtLinea7.Text = Convert.ToString(.Fields("linea7").Value)
                    If Not IsDBNull(.Fields("linea8").Value) Then Me.txtLinea8.Text = Convert.ToString(.Fields("linea8").Value)

                    'IMAGEN
                    If Not IsDBNull(.Fields("ID_LOGO").Value) Then stLogo = .Fields("ID_LOGO").Value
                    ' VerLogo turns off only when LOGO is null. When the branch has no row,
                    ' VerLogo stays True and stLogo stays Nothing, and the logo lookup below still
                    ' runs.
                    If IsDBNull(.Fields("LOGO").Value) Then VerLogo = False

                    ' A null stBackup unchecks the box. This check does not change Panel6, which
                    ' keeps the state set in the first block.
                    If Not IsDBNull(.Fields("stBackup").Value) Then
                        If .Fields("stBackup").Value = 0 Then CheckBox1.Checked = False
                        If .Fields("stBackup").Value = 1 Then CheckBox1.Checked = True
                    Else
                        CheckBox1.Checked = False
                    End If

                End If

                .Close()
            End With

            ' The image is built from the bytes that ConsultaByte returns for the ID_LOGO value.
            ' Any exception raised here is caught by the same Catch as the row read.
            If VerLogo Then
                stImagen = BytesToImagen(ConsultaByte(stLogo))
                Me.PictureBox1.Image = stImagen
            End If
        Catch ex As Exception
            ' Err.Description holds the message of ex, because Visual Basic fills the Err object
            ' when the Catch runs.
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Public Sub BusEmpresa()
        Dim esNuevo As Boolean
        ' In Visual Basic, comparing a String to Nothing is also true for "", so a blank box
        ' becomes "00001".
        If txtCod_Empresa.Text = Nothing Then txtCod_Empresa.Text = "00001"
        ' With no current company code, the first company is loaded and whatever was typed in the
        ' box is replaced.
        If xCod_Tit = Nothing Then
            xCod_Tit = "00001"
            txtCod_Empresa.Text = xCod_Tit
        Else
            ' The code is left-padded to five digits, so "42" becomes "00042". Text longer than
            ' five characters is kept as typed.
            If Len(txtCod_Empresa.Text) = 1 Then
                txtCod_Empresa.Text = "0000" & txtCod_Empresa.Text
            ElseIf Len(txtCod_Empresa.Text) = 2 Then
                txtCod_Empresa.Text = "000" & txtCod_Empresa.Text
            ElseIf Len(txtCod_Empresa.Text) = 3 Then
                txtCod_Empresa.Text = "00" & txtCod_Empresa.Text
            ElseIf Len(txtCod_Empresa.Text) = 4 Then
                txtCod_Empresa.Text = "0" & txtCod_Empresa.Text
            ElseIf Len(txtCod_Empresa.Text) = 5 Then
                txtCod_Empresa.Text = txtCod_Empresa.Text
            End If
            xCod_Tit = txtCod_Empresa.Text
        End If

        Try
            With Rs
                ' Doubling each single quote keeps the code inside the SQL string literal.
                .Open("Select *FROM GEMPRESA Where COD_EMP = '" & Replace(xCod_Tit, "'", "''") & "'", Cn)
                If Not .EOF Then ' Datos Validos
                    xCod_Tit = .Fields("COD_EMP").Value
                    txtCod_Empresa.Text = .Fields("Cod_Emp").Value
                    txtRazonSocial.Text = .Fields("Nom_Emp").Value
                    txtRif.Text = .Fields("RIF_EMP").Value
                    txtTeleLocal.Text = .Fields("TLF_EMP").Value
                    RichTextBox2.Text = .Fields("Dir_EMP").Value
                    txtContacto.Text = .Fields("CON_EMP").Value
                    txtInnCod_Suc.Text = .Fields("Cod_suc").Value
                    txtCiudad.Text = .Fields("Ciudad").Value
                    txtInnCod_Suc.Enabled = False

                    ' The first company always keeps its name and RIF locked; all other companies
                    ' can edit both.
                    If xCod_Tit = "00001" Then
                        txtRazonSocial.Enabled = False
                        txtRif.Enabled = False
                    Else
                        If xCod_Tit <> "00001" Then
                            txtRazonSocial.Enabled = True
                            txtRif.Enabled = True
                        End If
                    End If
                    esNuevo = False
                ' For an unknown code, the typed code stays in the box and the record is marked as
                ' new.
                ElseIf .EOF Then
                    txtCod_Empresa.Text = xCod_Tit
                    txtRazonSocial.Enabled = True
                    txtRif.Enabled = True
                    esNuevo = True
                End If

                ' Rs is closed before rBtNuevo runs, because rBtNuevo opens Rs again.
                .Close()
            End With

            ' The logo label, picture box and buttons are shown only for company "00001".
            If txtCod_Empresa.Text <> "00001" Then
                Label18.Visible = False
                PictureBox1.Visible = False
                btCargaImagen.Visible = False
                btBorraImagen.Visible = False
            Else
                Label18.Visible = True
                PictureBox1.Visible = True
                btCargaImagen.Visible = True
                btBorraImagen.Visible = True
            End If

            ' rBtNuevo replaces the typed code with the next code after the highest stored one.
            ' For example, typing "00009" when the highest stored code is "00003" ends with
            ' "00004".
            If esNuevo Then rBtNuevo()

        Catch ex As Exception
            ' Errors are dropped here; only Rs is closed, so later calls can open it again.
            If Rs IsNot Nothing AndAlso Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try

    End Sub

    Public Sub rBtNuevo()
        Dim stCodigo As String = Nothing
        With Rs
            ' The first row of the descending sort is taken as the highest code.
            .Open("Select *FROM GEMPRESA order by Cod_Emp desc", Cn)
            If Not .EOF Then ' Datos Validos
                ' For example, "00012" converts to 12, plus one gives 13, and storing it in the
                ' String gives "13".
                stCodigo = Convert.ToInt32(.Fields("COD_EMP").Value) + 1
            ElseIf .EOF Then
                ' An empty table starts the numbering at 1, which pads to "00001".
                stCodigo = 1
            End If

            .Close()
        End With

        ' The same five-digit padding as in BusEmpresa is used here. A result of six or more
        ' digits leaves the text box unchanged.
        If Len(stCodigo) = 1 Then
            txtCod_Empresa.Text = "0000" & stCodigo
        ElseIf Len(stCodigo) = 2 Then
            txtCod_Empresa.Text = "000" & stCodigo
        ElseIf Len(stCodigo) = 3 Then
            txtCod_Empresa.Text = "00" & stCodigo
        ElseIf Len(stCodigo) = 4 Then
            txtCod_Empresa.Text = "0" & stCodigo
        ElseIf Len(stCodigo) = 5 Then
            txtCod_Empresa.Text = stCodigo
        End If

        ' A new company other than "00001" must get its own branch code, so that box is cleared
        ' and enabled and the logo controls are hidden.
        If txtCod_Empresa.Text <> "00001" Then
            txtInnCod_Suc.Enabled = True
            txtInnCod_Suc.Text = Nothing
            Label18.Visible = False
            PictureBox1.Visible = False
            btCargaImagen.Visible = False
            btBorraImagen.Visible = False
            txtRazonSocial.Enabled = True
            txtRif.Enabled = True
        Else
            txtInnCod_Suc.Enabled = False
            Label18.Visible = True
            PictureBox1.Visible = True
            btCargaImagen.Visible = True
            btBorraImagen.Visible = True
            txtRazonSocial.Enabled = False
            txtRif.Enabled = False
        End If

        ' The proposed code is locked, so the new record keeps the computed number.
        txtCod_Empresa.Enabled = False
        txtRazonSocial.Text = Nothing
        txtRif.Text = Nothing
        txtContacto.Text = Nothing
        RichTextBox2.Text = Nothing
        ' A MaskedTextBox takes "" (under Mono it fails on Nothing).
        txtTeleLocal.Text = ""
        txtCiudad.Text = Nothing
    End Sub

    Private Sub frmConfgurarSistema_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Pressing Escape closes the form.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub frmConfgurarSistema_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ConectADO runs before Limpiar, so the connection is set up before the form is reset.
        ConectADO()
        Limpiar()
    End Sub

    Private Sub btCargaImagen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCargaImagen.Click
        ' The flag is set before the dialog opens, so it stays True even when the dialog is
        ' cancelled.
        ActCarLogo = True
        Dim openDlg As New OpenFileDialog
        openDlg.Filter = "Archivo JPG|*.jpg"
        If openDlg.ShowDialog() = DialogResult.OK Then
            Dim tamañoval As Boolean = True
            Dim MyFile As New IO.FileInfo(openDlg.FileName)
            If MyFile.Exists Then
                ' Carga la imagen en loImg
                Dim loImg As System.Drawing.Image = System.Drawing.Image.FromFile(MyFile.ToString)
                Dim tamañoancho As Integer = loImg.Width
                Dim tamañoalto As Integer = loImg.Height
                loImg.Dispose()
                ' Images up to 174 pixels wide and 102 high are accepted. For example, 175 by 100
                ' is rejected.
                If tamañoancho > 174 Then
                    tamañoval = False
                End If
                If tamañoalto > 102 Then
                    tamañoval = False
                End If
                If tamañoval = True Then
                    ' The file is loaded a second time for display, and this image stays in the
                    ' picture box.
                    PictureBox1.Image = System.Drawing.Image.FromFile(openDlg.FileName)
                Else
                    MsgBox("Tamaño de imagen no puede excederse de 173x102 pixeles", MsgBoxStyle.Information)
                End If
            End If
        End If
    End Sub

    Private Sub btBorraImagen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btBorraImagen.Click
        ' Removing the logo sets the same change flag as loading one.
        ActCarLogo = True
        PictureBox1.Image = Nothing
    End Sub
End Class
