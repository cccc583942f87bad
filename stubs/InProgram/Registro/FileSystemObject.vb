' Stand-in for Scripting.FileSystemObject (the Windows Script Runtime's COM object). Mono's CreateObject makes
' the class of the program marked with this ProgId, so 001 compiles this file as its own source.
' Only what Form2.DSNCrFile calls: CreateTextFile, then WriteLine and Close on the text stream it returns.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject
    Public Function CreateTextFile(ByVal FileName As String, Optional ByVal Overwrite As Boolean = True) As StreamWriter
        If Not Overwrite AndAlso File.Exists(FileName) Then Throw New IOException("El archivo ya existe: " & FileName)
        Return New StreamWriter(FileName, False)
    End Function
End Class
