' Checks whether the fiscal printer can be reached, by one of two routes, and records the result
' in the shared OfLinePrintFiscal flag. StaPNP writes a command file holding ConexionP and a
' PFStatus request, launches the external StPNPDLL.exe without waiting for it, and then enables
' Timer2. StaHKA talks to the printer directly through Impresora: it opens the port, checks the
' printer and reads the last invoice number. Each handled failure shows a message and inserts an
' AUDITORIA row over Cn, built from the form's sale fields.
Imports System.Drawing.Imaging
Imports System.IO
Imports ADODB

Partial Public Class Form1
    Inherits Form

    Sub StaPNP()
        'Nombre del Archivo a Ejecutar por STA-PNP
        btActualiza.Enabled = False
        Dim archivoComando As String = Application.StartupPath & "\StPNPDLL.TXT"
        ' Opening the writer creates the file or empties an existing one, so each call starts from
        ' a blank command file. It sits outside the Try, so an I/O error here is not caught.
        Dim ArchivoBinario As New System.IO.StreamWriter(archivoComando)
        Dim arch As FileStream
        Try
            'Si No Existe el Archivo Comando lo crea automaticamente para que lo Escriba el STA-PNP

            If Not File.Exists(archivoComando) Then
                arch = File.Create(archivoComando)
                arch.Close()
            End If

            'Variable Indicando si la Impresora Estaba o no Conectada al Momento de Invocar al STA-PNP
            OfLinePrintFiscal = True
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Me.Text, "'", "''") & "','INTENTO DE FACTURA ' + '" & Replace(Err.Description, "'", "''") & "','" & Replace(Err.Description, "'", "''") & "','" & Replace(Tpo_Vta, "'", "''") & "','" & Nro_Docu & "', '" & Replace(Control.Text, "'", "''") & "','" & Convert.ToDouble(Exento.Text) + Convert.ToDouble(Gravable.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
            OfLinePrintFiscal = False
        End Try
        'Generando el Archivo Comando con los Datos Necesarios para que el STA-PNP Consulte el Estado de la Impresora
        ArchivoBinario.WriteLine(ConexionP)
        ArchivoBinario.WriteLine("PFStatus")

        ArchivoBinario.Close()

        Try
            'Creando el Proceso STA-PNP

            Dim proceso As New Process()
            Dim Path As String = System.IO.Path.GetFullPath(Application.StartupPath & "\StPNPDLL.exe")
            proceso.StartInfo.FileName = Path
            ' With shell execution on, the program is started by its full path, and its output is
            ' not captured.
            proceso.StartInfo.UseShellExecute = True
            proceso.StartInfo.RedirectStandardOutput = False
            ' Start returns at once without waiting for the program. Dispose releases only this
            ' Process object, and the external program keeps running.
            proceso.Start()
            proceso.Dispose()

            'Variable Indicando que la Impresora Estaba Conectada al Momento de Invocar al STA-PNP
            OfLinePrintFiscal = True
        Catch ex As Exception
            MessageBox.Show(Err.Description)
            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Me.Text, "'", "''") & "','INTENTO DE FACTURA ' + '" & Replace(Err.Description, "'", "''") & "','" & Replace(Err.Description, "'", "''") & "','" & Replace(Tpo_Vta, "'", "''") & "','" & Nro_Docu & "', '" & Replace(Control.Text, "'", "''") & "','" & Convert.ToDouble(Exento.Text) + Convert.ToDouble(Gravable.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
            OfLinePrintFiscal = False
        End Try

        ' Timer2 starts with a one-second interval whether or not the launch above succeeded.
        Timer2.Interval = 1000
        Timer2.Enabled = True
    End Sub

    Sub StaHKA()
        Try
            ' The result of opening the port decides between the port-error branch and the printer
            ' check.
            Respuesta = Impresora.OpenFpCtrl(ConexionP) 'Puerto Fiscal
            If Respuesta = True Then 'chequea si hay papel
                Respuesta = Impresora.CheckFPrinter()
                If Respuesta = True Then
                    ' The status data is kept in the form's ReporteS1. Only this path sets
                    ' OfLinePrintFiscal to True in StaHKA.
                    Me.ReporteS1 = Impresora.GetS1PrinterData()
                    Text2.Text = ReporteS1.LastInvoiceNumber
                    OfLinePrintFiscal = True
                Else
                    MsgBox(My.Resources.texto.offline, MsgBoxStyle.Critical)
                    Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Me.Text, "'", "''") & "','INTENTO DE FACTURA ' + '" & Replace(My.Resources.texto.offline, "'", "''") & "','" & Replace(Err.Description, "'", "''") & "','" & Replace(Tpo_Vta, "'", "''") & "','" & Nro_Docu & "', '" & Replace(Control.Text, "'", "''") & "','" & Convert.ToDouble(Exento.Text) + Convert.ToDouble(Gravable.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                    OfLinePrintFiscal = False
                End If
            Else
                MsgBox(My.Resources.texto.errorPort, MsgBoxStyle.Critical)
                Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Me.Text, "'", "''") & "','INTENTO DE FACTURA ' + '" & Replace(My.Resources.texto.errorPort, "'", "''") & "','" & Replace(Err.Description, "'", "''") & "','" & Replace(Tpo_Vta, "'", "''") & "','" & Nro_Docu & "', '" & Replace(Control.Text, "'", "''") & "','" & Convert.ToDouble(Exento.Text) + Convert.ToDouble(Gravable.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
                OfLinePrintFiscal = False
            End If
            ' This close runs only when no exception occurs, which is why the Catch closes the
            ' port as well.
            Impresora.CloseFpCtrl()

        Catch ex As Exception

            ' Any exception in the block lands here, including one thrown by the audit insert.
            ' OfLinePrintFiscal is set to False and the port is closed before the audit insert.
            OfLinePrintFiscal = False
            Impresora.CloseFpCtrl()
            MessageBox.Show(My.Resources.texto.puertocerrado, "")
            ' If this insert throws, the exception leaves the method. The flag and the port have
            ' already been handled by then.
            Cn.Execute("INSERT INTO AUDITORIA (PROCESO,ACCION,TIPO,NRO_TRANSACCION,NRO_VENTA,NRO_FACTURA,MONTO,IMPUESTO,TOTAL,FEC_ING,HOR_ING,USUARIO) VALUES ('" & Replace(Me.Text, "'", "''") & "','INTENTO DE FACTURA ' + '" & Replace(My.Resources.texto.puertocerrado, "'", "''") & "','" & Replace(Err.Description, "'", "''") & "','" & Replace(Tpo_Vta, "'", "''") & "','" & Nro_Docu & "', '" & Replace(Control.Text, "'", "''") & "','" & Convert.ToDouble(Exento.Text) + Convert.ToDouble(Gravable.Text) & "','" & Convert.ToDouble(Impuesto.Text) & "','" & Convert.ToDouble(Total.Text) & "', '" & Today.ToShortDateString & "', '" & TimeOfDay.ToString("HH:mm:ss") & "', '" & Replace(innCod_Usu, "'", "''") & "-" & Replace(innNom_Usu, "'", "''") & "')")
        End Try

    End Sub

End Class
