' Looks up a taxpayer's registered name, and for suppliers the VAT retention percentage, on the
' SENIAT BuscaRif service, searching by RIF (xVarP_Rif) or by ID number (xValCedClie). Loading the
' form fetches a captcha image whose session cookie is stored in CookieJar. The user types the
' code into TextBox1 and clicks btObtenIf, which sends the query with the same cookies through
' leerPaginaWeb. If the searched value appears in the reply, getRif parses it and fills the form
' chosen by FormActSeniat. A new captcha is fetched after each query, and clicking the image also
' refreshes it.
Imports System.Net
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Text.RegularExpressions
Public Class frmValidaRif

    Public cookies As String
    ''' <summary>
    ''' Shared by every request this form makes, so the query carries the session that issued the
    ''' captcha.
    ''' </summary>
    Dim CookieJar As New CookieContainer
    Private StringURL As String

    ''' <summary>
    ''' Returns the whole response body as text, and shows any error in a message box.
    ''' </summary>
    Public Function leerPaginaWeb(ByVal Url As String)

        Try
            Dim http As HttpWebRequest = WebRequest.Create(Url)
            http.CookieContainer = CookieJar   ' se envian las cookies 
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
        End Try

    End Function
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        getCaptcha()

    End Sub
    ''' <summary>
    ''' Stores the Set-Cookie header under the fixed BuscaRif path, so later requests to
    ''' BuscaRif.jsp send it back through CookieJar.
    ''' </summary>
    Private Sub SaveIncomingCookies(ByRef response As HttpWebResponse, ByRef Uri As String)


        Try
            ' 3072 is the numeric value of SecurityProtocolType.Tls12, which forces TLS 1.2 for
            ' the HTTPS calls.
            ServicePointManager.SecurityProtocol = DirectCast(3072, SecurityProtocolType)
            If response.Headers("Set-Cookie") <> Nothing Then
                CookieJar.SetCookies(New Uri("https://contribuyente.seniat.gob.ve/BuscaRif/"), response.Headers("Set-Cookie"))
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Sub getCaptcha()
        Try

            ServicePointManager.SecurityProtocol = DirectCast(3072, SecurityProtocolType)
            ' imagen del captcha
            Dim pagina As HttpWebRequest = WebRequest.Create("https://contribuyente.seniat.gob.ve/BuscaRif/Captcha.jpg")
            pagina.UserAgent = "Mozilla/4.0 (compatible; MSIE 4.01; Windows CE; Smartphone; 176x220)"
            Dim response As HttpWebResponse = pagina.GetResponse
            SaveIncomingCookies(pagina.GetResponse, cookies)
            ' The image is decoded straight from the response stream and shown stretched in
            ' PictureBox1 for the user to read.
            Dim Imagen As Image = New Bitmap(response.GetResponseStream())
            response.Close()
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            PictureBox1.Image = Imagen

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    Private Function getRif(ByRef html As String)

        Try

            Dim NumeroIva As String = ""

            StringURL = html
            Dim Coincidencia As Match
            Dim Inicio, Final As Long
            Dim Actual As Long
            Dim [Char] As String
            Dim Digitos As String
            Dim Retroiva As String
            Dim IvaAEvaluar As String

            ' The last <b> block containing the searched value wins, with its tags and the
            ' "value&nbsp;" prefix removed.
            Coincidencia = Regex.Match(html, "<b>\s*(.+?)\s*</b>")

            ' Each bold block containing the searched RIF or ID is cleaned the same way, and
            ' xVarP_Rif is the prefix stripped in both loops.
            If xVarP_Rif <> Nothing Then
                While Coincidencia.Success
                    If InStr(Coincidencia.Value, xVarP_Rif) Then

                        NumeroIva = Regex.Replace(Coincidencia.Value, "<.*?>", String.Empty)
                        NumeroIva = Regex.Replace(NumeroIva, xVarP_Rif & "&nbsp;", String.Empty)
                    End If
                    Coincidencia = Coincidencia.NextMatch
                End While
            End If
            If xValCedClie <> Nothing Then
                While Coincidencia.Success

                    If InStr(Coincidencia.Value, xValCedClie) Then

                        NumeroIva = Regex.Replace(Coincidencia.Value, "<.*?>", String.Empty)
                        NumeroIva = Regex.Replace(NumeroIva, xVarP_Rif & "&nbsp;", String.Empty)
                    End If
                    Coincidencia = Coincidencia.NextMatch
                End While
            End If
            Digitos = Nothing

            ' The retention rate is read as nine characters starting 40 after the phrase. A slice
            ' such as ' 75% del ' loses 'del' and '%' to leave ' 75  ', which converts and formats
            ' as 75. Without the phrase, IvaAEvaluar stays Nothing.
            Inicio = InStr(html, "este contribuyente requiere la")
            If Inicio > 0 Then
            Inicio = Inicio + 40
            Final = Inicio + 8
            For Actual = Inicio To Final
                [Char] = Mid(html, Actual, 1)
                Digitos = Digitos + [Char]
            Next Actual
            Retroiva = Replace(Digitos, "del", "")
            Digitos = Retroiva

            Retroiva = Replace(Digitos, "%", "")
            IvaAEvaluar = FormatNumber(Convert.ToDouble(Retroiva), 0)
            End If


            Dim campo As String
            campo = Nothing

            Dim nombre As String
            nombre = Nothing

            Dim Int_Apellidos As Boolean
            Int_Apellidos = False

            Dim contador_caracteres As Long


            ' After the ID digits are removed, a fixed number of leading characters is skipped,
            ' one fewer for each extra digit: an 8-digit ID starts at character 3 and a 6-digit
            ' one at 5. Other lengths leave the start at 0, which makes Mid throw and ends in the
            ' catch.
            If xValCedClie <> Nothing Then

                If Len(xValCedClie) = 9 Then contador_caracteres = 2

                If Len(xValCedClie) = 8 Then contador_caracteres = 3
                If Len(xValCedClie) = 7 Then contador_caracteres = 4
                If Len(xValCedClie) = 6 Then contador_caracteres = 5

                NumeroIva = Replace(NumeroIva, xValCedClie, String.Empty)
                NumeroIva = Mid(NumeroIva, contador_caracteres, Len(NumeroIva))

            End If


            ' Copies characters until the first '('. After that campo stays '(' and nothing more
            ' is appended.
            For actual = 1 To Len(NumeroIva)

                If Int_Apellidos = False Then
                    campo = Mid(NumeroIva, actual, 1)
                End If

                If campo <> "(" Then
                    nombre = nombre & campo

                Else
                    Int_Apellidos = True
                End If

            Next

            If FormActSeniat = 2 Then
                frmAddCliente.txtNomClie.Text = nombre
            End If
            ' For form 3, a RIF search fills the company field and an ID search fills the person's
            ' name field.
            If FormActSeniat = 3 Then

                If xVarP_Rif <> Nothing Then
                    frmcliente.txtEmpresa.Text = nombre
                End If


                If xValCedClie <> Nothing Then
                    frmcliente.txtNombre.Text = nombre
                End If
            End If

            If FormActSeniat = 4 Then
                frmProveedor.txtNomProv.Text = nombre
                ' Stays empty when the page had no retention phrase.
                frmProveedor.txtRetIVA.Text = IvaAEvaluar
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
        Return False
    End Function
    Private Sub btObtenIf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btObtenIf.Click
        Try

            Dim pos As Integer

            ServicePointManager.SecurityProtocol = DirectCast(3072, SecurityProtocolType)

            Dim pagina As String
            pagina = Nothing

            ' When both values are set, the ID query is built last and replaces the RIF one.
            If xVarP_Rif <> Nothing Then
                pagina = "https://contribuyente.seniat.gob.ve/BuscaRif/BuscaRif.jsp" & "?p_rif=" + xVarP_Rif & "&p_cedula=" & "&codigo=" + Me.TextBox1.Text
            End If
            If xValCedClie <> Nothing Then
                pagina = "https://contribuyente.seniat.gob.ve/BuscaRif/BuscaRif.jsp" & "?p_rif=" & "&p_cedula=" + xValCedClie & "&codigo=" + Me.TextBox1.Text
            End If

            Dim html As String = leerPaginaWeb(pagina)
            If html Is Nothing Then Exit Try
            StringURL = html

            ' The reply is parsed only if it echoes the searched value. Otherwise its text decides
            ' between a wrong captcha and an unknown RIF.
            If xVarP_Rif <> Nothing Then
                pos = InStr(html, xVarP_Rif)
            End If
            If xValCedClie <> Nothing Then
                pos = InStr(html, xValCedClie)

            End If
            If pos > 0 Then
                getRif(html)
            Else

                If InStr(html, "no coincide con la imagen") > 0 Then
                    MsgBox("El captcha introducido es incorrecto")
                Else
                    MsgBox("No existe el Rif")
                End If
            End If

            ' A fresh captcha is loaded before the form closes below.
            getCaptcha()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
        ' The typed code is cleared and the form closes whether or not the lookup succeeded.
        Me.TextBox1.Text = Nothing

        Me.Close()
    End Sub
    ''' <summary>
    ''' Lets the user request a new captcha image at any time.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        getCaptcha()
    End Sub
End Class
