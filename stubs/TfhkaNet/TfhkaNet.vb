' Stand-in for TfhkaNet, The Factory HKA's .NET driver for fiscal printers (namespaces TfhkaNet, TfhkaNet.IF,
' .IF.VE, .IF.VB, .IF.VZ, .IF.Epson). No printer is attached here: the printer's fiscal memory is the file
' Tfhka.mem beside the program (last invoice, last credit note, last Z report, machine number), and every
' port opening, command and report it receives is appended to Tfhka.log beside the program.
' Only the members the program calls; the other types are declared because the forms declare fields of them.
Imports System.IO

Namespace TfhkaNet.[IF].VE

    Public Class Tfhka
        Private Puerto As String
        ' Kind of fiscal document being printed, known from its first item line: "F" invoice, "C" credit note,
        ' "D" debit note; Nothing while no document is open.
        Private Documento As String

        Public Function OpenFpCtrl(ByVal lpPortName As String) As Boolean
            If String.IsNullOrEmpty(lpPortName) Then Return False
            Puerto = lpPortName
            Anotar("OpenFpCtrl")
            Return True
        End Function

        Public Sub CloseFpCtrl()
            If Puerto IsNot Nothing Then Anotar("CloseFpCtrl")
            Puerto = Nothing
        End Sub

        Public Function CheckFPrinter() As Boolean
            Return Puerto IsNot Nothing
        End Function

        ''' <summary>One command of the printer's text protocol: header lines (i..), items (tax prefix + price +
        ''' quantity + text; d0/d1 credit note, `0/`1 debit note), subtotal (3), payments (1NN closes the document,
        ''' 2NN.. partial), 199 (close), reprints (RF, RU).</summary>
        Public Function SendCmd(ByVal cmd As String) As Boolean
            If Puerto Is Nothing OrElse String.IsNullOrEmpty(cmd) Then Return False
            Anotar(cmd)
            If Documento Is Nothing AndAlso cmd.Length > 1 Then
                If "!""#$ ".IndexOf(cmd(0)) >= 0 Then Documento = "F"
                If cmd(0) = "d"c AndAlso Char.IsDigit(cmd(1)) Then Documento = "C"
                If cmd(0) = "`"c AndAlso Char.IsDigit(cmd(1)) Then Documento = "D"
            End If
            If Documento IsNot Nothing AndAlso cmd.Length = 3 AndAlso cmd(0) = "1"c AndAlso IsNumeric(cmd) Then
                Dim Memoria = Leer()
                If Documento = "F" Then Memoria("Factura") += 1
                If Documento = "C" Then Memoria("NotaCredito") += 1
                Guardar(Memoria)
                Documento = Nothing
            End If
            Return True
        End Function

        Public Function GetS1PrinterData() As S1PrinterData
            If Puerto Is Nothing Then Throw New IOException("Puerto fiscal cerrado")
            Dim Memoria = Leer()
            Return New S1PrinterData With {.LastInvoiceNumber = Memoria("Factura"), .LastCreditNoteNumber = Memoria("NotaCredito"),
                                           .RegisteredMachineNumber = Serial}
        End Function

        Public Function GetZReport() As ReportData
            If Puerto Is Nothing Then Throw New IOException("Puerto fiscal cerrado")
            Return New ReportData With {.NumberOfLastZReport = Leer()("Z")}
        End Function

        Public Function PrintXReport() As Boolean
            If Puerto Is Nothing Then Return False
            Anotar("PrintXReport")
            Return True
        End Function

        Public Function PrintZReport() As Boolean
            If Puerto Is Nothing Then Return False
            Dim Memoria = Leer()
            Memoria("Z") += 1
            Guardar(Memoria)
            Anotar("PrintZReport " & Memoria("Z"))
            Return True
        End Function

        ''' <summary>Reprints the Z reports numbered desde..hasta; the fiscal memory does not move.</summary>
        Public Function PrintZReport(ByVal desde As Integer, ByVal hasta As Integer) As Boolean
            If Puerto Is Nothing Then Return False
            Anotar("PrintZReport " & desde & "-" & hasta)
            Return True
        End Function

        Private Const Serial As String = "STANDIN0001"

        Private Shared ReadOnly Carpeta As String = AppDomain.CurrentDomain.BaseDirectory

        Private Sub Anotar(texto As String)
            File.AppendAllText(Path.Combine(Carpeta, "Tfhka.log"), Puerto & vbTab & texto & vbLf)
        End Sub

        Private Shared Function Leer() As Dictionary(Of String, Integer)
            Dim Memoria As New Dictionary(Of String, Integer) From {{"Factura", 0}, {"NotaCredito", 0}, {"Z", 0}}
            Dim Archivo = Path.Combine(Carpeta, "Tfhka.mem")
            If File.Exists(Archivo) Then
                For Each Linea In File.ReadAllLines(Archivo)
                    Dim Partes = Linea.Split("="c)
                    If Partes.Length = 2 Then Memoria(Partes(0)) = CInt(Partes(1))
                Next
            End If
            Return Memoria
        End Function

        Private Shared Sub Guardar(Memoria As Dictionary(Of String, Integer))
            File.WriteAllLines(Path.Combine(Carpeta, "Tfhka.mem"), Memoria.Select(Function(p) p.Key & "=" & p.Value))
        End Sub
    End Class

    Public Class S1PrinterData
        Public Property LastInvoiceNumber As Integer
        Public Property LastCreditNoteNumber As Integer
        Public Property RegisteredMachineNumber As String
    End Class

    Public Class ReportData
        Public Property NumberOfLastZReport As Integer
    End Class

    Public Class S2PrinterData
    End Class
    Public Class S3PrinterData
    End Class
    Public Class S4PrinterData
    End Class
    Public Class S5PrinterData
    End Class
    Public Class S8EPrinterData
    End Class
    Public Class S8PPrinterData
    End Class

End Namespace

Namespace TfhkaNet.[IF]
    Public Class PrinterStatus
    End Class
    Public Class SVPrinterData
    End Class
End Namespace

' Other countries' and Epson's drivers: the program only imports these namespaces.
Namespace TfhkaNet.[IF].VB
    Friend Module Importado
    End Module
End Namespace
Namespace TfhkaNet.[IF].VZ
    Friend Module Importado
    End Module
End Namespace
Namespace TfhkaNet.[IF].Epson
    Friend Module Importado
    End Module
End Namespace
