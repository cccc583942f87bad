''' <summary>
''' 002 as a user starts it, in this process: the splash reads CrFile.dsn and the licence, the login
''' lets the user in and the ribbon menu opens.
''' </summary>
Public Module Programa
    Private Mensajes As New List(Of String)

    ''' <summary>Starts 002 on the current data folder and logs in (the login offers DEMO); returns the menu.</summary>
    Public Function Entrar(cajas As MsgBoxes, Optional usuario As String = Nothing, Optional clave As String = Nothing) As BRIMETIA.frmMenu
        Mensajes = cajas.Textos
        ' A new start: the company a former test's forms chose (Bancos keeps it for the books) is not remembered.
        BRIMETIA.Globalvariables.xCod_Tit = Nothing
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

    ''' <summary>The PDF files the cups-pdf printer (this machine's default) has left.</summary>
    Public Function Impresos() As String()
        Dim Carpeta = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Return If(IO.Directory.Exists(Carpeta), IO.Directory.GetFiles(Carpeta, "*.pdf"), {})
    End Function

    ''' <summary>Waits for the printer's next PDF, one not among those left before, to be written whole; returns its path.</summary>
    Public Function Impreso(antes As String()) As String
        Dim pdf As String = Nothing
        Esperar(Function()
                    pdf = Impresos().Except(antes).FirstOrDefault()
                    Return pdf IsNot Nothing AndAlso IO.File.ReadAllText(pdf).TrimEnd().EndsWith("%%EOF")
                End Function)
        Return pdf
    End Function

    ''' <summary>A click on a ribbon item as a user makes it: its page is selected and the button the ribbon shows for it pressed.</summary>
    Public Sub Clic(item As DevExpress.XtraBars.BarItem)
        Dim boton = Controles(BRIMETIA.My.MyProject.Forms.frmMenu).OfType(Of ToolStrip)().SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)()).First(Function(b) b.Tag Is item)
        Dim pagina = boton.Owner.Parent
        While pagina IsNot Nothing AndAlso TypeOf pagina IsNot TabPage
            pagina = pagina.Parent
        End While
        If pagina IsNot Nothing Then CType(pagina.Parent, TabControl).SelectedTab = CType(pagina, TabPage)
        boton.PerformClick()
        MsgBoxes.Pump()
    End Sub

    ''' <summary>A control and every control inside it, at any depth.</summary>
    Public Function Controles(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(h) {h}.Concat(Controles(h)))
    End Function

    ''' <summary>Runs statements on the company database: data a user entered through forms outside the job under test.</summary>
    Public Sub Ejecutar(ParamArray sql() As String)
        Dim cn As New ADODB.Connection With {.ConnectionString = "driver={SQL Server};server=" & Environment.MachineName & "\" & Instancia & ";uid=sa;pwd=clave;database=RALLELIA"}
        cn.Open()
        For Each s In sql
            cn.Execute(s)
        Next
        cn.Close()
    End Sub

    ''' <summary>A key typed in a control, as the keyboard raises it.</summary>
    Public Sub Tecla(control As Control, caracter As Char)
        control.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {New KeyPressEventArgs(caracter)})
    End Sub

    ''' <summary>A text typed in a box and Enter pressed.</summary>
    Public Sub Escribir(control As Control, texto As String)
        control.Text = texto
        Tecla(control, ChrW(13))
    End Sub

    ''' <summary>A value typed in a grid cell and Enter pressed, as the form's ProcessCmdKey takes it.</summary>
    Public Sub Celda(f As Form, grilla As DataGridView, fila As Integer, columna As Integer, texto As String)
        grilla.CurrentCell = grilla.Rows(fila).Cells(columna)
        grilla.BeginEdit(False)
        grilla.EditingControl.Text = texto
        f.GetType().GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New Message(), Keys.Enter})
    End Sub

    ''' <summary>Raises a control's protected On* event method as Windows does.</summary>
    Public Sub Evento(control As Control, metodo As String, e As EventArgs)
        control.GetType().GetMethod(metodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ''' <summary>A setting of Configuración (its number in the second grid) turned on and saved as the user does; the save's boxes are not the job's.</summary>
    Public Sub Configurar(menu As BRIMETIA.frmMenu, numero As String)
        Clic(menu.rbtConfiguracion)
        Dim c = BRIMETIA.My.MyProject.Forms.frmConfgurarSistema
        c.DataGridView2.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(0).Value) = numero).Cells(2).Value = "Si"
        c.btGuarda.PerformClick()
        c.Close()
        Mensajes.Clear()
    End Sub

    ''' <summary>A key released on a form, as the keyboard raises it (the forms' KeyUp shortcuts).</summary>
    Public Sub Soltar(f As Form, tecla As Keys)
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(tecla)})
    End Sub

    ''' <summary>A file beside the program ("" while there is none).</summary>
    Public Function Bitacora(archivo As String) As String
        Dim ruta = IO.Path.Combine(Bin, archivo)
        Return If(IO.File.Exists(ruta), IO.File.ReadAllText(ruta), "")
    End Function

    ''' <summary>The lines the panel's ShapeContainers draw in their line colour.</summary>
    Public Function LineasDibujadas(panel As Control) As Integer
        For Each lienzo In Controles(panel).OfType(Of Microsoft.VisualBasic.PowerPacks.ShapeContainer)().Where(Function(c) c.Visible)
            Using imagen As New Bitmap(lienzo.Width, lienzo.Height)
                lienzo.DrawToBitmap(imagen, New Rectangle(Point.Empty, lienzo.Size))
                LineasDibujadas += lienzo.Shapes.OfType(Of Microsoft.VisualBasic.PowerPacks.LineShape)().Count(
                    Function(l) imagen.GetPixel((l.X1 + l.X2) \ 2, (l.Y1 + l.Y2) \ 2).ToArgb() = l.BorderColor.ToArgb())
            End Using
        Next
    End Function

    ''' <summary>Closes every form of the program so the next test starts clean.</summary>
    Public Sub Salir()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Hide()
            f.Dispose()
        Next
    End Sub
End Module

''' <summary>
''' A test of 002: answers its message boxes and, at the end, closes every form it left open.
''' </summary>
Public MustInherit Class PruebaPrograma
    Implements IDisposable

    Protected ReadOnly Cajas As New MsgBoxes

    ''' <summary>Closes each modal form the job opens (reports, lookups); returns them in the order they opened.</summary>
    Protected Function Cerrar() As List(Of Form)
        Dim abiertos As New List(Of Form)
        Cajas.Dialogo = Sub(f)
                            abiertos.Add(f)
                            f.BeginInvoke(New Action(AddressOf f.Close))
                        End Sub
        Return abiertos
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Hidden dialogs go first: left to the finalizer they would be disposed after their owner.
        For Each f In Cajas.Manejados
            f.Dispose()
        Next
        Salir()
        Cajas.Dispose()
    End Sub
End Class
