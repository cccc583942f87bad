' Stand-in for GoLabel, Godex's label-design program, which opens the label layouts Zebra.ezp and ZebraC.ezp
' that 002 starts beside itself through the shell (Inventario → Etiquetar in Godex mode, after filling the
' ZEBRA table with one row per label). The program and its layouts can't be had here; the layouts ship as
' small files that start this with their own path. The real program prints one label per ZEBRA row, read
' through the ODBC data source CrFile.dsn beside it; this reads ZEBRA the same way (on the ADODB stand-in)
' and notes in GoLabel.log beside it the layout it opened and how many ZEBRA rows it found.
Imports System.IO

Module GoLabel
    Sub Main(args As String())
        Dim Carpeta = AppDomain.CurrentDomain.BaseDirectory
        Dim Cn As New ADODB.Connection
        Cn.ConnectionString = String.Join(";", File.ReadAllLines(Path.Combine(Carpeta, "CrFile.dsn")).Where(Function(l) l.Contains("=")))
        Cn.Open()
        Dim Rs = Cn.Execute("SELECT COUNT(*) FROM ZEBRA")
        Dim Filas = CInt(Rs.Fields(0).Value)
        Rs.Close()
        Cn.Close()
        File.AppendAllText(Path.Combine(Carpeta, "GoLabel.log"), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & Path.GetFileName(args(0)) & ": " & Filas & " filas en ZEBRA" & vbLf)
    End Sub
End Module
