' Stand-in for the vendor's licence server, to which ActivaLicencia hands an activation code.
' The server is not here and its checks are not rebuilt: this stand-in ALWAYS refuses, so the
' licence status is never changed by an activation.
Public Class ServidorLicencia

    ''' <summary>
    ''' Sends the licence number, registration number and activation code to the server and
    ''' returns whether the server accepted them. The stand-in refuses every code.
    ''' </summary>
    Public Shared Function Activar(ByVal licencia As String, ByVal registro As String, ByVal codigo As String) As Boolean
        Return False
    End Function

End Class
