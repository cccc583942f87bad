' Filters keystrokes for Windows Forms text boxes: each method is meant to be called from a
' KeyPress handler with its event args, and setting Handled to True discards the typed character.
Imports System.Data.SqlClient
Imports ADODB
Public Class TextChar
    Public Sub SoloLetras(ByRef e As KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Then
            e.Handled = True
            Exit Sub
        End If
        If Char.IsControl(e.KeyChar) Then
            e.Handled = False
            Exit Sub
        End If
        e.Handled = False
    End Sub

    Public Sub SoloNumeros(ByRef e As KeyPressEventArgs)
        ' Dots are accepted any number of times, so text like 1.2.3 can still be typed.
        If e.KeyChar = "." Or Char.IsDigit(e.KeyChar) Then
            e.Handled = False
            Return
        End If

        If Char.IsControl(e.KeyChar) Then
            e.Handled = False
            Return
        End If

        e.Handled = True
    End Sub

    Public Sub soloRif(ByRef e As KeyPressEventArgs)
        ' Inside the character class \b means backspace, and IgnoreCase also lets lowercase j, p,
        ' v, g and e through.
        Dim reg As New System.Text.RegularExpressions.Regex("[^0-9JPVGE_\-\b]", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        e.Handled = reg.IsMatch(e.KeyChar)
    End Sub

    Public Sub enter(ByRef e As KeyPressEventArgs)
        ' Enter is swallowed and replaced by a Tab keystroke, which moves focus to the next
        ' control.
        If e.KeyChar = Chr(Keys.Enter) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Public Sub Diotria(ByRef e As KeyPressEventArgs)
        Dim reg As New System.Text.RegularExpressions.Regex("[^0-9+.\-\b]", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        e.Handled = reg.IsMatch(e.KeyChar)
    End Sub
    Public Sub soloPrecio(ByRef e As KeyPressEventArgs)
        Dim reg As New System.Text.RegularExpressions.Regex("[^0-9+.\-\/\*\b]", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        e.Handled = reg.IsMatch(e.KeyChar)
    End Sub
End Class
