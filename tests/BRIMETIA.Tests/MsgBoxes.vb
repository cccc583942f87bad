Imports System.Reflection

''' <summary>
''' Answers the message boxes the programs show and records their text, so a test can run a job
''' to its end. A box gets the next queued answer, else Yes or OK.
''' Other forms that open modally are handed to Dialogo each time they show.
''' </summary>
Public Class MsgBoxes
    Implements IDisposable

    Public ReadOnly Textos As New List(Of String)
    Public ReadOnly Respuestas As New Queue(Of DialogResult)
    Public Dialogo As Action(Of Form)
    Private ReadOnly Vistos As New HashSet(Of Form)
    Private WithEvents Reloj As New Timer With {.Interval = 20}

    Public Sub New()
        Reloj.Start()
    End Sub

    Private Sub Reloj_Tick(sender As Object, e As EventArgs) Handles Reloj.Tick
        ' A closed dialog is only hidden and comes back when the program reuses its default instance.
        Vistos.RemoveWhere(Function(f) Not f.Visible)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Dim campos = BindingFlags.NonPublic Or BindingFlags.Instance
                Textos.Add(CStr(f.GetType().GetField("msgbox_text", campos).GetValue(f)))
                Dim tipo = CType(f.GetType().GetField("msgbox_buttons", campos).GetValue(f), MessageBoxButtons)
                Dim porDefecto = If(tipo = MessageBoxButtons.YesNo OrElse tipo = MessageBoxButtons.YesNoCancel, DialogResult.Yes, DialogResult.OK)
                f.DialogResult = If(Respuestas.Count > 0, Respuestas.Dequeue(), porDefecto)
                f.Close()
            ElseIf f.Modal AndAlso Dialogo IsNot Nothing AndAlso Vistos.Add(f) Then
                Dialogo(f)
            End If
        Next
    End Sub

    ''' <summary>Runs the pending events of the forms the test opened.</summary>
    Public Shared Sub Pump(Optional veces As Integer = 5)
        For i = 1 To veces
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Reloj.Stop()
        Reloj.Dispose()
    End Sub
End Class
