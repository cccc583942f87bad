''' <summary>
''' Declares the entry points of the native library PNPDLL.DLL so the rest of the program can call
''' them as ordinary module functions, and adds three shared string fields. Every declaration uses
''' Ansi marshaling and takes and returns only strings, so the caller must format numeric values
''' such as quantities, amounts and rates as text. The library is loaded and each function is bound
''' only when it is first called, so a missing DLL or entry point shows up as an exception at that
''' call rather than at startup.
''' </summary>
Module PNP
    ''' <summary>
    ''' Ansi marshaling converts each .NET string to the system ANSI code page on the way in and
    ''' back on the way out, so characters outside that code page do not survive the round trip.
    ''' </summary>
    Public Declare Ansi Function PFabrefiscal Lib "PNPDLL.DLL" (ByVal Razon As String, ByVal RIF As String) As String
    Public Declare Ansi Function PFcomando Lib "PNPDLL.DLL" (ByVal comando As String) As String
    Public Declare Ansi Function PFtotal Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFrepz Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFrepx Lib "PNPDLL.DLL" () As String
    ''' <summary>
    ''' All four values, including cantidad, monto and iva, cross the boundary as text; the library,
    ''' not this declaration, decides which number format it expects.
    ''' </summary>
    Public Declare Ansi Function PFrenglon Lib "PNPDLL.DLL" (ByVal Descripcion As String, ByVal cantidad As String, ByVal monto As String, ByVal iva As String) As String
    Public Declare Ansi Function PFabrepuerto Lib "PNPDLL.DLL" (ByVal numero As String) As String
    Public Declare Ansi Function PFcierrapuerto Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFDisplay950 Lib "PNPDLL.DLL" (ByVal edlinea As String) As String
    Public Declare Ansi Function PFAbreNF Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFLineaNF Lib "PNPDLL.DLL" (ByVal edlinea As String) As String


    Public Declare Ansi Function PFCierraNF Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFCortar Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFTfiscal Lib "PNPDLL.DLL" (ByVal edlinea As String) As String
    Public Declare Ansi Function PFparcial Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFSerial Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFtoteconomico Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFCancelaDoc Lib "PNPDLL.DLL" (ByVal edlinea As String, ByVal monto As String) As String
    Public Declare Ansi Function PFGaveta Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFDevolucion Lib "PNPDLL.DLL" (ByVal Razon As String, ByVal RIF As String, ByVal comp As String, ByVal maqui As String, ByVal Fecha As String, ByVal Hora As String) As String
    Public Declare Ansi Function PFSlipON Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFSLIPOFF Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFestatus Lib "PNPDLL.DLL" (ByVal edlinea As String) As String
    Public Declare Ansi Function PFreset Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFendoso Lib "PNPDLL.DLL" (ByVal campo1 As String, ByVal campo2 As String, ByVal campo3 As String, ByVal tipoendoso As String) As String
    Public Declare Ansi Function PFCheque2 Lib "PNPDLL.DLL" (ByVal mon As String, ByVal ben As String, ByVal fec As String, ByVal c1 As String, ByVal c2 As String, ByVal c3 As String, ByVal c4 As String, ByVal campo1 As String, ByVal campo2 As String) As String
    Public Declare Ansi Function PFcambiofecha Lib "PNPDLL.DLL" (ByVal edfecha As String, ByVal edhora As String) As String
    Public Declare Ansi Function PFcambiatasa Lib "PNPDLL.DLL" (ByVal t1 As String, ByVal t2 As String, ByVal t3 As String) As String
    Public Declare Ansi Function PFBarra Lib "PNPDLL.DLL" (ByVal edbarra As String) As String
    Public Declare Ansi Function PFVoltea Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFLeereloj Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFrepMemNF Lib "PNPDLL.DLL" (ByVal desf As String, ByVal hasf As String, ByVal modmem As String) As String
    Public Declare Ansi Function PFRepMemoriaNumero Lib "PNPDLL.DLL" (ByVal desn As String, ByVal hasn As String, ByVal modmem As String) As String
    Public Declare Ansi Function PFCambtipoContrib Lib "PNPDLL.DLL" (ByVal tip As String) As String
    Public Declare Ansi Function PFultimo Lib "PNPDLL.DLL" () As String
    Public Declare Ansi Function PFTipoImp Lib "PNPDLL.DLL" () As String

    ''' <summary>
    ''' These public module fields are program-wide state shared by any code that uses PNP; nothing
    ''' in this module assigns them, so they start as Nothing.
    ''' </summary>
    Public StaPF As String
    Public ScanPrint As String
    Public Respuest As String

End Module
