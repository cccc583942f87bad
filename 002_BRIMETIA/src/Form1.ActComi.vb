' Copies every line of a direct sale or an order into VENCOM, one insert per line, and can also
' send the same values to a remote web address. Act_Comi picks the line table and the transaction
' code from Tpo_Vta and reads the lines with the shared Rs recordset on Cn. When no
' foreign-currency flag is set, it converts the amounts with xTasaVigen, rounds them to two
' decimals and inserts them through EjecutarConParametros. For orders with the delivery-note flag
' it then marks the matching VENCOM rows. Cn must already be open, and Rs must be closed before
' the call, because both are reused rather than created here.
Imports System.Security
Imports Microsoft.Reporting.WinForms
Imports System.Net
Imports System.Net.Mail
Imports TfhkaNet
Imports ADODB

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' The inserts are not grouped, so an error partway through leaves the rows already written in
    ''' VENCOM and skips the rest.
    ''' </summary>
    Sub Act_Comi()
        Dim Transac As Long
        Dim P_Impuesto As Double
        Try
            Dim Fp_Sn As Integer = 0
            Dim Cod_Arti, Des_Arti As String
            Dim Can_Arti As Double
            Dim DescOtras As Double
            Dim xTipo_Suc As String
            Dim xTipo_Pro As Double
            Dim Pvp_Arti, Pvp_Bruto, P_Desc, B_Desc, Tipo_Desc, B_Impuesto, PVP_Neto,
            B_Desc_Adi, Total_Neto As Double

            ' Transac stays 0 for any other Tpo_Vta. In that case Rs is never opened, and reading
            ' EOF on the closed recordset raises an error that ends in the message box.
            If Globalvariables.Tpo_Vta = "VD" Then
                Transac = 201
            End If
            If Globalvariables.Tpo_Vta = "OT" Then
                Transac = 211
            End If

            ' With the delivery-note flag, both the reference and Control take Nro_Ref_Not. The
            ' rows are then keyed by the note number, and the P_RETE update after the loop finds
            ' them by it.
            If Globalvariables.xNotaEntre = True Then
                Nro_Ref_Fac = Nro_Ref_Not
            End If

            If Globalvariables.xNotaEntre = True Then
                Control.Text = Nro_Ref_Not
            End If
            If Control.Text = Nothing Then
                Control.Text = 0
            End If

            Dim Rs As ADODB.Recordset
            ' This is the module's shared recordset, not a new one.
            Rs = ConexionesBD.Rs

            If Globalvariables.Tpo_Vta = "OT" Then
                Rs.Open("Select *FROM SUORD_1 Where Nro_Orden = '" & Nro_Docu & "'", ConexionesBD.Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            End If
            If Globalvariables.Tpo_Vta = "VD" Then
                Rs.Open("Select *FROM SUFAC_1 Where Nro_Fac = '" & Nro_Docu & "'", ConexionesBD.Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)
            End If

            Do While Rs.EOF = False

                ' Each null becomes Nothing, which is 0 for the Double variables and an empty
                ' parameter for the strings. Every field is assigned again on each row, so no
                ' value carries over from the previous line.
                If Not IsDBNull(Rs.Fields("TIPO_PRO").Value) Then
                    xTipo_Pro = Rs.Fields("TIPO_PRO").Value
                Else
                    xTipo_Pro = Nothing
                End If

                If Not IsDBNull(Rs.Fields("COD_ARTI").Value) Then
                    Cod_Arti = Rs.Fields("COD_ARTI").Value
                Else
                    Cod_Arti = Nothing
                End If

                If Not IsDBNull(Rs.Fields("DES_ARTI").Value) Then
                    Des_Arti = Rs.Fields("DES_ARTI").Value
                Else
                    Des_Arti = Nothing
                End If

                If Not IsDBNull(Rs.Fields("CAN_ARTI").Value) Then
                    Can_Arti = Rs.Fields("CAN_ARTI").Value
                Else
                    Can_Arti = Nothing
                End If

                If Not IsDBNull(Rs.Fields("P_DESC").Value) Then
                    P_Desc = Rs.Fields("P_DESC").Value
                Else
                    P_Desc = Nothing
                End If

                If Not IsDBNull(Rs.Fields("TIPO_DESC").Value) Then
                    Tipo_Desc = Rs.Fields("TIPO_DESC").Value
                Else
                    Tipo_Desc = Nothing
                End If

                If Not IsDBNull(Rs.Fields("P_IMPUESTO").Value) Then
                    P_Impuesto = Rs.Fields("P_IMPUESTO").Value
                Else
                    P_Impuesto = Nothing
                End If

                If Not IsDBNull(Rs.Fields("DESC_ADIC").Value) Then
                    DescOtras = Rs.Fields("DESC_ADIC").Value
                Else
                    DescOtras = Nothing
                End If

                If Not IsDBNull(Rs.Fields("B_DESC_ADI").Value) Then
                    B_Desc_Adi = Rs.Fields("B_DESC_ADI").Value
                Else
                    B_Desc_Adi = Nothing
                End If

                If Not IsDBNull(Rs.Fields("TOTAL_NETO").Value) Then
                    Total_Neto = Rs.Fields("TOTAL_NETO").Value
                Else
                    Total_Neto = Nothing
                End If

                If Not IsDBNull(Rs.Fields("TIPO_SUC").Value) Then
                    xTipo_Suc = Rs.Fields("TIPO_SUC").Value
                Else
                    xTipo_Suc = Nothing
                End If

                ' These price fields are read without a null check. A null in any of them raises
                ' an error and stops the loop.
                Pvp_Arti = 0
                Pvp_Bruto = 0
                B_Desc = 0
                B_Impuesto = 0
                PVP_Neto = 0

                ' Order lines hold the price in Pvp_Arti and sale lines in Pre_Arti, so the column
                ' read must match the table opened above.
                If Globalvariables.Tpo_Vta = "OT" Then
                    Pvp_Arti = Rs.Fields("Pvp_Arti").Value
                End If
                If Globalvariables.Tpo_Vta = "VD" Then
                    Pvp_Arti = Rs.Fields("Pre_Arti").Value
                End If
                Pvp_Bruto = Rs.Fields("Pvp_Bruto").Value
                B_Desc = Rs.Fields("B_Desc").Value
                B_Impuesto = Rs.Fields("B_Impuesto").Value
                PVP_Neto = Rs.Fields("PVP_NETO").Value

                ' An empty xTipoMenda means the stored amounts are converted with the rate. For
                ' example, Pvp_Bruto 10 at a rate of 36.5 becomes 365. P_Desc, P_Impuesto,
                ' DescOtras, B_Desc_Adi and Total_Neto are not converted.
                If xTipoMenda = Nothing Then
                    Pvp_Bruto = Pvp_Bruto * xTasaVigen
                    B_Desc = B_Desc * xTasaVigen
                    B_Impuesto = B_Impuesto * xTasaVigen
                    PVP_Neto = PVP_Neto * xTasaVigen
                    Pvp_Arti = Pvp_Arti * xTasaVigen
                End If

                ' Each amount is rounded to two decimals by formatting it as text and converting
                ' it back. For example, 12.3456 becomes 12.35.
                Pvp_Bruto = FormatNumber(Pvp_Bruto, 2)
                B_Desc = FormatNumber(B_Desc, 2)
                B_Impuesto = FormatNumber(B_Impuesto, 2)
                PVP_Neto = FormatNumber(PVP_Neto, 2)
                Pvp_Arti = FormatNumber(Pvp_Arti, 2)

                ' There are 42 columns and 42 markers, and the values bind by position. Casa
                ' through pvp_ante get nine Nothing values, and Control goes to the control
                ' column. Every value is sent as text, including Today and the time, which use the
                ' current culture's format.
                EjecutarConParametros("Insert Into VENCOM (" &
                                     "cod_suc," &
                                     "Nro_doc," & 'Numero de Factura
                                     "Nro_fac," & 'Nro_Control
                                     "motivo," &
                                     "cond_vent," &
                                     "transac," &
                                     "fec_fac," &
                                     "hor_fec," &
                                     "tipo_pro," & 'tipo de Producto
                                     "cod_arti," &
                                     "des_arti," &
                                     "cos_arti," &
                                     "can_arti," &
                                     "Pvp_Arti," &
                                     "Pvp_bruto," &
                                     "p_desc," &
                                     "b_desc," &
                                     "tipo_desc," &
                                     "p_impuesto," &
                                     "b_impuesto," &
                                     "pvp_neto," &
                                     "p_desc_adi," &
                                     "b_desc_adi," &
                                     "total_neto," &
                                     "Cod_emp," &
                                     "cod_emp2," &
                                     "cod_opt," &
                                     "cod_cli," &
                                     "cedula," & 'cedula
                                     "nom_clie," & 'nombre del cliente
                                     "tipo_suc," &
                                     "casa," &
                                     "modelo," &
                                     "color," &
                                     "linea," &
                                     "sub_linea," &
                                     "clase," &
                                     "tipo_visi," &
                                     "usuario," &
                                     "pvp_ante," &
                                     "control," &
                                     "cod_prov" &
                                      ") values (" &
                                     "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, " &
                                     "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                                     Globalvariables.innCod_Suc, Nro_Docu, Nro_Ref_Fac, Nothing, Cond_Vta, Transac, Today,
                                     TimeOfDay.ToString("HH:mm:ss"), xTipo_Pro, Cod_Arti, Des_Arti, "0", Can_Arti, Pvp_Arti, Pvp_Bruto, P_Desc, B_Desc, Tipo_Desc, P_Impuesto,
                                     B_Impuesto, PVP_Neto, DescOtras, B_Desc_Adi, Total_Neto, Bus_Ate, Bus_Ent, Bus_Opt, Nothing, Cedula.Text, Razon.Text, xTipo_Suc, Nothing,
                                     Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Convert.ToDouble(Control.Text), Nothing)

                ' The remote send runs once per line, after the local insert. A failure here only
                ' shows a message, and the loop goes on to the next line.
                If Globalvariables.xStCloud = "x" Then
                    Try
                        Dim Comando, Requ, DireccionCompleta As String
                        Dim FechaEn As Date = Today
                        Dim vFecha As String = FechaEn.ToString("yyyy-MM-dd")
                        ' Slashes and semicolons become spaces because the fields are joined with
                        ' ";" inside the URL path. If(...) supplies an empty string when Replace
                        ' returns Nothing, since EscapeDataString does not accept Nothing.
                        Dim vDescrOrt1 = Replace(Des_Arti, "/", " ")
                        Dim vDescrOrt2 = Uri.EscapeDataString(If(Replace(vDescrOrt1, ";", " "), ""))
                        Dim vClienteOrt1 = Replace(Razon.Text, "/", " ")
                        Dim vClienteOrt2 = Uri.EscapeDataString(If(Replace(vClienteOrt1, ";", " "), ""))
                        ' The protocol setting applies to the whole process, not just this
                        ' request.
                        If Globalvariables.xUrlSecurity = 1 Then
                            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
                        End If

                        ' The fields follow the insert's value order, with the date as yyyy-MM-dd
                        ' and Fp_Sn (0) added at the end. Nothing adds no text, so empty fields
                        ' show up as adjacent separators such as ";;". Numbers use the current
                        ' culture's format.
                        Comando = Globalvariables.innCod_Suc & ";" & Nro_Docu & ";" & Nro_Ref_Fac & ";" & Nothing & ";" & Cond_Vta & ";" & Transac & ";" & vFecha & ";" &
                    xTipo_Pro & ";" & Cod_Arti & ";" & vDescrOrt2 & ";" & "0" & ";" & Can_Arti & ";" & Pvp_Arti & ";" & Pvp_Bruto & ";" & P_Desc & ";" & B_Desc & ";" & Tipo_Desc & ";" & P_Impuesto & ";" &
                    B_Impuesto & ";" & PVP_Neto & ";" & DescOtras & ";" & B_Desc_Adi & ";" & Total_Neto & ";" & Bus_Ate & ";" & Bus_Ent & ";" & Bus_Opt & ";" & Nothing & ";" & Uri.EscapeDataString(Cedula.Text) & ";" & vClienteOrt2 & ";" & xTipo_Suc & ";" &
                    Nothing & ";" & Nothing & ";" & Nothing & ";" & Nothing & ";" & Nothing & ";" & Nothing & ";" & Nothing & ";" & Nothing & ";" & Nothing & ";" & Uri.EscapeDataString(Control.Text) & ";" & Nothing & ";" & Fp_Sn

                        DireccionCompleta = Globalvariables.xUrlProtocol & Globalvariables.xUrlDomain & "/ligajusticiavencom/" & Comando
                        Requ = leerPaginaWeb(DireccionCompleta) 'para validar que el comando se inserto o no en la pagina del rbm
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try
                End If
                Rs.MoveNext()
            Loop
            Rs.Close()
            Rs = Nothing

            If Globalvariables.Tpo_Vta = "OT" Then
                ' Rs1 is the same shared recordset opened again. This works only because Rs was
                ' closed just above; setting the local Rs to Nothing does not release the module's
                ' object.
                Dim Rs1 As ADODB.Recordset = ConexionesBD.Rs
                Rs1.Open("Select *From SUORD Where Nro_Orden = '" & Nro_Docu & "'", ConexionesBD.Cn, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockUnspecified)

                ' The SUORD header only gates the update. Every VENCOM row with this reference and
                ' transaction 211 gets P_RETE 1, including rows written by earlier calls.
                If Not Rs1.EOF Then
                    If Globalvariables.xNotaEntre = True Then
                        ConexionesBD.Cn.Execute("Update VENCOM set P_RETE = '" & 1 & "' where Nro_fac = '" & Nro_Ref_Fac & "' and transac = '" & 211 & "'")
                    End If
                End If
                Rs1.Close()
                Rs1 = Nothing
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Each value becomes an unnamed input text parameter in the order given, so the values must
    ''' line up with the "?" markers. Nothing becomes an empty string, and the size is at least 1 so
    ''' an empty string still has a valid length.
    ''' </summary>
    Private Sub EjecutarConParametros(ByVal Sql As String, ByVal ParamArray Valores() As Object)
        Dim Cmd As New ADODB.Command
        Cmd.ActiveConnection = ConexionesBD.Cn
        Cmd.CommandText = Sql
        Cmd.CommandType = ADODB.CommandTypeEnum.adCmdText
        For Each Valor As Object In Valores
            Dim Texto As String = "" & Valor
            Cmd.Parameters.Append(Cmd.CreateParameter("", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(Texto.Length, 1), Texto))
        Next
        Cmd.Execute()
    End Sub


End Class
