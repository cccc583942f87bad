' Downloads the text of a web page over HTTP, sharing the form's CookieJar across requests, and
' returns it as a string, or Nothing when any step fails.
Imports System.Drawing.Printing
Imports System.Threading
Imports System.IO
Imports System.DBNull
Imports System.Data.SqlClient
Imports System.Convert
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Net
Imports Microsoft.Reporting.WinForms
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Function leerPaginaWeb(ByVal Url As String)
        Dim resultado As String
        Dim strurl As String
        Dim solicitud As HttpWebRequest
        Dim contenido As StreamReader = Nothing
        Try
            ' A non-HTTP URL makes TryCast yield Nothing, so the next line throws and the catch
            ' leaves the result unset.
            solicitud = TryCast(WebRequest.Create(Url), HttpWebRequest)
            ' Cookies set by earlier responses are sent again and new ones kept.
            solicitud.CookieContainer = CookieJar

            solicitud.UserAgent = "Mozilla/4.0 (compatible; MSIE 4.01; Windows CE; Smartphone; 176x220)"
            contenido = New StreamReader(solicitud.GetResponse.GetResponseStream)
            strurl = contenido.ReadToEnd()
            resultado = contenido.ReadToEnd()
            leerPaginaWeb = strurl
            contenido.Close()
        Catch ex As Exception
        Finally
            ' Runs on success and failure alike, so the response stream is released even after an
            ' exception.
            If contenido IsNot Nothing Then contenido.Close()
        End Try
    End Function
End Class
