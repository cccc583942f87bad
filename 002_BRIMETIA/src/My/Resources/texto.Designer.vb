Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class texto

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BRIMETIA.texto", GetType(texto).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property abrir() As String
            Get
                Return ResourceManager.GetString("abrir", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cancel() As String
            Get
                Return ResourceManager.GetString("cancel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cerrar() As String
            Get
                Return ResourceManager.GetString("cerrar", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property codigoerror() As String
            Get
                Return ResourceManager.GetString("codigoerror", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property codigostatus() As String
            Get
                Return ResourceManager.GetString("codigostatus", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property conexionn() As String
            Get
                Return ResourceManager.GetString("conexionn", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property conexions() As String
            Get
                Return ResourceManager.GetString("conexions", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property demo() As String
            Get
                Return ResourceManager.GetString("demo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property descripcionerror() As String
            Get
                Return ResourceManager.GetString("descripcionerror", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property descripcionstatus() As String
            Get
                Return ResourceManager.GetString("descripcionstatus", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property empresa() As String
            Get
                Return ResourceManager.GetString("empresa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorCMD() As String
            Get
                Return ResourceManager.GetString("errorCMD", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorcom() As String
            Get
                Return ResourceManager.GetString("errorcom", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorCON() As String
            Get
                Return ResourceManager.GetString("errorCON", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorGuardado() As String
            Get
                Return ResourceManager.GetString("ErrorGuardado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property errorPort() As String
            Get
                Return ResourceManager.GetString("errorPort", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ErrorRep() As String
            Get
                Return ResourceManager.GetString("ErrorRep", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property extraccion() As String
            Get
                Return ResourceManager.GetString("extraccion", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gavetan() As String
            Get
                Return ResourceManager.GetString("gavetan", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gavetas() As String
            Get
                Return ResourceManager.GetString("gavetas", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property guardado() As String
            Get
                Return ResourceManager.GetString("guardado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GuardRep() As String
            Get
                Return ResourceManager.GetString("GuardRep", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GuardSatus() As String
            Get
                Return ResourceManager.GetString("GuardSatus", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Info() As String
            Get
                Return ResourceManager.GetString("Info", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property modelo() As String
            Get
                Return ResourceManager.GetString("modelo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NonSuportedCommand() As String
            Get
                Return ResourceManager.GetString("NonSuportedCommand", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property noreportes() As String
            Get
                Return ResourceManager.GetString("noreportes", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property offline() As String
            Get
                Return ResourceManager.GetString("offline", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property okprint() As String
            Get
                Return ResourceManager.GetString("okprint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property pais() As String
            Get
                Return ResourceManager.GetString("pais", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property puertocerrado() As String
            Get
                Return ResourceManager.GetString("puertocerrado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RepX() As String
            Get
                Return ResourceManager.GetString("RepX", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RepZ() As String
            Get
                Return ResourceManager.GetString("RepZ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RepZF() As String
            Get
                Return ResourceManager.GetString("RepZF", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RepZR() As String
            Get
                Return ResourceManager.GetString("RepZR", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rgoinvalido() As String
            Get
                Return ResourceManager.GetString("rgoinvalido", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property send() As String
            Get
                Return ResourceManager.GetString("send", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property sendfile() As String
            Get
                Return ResourceManager.GetString("sendfile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property terminado() As String
            Get
                Return ResourceManager.GetString("terminado", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property validez() As String
            Get
                Return ResourceManager.GetString("validez", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property zfecha() As String
            Get
                Return ResourceManager.GetString("zfecha", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property zrango() As String
            Get
                Return ResourceManager.GetString("zrango", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
