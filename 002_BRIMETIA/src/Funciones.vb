' Shared helper routines: escaping text for filter expressions, evaluating a two-operand price
' expression, a one-character shift of strings, checking an mm/aaaa period, and moving images
' between Image objects, byte arrays and comma-separated text. An image becomes JPEG bytes in
' ImagenToBytes, and bytesToString writes those bytes as a comma-separated decimal list.
' ConsultaByte reads a list in that format from the LOGO column of CONFIGFISCAL and rebuilds the
' byte array that BytesToImagen turns back into an image. Several routines leave their results in
' module-level variables of Globalvariables or work through the shared Cn and Rs objects.
Option Explicit On
Imports System.IO
Imports ADODB
Imports TfhkaNet

Module Funciones

    'Escapa los caracteres especiales del texto usado en el filtro
    Public Function EscaparFiltro(ByVal texto As String) As String
        ' Single quotes are doubled so the text cannot end a quoted literal, and [, ], * and % are
        ' each wrapped in brackets so a LIKE pattern matches them literally; for example O'Br*n
        ' becomes O''Br[*]n. Nothing comes back as Nothing.
        If texto Is Nothing Then Return texto
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In texto
            Select Case c
                Case "'"c
                    sb.Append("''")
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Splits the text at an operator (*, /, + or -) into a left and a right operand, formats each
    ''' to two decimals with FormatNumber and applies the operator; for 10*3 the operands are 10 and
    ''' 3, giving 30. With no operator the input text is returned as is, and on an error a message
    ''' is shown and the text reached so far is returned.
    ''' </summary>
    Public Function CalPrecio(Valor) As String
        Dim strValor As String
        Dim strPrecio1 As String
        Dim strPrecio2 As String
        Dim strOperador As String
        Dim intI As Long
        Dim blnSuma As Boolean
        Dim errT As Exception

        Try
            blnSuma = False
            strPrecio1 = Nothing
            strPrecio2 = Nothing
            strOperador = Nothing
            strValor = CStr(Valor)
            For intI = 1 To Len(strValor)
                ' Once any operator is seen, every later non-operator character goes to the second
                ' operand, and the last operator found is the one applied; for 5+2*3 the operands
                ' are 5 and 23 with *, giving 115.
                If Mid(strValor, intI, 1) = "*" Or Mid(strValor, intI, 1) = "/" Or Mid(strValor, intI, 1) = "+" Or Mid(strValor, intI, 1) = "-" Then
                    strOperador = Mid(strValor, intI, 1)
                    blnSuma = True
                Else
                    If blnSuma = False Then
                        strPrecio1 = strPrecio1 & Mid(strValor, intI, 1)
                    End If
                    If blnSuma = True Then
                        strPrecio2 = strPrecio2 & Mid(strValor, intI, 1)
                    End If
                End If
            Next
            If strOperador = "*" Then
                strValor = CStr(FormatNumber(strPrecio1, 2) * FormatNumber(strPrecio2, 2))
            End If
            If strOperador = "/" Then
                strValor = CStr(FormatNumber(strPrecio1, 2) / FormatNumber(strPrecio2, 2))
            End If

            If strOperador = "-" Then
                strValor = CStr(FormatNumber(strPrecio1, 2) - FormatNumber(strPrecio2, 2))
            End If
            If strOperador = "+" Then
                ' Addition converts both formatted strings with CDbl first, because + between two
                ' strings would join them instead of adding.
                strValor = CStr(CDbl(FormatNumber(strPrecio1, 2)) + CDbl(FormatNumber(strPrecio2, 2)))
            End If

        Catch errT
            MessageBox.Show(Err.Description)
        End Try
        Return strValor
    End Function

    ''' <summary>
    ''' Builds in Encripta1 a copy of Valor with each character, up to the trimmed length, moved one
    ''' code down (B becomes A); callers that need the shifted text read Encripta1.
    ''' </summary>
    Public Function ENCRIPTAR(ByVal Valor As String)
        Dim intI As Integer
        Dim intLen As Integer
        Encripta1 = Valor
        intLen = Len(Trim(Valor))
        For intI = 1 To intLen
            Mid(Encripta1, intI, 1) = Chr(Asc(Mid(Valor, intI, 1)) - 1)
        Next intI
        ENCRIPTAR = Valor ' retorna en varible string lo q le mande
        Exit Function
    End Function
    ''' <summary>
    ''' Applies the opposite shift to ENCRIPTAR, writing each character one code up into Desencri1
    ''' (A becomes B).
    ''' </summary>
    Public Function DESENCRIPTAR(ByVal Valor As String)
        Dim intI, intLen As Integer

        Desencri1 = Valor
        intLen = Len(Trim(Valor))
        For intI = 1 To intLen
            Mid(Desencri1, intI, 1) = Chr(Asc(Mid(Valor, intI, 1)) + 1)
        Next intI
        DESENCRIPTAR = Valor ' retorna en varible string lo q le mande
        Exit Function
    End Function

    ''' <summary>
    ''' Expects mm/aaaa, e.g. 03/2024: characters 1-2 give nMes 03 and the characters from position
    ''' 4 give nAnio 2024. Each failed check (month 1-12, year 1980-2050, length exactly 7) shows
    ''' its own message and sets nErr, so callers test nErr rather than the returned text, which is
    ''' the input itself.
    ''' </summary>
    Public Function nPer(ByVal Periodo As String) As String
        nPer = Periodo
        nMes = Mid(Periodo, 1, 2)
        nAnio = Mid(Periodo, 4, 8)
        nErr = False


        If Val(nMes) = 0 Or Val(nMes) > 12 Then MsgBox("Verifique el Formato de fecha, mm/aaaa", vbInformation) : nErr = True
        If Val(nAnio) < 1980 Or Val(nAnio) > 2050 Then MsgBox("Verifique el Formato de fecha, mm/aaaa", vbInformation) : nErr = True
        If Len(nPer) <> 7 Then MsgBox("Verifique el Formato de fecha, mm/aaaa", vbInformation) : nErr = True
        '=======================================================================
        ' BYTES TO STRING
        '=======================================================================
    End Function

    ''' <summary>
    ''' Writes each byte in decimal followed by a comma, so {255, 216} becomes 255,216, with a
    ''' trailing comma; a Nothing array raises an error that is caught and reported, and an empty
    ''' string is returned.
    ''' </summary>
    Public Function bytesToString(arreglo As Byte()) As String
        Dim cadena As String = ""
        Dim i As Integer
        Try
            For i = 0 To arreglo.Length - 1
                cadena = cadena & arreglo(i).ToString & ","
            Next
        Catch ex As Exception
            MsgBox("No lo convirtio a string por: " & ex.ToString)
        End Try
        Return cadena
    End Function


    '=======================================================================
    ' TRANSFORMA UN OBJETO IMAGEN A BYTES
    '=======================================================================

    Public Function ImagenToBytes(Imagen As Image) As Byte()
        Dim Bytes() As Byte = Nothing
        Try
            If Imagen IsNot Nothing Then
                Dim mstream As New System.IO.MemoryStream
                ' The image is re-encoded as JPEG whatever its source format, so the bytes need
                ' not match the original file.
                Imagen.Save(mstream, Imaging.ImageFormat.Jpeg)
                ' ToArray returns only the bytes of the written image.
                Bytes = mstream.ToArray
            Else : Return Nothing
            End If
        Catch ex As Exception
            MsgBox("No convirtio a Byte por: " & ex.ToString)
        End Try
        Return Bytes

    End Function

    '=======================================================================
    ' TRANSFORMA UN BYTES EN OBJETO IMAGEN 
    '=======================================================================

    Public Function BytesToImagen(Imagen As Byte()) As Image
        Try
            If Imagen IsNot Nothing Then
                ' The stream is not disposed because an Image made by FromStream needs its stream
                ' open for as long as the image is used; bytes that cannot be read as an image
                ' give Nothing instead of an error.
                Dim mstream As New System.IO.MemoryStream(Imagen)
                Dim imgResultado As Image = Image.FromStream(mstream)
                Return imgResultado
            Else : Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    '//////////////////////////////////////////////////////////////////////////////////////////
    'CONVERTIR IMAGEN A BYTE PARA GUARDAR LA IMAGEN DE BASE DE DATO CONCEPTO DE PAISES 
    '/////////////////////////////////////////////////////////////////////////////////////////
    Public Function ConsultaByte(ByVal Identificacion As String) As Byte()
        Call ConectADO()
        Dim Consulta As String = ""
        Dim iContador As Integer = 0
        Dim LectImagRect() As Byte = Nothing

        Try
            Dim cmd As New ADODB.Command
            ' The query runs on the module-level Cn and Rs; Rs is closed on both the normal and
            ' the error path so it can be opened again by the next caller.
            cmd.ActiveConnection = Cn
            cmd.CommandText = "SELECT *FROM CONFIGFISCAL WHERE iD_Logo = ?"
            ' The identifier is bound as a parameter rather than joined into the SQL text, and
            ' Nothing is sent as an empty string.
            cmd.Parameters.Append(cmd.CreateParameter("iD_Logo", DataTypeEnum.adVarChar, ParameterDirectionEnum.adParamInput, 255, If(Identificacion, "")))
            Rs.Open(cmd)
            ' Only the first matching row's LOGO is read; with no match Consulta stays empty.
            If Rs.EOF = False Then
                Consulta = Rs.Fields("LOGO").Value

            End If
            Rs.Close()

            ' The trailing comma from bytesToString is removed first, and empty entries stay 0.
            ' An empty Consulta gives a one-byte array.
            Dim arreglo() As String = Consulta.TrimEnd(","c).Split(",")
            ReDim LectImagRect(arreglo.Length - 1)

            For iContador = 0 To arreglo.Length - 1
                If arreglo(iContador).Equals("") = False Then
                    ' Each decimal string is converted implicitly to Byte, so 255,216, yields the
                    ' bytes 255 and 216.
                    LectImagRect(iContador) = arreglo(iContador)
                End If
            Next


        Catch ex As Exception
            ' After a failure the array built so far is returned, or Nothing if it was never
            ' sized.
            If (Rs.State And ObjectStateEnum.adStateOpen) <> 0 Then Rs.Close()
        End Try
        Return LectImagRect
    End Function

End Module
