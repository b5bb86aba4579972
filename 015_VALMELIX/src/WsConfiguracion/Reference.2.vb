' Defines the XML message shapes exchanged with a configuration web service, together with the
' argument objects its asynchronous calls complete with. The request types
' queryConfiguracionPortipo, queryConfiguracionFindAll and ControlVersiones carry the call
' parameters. The response types wrap the reply in a single element named return, while
' ClsConfiguracion, Configuracion and their child rows hold the data that comes back. Every data
' property is a plain get/set over a private field, so XmlSerializer reads and writes the public
' properties with no validation or copying. The three CompletedEventArgs types take the raw
' results array of an asynchronous invocation and expose its first element, typed, only after
' checking for error or cancellation.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsConfiguracion
    
    ''' <summary>
    ''' Flat configuration record in which every scalar except nid is a String and every collection
    ''' is an array of typed rows. XmlTypeAttribute places the type in the service namespace, so the
    ''' serializer only matches elements qualified with that namespace. SerializableAttribute also
    ''' lets runtime formatters copy the private fields directly. Configuracion below reuses several
    ''' of these element names with different types, so the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ClsConfiguracion
        Inherits Object
        
        ''' <summary>
        ''' Backing store for configuracionOtrosList; it stays Nothing until a caller or the
        ''' serializer assigns an array, and the getter hands out this same instance, so editing the
        ''' returned array edits this object.
        ''' </summary>
        Private configuracionOtrosListField() As ClsConfiguracionOtros
        
        Private validarfielField As String
        
        Private actualizadorField As String
        
        ''' <summary>
        ''' Nullable so that a nil nid element can be told apart from a real 0; reading back a nil
        ''' element gives a nid whose HasValue is False.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private configuracionWsurlListField() As ClsConfiguracionWsurl
        
        Private configuracionWidgetsListField() As ClsConfiguracionWidgets
        
        ''' <summary>
        ''' Held as text with no parsing or range check; whatever string arrives is stored as is.
        ''' </summary>
        Private requiereActualizarField As String
        
        Private firmapermitidaField As String
        
        Private validareconomiaField As String
        
        Private configuracionActualizacionListField() As ClsConfiguracionActualizacion
        
        Private tiposervicioField As String
        
        Private configuracionTipoFirmaListField() As ClsTipoFirma
        
        ''' <summary>
        ''' With no XmlArray wrapper, each array entry is written as its own sibling element named
        ''' configuracionOtrosList directly under the parent, so an array of three rows becomes
        ''' three consecutive configuracionOtrosList elements. IsNullable makes a Nothing entry
        ''' appear as an element marked xsi:nil instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("configuracionOtrosList", IsNullable:=true)>  _
        Public Property configuracionOtrosList() As ClsConfiguracionOtros()
            Get
                Return Me.configuracionOtrosListField
            End Get
            Set
                Me.configuracionOtrosListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing value serialize as a validarfiel element flagged
        ''' xsi:nil="true" rather than being left out, so the receiver sees the element either way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property validarfiel() As String
            Get
                Return Me.validarfielField
            End Get
            Set
                Me.validarfielField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property actualizador() As String
            Get
                Return Me.actualizadorField
            End Get
            Set
                Me.actualizadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nid without a value goes out as a nil element instead of a number, which keeps it
        ''' distinct from nid = 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same unwrapped repetition as configuracionOtrosList: two URL rows produce two
        ''' configuracionWsurlList siblings, and an empty array produces none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("configuracionWsurlList", IsNullable:=true)>  _
        Public Property configuracionWsurlList() As ClsConfiguracionWsurl()
            Get
                Return Me.configuracionWsurlListField
            End Get
            Set
                Me.configuracionWsurlListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("configuracionWidgetsList", IsNullable:=true)>  _
        Public Property configuracionWidgetsList() As ClsConfiguracionWidgets()
            Get
                Return Me.configuracionWidgetsListField
            End Get
            Set
                Me.configuracionWidgetsListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property requiereActualizar() As String
            Get
                Return Me.requiereActualizarField
            End Get
            Set
                Me.requiereActualizarField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name here is firmapermitida in lower case; XML names are case-sensitive, so
        ''' it does not match the firmaPermitida element of Configuracion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property firmapermitida() As String
            Get
                Return Me.firmapermitidaField
            End Get
            Set
                Me.firmapermitidaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Carried as text here, while Configuracion types the element of the same name as
        ''' Nullable(Of Long). A payload such as 1 reads into either type, but a non-numeric value
        ''' only deserializes into this one; Configuracion would raise a format error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property validareconomia() As String
            Get
                Return Me.validareconomiaField
            End Get
            Set
                Me.validareconomiaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("configuracionActualizacionList", IsNullable:=true)>  _
        Public Property configuracionActualizacionList() As ClsConfiguracionActualizacion()
            Get
                Return Me.configuracionActualizacionListField
            End Get
            Set
                Me.configuracionActualizacionListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiposervicio() As String
            Get
                Return Me.tiposervicioField
            End Get
            Set
                Me.tiposervicioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' configuracionTipoFirmaList and configuracionOtrosList exist only on this type;
        ''' Configuracion has no counterpart for either.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("configuracionTipoFirmaList", IsNullable:=true)>  _
        Public Property configuracionTipoFirmaList() As ClsTipoFirma()
            Get
                Return Me.configuracionTipoFirmaListField
            End Get
            Set
                Me.configuracionTipoFirmaListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for the by-type query. Its only content is one return element holding a
    ''' ClsConfiguracion, the same type that queryConfiguracionPortipoCompletedEventArgs.Result
    ''' returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class queryConfiguracionPortipoResponse
        Inherits Object
        
        Private returnField As ClsConfiguracion
        
        ''' <summary>
        ''' The brackets escape the Return keyword, so both the property and its element are named
        ''' return; a Nothing value is sent as a nil return element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsConfiguracion
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request wrapper for the by-type query. Its single parameter travels in an element named
    ''' String_1, taken from the property name with its capital S, so renaming the property changes
    ''' the wire format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class queryConfiguracionPortipo
        Inherits Object
        
        ''' <summary>
        ''' The value is passed through untouched; an empty string and Nothing are sent differently,
        ''' the latter as a nil element.
        ''' </summary>
        Private string_1Field As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set
                Me.string_1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for the find-all query, holding an array of Configuracion records rather
    ''' than a single record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class queryConfiguracionFindAllResponse
        Inherits Object
        
        Private returnField() As Configuracion
        
        ''' <summary>
        ''' XmlArray wraps all rows in one return element and XmlArrayItem names each row item.
        ''' Because IsNullable is False on the items, a Nothing entry is skipped: an array {a,
        ''' Nothing, b} is written as a return element with two item children. A Nothing array
        ''' itself yields a nil return element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property [return]() As Configuracion()
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Second shape of a configuration record. Here validarfiel and validareconomia are Nullable(Of
    ''' Long), and each child collection is a single list object rather than an array, so the same
    ''' element names carry different types than in ClsConfiguracion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class Configuracion
        Inherits Object
        
        ''' <summary>
        ''' Nothing means the element came in nil, which is distinct from 0; a textual value that is
        ''' not a whole number fails deserialization instead of being stored.
        ''' </summary>
        Private validarfielField As System.Nullable(Of Long)
        
        Private actualizadorField As String
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Typed as list, so the serializer writes one configuracionWsurlList element containing
        ''' that object's own members, not one element per row as ClsConfiguracion does.
        ''' </summary>
        Private configuracionWsurlListField As list
        
        Private configuracionWidgetsListField As list
        
        Private firmaPermitidaField As String
        
        Private requiereActualizarField As String
        
        ''' <summary>
        ''' Same numeric typing as validarfiel above; a value outside the Long range makes
        ''' deserialization fail.
        ''' </summary>
        Private validareconomiaField As System.Nullable(Of Long)
        
        Private configuracionActualizacionListField As list
        
        Private tiposervicioField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property validarfiel() As System.Nullable(Of Long)
            Get
                Return Me.validarfielField
            End Get
            Set
                Me.validarfielField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property actualizador() As String
            Get
                Return Me.actualizadorField
            End Get
            Set
                Me.actualizadorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracionWsurlList() As list
            Get
                Return Me.configuracionWsurlListField
            End Get
            Set
                Me.configuracionWsurlListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracionWidgetsList() As list
            Get
                Return Me.configuracionWidgetsListField
            End Get
            Set
                Me.configuracionWidgetsListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property firmaPermitida() As String
            Get
                Return Me.firmaPermitidaField
            End Get
            Set
                Me.firmaPermitidaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property requiereActualizar() As String
            Get
                Return Me.requiereActualizarField
            End Get
            Set
                Me.requiereActualizarField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property validareconomia() As System.Nullable(Of Long)
            Get
                Return Me.validareconomiaField
            End Get
            Set
                Me.validareconomiaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracionActualizacionList() As list
            Get
                Return Me.configuracionActualizacionListField
            End Get
            Set
                Me.configuracionActualizacionListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiposervicio() As String
            Get
                Return Me.tiposervicioField
            End Get
            Set
                Me.tiposervicioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request wrapper with no members. The find-all call takes no parameters, so it serializes as
    ''' an empty element in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class queryConfiguracionFindAll
        Inherits Object
    End Class
    
    ''' <summary>
    ''' Request wrapper carrying an array of ClsControlVersiones rows plus one string. The rows
    ''' repeat unwrapped as arrayOfClsControlVersiones_1 siblings, and the string travels as
    ''' String_2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ControlVersiones
        Inherits Object
        
        ''' <summary>
        ''' A Nothing array writes no arrayOfClsControlVersiones_1 elements at all, and a Nothing
        ''' entry inside it is written as a nil element.
        ''' </summary>
        Private arrayOfClsControlVersiones_1Field() As ClsControlVersiones
        
        Private string_2Field As String
        
        <System.Xml.Serialization.XmlElementAttribute("arrayOfClsControlVersiones_1", IsNullable:=true)>  _
        Public Property arrayOfClsControlVersiones_1() As ClsControlVersiones()
            Get
                Return Me.arrayOfClsControlVersiones_1Field
            End Get
            Set
                Me.arrayOfClsControlVersiones_1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set
                Me.string_2Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One row of servicio, nid and url that also refers back to a Configuracion through its
    ''' configuracion property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ConfiguracionWsurl
        Inherits Object
        
        Private servicioField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
        ''' <summary>
        ''' XmlSerializer writes objects as a tree and does not track references. If this points at
        ''' a Configuracion whose list members lead back to this same row, serialization fails with
        ''' a circular-reference error, so the back-reference only round-trips when the graph has no
        ''' cycle.
        ''' </summary>
        Private configuracionField As Configuracion
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property servicio() As String
            Get
                Return Me.servicioField
            End Get
            Set
                Me.servicioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracion() As Configuracion
            Get
                Return Me.configuracionField
            End Get
            Set
                Me.configuracionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of nid, widget, cbaja and id linked to a Configuracion. id is a String, while nid is a
    ''' Nullable(Of Long), so the two are separate values and neither is derived from the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ConfiguracionWidgets
        Inherits Object
        
        Private nidField As System.Nullable(Of Long)
        
        Private widgetField As String
        
        ''' <summary>
        ''' Same back-reference as in ConfiguracionWsurl, with the same limit that the serializer
        ''' only handles object graphs without cycles.
        ''' </summary>
        Private configuracionField As Configuracion
        
        ''' <summary>
        ''' Kept as plain text; no values are checked or mapped here.
        ''' </summary>
        Private cbajaField As String
        
        Private idField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property widget() As String
            Get
                Return Me.widgetField
            End Get
            Set
                Me.widgetField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracion() As Configuracion
            Get
                Return Me.configuracionField
            End Get
            Set
                Me.configuracionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As String
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of nid, url and a back-reference to Configuracion. It has the same layout as
    ''' ConfiguracionWsurl without the servicio field, so code reading it cannot tell rows apart by
    ''' service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ConfiguracionActualizacion
        Inherits Object
        
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
        ''' <summary>
        ''' Carries the same cycle limit as the other back-references to Configuracion.
        ''' </summary>
        Private configuracionField As Configuracion
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracion() As Configuracion
            Get
                Return Me.configuracionField
            End Get
            Set
                Me.configuracionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Passed to the completion handler of the asynchronous ControlVersiones call. It stores the
    ''' raw results array, while the base class keeps the error, the cancelled flag and the caller's
    ''' userState token.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ControlVersionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object array produced by the invocation; only index 0 is read, by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these arguments; the three base values
        ''' go straight to AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsControlVersiones()
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error if
                ' the call failed, or an InvalidOperationException if it was cancelled. Because of
                ' this, results is only indexed after a successful call; reversing the two lines
                ' would touch the array even when the call produced nothing usable.
                Me.RaiseExceptionIfNecessary
                ' CType to an array type passes Nothing through as Nothing, throws
                ' InvalidCastException for an array of another element type, and an empty results
                ' array throws IndexOutOfRangeException before the cast is reached.
                Return CType(Me.results(0),ClsControlVersiones())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class queryConfiguracionFindAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw invocation results; element 0 is expected to hold the Configuracion array from
        ''' queryConfiguracionFindAllResponse-shaped data.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Configuracion()
            Get
                ' The error and cancellation check must come first, so a failed find-all call
                ' surfaces its exception here instead of an unrelated indexing error.
                Me.RaiseExceptionIfNecessary
                ' A reply whose return element was nil comes through as Nothing, so handlers must
                ' test for Nothing before counting rows.
                Return CType(Me.results(0),Configuracion())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class queryConfiguracionPortipoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw invocation results for the by-type query; only its first slot is used.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsConfiguracion
            Get
                ' Throws on a failed or cancelled call before any result is read, the same
                ' contract as the other two event argument types.
                Me.RaiseExceptionIfNecessary
                ' Casts a single object rather than an array; a nil return element yields Nothing,
                ' and any other type in slot 0 throws InvalidCastException.
                Return CType(Me.results(0),ClsConfiguracion)
            End Get
        End Property
    End Class
End Namespace
