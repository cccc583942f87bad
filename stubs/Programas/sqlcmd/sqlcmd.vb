' Stand-in for SQL Server's sqlcmd command-line tool, as 002's scheduled backup (frmMenu.Backup rsBackup) runs it
' through cmd: sqlcmd -S server -E -Q "BACKUP DATABASE name TO DISK='file'". The query runs on the SQL Server
' stand-in (stubs/SqlServer) on the database named by -d (master when not given), and its rows are printed;
' BACKUP DATABASE .. TO DISK, which the stand-in's engine does not take, writes a copy of that database's
' SQLite file to the file named (replacing it), which opens with the same tables and rows.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite
Imports SqlServerStandIn

Module sqlcmd
    Function Main(args As String()) As Integer
        Dim Consulta As String = ""
        Dim Base As String = "master"
        For i = 0 To args.Length - 2
            If args(i) = "-Q" OrElse args(i) = "-q" Then Consulta = args(i + 1)
            If args(i) = "-d" Then Base = args(i + 1)
        Next
        Try
            Dim Respaldo = Regex.Match(Consulta, "^\s*BACKUP\s+DATABASE\s+\[?(\w+)\]?\s+TO\s+DISK\s*=\s*'((?:[^']|'')*)'\s*;?\s*$", RegexOptions.IgnoreCase)
            If Respaldo.Success Then
                Dim Archivo = SqlEngine.DatabaseFile(Respaldo.Groups(1).Value)
                If Archivo Is Nothing Then Throw New SqlServerError("Database '" & Respaldo.Groups(1).Value & "' does not exist. Make sure that the name is entered correctly.")
                Dim Destino = Path.GetFullPath(Respaldo.Groups(2).Value.Replace("''", "'"))
                If File.Exists(Destino) Then File.Delete(Destino)
                Using Conexion As New SqliteConnection("Data Source=" & Archivo & ";Pooling=False")
                    Conexion.Open()
                    Using Comando = Conexion.CreateCommand()
                        Comando.CommandText = "VACUUM INTO ?"
                        Comando.Parameters.Add(New SqliteParameter With {.Value = Destino})
                        Comando.ExecuteNonQuery()
                    End Using
                End Using
                Console.WriteLine("BACKUP DATABASE successfully processed.")
                Return 0
            End If
            Using Sesion = SqlEngine.OpenDatabase(Base)
                Dim Resultado = Sesion.Run(Consulta)
                If Resultado.Columns.Count > 0 Then Console.WriteLine(String.Join(vbTab, Resultado.Columns))
                For Each Fila In Resultado.Rows
                    Console.WriteLine(String.Join(vbTab, Fila))
                Next
            End Using
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine("Msg: " & ex.Message)
            Return 1
        End Try
    End Function
End Module
