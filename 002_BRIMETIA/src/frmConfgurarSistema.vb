' Copies system settings from two grids into x-prefixed variables, taking the setting code from
' column 0 and its value from column 2 of each row. DataGridView1 holds numeric counters, a day
' date and percentage texts, while DataGridView2 holds Si/No switches turned into "x" or Nothing.
' Every row is tested against every code, so if a code appears twice, the later row wins. For code
' 16, the variable's earlier value is read before it is replaced.
Partial Public Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

    Sub ValidVariables()

        ' Rows whose code is not one of 1 to 21 change nothing.
        For Each DataGridViewRow As DataGridViewRow In DataGridView1.Rows

            ' Writes 0 back into an empty cell, so Convert.ToInt32 gets 0 rather than DBNull for
            ' codes 1 to 15, and the grid shows 0 afterwards.
            If IsDBNull(DataGridViewRow.Cells(2).Value) Then DataGridViewRow.Cells(2).Value = 0

            ' Codes 1 to 15 are whole numbers. For example, a cell holding 120 with code "1" sets
            ' xUltNroFac to 120.
            If DataGridViewRow.Cells(0).Value = "1" Then xUltNroFac = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "2" Then xUltNroAbo = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "3" Then xUltNroPed = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "4" Then xUltNroEnt = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "5" Then xUltNroPre = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "6" Then xUltNroCrF = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "7" Then xUltNroCrA = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "8" Then xUltNroRec = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "9" Then xUltNroAju = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "10" Then xUltNroDev = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "11" Then xUltNroSal = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "12" Then xUltNroNot = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "13" Then xUltNroCli = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "14" Then xUltNroNid = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            If DataGridViewRow.Cells(0).Value = "15" Then xDiasVeCre = Convert.ToInt32(DataGridViewRow.Cells(2).Value)

            ' Code 16 holds the last day date. xActCierreDia records whether it moved since this
            ' method last ran.
            If DataGridViewRow.Cells(0).Value = "16" Then

                ' Cleared first, so the flag reflects only this row's comparison.
                xActCierreDia = False

                ' Must run before the assignment below. Otherwise xUltFecDia would already equal
                ' the cell and the flag would never be set.
                If (xUltFecDia <> CDate(Convert.ToString(DataGridViewRow.Cells(2).Value))) Then xActCierreDia = True

                xUltFecDia = CDate(Convert.ToString(DataGridViewRow.Cells(2).Value))

            End If

            ' Codes 17 to 21 are kept as text with every "%" removed. For example, "16%" becomes
            ' "16", and a value with no "%" is kept as it is.
            If DataGridViewRow.Cells(0).Value = "17" Then xConfigImpG = Replace((Convert.ToString(DataGridViewRow.Cells(2).Value)), "%", Nothing)

            If DataGridViewRow.Cells(0).Value = "18" Then xConfigImpR = Replace((Convert.ToString(DataGridViewRow.Cells(2).Value)), "%", Nothing)

            If DataGridViewRow.Cells(0).Value = "19" Then xConfigImpA = Replace((Convert.ToString(DataGridViewRow.Cells(2).Value)), "%", Nothing)

            If DataGridViewRow.Cells(0).Value = "20" Then xConfigFactor = Replace((Convert.ToString(DataGridViewRow.Cells(2).Value)), "%", Nothing)

            If DataGridViewRow.Cells(0).Value = "21" Then xConfigRetenc = Replace((Convert.ToString(DataGridViewRow.Cells(2).Value)), "%", Nothing)

        Next

        For Each DataGridViewRow As DataGridViewRow In DataGridView2.Rows

            ' Empty cells are skipped, so those switches keep whatever value they held before.
            If IsDBNull(DataGridViewRow.Cells(2).Value) Then Continue For

            ' "Si" sets the switch to "x" and "No" sets it to Nothing. Any other text leaves it
            ' unchanged. Callers therefore test for "x", not a Boolean.
            If DataGridViewRow.Cells(0).Value = "22" And DataGridViewRow.Cells(2).Value = "Si" Then xConfigMoneda = "x" Else If DataGridViewRow.Cells(0).Value = "22" And DataGridViewRow.Cells(2).Value = "No" Then xConfigMoneda = Nothing

            If DataGridViewRow.Cells(0).Value = "23" And DataGridViewRow.Cells(2).Value = "Si" Then xConfigPrecio = "x" Else If DataGridViewRow.Cells(0).Value = "23" And DataGridViewRow.Cells(2).Value = "No" Then xConfigPrecio = Nothing

            If DataGridViewRow.Cells(0).Value = "24" And DataGridViewRow.Cells(2).Value = "Si" Then xConfigImpues = "x" Else If DataGridViewRow.Cells(0).Value = "24" And DataGridViewRow.Cells(2).Value = "No" Then xConfigImpues = Nothing

            If DataGridViewRow.Cells(0).Value = "25" And DataGridViewRow.Cells(2).Value = "Si" Then xConfigOperat = "x" Else If DataGridViewRow.Cells(0).Value = "25" And DataGridViewRow.Cells(2).Value = "No" Then xConfigOperat = Nothing

            If DataGridViewRow.Cells(0).Value = "26" And DataGridViewRow.Cells(2).Value = "Si" Then xConfigAgIGTF = "x" Else If DataGridViewRow.Cells(0).Value = "26" And DataGridViewRow.Cells(2).Value = "No" Then xConfigAgIGTF = Nothing

            If DataGridViewRow.Cells(0).Value = "27" And DataGridViewRow.Cells(2).Value = "Si" Then xConfigToIGTF = "x" Else If DataGridViewRow.Cells(0).Value = "27" And DataGridViewRow.Cells(2).Value = "No" Then xConfigToIGTF = Nothing

            ' Code 28 is the last switch read. Codes 22 to 28 come only from DataGridView2, so a
            ' matching row in DataGridView1 would be ignored for them.
            If DataGridViewRow.Cells(0).Value = "28" And DataGridViewRow.Cells(2).Value = "Si" Then xConfigTaller = "x" Else If DataGridViewRow.Cells(0).Value = "28" And DataGridViewRow.Cells(2).Value = "No" Then xConfigTaller = Nothing

        Next

    End Sub

End Class
