Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("VALMELIX.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property Aprobar32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Aprobar32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AprobarDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AprobarDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AutoAsignado32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AutoAsignado32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property AutoAsignadoDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AutoAsignadoDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Buscar32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Buscar32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property BuscarDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("BuscarDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Cerrar32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cerrar32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GuardarA32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GuardarA32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property GuardarADisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GuardarADisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property HD22_32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("HD22_32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Imprimir32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Imprimir32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property ImprimirDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ImprimirDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Nuevo32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Nuevo32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NuevoDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NuevoDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Orders32T() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Orders32T", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Rechazar32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rechazar32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property RechazarDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RechazarDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property Salir32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Salir32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property SalirDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SalirDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property actualizar32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("actualizar32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property actualizarDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("actualizarDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property arrow_left() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_left", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property arrow_leftDisable() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_leftDisable", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property arrow_right() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_right", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property arrow_rightDisable() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("arrow_rightDisable", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_agregar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_agregar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_agregar_disabled16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_agregar_disabled16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_flecha_derecha_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_flecha_derecha_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_flecha_derecha_disable16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_flecha_derecha_disable16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_flecha_izquierda_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_flecha_izquierda_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_flecha_izquierda_disable16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_flecha_izquierda_disable16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_limpiar32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_limpiar32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_limpiar_disable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_limpiar_disable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_quitar_16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_quitar_16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property boton_quitar_disabled16() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("boton_quitar_disabled16", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property editcopy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("editcopy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property editcopyDisable() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("editcopyDisable", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property excel() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("excel", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property firma32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("firma32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property folder_home32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_home32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property kexi32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kexi32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property lists32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("lists32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property listsDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("listsDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property logoapi3d32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logoapi3d32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property logoapi3d32Disable() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("logoapi3d32Disable", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rectificar32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rectificar32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property rectificarDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rectificarDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguimiento32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("seguimiento32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property seguimientoDisable32() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("seguimientoDisable32", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
