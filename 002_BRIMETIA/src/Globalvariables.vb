''' <summary>
''' Module-level state shared across the program: values are written by one routine and read by
''' others without being passed as arguments, so they persist for the whole run and the order of
''' writes and reads matters. Some routines in Funciones leave their results here instead of only in
''' their return values.
''' </summary>
Module Globalvariables

    Public xVarP_Rif As String = Nothing
    Public xVarP_Ced As String = Nothing
    Public xValNacClie As String = Nothing
    Public xValCedClie As String = Nothing
    Public NomServer As String
    Public cUserConexion As String
    Public cUserPassword As String
    Public cInstanciaSQL As String
    Public IdRegisttrValite As String
    Public IdLicenciaValite As String
    Public ValidAcceso As String
    Public DNSnameEquipo As String
    Public FecCambioTasa As Date
    Public FecCierredia As Boolean
    Public xCod_Tit As String
    Public innCod_Suc As String
    Public innNom_Suc As String
    Public innNom_Usu As String
    Public innDir_Suc As String
    Public innDi2_Suc As String
    Public innTlf_Suc As String
    Public innFax_Suc As String
    Public innCod_Usu As String
    Public Niv_Usu As String
    Public innRif_Suc As String
    Public OPC_DEV As Integer

    Public Operativo As String
    Public sTaller As String
    Public miCodigoClie As String
    Public FormAct As Long
    Public FormActSeniat As Long
    ''' <summary>
    ''' Encripta1 and Desencri1 receive the shifted text built by ENCRIPTAR and DESENCRIPTAR
    ''' respectively.
    ''' </summary>
    Public Encripta1 As String
    Public Desencri1 As String

    Public func As New TextChar
    Public sPVP_MonEXT As String
    Public sPVPMonLib As String
    Public xNotaEntre As Boolean
    Public sPVPFactor As Double
    Public sPVPMonImp As String
    Public Tpo_Vta As String
    Public Factor As Double
    Public IVA As String
    Public PrivINC As String
    Public PrivMOD As String
    Public PrivELI As String
    Public Tpo_Imp As String
    Public SerialImpfi As String
    Public xCopiDoc As Integer
    Public CONFIG_IMP As String
    Public DocumenPan As String
    Public xNENTREGA As String
    Public xConfTick As String
    Public sIGTF As String
    Public tIGTF As String
    Public Firmware As String
    Public ConexionP As String
    ''' <summary>
    ''' nMes, nAnio and nErr hold the month, year and error flag from the most recent nPer call; a
    ''' caller reads nErr after nPer to learn whether the period was valid.
    ''' </summary>
    Public nMes As String
    Public nAnio As String
    Public nErr As Boolean
    Public xUrlProtocol As String
    Public xUrlDomain As String
    Public xUrlSecurity As Long
    Public xStCloud As String

End Module
