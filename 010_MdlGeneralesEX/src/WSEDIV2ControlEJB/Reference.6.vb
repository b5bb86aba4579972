' Declares the record classes that XmlSerializer maps to complex types in the XML namespace given
' on each class, so that service XML can be read into objects and objects can be written back out
' as XML. Each class is a set of private fields behind public properties whose accessors only
' store or return the value, with no checks, defaults or side effects. Every Planeacion* class
' holds a planeacion reference plus its own keys. Several classes hold a full Empresas object, and
' Empresas, PlaneacionContenedores and PlaneacionCargasuelta carry collections typed as list. Two
' child classes point back to PlaneacionContenedores and PlaneacionCargasuelta, so object graphs
' can form loops that have to be broken before serializing. The classes have no methods beyond
' property accessors, which XmlSerializer calls to set values when reading and to get them when
' writing.
Option Compare Text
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
    ''' Company record. The attribute block lets XmlSerializer treat the class as a complex type in
    ''' the stated namespace, marks instances for runtime serialization, makes the debugger step
    ''' over the accessors and has Visual Studio open the class in code view. No constructor is
    ''' declared, so the implicit public parameterless one remains. XmlSerializer needs it to create
    ''' instances while reading, and declaring only a constructor with parameters would make
    ''' deserialization of this type fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Empresas
        
        ''' <summary>
        ''' Nullable rather than plain Long, so a missing identifier stays distinguishable from 0.
        ''' Reading a nil sid element leaves HasValue False, and code that reads sid.Value without
        ''' first checking HasValue throws InvalidOperationException.
        ''' </summary>
        Private sidField As System.Nullable(Of Long)
        
        Private tipoExpoField As System.Nullable(Of Long)
        
        Private presentacionField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Declared as list, not as a typed collection of Usuarios, so nothing in this class
        ''' restricts or checks what the collection holds. The XML under usuariosList is whatever
        ''' list serializes to.
        ''' </summary>
        Private usuariosListField As list
        
        Private tipoImpoField As System.Nullable(Of Long)
        
        Private sipManiobristaField As System.Nullable(Of Long)
        
        Private empresaRolesListField As list
        
        ''' <summary>
        ''' Numeric here, whereas PlaneacionContenedores.estado is a String, so moving a value
        ''' between the two needs a conversion. With Option Strict Off the compiler does not flag an
        ''' implicit narrowing conversion, and a non-numeric string would then fail only at run
        ''' time.
        ''' </summary>
        Private estadoField As System.Nullable(Of Long)
        
        Private codigoField As String
        
        Private paisField As System.Nullable(Of Long)
        
        Private representanteField As String
        
        Private sipNavieraField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Kept as text, so leading zeros survive a round trip; a Long field given 00123 in the XML
        ''' would read back as 123.
        ''' </summary>
        Private cpField As String
        
        ''' <summary>
        ''' Empresas carries both sid and nid as separate nullable Long values. Nothing in this
        ''' class sets one from the other or keeps them equal.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private patenteField As String
        
        Private rfcField As String
        
        Private nombreField As String
        
        Private recintoField As String
        
        ''' <summary>
        ''' The element name follows the property exactly, including the lst ending. XML that names
        ''' the element differently leaves this field Nothing, because XmlSerializer skips elements
        ''' it does not recognize when reading rather than failing.
        ''' </summary>
        Private planeacionContenedoreslstField As list
        
        Private emailField As String
        
        Private identificacionField As String
        
        Private direccionField As String
        
        Private ciudadField As String
        
        ''' <summary>
        ''' Stored as a nullable Long, so the XML carries a number here. No range or set of allowed
        ''' values is checked in this class.
        ''' </summary>
        Private enviamailField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The accessors below are pure pass-throughs, so a value assigned here is exactly what
        ''' XmlSerializer writes, with no trimming, rounding or range check. Because the attribute
        ''' gives no ElementName, the XML element is named after the property, sid.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sid() As System.Nullable(Of Long)
            Get
                Return Me.sidField
            End Get
            Set
                Me.sidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoExpo() As System.Nullable(Of Long)
            Get
                Return Me.tipoExpoField
            End Get
            Set
                Me.tipoExpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property presentacion() As System.Nullable(Of Long)
            Get
                Return Me.presentacionField
            End Get
            Set
                Me.presentacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to Nothing does not drop the element from the XML. The IsNullable flag
        ''' makes XmlSerializer still write a usuariosList element, marked with xsi:nil="true",
        ''' instead of leaving it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuariosList() As list
            Get
                Return Me.usuariosListField
            End Get
            Set
                Me.usuariosListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoImpo() As System.Nullable(Of Long)
            Get
                Return Me.tipoImpoField
            End Get
            Set
                Me.tipoImpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sipManiobrista() As System.Nullable(Of Long)
            Get
                Return Me.sipManiobristaField
            End Get
            Set
                Me.sipManiobristaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EmpresaRoles has an empresas property of its own. If a role held in this collection
        ''' points back to this same Empresas, the graph is a loop, and XmlSerializer stops with an
        ''' InvalidOperationException reporting a circular reference. One side of such a link has to
        ''' be left Nothing before writing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresaRolesList() As list
            Get
                Return Me.empresaRolesListField
            End Get
            Set
                Me.empresaRolesListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As System.Nullable(Of Long)
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a String, IsNullable decides how Nothing appears. With the flag, as here, a Nothing
        ''' codigo is written as a nil element; without it, the element would simply be omitted.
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
        
        ''' <summary>
        ''' Like the other nullable Long properties, pais is parsed from the XML text with invariant
        ''' rules when reading. Surrounding whitespace is accepted, but a digit group separator or a
        ''' decimal point, as in 1.0, makes Deserialize throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pais() As System.Nullable(Of Long)
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property representante() As String
            Get
                Return Me.representanteField
            End Get
            Set
                Me.representanteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sipNaviera() As System.Nullable(Of Long)
            Get
                Return Me.sipNavieraField
            End Get
            Set
                Me.sipNavieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cp() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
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
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set
                Me.rfcField = value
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
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionContenedoreslst() As list
            Get
                Return Me.planeacionContenedoreslstField
            End Get
            Set
                Me.planeacionContenedoreslstField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of the email on Usuarios. A company and its users each carry their own
        ''' value, and nothing here copies one into the other.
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
        Public Property identificacion() As String
            Get
                Return Me.identificacionField
            End Get
            Set
                Me.identificacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property direccion() As String
            Get
                Return Me.direccionField
            End Get
            Set
                Me.direccionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property enviamail() As System.Nullable(Of Long)
            Get
                Return Me.enviamailField
            End Get
            Set
                Me.enviamailField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Link row between one Planeacion and a numeric nidmaniobrista, tagged with tipoManiobra. The
    ''' parent is held as a whole Planeacion object rather than as its key. Writing one of these
    ''' rows therefore also writes everything Planeacion serializes to, nested inside the planeacion
    ''' element, and every such row repeats it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionManiobristas
        
        ''' <summary>
        ''' When several link rows hold the same Planeacion instance, XmlSerializer writes a full
        ''' copy under each row. On reading, it builds a separate object for each copy, so rows that
        ''' shared one instance before a round trip no longer share it afterwards, and a change made
        ''' through one is not seen through the others.
        ''' </summary>
        Private planeacionField As Planeacion
        
        Private nidField As System.Nullable(Of Long)
        
        Private nidmaniobristaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Free text; no allowed values are checked here, and the same tipoManiobra string appears
        ''' on most Planeacion* classes. Option Compare Text makes = and Like comparisons on strings
        ''' written in this file case-insensitive, though the code here makes none. Comparisons in
        ''' other files follow their own Option Compare.
        ''' </summary>
        Private tipoManiobraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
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
        ''' Only the numeric key is kept, unlike planeacion, so resolving it to a full record is
        ''' left to whatever code reads this row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmaniobrista() As System.Nullable(Of Long)
            Get
                Return Me.nidmaniobristaField
            End Get
            Set
                Me.nidmaniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' User record tied to one company through empresas. It holds its values as independent
    ''' properties, and no property is computed from another, so each must be set on its own before
    ''' the object is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Usuarios
        
        ''' <summary>
        ''' passwordhash sits beside this field. Nothing in this class derives one from the other or
        ''' checks that they agree; each is set and serialized independently as its own element.
        ''' </summary>
        Private passwordField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private passwordhashField As String
        
        Private apellidomatField As String
        
        ''' <summary>
        ''' Three states: no value, 0, or any other Long. A nil activo element on input leaves
        ''' HasValue False. A caller testing activo = 1 then gets Nothing rather than False in VB,
        ''' and an If statement treats that Nothing as False.
        ''' </summary>
        Private activoField As System.Nullable(Of Long)
        
        Private usuarioField As String
        
        Private nombreField As String
        
        ''' <summary>
        ''' Empresas is a class, so the setter stores a reference. Every user assigned the same
        ''' Empresas instance sees edits made through any of them, until a serialize-and-read round
        ''' trip gives each user its own copy.
        ''' </summary>
        Private empresasField As Empresas
        
        Private aceptadoField As System.Nullable(Of Long)
        
        Private emailField As String
        
        ''' <summary>
        ''' Long tops out at 9223372036854775807. An XML value above that fails to parse, and
        ''' Deserialize throws instead of wrapping around.
        ''' </summary>
        Private numerofolioField As System.Nullable(Of Long)
        
        Private apellidopatField As String
        
        Private cargoField As String
        
        Private cbajaField As String
        
        ''' <summary>
        ''' Held as text, so any characters, leading zeros and letters in the value pass through
        ''' unchanged.
        ''' </summary>
        Private numeroseriecertificadoField As String
        
        ''' <summary>
        ''' Numeric, so layout is lost: 00551234 reads back as 551234. A value containing inner
        ''' spaces or dashes, such as 0055-1234, cannot be parsed as Long and makes Deserialize
        ''' throw.
        ''' </summary>
        Private telefonoField As System.Nullable(Of Long)
        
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
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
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
        Public Property apellidomat() As String
            Get
                Return Me.apellidomatField
            End Get
            Set
                Me.apellidomatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property activo() As System.Nullable(Of Long)
            Get
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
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
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresas() As Empresas
            Get
                Return Me.empresasField
            End Get
            Set
                Me.empresasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aceptado() As System.Nullable(Of Long)
            Get
                Return Me.aceptadoField
            End Get
            Set
                Me.aceptadoField = value
            End Set
        End Property
        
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
        Public Property numerofolio() As System.Nullable(Of Long)
            Get
                Return Me.numerofolioField
            End Get
            Set
                Me.numerofolioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellidopat() As String
            Get
                Return Me.apellidopatField
            End Get
            Set
                Me.apellidopatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargo() As String
            Get
                Return Me.cargoField
            End Get
            Set
                Me.cargoField = value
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
        Public Property numeroseriecertificado() As String
            Get
                Return Me.numeroseriecertificadoField
            End Get
            Set
                Me.numeroseriecertificadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property telefono() As System.Nullable(Of Long)
            Get
                Return Me.telefonoField
            End Get
            Set
                Me.telefonoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Row of a planning that holds cantidad, capacidad and ganchos as whole numbers, peso as a
    ''' Double, keys for producto, puerto and area, the related Empresas, a text estado and the
    ''' planeacionContenedorImosList collection. None of its numbers are checked against one
    ''' another, so cantidad can exceed capacidad without any error here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionContenedores
        
        Private planeacionField As Planeacion
        
        Private nidField As System.Nullable(Of Long)
        
        Private capacidadField As System.Nullable(Of Long)
        
        Private nidproductoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A String here but a nullable Long on PlaneacionCargasuelta, so the same name carries
        ''' different XML types. A key such as A1 fits this field but not that one, and a numeric 7
        ''' read here stays the text "7".
        ''' </summary>
        Private nidareaField As String
        
        Private tipoManiobraField As String
        
        ''' <summary>
        ''' Whole numbers only here, while the cantidad on PlaneacionCargasuelta is a Double. A
        ''' value such as 2.5 sent for this element fails to parse and makes Deserialize throw.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        Private empresasField As Empresas
        
        ''' <summary>
        ''' Written through XmlConvert with invariant rules and round-trip precision. So 1250.5
        ''' appears as 1250.5 whatever the thread culture, and a value such as 0.1 is written with
        ''' enough digits to read back as the same Double.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)
        
        Private nidpuertoField As System.Nullable(Of Long)
        
        Private ganchosField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Another collection typed as list. If it holds PlaneacionContenedorImos rows whose
        ''' planeacionContenedores points back to this object, the graph loops and has to be broken
        ''' before writing.
        ''' </summary>
        Private planeacionContenedorImosListField As list
        
        ''' <summary>
        ''' Text, unlike the numeric estado on Empresas; no set of allowed states is enforced here.
        ''' </summary>
        Private estadoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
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
        Public Property capacidad() As System.Nullable(Of Long)
            Get
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidproducto() As System.Nullable(Of Long)
            Get
                Return Me.nidproductoField
            End Get
            Set
                Me.nidproductoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidarea() As String
            Get
                Return Me.nidareaField
            End Get
            Set
                Me.nidareaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the related company as a whole object, so writing this row nests the full Empresas
        ''' element, including its collections and whatever they hold.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresas() As Empresas
            Get
                Return Me.empresasField
            End Get
            Set
                Me.empresasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpuerto() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoField
            End Get
            Set
                Me.nidpuertoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ganchos() As System.Nullable(Of Long)
            Get
                Return Me.ganchosField
            End Get
            Set
                Me.ganchosField = value
            End Set
        End Property
        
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
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Child row of a PlaneacionContenedores that also keeps its own planeacion reference. The two
    ''' are set independently, so a row can name a Planeacion different from the one on its parent
    ''' PlaneacionContenedores. Code that needs them to agree must set both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionContenedorImos
        
        Private planeacionField As Planeacion
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' A Double, so a fractional value like 3.1 is kept as is, and a whole value such as 3 is
        ''' written as 3 without a decimal point. Comparing such values with = is exact, so a 3.1
        ''' produced by arithmetic may not equal a 3.1 read from XML.
        ''' </summary>
        Private nidimoField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Points to the parent row. It is set directly by callers or by XmlSerializer from a
        ''' nested element, and nothing here fills it in from the parent's collection.
        ''' </summary>
        Private planeacionContenedoresField As PlaneacionContenedores
        
        ''' <summary>
        ''' Same Double type and same lack of checks as nidimo; the two values are unrelated as far
        ''' as this class is concerned.
        ''' </summary>
        Private nidimodivisionField As System.Nullable(Of Double)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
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
        Public Property nidimo() As System.Nullable(Of Double)
            Get
                Return Me.nidimoField
            End Get
            Set
                Me.nidimoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionContenedores() As PlaneacionContenedores
            Get
                Return Me.planeacionContenedoresField
            End Get
            Set
                Me.planeacionContenedoresField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimodivision() As System.Nullable(Of Double)
            Get
                Return Me.nidimodivisionField
            End Get
            Set
                Me.nidimodivisionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Link row between a Planeacion and the key nidagAduanal, with a tipoManiobra tag. It has the
    ''' same shape as PlaneacionManiobristas and PlaneacionNavieras except for the key property's
    ''' name. Since that name is also the XML element name, XML for one of these types does not fill
    ''' the key of another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionAgenteaduanal
        
        Private planeacionField As Planeacion
        
        Private nidagAduanalField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private tipoManiobraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidagAduanal() As System.Nullable(Of Long)
            Get
                Return Me.nidagAduanalField
            End Get
            Set
                Me.nidagAduanalField = value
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
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Link row between a Planeacion and a company. Unlike the sibling link classes, which store a
    ''' numeric key, it holds the whole Empresas object, so writing it nests the company with all of
    ''' its own properties and collections.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionRecintos
        
        Private planeacionField As Planeacion
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The XML element is named empreas, exactly like the property, and renaming the property
        ''' changes the element. Input that carries a company under any other element name leaves
        ''' this property Nothing, because unknown elements are skipped on reading.
        ''' </summary>
        Private empreasField As Empresas
        
        Private tipoManiobraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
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
        Public Property empreas() As Empresas
            Get
                Return Me.empreasField
            End Get
            Set
                Me.empreasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Planning row that partly mirrors PlaneacionContenedores but uses different types for shared
    ''' names: cantidad is a Double here and a Long there, and nidarea is a Long here and a String
    ''' there. It also carries toneladas, nidembalaje, the related Empresas and the
    ''' planeacionCargasueltaImosList collection. No value is computed from another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionCargasuelta
        
        ''' <summary>
        ''' Converting this Double to a Long elsewhere in VB rounds half to even, so 2.5 becomes 2
        ''' and 3.5 becomes 4. Values beyond the Long range throw OverflowException on conversion.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Double)
        
        Private planeacionField As Planeacion
        
        Private empresasField As Empresas
        
        Private nidField As System.Nullable(Of Long)
        
        Private nidpuertoField As System.Nullable(Of Long)
        
        Private nidproductoField As System.Nullable(Of Long)
        
        Private nidembalajeField As System.Nullable(Of Long)
        
        Private ganchosField As System.Nullable(Of Long)
        
        Private nidareaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Kept apart from cantidad with no link between them, so a row can hold cantidad 10 with
        ''' toneladas Nothing or 0, and nothing here flags it.
        ''' </summary>
        Private toneladasField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Collection typed as list. When it holds PlaneacionCargasueltaImos rows whose
        ''' planeacionCargasuelta points back here, the same loop arises as with
        ''' PlaneacionContenedores and must be broken before writing.
        ''' </summary>
        Private planeacionCargasueltaImosListField As list
        
        Private tipoManiobraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Double)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresas() As Empresas
            Get
                Return Me.empresasField
            End Get
            Set
                Me.empresasField = value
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
        Public Property nidpuerto() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoField
            End Get
            Set
                Me.nidpuertoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidproducto() As System.Nullable(Of Long)
            Get
                Return Me.nidproductoField
            End Get
            Set
                Me.nidproductoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidembalaje() As System.Nullable(Of Long)
            Get
                Return Me.nidembalajeField
            End Get
            Set
                Me.nidembalajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ganchos() As System.Nullable(Of Long)
            Get
                Return Me.ganchosField
            End Get
            Set
                Me.ganchosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidarea() As System.Nullable(Of Long)
            Get
                Return Me.nidareaField
            End Get
            Set
                Me.nidareaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas() As System.Nullable(Of Double)
            Get
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Child row of a PlaneacionCargasuelta with the same property names and types as
    ''' PlaneacionContenedorImos except for the parent property. The two are not related by
    ''' inheritance or an interface, so code handling both has to branch on the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionCargasueltaImos
        
        Private planeacionField As Planeacion
        
        Private nidField As System.Nullable(Of Long)
        
        Private nidimoField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Parent reference, set independently of planeacion above. Nothing here checks that
        ''' planeacionCargasuelta.planeacion is the same object as planeacion.
        ''' </summary>
        Private planeacionCargasueltaField As PlaneacionCargasuelta
        
        Private nidimodivisionField As System.Nullable(Of Double)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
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
        Public Property nidimo() As System.Nullable(Of Double)
            Get
                Return Me.nidimoField
            End Get
            Set
                Me.nidimoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacionCargasuelta() As PlaneacionCargasuelta
            Get
                Return Me.planeacionCargasueltaField
            End Get
            Set
                Me.planeacionCargasueltaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimodivision() As System.Nullable(Of Double)
            Get
                Return Me.nidimodivisionField
            End Get
            Set
                Me.nidimodivisionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Role assignment for a company, holding both the Empresas object and a numeric nidempresa.
    ''' The two are stored separately, so nidempresa can differ from empresas.nid or empresas.sid.
    ''' It is the only class here without a nid property of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class EmpresaRoles
        
        Private empresasField As Empresas
        
        Private nidrolesempresaField As System.Nullable(Of Long)
        
        Private nidempresaField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresas() As Empresas
            Get
                Return Me.empresasField
            End Get
            Set
                Me.empresasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the key of the role is stored, not a role object, so no role data travels with this
        ''' row.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidrolesempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidrolesempresaField
            End Get
            Set
                Me.nidrolesempresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Link row between a Planeacion and a numeric nidnaviera, tagged with tipoManiobra; same
    ''' pattern as PlaneacionManiobristas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionNavieras
        
        Private planeacionField As Planeacion
        
        Private nidnavieraField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private tipoManiobraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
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
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Link row between a Planeacion and a numeric nidequipos, with a whole-number cantidad, a
    ''' tipoManiobra tag and free-text observaciones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionEquipos
        
        ''' <summary>
        ''' Long, unlike the Double cantidad on PlaneacionCargasuelta. XML such as 2.0 or 2.5 for
        ''' this element is not a valid Long and makes Deserialize throw, while 2 reads back as 2.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        Private planeacionField As Planeacion
        
        Private nidField As System.Nullable(Of Long)
        
        Private nidequiposField As System.Nullable(Of Long)
        
        Private tipoManiobraField As String
        
        ''' <summary>
        ''' No length limit is applied here. The string goes into the XML as element text, with
        ''' characters such as &lt; and &amp; escaped by the writer and restored on reading.
        ''' </summary>
        Private observacionesField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property planeacion() As Planeacion
            Get
                Return Me.planeacionField
            End Get
            Set
                Me.planeacionField = value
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
        Public Property nidequipos() As System.Nullable(Of Long)
            Get
                Return Me.nidequiposField
            End Get
            Set
                Me.nidequiposField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoManiobra() As String
            Get
                Return Me.tipoManiobraField
            End Get
            Set
                Me.tipoManiobraField = value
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
    End Class
    
End Namespace
