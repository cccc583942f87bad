' Stand-in for GoLabel, Godex's label-design program. 002's Inventario → Etiquetar in Godex mode fills the ZEBRA table
' with one row per label and opens the layout Zebra.ezp or ZebraC.ezp beside itself through the shell, and the layout,
' linked to ZEBRA, prints those rows. Neither the program nor its layouts can be had here: the layouts ship as small
' scripts that start this with their own path. It reads ZEBRA through CrFile.dsn beside it (the data source the setup
' writes, on the ADODB stand-in) and notes in GoLabel.log beside it the layout it opened and how many ZEBRA rows it
' found. Nothing is printed.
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
