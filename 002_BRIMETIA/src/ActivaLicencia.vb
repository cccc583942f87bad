''' <summary>
''' Shows the licence and registration numbers read at start (frmPresentacion.Security) and hands
''' an activation code to the vendor's licence server. Nothing here checks a code or changes the
''' licence status: only the server can.
''' </summary>
Public Class ActivaLicencia

    ''' <summary>
    ''' Fills the labels from the shared IdLicenciaValite and IdRegisttrValite values and turns the
    ''' ValidAcceso codes D, O and C into a readable status; any other code is shown exactly as
    ''' stored, so an unexpected value still appears on screen.
    ''' </summary>
    Private Sub ActivaLicencia_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblLicencia.Text = IdLicenciaValite
        lblRegistro.Text = IdRegisttrValite
        If ValidAcceso = "D" Then
            lblEstado.Text = "Demo"
        ElseIf ValidAcceso = "O" Then
            lblEstado.Text = "Licenciado"
        ElseIf ValidAcceso = "C" Then
            lblEstado.Text = "Demo caduco"
        Else
            lblEstado.Text = ValidAcceso
        End If
        txtCodigo.Text = Nothing
    End Sub

    Private Sub ActivaLicencia_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        If e.KeyCode = Keys.Escape Then
            Close()
        End If
    End Sub

    Private Sub btActivar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btActivar.Click
        ' A blank code stops here with a prompt, so ServidorLicencia.Activar is never called with
        ' empty text.
        If txtCodigo.Text = Nothing Then
            MsgBox("Ingrese código de activación", MsgBoxStyle.Information)
            txtCodigo.Focus()
            Exit Sub
        End If
        Try
            ' True closes the form and asks for a restart; False keeps it open and focused for
            ' another try. A thrown error only shows its description.
            If ServidorLicencia.Activar(IdLicenciaValite, IdRegisttrValite, txtCodigo.Text) Then
                MsgBox("Activación aceptada por el servidor de licencias, reinicie el sistema", MsgBoxStyle.Information)
                Close()
            Else
                MsgBox("Código de activación rechazado, comuníquese con su proveedor", MsgBoxStyle.Critical)
                txtCodigo.Focus()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Close()
    End Sub
End Class
