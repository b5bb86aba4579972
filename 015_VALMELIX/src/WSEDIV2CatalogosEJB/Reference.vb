' Defines data classes that XmlSerializer maps to and from the elements of a web-service message.
' Each class is a plain container of get/set properties over private backing fields, with no logic
' or validation. The record classes whose names start with Cls carry name, id and cbaja members.
' Single-property classes hold one string under the element String_1, empty classes serialize to
' an element with no children, and one response class wraps a user record under the element
' return. The collection, collection1 and list classes carry untyped item arrays in a second XML
' namespace. Instances share no state, and properties only need to be set before serialization.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2CatalogosEJB
    
    ''' <summary>
    ''' Holds two nillable strings, fondeo and descripcion, in the service namespace that XmlType
    ''' assigns to every Cls and cat class here. Serializable permits runtime serialization of the
    ''' private fields. DebuggerStepThrough makes the debugger step over the trivial accessors.
    ''' DesignerCategory("code") opens the class in code view rather than the visual designer. The
    ''' same attribute block recurs on every class below, with only the namespace or type name
    ''' changing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsCausasFondeo
        
        ''' <summary>
        ''' Starts as Nothing, so an instance whose fondeo is never assigned still writes the
        ''' element, marked nil, rather than omitting it.
        ''' </summary>
        Private fondeoField As String
        
        Private descripcionField As String
        
        ''' <summary>
        ''' IsNullable:=True keeps Nothing and the empty string apart on the wire. Nothing writes
        ''' &lt;fondeo xsi:nil="true" /&gt;, "" writes &lt;fondeo /&gt;, and reading each back
        ''' restores the same value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fondeo() As String
            Get
                Return Me.fondeoField
            End Get
            Set
                Me.fondeoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same nil rule as fondeo. No length or content check is made, and characters
        ''' such as &lt; or &amp; are escaped by the serializer on output and restored on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Through TypeName it maps to the XML type named collection in the second namespace, the same
    ''' XML name the collection class below uses. Only the .NET names differ. Unlike collection, it
    ''' carries no XmlInclude for list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="collection", [Namespace]:="http://www.oracle.com/webservices/internal/literal")>  _
    Public Class collection1
        
        ''' <summary>
        ''' The element type is Object, so each array member is written with an xsi:type attribute
        ''' naming its XML type. Only types known to the serializer can be written or read; an
        ''' unknown member type makes serialization throw.
        ''' </summary>
        Private itemField() As Object
        
        ''' <summary>
        ''' XmlElement on an array property writes members as repeated item elements directly inside
        ''' the parent, with no wrapping array element. An array of two strings yields two sibling
        ''' item elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As Object()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as collection1, but XmlInclude(GetType(list)) registers list as a known derived
    ''' type. A list instance assigned where collection is declared is therefore written with
    ''' xsi:type naming list and read back as a list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.oracle.com/webservices/internal/literal"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(list))>  _
    Public Class collection
        
        ''' <summary>
        ''' The getter hands back this array itself, not a copy. Changing its elements after reading
        ''' the property changes what this instance will serialize.
        ''' </summary>
        Private itemField() As Object
        
        ''' <summary>
        ''' A Nothing array and an empty array both produce no item elements, so the serialized form
        ''' cannot tell them apart on a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As Object()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members. It inherits the item array from collection and differs only in the XML type
    ''' name list it serializes under, which the XmlInclude on collection makes acceptable in place
    ''' of the base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.oracle.com/webservices/internal/literal")>  _
    Public Class list
        Inherits collection
    End Class
    
    ''' <summary>
    ''' Record with four nillable strings. Here nid, nidtipodocumento and cbaja are strings, while
    ''' several records below hold nid and cbaja as Nullable(Of Long). Moving values between them
    ''' therefore needs a conversion, for example parsing "12" into 12L, plus handling of Nothing
    ''' and non-numeric text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoArchivos
        
        Private nombreField As String
        
        Private nidField As String
        
        Private nidtipodocumentoField As String
        
        Private cbajaField As String
        
        ''' <summary>
        ''' Nothing writes a nil nombre element and "" writes an empty one; no other check applies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so no numeric rule is enforced on read. A value such as "A7" deserializes
        ''' without error, unlike the Long-typed nid properties further down.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also text. Nothing here ties it to any other record's id, so a value that matches no
        ''' document type passes through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipodocumento() As String
            Get
                Return Me.nidtipodocumentoField
            End Get
            Set
                Me.nidtipodocumentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no enforced format, so any test of its value is up to the code that reads
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As String
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one nillable string under the element String_1 and nothing else. catTipoUnidades,
    ''' catTipoTraspaleos, catTipoPuntoLectura, catTipoMovimientoLectura, catTipoEtiquetas and
    ''' catTipoCombustible have the same shape. Since no TypeName is given, each takes its XML type
    ''' name from its class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class getTiposArchivos
        
        Private string_1Field As String
        
        ''' <summary>
        ''' The element name comes from the property String_1 with its capital S, not from the
        ''' lower-case field. XML names are case-sensitive, so renaming this property changes the
        ''' element a peer must send.
        ''' </summary>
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
    ''' Same single-string shape as getTiposArchivos, under the XML type name catTipoUnidades.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoUnidades
        
        Private string_1Field As String
        
        ''' <summary>
        ''' A Nothing value still writes a String_1 element, marked nil, so the element is present
        ''' in the output whether or not a value was set.
        ''' </summary>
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
    ''' Same single-string shape, under the XML type name catTipoTraspaleos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoTraspaleos
        
        Private string_1Field As String
        
        ''' <summary>
        ''' An empty string and Nothing stay distinct here too: "" writes an empty String_1 element
        ''' and Nothing writes a nil one.
        ''' </summary>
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
    ''' Record of a nillable string nombre plus two nillable Long values. ClsTipoSolicitudAcceso,
    ''' ClsTipoEmpresaAcceso and ClsTipoArchivoAcceso repeat these three members;
    ''' ClsTipoPersonalAcceso and ClsTipoAccesoPersonal add a codigo string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoTramiteAcceso
        
        Private nombreField As String
        
        ''' <summary>
        ''' With Nullable(Of Long) and IsNullable:=True, a value without HasValue writes a nil
        ''' element and 42 writes the text 42. On read, text that is not a valid xs:long, such as
        ''' "4.2", makes deserialization throw instead of yielding Nothing.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private cbajaField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code reading nid must check HasValue or use GetValueOrDefault. Reading .Value on an
        ''' instance built from a nil element throws InvalidOperationException.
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
        ''' Accepts the full Long range. Nothing here limits it to particular codes, so any meaning
        ''' of its values lives in the code that reads it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Declares no members, so an instance serializes to an empty element of this XML type. On
    ''' read, any child elements are ignored because no member maps to them.
    ''' catTipoSolicitudTramiteAcceso, catTipoSolicitudAcceso, catTipoPersonalAcceso,
    ''' catTipoEmpresaAcceso, catTipoArchivoAcceso and catTipoAccesoPersonal are equally empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoTramiteAcceso
    End Class
    
    ''' <summary>
    ''' Pairs two nillable Long ids with no name member. Both have the same type as the nid of
    ''' ClsTipoTramiteAcceso and ClsTipoSolicitudAcceso, but nothing here checks that either id
    ''' exists in another record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoSolicitudTramiteAcceso
        
        ''' <summary>
        ''' Independent of nidtiposolicitud. Either one may be nil while the other has a value, and
        ''' each is written as its own element.
        ''' </summary>
        Private nidtipotramiteField As System.Nullable(Of Long)
        
        Private nidtiposolicitudField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Non-numeric text in this element makes deserialization of the whole message throw, not
        ''' just leave this property empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtipotramite() As System.Nullable(Of Long)
            Get
                Return Me.nidtipotramiteField
            End Get
            Set
                Me.nidtipotramiteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same nil and parsing rules as nidtipotramite.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtiposolicitud() As System.Nullable(Of Long)
            Get
                Return Me.nidtiposolicitudField
            End Get
            Set
                Me.nidtiposolicitudField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty like catTipoTramiteAcceso, under its own XML type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoSolicitudTramiteAcceso
    End Class
    
    ''' <summary>
    ''' Same three members as ClsTipoTramiteAcceso, under a different XML type name. An element
    ''' typed for one is not read as the other, even though the members match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoSolicitudAcceso
        
        Private nombreField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private cbajaField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The nil and parse rules of the Long-typed nid above apply here unchanged.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty, under the XML type name catTipoSolicitudAcceso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoSolicitudAcceso
    End Class
    
    ''' <summary>
    ''' Single-string shape, under the XML type name catTipoPuntoLectura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoPuntoLectura
        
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
    ''' Holds two identifiers of different types, codigo as text and nid as Long. No rule here ties
    ''' one to the other, so a record may carry a codigo with a nil nid or the reverse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoPersonalAcceso
        
        Private nombreField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private cbajaField As System.Nullable(Of Long)
        
        Private codigoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A leading zero cannot survive here: the text "007" is read as 7 and written back as 7.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so a code such as "007" round-trips with its leading zeros intact, unlike
        ''' nid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty, under the XML type name catTipoPersonalAcceso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoPersonalAcceso
    End Class
    
    ''' <summary>
    ''' Single-string shape, under the XML type name catTipoMovimientoLectura.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoMovimientoLectura
        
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
    ''' Single-string shape, under the XML type name catTipoEtiquetas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoEtiquetas
        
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
    ''' Same three members as ClsTipoTramiteAcceso, under the XML type name ClsTipoEmpresaAcceso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoEmpresaAcceso
        
        Private nombreField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private cbajaField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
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
        ''' Like the other Long-typed cbaja members, a nil element and a value of 0 are different
        ''' states on the wire: nil writes xsi:nil, and 0 writes the text 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty, under the XML type name catTipoEmpresaAcceso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoEmpresaAcceso
    End Class
    
    ''' <summary>
    ''' Holds nid, descripcion and cbaja all as strings, unlike the Long-typed access records. Its
    ''' nid therefore keeps text such as "007" exactly, where a Long would reduce it to 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoCatalogo
        
        Private nidField As String
        
        Private descripcionField As String
        
        Private cbajaField As String
        
        ''' <summary>
        ''' No numeric parsing happens here, so an empty element yields "" rather than the exception
        ''' a Long-typed nid would raise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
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
    End Class
    
    ''' <summary>
    ''' Single-string shape, under the XML type name catTipoCombustible.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoCombustible
        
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
    ''' Shares nombre with ClsTipoArchivos but holds nid and cbaja as Nullable(Of Long) where that
    ''' class uses strings. Values moved from ClsTipoArchivos must be parsed, and text such as "A7"
    ''' has no Long form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoArchivoAcceso
        
        Private nombreField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private cbajaField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nil and parse rules match the other Long-typed nid members.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty, under the XML type name catTipoArchivoAcceso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoArchivoAcceso
    End Class
    
    ''' <summary>
    ''' Same four members as ClsTipoPersonalAcceso in the same order, but a different XML type name,
    ''' so an element typed for one is not read as the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTipoAccesoPersonal
        
        Private nombreField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private cbajaField As System.Nullable(Of Long)
        
        Private codigoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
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
        Public Property cbaja() As System.Nullable(Of Long)
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text like the codigo of ClsTipoPersonalAcceso; nil and empty stay distinct.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty, under the XML type name catTipoAccesoPersonal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catTipoAccesoPersonal
    End Class
    
    ''' <summary>
    ''' Flat record of 38 nillable string members; those whose names end in Empresa sit alongside
    ''' ones that do not. Every value, including activo, aceptado, cbaja, nid and nidEmpresa,
    ''' travels as text. The serializer therefore performs no numeric, boolean or date conversion,
    ''' and any such parsing falls to the reader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsInformacionDelUsuario
        
        ''' <summary>
        ''' Each field here starts as Nothing. A member never assigned is written as a nil element,
        ''' so the output always contains all 38 elements.
        ''' </summary>
        Private identificacionEmpresaField As String
        
        ''' <summary>
        ''' A single string, so several roles can only travel packed into one value. The serializer
        ''' never splits or validates it.
        ''' </summary>
        Private rolesUsuarioField As String
        
        Private numeroSerieCertificadoField As String
        
        Private codigoEmpresaField As String
        
        ''' <summary>
        ''' Serialized like every other member. Whatever value is set appears as element text, and
        ''' the private field is included in any serialization that Serializable allows.
        ''' </summary>
        Private passwordhashField As String
        
        Private estadoEmpresaField As String
        
        Private recintoEmpresaField As String
        
        Private activoField As String
        
        Private nombreEmpresaField As String
        
        Private tipoExpoEmpresaField As String
        
        Private rolesEmpresaField As String
        
        Private usuarioField As String
        
        Private rfcEmpresaField As String
        
        Private tipoImpoEmpresaField As String
        
        Private cpEmpresaField As String
        
        Private sipNavieraEmpresaField As String
        
        Private patenteEmpresaField As String
        
        Private cbajaField As String
        
        Private telefonoField As String
        
        Private apellidoMatField As String
        
        ''' <summary>
        ''' The same as passwordhash: a plain string member. Setting one does not change the other,
        ''' so the two can disagree.
        ''' </summary>
        Private passwordField As String
        
        Private ciudadEmpresaField As String
        
        ''' <summary>
        ''' Text, not Long, unlike the nid of the access records. A value copied into those must be
        ''' parsed and may fail.
        ''' </summary>
        Private nidField As String
        
        Private representanteEmpresaField As String
        
        Private paisEmpresaField As String
        
        Private sidEmpresaField As String
        
        Private enviamailEmpresaField As String
        
        ''' <summary>
        ''' Also text and independent of nid. Nothing links the two ids or checks that either is
        ''' filled.
        ''' </summary>
        Private nidEmpresaField As String
        
        Private apellidoPatField As String
        
        Private nombreField As String
        
        Private presentacionEmpresaField As String
        
        Private aceptadoField As String
        
        Private sipManiobristaEmpresaField As String
        
        Private direccionEmpresaField As String
        
        Private numeroFolioField As String
        
        Private emailField As String
        
        Private emailEmpresaField As String
        
        Private cargoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property identificacionEmpresa() As String
            Get
                Return Me.identificacionEmpresaField
            End Get
            Set
                Me.identificacionEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rolesUsuario() As String
            Get
                Return Me.rolesUsuarioField
            End Get
            Set
                Me.rolesUsuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroSerieCertificado() As String
            Get
                Return Me.numeroSerieCertificadoField
            End Get
            Set
                Me.numeroSerieCertificadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property codigoEmpresa() As String
            Get
                Return Me.codigoEmpresaField
            End Get
            Set
                Me.codigoEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property passwordhash() As String
            Get
                Return Me.passwordhashField
            End Get
            Set
                Me.passwordhashField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estadoEmpresa() As String
            Get
                Return Me.estadoEmpresaField
            End Get
            Set
                Me.estadoEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property recintoEmpresa() As String
            Get
                Return Me.recintoEmpresaField
            End Get
            Set
                Me.recintoEmpresaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever text the peer sends is kept as-is. "1", "S" and "true" all deserialize without
        ''' error, so comparisons against it must match the exact text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property activo() As String
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreEmpresa() As String
            Get
                Return Me.nombreEmpresaField
            End Get
            Set
                Me.nombreEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoExpoEmpresa() As String
            Get
                Return Me.tipoExpoEmpresaField
            End Get
            Set
                Me.tipoExpoEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rolesEmpresa() As String
            Get
                Return Me.rolesEmpresaField
            End Get
            Set
                Me.rolesEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfcEmpresa() As String
            Get
                Return Me.rfcEmpresaField
            End Get
            Set
                Me.rfcEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoImpoEmpresa() As String
            Get
                Return Me.tipoImpoEmpresaField
            End Get
            Set
                Me.tipoImpoEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cpEmpresa() As String
            Get
                Return Me.cpEmpresaField
            End Get
            Set
                Me.cpEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sipNavieraEmpresa() As String
            Get
                Return Me.sipNavieraEmpresaField
            End Get
            Set
                Me.sipNavieraEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patenteEmpresa() As String
            Get
                Return Me.patenteEmpresaField
            End Get
            Set
                Me.patenteEmpresaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string here, while the access records hold cbaja as Long. Copying between them needs a
        ''' parse that can fail on text such as "N".
        ''' </summary>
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
        Public Property telefono() As String
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellidoMat() As String
            Get
                Return Me.apellidoMatField
            End Get
            Set
                Me.apellidoMatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ciudadEmpresa() As String
            Get
                Return Me.ciudadEmpresaField
            End Get
            Set
                Me.ciudadEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property representanteEmpresa() As String
            Get
                Return Me.representanteEmpresaField
            End Get
            Set
                Me.representanteEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisEmpresa() As String
            Get
                Return Me.paisEmpresaField
            End Get
            Set
                Me.paisEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sidEmpresa() As String
            Get
                Return Me.sidEmpresaField
            End Get
            Set
                Me.sidEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property enviamailEmpresa() As String
            Get
                Return Me.enviamailEmpresaField
            End Get
            Set
                Me.enviamailEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidEmpresa() As String
            Get
                Return Me.nidEmpresaField
            End Get
            Set
                Me.nidEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellidoPat() As String
            Get
                Return Me.apellidoPatField
            End Get
            Set
                Me.apellidoPatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property presentacionEmpresa() As String
            Get
                Return Me.presentacionEmpresaField
            End Get
            Set
                Me.presentacionEmpresaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text with no enforced values; Nothing, "" and any other string all pass through
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aceptado() As String
            Get
                Return Me.aceptadoField
            End Get
            Set
                Me.aceptadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sipManiobristaEmpresa() As String
            Get
                Return Me.sipManiobristaEmpresaField
            End Get
            Set
                Me.sipManiobristaEmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property direccionEmpresa() As String
            Get
                Return Me.direccionEmpresaField
            End Get
            Set
                Me.direccionEmpresaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as text, so leading zeros in a folio such as "0042" survive a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroFolio() As String
            Get
                Return Me.numeroFolioField
            End Get
            Set
                Me.numeroFolioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No address format is checked. A malformed value serializes and deserializes like any
        ''' other string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property emailEmpresa() As String
            Get
                Return Me.emailEmpresaField
            End Get
            Set
                Me.emailEmpresaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the 38 members; like every other one it is a nillable string with no validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps one ClsInformacionDelUsuario under a single member. Callers reach the record through
    ''' this wrapper rather than receiving it directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catInformacionDeUsuarioResponse
        
        ''' <summary>
        ''' Holds a reference, not a copy. Changes made to the record after assignment show up when
        ''' this wrapper is serialized.
        ''' </summary>
        Private returnField As ClsInformacionDelUsuario
        
        ''' <summary>
        ''' The brackets in [return] only escape the Visual Basic keyword and are not part of the
        ''' name, so the XML element is return. IsNullable:=True sends a missing record as a nil
        ''' return element. On read, a nil element leaves the property Nothing, so callers must test
        ''' it before touching the record's members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsInformacionDelUsuario
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
End Namespace
