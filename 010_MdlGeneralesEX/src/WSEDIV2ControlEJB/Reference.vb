' Defines the XML-serializable message and data types exchanged with a SOAP web service: request
' wrappers whose properties become a call's parameters, response wrappers that carry a single
' return value, and the data classes nested inside them. XmlSerializer reads the attributes on
' each class and property to decide element names, XML namespaces and how Nothing is written, so
' those attributes, more than the VB names alone, fix the wire format. Planeacion holds its child
' collections as list, a subclass of collection whose untyped item array takes whatever the
' message contains. Every class is a plain holder of private fields behind public properties with
' no logic, so values enter and leave only through serialization or direct assignment.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    ''' <summary>
    ''' Serializable lets runtime formatters copy the private fields, DebuggerStepThrough makes the
    ''' debugger skip the accessor bodies, and DesignerCategory("code") keeps the designer from
    ''' opening the class. XmlType places the type in the service namespace shared by the request,
    ''' response and data classes here; XmlSerializer ignores elements that arrive in another
    ''' namespace, which would leave the matching properties as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsValidaUsuario
        
        Private usuarioField As String
        
        ''' <summary>
        ''' Backs DEmpresaRol; it stays Nothing until a value is assigned or the deserializer finds
        ''' at least one matching element.
        ''' </summary>
        Private dEmpresaRolField() As ClsEmpresaRoles
        
        Private nUsuarioField As String
        
        Private patenteField As String
        
        Private sip_navieraField As String
        
        Private passField As String
        
        Private nEmpresaField As String
        
        Private dUsuarioRolField() As ClsUsuarioRol
        
        Private nidusuarioField As String
        
        Private nidempresaField As String
        
        ''' <summary>
        ''' IsNullable:=true makes the serializer write Nothing as an empty element marked
        ''' xsi:nil="true" instead of omitting it, and read such a nil element back as Nothing.
        ''' Every string property in this class follows the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array property flattens it: each entry becomes its own sibling
        ''' DEmpresaRol element directly inside the parent, with no enclosing wrapper element. The
        ''' explicit name keeps the element name fixed even if the property is renamed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DEmpresaRol", IsNullable:=true)>  _
        Public Property DEmpresaRol() As ClsEmpresaRoles()
            Get
                Return Me.dEmpresaRolField
            End Get
            Set
                Me.dEmpresaRolField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no explicit name, the element is named after the property with its exact casing, so
        ''' renaming NUsuario or changing its case changes what is sent and what is recognized when
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NUsuario() As String
            Get
                Return Me.nUsuarioField
            End Get
            Set
                Me.nUsuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sip_naviera() As String
            Get
                Return Me.sip_navieraField
            End Get
            Set
                Me.sip_navieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pass() As String
            Get
                Return Me.passField
            End Get
            Set
                Me.passField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NEmpresa() As String
            Get
                Return Me.nEmpresaField
            End Get
            Set
                Me.nEmpresaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized like DEmpresaRol: a flat run of DUsuarioRol sibling elements, one per array
        ''' entry, with the element name pinned by the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DUsuarioRol", IsNullable:=true)>  _
        Public Property DUsuarioRol() As ClsUsuarioRol()
            Get
                Return Me.dUsuarioRolField
            End Get
            Set
                Me.dUsuarioRolField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Identifiers in this class are typed String, so their text is taken verbatim with no
        ''' numeric parsing; Planeacion, by contrast, reads its identifiers as Long.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Each instance pairs one nidrol with one nidempresa; ClsValidaUsuario carries a sequence of
    ''' them through its DEmpresaRol array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsEmpresaRoles
        
        Private nidrolField As String
        
        Private nidempresaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidrol() As String
            Get
                Return Me.nidrolField
            End Get
            Set
                Me.nidrolField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' TypeName:="collection" maps this class to the XML type name collection in the same namespace
    ''' that the collection class below uses through its default class name. Its item array has the
    ''' same untyped shape as collection's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="collection", [Namespace]:="http://www.oracle.com/webservices/internal/literal")>  _
    Public Class collection1
        
        Private itemField() As Object
        
        ''' <summary>
        ''' Because the declared element type is Object, the serializer writes an xsi:type on every
        ''' item so the reader can choose a type; serializing an item whose runtime type the
        ''' serializer was not told about raises InvalidOperationException.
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
    ''' Response wrapper: the service's reply is read into this object and the result taken from its
    ''' single property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ValidaEmpresaPorPatenteResponse
        
        Private returnField As String
        
        ''' <summary>
        ''' The brackets escape the Return keyword; the element is named return because no explicit
        ''' name is given. A nil return element yields Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request wrapper: its one property is written as the single parameter element of the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ValidaEmpresaPorPatente
        
        Private string_1Field As String
        
        ''' <summary>
        ''' The element name String_1 comes straight from the property name, so it must stay spelled
        ''' and cased exactly as the service expects.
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
    ''' Response wrapper whose return element is deserialized into a whole Planeacion, including
    ''' every nested list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class UtileriasObtienePlaneacionCompletaResponse
        
        Private returnField As Planeacion
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As Planeacion
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Aggregate read from the planeacion response. Counts and identifiers are Nullable(Of Long) so
    ''' an element sent as nil becomes Nothing (HasValue False) and stays distinct from 0; text
    ''' fields are String; each child collection is a list whose items are untyped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Planeacion
        
        ''' <summary>
        ''' Nullable backing fields let a nil element be kept as "no value" instead of collapsing to
        ''' 0.
        ''' </summary>
        Private cantidadFfccField As System.Nullable(Of Long)
        
        Private pctCamionesField As System.Nullable(Of Long)
        
        Private impocantidadCamionesField As System.Nullable(Of Long)
        
        Private cantidadpasajerosField As System.Nullable(Of Long)
        
        Private pctAlmacenField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The list-typed fields stay Nothing when the response sends the element as nil.
        ''' </summary>
        Private planeacionNavierasListField As list
        
        Private impoobservacionesField As String
        
        Private impoterminocargaField As String
        
        Private impocantidadFfccField As System.Nullable(Of Long)
        
        Private nidviajeField As System.Nullable(Of Long)
        
        Private planeacionVehiculosListField As list
        
        Private ganchostotalesField As System.Nullable(Of Long)
        
        Private mciapeligrosaField As String
        
        Private cantidadCamionesField As System.Nullable(Of Long)
        
        Private pctFfccField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private planeacionEquiposListField As list
        
        ''' <summary>
        ''' Unlike the other numeric fields this one is Nullable(Of Double), so fractional values
        ''' are kept.
        ''' </summary>
        Private tonelastotalesField As System.Nullable(Of Double)
        
        Private planeacionRecintosListField As list
        
        Private impopctCamionesField As System.Nullable(Of Long)
        
        Private planeacionContenedoresListField As list
        
        Private impopctFfccField As System.Nullable(Of Long)
        
        Private planeacionManiobristasListField As list
        
        Private planeacionAgenteaduanalListField As list
        
        Private observacionesField As String
        
        Private niddocumentoField As System.Nullable(Of Long)
        
        Private nidnavieraField As System.Nullable(Of Long)
        
        Private impopctAlmacenField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A plain Double, so this field can never hold Nothing; it starts at 0.
        ''' </summary>
        Private impotoneladastotalesField As Double
        
        Private impoganchostotalesField As System.Nullable(Of Long)
        
        Private planeacionContenedorImosListField As list
        
        Private planeacionCargasueltaListField As list
        
        Private planeacionCargasueltaImosListField As list
        
        Private expoterminocargaField As String
        
        ''' <summary>
        ''' With IsNullable:=true on a Nullable(Of Long), Nothing is written as &lt;cantidadFfcc
        ''' xsi:nil="true"/&gt; and read back as Nothing, while
        ''' &lt;cantidadFfcc&gt;12&lt;/cantidadFfcc&gt; reads as 12. Text that is not a valid
        ''' integer makes deserialization fail with an InvalidOperationException instead of
        ''' producing a value. The other Nullable(Of Long) properties below behave the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadFfcc() As System.Nullable(Of Long)
            Get
                Return Me.cantidadFfccField
            End Get
            Set
                Me.cantidadFfccField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pctCamiones() As System.Nullable(Of Long)
            Get
                Return Me.pctCamionesField
            End Get
            Set
                Me.pctCamionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impocantidadCamiones() As System.Nullable(Of Long)
            Get
                Return Me.impocantidadCamionesField
            End Get
            Set
                Me.impocantidadCamionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadpasajeros() As System.Nullable(Of Long)
            Get
                Return Me.cantidadpasajerosField
            End Get
            Set
                Me.cantidadpasajerosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pctAlmacen() As System.Nullable(Of Long)
            Get
                Return Me.pctAlmacenField
            End Get
            Set
                Me.pctAlmacenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nil element gives Nothing here; a present element gives a list whose item array holds
        ''' its item children, each typed by its own xsi:type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionNavierasList() As list
            Get
                Return Me.planeacionNavierasListField
            End Get
            Set
                Me.planeacionNavierasListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impoobservaciones() As String
            Get
                Return Me.impoobservacionesField
            End Get
            Set
                Me.impoobservacionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impoterminocarga() As String
            Get
                Return Me.impoterminocargaField
            End Get
            Set
                Me.impoterminocargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impocantidadFfcc() As System.Nullable(Of Long)
            Get
                Return Me.impocantidadFfccField
            End Get
            Set
                Me.impocantidadFfccField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As System.Nullable(Of Long)
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Deserialized the same way as planeacionNavierasList; any code reading these lists must
        ''' cast each item from Object to the type it expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionVehiculosList() As list
            Get
                Return Me.planeacionVehiculosListField
            End Get
            Set
                Me.planeacionVehiculosListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ganchostotales() As System.Nullable(Of Long)
            Get
                Return Me.ganchostotalesField
            End Get
            Set
                Me.ganchostotalesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mciapeligrosa() As String
            Get
                Return Me.mciapeligrosaField
            End Get
            Set
                Me.mciapeligrosaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadCamiones() As System.Nullable(Of Long)
            Get
                Return Me.cantidadCamionesField
            End Get
            Set
                Me.cantidadCamionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pctFfcc() As System.Nullable(Of Long)
            Get
                Return Me.pctFfccField
            End Get
            Set
                Me.pctFfccField = value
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
        Public Property planeacionEquiposList() As list
            Get
                Return Me.planeacionEquiposListField
            End Get
            Set
                Me.planeacionEquiposListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer parses doubles in the XML number format, independent of the current
        ''' culture: "1234.5" reads as 1234.5 whether or not the machine uses a comma decimal
        ''' separator.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonelastotales() As System.Nullable(Of Double)
            Get
                Return Me.tonelastotalesField
            End Get
            Set
                Me.tonelastotalesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionRecintosList() As list
            Get
                Return Me.planeacionRecintosListField
            End Get
            Set
                Me.planeacionRecintosListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impopctCamiones() As System.Nullable(Of Long)
            Get
                Return Me.impopctCamionesField
            End Get
            Set
                Me.impopctCamionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionContenedoresList() As list
            Get
                Return Me.planeacionContenedoresListField
            End Get
            Set
                Me.planeacionContenedoresListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impopctFfcc() As System.Nullable(Of Long)
            Get
                Return Me.impopctFfccField
            End Get
            Set
                Me.impopctFfccField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionManiobristasList() As list
            Get
                Return Me.planeacionManiobristasListField
            End Get
            Set
                Me.planeacionManiobristasListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionAgenteaduanalList() As list
            Get
                Return Me.planeacionAgenteaduanalListField
            End Get
            Set
                Me.planeacionAgenteaduanalListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as a Nullable(Of Long); a missing or nil element leaves HasValue False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As System.Nullable(Of Long)
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidnaviera() As System.Nullable(Of Long)
            Get
                Return Me.nidnavieraField
            End Get
            Set
                Me.nidnavieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impopctAlmacen() As System.Nullable(Of Long)
            Get
                Return Me.impopctAlmacenField
            End Get
            Set
                Me.impopctAlmacenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property has no XmlElement attribute and a non-nullable type, so it is always
        ''' written, under its own property name, and can never be sent as nil. If the element is
        ''' absent on reading, the value stays 0, so an absent value and an actual 0 look the same
        ''' to callers.
        ''' </summary>
        Public Property impotoneladastotales() As Double
            Get
                Return Me.impotoneladastotalesField
            End Get
            Set
                Me.impotoneladastotalesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impoganchostotales() As System.Nullable(Of Long)
            Get
                Return Me.impoganchostotalesField
            End Get
            Set
                Me.impoganchostotalesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Imos variants are separate lists from planeacionContenedoresList and
        ''' planeacionCargasueltaList and are filled independently from their own elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionContenedorImosList() As list
            Get
                Return Me.planeacionContenedorImosListField
            End Get
            Set
                Me.planeacionContenedorImosListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionCargasueltaList() As list
            Get
                Return Me.planeacionCargasueltaListField
            End Get
            Set
                Me.planeacionCargasueltaListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionCargasueltaImosList() As list
            Get
                Return Me.planeacionCargasueltaImosListField
            End Get
            Set
                Me.planeacionCargasueltaImosListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only expo-prefixed member here; it is a String and, like the other strings, Nothing
        ''' is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property expoterminocarga() As String
            Get
                Return Me.expoterminocargaField
            End Get
            Set
                Me.expoterminocargaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members; it exists to give the derived XML type name list, which every Planeacion
    ''' collection property declares, while reusing collection's item array.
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
    ''' XmlInclude(GetType(list)) registers the derived class with the serializer, so a list can
    ''' appear where a collection is declared and be written with an xsi:type naming list; without
    ''' it, serializing a list through a collection-typed member raises InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.oracle.com/webservices/internal/literal"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(list))>  _
    Public Class collection
        
        Private itemField() As Object
        
        ''' <summary>
        ''' Each array entry is written as a repeated item element directly inside the collection
        ''' element, with no wrapper, and each carries an xsi:type because the element type is
        ''' Object.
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
    ''' Request wrapper for the planeacion call: its single Long_1 property is the call's only
    ''' parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class UtileriasObtienePlaneacionCompleta
        
        Private long_1Field As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Nothing is sent as a nil Long_1 element instead of being omitted, so the service always
        ''' receives the parameter element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Long_1() As System.Nullable(Of Long)
            Get
                Return Me.long_1Field
            End Get
            Set
                Me.long_1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper for the multiple-document request; the reply is a single string in its
    ''' return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class SolicitudMultipleDocumentoResponse
        
        Private returnField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request wrapper carrying four parameters. XmlSerializer writes the elements in the order the
    ''' properties are declared, which the numeric suffixes mirror, so moving a property changes the
    ''' element order on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class SolicitudMultipleDocumento
        
        Private string_1Field As String
        
        Private string_2Field As String
        
        Private clsSolMultiple_3Field As ClsSolMultiple
        
        Private string_4Field As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set
                Me.string_1Field = value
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
        
        ''' <summary>
        ''' The nested object is written as a ClsSolMultiple_3 child element that contains its own
        ''' serialized properties; Nothing is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsSolMultiple_3() As ClsSolMultiple
            Get
                Return Me.clsSolMultiple_3Field
            End Get
            Set
                Me.clsSolMultiple_3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The fourth and last parameter element, written after ClsSolMultiple_3 because of its
        ''' declaration position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_4() As String
            Get
                Return Me.string_4Field
            End Get
            Set
                Me.string_4Field = value
            End Set
        End Property
    End Class
End Namespace
