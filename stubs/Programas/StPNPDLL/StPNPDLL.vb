' Stand-in for StPNPDLL.exe, the helper program that drives PNP PF-220/PF-300 fiscal printers for 002. The
' program writes StPNPDLL.TXT beside it (line 1 the port, line 2 the command, then the document's lines) and
' starts it; a moment later it reads back what this leaves in the same file. No printer here: the printer's
' fiscal memory is StPNPDLL.mem beside it (last invoice, last credit note, last Z report), and every command
' file it receives is appended to StPNPDLL.log.
' Answers: PFStatus, PFrepx and a document (PFabrefiscal / PFDevolucion, closed by its PFtotal line) leave one
' status line: serial, date, time and last Z, the last credit note in columns 34-37 and the last invoice in
' columns 44-51. PFrepz prints a Z report and leaves the date (yymmdd) and, on the next line, the number of the
' last Z before it. PFSerial leaves the printer's serial.
Imports System.IO

Module StPNPDLL
    Const Serial As String = "STANDIN001"

    Sub Main()
        Dim Carpeta = AppDomain.CurrentDomain.BaseDirectory
        Dim Archivo = Path.Combine(Carpeta, "StPNPDLL.TXT")
        Dim ArchivoMemoria = Path.Combine(Carpeta, "StPNPDLL.mem")
        Dim Lineas = File.ReadAllLines(Archivo)
        File.AppendAllLines(Path.Combine(Carpeta, "StPNPDLL.log"), Lineas)

        Dim Memoria As New Dictionary(Of String, Integer) From {{"Factura", 0}, {"NotaCredito", 0}, {"Z", 0}}
        If File.Exists(ArchivoMemoria) Then
            For Each Linea In File.ReadAllLines(ArchivoMemoria)
                Dim Partes = Linea.Split("="c)
                If Partes.Length = 2 Then Memoria(Partes(0)) = CInt(Partes(1))
            Next
        End If

        Dim Respuesta As String()
        Select Case If(Lineas.Length > 1, Lineas(1), "")
            Case "PFabrefiscal", "PFDevolucion"
                If Lineas.Contains("PFtotal") Then Memoria(If(Lineas(1) = "PFabrefiscal", "Factura", "NotaCredito")) += 1
                Respuesta = {Estado(Memoria)}
            Case "PFStatus", "PFrepx"
                Respuesta = {Estado(Memoria)}
            Case "PFrepz"
                Respuesta = {Now.ToString("yyMMdd"), CStr(Memoria("Z"))}
                Memoria("Z") += 1
            Case "PFSerial"
                Respuesta = {Serial}
            Case Else
                Return
        End Select
        File.WriteAllLines(ArchivoMemoria, Memoria.Select(Function(p) p.Key & "=" & p.Value))
        File.WriteAllLines(Archivo, Respuesta)
    End Sub

    Private Function Estado(Memoria As Dictionary(Of String, Integer)) As String
        Dim Linea = Serial & " " & Now.ToString("yyMMdd HHmmss") & " " & Memoria("Z").ToString("D4")
        Linea = Linea.PadRight(33) & (Memoria("NotaCredito") Mod 10000).ToString("D4")
        Return Linea.PadRight(43) & Memoria("Factura").ToString("D8")
    End Function
End Module
