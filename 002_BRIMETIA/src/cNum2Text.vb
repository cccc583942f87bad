''' <summary>
''' Converts a numeric string into uppercase Spanish words in the style of a check amount, with the
''' cents written as a fraction of 100. A single function does all the work. It strips a leading
''' minus sign and leading zeros, then splits the text at the decimal point. It walks the integer
''' digits from the highest place down, choosing hundreds, tens or units words by each digit's place
''' within its group of three, and adds MIL or MILLON/MILLONES after the thousands and millions
''' groups. A flag carried from the tens step to the units step suppresses the units word when the
''' tens word already names the whole pair.
''' </summary>
Module cNum2Text
    ''' <summary>
    ''' Returns the words for the integer part followed by "CON nn/100 CTS."; for example, "125.5"
    ''' gives "CIENTO VEINTICINCO CON 50/100 CTS.".
    ''' </summary>
    Public Function Letras(ByVal numero As String) As String
        '*********************************************************************
        'Función: Devuelve el texto de un numero enviado como parámetro.
        '*********************************************************************

        Dim numerotmp As Integer 'posicion del digito del numero que se esta evaluando
        Dim entero As String    'almacena la parte entera del numero 
        Dim decimal1 As String   'almacena la parte decimal del numero 
        ' Holds "N" or "S". While splitting, it marks whether the decimal point has been passed;
        ' later, it marks whether the tens word already covers the units digit.
        Dim flag As String      'control para saber si el numero tiene decimales o no 
        Dim x As Integer
        Dim strResultado As String 'Almacena la conversion a letras del numero que se paso como parametro '

        flag = "N"  'Control para determinar la presencia de decimales 

        ' A leading minus is removed and "MENOS " starts the result, so the rest of the
        ' conversion, including the range check, works on the magnitude.
        If Mid(numero, 1, 1) = "-" Then 'EVALUA SI EL PRIMER CARACTER ES UN SIGNO MENOS 
            numero = Mid(numero, 2, (numero.ToString.Length - 1)).ToString
            strResultado = "MENOS "
        End If

        'remover los ceros a la izquierda del número 
        For x = 1 To numero.ToString.Length
            ' The loop bound is the original length, so every leading zero can be removed; "007"
            ' becomes "7" and "0.5" becomes ".5".
            If Mid(numero, 1, 1) = "0" Then
                numero = Trim(Mid(numero, 2, numero.ToString.Length).ToString)
                ' When only zeros were given, the result is cleared, which also drops a "MENOS "
                ' prefix, so "-0" and "000" both end up as just "CON 00/100 CTS.".
                If Trim(numero.ToString.Length) = 0 Then
                    strResultado = ""
                End If
            Else
                Exit For
            End If
        Next

        ' Characters before the first point go to entero, and all later ones except further points
        ' go to decimal1; with no point, decimal1 stays empty.
        For x = 1 To Len(numero)
            If Mid(numero, x, 1) = "." Then
                flag = "S"
            ElseIf flag = "N" Then
                entero = entero + Mid(numero, x, 1)
            Else
                decimal1 = decimal1 + Mid(numero, x, 1)
            End If
        Next x

        'validar números decimales
        If Len(decimal1) = 1 Then
            ' A single decimal digit is tenths, so "5" becomes "50" cents; longer decimal parts
            ' are passed through unchanged.
            decimal1 = decimal1 + "0"
        End If

        ' The flag is reset so it now means "units already named by the tens word"; for a one- or
        ' two-digit integer no hundreds step runs to set it.
        flag = "N"

        ' Val reads the whole remaining text including decimals, so anything above 999999999
        ' returns an empty string instead of words.
        If Val(numero) <= 999999999 Then
            ' x is the place of the digit counted from the right (1 = units, 4 = units of
            ' thousands, 7 = units of millions), and numerotmp turns it into the position from the
            ' left; for "345", x = 3 reads position 1.
            For x = Len(entero) To 1 Step -1
                numerotmp = Len(entero) - (x - 1)
                Select Case x
                    ' Places 3, 6 and 9 are hundreds; flag is reset so a units digit in this group
                    ' prints unless the following tens step sets it.
                    Case 3, 6, 9
                        '** Evalua las centenas ** 
                        flag = "N"
                        Select Case Mid(entero, numerotmp, 1)
                            Case "1"
                                ' Exactly 100 in the group reads CIEN, and any other 1xx reads
                                ' CIENTO, so 105 gives CIENTO CINCO.
                                If Mid(entero, numerotmp + 1, 1) = "0" And Mid(entero, numerotmp + 2, 1) = "0" Then
                                    strResultado = strResultado + "CIEN "
                                Else
                                    strResultado = strResultado + "CIENTO "
                                End If
                            Case "2"
                                strResultado = strResultado + "DOSCIENTOS "
                            Case "3"
                                strResultado = strResultado + "TRESCIENTOS "
                            Case "4"
                                strResultado = strResultado + "CUATROCIENTOS "
                            Case "5"
                                strResultado = strResultado + "QUINIENTOS "
                            Case "6"
                                strResultado = strResultado + "SEISCIENTOS "
                            Case "7"
                                strResultado = strResultado + "SETECIENTOS "
                            Case "8"
                                strResultado = strResultado + "OCHOCIENTOS "
                            Case "9"
                                strResultado = strResultado + "NOVECIENTOS "
                        End Select

                    ' A tens digit of 0 matches no case, which leaves flag as the hundreds step
                    ' set it, so 105 still writes its units.
                    Case 2, 5, 8
                        '** Evalua las decenas ** 
                        Select Case Mid(entero, numerotmp, 1)
                            Case "1"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    ' Ten to fifteen have their own words, so flag "S" stops the
                                    ' units step from adding a second word.
                                    flag = "S"
                                    strResultado = strResultado + "DIEZ "
                                End If
                                If Mid(entero, numerotmp + 1, 1) = "1" Then
                                    flag = "S"
                                    strResultado = strResultado + "ONCE "
                                End If
                                If Mid(entero, numerotmp + 1, 1) = "2" Then
                                    flag = "S"
                                    strResultado = strResultado + "DOCE "
                                End If
                                If Mid(entero, numerotmp + 1, 1) = "3" Then
                                    flag = "S"
                                    strResultado = strResultado + "TRECE "
                                End If
                                If Mid(entero, numerotmp + 1, 1) = "4" Then
                                    flag = "S"
                                    strResultado = strResultado + "CATORCE "
                                End If
                                If Mid(entero, numerotmp + 1, 1) = "5" Then
                                    flag = "S"
                                    strResultado = strResultado + "QUINCE "
                                End If
                                ' Digits 6 to 9 compare greater than "5" as strings. DIECI has no
                                ' trailing space, so the units word joins it, giving DIECISIETE
                                ' for 17.
                                If Mid(entero, numerotmp + 1, 1) > "5" Then
                                    flag = "N"
                                    strResultado = strResultado + "DIECI"
                                End If
                            Case "2"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    strResultado = strResultado + "VEINTE "
                                    flag = "S"
                                Else
                                    ' VEINTI is likewise joined to the units word, so 23 gives
                                    ' VEINTITRES; thirty and above instead use a separate "Y"
                                    ' before the units.
                                    strResultado = strResultado + "VEINTI"
                                    flag = "N"
                                End If
                            Case "3"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    strResultado = strResultado + "TREINTA "
                                    flag = "S"
                                Else
                                    strResultado = strResultado + "TREINTA Y "
                                    flag = "N"
                                End If
                            Case "4"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    strResultado = strResultado + "CUARENTA "
                                    flag = "S"
                                Else
                                    strResultado = strResultado + "CUARENTA Y "
                                    flag = "N"
                                End If
                            Case "5"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    strResultado = strResultado + "CINCUENTA "
                                    flag = "S"
                                Else
                                    strResultado = strResultado + "CINCUENTA Y "
                                    flag = "N"
                                End If
                            Case "6"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    strResultado = strResultado + "SESENTA "
                                    flag = "S"
                                Else
                                    strResultado = strResultado + "SESENTA Y "
                                    flag = "N"
                                End If
                            Case "7"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    strResultado = strResultado + "SETENTA "
                                    flag = "S"
                                Else
                                    strResultado = strResultado + "SETENTA Y "
                                    flag = "N"
                                End If
                            Case "8"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    strResultado = strResultado + "OCHENTA "
                                    flag = "S"
                                Else
                                    strResultado = strResultado + "OCHENTA y "
                                    flag = "N"
                                End If
                            Case "9"
                                If Mid(entero, numerotmp + 1, 1) = "0" Then
                                    strResultado = strResultado + "NOVENTA "
                                    flag = "S"
                                Else
                                    strResultado = strResultado + "NOVENTA Y "
                                    flag = "N"
                                End If
                        End Select

                    ' Places 1, 4 and 7 are units, and each word is written only while flag is
                    ' "N".
                    Case 1, 4, 7
                        '** Evalua las unidades ** 
                        Select Case Mid(entero, numerotmp, 1)
                            Case "1"
                                If flag = "N" Then
                                    ' The last digit reads UNO, but a 1 before MIL or MILLON reads
                                    ' UN, so 1000 gives UN MIL and 1000000 gives UN MILLON.
                                    If (x = 1) Then
                                        strResultado = strResultado + "UNO "
                                    Else
                                        strResultado = strResultado + "UN "
                                    End If
                                End If
                            Case "2"
                                If flag = "N" Then
                                    strResultado = strResultado + "DOS "
                                End If
                            Case "3"
                                If flag = "N" Then
                                    strResultado = strResultado + "TRES "
                                End If
                            Case "4"
                                If flag = "N" Then
                                    strResultado = strResultado + "CUATRO "
                                End If
                            Case "5"
                                If flag = "N" Then
                                    strResultado = strResultado + "CINCO "
                                End If
                            Case "6"
                                If flag = "N" Then
                                    strResultado = strResultado + "SEIS "
                                End If
                            Case "7"
                                If flag = "N" Then
                                    strResultado = strResultado + "SIETE "
                                End If
                            Case "8"
                                If flag = "N" Then
                                    strResultado = strResultado + "OCHO "
                                End If
                            Case "9"
                                If flag = "N" Then
                                    strResultado = strResultado + "NUEVE "
                                End If
                        End Select
                End Select

                If x = 4 Then ' Si la centena es 4 escribe MIL 
                    ' The test reads characters 4 to 6 counted from the left. For an integer of
                    ' six digits or fewer it always holds. For 5000000, those characters are all
                    ' zero and the length is 7, so MIL is skipped and the result is CINCO
                    ' MILLONES.
                    If Mid(entero, 6, 1) <> "0" Or Mid(entero, 5, 1) <> "0" Or Mid(entero, 4, 1) <> "0" _
                    Or (Mid(entero, 6, 1) = "0" And Mid(entero, 5, 1) = "0" And Mid(entero, 4, 1) = "0" And Len(entero) <= 6) Then
                        strResultado = strResultado + "MIL "
                    End If
                End If

                If x = 7 Then ' Si la centena es 7 u 8 (millon) escribe MILLON 
                    ' Singular MILLON is written only when the integer has seven digits and starts
                    ' with 1; 21000000 has eight digits and gives MILLONES.
                    If Len(entero) = 7 And Mid(entero, 1, 1) = "1" Then
                        strResultado = strResultado + "MILLON "
                    Else
                        strResultado = strResultado + "MILLONES "
                    End If
                End If
            Next x
            ' Decimal digits are copied as text rather than spelled out, and an empty decimal part
            ' is shown as 00.
            If decimal1 <> "" Then
                Letras = strResultado + "CON " + decimal1 + "/100 CTS."
            Else
                Letras = strResultado + "CON 00/100 CTS."
            End If
        Else
            Letras = ""
        End If
    End Function

End Module
