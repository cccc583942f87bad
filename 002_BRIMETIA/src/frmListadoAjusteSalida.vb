' Builds inventory adjustment and outbound-movement listings by copying rows into two scratch
' tables, AJUSTEM and Cab_Ord, then opening a report form that reads them. On print, ArchTemporal
' tries to create both tables. Then ajuste or salidas empties them, writes one header row into
' Cab_Ord with the date range and the summary/detail flag Ord_2, and fills AJUSTEM from AJUSTE or
' from SALIDA with its SALIDA_1 lines. Form-level fields carry the user's choices between
' handlers: Ord_2 from ComboBox2, xCodChofer from ComboBox4 and xValTransporte from Limpiar.
' Closing the form drops both tables, and each press of btImprimir also appends an AUDITORIA row.
Imports ADODB
Public Class frmListadoAjusteSalida

    ''' <summary>
    ''' Report mode: 1 means Resumido (one AJUSTEM row per document, quantities summed) and 2 means
    ''' Detallado (one row per source line). Only ComboBox2_SelectedIndexChanged sets it, and while
    ''' it holds any other value, such as its default 0, ajuste and salidas write only the Cab_Ord
    ''' header.
    ''' </summary>
    Dim Ord_2 As Integer
    ''' <summary>
    ''' Employee code picked through ComboBox4, or Nothing when no driver filter applies; salidas
    ''' adds a COD_EMP condition to its query only when this is set.
    ''' </summary>
    Dim xCodChofer As String
    ''' <summary>
    ''' Becomes True when CARGOS has a COD_CAR 'TRA' row and is never set back to False here; it
    ''' decides whether the driver combo and the motive/warehouse filter controls are filled and
    ''' shown.
    ''' </summary>
    Dim xValTransporte As Boolean

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil.
    ''' </summary>
    Private Function SqlTexto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

    ''' <summary>
    ''' Puts the form back to its starting selections, hides the optional filters, and loads the
    ''' transport role and its employees when that role exists.
    ''' </summary>
    Sub Limpiar()
        ComboBox1.Text = "Listado ajustes del inventario"
        ComboBox2.Text = "Resumido"
        DateTimePicker1.Value = Today
        DateTimePicker2.Value = Today
        ComboBox4.Visible = False
        lblcargo.Visible = False
        xCodChofer = Nothing
        Label9.Visible = False
        Label19.Visible = False
        txtCodOpcMot.Visible = False
        txtDescripcion.Visible = False
        RadioButton2.Checked = False
        With Rs
            ' Only the first matching row is read; its DES_CAR text becomes the label shown beside
            ' the driver combo.
            .Open("SELECT *FROM CARGOS WHERE COD_CAR = 'TRA'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If Not .EOF Then
                lblcargo.Text = .Fields("DES_CAR").Value
                xValTransporte = True
            End If
            .Close()
        End With



        If xValTransporte = True Then
            ComboBox4.Items.Clear()

            ' A blank first entry lets the user drop the driver filter: picking it makes
            ' ComboBox4_SelectedIndexChanged search for a blank name, which leaves xCodChofer as
            ' Nothing unless an EMPL row has that name.
            ComboBox4.Items.Add(" ")
            With Rs
                .Open("SELECT *FROM EMPL WHERE COD_CAR = 'TRA'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                Do While Not .EOF
                    ComboBox4.Items.Add(.Fields("NOMBRE").Value)
                    .MoveNext()
                Loop
                .Close()
            End With

        End If


    End Sub

    ''' <summary>
    ''' Fills AJUSTEM from the AJUSTE rows dated within the chosen range, in summary or detail form
    ''' according to Ord_2.
    ''' </summary>
    Sub ajuste()

        Dim cod_usu As String
        Dim cod_arti, des_arti, FECHA_2, NRO_PEDI As String
        Dim cant_arti As Double

        Try

            cod_usu = Nothing


            ' Both tables are emptied first so the report shows only this run; Cab_Ord then holds
            ' a single header row with the dates, Ord_2 and empty strings in the article columns.
            Cn.Execute("DELETE FROM AJUSTEM")
            Cn.Execute("DELETE FROM CAB_ORD")
            Cn.Execute("Insert Into Cab_Ord (cOD_uSU,Cod_suc,Nom_Suc,Desde,Hasta,Des_Arti,Cod_Arti,Can_Exis,Orden) Values ('" & SqlTexto(innCod_Usu) & "', '" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(innNom_Suc) & "', '" & DateTimePicker1.Value & "', '" & DateTimePicker2.Value & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Ord_2 & "')")

            With Rs
                ' Both ends of the range are inclusive, and the dates go into the SQL as the text
                ' form of the picker values.
                .Open("Select *From AJUSTE Where FECHA >= '" & DateTimePicker1.Value & "' and FECHA <= '" & DateTimePicker2.Value & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                Do While Not .EOF

                    ' The variables live outside the loop, so a DBNull field keeps the value read
                    ' from the previous row instead of being cleared.
                    If Not IsDBNull(.Fields("Nro_Pedi").Value) = True Then
                        NRO_PEDI = .Fields("Nro_Pedi").Value
                    End If

                    If Not IsDBNull(.Fields("Can_Arti").Value) = True Then
                        cant_arti = .Fields("Can_Arti").Value
                    End If


                    If Not IsDBNull(.Fields("Fecha").Value) = True Then
                        FECHA_2 = .Fields("Fecha").Value
                    End If

                    If Not IsDBNull(.Fields("Cod_Arti").Value) = True Then
                        cod_arti = .Fields("Cod_Arti").Value
                    End If


                    If Not IsDBNull(.Fields("Des_Arti").Value) = True Then
                        des_arti = .Fields("Des_Arti").Value
                    End If

                    ' The user who posted the adjustment is taken from the INVTRA row with TRANSAC
                    ' 153 and the same document number; when none is found, cod_usu keeps the
                    ' previous row's user, or Nothing on the first row.
                    With Rc
                        .Open("Select *From INVTRA Where TRANSAC = 153 AND NRO_DOC = '" & SqlTexto(NRO_PEDI) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If .EOF = False Then
                            If Not IsDBNull(.Fields("USUARIO").Value) = True Then cod_usu = .Fields("USUARIO").Value
                        End If
                        .Close()
                    End With


                    ' Summary mode merges lines by NRO_PEDI: the first line of a document is
                    ' inserted and later lines add to its quantity. Lines of 5 and 3 for one
                    ' document give an insert of 5, then 3 + 5 = 8 written by the update, while
                    ' the article code and description stay those of the first line.
                    If Ord_2 = 1 Then

                        With Rc
                            .Open("Select *From AJUSTEM Where NRO_PEDI = '" & SqlTexto(NRO_PEDI) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                            If .EOF = True Then
                                ' Adjustments carry no price, so PRECIO is always stored as 0.
                                Cn.Execute("Insert Into AJUSTEM (COD_SUC,COD_USU,NRO_PEDI,FECHA,COD_ARTI,DES_ARTI,CAN_ARTI,PRECIO) Values ('" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(cod_usu) & "', '" & SqlTexto(NRO_PEDI) & "', '" & SqlTexto(FECHA_2) & "', '" & SqlTexto(cod_arti) & "', '" & SqlTexto(des_arti) & "', '" & cant_arti & "', '" & 0 & "')")
                            Else
                                If .EOF = False Then
                                    cant_arti = cant_arti + .Fields("CAN_ARTI").Value
                                    Cn.Execute("Update AJUSTEM set CAN_ARTI = '" & cant_arti & "' where NRO_PEDI = '" & SqlTexto(NRO_PEDI) & "'")
                                End If

                            End If
                            .Close()
                        End With

                    ElseIf Ord_2 = 2 Then

                        ' Detail mode copies each AJUSTE row as its own AJUSTEM row without
                        ' merging.
                        Cn.Execute("Insert Into AJUSTEM (COD_SUC,COD_USU,NRO_PEDI,FECHA,COD_ARTI,DES_ARTI,CAN_ARTI,PRECIO) Values ('" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(cod_usu) & "', '" & SqlTexto(NRO_PEDI) & "', '" & SqlTexto(FECHA_2) & "', '" & SqlTexto(cod_arti) & "', '" & SqlTexto(des_arti) & "', '" & cant_arti & "', '" & 0 & "')")

                    End If

                    .MoveNext()
                Loop


                .Close()
            End With


        Catch ex As Exception
            ' Any error ends the loop at that row; rows already written stay in AJUSTEM and the
            ' report still opens afterwards.
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Fills AJUSTEM from SALIDA headers and their SALIDA_1 lines, adding the motive text, article
    ''' description, price and customer to each row.
    ''' </summary>
    Sub salidas()


        Dim fec As String
        Dim clie As String
        Dim NRO_DOC As String
        Dim COD_MOT As Integer
        Dim MOTIVO As String
        Dim cod_arti, des_arti, FECHA_2 As String
        Dim cant_arti As Double
        Dim PRECIO As Double

        Try

            FECHA_2 = Nothing
            MOTIVO = Nothing
            clie = Nothing

            Cn.Execute("DELETE FROM AJUSTEM")
            Cn.Execute("DELETE FROM CAB_ORD")
            Cn.Execute("Insert Into Cab_Ord (cOD_uSU,Cod_suc,Nom_Suc,Desde,Hasta,Des_Arti,Cod_Arti,Can_Exis,Orden) Values ('" & SqlTexto(innCod_Usu) & "', '" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(innNom_Suc) & "', '" & DateTimePicker1.Value & "', '" & DateTimePicker2.Value & "', '" & Nothing & "', '" & Nothing & "', '" & Nothing & "', '" & Ord_2 & "')")

            With Rs
                ' The query depends on three choices: the code in txtCodOpcMot (matched against
                ' CLAVE), the driver code and the ComboBox3 grouping, where the option texts tie
                ' MOTIVO 99 to inter-store shipments. If ComboBox3 holds none of the three texts,
                ' no query is opened, and the .EOF read below raises an error that the Catch
                ' reports.
                If txtCodOpcMot.Text = Nothing Then
                    If xCodChofer = Nothing Then

                        If ComboBox3.Text = "Agrupar todo" Then
                            .Open("Select *From SALIDA Where FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                        If ComboBox3.Text = "Agrupar solo envío entre tiendas" Then
                            .Open("Select *From SALIDA Where MOTIVO = 99 and FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                        If ComboBox3.Text = "Agrupar todo con excepción de envío entre tienda" Then
                            .Open("Select *From SALIDA Where NOT MOTIVO = 99 and  FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                    End If

                    ' con criterio de selección empleado
                    If xCodChofer <> Nothing Then
                        ' The driver filter matches SALIDA.COD_EMP against the code resolved from
                        ' the chosen employee name.
                        If ComboBox3.Text = "Agrupar todo" Then
                            .Open("Select *From SALIDA Where FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and COD_EMP = '" & SqlTexto(xCodChofer) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                        If ComboBox3.Text = "Agrupar solo envío entre tiendas" Then
                            .Open("Select *From SALIDA Where MOTIVO = 99 and FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and COD_EMP = '" & SqlTexto(xCodChofer) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                        If ComboBox3.Text = "Agrupar todo con excepción de envío entre tienda" Then
                            .Open("Select *From SALIDA Where NOT MOTIVO = 99 and  FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and COD_EMP = '" & SqlTexto(xCodChofer) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If
                    End If

                Else
                    ' en caso de llevar criterio de búsqueda motivo de salida
                    If xCodChofer = Nothing Then

                        If ComboBox3.Text = "Agrupar todo" Then
                            ' CLAVE is compared with the code typed in txtCodOpcMot, which
                            ' BusSucursal checks against SISUC branch codes.
                            .Open("Select *From SALIDA Where FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and CLAVE = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                        If ComboBox3.Text = "Agrupar solo envío entre tiendas" Then
                            .Open("Select *From SALIDA Where MOTIVO = 99 and FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and CLAVE = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                        If ComboBox3.Text = "Agrupar todo con excepción de envío entre tienda" Then
                            .Open("Select *From SALIDA Where NOT MOTIVO = 99 and  FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and CLAVE = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                    End If
                    ' con criterio de selección empleado
                    If Not xCodChofer = Nothing Then
                        If ComboBox3.Text = "Agrupar todo" Then
                            .Open("Select *From SALIDA Where FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and COD_EMP = '" & SqlTexto(xCodChofer) & "' and CLAVE = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                        If ComboBox3.Text = "Agrupar solo envío entre tiendas" Then
                            .Open("Select *From SALIDA Where MOTIVO = 99 and FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and COD_EMP = '" & SqlTexto(xCodChofer) & "' and CLAVE = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If

                        If ComboBox3.Text = "Agrupar todo con excepción de envío entre tienda" Then
                            .Open("Select *From SALIDA Where NOT MOTIVO = 99 and  FEC_DOC >= '" & DateTimePicker1.Value & "' and FEC_DOC <= '" & DateTimePicker2.Value & "' and COD_EMP = '" & SqlTexto(xCodChofer) & "' and CLAVE = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        End If
                    End If
                End If

                ' Like ajuste, header fields that are DBNull keep the previous document's values,
                ' except MOTIVO, which is reset.
                Do While Not .EOF

                    If Not IsDBNull(.Fields("Nro_Doc").Value) = True Then
                        NRO_DOC = .Fields("Nro_Doc").Value
                    End If


                    If Not IsDBNull(.Fields("Fec_Doc").Value) = True Then
                        fec = .Fields("Fec_Doc").Value

                    End If


                    ' FECHA_2 receives the employee code here, and it is later written into
                    ' AJUSTEM.COD_USU.
                    If Not IsDBNull(.Fields("COD_EMP").Value) = True Then
                        FECHA_2 = .Fields("COD_EMP").Value
                    End If


                    If Not IsDBNull(.Fields("NOM_CLIE").Value) = True Then
                        clie = .Fields("NOM_CLIE").Value
                    End If

                    If Not IsDBNull(.Fields("MOTIVO").Value) = True Then
                        MOTIVO = .Fields("MOTIVO").Value
                    Else
                        MOTIVO = Nothing
                    End If


                    ' A Nothing MOTIVO converts to 0, while a non-numeric one raises an error and
                    ' stops the run.
                    COD_MOT = CInt(MOTIVO)

                    With Rc
                        ' When SALIDAS describes the code, MOTIVO becomes code-dash-description,
                        ' e.g. code 5 with description X gives "5-X".
                        .Open("Select *From SALIDAS Where COD_SALIDA = '" & SqlTexto(MOTIVO) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        If .EOF = False Then
                            MOTIVO = MOTIVO & "-" & .Fields("DES_SALIDA").Value
                        End If
                        .Close()
                    End With

                    ' Inter-store shipments also get the header's CLAVE and OBS2 after " | ", so
                    ' the stored motive reads "code-description | CLAVE-OBS2".
                    If COD_MOT = 99 Then
                        MOTIVO = MOTIVO & " | " & .Fields("CLAVE").Value & "-" & .Fields("OBS2").Value
                    End If

                    With Rc
                        ' Each detail line of the document is read in turn, and the motive lookup
                        ' above has closed Rc before it is reopened here.
                        .Open("Select *From SALIDA_1 Where NRO_DOC = '" & SqlTexto(NRO_DOC) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                        Do While Not .EOF
                            If Not IsDBNull(.Fields("CANTIDAD").Value) = True Then
                                cant_arti = .Fields("CANTIDAD").Value
                            End If

                            If Not IsDBNull(.Fields("Cod_Arti").Value) = True Then
                                cod_arti = .Fields("Cod_Arti").Value
                            End If

                            If Not IsDBNull(.Fields("Pvp_Arti").Value) = True Then
                                PRECIO = .Fields("Pvp_Arti").Value
                            End If


                            ' The description is cleared for every line so an article missing from
                            ' PRODUCTO gets no description instead of the previous one; quantity,
                            ' code and price are not cleared and carry over when null.
                            des_arti = Nothing
                            With Rx
                                .Open("Select *From PRODUCTO Where COD_ARTI = '" & SqlTexto(cod_arti) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                If .EOF = False Then

                                    If Not IsDBNull(.Fields("Des_Arti").Value) = True Then
                                        des_arti = .Fields("Des_Arti").Value
                                    End If
                                End If
                                .Close()
                            End With

                            ' Summary mode merges by NRO_DOC just like ajuste: quantities are
                            ' summed, while price, article, customer and motive stay those of the
                            ' first line inserted.
                            If Ord_2 = 1 Then

                                With Rx
                                    .Open("Select *From AJUSTEM Where NRO_PEDI = '" & SqlTexto(NRO_DOC) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                                    If .EOF = True Then
                                        Cn.Execute("Insert Into AJUSTEM (COD_SUC,COD_USU,NRO_PEDI,FECHA,COD_ARTI,DES_ARTI,CAN_ARTI,PRECIO,CLIENTE,MOTIVO,COD_MOTIVO) Values ('" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(FECHA_2) & "', '" & SqlTexto(NRO_DOC) & "', '" & SqlTexto(fec) & "', '" & SqlTexto(cod_arti) & "', '" & SqlTexto(des_arti) & "', '" & cant_arti & "', '" & PRECIO & "', '" & SqlTexto(clie) & "', '" & SqlTexto(MOTIVO) & "', '" & COD_MOT & "')")
                                    Else
                                        If .EOF = False Then
                                            cant_arti = cant_arti + .Fields("CAN_ARTI").Value
                                            Cn.Execute("Update AJUSTEM set CAN_ARTI = '" & cant_arti & "' where NRO_PEDI = '" & SqlTexto(NRO_DOC) & "'")
                                        End If

                                    End If
                                    .Close()
                                End With

                            ElseIf Ord_2 = 2 Then
                                Cn.Execute("Insert Into AJUSTEM (COD_SUC,COD_USU,NRO_PEDI,FECHA,COD_ARTI,DES_ARTI,CAN_ARTI,PRECIO,CLIENTE,MOTIVO,COD_MOTIVO) Values ('" & SqlTexto(innCod_Suc) & "', '" & SqlTexto(FECHA_2) & "', '" & SqlTexto(NRO_DOC) & "', '" & SqlTexto(fec) & "', '" & SqlTexto(cod_arti) & "', '" & SqlTexto(des_arti) & "', '" & cant_arti & "', '" & PRECIO & "', '" & SqlTexto(clie) & "', '" & SqlTexto(MOTIVO) & "', '" & COD_MOT & "')")
                            End If

                            .MoveNext()

                        Loop
                        .Close()
                    End With

                    .MoveNext()

                Loop

                .Close()
            End With


        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' Open recordsets are closed so the next run can open them again without an "already
            ' open" error.
            If Rx.State <> ObjectStateEnum.adStateClosed Then Rx.Close()
            If Rc.State <> ObjectStateEnum.adStateClosed Then Rc.Close()
            If Rs.State <> ObjectStateEnum.adStateClosed Then Rs.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Creates the two scratch tables; any error, such as a table that already exists, is
    ''' swallowed, so it can run before every report.
    ''' </summary>
    Sub ArchTemporal()

        Try
            ' NRO_PEDI holds both adjustment numbers and SALIDA document numbers, and COD_USU
            ' holds either the posting user or the employee code.
            Cn.Execute("CREATE TABLE AJUSTEM (COD_SUC NVARCHAR(05) ," +
           "COD_USU nVARCHAR(05) ," +
           "NRO_PEDI  NVARCHAR(07) ," +
           "NRO_Doc   FLOAT ," +
          "FECHA     smalldatetime ," +
          "COSTO     FLOAT ," +
          "PRECIO    FLOAT ," +
          "VTAS_GRAV NVARCHAR(1) ," +
          "COD_ARTI  NVARCHAR(15) ," +
          "DES_ARTI  NVARCHAR(250) ," +
          "MOTIVO  NVARCHAR(200) ," +
          "COD_MOTIVO  FLOAT ," +
          "CLIENTE  NVARCHAR(30) ," +
         "CAN_ARTI FLOAT ," +
         "Status NVARCHAR(1))")
        Catch ex As Exception

        End Try

        Try
            ' Desde and HASTA are text columns that receive the picker dates as written by ajuste
            ' and salidas.
            Cn.Execute("CREATE TABLE Cab_Ord (Cod_Suc NVARCHAR(05) ," +
                          "Cod_Usu nVARCHAR(05) ," +
                          "Nom_Suc VARCHAR(100) ," +
                          "Nro_Rif nVARCHAR(14) ," +
                            "Desde VARCHAR(10) ," +
                            "HASTA VARCHAR(10) ," +
                            "Des_Arti VARCHAR(250) ," +
                            "Cod_Arti VARCHAR(7) ," +
                          "Comp_Exen float , " +
                          "Comp_Adic float , " +
                          "Comp_Redu float , " +
                          "Comp_Gene float , " +
                          "Comp_Rete float , " +
                          "Can_Exis float , " +
                          "Can_Rese float , " +
                          "Orden float )")
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Checks the range, ensures the scratch tables exist, fills them for the chosen listing and
    ''' shows the matching report modally.
    ''' </summary>
    Private Sub btImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btImprimir.Click

        ' A reversed range resets Hasta to today and builds no report, yet the AUDITORIA insert at
        ' the end still runs.
        If DateTimePicker2.Value < DateTimePicker1.Value Then
            MsgBox("Fecha <Hasta> debe ser mayor a la fecha <Desde>", MsgBoxStyle.Information)
            DateTimePicker2.Value = Today
        Else

            ArchTemporal()

            If ComboBox1.Text = "Listado ajustes del inventario" Then
                ajuste()
                rpListadoAjuste.ShowDialog()
            ElseIf ComboBox1.Text = "Listado salidas del inventario" Then
                salidas()
                ' The inter-store grouping has its own report layout; both other groupings share
                ' rpListadoSalidas.
                If ComboBox3.Text = "Agrupar solo envío entre tiendas" Then
                    rpListadoSalidasEnvio.ShowDialog()
                Else
                    rpListadoSalidas.ShowDialog()

                End If

            End If
        End If


        ' The audit row stores the form caption as the process, today's short date, a 24-hour time
        ' and the user as code-name.
        Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & SqlTexto(Text) & "','REPORTE GENERADO',null,null,null,null,null,null,null, '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & SqlTexto(innCod_Usu) & "-" & SqlTexto(innNom_Usu) & "')")

    End Sub


    ''' <summary>
    ''' Drops the scratch tables when the form closes; errors are ignored, which covers tables that
    ''' were never created.
    ''' </summary>
    Private Sub frmListadoAjusteSalida_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Try
            Cn.Execute("Drop Table AJUSTEM")

        Catch ex As Exception

        End Try

        Try
            Cn.Execute("Drop Table Cab_Ord")

        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmListadoAjusteSalida_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' ConectADO runs first because Limpiar queries right away.
    ''' </summary>
    Private Sub frmListadoAjusteSalida_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ConectADO()
        Limpiar()
    End Sub

    Private Sub btSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Switching listings rebuilds the grouping options and shows or hides the salidas-only
    ''' filters.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.Text = "Listado ajustes del inventario" Then

            ' The adjustment listing has no grouping, so the options are removed and the text is
            ' cleared.
            ComboBox3.Text = Nothing
            ComboBox3.Items.Clear()
            If xValTransporte = True Then
                lblcargo.Visible = False
                ComboBox4.Visible = False
            End If


        ElseIf ComboBox1.Text = "Listado salidas del inventario" Then

            ' The option texts must match the strings compared in salidas and btImprimir_Click
            ' exactly.
            ComboBox3.Items.Add("Agrupar todo")
            ComboBox3.Items.Add("Agrupar solo envío entre tiendas")
            ComboBox3.Items.Add("Agrupar todo con excepción de envío entre tienda")
            ComboBox3.Text = "Agrupar todo"

            ' The driver and motive/warehouse filters are shown only when the transport role was
            ' found in Limpiar.
            If xValTransporte = True Then
                lblcargo.Visible = True
                ComboBox4.Visible = True
                Label9.Visible = True
                Label19.Visible = True
                txtCodOpcMot.Visible = True
                txtDescripcion.Visible = True
            End If

        End If
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' Any other text leaves Ord_2 unchanged.
        If ComboBox2.Text = "Resumido" Then
            Ord_2 = 1
        ElseIf ComboBox2.Text = "Detallado" Then
            Ord_2 = 2

        End If

    End Sub

    ''' <summary>
    ''' Turns the chosen employee name into its COD_EMP; if several EMPL rows share a name, the
    ''' first returned wins.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        With Rx
            .Open("SELECT *FROM EMPL WHERE NOMBRE = '" & SqlTexto(ComboBox4.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
            If .EOF = False Then
                xCodChofer = .Fields("COD_EMP").Value
            Else
                xCodChofer = Nothing
            End If
            .Close()
        End With
        Exit Sub

    End Sub

    Private Sub txtCodOpcMot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtCodOpcMot.KeyPress

        ' On Enter, an empty box opens frmConsSucursaInv with FormAct 135, while a typed code is
        ' checked at once.
        If e.KeyChar = Chr(13) Then
            If txtCodOpcMot.Text = Nothing Then
                FormAct = 135
                frmConsSucursaInv.ShowDialog()
            Else
                BusSucursal()
            End If
        End If
        ' Every keypress, not only Enter, is passed on to func.enter.
        func.enter(e)


    End Sub

    Private Sub txtCodOpcMot_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodOpcMot.TextChanged

    End Sub
    Private Sub txtCodOpcMot_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCodOpcMot.Validated
        BusSucursal()

    End Sub

    ''' <summary>
    ''' Looks up the typed code in SISUC and shows its NOM_SUC; an unknown code shows a message and
    ''' clears both boxes, which also removes the CLAVE filter used by salidas.
    ''' </summary>
    Sub BusSucursal()

        Try

            With Rs
                .Open("SELECT *FROM SISUC WHERE COD_SUC = '" & SqlTexto(txtCodOpcMot.Text) & "'", Cn, CursorTypeEnum.adOpenUnspecified, LockTypeEnum.adLockUnspecified)
                If Not .EOF = True Then
                    If Not IsDBNull(.Fields("NOM_SUC").Value) = True Then
                        txtDescripcion.Text = .Fields("NOM_SUC").Value
                    End If
                ElseIf .EOF = True Then
                    MsgBox("No existe almacén de depósito", MsgBoxStyle.Information)
                    txtCodOpcMot.Text = Nothing
                    txtDescripcion.Text = Nothing
                End If
                .Close()
            End With

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' The radio button works as a one-shot lookup trigger: checking it runs BusSucursal, and
    ''' unchecking it raises CheckedChanged again, so BusSucursal runs a second time before the
    ''' button stays cleared.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        BusSucursal()
        RadioButton2.Checked = False
    End Sub
End Class
