' Builds a listing of goods, service or pre-load entries for a date range. It fills two work
' tables, Cab_Ord for the header and SIPTEMP for the rows, and then shows rpListadoEntrada over
' them. Loading the form connects and calls Limpiar, which sets default filters and decides from
' the CARGOS and SISUC tables whether the transport and sampling filters are shown. The print
' button checks the dates, then runs ArchTemporal, ActualizaReporte, the report dialog and an
' AUDITORIA insert, in that order. Closing the form drops both work tables. Ord_1 and Ord_2 are
' set only by the ComboBox1 and ComboBox2 handlers.
Imports ADODB
Public Class frmListadoEntradas
    ''' <summary>
    ''' Report type used by ActualizaReporte: 1 reads SIPED, 2 reads SIPEDS and 3 reads SIPEDPRE. It
    ''' is 0 until one of the three listed texts is selected in ComboBox1. With any other value only
    ''' the header row is written.
    ''' </summary>
    Dim Ord_1 As Integer
    ''' <summary>
    ''' Level of detail. 1 writes one SIPTEMP row per Nro_Pedi, with quantity and amount summed. 2
    ''' writes one SIPTEMP row for each source row.
    ''' </summary>
    Dim Ord_2 As Integer
    ''' <summary>
    ''' COD_EMP of the employee chosen in ComboBox3. Nothing means goods entries are not filtered by
    ''' COD_TRANSPORTE.
    ''' </summary>
    Dim xCodChofer As String
    ''' <summary>
    ''' True when CARGOS has a row with COD_CAR 'TRA'. It shows ComboBox3 and makes ActualizaReporte
    ''' read COD_TRANSPORTE for goods entries.
    ''' </summary>
    Dim xValTransporte As Boolean
    ''' <summary>
    ''' True when any SISUC row has COD_SUC "SHA". It enables the ComboBox4 provider-name filter for
    ''' goods entries.
    ''' </summary>
    Dim xFiltroMuestreo As Boolean

    ''' <summary>
    ''' Restores the default filters and rebuilds the optional controls. The CARGOS lookup must run
    ''' before the EMPL fill at the end, because that fill depends on xValTransporte, which the
    ''' lookup sets.
    ''' </summary>
    Sub Limpiar()
        xValTransporte = False
        Me.ComboBox1.Text = "Listado entrada de mercancía"
        Me.ComboBox2.Text = "Resumido"
        Me.DateTimePicker1.Value = Today
        Me.DateTimePicker2.Value = Today
        Me.ComboBox3.Visible = False
        Me.lblcargo.Visible = False
        xCodChofer = Nothing
        txtProveedor.Text = Nothing
        txtCodProv.Text = Nothing
        Me.Label9.Visible = False
        Me.ComboBox4.Visible = False
        xFiltroMuestreo = False
        Me.ComboBox4.Text = "Muestreo de envío entre tienda"
        Me.CheckBox1.Checked = True
        ' Rs is closed after each query before it is opened for the next one. Opening it again
        ' while it is still open would fail.
        Rs.Open("SELECT *FROM CARGOS WHERE COD_CAR = 'TRA'", Cn)
        If Not Rs.EOF Then
            lblcargo.Text = Rs.Fields("DES_CAR").Value
            xValTransporte = True
        End If
        Rs.Close()
        Dim xCodigoSucursal As String
        Rs.Open("SELECT *FROM SISUC", Cn)
        ' Every SISUC row is checked, so one "SHA" row is enough to turn the filter on. Nothing in
        ' the loop turns it off again; only the reset above does that.
        While Not Rs.EOF
            If Not IsDBNull(Rs.Fields("COD_SUC").Value) Then
                xCodigoSucursal = Rs.Fields("COD_SUC").Value
            Else
                xCodigoSucursal = Nothing
            End If
            If xCodigoSucursal = "SHA" Then
                Me.Label9.Visible = True
                Me.ComboBox4.Visible = True
                xFiltroMuestreo = True
            End If
            Rs.MoveNext()
        End While
        Rs.Close()

        If xValTransporte = True Then
            Me.ComboBox3.Visible = True
            Me.lblcargo.Visible = True
            ComboBox3.Items.Clear()
            ' The leading blank item lets the user choose no driver. Its handler then searches
            ' EMPL for that name, and when no row matches, it clears xCodChofer.
            Me.ComboBox3.Items.Add(" ")
            Rs.Open("SELECT *FROM EMPL WHERE COD_CAR = 'TRA'", Cn)
            While Not Rs.EOF
                Me.ComboBox3.Items.Add(Rs.Fields("NOMBRE").Value)
                Rs.MoveNext()
            End While
            Rs.Close()
        End If

    End Sub
    ''' <summary>
    ''' Creates the two work tables. Each CREATE has its own empty Catch, so a table that already
    ''' exists from an earlier print is ignored and the second CREATE is still tried. The tables
    ''' last until the form closes, so ActualizaReporte empties them rather than recreating them.
    ''' </summary>
    Sub ArchTemporal()
        Try
            Cn.Execute("CREATE TABLE SIPTEMP (" & _
                       "Cod_Suc NVARCHAR(05) ," & _
                       "NOM_SUC   NVARCHAR(100) ," & _
                       "NRO_NC    float ," & _
                       "NRO_PEDI  NVARCHAR(07) ," & _
                       "NRO_FACT  NVARCHAR(20) ," & _
                       "CONTROL   NVARCHAR(20) ," & _
                       "NRO_ORDEN FLOAT ," & _
                       "COD_PROV  NVARCHAR(5) ," & _
                       "NOM_PROV  NVARCHAR(200) ," & _
                       "FECHA     smalldatetime ," & _
                       "TASA_CAMB FLOAT ," & _
                       "TIPO_DIVI nvarchar(03) ," & _
                       "GRAVABLE  FLOAT ," & _
                       "EXENTO    FLOAT ," & _
                       "MOTIVO    NVARCHAR(60) ," & _
                       "NRO_DEV   FLOAT ," & _
                       "OBS       NVARCHAR(70) ," & _
                       "MONTO     FLOAT ," & _
                       "B_DESC    FLOAT ," & _
                       "NRO_RIF   NVARCHAR(15) ," & _
                       "TP        NVARCHAR(03) ," & _
                       "COD_ARTI  NVARCHAR(15) ," & _
                       "Status_EN NVARCHAR(1) ," & _
                       "Comp_Exen FLOAT ," & _
                       "Comp_Adic FLOAT ," & _
                       "Comp_Redu FLOAT ," & _
                       "Comp_Gene FLOAT ," & _
                       "Comp_Rete FLOAT ," & _
                       "DES_ARTI NVARCHAR(250))")
        Catch ex As Exception

        End Try
        Try
            ' Header table that the report reads. ActualizaReporte writes one row per user code
            ' into it.
            Cn.Execute("CREATE TABLE Cab_Ord (" & _
                       "Cod_Suc NVARCHAR(05) ," & _
                       "Cod_Usu nVARCHAR(05) ," & _
                       "Nom_Suc VARCHAR(100) ," & _
                       "Nro_Rif nVARCHAR(14) ," & _
                       "Desde VARCHAR(10) ," & _
                       "HASTA VARCHAR(10) ," & _
                       "Des_Arti VARCHAR(250) ," & _
                       "Cod_Arti VARCHAR(7) ," & _
                       "Comp_Exen float , " & _
                       "Comp_Adic float , " & _
                       "Comp_Redu float , " & _
                       "Comp_Gene float , " & _
                       "Comp_Rete float , " & _
                       "Can_Exis float , " & _
                       "Can_Rese float , " & _
                       "Orden float )")

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Refills the work tables from the source table chosen by Ord_1. Goods entries can also be
    ''' filtered by provider, driver and provider-name sampling, and can have VEB amounts converted.
    ''' Services and pre-loads are filtered by date only.
    ''' </summary>
    Sub ActualizaReporte()
        Dim xNroControl As Double

        Dim xCant As Integer
        Dim xCodProv As String
        Dim xNomProv As String
        Dim xFecha As String
        Dim xMonto As Double
        Dim xTipoDivi As String
        Dim xCodArti As String
        Dim xDesArti As String
        Dim xItbms As Double
        Dim xCosto As Double
        Dim xFact As String
        Dim xNroPedi As String
        Dim xStaPed As String
        Dim xStaEntrada As String
        ' ACTUALIZAR CABECERA DEL TEMPORAL
        Dim xChofer As String = Nothing
        Dim xTasa As Double
        ' Clears earlier output first. Header rows are removed by user code and detail rows by
        ' branch code, so two users of the same branch share the SIPTEMP rows.
        Cn.Execute("Delete From Cab_Ord where COD_USU = '" & innCod_Usu & "'")
        Cn.Execute("Delete From SIPTEMP where COD_SUC = '" & innCod_Suc & "'")

        ' Cod_Arti carries Ord_1 and Orden carries Ord_2, so the report knows the type and level
        ' chosen. Concatenating Nothing gives empty text, so Des_Arti and Can_Exis receive ''.
        Cn.Execute("Insert Into Cab_Ord (Cod_Usu,Cod_suc,Nom_Suc,Nro_Rif,Desde,Hasta,Des_Arti,Cod_Arti,Can_Exis,Orden) Values ('" & _
        innCod_Usu & "', '" & _
        innCod_Suc & "', '" & _
        Replace(innNom_Suc, "'", "''") & "', '" & _
        Replace(innRif_Suc, "'", "''") & "', '" & _
        DateTimePicker1.Value & "', '" & _
        DateTimePicker2.Value & "', '" & _
        Nothing & "', '" & _
        Ord_1 & "', '" & _
        Nothing & "', '" & _
        Ord_2 & "')")
        ' Chooses one of four SIPED queries. The choice depends on whether a provider code is
        ' typed and whether a driver is chosen. Inside each branch the two If tests are opposites,
        ' so exactly one Rs.Open runs.
        If Ord_1 = 1 Then
            Dim xD As Boolean
            If txtCodProv.Text = Nothing Then
                If xCodChofer = Nothing Then
                    Rs.Open("Select *From SIPED Where FECHA >= '" & DateTimePicker1.Value & "' and FECHA <= '" & _
                            DateTimePicker2.Value & "'", Cn)
                End If
                If xCodChofer <> Nothing Then
                    Rs.Open("Select *From SIPED Where FECHA >= '" & DateTimePicker1.Value & "' and FECHA <= '" & _
                               DateTimePicker2.Value & "' AND COD_TRANSPORTE = '" & Replace(xCodChofer, "'", "''") & "'", Cn)
                End If
            Else
                If xCodChofer = Nothing Then
                    Rs.Open("Select *From SIPED Where FECHA >= '" & DateTimePicker1.Value & "' and FECHA <= '" & _
                            DateTimePicker2.Value & "' and COD_PROV = '" & Replace(Me.txtCodProv.Text, "'", "''") & "'", Cn)
                End If
                If xCodChofer <> Nothing Then
                    Rs.Open("Select *From SIPED Where FECHA >= '" & DateTimePicker1.Value & "' and FECHA <= '" & _
                               DateTimePicker2.Value & "' AND COD_TRANSPORTE = '" & Replace(xCodChofer, "'", "''") & "' and COD_PROV = '" & Replace(Me.txtCodProv.Text, "'", "''") & "'", Cn)
                End If
            End If

            While Not Rs.EOF
                ' Reset for every row, so in detail mode only a row that starts a new order gets
                ' 1.
                xNroControl = 0.0
                xNroPedi = Rs.Fields("Nro_Pedi").Value
                xFact = Rs.Fields("Nro_Fact").Value
                xCant = Rs.Fields("Can_Arti").Value
                xCodProv = Rs.Fields("Cod_Prov").Value
                xNomProv = Rs.Fields("NOM_PROV").Value
                xFecha = Rs.Fields("Fecha").Value
                ' Amount is total cost plus tax; for example, COST_TOT 100 and B_Impuesto 12 give
                ' 112.
                xMonto = Rs.Fields("COST_TOT").Value + Rs.Fields("B_Impuesto").Value
                xStaPed = Rs.Fields("Status").Value
                xCodArti = Rs.Fields("Cod_Arti").Value
                xDesArti = Rs.Fields("Des_Arti").Value
                xItbms = Rs.Fields("P_Desc").Value
                xCosto = Rs.Fields("Cost_Uni").Value
                ' A null rate becomes 0, which the conversion below treats as "do not convert".
                If Not IsDBNull(Rs.Fields("tasa_camb").Value) Then
                    xTasa = Rs.Fields("tasa_camb").Value
                Else
                    xTasa = 0.0
                End If
                If Not IsDBNull(Rs.Fields("tipo_divi").Value) Then
                    xTipoDivi = Rs.Fields("tipo_divi").Value
                Else
                    xTipoDivi = Nothing
                End If
                ' Only VEB amounts are divided by the row's exchange rate and rounded to 2
                ' decimals. For example, 1000 at rate 40 gives 25.00. A null rate is read as 0.0,
                ' and a zero rate leaves the amounts unconverted.
                If Me.CheckBox1.Checked = True Then
                    If xTipoDivi = "VEB" AndAlso xTasa <> 0 Then
                        xMonto = FormatNumber(xMonto / xTasa, 2)
                        xCosto = FormatNumber(xCosto / xTasa, 2)
                    End If

                End If
                ' When xValTransporte is true, xChofer is reloaded from COD_TRANSPORTE for each
                ' row before the employee name is appended below. When it is false, nothing here
                ' changes xChofer.
                If xValTransporte = True Then
                    If Not IsDBNull(Rs.Fields("COD_TRANSPORTE").Value) Then
                        xChofer = Rs.Fields("COD_TRANSPORTE").Value
                    Else
                        xChofer = Nothing
                    End If
                End If

                If Not IsDBNull(Rs.Fields("Sta_Entrada").Value) Then
                    xStaEntrada = Rs.Fields("Sta_Entrada").Value
                Else
                    xStaEntrada = Nothing
                End If
                ' Adds the driver's name to the code when EMPL has that COD_EMP. For example, code
                ' 12 whose NOMBRE is X becomes "12-X". The result is stored in OBS.
                Rc.Open("SELECT *FROM EMPL WHERE COD_EMP = '" & Replace(xChofer, "'", "''") & "'", Cn)
                If Not Rc.EOF Then
                    xChofer = xChofer + "-" + Rc.Fields("NOMBRE").Value
                End If
                Rc.Close()
                ' xD decides whether this row reaches SIPTEMP. Without the sampling filter every
                ' row passes. For a ComboBox4 text other than the three handled ones, xD is not
                ' assigned here and keeps the previous row's value, which is False before the
                ' first assignment.
                If xFiltroMuestreo = True Then
                    If Me.ComboBox4.Text = "Muestreo de Proveedores" Then
                        ' IndexOf is case-sensitive, so each word is tested in upper, title and
                        ' lower case. A provider whose name contains any of them is left out; for
                        ' example, "Distribuidora Local" is excluded, but "LoCaL" would not match.
                        If xNomProv.IndexOf("LOCAL") <> -1 Or xNomProv.IndexOf("Local") <> -1 Or xNomProv.IndexOf("local") <> -1 Or _
                        xNomProv.IndexOf("PANTEON") <> -1 Or xNomProv.IndexOf("Panteon") <> -1 Or xNomProv.IndexOf("panteon") <> -1 Or _
                        xNomProv.IndexOf("ESTRELLA") <> -1 Or xNomProv.IndexOf("Estrella") <> -1 Or xNomProv.IndexOf("estrella") <> -1 Or _
                        xNomProv.IndexOf("CASANOVA") <> -1 Or xNomProv.IndexOf("Casanova") <> -1 Or xNomProv.IndexOf("casanova") <> -1 Or _
                        xNomProv.IndexOf("VICTORIA") <> -1 Or xNomProv.IndexOf("Victoria") <> -1 Or xNomProv.IndexOf("victoria") <> -1 Or _
                        xNomProv.IndexOf("JUNIN") <> -1 Or xNomProv.IndexOf("Junin") <> -1 Or xNomProv.IndexOf("junin") <> -1 Or _
                        xNomProv.IndexOf("CYDENO") <> -1 Or xNomProv.IndexOf("Cydeno") <> -1 Or xNomProv.IndexOf("cydeno") <> -1 Or _
                        xNomProv.IndexOf("NORLAFEN") <> -1 Or xNomProv.IndexOf("Norlafen") <> -1 Or xNomProv.IndexOf("norlafen") <> -1 Or _
                        xNomProv.IndexOf("SUSPENSION") <> -1 Or xNomProv.IndexOf("Suspension") <> -1 Or xNomProv.IndexOf("suspension") <> -1 Then
                            xD = False
                        Else
                            xD = True
                        End If
                    Else
                        If Me.ComboBox4.Text = "Muestreo de envío entre tienda" Then
                            ' Store-to-store sampling keeps only providers whose name contains
                            ' "super" in one of the three spellings.
                            If xNomProv.IndexOf("super") <> -1 Or xNomProv.IndexOf("Super") <> -1 Or xNomProv.IndexOf("SUPER") <> -1 Then
                                xD = True
                            Else
                                xD = False
                            End If
                        Else
                            If Me.ComboBox4.Text = "Ambos muestreo" Then
                                xD = True
                            End If
                        End If
                    End If
                Else
                    xD = True
                End If

                ' Summary mode keeps one SIPTEMP row per order and branch. Nro_Nc holds the user
                ' code, Control the quantity, TP the order status, Status_EN the entry status, OBS
                ' the driver and Nro_Orden the constant 1.
                If Ord_2 = 1 And xD = True Then
                    Rc.Open("Select *From SIPTEMP Where Nro_Pedi = '" & Replace(xNroPedi, "'", "''") & "' and Cod_Suc = '" & innCod_Suc & "'", Cn)
                    If Rc.EOF Then

                        Cn.Execute("Insert Into SIPTEMP (Nro_Nc,Cod_Suc,Nro_Pedi,Fecha,Nro_Fact,Control,Cod_Prov,Nom_Prov,Monto,TP,Status_EN,OBS,Nro_orden) Values ('" & _
                        innCod_Usu & "', '" & _
                        innCod_Suc & "', '" & _
                        Replace(xNroPedi, "'", "''") & "', '" & _
                        xFecha & "', '" & _
                        Replace(xFact, "'", "''") & "', '" & _
                        xCant & "', '" & _
                        Replace(xCodProv, "'", "''") & "', '" & _
                        Replace(xNomProv, "'", "''") & "', '" & _
                        xMonto & "', '" & _
                        Replace(xStaPed, "'", "''") & "', '" & _
                        Replace(xStaEntrada, "'", "''") & "', '" & _
                        Replace(xChofer, "'", "''") & "', '" & _
                        "1')")
                    Else

                        If Not Rc.EOF Then

                            ' Merges this row into the stored one. For example, a stored Control
                            ' of 3 and Monto of 50, plus a row with 2 and 30, become 5 and 80.
                            xCant = xCant + Rc.Fields("Control").Value
                            xMonto = xMonto + Rc.Fields("monto").Value
                            Cn.Execute("Update SIPTEMP set Control = '" & xCant & _
                                       "', Monto = '" & xMonto & _
                                       "' where Nro_Pedi = '" & Replace(xNroPedi, "'", "''") & "' and Cod_Suc = '" & innCod_Suc & "'")
                        End If
                    End If
                    Rc.Close()
                Else
                    ' Detail mode inserts every row. A SIPTEMP lookup made before the insert sets
                    ' Nro_Orden to 1 only for the first row of an order and to 0 for later rows.
                    ' Gravable receives P_Desc and Exento the unit cost, possibly converted.
                    If Ord_2 = 2 And xD = True Then
                        Rc.Open("Select *From SIPTEMP Where Nro_Pedi = '" & Replace(xNroPedi, "'", "''") & "' and Cod_Suc = '" & innCod_Suc & "'", Cn)
                        If Rc.EOF Then
                            xNroControl = 1
                        End If
                        Rc.Close()
                        Cn.Execute("Insert Into SIPTEMP (Nro_Nc,Cod_Suc,Nro_Pedi,Fecha,Nro_Fact,Control,Cod_Prov,Nom_Prov,Monto,TP,Cod_arti,Des_arti,Gravable,Exento,Status_EN,OBS,Nro_Orden) Values ('" & _
                       innCod_Usu & "', '" & _
                       innCod_Suc & "', '" & _
                       Replace(xNroPedi, "'", "''") & "', '" & _
                       xFecha & "', '" & _
                       Replace(xFact, "'", "''") & "', '" & _
                       xCant & "', '" & _
                       Replace(xCodProv, "'", "''") & "', '" & _
                       Replace(xNomProv, "'", "''") & "', '" & _
                       xMonto & "', '" & _
                       Replace(xStaPed, "'", "''") & "', '" & _
                       Replace(xCodArti, "'", "''") & "', '" & _
                       Replace(xDesArti, "'", "''") & "', '" & _
                       xItbms & "', '" & _
                       xCosto & "', '" & _
                       Replace(xStaEntrada, "'", "''") & "', '" & _
                        Replace(xChofer, "'", "''") & "', '" & _
                       xNroControl & _
                       "')")
                    End If
                End If

                Rs.MoveNext()
            End While
            Rs.Close()

        Else
            ' The service listing has no provider, driver, sampling or currency handling. OBS and
            ' Nro_Orden are left unset.
            If Ord_1 = 2 Then
                'LISTADO DE ENTRADA DE SERVICIOS
                Rs.Open("Select *From SIPEDS Where FECHA >= '" & DateTimePicker1.Value & "' and FECHA <= '" & _
                        DateTimePicker2.Value & "'", Cn)
                While Not Rs.EOF
                    ' From here to the end of the method, a statement that raises an error is
                    ' skipped. Each row's variables are reset first, so a value that fails to
                    ' load is left empty rather than holding an earlier row's value.
                    On Error Resume Next
                    xNroPedi = Nothing : xFact = Nothing : xCant = 0 : xCodProv = Nothing : xNomProv = Nothing : xFecha = Nothing
                    xMonto = 0.0 : xStaPed = Nothing : xCodArti = Nothing : xDesArti = Nothing : xCosto = 0.0
                    xNroPedi = Rs.Fields("Nro_Pedi").Value
                    xFact = Rs.Fields("Nro_Fact").Value
                    xCant = Rs.Fields("Can_Arti").Value
                    xCodProv = Rs.Fields("Cod_Prov").Value
                    xNomProv = Rs.Fields("NOM_PROV").Value
                    xFecha = Rs.Fields("Fecha").Value
                    xMonto = Rs.Fields("COST_TOT").Value + Rs.Fields("B_Impuesto").Value
                    xStaPed = Rs.Fields("Status").Value
                    xCodArti = Rs.Fields("Cod_Arti").Value
                    xDesArti = Rs.Fields("Des_Arti").Value
                    ' Service and pre-load rows have no P_Desc, so Gravable is always 0 in detail
                    ' mode.
                    xItbms = 0.0
                    xCosto = Rs.Fields("Cost_Uni").Value
                    If Not IsDBNull(Rs.Fields("Sta_Entrada").Value) Then
                        xStaEntrada = Rs.Fields("Sta_Entrada").Value
                    Else
                        xStaEntrada = Nothing
                    End If
                    ' Summary merge works the same way as for goods: the first row of an order is
                    ' inserted, and later rows add their quantity and amount to it.
                    If Ord_2 = 1 Then
                        Rc.Open("Select *From SIPTEMP Where Nro_Pedi = '" & Replace(xNroPedi, "'", "''") & "' and Cod_Suc = '" & innCod_Suc & "'", Cn)
                        If Rc.EOF Then
                            Cn.Execute("Insert Into SIPTEMP (Nro_Nc,Cod_Suc,Nro_Pedi,Fecha,Nro_Fact,Control,Cod_Prov,Nom_Prov,Monto,TP,Status_EN) Values ('" & _
                            innCod_Usu & "', '" & _
                            innCod_Suc & "', '" & _
                            Replace(xNroPedi, "'", "''") & "', '" & _
                            xFecha & "', '" & _
                            Replace(xFact, "'", "''") & "', '" & _
                            xCant & "', '" & _
                            Replace(xCodProv, "'", "''") & "', '" & _
                            Replace(xNomProv, "'", "''") & "', '" & _
                            xMonto & "', '" & _
                            Replace(xStaPed, "'", "''") & "', '" & _
                            Replace(xStaEntrada, "'", "''") & "')")
                        Else
                            If Not Rc.EOF Then

                                xCant = xCant + Rc.Fields("Control").Value
                                xMonto = xMonto + Rc.Fields("monto").Value
                                Cn.Execute("Update SIPTEMP set Control = '" & xCant & _
                                           "', Monto = '" & xMonto & _
                                           "' where Nro_Pedi = '" & Replace(xNroPedi, "'", "''") & "' and Cod_Suc = '" & innCod_Suc & "'")
                            End If
                        End If
                        Rc.Close()
                    Else
                        If Ord_2 = 2 Then
                            ' Detail rows for services skip the SIPTEMP lookup, so no row is
                            ' marked as the start of its order.
                            Cn.Execute("Insert Into SIPTEMP (Nro_NC,Cod_Suc,Nro_Pedi,Fecha,Nro_Fact,Control,Cod_Prov,Nom_Prov,Monto,TP,Cod_arti,Des_arti,Gravable,Exento,Status_EN) Values ('" & _
                               innCod_Usu & "', '" & _
                               innCod_Suc & "', '" & _
                               Replace(xNroPedi, "'", "''") & "', '" & _
                               xFecha & "', '" & _
                               Replace(xFact, "'", "''") & "', '" & _
                               xCant & "', '" & _
                               Replace(xCodProv, "'", "''") & "', '" & _
                               Replace(xNomProv, "'", "''") & "', '" & _
                               xMonto & "', '" & _
                               Replace(xStaPed, "'", "''") & "', '" & _
                               Replace(xCodArti, "'", "''") & "', '" & _
                               Replace(xDesArti, "'", "''") & "', '" & _
                               xItbms & "', '" & _
                               xCosto & "', '" & _
                               Replace(xStaEntrada, "'", "''") & "')")

                        End If
                    End If
                    Rs.MoveNext()
                End While
                Rs.Close()
            Else
                ' Pre-loads follow the same steps as services, but errors are reported for each
                ' row.
                If Ord_1 = 3 Then
                    'LISTADO DE Pre-Entrada OjO
                    Rs.Open("Select *From SIPEDPRE Where FECHA >= '" & DateTimePicker1.Value & "' and FECHA <= '" & _
                            DateTimePicker2.Value & "'", Cn)
                    While Not Rs.EOF
                        ' On Error Resume Next is still in force from the statement above, so
                        ' field-reading failures are skipped here too.
                        On Error Resume Next
                        xNroPedi = Nothing : xFact = Nothing : xCant = 0 : xCodProv = Nothing : xNomProv = Nothing : xFecha = Nothing
                        xMonto = 0.0 : xStaPed = Nothing : xCodArti = Nothing : xDesArti = Nothing : xCosto = 0.0
                        xNroPedi = Rs.Fields("Nro_Pedi").Value
                        xFact = Rs.Fields("Nro_Fact").Value
                        xCant = Rs.Fields("Can_Arti").Value
                        xCodProv = Rs.Fields("Cod_Prov").Value
                        xNomProv = Rs.Fields("NOM_PROV").Value
                        xFecha = Rs.Fields("Fecha").Value
                        xMonto = Rs.Fields("COST_TOT").Value + Rs.Fields("B_Impuesto").Value
                        xStaPed = Rs.Fields("Status").Value
                        xCodArti = Rs.Fields("Cod_Arti").Value
                        xDesArti = Rs.Fields("Des_Arti").Value
                        xItbms = 0.0
                        xCosto = Rs.Fields("Cost_Uni").Value
                        If Not IsDBNull(Rs.Fields("Sta_Entrada").Value) Then
                            xStaEntrada = Rs.Fields("Sta_Entrada").Value
                        Else
                            xStaEntrada = Nothing
                        End If
                        ' Clears any error raised while reading the fields. Only a failure in the
                        ' SIPTEMP step is then shown by the check before MoveNext.
                        Err.Clear()
                        If Ord_2 = 1 Then
                            Rc.Open("Select *From SIPTEMP Where Nro_Pedi = '" & Replace(xNroPedi, "'", "''") & "' and Cod_Suc = '" & innCod_Suc & "'", Cn)
                            If Rc.EOF Then
                                Cn.Execute("Insert Into SIPTEMP (Nro_Nc,Cod_Suc,Nro_Pedi,Fecha,Nro_Fact,Control,Cod_Prov,Nom_Prov,Monto,TP,Status_EN) Values ('" & _
                                innCod_Usu & "', '" & _
                                innCod_Suc & "', '" & _
                                Replace(xNroPedi, "'", "''") & "', '" & _
                                xFecha & "', '" & _
                                Replace(xFact, "'", "''") & "', '" & _
                                xCant & "', '" & _
                                Replace(xCodProv, "'", "''") & "', '" & _
                                Replace(xNomProv, "'", "''") & "', '" & _
                                xMonto & "', '" & _
                                Replace(xStaPed, "'", "''") & "', '" & _
                                Replace(xStaEntrada, "'", "''") & "')")
                            Else
                                If Not Rc.EOF Then

                                    xCant = xCant + Rc.Fields("Control").Value
                                    xMonto = xMonto + Rc.Fields("monto").Value
                                    Cn.Execute("Update SIPTEMP set Control = '" & xCant & _
                                               "', Monto = '" & xMonto & _
                                               "' where Nro_Pedi = '" & Replace(xNroPedi, "'", "''") & "' and Cod_Suc = '" & innCod_Suc & "'")
                                End If
                            End If
                            Rc.Close()
                        Else
                            If Ord_2 = 2 Then
                                Cn.Execute("Insert Into SIPTEMP (Nro_NC,Cod_Suc,Nro_Pedi,Fecha,Nro_Fact,Control,Cod_Prov,Nom_Prov,Monto,TP,Cod_arti,Des_arti,Gravable,Exento,Status_EN) Values ('" & _
                                   innCod_Usu & "', '" & _
                                   innCod_Suc & "', '" & _
                                   Replace(xNroPedi, "'", "''") & "', '" & _
                                   xFecha & "', '" & _
                                   Replace(xFact, "'", "''") & "', '" & _
                                   xCant & "', '" & _
                                   Replace(xCodProv, "'", "''") & "', '" & _
                                   Replace(xNomProv, "'", "''") & "', '" & _
                                   xMonto & "', '" & _
                                   Replace(xStaPed, "'", "''") & "', '" & _
                                   Replace(xCodArti, "'", "''") & "', '" & _
                                   Replace(xDesArti, "'", "''") & "', '" & _
                                   xItbms & "', '" & _
                                   xCosto & "', '" & _
                                   Replace(xStaEntrada, "'", "''") & "')")

                            End If
                        End If
                        ' Shows the error and goes on to the next row, so several failing rows
                        ' give several messages.
                        If Err.Number <> 0 Then MsgBox(Err.Description, MsgBoxStyle.Critical)
                        Rs.MoveNext()
                    End While
                    Rs.Close()
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Dropping the tables here means the next opening of the form recreates them in ArchTemporal.
    ''' Failures are ignored, for example when Imprimir was never pressed and the tables do not
    ''' exist.
    ''' </summary>
    Private Sub frmListadoEntradas_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            Cn.Execute("Drop Table SIPTEMP")
        Catch ex As Exception

        End Try
        Try
            Cn.Execute("Drop Table Cab_Ord")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmListadoEntradas_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' ConectADO must run first because Limpiar queries through Cn at once.
    ''' </summary>
    Private Sub frmListadoEntradas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Call Limpiar()
    End Sub

    ''' <summary>
    ''' Produces the report, then records it in AUDITORIA. Because ShowDialog blocks, the audit row
    ''' is written only after the report window closes.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click

        ' Equal dates are accepted. Only a Hasta date earlier than Desde is rejected, and Hasta is
        ' then reset to today.
        If Me.DateTimePicker2.Value < Me.DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", MsgBoxStyle.Information)
            Me.DateTimePicker2.Value = Today
            Exit Sub
        End If

        Call ArchTemporal()
        Call ActualizaReporte()
        rpListadoEntrada.ShowDialog()
        ' The audit row stores the form caption, today's date, the time as HH:mm:ss and the user
        ' as "code-name". The other columns are null.
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & _
               Me.Text & "','" & _
               "REPORTE GENERADO" & "',null,null,null,null,null,null,null, '" & _
               Today.ToShortDateString & "', '" & _
               TimeOfDay.ToString("HH:mm:ss") & "', '" & _
               Replace(innCod_Usu + "-" + innNom_Usu, "'", "''") + "')")

    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A text that matches none of the three values leaves Ord_1 unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.Text = "Listado entrada de mercancía" Then
            Ord_1 = 1
        ElseIf ComboBox1.Text = "Listado entrada de servicios" Then
            Ord_1 = 2
        ElseIf ComboBox1.Text = "Listado de Pre-Cargas" Then
            Ord_1 = 3
        End If

    End Sub

    ''' <summary>
    ''' Any other text leaves Ord_2 unchanged.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        If ComboBox2.Text = "Resumido" Then
            Ord_2 = 1
        ElseIf ComboBox2.Text = "Detallado" Then
            Ord_2 = 2
        End If
    End Sub

    ''' <summary>
    ''' Turns the displayed name back into COD_EMP. If several employees share the name, the first
    ''' row returned is used. A name with no match clears the driver filter.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Rx.Open("SELECT *FROM EMPL WHERE NOMBRE = '" & Replace(ComboBox3.Text, "'", "''") & "'", Cn)
        If Not Rx.EOF Then
            xCodChofer = Rx.Fields("COD_EMP").Value
        Else
            xCodChofer = Nothing
        End If
        Rx.Close()
    End Sub

    ''' <summary>
    ''' Pads the typed provider code with leading zeros to five characters. For example, "42"
    ''' becomes "00042". Codes longer than five characters are left as typed. The padded code is
    ''' then looked up in PROVEEDO.
    ''' </summary>
    Sub BusProv()
        If Len(Me.txtCodProv.Text) = 5 Then Me.txtCodProv.Text = Me.txtCodProv.Text
        If Len(Me.txtCodProv.Text) = 4 Then Me.txtCodProv.Text = "0" + Me.txtCodProv.Text
        If Len(Me.txtCodProv.Text) = 3 Then Me.txtCodProv.Text = "00" + Me.txtCodProv.Text
        If Len(Me.txtCodProv.Text) = 2 Then Me.txtCodProv.Text = "000" + Me.txtCodProv.Text
        If Len(Me.txtCodProv.Text) = 1 Then Me.txtCodProv.Text = "0000" + Me.txtCodProv.Text

        Try

            Dim R As Recordset
            ' R refers to the same object as Rs, so Rs must be closed when BusProv runs. Setting R
            ' to Nothing at the end clears only this local reference.
            R = Rs

            R.Open("SELECT *FROM PROVEEDO WHERE COD_PROV = '" & Replace(Me.txtCodProv.Text, "'", "''") & "'", Cn)
            If Not R.EOF Then
                ' A null NOM_PROV leaves txtProveedor unchanged, so it may still show an earlier
                ' provider's name.
                If Not IsDBNull(R.Fields("NOM_PROV").Value) Then
                    Me.txtProveedor.Text = R.Fields("NOM_PROV").Value
                End If
            Else
                If R.EOF Then
                    MsgBox("No existe proveedor", MsgBoxStyle.Information)
                End If
            End If
            R.Close()
            R = Nothing

        Catch ex As Exception
            ' Errors from opening or reading the query are shown as a message and are not raised
            ' further.
            MessageBox.Show(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' On Enter, FormAct is set before either lookup. An empty code opens frmConsultaProveed as a
    ''' dialog; a typed code is padded and looked up by BusProv.
    ''' </summary>
    Private Sub txtCodProv_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodProv.KeyPress
        func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            FormAct = 28
            If Me.txtCodProv.Text = Nothing Then
                frmConsultaProveed.ShowDialog()
            Else
                Call BusProv()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works as a search button: it looks up the typed code and then unchecks itself so it can be
    ''' clicked again.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Call BusProv()
        RadioButton1.Checked = False
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub


    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ComboBox4_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged

    End Sub
End Class
