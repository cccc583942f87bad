' Fetches the central bank home page when the form loads, pulls the euro or dollar rate out of its
' HTML, writes it rounded to three decimals into Text1 of frmTasaCambiaria, and closes. Loading
' calls btObtenIf, which fetches the page through leerPaginaWeb and passes the text to getTasa.
' TextBox1 picks the currency and is read during loading, and any failure leaves the form open
' with a message.
Option Explicit On
Imports System
Imports System.Net
Imports System.IO
Imports System.Windows.Forms
Imports System.Text.RegularExpressions
Imports System.Globalization

Public Class frmValidaTasaBCV

    Public cookies As String
    ''' <summary>
    ''' Kept for the form's lifetime and attached to each request, so cookies set by the server
    ''' carry over between fetches.
    ''' </summary>
    Private CookieJar As New CookieContainer
    Private Sub btObtenIf()

        ' Forzar TLS 1.2 (muchos sitios modernos exigen TLS1.2)
        System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12


        Dim url As String = "https://www.bcv.org.ve/"

        Dim html As String = leerPaginaWeb(url)

        Call getTasa(html)
    End Sub



    ''' <summary>
    ''' Returns the whole response body as text. When anything fails it shows a message and returns
    ''' False instead of page text, so the caller's patterns then find no rate.
    ''' </summary>
    Public Function leerPaginaWeb(ByVal Url As String)
        Try
            Dim request As System.Net.HttpWebRequest

            request = TryCast(WebRequest.Create(Url), HttpWebRequest)
            request.CookieContainer = CookieJar
            request.UserAgent = "Mozilla/4.0 (compatible; MSIE 4.01; Windows CE; Smartphone; 176x220)"
            Using response As WebResponse = request.GetResponse
            Using reader As StreamReader = New StreamReader(response.GetResponseStream)
            Dim html As String = reader.ReadToEnd

            Dim data As String = reader.ReadToEnd

            leerPaginaWeb = html
            reader.Close()
            End Using
            End Using
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            Return False
        End Try

    End Function

    Private Sub frmValidaTasaBCV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call btObtenIf()
    End Sub



    ''' <summary>
    ''' TextBox1 holding exactly EUD selects the euro patterns, and anything else selects the dollar
    ''' ones. Each first tries the strong-tb block, then any run of digits, commas and periods
    ''' between tags after the id. With no match, valor stays unset and parsing below fails. The
    ''' function always returns False, and success shows only as the form closing.
    ''' </summary>
    Private Function getTasa(ByRef html As String)
        Dim valor As String
        Dim valorNormalizado As String
        Try


            'provar con euro o dolar
            If TextBox1.Text = "EUD" Then
                ' 1) bloque euro
                Dim reEuroBlock As String =
        "id=""euro""[\s\S]*?<strong\s+class=""strong-tb"">\s*([^<]+)\s*</strong>"
                Dim mEuro As System.Text.RegularExpressions.Match =
        System.Text.RegularExpressions.Regex.Match(html, reEuroBlock,
                System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If mEuro.Success Then
                    valor = mEuro.Groups(1).Value.Trim()  ' p.ej. "36,36600000"
                Else
                    ' 2) variante compacta (alternativa)
                    Dim reEuroDirect As String = "id=""euro""[\s\S]*?>\s*([\d,.]+)\s*<"
                    Dim mEuro2 As System.Text.RegularExpressions.Match =
            System.Text.RegularExpressions.Regex.Match(html, reEuroDirect,
                    System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If mEuro2.Success Then
                        valor = mEuro2.Groups(1).Value.Trim()
                    End If
                End If


            Else
                ' 1) bloque dolar
                Dim reDolarBlock As String =
        "id=""dolar""[\s\S]*?<strong\s+class=""strong-tb"">\s*([^<]+)\s*</strong>"
                Dim mDolar As System.Text.RegularExpressions.Match =
        System.Text.RegularExpressions.Regex.Match(html, reDolarBlock,
                System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If mDolar.Success Then
                    valor = mDolar.Groups(1).Value.Trim()  ' p.ej. "36,36600000"
                Else
                    ' 2) variante compacta (alternativa)
                    Dim reDolarDirect As String = "id=""dolar""[\s\S]*?>\s*([\d,.]+)\s*<"
                    Dim mDolar2 As System.Text.RegularExpressions.Match =
            System.Text.RegularExpressions.Regex.Match(html, reDolarDirect,
                    System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If mDolar2.Success Then
                        valor = mDolar2.Groups(1).Value.Trim()
                    End If
                End If
            End If


            ' --- Normalización a formato venezolano (miles: punto, decimales: coma) ---

            Dim ci As New CultureInfo("es-VE")
            Dim da As Decimal


            ' Example: 36,36600000 parsed with Venezuelan culture gives 36.366, which becomes
            ' 36.36600000 in Mexican format.
            If Decimal.TryParse(valor, NumberStyles.Number, ci, da) Then
                valorNormalizado = da.ToString("N8", New CultureInfo("es-MX"))
            Else
                Throw New FormatException()
            End If

            ' Reads the Mexican text back with the same culture, so the value survives the round
            ' trip, then rounds to three decimals with the current culture's separators.
            frmTasaCambiaria.Text1.Text = FormatNumber(System.Convert.ToDouble(valorNormalizado, New CultureInfo("es-MX")), 3, , , )

            Me.Close()
        Catch ex As Exception
            ' Any failure lands here, including a missing rate, and the form stays open.
            MessageBox.Show("Conexión fallida")
        End Try



        Return False
    End Function


End Class
