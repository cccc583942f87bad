''' <summary>
''' 002 as a user starts it, in this process: the splash reads CrFile.dsn and the licence, the login
''' lets the user in and the ribbon menu opens.
''' </summary>
Public Module Programa
    ''' <summary>Starts 002 on the current data folder and logs in; returns the menu.</summary>
    Private Mensajes As New List(Of String)

    Public Function Entrar(cajas As MsgBoxes, Optional usuario As String = "00002", Optional clave As String = Nothing) As BRIMETIA.frmMenu
        Mensajes = cajas.Textos
        Dim splash = BRIMETIA.My.MyProject.Forms.frmPresentacion
        splash.Show()
        Dim login As BRIMETIA.frmLoginAcceso = Nothing
        Esperar(Function()
                    login = Application.OpenForms.OfType(Of BRIMETIA.frmLoginAcceso)().FirstOrDefault()
                    Return login IsNot Nothing AndAlso login.Visible
                End Function)
        If usuario IsNot Nothing Then
            login.TextBox1.Text = usuario
            login.busLogin()
            login.TextBox3.Text = clave
        End If
        login.Button2.PerformClick()
        Dim menu = BRIMETIA.My.MyProject.Forms.frmMenu
        Esperar(Function() menu.Visible)
        Return menu
    End Function

    ''' <summary>Runs the program's events until the condition holds (at most 20 seconds).</summary>
    Public Sub Esperar(condicion As Func(Of Boolean))
        Dim hasta = Now.AddSeconds(20)
        Do Until condicion()
            If Now > hasta Then Throw New TimeoutException("la condición no se cumplió; mensajes: " & String.Join(" | ", Mensajes) & "; abiertos: " & String.Join(", ", Application.OpenForms.Cast(Of Form)().Select(Function(f) f.Name & If(f.Visible, "", " (oculto)"))))
            MsgBoxes.Pump(1)
        Loop
    End Sub

    ''' <summary>Closes every form of the program so the next test starts clean.</summary>
    Public Sub Salir()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Hide()
            f.Dispose()
        Next
    End Sub
End Module
