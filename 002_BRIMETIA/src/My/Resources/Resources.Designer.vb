Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("BRIMETIA.Resources", GetType(Resources).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Acceso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Acceso", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Acercade() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Acercade", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AcuseEgreso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AcuseEgreso", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property advertencia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("advertencia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AjusReservas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AjusReservas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AjusteINV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AjusteINV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ajustescierre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ajustescierre", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AjustesSalidas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AjustesSalidas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Almacen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Almacen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AnalORDFAC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AnalORDFAC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Anulafactura() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Anulafactura", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AnulaNEntrega() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AnulaNEntrega", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AnulaRecibo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AnulaRecibo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Auditoria() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Auditoria", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Banco() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Banco", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BuscarINV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BuscarINV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BusCliente() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BusCliente", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cajaregistradora() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cajaregistradora", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property calendario() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("calendario", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property candado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("candado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CargaFam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CargaFam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CargosEmpleado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CargosEmpleado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property carpeta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("carpeta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CEgreso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CEgreso", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Chequera() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Chequera", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CierreDia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CierreDia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CierreMes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CierreMes", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Clave() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Clave", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cliente() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cliente", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property comision() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("comision", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Conciliacion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Conciliacion", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property configuraciones() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("configuraciones", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Consigna() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Consigna", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ConsOftalmica() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ConsOftalmica", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ConsPrecio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ConsPrecio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ConsultaAsistencia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ConsultaAsistencia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ConsultaReg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ConsultaReg", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ControlAsistencia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ControlAsistencia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cotras() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cotras", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CPagos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CPagos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CtaBancaria() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CtaBancaria", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deEdoCta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deEdoCta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dePagos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dePagos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deposito() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deposito", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property desincorporarorden() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("desincorporarorden", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property desincorporarorden1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("desincorporarorden1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DetalleIngreso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DetalleIngreso", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DevCompra() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("DevCompra", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property deVentas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deVentas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Dpto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Dpto", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EdoCtaCobrar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EdoCtaCobrar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EdoCtaPagar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EdoCtaPagar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property EliminaOrden() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EliminaOrden", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Eliminar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Eliminar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Etiquetar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Etiquetar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property facebook32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property facebook64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("facebook64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Facturar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Facturar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Gastos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Gastos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HisVtas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("HisVtas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IGTF() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IGTF", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property importar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("importar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property importar32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("importar32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property importarBlack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("importarBlack", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Impresora() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Impresora", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Incluir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Incluir", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InfISLR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("InfISLR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property InfIVA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("InfIVA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IngresodelDia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IngresodelDia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property innovacion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("innovacion", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Brimetia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Brimetia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property instagram32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("instagram32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property instagram64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("instagram64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Interrogacion16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interrogacion16", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Interrogacion24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Interrogacion24", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Inventario1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Inventario1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ISLR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ISLR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ItemsCred() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ItemsCred", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IVA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("IVA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LContacto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LContacto", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LibroInv() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LibroInv", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LibrosLegal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LibrosLegal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ListadoComision() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ListadoComision", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ListadodeArticulo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ListadodeArticulo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ListadoEntrada() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ListadoEntrada", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ListadoINV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ListadoINV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ListadoVentas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ListadoVentas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LogoPrincipal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LogoPrincipal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mantenimiento() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mantenimiento", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Marcas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Marcas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mercancia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mercancia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property MovimientodeInventario() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("MovimientodeInventario", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NCreditoProve() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("NCreditoProve", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nota() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nota", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Nuevo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nuevo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oftalmologia() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oftalmologia", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ok", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OperaCheque() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OperaCheque", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property optico() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("optico", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property optometrista() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("optometrista", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ordenando() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ordenando", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property OrdenPago() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("OrdenPago", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Pagos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Pagos", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Perfil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Perfil", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PicoBolivar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PicoBolivar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Precio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Precio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property presupuesto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("presupuesto", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Producto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Producto", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Programar() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Programar", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property proveedor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("proveedor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property provtas() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("provtas", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Refres() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Refres", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property registrado() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("registrado", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Reintegro() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Reintegro", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RelacionCheque() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RelacionCheque", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RelacionTransfe() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RelacionTransfe", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RepOrden() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RepOrden", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reporOrdenesPendiente() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reporOrdenesPendiente", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reportX() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reportX", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reportZ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reportZ", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RepProveedor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RepProveedor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property respaldo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("respaldo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RNotaentrega() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RNotaentrega", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RNotaentrega1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("RNotaentrega1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property salidaINV() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("salidaINV", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Salir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Salir", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Seniat100x31() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Seniat100x31", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Seniat100x311() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Seniat100x311", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Servicios() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Servicios", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SIDOPEanr() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SIDOPEanr", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sidopepanel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sidopepanel", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tarjeta() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tarjeta", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TasaCambio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TasaCambio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property telegram32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("telegram32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property telegram64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("telegram64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tiktok32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tiktok32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tiktok64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tiktok64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TipoProducto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TipoProducto", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TransaccionBanca() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("TransaccionBanca", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property twitter32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("twitter32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property twitter64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("twitter64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property txtIVA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("txtIVA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Vendedor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vendedor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ventabaja() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ventabaja", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property whatsapp128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp128", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property whatsapp1281() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp1281", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property whatsapp32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property whatsapp64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("whatsapp64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property x32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("x32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property x64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("x64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xlmISLR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xlmISLR", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xlsBlack() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xlsBlack", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xlsx() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xlsx", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property youtube32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("youtube32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property youtube64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("youtube64", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
