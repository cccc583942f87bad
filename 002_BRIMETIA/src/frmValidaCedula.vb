' Fetches the electoral registry page for the nationality and ID held in module-level values, cuts
' the person's name out of it and writes it into the form chosen by FormActSeniat. Loading the
' form runs btObtenIf, which reads the page through leerPaginaWeb and passes the HTML to
' getCedula, which closes the form when done.
Imports System.Net
Imports System.IO
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Public Class frmValidaCedula
    Public cookies As String
    Dim CookieJar As New CookieContainer
    ''' <summary>
    ''' Only its length is used, to pick the scan offset in getCedula.
    ''' </summary>
    Dim xVarStrinCed As String

    Private Sub btObtenIf()

        Dim Page As String = "http://www.cne.gob.ve/web/registro_electoral/ce.php?nacionalidad=" + xValNacClie + "&cedula=" + xValCedClie
        Dim html As String = leerPaginaWeb(Page)
        ' leerPaginaWeb has already shown the error.
        If html Is Nothing Then
            Me.Close()
            Return
        End If
        getCedula(html)


    End Sub
    Public Function leerPaginaWeb(ByVal Url As String)
        Try
            Dim http As HttpWebRequest = WebRequest.Create(Url)
            http.CookieContainer = CookieJar
            http.UserAgent = "Mozilla/4.0 (compatible; MSIE 4.01; Windows CE; Smartphone; 176x220)"
            Using resp As WebResponse = http.GetResponse()
                Using respuesta As StreamReader = New StreamReader(resp.GetResponseStream())
                    Dim html As String = respuesta.ReadToEnd()
                    Dim datos As String = respuesta.ReadToEnd()
                    leerPaginaWeb = html
                    respuesta.Close()
                End Using
            End Using
        Catch e As Exception
            MessageBox.Show(Err.Description)
            Return Nothing
        End Try
    End Function
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        xVarStrinCed = xValNacClie + "-" + xValCedClie

        btObtenIf()

    End Sub
    Private Function getCedula(ByRef html As String)

        Try
            Dim contador_caracteres As Long
            Dim campo As String = Nothing
            Dim nombre As String = Nothing
            Dim actual As Long
            Dim Int_Apellidos As Boolean = False

            ' The name sits at a fixed offset, one later for a longer ID: V-12345678 has 10
            ' characters and starts at 1321. Any other length leaves the offset at 0, which makes
            ' Mid throw into the length-error catch.
            If Len(xVarStrinCed) = 9 Then contador_caracteres = 1320
            If Len(xVarStrinCed) = 10 Then contador_caracteres = 1321


            Dim Var_html As String = html

            ' After the first '<', campo stays '<' and nothing more is appended, so nombre ends at
            ' the first tag.
            For actual = contador_caracteres To Len(Var_html)
                If Int_Apellidos = False Then
                    campo = Mid(Var_html, actual, 1)
                End If

                If campo <> "<" Then
                    nombre = nombre & campo

                Else
                    Int_Apellidos = True
                End If

            Next
            ' Text opening with ' colspan' means the offset landed in markup, and it is reported
            ' as no match.
            If Mid(nombre, 1, 8) = " colspan" Then nombre = "No Existe"


            If FormActSeniat = 2 Then
                frmAddCliente.txtNomClie.Text = nombre
            End If
            If FormActSeniat = 3 Then
                frmcliente.txtNombre.Text = nombre
            End If
            If FormActSeniat = 4 Then
                frmProveedor.txtNomProv.Text = nombre
            End If
        Catch ex As Exception
            MessageBox.Show("Longitud de cédula incorrecta")
        End Try
        Me.Close()
        Return False
    End Function

End Class
