' Stand-in for SQL Server's sqlcmd command-line tool, as 002's scheduled backup (frmMenu.2 rsBackup) runs it
' through cmd: sqlcmd -S server -E -Q "BACKUP DATABASE name TO DISK='file'". The query is run on the SQL Server
' stand-in's data: BACKUP DATABASE writes a copy of that database's file (in the SQLSERVER_DATA folder) to the
' file named. Other queries are not served.
Imports System.IO
Imports System.Text.RegularExpressions

Module sqlcmd
    Function Main(args As String()) As Integer
        Dim Consulta As String = ""
        For i = 0 To args.Length - 2
            If args(i) = "-Q" OrElse args(i) = "-q" Then Consulta = args(i + 1)
        Next
        Dim Respaldo = Regex.Match(Consulta, "^\s*BACKUP\s+DATABASE\s+\[?(\w+)\]?\s+TO\s+DISK\s*=\s*'((?:[^']|'')*)'\s*;?\s*$", RegexOptions.IgnoreCase)
        If Not Respaldo.Success Then
            Console.Error.WriteLine("sqlcmd (sustituto): solo se atiende BACKUP DATABASE ... TO DISK='...'")
            Return 1
        End If
        Dim Datos = Environment.GetEnvironmentVariable("SQLSERVER_DATA")
        Dim Base = Directory.GetFiles(Datos, Respaldo.Groups(1).Value & ".*").FirstOrDefault()
        If Base Is Nothing Then
            Console.Error.WriteLine("Msg 911: la base de datos '" & Respaldo.Groups(1).Value & "' no existe.")
            Return 1
        End If
        File.Copy(Base, Respaldo.Groups(2).Value.Replace("''", "'"), True)
        Console.WriteLine("BACKUP DATABASE procesado: " & Respaldo.Groups(1).Value)
        Return 0
    End Function
End Module
