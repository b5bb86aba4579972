' Declares the data shapes that XmlSerializer reads and writes for an XML web service:
' ClsAvisoArribo with nullable numbers, strings and four child arrays, three small child record
' types, three pairs of argument and Response classes, and the PlaneacionVehiculos record. Every
' class is a passive holder whose public properties each read and write one private backing field,
' with no validation, defaults or logic, so every rule about content lies with the code that fills
' or reads these objects. Data moves through the serializer alone: each public property becomes an
' element with the property's name, in the namespace given by each class's XmlType attribute. The
' classes without a Response suffix carry call arguments in properties named by type and position.
' Each Response class wraps one result in an element called return.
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
    ''' XmlType puts every element of this class in the service namespace, so incoming elements in
    ''' any other namespace do not match a property and the serializer skips them.
    ''' DebuggerStepThrough makes the debugger step over the accessors. Serializable also allows
    ''' runtime serialization of the private fields. The only nested data are the four arrays of
    ''' child records; ClsAvisoArribo is also the type that AvisoArriboConsultaResponse returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class ClsAvisoArribo
        Inherits Object
        
        ''' <summary>
        ''' Nothing in the class initializes its fields. A new instance therefore starts with every
        ''' String and array as Nothing and every Nullable with HasValue False, and each of these
        ''' goes out as a nil element until it is set.
        ''' </summary>
        Private modifico_operacionesField As String
        
        ''' <summary>
        ''' Nullable(Of Double) keeps a missing number apart from zero: no value becomes a nil
        ''' element, while 0 becomes 0. Reading .Value while HasValue is False throws
        ''' InvalidOperationException, so readers should test HasValue or use GetValueOrDefault.
        ''' </summary>
        Private trbField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' This value is held as a String, not a Boolean, so whatever text arrives is kept as it is
        ''' and no true/false parsing happens here. Nothing and an empty string stay distinct on the
        ''' wire: the first is a nil element, the second an empty one.
        ''' </summary>
        Private noexistebuqueField As String
        
        Private tonelajeCabentField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Identifier-style fields use Nullable(Of Long). A value of 42 is written as 42, and no
        ''' value is written as nil rather than 0, so a zero id and a missing one can be told apart.
        ''' </summary>
        Private nidpaisDestinoField As System.Nullable(Of Long)
        
        Private facturarField As String
        
        ''' <summary>
        ''' nidempPilotos and nombrePilotos are stored separately; nothing here checks that the
        ''' number and the text refer to the same thing.
        ''' </summary>
        Private nidempPilotosField As System.Nullable(Of Long)
        
        Private nidpaisOrigenField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' fechaEtf, like fechaEta, is plain text, so it is neither parsed nor checked and keeps
        ''' the sender's format. Sorting or comparing these values as strings follows character
        ''' order, not date order.
        ''' </summary>
        Private fechaEtfField As String
        
        Private tonelajeImpoField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' Every Double field is written with invariant formatting, so a decimal point is always
        ''' used whatever the regional settings of the machine.
        ''' </summary>
        Private tonelajeCabsalField As System.Nullable(Of Double)
        
        Private nombrePilotosField As String
        
        Private cargaxdiaField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' The array fields hold the child records. Arrays are reference types, so the getter hands
        ''' out this same array, and changing an element through the returned reference changes this
        ''' record as well.
        ''' </summary>
        Private avisoArriboOperacionesField() As ClsAvisoArriboOperacion
        
        Private cargaimpoField As String
        
        Private modifico_navierasField As String
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' cargacabent, nidcargacabent and desccargacabent are three unrelated fields as far as
        ''' this class is concerned. Setting one leaves the other two as they were, and any
        ''' consistency between them is up to the caller. The same holds for the impo, expo and
        ''' cabsal groups.
        ''' </summary>
        Private desccargacabentField As String
        
        Private nidcargaexpoField As System.Nullable(Of Long)
        
        Private desccargaimpoField As String
        
        ''' <summary>
        ''' Free text with no length limit or trimming in this class. Any such limit must be
        ''' enforced by the code that sets the value.
        ''' </summary>
        Private observacionesField As String
        
        Private cargaexpoField As String
        
        ''' <summary>
        ''' motivoNocancelacion, motivocancelacion and seApruebaCancelacion are independent strings.
        ''' The class lets a record carry any mix of them at once and does not derive one from
        ''' another.
        ''' </summary>
        Private motivoNocancelacionField As String
        
        Private nidcargacabentField As System.Nullable(Of Long)
        
        Private niddocumentoField As System.Nullable(Of Long)
        
        Private mangaField As System.Nullable(Of Double)
        
        Private caladoField As System.Nullable(Of Double)
        
        Private nidcargacabsalField As System.Nullable(Of Long)
        
        Private nidpuertoDestinoField As System.Nullable(Of Long)
        
        Private nidbuqueField As System.Nullable(Of Long)
        
        Private desccargaexpoField As String
        
        Private fechaEtaField As String
        
        ''' <summary>
        ''' The array of ClsAvisoArriboManiobrista starts as Nothing, not empty, so code that loops
        ''' over it must check for Nothing first.
        ''' </summary>
        Private avisoArriboManiobristasField() As ClsAvisoArriboManiobrista
        
        Private nidpuertoOrigenField As System.Nullable(Of Long)
        
        Private descargaxdiaField As System.Nullable(Of Double)
        
        Private desccargacabsalField As String
        
        Private cargaxdiacabsalField As System.Nullable(Of Double)
        
        Private modifico_maniobristasField As String
        
        ''' <summary>
        ''' The value is any string; no fixed set of states is enforced here.
        ''' </summary>
        Private estadoDelBuqueField As String
        
        Private modifico_archivosField As String
        
        ''' <summary>
        ''' XmlSerializer maps the whole object graph when it is constructed, so ClsArchivos must
        ''' itself be serializable by it. Otherwise, creating a serializer for ClsAvisoArribo throws
        ''' InvalidOperationException.
        ''' </summary>
        Private avisoArriboArchivosField() As ClsArchivos
        
        Private cargacabentField As String
        
        Private nidviajeField As System.Nullable(Of Long)
        
        Private motivocancelacionField As String
        
        Private esloraField As System.Nullable(Of Double)
        
        Private letrallamadaField As String
        
        Private avisoArriboNavierasField() As ClsAvisoArriboNaviera
        
        Private seApruebaCancelacionField As String
        
        Private nombreBuqueField As String
        
        Private banderaField As String
        
        Private nidcargaimpoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' This field is a Nullable(Of Long), not a Boolean, so the element must hold an integer.
        ''' Incoming text such as true cannot be parsed as a Long and makes deserialization fail.
        ''' </summary>
        Private tieneManifiestoCargadoField As System.Nullable(Of Long)
        
        Private descargaxdiacabentField As System.Nullable(Of Double)
        
        Private trnField As System.Nullable(Of Double)
        
        Private mmsiField As String
        
        ''' <summary>
        ''' nidempRemolcador and nombreRemolcador form another id and name pair that is stored
        ''' without any cross-check, like the pilot pair above.
        ''' </summary>
        Private nidempRemolcadorField As System.Nullable(Of Long)
        
        Private cargacabsalField As String
        
        Private nombreRemolcadorField As String
        
        Private tonelajeExpoField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' IsNullable:=true means a Nothing value is written as an element carrying the xsi:nil
        ''' attribute rather than being left out, and an incoming nil element sets the property back
        ''' to Nothing. The element name is the property name exactly, underscore included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_operaciones() As String
            Get
                Return Me.modifico_operacionesField
            End Get
            Set
                Me.modifico_operacionesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: trb = 1500.5 is written as 1500.5. An empty trb element without the nil
        ''' attribute cannot be parsed into a Double and aborts deserialization of the whole object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trb() As System.Nullable(Of Double)
            Get
                Return Me.trbField
            End Get
            Set
                Me.trbField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property noexistebuque() As String
            Get
                Return Me.noexistebuqueField
            End Get
            Set
                Me.noexistebuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonelajeCabent() As System.Nullable(Of Double)
            Get
                Return Me.tonelajeCabentField
            End Get
            Set
                Me.tonelajeCabentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing clears HasValue. The value then goes out as nil, so the receiver sees
        ''' no value rather than 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpaisDestino() As System.Nullable(Of Long)
            Get
                Return Me.nidpaisDestinoField
            End Get
            Set
                Me.nidpaisDestinoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the text exactly as given, with no trimming or case folding, so values
        ''' that differ only in spaces or case stay different here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property facturar() As String
            Get
                Return Me.facturarField
            End Get
            Set
                Me.facturarField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempPilotos() As System.Nullable(Of Long)
            Get
                Return Me.nidempPilotosField
            End Get
            Set
                Me.nidempPilotosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpaisOrigen() As System.Nullable(Of Long)
            Get
                Return Me.nidpaisOrigenField
            End Get
            Set
                Me.nidpaisOrigenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Getter and setter only pass the text through. Any date check has to happen in the code
        ''' that sets or reads it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaEtf() As String
            Get
                Return Me.fechaEtfField
            End Get
            Set
                Me.fechaEtfField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonelajeImpo() As System.Nullable(Of Double)
            Get
                Return Me.tonelajeImpoField
            End Get
            Set
                Me.tonelajeImpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonelajeCabsal() As System.Nullable(Of Double)
            Get
                Return Me.tonelajeCabsalField
            End Get
            Set
                Me.tonelajeCabsalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrePilotos() As String
            Get
                Return Me.nombrePilotosField
            End Get
            Set
                Me.nombrePilotosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cargaxdia, descargaxdia and their cabsal and cabent variants are separate nullable
        ''' Doubles. None is computed from the others or from the tonnage fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargaxdia() As System.Nullable(Of Double)
            Get
                Return Me.cargaxdiaField
            End Get
            Set
                Me.cargaxdiaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Giving XmlElement an explicit name on an array makes the list flat: each item becomes
        ''' its own avisoArriboOperaciones element directly inside the parent, with no wrapping list
        ''' element. Three items produce three sibling elements. On read, all such elements are
        ''' collected into one array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avisoArriboOperaciones", IsNullable:=true)>  _
        Public Property avisoArriboOperaciones() As ClsAvisoArriboOperacion()
            Get
                Return Me.avisoArriboOperacionesField
            End Get
            Set
                Me.avisoArriboOperacionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargaimpo() As String
            Get
                Return Me.cargaimpoField
            End Get
            Set
                Me.cargaimpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_navieras() As String
            Get
                Return Me.modifico_navierasField
            End Get
            Set
                Me.modifico_navierasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here requires nid to be set, positive or unique. The child records hold their
        ''' own nidavisoarribo number rather than a reference to this object, so any link between
        ''' them is by value, and the class does not keep the two in step.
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
        Public Property desccargacabent() As String
            Get
                Return Me.desccargacabentField
            End Get
            Set
                Me.desccargacabentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidcargaexpo() As System.Nullable(Of Long)
            Get
                Return Me.nidcargaexpoField
            End Get
            Set
                Me.nidcargaexpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desccargaimpo() As String
            Get
                Return Me.desccargaimpoField
            End Get
            Set
                Me.desccargaimpoField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargaexpo() As String
            Get
                Return Me.cargaexpoField
            End Get
            Set
                Me.cargaexpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property motivoNocancelacion() As String
            Get
                Return Me.motivoNocancelacionField
            End Get
            Set
                Me.motivoNocancelacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidcargacabent() As System.Nullable(Of Long)
            Get
                Return Me.nidcargacabentField
            End Get
            Set
                Me.nidcargacabentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As System.Nullable(Of Long)
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' manga, calado and eslora are stored as given. No unit, range or sign check is applied.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property manga() As System.Nullable(Of Double)
            Get
                Return Me.mangaField
            End Get
            Set
                Me.mangaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As System.Nullable(Of Double)
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidcargacabsal() As System.Nullable(Of Long)
            Get
                Return Me.nidcargacabsalField
            End Get
            Set
                Me.nidcargacabsalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpuertoDestino() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoDestinoField
            End Get
            Set
                Me.nidpuertoDestinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuque() As System.Nullable(Of Long)
            Get
                Return Me.nidbuqueField
            End Get
            Set
                Me.nidbuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desccargaexpo() As String
            Get
                Return Me.desccargaexpoField
            End Get
            Set
                Me.desccargaexpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaEta() As String
            Get
                Return Me.fechaEtaField
            End Get
            Set
                Me.fechaEtaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This array has the same flat layout as avisoArriboOperaciones: each
        ''' ClsAvisoArriboManiobrista becomes a separate avisoArriboManiobristas element. A Nothing
        ''' array writes no elements at all, and a Nothing entry inside the array is written as a
        ''' nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avisoArriboManiobristas", IsNullable:=true)>  _
        Public Property avisoArriboManiobristas() As ClsAvisoArriboManiobrista()
            Get
                Return Me.avisoArriboManiobristasField
            End Get
            Set
                Me.avisoArriboManiobristasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpuertoOrigen() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoOrigenField
            End Get
            Set
                Me.nidpuertoOrigenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descargaxdia() As System.Nullable(Of Double)
            Get
                Return Me.descargaxdiaField
            End Get
            Set
                Me.descargaxdiaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desccargacabsal() As String
            Get
                Return Me.desccargacabsalField
            End Get
            Set
                Me.desccargacabsalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargaxdiacabsal() As System.Nullable(Of Double)
            Get
                Return Me.cargaxdiacabsalField
            End Get
            Set
                Me.cargaxdiacabsalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The modifico_ strings are independent of the arrays they are named after. Setting the
        ''' array does not update the string, and setting the string does not touch the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_maniobristas() As String
            Get
                Return Me.modifico_maniobristasField
            End Get
            Set
                Me.modifico_maniobristasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estadoDelBuque() As String
            Get
                Return Me.estadoDelBuqueField
            End Get
            Set
                Me.estadoDelBuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modifico_archivos() As String
            Get
                Return Me.modifico_archivosField
            End Get
            Set
                Me.modifico_archivosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This array uses the same flat repeated-element layout; the mapping of each item comes
        ''' from ClsArchivos.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avisoArriboArchivos", IsNullable:=true)>  _
        Public Property avisoArriboArchivos() As ClsArchivos()
            Get
                Return Me.avisoArriboArchivosField
            End Get
            Set
                Me.avisoArriboArchivosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargacabent() As String
            Get
                Return Me.cargacabentField
            End Get
            Set
                Me.cargacabentField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property motivocancelacion() As String
            Get
                Return Me.motivocancelacionField
            End Get
            Set
                Me.motivocancelacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As System.Nullable(Of Double)
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property letrallamada() As String
            Get
                Return Me.letrallamadaField
            End Get
            Set
                Me.letrallamadaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This array is also flat: each ClsAvisoArriboNaviera is written as its own
        ''' avisoArriboNavieras element, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avisoArriboNavieras", IsNullable:=true)>  _
        Public Property avisoArriboNavieras() As ClsAvisoArriboNaviera()
            Get
                Return Me.avisoArriboNavierasField
            End Get
            Set
                Me.avisoArriboNavierasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property seApruebaCancelacion() As String
            Get
                Return Me.seApruebaCancelacionField
            End Get
            Set
                Me.seApruebaCancelacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreBuque() As String
            Get
                Return Me.nombreBuqueField
            End Get
            Set
                Me.nombreBuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bandera() As String
            Get
                Return Me.banderaField
            End Get
            Set
                Me.banderaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidcargaimpo() As System.Nullable(Of Long)
            Get
                Return Me.nidcargaimpoField
            End Get
            Set
                Me.nidcargaimpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tieneManifiestoCargado() As System.Nullable(Of Long)
            Get
                Return Me.tieneManifiestoCargadoField
            End Get
            Set
                Me.tieneManifiestoCargadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descargaxdiacabent() As System.Nullable(Of Double)
            Get
                Return Me.descargaxdiacabentField
            End Get
            Set
                Me.descargaxdiacabentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trn() As System.Nullable(Of Double)
            Get
                Return Me.trnField
            End Get
            Set
                Me.trnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because mmsi is kept as a String, leading zeros survive: 012345 stays 012345, where a
        ''' numeric type would drop the zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mmsi() As String
            Get
                Return Me.mmsiField
            End Get
            Set
                Me.mmsiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempRemolcador() As System.Nullable(Of Long)
            Get
                Return Me.nidempRemolcadorField
            End Get
            Set
                Me.nidempRemolcadorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargacabsal() As String
            Get
                Return Me.cargacabsalField
            End Get
            Set
                Me.cargacabsalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreRemolcador() As String
            Get
                Return Me.nombreRemolcadorField
            End Get
            Set
                Me.nombreRemolcadorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonelajeExpo() As System.Nullable(Of Double)
            Get
                Return Me.tonelajeExpoField
            End Get
            Set
                Me.tonelajeExpoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ClsAvisoArriboOperacion is the item type of ClsAvisoArribo.avisoArriboOperaciones. Its three
    ''' properties are written inside each avisoArriboOperaciones element, in the same namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class ClsAvisoArriboOperacion
        Inherits Object
        
        Private nidbuqueoperacionField As System.Nullable(Of Long)
        
        Private nombreoperacionField As String
        
        ''' <summary>
        ''' The field holds a number only, with no reference to the parent ClsAvisoArribo. The child
        ''' therefore serializes without a back-reference cycle, and matching it to its parent is
        ''' left to the caller.
        ''' </summary>
        Private nidavisoarriboField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuqueoperacion() As System.Nullable(Of Long)
            Get
                Return Me.nidbuqueoperacionField
            End Get
            Set
                Me.nidbuqueoperacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreoperacion() As String
            Get
                Return Me.nombreoperacionField
            End Get
            Set
                Me.nombreoperacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidavisoarribo() As System.Nullable(Of Long)
            Get
                Return Me.nidavisoarriboField
            End Get
            Set
                Me.nidavisoarriboField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ClsAvisoArriboManiobrista is the item type of avisoArriboManiobristas. It has the same shape
    ''' as ClsAvisoArriboNaviera except for its name property, but the two are distinct types, so an
    ''' instance of one cannot be stored in the other's array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class ClsAvisoArriboManiobrista
        Inherits Object
        
        Private nombremaniobristaField As String
        
        ''' <summary>
        ''' nidempresa is paired with nombremaniobrista in one record, but nothing checks that the
        ''' number and the text agree.
        ''' </summary>
        Private nidempresaField As System.Nullable(Of Long)
        
        Private nidavisoarriboField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombremaniobrista() As String
            Get
                Return Me.nombremaniobristaField
            End Get
            Set
                Me.nombremaniobristaField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidavisoarribo() As System.Nullable(Of Long)
            Get
                Return Me.nidavisoarriboField
            End Get
            Set
                Me.nidavisoarriboField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' ClsAvisoArriboNaviera is the item type of avisoArriboNavieras. It holds a name, a nidempresa
    ''' and a nidavisoarribo, all nullable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class ClsAvisoArriboNaviera
        Inherits Object
        
        Private nombrenavieraField As String
        
        Private nidempresaField As System.Nullable(Of Long)
        
        Private nidavisoarriboField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrenaviera() As String
            Get
                Return Me.nombrenavieraField
            End Get
            Set
                Me.nombrenavieraField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidavisoarribo() As System.Nullable(Of Long)
            Get
                Return Me.nidavisoarriboField
            End Get
            Set
                Me.nidavisoarriboField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AvisoArriboConsultaResponse is named as the counterpart of AvisoArriboConsulta and carries a
    ''' single ClsAvisoArribo. When the return element arrives as nil, the property is Nothing, so
    ''' callers must check it before reading any field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class AvisoArriboConsultaResponse
        Inherits Object
        
        Private returnField As ClsAvisoArribo
        
        ''' <summary>
        ''' The square brackets escape the Visual Basic keyword Return so it can be used as a
        ''' property name; the element itself is written as plain return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsAvisoArribo
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AvisoArriboConsulta carries three string arguments identified only by position, String_1 to
    ''' String_3. Nothing here says what each one holds, so callers must fill them in the order the
    ''' service expects. An unset argument is sent as nil rather than omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class AvisoArriboConsulta
        Inherits Object
        
        Private string_1Field As String
        
        Private string_2Field As String
        
        Private string_3Field As String
        
        ''' <summary>
        ''' Element names come from the properties, not the fields, so this one is written as
        ''' String_1 with a capital S even though the backing field is string_1Field. Renaming the
        ''' property would change the element name.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set
                Me.string_2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_3() As String
            Get
                Return Me.string_3Field
            End Get
            Set
                Me.string_3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AduanaMultipleDocumentoResponse returns only a String under return, and this class does not
    ''' interpret its content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class AduanaMultipleDocumentoResponse
        Inherits Object
        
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
    ''' AduanaMultipleDocumento carries four positional arguments: a ClsAduanaMultiple, a String, a
    ''' ClsValidaUsuario and a ClsCifrado. Each object is written as a nested element whose inner
    ''' content follows that type's own mapping, and a Nothing argument goes out as nil.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class AduanaMultipleDocumento
        Inherits Object
        
        Private clsAduanaMultiple_1Field As ClsAduanaMultiple
        
        Private string_2Field As String
        
        ''' <summary>
        ''' ClsValidaUsuario and ClsCifrado also appear in AduanaMultipleConsulta, at positions 2
        ''' and 3 there instead of 3 and 4 here. The numeric suffix, and so the element name,
        ''' differs between the two classes for the same type.
        ''' </summary>
        Private clsValidaUsuario_3Field As ClsValidaUsuario
        
        Private clsCifrado_4Field As ClsCifrado
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsAduanaMultiple_1() As ClsAduanaMultiple
            Get
                Return Me.clsAduanaMultiple_1Field
            End Get
            Set
                Me.clsAduanaMultiple_1Field = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsValidaUsuario_3() As ClsValidaUsuario
            Get
                Return Me.clsValidaUsuario_3Field
            End Get
            Set
                Me.clsValidaUsuario_3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsCifrado_4() As ClsCifrado
            Get
                Return Me.clsCifrado_4Field
            End Get
            Set
                Me.clsCifrado_4Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AduanaMultipleConsultaResponse wraps one ClsDocumento under return; a nil element leaves the
    ''' property as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class AduanaMultipleConsultaResponse
        Inherits Object
        
        Private returnField As ClsDocumento
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsDocumento
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AduanaMultipleConsulta takes a nullable Long first, followed by the same two object types
    ''' that AduanaMultipleDocumento takes last.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class AduanaMultipleConsulta
        Inherits Object
        
        Private long_1Field As System.Nullable(Of Long)
        
        Private clsValidaUsuario_2Field As ClsValidaUsuario
        
        Private clsCifrado_3Field As ClsCifrado
        
        ''' <summary>
        ''' Example: Long_1 = 1024 writes 1024 inside a Long_1 element. Long_1 = Nothing writes an
        ''' empty Long_1 element with the nil attribute, not 0.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsValidaUsuario_2() As ClsValidaUsuario
            Get
                Return Me.clsValidaUsuario_2Field
            End Get
            Set
                Me.clsValidaUsuario_2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsCifrado_3() As ClsCifrado
            Get
                Return Me.clsCifrado_3Field
            End Get
            Set
                Me.clsCifrado_3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' PlaneacionVehiculos holds a Planeacion and an Empresas alongside nullable numbers and one
    ''' string. XmlSerializer keeps no object identity, so an instance referenced from two places is
    ''' written twice and read back as two separate objects, and a reference cycle through these
    ''' objects makes serialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/"),  _
     System.Serializable()>  _
    Public Class PlaneacionVehiculos
        Inherits Object
        
        Private nidmarcaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' cantidad and ganchos are nullable Longs with no range check, so zero or negative values
        ''' are stored as given.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        Private planeacionField As Planeacion
        
        Private empresasField As Empresas
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' peso is a Double written with invariant formatting, the same as the Double fields of
        ''' ClsAvisoArribo; no value goes out as nil, not as 0.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)
        
        Private nidpuertoField As System.Nullable(Of Long)
        
        Private nidproductoField As System.Nullable(Of Long)
        
        Private nidmodeloField As System.Nullable(Of Long)
        
        Private ganchosField As System.Nullable(Of Long)
        
        Private nidareaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' tipoManiobra is free text; no fixed list of values is enforced here.
        ''' </summary>
        Private tipoManiobraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmarca() As System.Nullable(Of Long)
            Get
                Return Me.nidmarcaField
            End Get
            Set
                Me.nidmarcaField = value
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
        ''' The whole Planeacion object is written as a nested planeacion element inside each
        ''' PlaneacionVehiculos, and a Nothing value goes out as nil.
        ''' </summary>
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
        
        ''' <summary>
        ''' This nid belongs to this record alone. Neither the class nor the serializer relates it
        ''' to nid on ClsAvisoArribo or to any id inside the nested objects.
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
        Public Property nidproducto() As System.Nullable(Of Long)
            Get
                Return Me.nidproductoField
            End Get
            Set
                Me.nidproductoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmodelo() As System.Nullable(Of Long)
            Get
                Return Me.nidmodeloField
            End Get
            Set
                Me.nidmodeloField = value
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
        
        ''' <summary>
        ''' This is the last property of the record; like the rest, it only stores and returns the
        ''' string it was given.
        ''' </summary>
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
    
End Namespace
