' Prints one cheque page: takes the amount, bank code and payee from shared print fields and
' converts the amount to words. It then draws the amount, payee, words, date and two optional
' legends at positions and font sizes read from the PARCHEQ row for that bank. Nothing is drawn
' unless such a row exists, in which case the page comes out blank. A progress frame is shown
' while it works and hidden on success or failure, and any exception cancels the print job.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6


Partial Public Class frmOrdenPago
    Inherits System.Windows.Forms.Form

   
    ''' <summary>
    ''' HasMorePages is set to False at the end, so each job started through this handler produces
    ''' exactly one page.
    ''' </summary>
    Private Sub print_PrintPageB(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim I As Long
        Dim LenNumCh As Integer
        Dim xFont As Font
        Dim NumCheque1, NumCheque2 As String
        Dim xCadena, xEndoso As String
        Dim NumOL2 As String

        Try

            Text2.Text = PrintMontoChe

            xCod_Ban = PrintBancoChe
            Text6.Text = PrintBenefChe

            xRetChk1 = 0
            xRetChk2 = 0
            xRetChk3 = 0

            Frame5.Visible = True
            ' DoEvents lets the progress frame repaint before the database query and drawing block
            ' the UI thread.
            Application.DoEvents()

            NumCheque1 = Nothing
            NumCheque2 = Nothing
            NumOL2 = Nothing
            Text2.Text = Math.Round(Convert.ToDouble(Text2.Text), 2)


            If Check4.Checked = True Then
                xCadena = "CADUCA A LOS 90 DIAS"
            Else
                xCadena = Nothing
            End If

            If Check5.Checked = True Then
                xEndoso = "NO ENDOSABLE"
            Else
                xEndoso = Nothing
            End If

            NumCheque1 = cNum2Text.Letras(Text2.Text)

            ' Long amounts in words are split by character count, not at word boundaries. With 100
            ' characters, LenNumCh is 85: the first line gets characters 1–84 and the second gets
            ' characters 85–100.
            If Len(NumCheque1) >= 85 Then
                LenNumCh = Len(NumCheque1) - 15
                For I = 1 To Len(NumCheque1)
                    If I < LenNumCh Then
                        NumCheque2 = Mid(NumCheque1, 1, I)
                    Else
                        NumOL2 = NumOL2 & Mid(NumCheque1, I, 1)
                    End If
                Next I
            Else
                NumCheque2 = NumCheque1
                NumOL2 = Nothing
            End If

            xFont = New System.Drawing.Font("Arial", CSng(9), FontStyle.Regular)

            ' Formatos is the same object as the shared Rx recordset, so the Catch block can close
            ' it through Rx.
            Dim Formatos As ADODB.Recordset = Rx

            ' Single quotes in the bank code are doubled so the value stays inside the SQL string
            ' literal.
            Formatos.Open("Select *From PARCHEQ Where Cod_Banco = '" & Replace(xCod_Ban, "'", "''") & "'", Cn)
            With Formatos

                If .EOF = False Then
                    xFont.Dispose()
                    ' Each item uses its own FontZ_* column for the font size and COR_*_X /
                    ' COR_*_Y columns for its position in the page's graphics units.
                    xFont = New System.Drawing.Font("Arial", CSng(.Fields("FontZ_Mon").Value), FontStyle.Regular)
                    e.Graphics.DrawString("## " & FormatNumber(Text2.Text) & " ##", xFont, Brushes.Black, .Fields("COR_MON_X").Value, .Fields("COR_MON_Y").Value)
                    xFont.Dispose()
                    xFont = New System.Drawing.Font("Arial", CSng(.Fields("FontZ_Ben").Value), FontStyle.Regular)
                    e.Graphics.DrawString("** " & Text6.Text & " **", xFont, Brushes.Black, .Fields("COR_BEN_X").Value, .Fields("COR_BEN_Y").Value)
                    xFont.Dispose()
                    xFont = New System.Drawing.Font("Arial", CSng(.Fields("FontZ_Cif").Value), FontStyle.Regular)
                    e.Graphics.DrawString(NumCheque2, xFont, Brushes.Black, .Fields("COR_CAN_X").Value, .Fields("COR_CAN_Y").Value)
                    ' The overflow part of the amount in words goes on a second line, 50 units
                    ' left of and 20 units below the first line.
                    e.Graphics.DrawString(NumOL2, xFont, Brushes.Black, .Fields("COR_CAN_X").Value - 50, .Fields("COR_CAN_Y").Value + 20)
                    xFont.Dispose()
                    xFont = New System.Drawing.Font("Arial", CSng(.Fields("FontZ_Fec").Value), FontStyle.Regular)
                    e.Graphics.DrawString(FecCheq, xFont, Brushes.Black, .Fields("COR_FEC_X").Value, .Fields("COR_FEC_Y").Value)
                    xFont.Dispose()
                    xFont = New System.Drawing.Font("Arial", CSng(.Fields("FontZ_Cad").Value), FontStyle.Regular)
                    e.Graphics.DrawString(xCadena, xFont, Brushes.Black, .Fields("COR_CAD_X").Value, .Fields("COR_CAD_Y").Value)
                    xFont.Dispose()
                    xFont = New System.Drawing.Font("Arial", CSng(.Fields("FontZ_End").Value), FontStyle.Regular)
                    e.Graphics.DrawString(xEndoso, xFont, Brushes.Black, .Fields("COR_END_X").Value, .Fields("COR_END_Y").Value)
                End If

            End With
            ' Disposes whichever font was created last. When no PARCHEQ row matched, this is the
            ' initial 9-point font.
            xFont.Dispose()
          
            Formatos.Close()
            Formatos = Nothing
            e.HasMorePages = False

            Frame5.Visible = False


        Catch ex As Exception
            MessageBox.Show(Err.Description)
            ' The recordset is closed only if it is open, so a failure before Open does not raise
            ' a second error here.
            If (Rx.State And ADODB.ObjectStateEnum.adStateOpen) <> 0 Then Rx.Close()
            ' Setting Cancel stops the whole print job instead of sending a partial page.
            e.Cancel = True
            Frame5.Visible = False
        End Try

    End Sub


End Class
