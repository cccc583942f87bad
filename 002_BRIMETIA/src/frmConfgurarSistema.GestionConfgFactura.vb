' Saves the settings edited on the system configuration form into the database through the shared
' ADO connection Cn and recordset Rs. Each routine opens Rs on its table and inserts a row when
' none matches or updates the one found. For the company and fiscal print settings, that write is
' allowed only when PrivINC or PrivMOD is "Y". GestionIVAreducido changes the reduced rate inside
' a transaction and then re-rates taxed products, showing progress in Frame4. GestionConfgFactura
' writes print settings, then the logo, and then either calls GestionConfgBackup or deletes the
' branch's backup row, depending on Panel6. Because Rs is shared, every query on it is closed
' before the next Open.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.IO
Imports System.Data.SqlClient
Partial Public Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal; for example a'b
    ''' becomes a''b.
    ''' </summary>
    Private Function SqlTexto(ByVal texto As String) As String
        Return Replace(texto, "'", "''")
    End Function

    ''' <summary>
    ''' Stores the reduced VAT rate xConfigImpR in IVA row TIPO 'R', then moves every taxed product
    ''' still on the previous rate to the new one. An error undoes the changes and is shown.
    ''' </summary>
    Public Sub GestionIVAreducido()
        ' Stays 0 when there is no 'R' row or its IMPUESTO is null, so the product queries below
        ' then look for IMPUESTO '0'.
        Dim xAlicuotaANT As Double
        Dim xALI As String
        Dim s2 As Boolean
        Dim xALI_RED As String
        Dim n, m As Integer
        Dim enTrans As Boolean

        ' VB compares Nothing with the default value of the other operand's type, so an empty or
        ' zero rate takes the ElseIf branch.
        If xConfigImpR <> Nothing Then
            Try
                ' enTrans records that the transaction really began, so the Catch rolls back only
                ' an open transaction.
                Cn.BeginTrans()
                enTrans = True
                s2 = False
                xALI_RED = xConfigImpR
                ' Pads the rate text to four characters for T_IMP: "125" becomes "1250", "12"
                ' becomes "1200" and "8" becomes "0800". Four-character or longer values pass
                ' through unchanged.
                If Len(xALI_RED) = 4 Then
                    xALI_RED = xALI_RED
                End If
                If Len(xALI_RED) = 3 Then
                    xALI_RED = xALI_RED + "0"
                End If
                If Len(xALI_RED) = 2 Then
                    xALI_RED = xALI_RED + "00"
                End If
                If Len(xALI_RED) = 1 Then
                    xALI_RED = "0" + xALI_RED + "00"
                End If
                With Rs
                    ' Reads the current reduced rate so it can be compared with the new one and
                    ' used to find the products still on it.
                    .Open("SELECT *FROM IVA WHERE TIPO = 'R'", Cn)
                    If Not .EOF Then
                        If Not IsDBNull(!IMPUESTO.Value) Then xAlicuotaANT = !IMPUESTO

                        ' s2 marks that the rate really changed, so products are re-rated only
                        ' then; an equal rate commits without touching PRODUCTO.
                        If xConfigImpR <> xAlicuotaANT Then
                            Cn.Execute("Update IVA set IMPUESTO = '" & xConfigImpR & "', T_IMP = '" & xALI_RED & "' where TIPO = 'R'")
                            s2 = True
                        ElseIf xConfigImpR = xAlicuotaANT Then
                            s2 = False
                        End If
                    ElseIf .EOF Then
                        ' Creates the reduced-rate row on first use with FACTOR 1, POR_RETE 75 and
                        ' today's date. xAlicuotaANT is still 0 here, so taxed products with
                        ' IMPUESTO '0' are the ones moved.
                        Cn.Execute("INSERT INTO IVA (IMPUESTO,FACTOR,T_IMP,POR_RETE,FEC_VIGPROV,TIPO) values ('" & xConfigImpR & "','" & 1 & "', '" & xALI_RED & "', '" & 75 & "', '" & Today & "', 'R')")
                        s2 = True
                    End If
                    .Close()
                End With
                If s2 = True Then
                    Frame4.Visible = True
                    ProgressBar1.Value = 0
                    ' n starts at 1 so the progress bar never gets a Maximum of 0 when no products
                    ' match.
                    n = 1
                    m = 0
                    ' Counts the matching taxed products first so the bar's Maximum equals the
                    ' number of updates the loop will make.
                    Rs.Open("Select Count(COD_ARTI) FROM PRODUCTO WHERE IMPUESTO = '" & xAlicuotaANT & "' and VTAS_GRAV = 'S'", Cn)
                    If Rs.Fields(0).Value > 0 Then
                        n = Rs.Fields(0).Value
                    End If
                    Rs.Close()

                    ProgressBar1.Maximum = n

                    With Rs

                        .Open("SELECT *FROM PRODUCTO WHERE IMPUESTO = '" & xAlicuotaANT & "' and VTAS_GRAV = 'S'", Cn)
                        Do While Not .EOF
                            Dim StrSql As String
                            xALI = !COD_ARTI
                            ' Each product is updated by its own code; VTAS_GRAV = 'S' is repeated
                            ' so only taxed products change.
                            StrSql = "Update PRODUCTO set IMPUESTO = '" & xConfigImpR & "' WHERE VTAS_GRAV = 'S' and COD_ARTI = '" & SqlTexto(xALI) & "'"
                            Cn.Execute(StrSql)
                            ' The guard keeps Value from passing Maximum, and DoEvents lets the
                            ' form repaint during a long loop.
                            If ProgressBar1.Value < n Then
                                ProgressBar1.Value += 1
                                Application.DoEvents()
                            End If
                            .MoveNext()
                        Loop
                        .Close()
                    End With
                End If
                ' Cleared before the commit, so a failing commit is reported without an attempt to
                ' roll back.
                enTrans = False
                Cn.CommitTrans()
                Frame4.Visible = False
            Catch ex As Exception
                Frame4.Visible = False
                ' The error may occur while Rs is open, so it is closed here; otherwise the next
                ' Open on the shared recordset fails.
                If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
                If enTrans Then Cn.RollbackTrans()
                MessageBox.Show(Err.Description)
            End Try


        ElseIf xConfigImpR = Nothing Then
            ' With an empty rate nothing is written. The user is warned only if a reduced-rate row
            ' already exists, and errors in this check are ignored.
            Try
                With Rs
                    .Open("SELECT *FROM IVA WHERE TIPO = 'R'", Cn)
                    If Not .EOF Then
                        MsgBox("Luego de estar activo el impuesto Reducido su alícuota no puede ser igual a 0, los cambios no sufrieron efecto para el impuesto", MsgBoxStyle.OkOnly)
                    End If
                    .Close()
                End With
            Catch ex As Exception
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Looks up the company by txtCod_Empresa. A missing row is inserted only with PrivINC = "Y"
    ''' and an existing one updated only with PrivMOD = "Y"; otherwise nothing is saved and no
    ''' message appears. RichTextBox2 supplies DIR_EMP.
    ''' </summary>
    Public Sub GestionEmpresa()
        Try
            With Rs
                .Open("Select *FROM GEMPRESA Where COD_EMP = '" & SqlTexto(txtCod_Empresa.Text) & "'", Cn)
                If .EOF Then
                    If PrivINC = "Y" Then

                        Cn.Execute("Insert Into GEMPRESA (COD_EMP,NOM_EMP,RIF_EMP,TLF_EMP,DIR_EMP,CON_EMP,COD_SUC,CIUDAD) Values ('" & SqlTexto(txtCod_Empresa.Text) & "', '" & SqlTexto(txtRazonSocial.Text) & "', '" & SqlTexto(txtRif.Text) & "', '" & SqlTexto(txtTeleLocal.Text) & "', '" & SqlTexto(RichTextBox2.Text) & "', '" & SqlTexto(txtContacto.Text) & "', '" & SqlTexto(txtInnCod_Suc.Text) & "', '" & SqlTexto(txtCiudad.Text) & "')")

                    End If
                ElseIf Not .EOF Then

                    If PrivMOD = "Y" Then
                        Cn.Execute("Update GEMPRESA set CIUDAD = '" & SqlTexto(txtCiudad.Text) & "', COD_SUC = '" & SqlTexto(txtInnCod_Suc.Text) & "', NOM_EMP = '" & SqlTexto(txtRazonSocial.Text) & "', RIF_EMP = '" & SqlTexto(txtRif.Text) & "', TLF_EMP = '" & SqlTexto(txtTeleLocal.Text) & "', DIR_EMP = '" & SqlTexto(RichTextBox2.Text) & "', CON_EMP = '" & SqlTexto(txtContacto.Text) & "' Where COD_EMP = '" & SqlTexto(txtCod_Empresa.Text) & "'")
                    End If

                End If
                .Close()
            End With
        Catch ex As Exception
            ' Any failure in the lookup or the write reaches this message, prefixed to the error
            ' text.
            MessageBox.Show("Empresa no registrada por: " & Err.Description)
        End Try
    End Sub

    Public Sub GestionConfgFactura()
        Dim stTipoImpresionFact As String
        Dim stTipoImpresionNCre As String
        Dim stTipoImpresionNDebe As String
        Dim stTipoImpresionVales As String
        Dim stId_Logo As String
        Dim imgLogo As System.Drawing.Image

        Dim stMarIzq, stMarDer, stMarSup, stMarInf As Double
        Dim stMarIzqN, stMarDerN, stMarSupN, stMarInfN As Double
        Dim stMarIzqP, stMarDerP, stMarSupP, stMarInfP As Double
        Dim stMarIzqA, stMarDerA, stMarSupA, stMarInfA As Double
        Try
            stId_Logo = Nothing
            ' The image is captured before any writes. Its logo is stored later only when
            ' ActCarLogo is True.
            imgLogo = PictureBox1.Image

            stTipoImpresionFact = Nothing
            stTipoImpresionNCre = Nothing
            stTipoImpresionNDebe = Nothing
            stTipoImpresionVales = Nothing


            stMarIzq = Convert.ToDouble(txtMarIzq.Text) * 100
            stMarDer = Convert.ToDouble(txtMarDer.Text) * 100
            stMarSup = Convert.ToDouble(txtMarSup.Text) * 100
            stMarInf = Convert.ToDouble(txtMarInf.Text) * 100

            stMarIzqN = Convert.ToDouble(txtMarIzqN.Text) * 100
            stMarDerN = Convert.ToDouble(txtMarDerN.Text) * 100
            stMarSupN = Convert.ToDouble(txtMarSupN.Text) * 100
            stMarInfN = Convert.ToDouble(txtMarInfN.Text) * 100

            stMarIzqP = Convert.ToDouble(txtMarIzqP.Text) * 100
            stMarDerP = Convert.ToDouble(txtMarDerP.Text) * 100
            stMarSupP = Convert.ToDouble(txtMarSupP.Text) * 100
            stMarInfP = Convert.ToDouble(txtMarInfP.Text) * 100

            stMarIzqA = Convert.ToDouble(txtMarIzqA.Text) * 100
            stMarDerA = Convert.ToDouble(txtMarDerA.Text) * 100
            stMarSupA = Convert.ToDouble(txtMarSupA.Text) * 100
            stMarInfA = Convert.ToDouble(txtMarInfA.Text) * 100

            ' Orientation is "V" or "H". If neither radio button is checked the value stays
            ' Nothing and goes into the SQL as an empty string.
            If rdVertical.Checked = True Then
                stTipoImpresionFact = "V"
            ElseIf rdHorizontal.Checked = True Then
                stTipoImpresionFact = "H"
            End If
            If rdVerticalN.Checked = True Then
                stTipoImpresionNCre = "V"
            ElseIf rdHorizontalN.Checked = True Then
                stTipoImpresionNCre = "H"
            End If
            If rdVerticalP.Checked = True Then
                stTipoImpresionNDebe = "V"
            ElseIf rdHorizontalP.Checked = True Then
                stTipoImpresionNDebe = "H"
            End If
            If rdVerticalA.Checked = True Then
                stTipoImpresionVales = "V"
            ElseIf rdHorizontalA.Checked = True Then
                stTipoImpresionVales = "H"
            End If

            With Rs
                ' The fiscal settings row is keyed by the branch code innCod_Suc, not by the
                ' company code typed on the form.
                .Open("Select *FROM CONFIGFISCAL Where COD_SUC = '" & SqlTexto(innCod_Suc) & "'", Cn)
                If .EOF Then
                    If PrivINC = "Y" Then
                        ' The first insert sets ID_LOGO to 'A' and stores stBackup as it stands.
                        ' Invoices, credit notes, debit notes and vouchers each get their own
                        ' paper and margin columns.
                        Cn.Execute("Insert Into CONFIGFISCAL (COD_SUC,FORMA_PAPEL,TIPO_PAPEL,FORMA_PAPELN,TIPO_PAPELN,FORMA_PAPELP,TIPO_PAPELP,FORMA_PAPELA,TIPO_PAPELA,MARGEN_IZQ,MARGEN_DER,MARGEN_SUP,MARGEN_INF,MARGEN_IZQN,MARGEN_DERN,MARGEN_SUPN,MARGEN_INFN,MARGEN_IZQP,MARGEN_DERP,MARGEN_SUPP,MARGEN_INFP,MARGEN_IZQA,MARGEN_DERA,MARGEN_SUPA,MARGEN_INFA,LINEA1,LINEA2,LINEA3,LINEA4,LINEA5,LINEA6,LINEA7,LINEA8,ID_LOGO,stBackup) Values ('" & SqlTexto(innCod_Suc) & "', '" & stTipoImpresionFact & "', '" & SqlTexto(cmbTpoPapel.Text) & "', '" & stTipoImpresionNCre & "', '" & SqlTexto(cmbTpoPapelN.Text) & "', '" & stTipoImpresionNDebe & "', '" & SqlTexto(cmbTpoPapelP.Text) & "', '" & stTipoImpresionVales & "', '" & SqlTexto(cmbTpoPapelA.Text) & "', '" & stMarIzq & "', '" & stMarDer & "', '" & stMarSup & "', '" & stMarInf & "', '" & stMarIzqN & "', '" & stMarDerN & "', '" & stMarSupN & "', '" & stMarInfN & "', '" & stMarIzqP & "', '" & stMarDerP & "', '" & stMarSupP & "', '" & stMarInfP & "', '" & stMarIzqA & "', '" & stMarDerA & "', '" & stMarSupA & "', '" & stMarInfA & "', '" & SqlTexto(txtLinea1.Text) & "', '" & SqlTexto(txtLinea2.Text) & "', '" & SqlTexto(txtLinea3.Text) & "', '" & SqlTexto(txtLinea4.Text) & "', '" & SqlTexto(txtLinea5.Text) & "', '" & SqlTexto(txtLinea6.Text) & "', '" & SqlTexto(txtLinea7.Text) & "', '" & SqlTexto(txtLinea8.Text) & "', 'A','" & stBackup & "')")
                    End If
                ElseIf Not .EOF Then
                    If PrivMOD = "Y" Then
                        ' The update leaves LOGO, FOTO and ID_LOGO alone; the logo is handled
                        ' separately below.
                        Cn.Execute("Update CONFIGFISCAL set FORMA_PAPEL = '" & stTipoImpresionFact & "', FORMA_PAPELN = '" & stTipoImpresionNCre & "', FORMA_PAPELP = '" & stTipoImpresionNDebe & "', FORMA_PAPELA = '" & stTipoImpresionVales & "', TIPO_PAPEL = '" & SqlTexto(cmbTpoPapel.Text) & "', TIPO_PAPELN = '" & SqlTexto(cmbTpoPapelN.Text) & "', TIPO_PAPELP = '" & SqlTexto(cmbTpoPapelP.Text) & "', TIPO_PAPELA = '" & SqlTexto(cmbTpoPapelA.Text) & "', MARGEN_IZQ = '" & stMarIzq & "', MARGEN_DER = '" & stMarDer & "', MARGEN_SUP = '" & stMarSup & "', MARGEN_INF = '" & stMarInf & "', MARGEN_IZQN = '" & stMarIzqN & "', MARGEN_DERN = '" & stMarDerN & "', MARGEN_SUPN = '" & stMarSupN & "', MARGEN_INFN = '" & stMarInfN & "', MARGEN_IZQP = '" & stMarIzqP & "', MARGEN_DERP = '" & stMarDerP & "', MARGEN_SUPP = '" & stMarSupP & "', MARGEN_INFP = '" & stMarInfP & "', MARGEN_IZQA = '" & stMarIzqA & "', MARGEN_DERA = '" & stMarDerA & "', MARGEN_SUPA = '" & stMarSupA & "', MARGEN_INFA = '" & stMarInfA & "', LINEA1 = '" & SqlTexto(txtLinea1.Text) & "', LINEA2 = '" & SqlTexto(txtLinea2.Text) & "', LINEA3 = '" & SqlTexto(txtLinea3.Text) & "', LINEA4 = '" & SqlTexto(txtLinea4.Text) & "', LINEA5 = '" & SqlTexto(txtLinea5.Text) & "', LINEA6 = '" & SqlTexto(txtLinea6.Text) & "', LINEA7 = '" & SqlTexto(txtLinea7.Text) & "', LINEA8 = '" & SqlTexto(txtLinea8.Text) & "', stBackup = '" & stBackup & "' Where COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
                    End If
                End If
                .Close()

            End With


            If ActCarLogo = True Then
                ' With no image, both LOGO and FOTO are cleared. Otherwise LOGO gets the image as
                ' text, and AddLogo then stores the raw bytes through fLogo.Editar.
                If PictureBox1.Image Is Nothing Then
                    Cn.Execute("Update CONFIGFISCAL set  LOGO = '', FOTO = '' Where COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
                Else
                    Cn.Execute("Update CONFIGFISCAL set  LOGO = '" & SqlTexto(bytesToString(ImagenToBytes(imgLogo))) & "' Where COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
                    Call AddLogo()
                End If


            End If

            ' An enabled Panel6 saves the backup schedule; a disabled one removes this branch's
            ' schedule.
            If Panel6.Enabled = True Then
                Call GestionConfgBackup()
            Else
                ' Only the backup schedule of innCod_Suc is removed when the panel is disabled.
                Cn.Execute("DELETE FROM DBBACKUP WHERE COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
            End If
        Catch ex As Exception
            ' Errors from margin parsing, the settings write, the logo or the backup step all end
            ' here, and later steps are skipped.
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Saves the backup folder, backup date, start date and stPrograma for innCod_Suc, inserting
    ''' the row the first time. Any error is shown.
    ''' </summary>
    Public Sub GestionConfgBackup()

        Try

            With Rs
                ' The branch row is looked up by innCod_Suc; an insert happens only the first
                ' time.
                .Open("SELECT *FROM DBBACKUP WHERE COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
                If .EOF Then
                    ' This insert gives no column list, so it depends on the table's column order.
                    ' The fourth column receives an empty string, and the dates are written in the
                    ' current culture's short date format.
                    Cn.Execute("INSERT INTO DBBACKUP VALUES ('" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(txtRutaBackup.Text) & "', '" & DateTimePicker2.Value.ToShortDateString & "', '" & Nothing & "', '" & DateTimePicker1.Value.ToShortDateString & "', '" & SqlTexto(stPrograma) & "')")
                ElseIf Not .EOF Then
                    ' The update leaves the fourth column, which the insert filled with an empty
                    ' string, unchanged.
                    Cn.Execute("UPDATE DBBACKUP SET DIR_BACKUP = '" & SqlTexto(txtRutaBackup.Text) & "', FEC_BACKUP = '" & DateTimePicker2.Value.ToShortDateString & "', FEC_INI_PROGRAMA = '" & DateTimePicker1.Value.ToShortDateString & "', PROGRAMA = '" & SqlTexto(stPrograma) & "' WHERE COD_SUC = '" & SqlTexto(innCod_Suc) & "'")
                End If
                .Close()
            End With

        Catch ex As Exception
            ' Closes the shared recordset if the error left it open, so later routines can reopen
            ' it.
            If Rs.State <> ADODB.ObjectStateEnum.adStateClosed Then Rs.Close()
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Re-encodes PictureBox1's image in its original format into a byte array, sets it as gFoto
    ''' and passes it to fLogo.Editar. The image must not be Nothing; GestionConfgFactura calls this
    ''' only after checking.
    ''' </summary>
    Sub AddLogo()
        Dim mLogo As New vLogo
        Dim fLogo As New fLogo
        Dim ms As New System.IO.MemoryStream()
        Me.PictureBox1.Image.Save(ms, Me.PictureBox1.Image.RawFormat)
        mLogo.gFoto = ms.ToArray
        fLogo.Editar(mLogo)
    End Sub


End Class
