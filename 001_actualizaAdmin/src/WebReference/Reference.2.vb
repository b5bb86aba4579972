' Defines the XML-serializable request, response and data types, plus the asynchronous completion
' arguments and handler delegates, used to exchange configuration and version-control data with a
' SOAP web service. Request wrappers carry the call parameters, response wrappers carry a single
' return element, and the data classes nest inside them. Every class is mapped into one shared XML
' namespace, so the serializer can match incoming elements to these types. Every settable property
' is a plain get/set over a private backing field with no validation, so whatever the serializer
' reads is stored as it arrives. The completion argument classes hold the untyped results array of
' an asynchronous call and expose its first entry through Result, which rethrows any recorded
' error or cancellation before casting.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace WebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class ClsConfiguracionWsurl
        
        ''' <summary>
        ''' ClsConfiguracionWsurl pairs a servicio string with a url and a nid. Nothing ties the
        ''' three together, so any of them can independently arrive as Nothing.
        ''' </summary>
        Private servicioField As String
        
        ''' <summary>
        ''' Nullable(Of Long), so an xsi:nil nid element deserializes to Nothing instead of 0. For
        ''' example, nid = 5 serializes as a nid element containing 5, while Nothing gives an empty
        ''' nid element marked xsi:nil.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
        ''' <summary>
        ''' IsNullable:=true makes the element appear even when the value is Nothing, so the
        ''' receiver sees an explicit nil rather than a missing element. Every XmlElementAttribute
        ''' in this file sets it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property servicio() As String
            Get
                Return Me.servicioField
            End Get
            Set
                ' No trimming or checking happens here: an empty string and Nothing are stored as
                ' different values and serialize differently, as an empty element versus a nil
                ' one.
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
                ' The url is kept as a raw string; nothing parses it into a Uri, so a malformed
                ' address passes through unchanged.
                Me.urlField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class ClsConfiguracionOtros
        
        ''' <summary>
        ''' ClsConfiguracionOtros has the same members, types and element names as
        ''' ClsConfiguracionWsurl. It is still a distinct type, so an instance of one cannot be
        ''' placed in an array typed for the other.
        ''' </summary>
        Private servicioField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class ClsConfiguracion
        
        ''' <summary>
        ''' ClsConfiguracion combines scalar settings with several typed child arrays. It is the
        ''' type carried by queryConfiguracionPortipoResponse and returned by
        ''' queryConfiguracionPortipoCompletedEventArgs.Result.
        ''' </summary>
        Private configuracionOtrosListField() As ClsConfiguracionOtros
        
        Private validarfielField As String
        
        Private actualizadorField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private configuracionWsurlListField() As ClsConfiguracionWsurl
        
        Private configuracionWidgetsListField() As ClsConfiguracionWidgets
        
        Private requiereActualizarField As String
        
        Private firmapermitidaField As String
        
        Private validareconomiaField As String
        
        Private configuracionActualizacionListField() As ClsConfiguracionActualizacion
        
        Private tiposervicioField As String
        
        Private configuracionTipoFirmaListField() As ClsTipoFirma
        
        ''' <summary>
        ''' An array with an explicit element name is flattened: items become repeated sibling
        ''' configuracionOtrosList elements with no wrapper. For example, two items produce two
        ''' configuracionOtrosList elements directly inside the parent, and reading them back gives
        ''' an array of length two.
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
        ''' Typed String here but Nullable(Of Long) in Configuracion, so the two classes accept
        ''' different element text. A value such as 1 reads into either one, while non-numeric text
        ''' makes deserialization into Configuracion throw.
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
        ''' Flattened the same way as configuracionOtrosList, but each item is a
        ''' ClsConfiguracionWsurl, which has no configuracion back-reference.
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
        
        ''' <summary>
        ''' Held as a String, not a Boolean, so whatever text the element carries is kept verbatim
        ''' and callers must compare strings.
        ''' </summary>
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
        ''' The element name is firmapermitida in lower case, while Configuracion uses
        ''' firmaPermitida. XML names are case-sensitive, so the two classes bind to different
        ''' elements, and renaming either property changes what it reads.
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
        ''' Another String that Configuracion types as Nullable(Of Long); see validarfiel for what
        ''' that means for non-numeric text.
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
        ''' Flattened like the other lists; each configuracionTipoFirmaList element becomes one
        ''' ClsTipoFirma entry.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class queryConfiguracionPortipoResponse
        
        ''' <summary>
        ''' Response wrapper holding one ClsConfiguracion. If the return element is nil, the field
        ''' stays Nothing.
        ''' </summary>
        Private returnField As ClsConfiguracion
        
        ''' <summary>
        ''' Brackets escape the Visual Basic keyword; the XML element is still named return.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class queryConfiguracionPortipo
        
        ''' <summary>
        ''' Request wrapper with a single parameter. It goes out as an element named String_1, taken
        ''' from the property name rather than the field name, and Nothing is sent as a nil element.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class queryConfiguracionFindAllResponse
        
        ''' <summary>
        ''' Unlike the flattened arrays in ClsConfiguracion, this array is wrapped: one return
        ''' element holds an item child per Configuracion. For example, three item children yield an
        ''' array of length three.
        ''' </summary>
        Private returnField() As Configuracion
        
        ''' <summary>
        ''' XmlArrayAttribute IsNullable:=true lets the return wrapper itself be nil, which reads
        ''' back as Nothing rather than an empty array. IsNullable:=false on the items means no
        ''' entry is ever written as an xsi:nil item.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property [return]() As Configuracion()
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class Configuracion
        
        ''' <summary>
        ''' Configuracion resembles ClsConfiguracion, with two differences: validarfiel and
        ''' validareconomia are numeric here, and the child collections are single list-typed
        ''' values. Copying between the two therefore needs explicit conversion, not a
        ''' field-by-field assignment.
        ''' </summary>
        Private validarfielField As System.Nullable(Of Long)
        
        Private actualizadorField As String
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A list-typed property is not an array, so each one maps to a single element with the
        ''' property's name instead of repeated sibling elements.
        ''' </summary>
        Private configuracionWsurlListField As list
        
        Private configuracionWidgetsListField As list
        
        Private firmaPermitidaField As String
        
        Private requiereActualizarField As String
        
        ''' <summary>
        ''' Nullable(Of Long): a missing or nil element gives Nothing, which is distinct from an
        ''' explicit 0.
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
        
        ''' <summary>
        ''' The camel-cased element name firmaPermitida binds only to that exact casing (see
        ''' ClsConfiguracion.firmapermitida).
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class queryConfiguracionFindAll
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class ControlVersiones
        
        ''' <summary>
        ''' Request wrapper that sends a flattened array of ClsControlVersiones together with a
        ''' string parameter. The element order comes from the member order the serializer reflects,
        ''' so moving a property can change where its element appears.
        ''' </summary>
        Private arrayOfClsControlVersiones_1Field() As ClsControlVersiones
        
        Private string_2Field As String
        
        ''' <summary>
        ''' Each array item is written as its own arrayOfClsControlVersiones_1 element, named
        ''' explicitly to match the property name.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class ConfiguracionWidgets
        
        ''' <summary>
        ''' ConfiguracionWidgets holds a reference to a Configuracion. XmlSerializer cannot write
        ''' object cycles, so assigning a Configuracion that in turn reaches this widget makes
        ''' serialization throw.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private widgetField As String
        
        Private configuracionField As Configuracion
        
        ''' <summary>
        ''' cbaja is kept as raw text and is never converted or checked.
        ''' </summary>
        Private cbajaField As String
        
        ''' <summary>
        ''' id is a String while nid is Nullable(Of Long). They are separate elements, and nothing
        ''' here keeps them consistent with each other.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class ConfiguracionActualizacion
        
        ''' <summary>
        ''' ConfiguracionActualizacion carries a url and nid plus a Configuracion reference, with
        ''' the same cycle restriction as ConfiguracionWidgets.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class ConfiguracionWsurl
        
        ''' <summary>
        ''' This has the same servicio, nid and url as ClsConfiguracionWsurl, plus a configuracion
        ''' reference. The typed arrays in ClsConfiguracion use the Cls variant, not this one.
        ''' </summary>
        Private servicioField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ControlVersionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped outputs of the asynchronous call; Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. exception, cancelled and
        ''' userState pass to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsControlVersiones()
            Get
                ' Throws before any cast: an InvalidOperationException if the call was cancelled,
                ' or a TargetInvocationException wrapping Error if it failed. Result therefore
                ' returns data only from a call that completed without error.
                Me.RaiseExceptionIfNecessary
                ' The entry must be a ClsControlVersiones() or Nothing, or an InvalidCastException
                ' is thrown. A Nothing results array fails with NullReferenceException, and an
                ' empty one with IndexOutOfRangeException.
                Return CType(Me.results(0),ClsControlVersiones())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class queryConfiguracionFindAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed as Configuracion(), matching the element type of
        ''' queryConfiguracionFindAllResponse.return.
        ''' </summary>
        Public ReadOnly Property Result() As Configuracion()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same check-then-cast as ControlVersionesCompletedEventArgs.Result, so the same
                ' exceptions apply if index 0 holds anything other than a Configuracion() or
                ' Nothing.
                Return CType(Me.results(0),Configuracion())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class queryConfiguracionPortipoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns a single ClsConfiguracion rather than an array.
        ''' </summary>
        Public ReadOnly Property Result() As ClsConfiguracion
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing is cached: each read of Result repeats the error check and the cast on
                ' the same stored entry.
                Return CType(Me.results(0),ClsConfiguracion)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature for handlers of the ControlVersiones completion. A handler should check e.Error
    ''' and e.Cancelled before reading e.Result, or be ready for the exception that Result throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ControlVersionesCompletedEventHandler(ByVal sender As Object, ByVal e As ControlVersionesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the queryConfiguracionFindAll completion; e.Result yields the
    ''' Configuracion array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub queryConfiguracionFindAllCompletedEventHandler(ByVal sender As Object, ByVal e As queryConfiguracionFindAllCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the queryConfiguracionPortipo completion; e.Result yields one
    ''' ClsConfiguracion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub queryConfiguracionPortipoCompletedEventHandler(ByVal sender As Object, ByVal e As queryConfiguracionPortipoCompletedEventArgs)
    
End Namespace
