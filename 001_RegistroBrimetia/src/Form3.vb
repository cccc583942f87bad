''' <summary>
''' Loads and saves a branch's invoicing setup: printer mode, fiscal printer model and firmware, the
''' free-form control-number range, the general VAT rate and an optional IGTF rate. Load opens one
''' ADO connection, then Inicio reads CONTROL and IVA and, from the stored mode, calls
''' Maquina_Fiscal or Forma_Libre, which show the matching panel and fill its fields. Those routines
''' and the control events fill form-level strings (CONFIG_IMP, Tpo_Imp, Firmware, ActIGTF,
''' xConfigImpG) that Button1 reads when saving. Button1 writes CONTROL, configfiscal and IVA keyed
''' by the branch code from Inicio, adds or drops the IGTF columns, creates a stored procedure and
''' audit triggers, and then ends the program.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Single connection opened in Load and used by every query. Rs and Rc are reused recordsets,
    ''' each closed before it is reopened. Inicio calls Maquina_Fiscal or Forma_Libre while Rs is
    ''' still open on CONTROL, so those two routines use Rc instead.
    ''' </summary>
    Public Cn As New ADODB.Connection
    Public Rs As ADODB.Recordset
    Public Rc As ADODB.Recordset
    ''' <summary>
    ''' Only xCod_Suc is read again: it is the key in the WHERE clause of each branch write in
    ''' Button1.
    ''' </summary>
    Dim xNom_Suc, xCod_Suc, xRif_Suc As String
    ''' <summary>
    ''' sIGTF is the CONTROL.IGTF value; when it is not Nothing, the IGTF rate is loaded. Tpo_Imp
    ''' holds "F" or "N", and CONFIG_IMP holds the five-character printer code. xConfigImpG is the
    ''' VAT rate without "%", and xT_ImpG is that rate padded to four characters.
    ''' </summary>
    Dim sIGTF, CONFIG_IMP, Tpo_Imp, xConfigImpG, xT_ImpG As String
    ''' <summary>
    ''' ActIGTF is the IGTF rate without "%" and ActTIGTF its padded form. Firmware is the Combo3
    ''' text saved as FirmVer.
    ''' </summary>
    Dim ActIGTF, ActTIGTF, Firmware As String
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Both modes start unchecked and both mode panels start hidden. Panel6 stays disabled
        ' unless the connection opens, so after a failed connection nothing can be edited or
        ' saved.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        Panel4.Visible = False
        Panel5.Visible = False
        Panel6.Enabled = False
        Try
            Cn = New ADODB.Connection
            Rs = New ADODB.Recordset
            Rc = New ADODB.Recordset
            ' Uses the ODBC SQL Server driver with server and instance joined by a backslash. For
            ' example, server SRV and instance INST give "server=SRV\INST".
            Cn.ConnectionString = "driver={SQL Server};server=" & Server & "\" & Instance & ";uid=" & User & ";pwd=" & Password & ";database=" & Database & ""
            Cn.CommandTimeout = 30
            Cn.Open()
            ' Reached only when Open succeeds. On failure the catch shows the message and Inicio
            ' never runs.
            Panel6.Enabled = True
            Call Inicio()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Sub Inicio()
        ' Default model shown before CONTROL is read. Maquina_Fiscal replaces it when the stored
        ' code matches one of its entries.
        Combo2.Text = "Impresora fiscal PNP PF-220"
        Panel4.Visible = False
        Panel5.Visible = False
        With Rs
            ' Reads CONTROL without a filter, so the first row decides the mode and supplies the
            ' branch code this form edits.
            .Open("Select *FROM CONTROL", Cn)
            If Not .EOF Then
                Try
                    ' Impresora holds "F" for a fiscal printer and "N" for free-form invoices. A NULL
                    ' Impresora reads as "" and checks neither mode; the branch fields are still read.
                    If .Fields("Impresora").Value.ToString = "F" Then RadioButton1.Checked = True : Call Maquina_Fiscal()
                    If .Fields("Impresora").Value.ToString = "N" Then RadioButton2.Checked = True : Call Forma_Libre()
                    ' A NULL in any of these three columns fails the conversion to String, and the
                    ' catch shows the error. If the mode lines above throw, these reads are
                    ' skipped.
                    xNom_Suc = .Fields("NOM_SUC").Value
                    xCod_Suc = .Fields("COD_Suc").Value
                    xRif_Suc = .Fields("RIF_Suc").Value
                Catch ex As Exception
                    MessageBox.Show(Err.Description)
                End Try
                Try
                    ' The IGTF column may be missing, because Button1 drops it when IGTF is
                    ' unchecked. Reading a missing field throws, and the catch clears sIGTF and
                    ' disables TextBox5. Setting CheckBox1 here goes through
                    ' CheckBox1_CheckedChanged, which enables TextBox5.
                    If Not IsDBNull(.Fields("IGTF").Value) Then
                        sIGTF = .Fields("IGTF").Value
                        CheckBox1.Checked = True
                    End If
                Catch ex As Exception
                    sIGTF = Nothing
                    TextBox5.Enabled = False
                End Try
            End If
            .Close()
        End With
        Try
            With Rs
                .Open("Select *FROM IVA", Cn)
                If Not .EOF Then
                    ' Comparing with Nothing treats Nothing and "" alike, so an empty IGTF value
                    ' also skips the rate. If IMP_IGTF is missing, the exception goes to the empty
                    ' catch below and TextBox6 is not filled either.
                    If sIGTF <> Nothing Then
                        If Not IsDBNull(.Fields("IMP_IGTF").Value) Then
                            ' A stored value of 3 displays as "3%". TextBox5_Validated and Button1
                            ' later strip the "%" back off.
                            TextBox5.Text = .Fields("IMP_IGTF").Value & "%"
                        Else
                            TextBox5.Text = "0%"
                        End If
                    End If
                    If Not IsDBNull(.Fields("IMPUESTO").Value) Then TextBox6.Text = .Fields("IMPUESTO").Value & "%" Else TextBox6.Text = "0%"
                End If
                .Close()
            End With
        Catch exc As Exception

        End Try
    End Sub
    Sub Forma_Libre()
        ' Clearing CONFIG_IMP means a save in free-form mode writes an empty printer code to
        ' CONTROL.
        CONFIG_IMP = "" : Tpo_Imp = "N"
        Panel4.Visible = False
        Panel5.Visible = True
        Try
            ' Probes for forma_serie. Any failure of this SELECT leads to adding the four
            ' free-form columns.
            Rc.Open("select forma_serie from configfiscal", Cn)
            Rc.Close()
        Catch ex As Exception
            ' The ALTERs run one by one. If one throws, the later ones do not run and the error
            ' leaves this routine.
            Cn.Execute("Alter Table configfiscal add forma_serie nvarchar(5)")
            Cn.Execute("Alter Table configfiscal add control_desde float")
            Cn.Execute("Alter Table configfiscal add control_hasta float")
            Cn.Execute("Alter Table configfiscal add control_inicial float")
            If Rc.State = ADODB.ObjectStateEnum.adStateOpen Then Rc.Close()
        End Try
        Try
            With Rc
                ' Reads the first configfiscal row with no branch filter, while Button1 writes by
                ' COD_SUC.
                .Open("select *from configfiscal", Cn)
                If Not .EOF Then
                    ' A NULL column shows 0. That value passes Button1's blank check and parses as
                    ' a number, so an empty stored range can still be saved.
                    If Not IsDBNull(.Fields("forma_serie").Value) Then TextBox1.Text = .Fields("forma_serie").Value Else TextBox1.Text = 0
                    If Not IsDBNull(.Fields("control_desde").Value) Then TextBox2.Text = .Fields("control_desde").Value Else TextBox2.Text = 0
                    If Not IsDBNull(.Fields("control_hasta").Value) Then TextBox3.Text = .Fields("control_hasta").Value Else TextBox3.Text = 0
                    If Not IsDBNull(.Fields("control_inicial").Value) Then TextBox4.Text = .Fields("control_inicial").Value Else TextBox4.Text = 0
                End If
                .Close()
            End With
        Catch ex As Exception
            ' A failed read leaves the four boxes as they were and releases Rc.
            If Rc.State = ADODB.ObjectStateEnum.adStateOpen Then Rc.Close()
        End Try
    End Sub
    Sub Maquina_Fiscal()
        Tpo_Imp = "F"
        ' Forma_Libre empties CONFIG_IMP; it takes again the code of the printer Combo2 shows.
        Combo2_SelectedIndexChanged(Combo2, EventArgs.Empty)
        Panel4.Visible = True
        Panel5.Visible = False
        Try
            With Rc
                ' Reopens CONTROL on Rc because Rs can still be open on the same table when Inicio
                ' is the caller.
                .Open("Select *FROM CONTROL", Cn)
                If Not .EOF Then
                    ' Reverse of the table in Combo2_SelectedIndexChanged, so add a new model to
                    ' both. The Impresora test fails when the stored mode is "N", for example when
                    ' RadioButton1 is clicked on a free-form branch. An unmatched code leaves
                    ' Combo2 showing its current text.
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "PF220" Then Combo2.Text = "Impresora fiscal PNP PF-220"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "PF300" Then Combo2.Text = "Impresora fiscal PNP PF-300"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "PP1F3" Then Combo2.Text = "Impresora fiscal Aclas PP1F3"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "PFPP9" Then Combo2.Text = "Impresora fiscal Aclas PP9"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "PF280" Then Combo2.Text = "Impresora fiscal Bixolon SRP 280"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "PF350" Then Combo2.Text = "Impresora fiscal Bixolon SRP 350"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "PF812" Then Combo2.Text = "Impresora fiscal Bixolon SRP 812"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "M1120" Then Combo2.Text = "Impresora fiscal OkiData ML 1120"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "H7000" Then Combo2.Text = "Impresora fiscal StarMicronic HSP7000"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "HKA80" Then Combo2.Text = "Impresora fiscal HKA HKA 80"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "HK112" Then Combo2.Text = "Impresora fiscal HKA HKA 112"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "DT230" Then Combo2.Text = "Impresora Dascom DT 230"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "D1125" Then Combo2.Text = "Impresora fiscal Tally Dascom 1125"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "D1140" Then Combo2.Text = "Impresora fiscal Tally Dascom DT1140"
                    If .Fields("Impresora").Value = "F" And .Fields("CONFIG_IMP").Value = "P3100" Then Combo2.Text = "Impresora fiscal Pantum P3100DL"
                    ' A NULL FirmVer fails the conversion here, and the catch closes Rc. Assigning
                    ' this text does not set Firmware.
                    Combo3.Text = .Fields("FirmVer").Value
                End If
                .Close()
            End With
        Catch ex As Exception
            If Rc.State = ADODB.ObjectStateEnum.adStateOpen Then Rc.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Creates insert, update and delete audit triggers on pagos, sufac, suord, sunoc and ctapag,
    ''' fifteen in all. Each CREATE has its own empty catch, so a trigger that already exists does
    ''' not stop the others, and repeated saves do no harm. Every affected row adds one AUDITORIA
    ''' row, stamped with GETDATE() in both FEC_ING and HOR_ING.
    ''' </summary>
    Sub rTrigger()
        Try
            ' In the pagos triggers, TIPO gets the client id joined to the name, NRO_TRANSACCION
            ' gets TIPO_VENTA, and NRO_VENTA and NRO_FACTURA get NRO_DOCU and NRO_PAGO. MONTO and
            ' IMPUESTO stay NULL and TOTAL gets MON_PAGO. A NULL in either name part can make TIPO
            ' NULL.
            Cn.Execute("CREATE TRIGGER tr_insert_pagos ON pagos " & _
                          "after insert " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Pagos Caja (Triggers)', 'Insert', CED_CLIE + NOMB_CLIE, TIPO_VENTA, NRO_DOCU, NRO_PAGO, null, " & _
                          "null, MON_PAGO, COD_USU, " & _
                          "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            ' Update triggers read the inserted pseudo-table, so only the values after the change
            ' are logged.
            Cn.Execute("CREATE TRIGGER tr_update_pagos ON pagos " & _
                          "after update " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Pagos Caja (Triggers)', 'Update', CED_CLIE + NOMB_CLIE, TIPO_VENTA, NRO_DOCU, NRO_PAGO, null, " & _
                          "null, MON_PAGO, COD_USU, " & _
                          "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            ' Delete triggers read the deleted pseudo-table, which logs the values of the removed
            ' rows.
            Cn.Execute("CREATE TRIGGER tr_delete_pagos ON pagos " & _
                          "after delete " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Pagos Caja (Triggers)', 'Delete', CED_CLIE + NOMB_CLIE, TIPO_VENTA, NRO_DOCU, NRO_PAGO, null, " & _
                          "null, MON_PAGO, COD_USU, " & _
                          "GETDATE(), GETDATE() FROM deleted end")
        Catch ex As Exception
        End Try
        Try
            ' In the sufac triggers, NRO_TRANSACCION is the fixed text '201' and NRO_FAC fills
            ' both NRO_VENTA and NRO_FACTURA. DES_VEN goes to MONTO and MON_VEN to TOTAL.
            Cn.Execute("CREATE TRIGGER tr_insert_sufac ON sufac " & _
                          "after insert " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Ventas Directas (Triggers)', 'Insert', CEDULA + NOM_CLIE, '201', NRO_FAC, NRO_FAC, DES_VEN, IMPUESTO, MON_VEN, COD_EMP, " & _
                          "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TRIGGER tr_update_sufac ON sufac " & _
                        "after update " & _
                        "AS " & _
                        "BEGIN set nocount on; " & _
                        "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                        "IMPUESTO, TOTAL, USUARIO, " & _
                        "FEC_ING, HOR_ING) " & _
                        "SELECT 'Ventas Directas (Triggers)', 'Update', CEDULA + NOM_CLIE, '201', NRO_FAC, NRO_FAC, DES_VEN, IMPUESTO, MON_VEN, COD_EMP, " & _
                        "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TRIGGER tr_delete_sufac ON sufac " & _
                        "after delete " & _
                        "AS " & _
                        "BEGIN set nocount on; " & _
                        "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                        "IMPUESTO, TOTAL, USUARIO, " & _
                        "FEC_ING, HOR_ING) " & _
                        "SELECT 'Ventas Directas (Triggers)', 'Delete', CEDULA + NOM_CLIE, '201', NRO_FAC, NRO_FAC, DES_VEN, IMPUESTO, MON_VEN, COD_EMP, " & _
                        "GETDATE(), GETDATE() FROM deleted end")
        Catch ex As Exception
        End Try
        Try
            ' In the suord triggers, NRO_TRANSACCION is '211', NRO_ORDEN goes to NRO_VENTA and
            ' NRO_FACT to NRO_FACTURA. The amounts map as they do for sufac.
            Cn.Execute("CREATE TRIGGER tr_insert_suord ON suord " & _
                        "after insert " & _
                        "AS " & _
                        "BEGIN set nocount on; " & _
                        "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                        "IMPUESTO, TOTAL, USUARIO, " & _
                        "FEC_ING, HOR_ING) " & _
                        "SELECT 'Ordenes Médica (Triggers)', 'Insert', CEDULA + NOM_CLIE, '211', NRO_ORDEN, NRO_FACT, DES_VEN, IMPUESTO, MON_VEN, COD_EMP, " & _
                        "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TRIGGER tr_update_suord ON suord " & _
                            "after update " & _
                            "AS " & _
                            "BEGIN set nocount on; " & _
                            "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                            "IMPUESTO, TOTAL, USUARIO, " & _
                            "FEC_ING, HOR_ING) " & _
                            "SELECT 'Ordenes Médica (Triggers)', 'Update', CEDULA + NOM_CLIE, '211', NRO_ORDEN, NRO_FACT, DES_VEN, IMPUESTO, MON_VEN, COD_EMP, " & _
                            "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TRIGGER tr_delete_suord ON suord " & _
                            "after delete " & _
                            "AS " & _
                            "BEGIN set nocount on; " & _
                            "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                            "IMPUESTO, TOTAL, USUARIO, " & _
                            "FEC_ING, HOR_ING) " & _
                            "SELECT 'Ordenes Médica (Triggers)', 'Delete', CEDULA + NOM_CLIE, '211', NRO_ORDEN, NRO_FACT, DES_VEN, IMPUESTO, MON_VEN, COD_EMP, " & _
                            "GETDATE(), GETDATE() FROM deleted end")
        Catch ex As Exception
        End Try
        Try
            ' In the sunoc triggers, NRO_TRANSACCION is '251', NRO_NOTA goes to NRO_VENTA and
            ' NRO_FAC to NRO_FACTURA. MON_CRED goes to MONTO, IMPUESTO stays NULL and MON_DISP
            ' goes to TOTAL.
            Cn.Execute("CREATE TRIGGER tr_insert_sunoc ON sunoc " & _
                            "after insert " & _
                            "AS " & _
                            "BEGIN set nocount on; " & _
                            "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                            "IMPUESTO, TOTAL, USUARIO, " & _
                            "FEC_ING, HOR_ING) " & _
                            "SELECT 'Devoluciones (Triggers)', 'Insert', CEDULA + NOM_CLIE, '251', NRO_NOTA, NRO_FAC, MON_CRED, " & _
                            "NULL, MON_DISP, COD_EMP, " & _
                            "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TRIGGER tr_update_sunoc ON sunoc " & _
                          "after update " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Devoluciones (Triggers)', 'Update', CEDULA + NOM_CLIE, '251', NRO_NOTA, NRO_FAC, MON_CRED, " & _
                          "NULL, MON_DISP, COD_EMP, " & _
                          "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TRIGGER tr_delete_sunoc ON sunoc " & _
                          "after delete " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Devoluciones (Triggers)', 'Delete', CEDULA + NOM_CLIE, '251', NRO_NOTA, NRO_FAC, MON_CRED, " & _
                          "NULL, MON_DISP, COD_EMP, " & _
                          "GETDATE(), GETDATE() FROM deleted end")
        Catch ex As Exception
        End Try

        Try
            ' In the ctapag triggers, TIPO gets the supplier code and NRO_TRANSACCION stays NULL.
            ' FACTURA goes to NRO_VENTA, CONTROL to NRO_FACTURA and NETO to TOTAL.
            Cn.Execute("CREATE TRIGGER tr_insert_ctapag ON ctapag " & _
                          "after insert " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Compras (Triggers)', 'Insert', COD_PRO, null, FACTURA, CONTROL, MONTO, IMPUESTO, NETO, COD_EMP, " & _
                          "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TRIGGER tr_update_ctapag ON ctapag " & _
                          "after update " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Compras (Triggers)', 'Update', COD_PRO, null, FACTURA, CONTROL, MONTO, IMPUESTO, NETO, COD_EMP, " & _
                          "GETDATE(), GETDATE() FROM inserted end")
        Catch ex As Exception
        End Try
        Try
            Cn.Execute("CREATE TRIGGER tr_delete_ctapag ON ctapag " & _
                          "after delete " & _
                          "AS " & _
                          "BEGIN set nocount on; " & _
                          "INSERT INTO AUDITORIA(PROCESO, ACCION, TIPO, NRO_TRANSACCION, NRO_VENTA, NRO_FACTURA, MONTO, " & _
                          "IMPUESTO, TOTAL, USUARIO, " & _
                          "FEC_ING, HOR_ING) " & _
                          "SELECT 'Compras (Triggers)', 'Delete', COD_PRO, null, FACTURA, CONTROL, MONTO, IMPUESTO, NETO, COD_EMP, " & _
                          "GETDATE(), GETDATE() FROM deleted end")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Handles Click, not CheckedChanged, so setting Checked in Inicio does not run this. Inicio
    ''' calls the mode routine itself.
    ''' </summary>
    Private Sub RadioButton1_Click(sender As Object, e As EventArgs) Handles RadioButton1.Click
        Maquina_Fiscal()
    End Sub
    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click
        Forma_Libre()
    End Sub
    ''' <summary>
    ''' Doubles each single quote so text can sit inside a SQL literal: A'B becomes A''B.
    ''' </summary>
    Private Function SqlTexto(ByVal Valor As String) As String
        Return Replace(Valor, "'", "''")
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' If neither button is checked, Tpo_Imp keeps the value the last mode routine set, or
        ' Nothing.
        If RadioButton1.Checked = True Then Tpo_Imp = "F"
        If RadioButton2.Checked = True Then Tpo_Imp = "N"
        ' TextBox5_Validated turns an empty box into "0%", so this stop fires only when the box
        ' was never left empty-validated.
        If Me.TextBox5.Text = Nothing And Me.CheckBox1.Checked = True Then
            MsgBox("Ningún parámetro en el IGTF")
            Exit Sub
        End If
        If Tpo_Imp = "N" Then
            ' Comparing with Nothing also catches empty strings, so any blank field stops the save
            ' before anything is written.
            If Me.TextBox1.Text = Nothing Or Me.TextBox2.Text = Nothing Or Me.TextBox3.Text = Nothing Or Me.TextBox4.Text = Nothing Then
                MsgBox("Ningún parámetro del correlativo Forma Libre, no puede estar en blanco")
                Exit Sub
            End If
            Try
                ' Parsing and adding 0 normalizes the text to the current culture's number format,
                ' so "0010" becomes "10". On failure the exception text and a field-specific
                ' message are shown, and nothing is saved.
                TextBox2.Text = Convert.ToDouble(TextBox2.Text) + 0
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                MsgBox("Corrija el Correlativo desde", MsgBoxStyle.Information)
                Exit Sub
            End Try
            Try
                TextBox3.Text = Convert.ToDouble(TextBox3.Text) + 0
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                MsgBox("Corrija el Correlativo hasta", MsgBoxStyle.Information)
                Exit Sub
            End Try
            Try
                TextBox4.Text = Convert.ToDouble(TextBox4.Text) + 0
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                MsgBox("Corrija el Correlativo inicio", MsgBoxStyle.Information)
                Exit Sub
            End Try
            ' The initial number must lie within desde..hasta inclusive. With desde 100 and hasta
            ' 500, an initial of 50 is rejected and 100 or 500 pass. If desde is above hasta,
            ' every initial fails.
            If Convert.ToDouble(TextBox4.Text) < Convert.ToDouble(TextBox2.Text) Or Convert.ToDouble(TextBox4.Text) > Convert.ToDouble(TextBox3.Text) Then
                MsgBox("Corrija el Correlativo inicio, debe estar dentro del rango establecido", MsgBoxStyle.Information)
                Exit Sub
            End If
        End If
        ' xT_ImpG pads the rate to four characters: "16" becomes "1600", "8" becomes "0800" and
        ' "125" becomes "1250". Four-character text such as "12.5", empty text and longer text
        ' stay as they are.
        xConfigImpG = Replace(TextBox6.Text, "%", "")
        xT_ImpG = xConfigImpG
        If Len(xT_ImpG) = 4 Then xT_ImpG = xT_ImpG
        If Len(xT_ImpG) = 3 Then xT_ImpG = xT_ImpG + "0"
        If Len(xT_ImpG) = 2 Then xT_ImpG = xT_ImpG + "00"
        If Len(xT_ImpG) = 1 Then xT_ImpG = "0" & xT_ImpG & "00"
        ' All writes are keyed by the branch code read in Inicio. FirmVer takes Firmware, which
        ' only a Combo3 selection sets. The free-form boxes are loaded only by Forma_Libre, so
        ' ULT_CREABO takes TextBox4 only in free-form mode and otherwise keeps its value.
        Cn.Execute("UPDATE CONTROL SET ULT_CREABO = " & If(Tpo_Imp = "N", "'" & SqlTexto(TextBox4.Text) & "'", "ULT_CREABO") & ", IMPRESORA = '" & Tpo_Imp & "', CONFIG_IMP = '" & CONFIG_IMP & "', FirmVer = '" & SqlTexto(Firmware) & "', IMPUESTO = '" & SqlTexto(xConfigImpG) & "' WHERE COD_SUC = '" & SqlTexto(xCod_Suc) & "'")
        With Rs
            ' Inserts the free-form numbering for this branch if it has no row, otherwise updates
            ' it in free-form mode, the only one that loads and checks the boxes.
            .Open("SELECT *FROM configfiscal WHERE COD_SUC = '" & SqlTexto(xCod_Suc) & "'", Cn)
            ' On a first save the row is inserted in either mode. In fiscal mode it takes the four
            ' boxes as they stand, unchecked.
            If .EOF = True Then
                Cn.Execute("INSERT INTO configfiscal (COD_SUC,forma_serie,control_desde,control_hasta,control_inicial) values ('" & SqlTexto(xCod_Suc) & "','" & SqlTexto(TextBox1.Text) & "', '" & SqlTexto(TextBox2.Text) & "', '" & SqlTexto(TextBox3.Text) & "', '" & SqlTexto(TextBox4.Text) & "')")
            ElseIf .EOF = False And Tpo_Imp = "N" Then
                Cn.Execute("UPDATE configfiscal SET forma_serie = '" & SqlTexto(TextBox1.Text) & "', control_desde = '" & SqlTexto(TextBox2.Text) & "', control_hasta = '" & SqlTexto(TextBox3.Text) & "', control_inicial = '" & SqlTexto(TextBox4.Text) & "' WHERE COD_SUC = '" & SqlTexto(xCod_Suc) & "'")
            End If
            .Close()
        End With
        ' Every save resets this branch's four paper settings to 'V' and 'Carta', sets all sixteen
        ' margins to 0 and empties Linea1 to Linea8 and id_logo. Any layout set elsewhere is
        ' overwritten.
        Cn.Execute("UPDATE configfiscal SET forma_papel = 'V', tipo_papel = 'Carta', forma_papelN = 'V', tipo_papelN = 'Carta', " & _
                   "forma_papelP = 'V', tipo_papelP = 'Carta', forma_papelA = 'V', tipo_papelA = 'Carta', " & _
                   "margen_IZQ = 0, margen_DER = 0, margen_SUP = 0, margen_INF = 0, " & _
                   "margen_IZQN = 0, margen_DERN = 0, margen_SUPN = 0, margen_INFN = 0, " & _
                   "margen_IZQP = 0, margen_DERP = 0, margen_SUPP = 0, margen_INFP = 0, " & _
                   "margen_IZQA = 0, margen_DERA = 0, margen_SUPA = 0, margen_INFA = 0, Linea1 = '', Linea2 = '', Linea3 = '', Linea4 = '', " & _
                   "Linea5 = '', Linea6 = '', Linea7 = '', Linea8 = '', id_logo = '' WHERE COD_SUC = '" & SqlTexto(xCod_Suc) & "'")
        With Rs
            ' Updates the general-rate row (TIPO 'G') if it exists. Otherwise it inserts one with
            ' FACTOR 1, POR_RETE 75 and FEC_VIGPROV set to Today as text in the current culture.
            .Open("SELECT *FROM IVA WHERE TIPO = 'G'", Cn)
            If Not .EOF Then
                Cn.Execute("Update IVA set IMPUESTO = '" & SqlTexto(xConfigImpG) & "', T_IMP = '" & SqlTexto(xT_ImpG) & "' where TIPO = 'G'")
            ElseIf .EOF Then
                Cn.Execute("INSERT INTO IVA (IMPUESTO,FACTOR,T_IMP,POR_RETE,FEC_VIGPROV,TIPO) values ('" & SqlTexto(xConfigImpG) & "','" & 1 & "', '" & SqlTexto(xT_ImpG) & "', '" & 75 & "', '" & Today & "', 'G')")
            End If
            .Close()
        End With
        ' Runs once the general VAT row exists, so the IGTF rate lands on it on a first save too.
        If CheckBox1.Checked = True Then
            ' A rate of two or more characters gets "00" appended: "10" becomes "1000" and "2.5"
            ' becomes "2.500". One character is wrapped, so "3" becomes "0300". An empty rate
            ' matches neither case, and ActTIGTF keeps its earlier value.
            ActIGTF = Replace(Me.TextBox5.Text, "%", "")
            If Len(ActIGTF) >= 2 Then ActTIGTF = ActIGTF + "00" Else If Len(ActIGTF) = 1 Then ActTIGTF = "0" & ActIGTF & "00"
            Dim blnBanderaError As Boolean
            Try
                ' The CONTROL IGTF columns are nvarchar(1), so they hold only the one-letter
                ' markers written below.
                Cn.Execute("Alter Table CONTROL add IGTF nvarchar(1)")
            Catch ex As Exception
                blnBanderaError = True
            End Try
            Try
                Cn.Execute("Alter Table CONTROL add TOT_IGTF nvarchar(1)")
            Catch ex As Exception
                blnBanderaError = True
            End Try
            ' The flag is set when either ALTER fails, for example because the column already
            ' exists. The IGTF markers are written for this branch either way.
            Cn.Execute("UPDATE CONTROL SET IGTF = 'x', TOT_IGTF = 'X' WHERE COD_SUC = '" & SqlTexto(xCod_Suc) & "'")
            Try
                ' Fails when the columns already exist; the rate is written either way.
                Cn.Execute("Alter Table IVA add T_IGTF nvarchar(4), IMP_IGTF float")
            Catch ex As Exception
            End Try
            Try
                ' An error here is ignored and the save goes on without a message.
                Cn.Execute("Update IVA set IMP_IGTF = '" & SqlTexto(ActIGTF) & "', T_IGTF = '" & SqlTexto(ActTIGTF) & "' where TIPO = 'G'")
            Catch ex As Exception

            End Try

        ElseIf CheckBox1.Checked = False Then
            Try
                ' Both DROPs share one try, so if the CONTROL drop fails, for example because the
                ' columns are already gone, the IVA drop is skipped. On the next load the missing
                ' IGTF field makes Inicio disable TextBox5.
                TextBox5.Text = Nothing
                Cn.Execute("Alter Table CONTROL DROP COLUMN IGTF, TOT_IGTF")
                Cn.Execute("Alter Table IVA DROP COLUMN T_IGTF, IMP_IGTF")
            Catch ex As Exception

            End Try
        End If
        Try
            ' The procedure writes FOTO on every CONFIGFISCAL row. Once it exists, each later save
            ' shows the CREATE error and continues.
            Cn.Execute("CREATE PROC MODIFICA_LOGO @Foto image as Update CONFIGFISCAL SET FOTO=@Foto")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Creates the audit triggers, then confirms the save. The End that follows terminates the
        ' program, so the form does not return to Form2.
        Call rTrigger()
        MsgBox("Proceso guardado exitosamente", MsgBoxStyle.Information)
        End
    End Sub

    Private Sub TextBox6_Validated(sender As Object, e As EventArgs) Handles TextBox6.Validated
        ' Adds exactly one "%": "16" and "16%" both become "16%".
        xConfigImpG = Replace(Me.TextBox6.Text, "%", "")
        TextBox6.Text = xConfigImpG.ToString & "%"
    End Sub

    Private Sub TextBox5_Validated(sender As Object, e As EventArgs) Handles TextBox5.Validated
        ' An empty box becomes "0%". This keeps the rate numeric for the padding in Button1.
        If TextBox5.Text = Nothing Then Me.TextBox5.Text = 0
        ActIGTF = Replace(Me.TextBox5.Text, "%", "")
        Me.TextBox5.Text = ActIGTF.ToString & "%"
    End Sub

    Private Sub Combo3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo3.SelectedIndexChanged
        ' The text shown, not the index, is kept and later saved to CONTROL.FirmVer.
        Firmware = Me.Combo3.Text
    End Sub

    Private Sub Combo2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo2.SelectedIndexChanged
        ' Maps the display text to the five-character CONFIG_IMP code; "Impresora fiscal Aclas
        ' PP9" gives "PFPP9". Text not in the list leaves CONFIG_IMP unchanged, so after
        ' Forma_Libre it stays empty.
        If Me.Combo2.Text = "Impresora fiscal PNP PF-220" Then CONFIG_IMP = "PF220" Else If _
        Me.Combo2.Text = "Impresora fiscal PNP PF-300" Then CONFIG_IMP = "PF300" Else If _
        Me.Combo2.Text = "Impresora fiscal Aclas PP1F3" Then CONFIG_IMP = "PP1F3" Else If _
        Me.Combo2.Text = "Impresora fiscal Aclas PP9" Then CONFIG_IMP = "PFPP9" Else If _
        Me.Combo2.Text = "Impresora fiscal Bixolon SRP 280" Then CONFIG_IMP = "PF280" Else If _
        Me.Combo2.Text = "Impresora fiscal Bixolon SRP 350" Then CONFIG_IMP = "PF350" Else If _
        Me.Combo2.Text = "Impresora fiscal Bixolon SRP 812" Then CONFIG_IMP = "PF812" Else If _
        Me.Combo2.Text = "Impresora fiscal OkiData ML 1120" Then CONFIG_IMP = "M1120" Else If _
        Me.Combo2.Text = "Impresora fiscal StarMicronic HSP7000" Then CONFIG_IMP = "H7000" Else If _
        Me.Combo2.Text = "Impresora fiscal HKA HKA 80" Then CONFIG_IMP = "HKA80" Else If _
        Me.Combo2.Text = "Impresora fiscal HKA HKA 112" Then CONFIG_IMP = "HK112" Else If _
        Me.Combo2.Text = "Impresora Dascom DT 230" Then CONFIG_IMP = "DT230" Else If _
        Me.Combo2.Text = "Impresora fiscal Tally Dascom 1125" Then CONFIG_IMP = "D1125" Else If _
        Me.Combo2.Text = "Impresora fiscal Tally Dascom DT1140" Then CONFIG_IMP = "D1140" Else If _
        Me.Combo2.Text = "Impresora fiscal Pantum P3100DL" Then CONFIG_IMP = "P3100"
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' The IGTF rate box is editable only while IGTF is checked. Inicio's CheckBox1 assignment
        ' enables it through this handler.
        If CheckBox1.Checked = True Then TextBox5.Enabled = True
        If CheckBox1.Checked = False Then TextBox5.Enabled = False
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Switches to Form2 without saving. This form is only hidden, so its connection and fields
        ' remain.
        Form2.Show()
        Me.Hide()
    End Sub
End Class
