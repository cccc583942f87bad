' Builds the product-label screen and prints labels in one of three ways. The grid is filled by
' Mostrar from in-stock products or from a goods reception that BusRecep copies into the scratch
' table tmpRece, and it is narrowed by the code boxes through the DataView filter. Limpiar resets
' the form and reads the branch's ZEBRA setting into xZebra, and btEtiquetar_Click uses that value
' to choose EtiqWindows, EtiqGodex or EtiqZebra. All three printers walk the visible grid rows,
' look each product up again for price and tax, and produce as many labels as the row's editable
' quantity. Limpiar has to run before any printing, because it is the only code that sets xZebra.
Imports System.IO
Imports System.Data.OleDb

Public Class frmEtiquetar

    Dim CnOleDB As OleDbConnection
    ''' <summary>
    ''' Backs Datalista. Each code box's TextChanged replaces the whole RowFilter rather than adding
    ''' to it, so only the box edited last narrows the list, and every print path prints exactly the
    ''' rows that remain visible.
    ''' </summary>
    Dim dv As New DataView 'tabla virtual
    Dim xZebra As String
    Dim xSelCodigo As String
    ''' <summary>
    ''' True while the grid shows reception lines from tmpRece instead of PRODUCTO. BusRecep sets
    ''' it, Limpiar clears it, and Mostrar uses it to choose its query.
    ''' </summary>
    Dim xSelRecepc As Boolean = False
    ''' <summary>
    ''' Labels print_PrintPage has drawn on the earlier pages of the current Windows print.
    ''' </summary>
    Dim xEtiqHechas As Long

    ''' <summary>
    ''' Writes printer commands for every visible row into Etiq.txt in the startup folder, then runs
    ''' Etiq.bat from the same folder. Each label is a block that opens with N and ends with P1.
    ''' </summary>
    Sub EtiqZebra()
        Dim sw As StreamWriter
        Dim cantidad As Integer
        Dim fc As System.IO.FileStream
        Dim cadena As String
        Dim sFecha As String
        Dim i As Long = 0

        ' Takes eight characters from the fourth position of the date's string form, so what
        ' appears on the label follows the current culture's date format.
        sFecha = Mid(DateTimePicker1.Value, 4, 8)

        ' Makes sure the two setup commands are written only once per file, ahead of the first
        ' label, however many rows and copies follow.
        Dim circulo As Boolean = True

        cadena = System.IO.Path.GetFullPath(Application.StartupPath & "\Etiq.txt")

        ' StreamWriter creates the file or overwrites it, so each run replaces the previous batch
        ' of labels.
        sw = New StreamWriter(cadena)

        Try
            If Not System.IO.File.Exists(cadena) Then
                fc = System.IO.File.Create(cadena)
                fc.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

        Dim Codigo As String
        Dim Descripcion As String
        Dim Precio As String
        Dim Tarifa As Double
        Dim Iva As String
        Dim Monto As String
        Dim Leyenda As String
        Dim Desp1 As String
        Dim Desp2 As String
        Dim ATipoPro As String

        Dim row As DataGridViewRow
        Dim Rps As ADODB.Recordset
        ' Only rows passing dv.RowFilter are in Datalista.Rows.
        For Each row In Datalista.Rows
            Codigo = Convert.ToString(row.Cells(0).Value) 'Codigo de producto
            Descripcion = Convert.ToString(row.Cells(1).Value)
            ' The quantity cell is read as a Double and then stored in an Integer, which rounds
            ' it. A zero or negative quantity makes the copy loop below run no times.
            cantidad = Convert.ToDouble(row.Cells(2).Value)
            ' Rps refers to the shared Rs recordset, so it is closed at the end of every row
            ' before the next Open reuses it.
            Rps = Rs
            Rps.Open("Select *From Producto where cod_arti = '" & Replace(Codigo, "'", "''") & "'", Cn)
            If Not Rps.EOF Then
                Tarifa = Rps.Fields("IMPUESTO").Value
                Precio = Rps.Fields("PVP_ARTI").Value
                ' Maps type codes 1 to 9 to three-letter tags for the label. Code 7 and any other
                ' value both give OTR.
                If Rps.Fields("Tipo_Pro").Value = 1 Then
                    ATipoPro = "SOL"
                ElseIf Rps.Fields("Tipo_Pro").Value = 2 Then
                    ATipoPro = "MON"
                ElseIf Rps.Fields("Tipo_Pro").Value = 3 Then
                    ATipoPro = "CRI"
                ElseIf Rps.Fields("Tipo_Pro").Value = 4 Then
                    ATipoPro = "CON"
                ElseIf Rps.Fields("Tipo_Pro").Value = 5 Then
                    ATipoPro = "LIQ"
                ElseIf Rps.Fields("Tipo_Pro").Value = 6 Then
                    ATipoPro = "MIS"
                ElseIf Rps.Fields("Tipo_Pro").Value = 7 Then
                    ATipoPro = "OTR"
                ElseIf Rps.Fields("Tipo_Pro").Value = 8 Then
                    ATipoPro = "CAR"
                ElseIf Rps.Fields("Tipo_Pro").Value = 9 Then
                    ATipoPro = "SER"
                Else
                    ATipoPro = "OTR"
                End If
                ' Taxed products show the price plus tax. For example, IMPUESTO 16 and PVP_ARTI 10
                ' give Iva 1.6, Precio "10.00" and Monto "11.60". Untaxed products show the bare
                ' price with tax 0.
                If Rps.Fields("VTAS_GRAV").Value = "S" Then
                    Iva = Val(Tarifa) * Val(Precio) / 100 'Iva 
                    Precio = FormatNumber(Convert.ToDouble(Precio), 2)
                    Monto = FormatNumber((Convert.ToDouble(Precio) + Convert.ToDouble(Iva)), 2) 'Precio + Iva
                    Iva = FormatNumber(Convert.ToDouble(Iva), 2)
                Else
                    Monto = FormatNumber(Convert.ToDouble(Precio), 2)
                    Iva = FormatNumber(0, 2)
                End If

                Leyenda = "Total a Pagar Ref. "

                ' Writes one complete label block for each unit of the row's quantity.
                For i = 1 To cantidad

                    sw.WriteLine("N")

                    If circulo Then
                        sw.WriteLine("Q152,32")
                        sw.WriteLine("q456")
                        circulo = False
                    End If

                    ' Splits the description over two text lines: the first 13 characters, then at
                    ' most 23 more. Characters beyond the 36th are not printed.
                    Desp1 = Mid(Descripcion, 1, 13)
                    Desp2 = Mid(Descripcion, 14, 23)

                    ' The "Descripción y Código" presentation leaves out the price line. Every
                    ' other presentation prints the total with its caption.
                    If Not (cmbPresentacion.Text = "Descripción y Código") Then
                        sw.Write("A30,20,0,3,1,1,N," + Chr(34) + Leyenda & Monto & Chr(34) & vbCrLf)
                    End If

                    ' Prints the product code both as a barcode and as readable text beneath it.
                    sw.WriteLine("B30,50,0,1,2,2,60,N," + Chr(34) + Codigo & Chr(34))
                    sw.WriteLine("A48,120,0,2,1,1,N," + Chr(34) + Codigo & Chr(34))

                    sw.WriteLine("LE234,10,5,15") 'linea
                    sw.WriteLine("LE234,118,5,15") 'linea

                    ' Only the "Normal" presentation adds the branch name, cut to 28 characters,
                    ' and a line with the type tag and innCod_Usu.
                    If cmbPresentacion.Text = "Normal" Then
                        sw.WriteLine("A250,45,0,2,1,1,N," + Chr(34) + Mid(innNom_Suc, 1, 28) & Chr(34))
                        sw.WriteLine("A250,65,0,2,1,1,N," + Chr(34) + ATipoPro & " | " & innCod_Usu & Chr(34)) 'Almacen
                    End If
                    sw.WriteLine("A260,85,0,2,1,1,N," + Chr(34) + Desp1 & Chr(34))
                    sw.WriteLine("A260,105,0,2,1,1,N," + Chr(34) + Desp2 & Chr(34))
                    sw.WriteLine("A260,125,0,2,1,1,N," + Chr(34) + sFecha & Chr(34))

                    ' Ends the block and prints one copy of this label.
                    sw.WriteLine("P1") 'fin etiqueta

                Next i
            End If
            ' Runs even when the product was not found, so the shared recordset is free for the
            ' next row.
            Rps.Close()
            Rps = Nothing
        Next
        sw.Close()

        Dim Process1 As New System.Diagnostics.Process

        Dim Reporte As String
        Reporte = System.IO.Path.GetFullPath(Application.StartupPath & "\Etiq.bat")
        Process1.StartInfo.FileName = Reporte
        Process1.StartInfo.UseShellExecute = True
        Process1.StartInfo.RedirectStandardOutput = False
        ' Starts the batch through the shell without waiting for it, so the method returns while
        ' printing may still be under way.
        Process1.Start()
        Process1.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the ZEBRA table with one row per label copy, then opens the Zebra.ezp or ZebraC.ezp
    ''' document that matches the presentation, leaving the printing to that document.
    ''' </summary>
    Sub EtiqGodex()
        Dim Codigo As String
        Dim Descripcion As String
        Dim cantidad As Integer
        Dim i As Long = 0
        Dim Precio As String
        Dim Tarifa As Double
        Dim Iva As String
        Dim Monto As String
        Dim ATipoPro As String
        Dim sFecha As String

        sFecha = Mid(DateTimePicker1.Value, 4, 8)

        ' Removes the rows left by the previous run, so the table holds only this batch.
        Cn.Execute("DELETE FROM ZEBRA")

        Dim row As DataGridViewRow
        Dim Rps As ADODB.Recordset
        For Each row In Datalista.Rows
            Codigo = Convert.ToString(row.Cells(0).Value) 'Codigo de producto
            ' The description is cut to 23 characters before it is stored.
            Descripcion = Mid(Convert.ToString(row.Cells(1).Value), 1, 23)
            cantidad = Convert.ToDouble(row.Cells(2).Value)
            Rps = Rs
            Rps.Open("Select *From Producto where cod_arti = '" & Replace(Codigo, "'", "''") & "'", Cn)
            If Not Rps.EOF Then
                Tarifa = Rps.Fields("IMPUESTO").Value
                Precio = Rps.Fields("PVP_ARTI").Value
                If Rps.Fields("Tipo_Pro").Value = 1 Then
                    ATipoPro = "SOL"
                ElseIf Rps.Fields("Tipo_Pro").Value = 2 Then
                    ATipoPro = "MON"
                ElseIf Rps.Fields("Tipo_Pro").Value = 3 Then
                    ATipoPro = "CRI"
                ElseIf Rps.Fields("Tipo_Pro").Value = 4 Then
                    ATipoPro = "CON"
                ElseIf Rps.Fields("Tipo_Pro").Value = 5 Then
                    ATipoPro = "LIQ"
                ElseIf Rps.Fields("Tipo_Pro").Value = 6 Then
                    ATipoPro = "MIS"
                ElseIf Rps.Fields("Tipo_Pro").Value = 7 Then
                    ATipoPro = "OTR"
                ElseIf Rps.Fields("Tipo_Pro").Value = 8 Then
                    ATipoPro = "CAR"
                ElseIf Rps.Fields("Tipo_Pro").Value = 9 Then
                    ATipoPro = "SER"
                Else
                    ATipoPro = "OTR"
                End If
                If Rps.Fields("VTAS_GRAV").Value = "S" Then
                    Iva = Val(Tarifa) * Val(Precio) / 100 'Iva 
                    Precio = FormatNumber(Convert.ToDouble(Precio), 2)
                    Monto = FormatNumber((Convert.ToDouble(Precio) + Convert.ToDouble(Iva)), 2) 'Precio + Iva
                    Iva = FormatNumber(Convert.ToDouble(Iva), 2)
                Else
                    Monto = FormatNumber(Convert.ToDouble(Precio), 2)
                    Iva = FormatNumber(0, 2)
                End If
                    ' Inserts one identical row per copy, so the number of ZEBRA rows equals the
                    ' number of labels wanted.
                    For i = 1 To cantidad

                        ' Precio, Iva and Monto are already formatted strings, and the three
                        ' caption columns get fixed texts on every row.
                        Cn.Execute("Insert Into ZEBRA (Cod_Suc,Cod_Arti,Des_Arti,Almacen,Fecha,Precio," &
                                                                  "IVA,MONTO,Desprec,Despreb,DesPrea) " &
                                                                  "Values " &
                                                                  "('" & innCod_Usu & "', " &
                                                                  "'" & Replace(Codigo, "'", "''") & "', " &
                                                                  "'" & Replace(Descripcion, "'", "''") & "', " &
                                                                  "'" & ATipoPro & "', " &
                                                                  "'" & sFecha & "', " &
                                                                  "'" & Precio & "', " &
                                                                  "'" & Iva & "', " &
                                                                  "'" & Monto & "', " &
                                                                  "'" & "PMVP Bs." & "', " &
                                                                  "'" & "IVA Bs." & "', " &
                                                                  "'" & "Total Pagar Bs.')")
                    Next i
            End If
            Rps.Close()
            Rps = Nothing
        Next
        ' Only "Normal" and "Descripción y Código" open a document. Any other presentation fills
        ' ZEBRA but launches nothing.
        If cmbPresentacion.Text = "Normal" Then
            Dim Process1 As New System.Diagnostics.Process

            Dim Reporte As String
            Reporte = System.IO.Path.GetFullPath(Application.StartupPath & "\Zebra.ezp")
            Process1.StartInfo.FileName = Reporte
            Process1.StartInfo.UseShellExecute = True
            Process1.StartInfo.RedirectStandardOutput = False
            Process1.Start()
            Process1.Dispose()
        ElseIf cmbPresentacion.Text = "Descripción y Código" Then
            Dim Process1 As New System.Diagnostics.Process

            Dim Reporte As String
            Reporte = System.IO.Path.GetFullPath(Application.StartupPath & "\ZebraC.ezp")
            Process1.StartInfo.FileName = Reporte
            Process1.StartInfo.UseShellExecute = True
            Process1.StartInfo.RedirectStandardOutput = False
            Process1.Start()
            Process1.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Prints through the default Windows printer. Each PrintPage call draws one page of labels.
    ''' </summary>
    Sub EtiqWindows()

        ' Because PrintPage is handled, Print() calls print_PrintPage once per page for as long as
        ' it sets HasMorePages.
        Dim print As New System.Drawing.Printing.PrintDocument
        AddHandler print.PrintPage, AddressOf print_PrintPage
        ' Must be zero before Print(), because the handler skips every label numbered at or below
        ' this count.
        xEtiqHechas = 0
        print.Print()

    End Sub

    ''' <summary>
    ''' Lays out labels four per row, 200 units apart, with rows 36 units apart, starting at 20,20.
    ''' Default page units are hundredths of an inch. A row that would pass the bottom margin is
    ''' left, with the labels after it, for the next page (HasMorePages).
    ''' </summary>
    Private Sub print_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim Codigo As String
        Dim Descripcion As String
        Dim Precio As String
        Dim Tarifa As Double
        Dim Iva As String
        Dim Monto As String
        Dim ATipoPro As String

        Dim cantidad As Integer
        Dim i As Long = 0

        Dim sFecha As String

        ' Not drawn on these labels, but computed the same way as in the other print paths.
        sFecha = Mid(DateTimePicker1.Value, 4, 8)

        Dim fuente As New System.Drawing.Font("Arial", 8, FontStyle.Bold)

        ' The first text line goes at coordX,coordY and the second 12 units lower at
        ' coordc,coordz. The x values advance together and the y values advance together.
        Dim coordX As Long = 20
        Dim coordY As Long = 20
        Dim coordc As Long = 20
        Dim coordz As Long = 32

        ' ev counts the labels placed in the current row (0 to 3), n numbers every label across
        ' the whole job, and xMasPaginas records that this page is full.
        Dim ev As Long = 0
        Dim n As Long = 0
        Dim xMasPaginas As Boolean = False

        Dim row As DataGridViewRow
        Dim Rps As ADODB.Recordset
        ' Every page re-reads the grid and the products from the start, and n restarts at 0, so
        ' label numbering is the same on every pass.
        For Each row In Datalista.Rows
            Codigo = Convert.ToString(row.Cells(0).Value) 'Codigo de producto
            Descripcion = Mid(Convert.ToString(row.Cells(1).Value), 1, 23)
            cantidad = Convert.ToDouble(row.Cells(2).Value)
            Rps = Rs
            Rps.Open("Select *From Producto where cod_arti = '" & Replace(Codigo, "'", "''") & "'", Cn)
            If Not Rps.EOF Then
                Tarifa = Rps.Fields("IMPUESTO").Value
                Precio = Rps.Fields("PVP_ARTI").Value
                If Rps.Fields("Tipo_Pro").Value = 1 Then
                    ATipoPro = "SOL"
                ElseIf Rps.Fields("Tipo_Pro").Value = 2 Then
                    ATipoPro = "MON"
                ElseIf Rps.Fields("Tipo_Pro").Value = 3 Then
                    ATipoPro = "CRI"
                ElseIf Rps.Fields("Tipo_Pro").Value = 4 Then
                    ATipoPro = "CON"
                ElseIf Rps.Fields("Tipo_Pro").Value = 5 Then
                    ATipoPro = "LIQ"
                ElseIf Rps.Fields("Tipo_Pro").Value = 6 Then
                    ATipoPro = "MIS"
                ElseIf Rps.Fields("Tipo_Pro").Value = 7 Then
                    ATipoPro = "OTR"
                ElseIf Rps.Fields("Tipo_Pro").Value = 8 Then
                    ATipoPro = "CAR"
                ElseIf Rps.Fields("Tipo_Pro").Value = 9 Then
                    ATipoPro = "SER"
                Else
                    ATipoPro = "OTR"
                End If
                If Rps.Fields("VTAS_GRAV").Value = "S" Then
                    Iva = Val(Tarifa) * Val(Precio) / 100 'Iva 
                    Precio = FormatNumber(Convert.ToDouble(Precio), 2)
                    Monto = FormatNumber((Convert.ToDouble(Precio) + Convert.ToDouble(Iva)), 2) 'Precio + Iva
                    Iva = FormatNumber(Convert.ToDouble(Iva), 2)
                Else
                    Monto = FormatNumber(Convert.ToDouble(Precio), 2)
                    Iva = FormatNumber(0, 2)
                End If

                For i = 1 To cantidad
                    ' n numbers the labels: those drawn on an earlier page, or left for the next, are
                    ' passed over.
                    n = n + 1
                    If n <= xEtiqHechas Or xMasPaginas Then Continue For
                    ' A new page starts only at the start of a row, and never before the first
                    ' row, so each page gets at least one row. For example, with a bottom margin
                    ' of 1000, rows begin at 20, 56, … 956; the next row at 992 would reach 1028,
                    ' so the page holds 27 rows, or 108 labels, and xEtiqHechas becomes 108.
                    If ev = 0 And coordY > 20 And coordY + 36 > e.MarginBounds.Bottom Then xMasPaginas = True : xEtiqHechas = n - 1 : Continue For
                    If ev <= 4 Then
                        ev = ev + 1
                        ' If the presentation is neither of these texts, nothing is drawn but the
                        ' position still moves on, leaving a blank slot.
                        If cmbPresentacion.Text = "Descripción y Código" Then
                            e.Graphics.DrawString(Descripcion, fuente, System.Drawing.Brushes.Black, coordX, coordY)
                            e.Graphics.DrawString(Codigo, fuente, System.Drawing.Brushes.Black, coordc, coordz)
                        ElseIf cmbPresentacion.Text = "Normal" Then
                            e.Graphics.DrawString(Descripcion, fuente, System.Drawing.Brushes.Black, coordX, coordY)
                            e.Graphics.DrawString(Codigo & " PVP+IVA Bs. " & Monto, fuente, System.Drawing.Brushes.Black, coordc, coordz)
                        End If
                        coordX = coordX + 200
                        coordc = coordc + 200
                    End If
                    ' After the fourth label the row is complete: x goes back to 20 and both lines
                    ' move down by 36.
                    If ev = 4 Then
                        ev = 0
                        coordX = 20
                        coordc = 20
                        coordY = coordY + 36
                        coordz = coordz + 36
                    End If
                Next i
            End If
            Rps.Close()
            Rps = Nothing
        Next
        ' When true, the framework calls this handler again for the next page, which then skips
        ' the first xEtiqHechas labels.
        e.HasMorePages = xMasPaginas
    End Sub

    ''' <summary>
    ''' Loads the reception given in txtRecepcion into tmpRece, along with each article's type,
    ''' brand and price from PRODUCTO. If it finds lines, it locks the filter boxes and shows them
    ''' in the grid.
    ''' </summary>
    Sub BusRecep()
        Dim cod_arti As String
        Dim tipo_pro As Integer
        Dim fabri_casa As String
        Dim pvp As Double


        ' The CREATE fails when tmpRece already exists, and that error is ignored on purpose so
        ' the existing table is reused.
        Try
            Cn.Execute("CREATE TABLE tmpRece (NRO_PEDI nvarchar(7) null," & _
                                        "COD_ARTI nvarchar(7) NULL," & _
                                        "DES_ARTI nvarchar(100) NULL," & _
                                        "CAN_ARTI float  NULL," & _
                                        "PVP_ARTI float  NULL," & _
                                        "TIPO_PRO float  NULL," & _
                                        "FABRI_CASA nvarchar(10) NULL)")
        Catch ex As Exception

        End Try
        ' Clears any earlier reception's lines before the new ones are copied in.
        Cn.Execute("DELETE FROM tmpRece")

        cod_arti = Nothing
        tipo_pro = Nothing
        fabri_casa = Nothing
        pvp = Nothing


        ' Left-pads the number with zeros to seven characters, for example "123" becomes
        ' "0000123". Inputs that are already seven characters or longer are left as they are.
        If Len(txtRecepcion.Text) = 7 Then
            txtRecepcion.Text = txtRecepcion.Text
        End If
        If Len(txtRecepcion.Text) = 6 Then
            txtRecepcion.Text = "0" + txtRecepcion.Text
        End If
        If Len(txtRecepcion.Text) = 5 Then
            txtRecepcion.Text = "00" + txtRecepcion.Text
        End If
        If Len(txtRecepcion.Text) = 4 Then
            txtRecepcion.Text = "000" + txtRecepcion.Text
        End If
        If Len(txtRecepcion.Text) = 3 Then
            txtRecepcion.Text = "0000" + txtRecepcion.Text
        End If
        If Len(txtRecepcion.Text) = 2 Then
            txtRecepcion.Text = "00000" + txtRecepcion.Text
        End If
        If Len(txtRecepcion.Text) = 1 Then
            txtRecepcion.Text = "000000" + txtRecepcion.Text
        End If
        Try
            Dim Rs_Recep As ADODB.Recordset

            Rs_Recep = Rs
            Rs_Recep.Open("SELECT *FROM SIPED WHERE NRO_PEDI = '" & Replace(txtRecepcion.Text, "'", "''") & "' AND STATUS = '" & Nothing & "' ORDER BY COD_ARTI ASC", Cn)
            If Rs_Recep.EOF Then
                MsgBox("No existe entrada de mercancía", MsgBoxStyle.Information)
                xSelRecepc = False
            End If

            ' Each line also sets the date picker to its FECHA value, so the labels carry the date
            ' of the last line read.
            While Not Rs_Recep.EOF
                cod_arti = Rs_Recep.Fields("COD_ARTI").Value
                DateTimePicker1.Value = Rs_Recep.Fields("FECHA").Value
                Dim Rs_produ As ADODB.Recordset
                Rs_produ = Rx
                Rs_produ.Open("SELECT *FROM PRODUCTO WHERE COD_ARTI = '" & Replace(cod_arti, "'", "''") & "'", Cn)

                If Not Rs_produ.EOF Then
                    tipo_pro = Rs_produ.Fields("TIPO_PRO").Value
                    fabri_casa = Rs_produ.Fields("FABRI_CASA").Value
                    pvp = Rs_produ.Fields("PVP_ARTI").Value
                End If
                Rs_produ.Close()
                Rs_produ = Nothing

                ' Copies the line's quantity as CAN_ARTI, and Mostrar shows that value as the
                ' label count.
                Cn.Execute("INSERT INTO tmpRece (NRO_PEDI,COD_ARTI,DES_ARTI,CAN_ARTI,PVP_ARTI,TIPO_PRO,FABRI_CASA) values ('" & Replace(txtRecepcion.Text, "'", "''") & "','" & Replace(cod_arti, "'", "''") & "','" & Replace(Convert.ToString(Rs_Recep.Fields("DES_ARTI").Value), "'", "''") & "','" & Rs_Recep.Fields("CAN_ARTI").Value & "','" & pvp & "','" & tipo_pro & "','" & Replace(fabri_casa, "'", "''") & "')")

                Rs_Recep.MoveNext()
                ' Set inside the loop, so it becomes true only when at least one line was copied.
                xSelRecepc = True
            End While
            Rs_Recep.Close()
            Rs_Recep = Nothing

            ' With no lines, the scratch table is dropped. Otherwise the code boxes are disabled
            ' and the grid reloads from tmpRece.
            If xSelRecepc = False Then
                Cn.Execute("DROP TABLE tmpRece")
            ElseIf xSelRecepc = True Then
                txtCodAlmacen.Enabled = False
                txtCodMarca.Enabled = False
                txtCodArti.Enabled = False
                Mostrar()

            End If

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Returns the form to its starting state, reloads the printer type for branch innCod_Suc, and
    ''' refills the grid from PRODUCTO. It is called on load, on refresh, on exit and after a failed
    ''' lookup.
    ''' </summary>
    Sub Limpiar()
        Dim Rs_Impt As ADODB.Recordset

        RadioButton1.Checked = False
        RadioButton2.Checked = False

        txtCodAlmacen.Enabled = True
        txtCodMarca.Enabled = True
        txtCodArti.Enabled = True
        txtRecepcion.Enabled = True

        ' Clearing the code boxes fires their TextChanged handlers, and each one replaces
        ' dv.RowFilter.
        txtRecepcion.Text = Nothing
        txtCodAlmacen.Text = Nothing
        txtCodMarca.Text = Nothing
        txtCodArti.Text = Nothing
        txtAlmacen.Text = Nothing
        txtMarca.Text = Nothing
        txtRecepcion.Text = Nothing
        cmbPresentacion.Text = "Normal"
        cmbSeleccion.Text = "Por Existencia"
        DateTimePicker1.Value = Today
        xSelRecepc = False

        ' The ZEBRA value read here chooses the print path in btEtiquetar_Click. If no CONTROL row
        ' exists, xZebra keeps its earlier value.
        Rs_Impt = Rs
        Rs_Impt.Open("Select *FROM CONTROL WHERE COD_SUC = '" & innCod_Suc & "'", Cn)
        If Not Rs_Impt.EOF Then
            xZebra = Rs_Impt.Fields("ZEBRA").Value
        End If
        Rs_Impt.Close()
        Rs_Impt = Nothing

        ' The DROP fails when there is no tmpRece, and that error is ignored.
        Try
            Cn.Execute("DROP TABLE tmpRece")
        Catch ex As Exception

        End Try

        ' Runs after xSelRecepc has been cleared, so the grid shows products, not reception lines.
        Mostrar()
    End Sub

    ''' <summary>
    ''' Shows the description of the type code in txtCodAlmacen. An unknown code shows a message and
    ''' then resets the whole form through Limpiar.
    ''' </summary>
    Sub BusAlmacen()
        Try
            Dim Rs_Alma As ADODB.Recordset
            Rs_Alma = Rs
            Rs_Alma.Open("SELECT *FROM dbo.TIPOPRO WHERE TIPO_PRO = '" & Replace(txtCodAlmacen.Text, "'", "''") & "'", Cn)

            If Not Rs_Alma.EOF Then
                If Not IsDBNull(Rs_Alma.Fields("DESCRIPCIO").Value) Then
                    txtAlmacen.Text = Rs_Alma.Fields("DESCRIPCIO").Value
                End If
            ElseIf Rs_Alma.EOF Then
                MsgBox("No existe Almacén", vbInformation)
                txtCodAlmacen.Enabled = True
                Limpiar()
            End If

            Rs_Alma.Close()
            Rs_Alma = Nothing

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the description for the brand code in txtCodMarca, looked up in NOM_CATE with COD_USO
    ''' '06'. An unknown code resets the form through Limpiar.
    ''' </summary>
    Sub BusMarca()
        Try
            Dim Rs_Marca As ADODB.Recordset
            Rs_Marca = Rs
            Rs_Marca.Open("SELECT *FROM NOM_CATE WHERE COD_USO = '06' AND  COD_DEFI = '" & Replace(txtCodMarca.Text, "'", "''") & "'", Cn)
            If Not Rs_Marca.EOF Then
                If Not IsDBNull(Rs_Marca.Fields("DESCRIPCIO").Value) Then
                    txtMarca.Text = Rs_Marca.Fields("DESCRIPCIO").Value
                End If
            ElseIf Rs_Marca.EOF Then
                MsgBox("No existe marca y linea", vbInformation)
                Limpiar()
                txtCodMarca.Enabled = True
            End If

            Rs_Marca.Close()
            Rs_Marca = Nothing
        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try
    End Sub

    Private Sub frmEtiquetar_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Opens both connections, fills the form through Limpiar while CnOleDB is open, then closes
    ''' CnOleDB in Finally.
    ''' </summary>
    Private Sub frmEtiquetar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ConectADO()
        Try
            CnOleDB = New OleDbConnection
            CnOleDB.ConnectionString = "Provider=SQLOLEDB.1;driver={SQL Server};server=" & NomServer & "\" & cInstanciaSQL & ";uid=" & cUserConexion & ";pwd=" & cUserPassword & ";database=RALLELIA"
            CnOleDB.Open()

            Limpiar()

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        Finally
            ' Closing here does not stop later reloads, because a DataAdapter's Fill opens a
            ' closed connection itself and closes it again afterwards.
            If CnOleDB.State = ConnectionState.Open Then CnOleDB.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rebinds the grid to reception lines when xSelRecepc is true. Otherwise it binds inventory
    ''' products: only those with stock above zero unless the selection is "Manual".
    ''' </summary>
    Sub Mostrar()
        Try
            Dim Consulta As String
            Consulta = Nothing

            If xSelRecepc = True Then
                Consulta = "SELECT COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, CAN_ARTI as CANTIDAD,TIPO_PRO, FABRI_CASA FROM tmpRece ORDER BY TIPO_PRO"
            ElseIf xSelRecepc = False Then
                If Not cmbSeleccion.Text = "Manual" Then
                    Consulta = "SELECT COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, CAN_EXIS as CANTIDAD,TIPO_PRO, FABRI_CASA FROM PRODUCTO WHERE INVENTARIO = 'I' and CAN_EXIS > '" & 0 & "' ORDER BY TIPO_PRO"
                Else
                    Consulta = "SELECT COD_ARTI AS CODIGO, DES_ARTI AS DESCRIPCION, CAN_EXIS as CANTIDAD,TIPO_PRO, FABRI_CASA FROM PRODUCTO WHERE INVENTARIO = 'I' ORDER BY TIPO_PRO"
                End If
            End If

            Dim da As New OleDbDataAdapter(Consulta, CnOleDB)
            Dim ds As New DataSet
            da.Fill(ds)

            dv.Table = ds.Tables(0)
            Datalista.DataSource = dv
            ' Mono's grid enters its new row when a filter leaves no rows (Limpiar's empty txtCodAlmacen does) and then fails to paint the reloaded table or follow later filters; no new row is offered.
            Datalista.AllowUserToAddRows = False

            Datalista.Columns(0).Width = 80
            Datalista.Columns(1).Width = 100
            Datalista.Columns(2).Width = 90
            ' TIPO_PRO and FABRI_CASA are hidden, but they stay in the view because the almacén
            ' and marca filters test them.
            Datalista.Columns(3).Visible = False
            Datalista.Columns(4).Visible = False

            Datalista.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Datalista.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.TopRight
            Datalista.Columns(2).DefaultCellStyle.Format() = "N0"

            ' Only the quantity column can be edited, and all three print paths read that cell as
            ' the number of copies.
            Datalista.ReadOnly = False
            Datalista.Columns(0).ReadOnly = True
            Datalista.Columns(1).ReadOnly = True
            Datalista.Columns(2).ReadOnly = False

        Catch ex As Exception
            MessageBox.Show(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Enter with an empty code opens the look-up dialog modally. Enter with a code looks it up
    ''' directly.
    ''' </summary>
    Private Sub txtCodAlmacen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodAlmacen.KeyPress

        func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            FormAct = 38
            If txtCodAlmacen.Text = Nothing Then
                frmConsAlmacenInv.ShowDialog()
            Else
                BusAlmacen()
            End If
        End If
    End Sub

    Private Sub txtCodAlmacen_TextChanged(sender As Object, e As EventArgs) Handles txtCodAlmacen.TextChanged
        ' The pattern has no wildcards, so it matches the whole type value: typing "1" shows type
        ' 1 but not type 12. An empty box matches no row.
        dv.RowFilter = "(Convert([TIPO_PRO], 'System.String') LIKE '" & txtCodAlmacen.Text & "')"
    End Sub

    ''' <summary>
    ''' Runs when the box loses focus, so a code confirmed with Enter is looked up a second time on
    ''' leaving.
    ''' </summary>
    Private Sub txtCodAlmacen_Validated(sender As Object, e As EventArgs) Handles txtCodAlmacen.Validated
        If Not txtCodAlmacen.Text = Nothing Then
            BusAlmacen()
        Else
            txtAlmacen.Text = Nothing
        End If
    End Sub

    Private Sub txtCodMarca_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCodMarca.KeyPress
        If e.KeyChar = Chr(13) Then
            FormAct = 38
            If txtCodMarca.Text = Nothing Then
                frmConsMarcasInv.ShowDialog()
            Else
                BusMarca()
            End If
        End If
    End Sub

    Private Sub txtCodMarca_TextChanged(sender As Object, e As EventArgs) Handles txtCodMarca.TextChanged
        ' Matches the brand text anywhere in FABRI_CASA. An empty box gives '%%', which matches
        ' every non-null brand.
        dv.RowFilter = String.Format("FABRI_CASA LIKE '%{0}%'", EscaparFiltro(txtCodMarca.Text))
    End Sub

    Private Sub txtCodMarca_Validated(sender As Object, e As EventArgs) Handles txtCodMarca.Validated
        If Not txtCodMarca.Text = Nothing Then
            BusMarca()
        Else
            txtMarca.Text = Nothing
        End If
    End Sub

    Private Sub txtCodArti_TextChanged(sender As Object, e As EventArgs) Handles txtCodArti.TextChanged
        ' Matches the typed text anywhere in the product code, after EscaparFiltro has processed
        ' it.
        dv.RowFilter = String.Format("CODIGO LIKE '%{0}%'", EscaparFiltro(txtCodArti.Text))
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when a button is unchecked as well as checked, so Limpiar unchecking a
    ''' selected button also runs this lookup.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        BusAlmacen()
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        BusMarca()
    End Sub

    ''' <summary>
    ''' Switching between "Por Existencia" and "Manual" requeries, which applies or drops the
    ''' positive-stock condition.
    ''' </summary>
    Private Sub cmbSeleccion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSeleccion.SelectedIndexChanged
        Mostrar()
    End Sub

    Private Sub txtRecepcion_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtRecepcion.KeyPress
        func.SoloNumeros(e)
        If e.KeyChar = Chr(13) Then
            BusRecep()
        End If
    End Sub

    ''' <summary>
    ''' Leaving a non-empty reception box reloads the reception, even if Enter has already loaded
    ''' it.
    ''' </summary>
    Private Sub txtRecepcion_Validated(sender As Object, e As EventArgs) Handles txtRecepcion.Validated
        If Not txtRecepcion.Text = Nothing Then
            BusRecep()
        Else
            txtRecepcion.Text = Nothing
        End If
    End Sub

    Private Sub btRefresh_Click(sender As Object, e As EventArgs) Handles btRefresh.Click
        Limpiar()
    End Sub

    ''' <summary>
    ''' Limpiar drops tmpRece before the form closes.
    ''' </summary>
    Private Sub cmdsalir_Click(sender As Object, e As EventArgs) Handles cmdsalir.Click
        Limpiar()
        Me.Close()
    End Sub

    ''' <summary>
    ''' xZebra "M" prints through Windows, "G" fills the ZEBRA table, and "Z" writes the command
    ''' file. Any other value prints nothing.
    ''' </summary>
    Private Sub btEtiquetar_Click(sender As Object, e As EventArgs) Handles btEtiquetar.Click

        If xZebra = "M" Then
            EtiqWindows()
        ElseIf xZebra = "G" Then
            EtiqGodex()
        ElseIf xZebra = "Z" Then
            EtiqZebra()
        End If

    End Sub

End Class
