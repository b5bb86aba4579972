Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Catalogos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class AgenteAduanal
        
        ''' <summary>
        ''' One customs agent record in the catalogue exchange. XmlSerializer needs the implicit
        ''' public parameterless constructor, so declaring a constructor with parameters also
        ''' requires declaring an empty one. Every public read/write property becomes an element,
        ''' including any added in another part of this Partial class. Elements are written in
        ''' property declaration order, so moving a property changes the order sent.
        ''' </summary>
        Private ag_aduanalField As String
        
        ''' <summary>
        ''' Because the class is marked Serializable, formatters that work on fields record these
        ''' private field names. Renaming a field breaks data saved that way, even when the XML
        ''' output is unchanged.
        ''' </summary>
        Private nom_agenteField As String
        
        ''' <summary>
        ''' Like every field in these classes, this starts as Nothing, and no constructor or
        ''' initializer here gives it another value. A record built in code and serialized before
        ''' patente is set carries a nil patente element. A record produced by XmlSerializer holds
        ''' whatever the incoming message had for it.
        ''' </summary>
        Private patenteField As String
        
        Private rfcField As String
        
        Private responsableField As String
        
        Private representanteField As String
        
        ''' <summary>
        ''' With IsNullable:=true, a Nothing value is written as an empty element marked
        ''' xsi:nil="true" rather than being omitted. An empty string is written as a plain empty
        ''' element and reads back as "". The same rule holds for every property below that carries
        ''' this attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ag_aduanal() As String
            Get
                ' The getter returns the stored reference as it is, with no trimming, default or
                ' copy. After the service sends a nil ag_aduanal, this returns Nothing rather than
                ' an empty string. A caller that tests only for "" or calls a method such as Trim
                ' on the result gets a NullReferenceException for those records.
                Return Me.ag_aduanalField
            End Get
            Set
                ' Any string is accepted, including Nothing and text containing characters such as
                ' & or <. XmlSerializer escapes those characters when writing, so the value needs
                ' no encoding before it is assigned. No format or length check runs here, so
                ' whatever is assigned reaches the message unchanged.
                Me.ag_aduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nom_agente() As String
            Get
                Return Me.nom_agenteField
            End Get
            Set
                ' Assigning replaces the previous name outright. The class keeps no history and
                ' knows nothing of other records, so two AgenteAduanal objects with the same
                ' ag_aduanal and different names can both exist and both be sent.
                Me.nom_agenteField = value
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
                ' Returned exactly as stored, so letter case and surrounding spaces come from
                ' whoever set it. Used as a key in a Dictionary(Of String, ...) with the default
                ' comparer, "ABC" and "abc" are different keys. A Nothing value cannot be a key at
                ' all, since Add or the indexer throws ArgumentNullException.
                Return Me.rfcField
            End Get
            Set
                Me.rfcField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as Responsable with a capital R, taken from the property and not from the
        ''' lowercase field. Representante below works the same way. Changing the case of either
        ''' name changes the element the service sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Responsable() As String
            Get
                ' Nothing ties this value to Representante. Either, both or neither may be set,
                ' and neither is copied from the other when the record is built in code or read
                ' from a message.
                Return Me.responsableField
            End Get
            Set
                Me.responsableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Representante() As String
            Get
                Return Me.representanteField
            End Get
            Set
                Me.representanteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Programados
        
        ''' <summary>
        ''' One scheduled vessel record. Every value is a String, including sizes, tonnage, dates
        ''' and times such as eslora, calado, toneladas, feta and heta, and nothing here parses or
        ''' checks them; callers convert as needed. With Option Strict Off, assigning a number to
        ''' one of these properties still compiles and is converted implicitly to text. Many element
        ''' names match Fondeados, but the two are separate types and are not interchangeable for
        ''' XmlSerializer.
        ''' </summary>
        Private vidField As String
        
        ''' <summary>
        ''' feta and heta are kept in two separate fields with no shared logic. The class does not
        ''' join them into one value or check that both are set, so a record may carry one without
        ''' the other. A caller combining them must handle either being Nothing.
        ''' </summary>
        Private fetaField As String
        
        Private hetaField As String
        
        Private buqueField As String
        
        Private nombuqueField As String
        
        Private paisbuqueField As String
        
        Private registroField As String
        
        ''' <summary>
        ''' muelle, muelle_planeado and nidmuelle are three independent fields in this class.
        ''' Setting one does not update the others and nothing compares them, so a single record may
        ''' carry values that disagree.
        ''' </summary>
        Private muelleField As String
        
        Private esloraField As String
        
        Private caladoField As String
        
        Private dcField As String
        
        Private descripcargaField As String
        
        Private toneladasField As String
        
        Private origendestinoField As String
        
        Private nommaniobristaField As String
        
        Private navieraField As String
        
        Private nomnavieraField As String
        
        Private fetfField As String
        
        Private hetfField As String
        
        Private ffondeoField As String
        
        Private hfondeoField As String
        
        Private fatraqueField As String
        
        Private hatraqueField As String
        
        Private mangaField As String
        
        Private turnosField As String
        
        Private horasoperadasField As String
        
        Private terminoField As String
        
        Private productividad_cargaField As String
        
        Private productividad_vehiculoField As String
        
        Private productividad_contenedorField As String
        
        Private muelle_planeadoField As String
        
        Private nidmuelleField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                ' vid is plain text with no uniqueness rule here. A list of Programados may hold
                ' two records with the same vid, and nothing in this class merges or rejects them.
                ' Code that indexes records by vid has to decide what a repeated or Nothing vid
                ' means before adding it to a keyed collection.
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property feta() As String
            Get
                Return Me.fetaField
            End Get
            Set
                Me.fetaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property heta() As String
            Get
                Return Me.hetaField
            End Get
            Set
                Me.hetaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                ' buque and nombuque are stored independently, so changing one leaves the other as
                ' it was. The class has no lookup that keeps the two in step.
                Me.buqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombuque() As String
            Get
                Return Me.nombuqueField
            End Get
            Set
                Me.nombuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisbuque() As String
            Get
                Return Me.paisbuqueField
            End Get
            Set
                Me.paisbuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registro() As String
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As String
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As String
            Get
                ' Turning this text into a number depends on culture unless one is given. Under a
                ' culture whose decimal separator is a comma, Decimal.Parse does not read "120.5"
                ' as 120.5. Passing CultureInfo.InvariantCulture keeps the result the same on
                ' every machine when the text uses a dot.
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dc() As String
            Get
                Return Me.dcField
            End Get
            Set
                Me.dcField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcarga() As String
            Get
                Return Me.descripcargaField
            End Get
            Set
                Me.descripcargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas() As String
            Get
                ' Because the getter returns text, adding two values with + concatenates them
                ' under Visual Basic string rules. For example, "1500" + "250" yields "1500250",
                ' not 1750. Convert each value first, for example with Decimal.TryParse, and
                ' decide what Nothing, empty or non-numeric text should mean.
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property origendestino() As String
            Get
                Return Me.origendestinoField
            End Get
            Set
                Me.origendestinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nommaniobrista() As String
            Get
                Return Me.nommaniobristaField
            End Get
            Set
                Me.nommaniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                ' naviera and nomnaviera are separate strings, and nothing here looks one up from
                ' the other. Updating one leaves the pair inconsistent until the other is set too.
                Me.navieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomnaviera() As String
            Get
                Return Me.nomnavieraField
            End Get
            Set
                Me.nomnavieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fetf() As String
            Get
                ' Since these values are text, sorting records by them as strings gives the order
                ' of the underlying values only when every value has the same fixed-width,
                ' zero-padded layout. Nothing in this class enforces any layout, so parse before
                ' comparing.
                Return Me.fetfField
            End Get
            Set
                Me.fetfField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hetf() As String
            Get
                Return Me.hetfField
            End Get
            Set
                Me.hetfField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ffondeo() As String
            Get
                ' ffondeo with hfondeo, fatraque with hatraque, and fetf with hetf follow the same
                ' pattern as feta and heta. Each pair is two strings, and nothing checks that both
                ' are present or that one pair comes before another.
                Return Me.ffondeoField
            End Get
            Set
                Me.ffondeoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hfondeo() As String
            Get
                Return Me.hfondeoField
            End Get
            Set
                Me.hfondeoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fatraque() As String
            Get
                Return Me.fatraqueField
            End Get
            Set
                Me.fatraqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hatraque() As String
            Get
                Return Me.hatraqueField
            End Get
            Set
                Me.hatraqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property manga() As String
            Get
                ' manga, eslora and calado are independent text values. No relation or limit
                ' between them is enforced here; any such check belongs to the caller after
                ' conversion.
                Return Me.mangaField
            End Get
            Set
                Me.mangaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property turnos() As String
            Get
                ' Comparing two of these values with < or > compares text, not numbers. For
                ' example, "9" > "10" is True because the first characters differ and "9" sorts
                ' after "1". Sorting records by turnos therefore needs a numeric conversion first.
                Return Me.turnosField
            End Get
            Set
                Me.turnosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property and termino below are the only ones in Programados without IsNullable.
        ''' When either is Nothing, XmlSerializer leaves its element out of the message entirely
        ''' instead of sending xsi:nil. On reading, a missing element leaves the property Nothing,
        ''' so the receiver cannot tell an unset value from an omitted one. Adding the attribute
        ''' would change the XML this class produces.
        ''' </summary>
        Public Property horasoperadas() As String
            Get
                Return Me.horasoperadasField
            End Get
            Set
                Me.horasoperadasField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like horasoperadas, this has no IsNullable, so Nothing means no element at all. An empty
        ''' string is still sent as an empty element and reads back as "", not Nothing.
        ''' </summary>
        Public Property termino() As String
            Get
                Return Me.terminoField
            End Get
            Set
                Me.terminoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad_carga() As String
            Get
                ' The three productividad values are separate strings. None is computed here from
                ' turnos, horasoperadas or any other property, so a caller that derives one must
                ' write the result back itself. The record does not notice if the figures
                ' disagree.
                Return Me.productividad_cargaField
            End Get
            Set
                Me.productividad_cargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad_vehiculo() As String
            Get
                Return Me.productividad_vehiculoField
            End Get
            Set
                Me.productividad_vehiculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad_contenedor() As String
            Get
                Return Me.productividad_contenedorField
            End Get
            Set
                Me.productividad_contenedorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle_planeado() As String
            Get
                Return Me.muelle_planeadoField
            End Get
            Set
                Me.muelle_planeadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmuelle() As String
            Get
                Return Me.nidmuelleField
            End Get
            Set
                Me.nidmuelleField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Fondeados
        
        ''' <summary>
        ''' One anchored vessel record. It shares its first seventeen element names and ffondeo and
        ''' hfondeo with Programados, and adds causa, tmanifiesto and tplaneacion. All values are
        ''' strings; nothing here is validated, converted or required, and a Nothing property is
        ''' sent as nil.
        ''' </summary>
        Private vidField As String
        
        ''' <summary>
        ''' Fondeados keeps its own copies of these fields, and a Programados instance cannot be
        ''' cast or assigned to a Fondeados variable. Turning one into the other means copying each
        ''' shared property by hand. Programados values such as fetf, hetf, fatraque and manga have
        ''' no property here to receive them.
        ''' </summary>
        Private fetaField As String
        
        Private hetaField As String
        
        Private buqueField As String
        
        Private nombuqueField As String
        
        Private paisbuqueField As String
        
        Private registroField As String
        
        Private muelleField As String
        
        Private esloraField As String
        
        Private caladoField As String
        
        Private dcField As String
        
        Private descripcargaField As String
        
        Private toneladasField As String
        
        Private origendestinoField As String
        
        Private nommaniobristaField As String
        
        Private navieraField As String
        
        Private nomnavieraField As String
        
        Private ffondeoField As String
        
        Private hfondeoField As String
        
        Private causaField As String
        
        Private tmanifiestoField As String
        
        Private tplaneacionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                ' vid has the same element name here as in Programados and Atracados, yet the
                ' three vid properties belong to unrelated classes. A vid from one record type
                ' matches another only if code compares the strings, which nothing here does.
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property feta() As String
            Get
                Return Me.fetaField
            End Get
            Set
                Me.fetaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property heta() As String
            Get
                Return Me.hetaField
            End Get
            Set
                Me.hetaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombuque() As String
            Get
                Return Me.nombuqueField
            End Get
            Set
                Me.nombuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisbuque() As String
            Get
                Return Me.paisbuqueField
            End Get
            Set
                Me.paisbuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registro() As String
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As String
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As String
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dc() As String
            Get
                Return Me.dcField
            End Get
            Set
                Me.dcField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcarga() As String
            Get
                Return Me.descripcargaField
            End Get
            Set
                Me.descripcargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas() As String
            Get
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property origendestino() As String
            Get
                Return Me.origendestinoField
            End Get
            Set
                Me.origendestinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nommaniobrista() As String
            Get
                Return Me.nommaniobristaField
            End Get
            Set
                Me.nommaniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomnaviera() As String
            Get
                Return Me.nomnavieraField
            End Get
            Set
                Me.nomnavieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ffondeo() As String
            Get
                ' ffondeo has the same element name as Programados.ffondeo and Atracados.ffondeo,
                ' but each object stores its own value. Setting it on one record changes no other
                ' record.
                Return Me.ffondeoField
            End Get
            Set
                Me.ffondeoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hfondeo() As String
            Get
                ' Atracados carries ffondeo but no hfondeo, so copying a Fondeados record into
                ' Atracados leaves this value with nowhere to go.
                Return Me.hfondeoField
            End Get
            Set
                Me.hfondeoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property causa() As String
            Get
                ' Among the vessel classes here, causa, tmanifiesto and tplaneacion exist only in
                ' Fondeados. A Programados or Atracados record has no property for them, so
                ' copying from Fondeados to either of those classes drops these three values.
                Return Me.causaField
            End Get
            Set
                Me.causaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tmanifiesto() As String
            Get
                Return Me.tmanifiestoField
            End Get
            Set
                Me.tmanifiestoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tplaneacion() As String
            Get
                ' tplaneacion, like tmanifiesto, is stored as text and nothing parses it. A caller
                ' that needs a number or date from it converts it and handles Nothing from a nil
                ' element first.
                Return Me.tplaneacionField
            End Get
            Set
                Me.tplaneacionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Atracados
        
        ''' <summary>
        ''' One berthed vessel record. Its element names differ from Programados and Fondeados for
        ''' related fields: tons rather than toneladas, bandera and nompais rather than paisbuque,
        ''' muellepro rather than muelle, and DC and Maniobrista in capitals. Copying between these
        ''' classes must be done field by field, not by matching names.
        ''' </summary>
        Private vidField As String
        
        ''' <summary>
        ''' Atracados has ffondeo and fatraque but no hfondeo, hatraque, feta or heta. It also has a
        ''' single etf where Programados has the fetf and hetf pair, so copying between the two
        ''' classes cannot be a one-to-one mapping.
        ''' </summary>
        Private buqueField As String
        
        Private nombuqueField As String
        
        Private muelleproField As String
        
        Private ffondeoField As String
        
        Private fatraqueField As String
        
        Private banderaField As String
        
        Private nompaisField As String
        
        Private esloraField As String
        
        Private caladoField As String
        
        Private descripcargaField As String
        
        Private tonsField As String
        
        ''' <summary>
        ''' Atracados carries two elements, paisorigen and paisdestino, where Programados and
        ''' Fondeados carry one origendestino. Nothing here splits one value into two or joins two
        ''' into one; that choice is left to whoever copies the data.
        ''' </summary>
        Private paisorigenField As String
        
        Private paisdestinoField As String
        
        Private navieraField As String
        
        Private registroField As String
        
        Private enmiendaField As String
        
        Private mangaField As String
        
        Private etfField As String
        
        ''' <summary>
        ''' The field keeps the lowercase name dcField, but the property and element below are DC.
        ''' Code that relies on the binary field form and code that relies on the XML form will see
        ''' different names.
        ''' </summary>
        Private dcField As String
        
        Private maniobristaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                ' Returned as stored. An Atracados and a Programados record with the same vid text
                ' are still separate objects, and a change made to one is not seen in the other.
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombuque() As String
            Get
                Return Me.nombuqueField
            End Get
            Set
                Me.nombuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muellepro() As String
            Get
                ' Atracados has no muelle element, so a reader of this record that looks for
                ' muelle finds nothing. The value arrives only under muellepro.
                Return Me.muelleproField
            End Get
            Set
                Me.muelleproField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ffondeo() As String
            Get
                Return Me.ffondeoField
            End Get
            Set
                Me.ffondeoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fatraque() As String
            Get
                Return Me.fatraqueField
            End Get
            Set
                Me.fatraqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bandera() As String
            Get
                ' bandera and nompais are stored separately, and nothing derives either one from
                ' the other. A record may hold both, one, or neither, and they are not checked
                ' against each other.
                Return Me.banderaField
            End Get
            Set
                Me.banderaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nompais() As String
            Get
                Return Me.nompaisField
            End Get
            Set
                Me.nompaisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As String
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcarga() As String
            Get
                Return Me.descripcargaField
            End Get
            Set
                Me.descripcargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tons() As String
            Get
                ' tons is text, like toneladas in the other vessel classes, so copying toneladas
                ' into tons is a plain string assignment. Adding tonnages still needs conversion
                ' first, since + on two strings joins them instead of summing.
                Return Me.tonsField
            End Get
            Set
                Me.tonsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisorigen() As String
            Get
                Return Me.paisorigenField
            End Get
            Set
                Me.paisorigenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisdestino() As String
            Get
                Return Me.paisdestinoField
            End Get
            Set
                Me.paisdestinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registro() As String
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property enmienda() As String
            Get
                Return Me.enmiendaField
            End Get
            Set
                Me.enmiendaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property manga() As String
            Get
                Return Me.mangaField
            End Get
            Set
                Me.mangaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etf() As String
            Get
                ' etf is a single string and nothing here splits it into parts or checks its
                ' layout. Code that compares it with the separate pairs of Programados must parse
                ' both sides into a common form.
                Return Me.etfField
            End Get
            Set
                Me.etfField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The XML element name comes from the property name, so this is written and read as DC in
        ''' capitals, while Programados and Fondeados use dc. XML names are case sensitive. Renaming
        ''' the property, even only its case, breaks matching with the service, and code that copies
        ''' values between these classes by name must allow for the difference.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DC() As String
            Get
                Return Me.dcField
            End Get
            Set
                ' Writes the lowercase dcField. A Programados.dc or Fondeados.dc value copied here
                ' keeps its text unchanged.
                Me.dcField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as Maniobrista with a capital M. Programados and Fondeados carry a
        ''' differently named element, nommaniobrista, so the two cannot be mapped onto each other
        ''' by name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Maniobrista() As String
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Transportes
        
        ''' <summary>
        ''' One transport unit record. sid, nidempresa and nidtransporte are all strings, so an
        ''' empty or non-numeric value passes through unchanged; callers that need numbers must
        ''' convert and handle failures themselves.
        ''' </summary>
        Private sidField As String
        
        ''' <summary>
        ''' identificador, numeroeconomico and placa are separate strings with no uniqueness check.
        ''' Two Transportes records may share any of them, and nothing here detects the repeat.
        ''' </summary>
        Private identificadorField As String
        
        Private nidempresaField As String
        
        Private nombre_empresaField As String
        
        Private numeroeconomicoField As String
        
        Private colorField As String
        
        Private nidtransporteField As String
        
        Private conductorField As String
        
        Private placaField As String
        
        Private modeloField As String
        
        Private marcaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sid() As String
            Get
                ' Integer.TryParse gives False and a result of 0 for Nothing, "" or non-numeric
                ' text, and "42" gives True and 42. Code that ignores the Boolean result cannot
                ' tell a failed parse from a real zero, while Integer.Parse throws instead on
                ' those inputs.
                Return Me.sidField
            End Get
            Set
                Me.sidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property identificador() As String
            Get
                Return Me.identificadorField
            End Get
            Set
                Me.identificadorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                ' Keeping the value as text preserves leading zeros. For example, "007" converted
                ' to Integer becomes 7 and is written back as "7", so a round trip through a
                ' number changes the string that is sent.
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_empresa() As String
            Get
                ' nombre_empresa is not looked up from nidempresa. It is whatever was assigned or
                ' received, so the two may disagree if only one of them is updated.
                Return Me.nombre_empresaField
            End Get
            Set
                Me.nombre_empresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroeconomico() As String
            Get
                Return Me.numeroeconomicoField
            End Get
            Set
                Me.numeroeconomicoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property color() As String
            Get
                Return Me.colorField
            End Get
            Set
                Me.colorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtransporte() As String
            Get
                Return Me.nidtransporteField
            End Get
            Set
                Me.nidtransporteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property conductor() As String
            Get
                Return Me.conductorField
            End Get
            Set
                Me.conductorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property placa() As String
            Get
                ' Stored exactly as assigned, including case and any surrounding spaces. With the
                ' default string comparer, a Dictionary treats "ABC 123" and "abc 123" as
                ' different keys.
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                ' Any text is accepted. An empty string is written as an empty modelo element, not
                ' as nil, and reads back as "".
                Me.modeloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class TiposMov
        
        ''' <summary>
        ''' A movement type entry, made of a code and its description, both nullable strings.
        ''' </summary>
        Private tipo_movField As String
        
        Private desc_movField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_mov() As String
            Get
                ' A List of TiposMov can hold the same tipo_mov twice, since nothing here enforces
                ' uniqueness. Loading the list into a Dictionary keyed on tipo_mov throws
                ' ArgumentException on Add for a repeated code and ArgumentNullException for a
                ' Nothing code.
                Return Me.tipo_movField
            End Get
            Set
                Me.tipo_movField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_mov() As String
            Get
                ' An empty description and a nil one read back differently here, as "" and
                ' Nothing, so code that displays or compares desc_mov must handle both.
                Return Me.desc_movField
            End Get
            Set
                Me.desc_movField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class TipoContenedor
        
        ''' <summary>
        ''' A container type entry. tara and capacidad are strings and are neither parsed nor
        ''' checked here, so callers must convert them and handle Nothing, nil and empty values
        ''' before doing arithmetic.
        ''' </summary>
        Private tipocontField As String
        
        Private desctipocontField As String
        
        ''' <summary>
        ''' tipocontm3 and desctipocontm3 are stored separately from tipocont and desctipocont.
        ''' Setting one pair leaves the other unchanged, and nothing checks that they describe the
        ''' same container.
        ''' </summary>
        Private tipocontm3Field As String
        
        Private desctipocontm3Field As String
        
        Private taraField As String
        
        Private capacidadField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocont() As String
            Get
                Return Me.tipocontField
            End Get
            Set
                Me.tipocontField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desctipocont() As String
            Get
                Return Me.desctipocontField
            End Get
            Set
                Me.desctipocontField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocontm3() As String
            Get
                Return Me.tipocontm3Field
            End Get
            Set
                Me.tipocontm3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desctipocontm3() As String
            Get
                Return Me.desctipocontm3Field
            End Get
            Set
                Me.desctipocontm3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tara() As String
            Get
                ' Under Option Strict Off, arithmetic on these strings behaves differently by
                ' operator. For example, "30480" - "2200" converts both values to Double and gives
                ' 28280, while "30480" + "2200" concatenates to "304802200". Explicit conversion
                ' avoids depending on which operator is used.
                Return Me.taraField
            End Get
            Set
                Me.taraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property capacidad() As String
            Get
                ' An implicit numeric conversion of "" throws InvalidCastException, so a capacidad
                ' that arrives as an empty element breaks code such as capacidad - tara. Test for
                ' Nothing and "" first.
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class TipoCarga
        
        ''' <summary>
        ''' A cargo type entry, with its code, description, classification key and classification
        ''' text. All values are nullable strings.
        ''' </summary>
        Private tipocargaField As String
        
        Private desctipocargaField As String
        
        ''' <summary>
        ''' cveclasificacion and clasificacion are independent strings. Nothing here checks that the
        ''' text matches the key, so a record may carry one updated and the other stale.
        ''' </summary>
        Private cveclasificacionField As String
        
        Private clasificacionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocarga() As String
            Get
                ' tipocarga is returned as received, with no trimming, so a code with trailing
                ' spaces does not equal the same code without them in a string comparison.
                Return Me.tipocargaField
            End Get
            Set
                Me.tipocargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desctipocarga() As String
            Get
                Return Me.desctipocargaField
            End Get
            Set
                Me.desctipocargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveclasificacion() As String
            Get
                Return Me.cveclasificacionField
            End Get
            Set
                Me.cveclasificacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property clasificacion() As String
            Get
                Return Me.clasificacionField
            End Get
            Set
                Me.clasificacionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class TipoDocumento
        
        ''' <summary>
        ''' TipoDocumento's properties carry no XmlElement attribute, so any property left as
        ''' Nothing is dropped from the XML rather than sent as nil. Rol, Remolcador, Regimen and
        ''' Recintos behave the same way. Code that reads these records must treat a missing value
        ''' and Nothing alike.
        ''' </summary>
        Private nidField As String
        
        Private nombreField As String
        
        Private codigoField As String
        
        Private cbajaField As String
        
        Public Property nid() As String
            Get
                ' Leaving out the attribute does not stop serialization. XmlSerializer still
                ' writes each public read/write property as an element named after it; only the
                ' handling of Nothing differs from the IsNullable classes.
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        Public Property cbaja() As String
            Get
                ' cbaja is plain text and nothing here reads its value. Any convention a record
                ' follows through cbaja has to be applied by the calling code.
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class TipoArticulo
        
        ''' <summary>
        ''' An article type entry. tipo_maniobra is an ordinary string element; nothing here ties
        ''' its value to any other catalogue.
        ''' </summary>
        Private articuloField As String
        
        Private nombreField As String
        
        Private descripcionField As String
        
        Private tipo_maniobraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property articulo() As String
            Get
                Return Me.articuloField
            End Get
            Set
                Me.articuloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                ' nombre here has IsNullable, while TipoDocumento.nombre and Rol.nombre do not.
                ' For a Nothing value, the same element name is therefore sent as nil from this
                ' class and omitted from those two.
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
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
        Public Property tipo_maniobra() As String
            Get
                Return Me.tipo_maniobraField
            End Get
            Set
                Me.tipo_maniobraField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Sucesos
        
        ''' <summary>
        ''' An event entry. Demora and Deducible are strings like every other value, so any flag or
        ''' number they carry has to be interpreted by the caller.
        ''' </summary>
        Private demoraField As String
        
        ''' <summary>
        ''' Suceso and DescSuceso are separate fields, and nothing here fills the description from
        ''' the code or checks that they belong together.
        ''' </summary>
        Private sucesoField As String
        
        Private descSucesoField As String
        
        Private deducibleField As String
        
        ''' <summary>
        ''' Sucesos properties are all capitalized (Demora, Suceso, DescSuceso, Deducible), so those
        ''' are the element names on the wire even though the fields start in lowercase. Keep the
        ''' case exactly as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Demora() As String
            Get
                ' Demora is returned as text, so a test such as Demora = "1" compares strings, and
                ' "1", " 1" and "01" are different values. In Visual Basic, a Nothing string
                ' compared with = to "" is True, so such a test cannot tell nil from empty.
                Return Me.demoraField
            End Get
            Set
                Me.demoraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Suceso() As String
            Get
                Return Me.sucesoField
            End Get
            Set
                Me.sucesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DescSuceso() As String
            Get
                Return Me.descSucesoField
            End Get
            Set
                Me.descSucesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Deducible() As String
            Get
                ' Converting Deducible with CBool or CDec under Option Strict Off throws
                ' InvalidCastException for text the conversion cannot read, such as an empty
                ' string. Check the value before converting it.
                Return Me.deducibleField
            End Get
            Set
                Me.deducibleField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Rol
        
        ''' <summary>
        ''' A role entry without IsNullable, so a role whose cbaja is Nothing is sent with no cbaja
        ''' element at all.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' nombre and cbaja are independent of nid. A Rol with a repeated nid is not detected here,
        ''' and updating nombre leaves nid and cbaja untouched.
        ''' </summary>
        Private nombreField As String
        
        Private cbajaField As String
        
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property cbaja() As String
            Get
                ' A cbaja of Nothing leaves no element, while "" produces an empty element that
                ' reads back as "". A caller choosing between the two controls whether the
                ' receiver sees the element at all.
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Remolcador
        
        ''' <summary>
        ''' A tugboat entry. Its property remolcador shares the class's name apart from case, which
        ''' Visual Basic allows, and the element is written as remolcador. A Nothing value is
        ''' omitted.
        ''' </summary>
        Private remolcadorField As String
        
        Private nomremolcadorField As String
        
        Public Property remolcador() As String
            Get
                ' Because Visual Basic names ignore case, inside this class an unqualified
                ' Remolcador or remolcador resolves to this property rather than to the type. Code
                ' added in another part of the class that needs the type must qualify it with the
                ' namespace.
                Return Me.remolcadorField
            End Get
            Set
                Me.remolcadorField = value
            End Set
        End Property
        
        Public Property nomremolcador() As String
            Get
                Return Me.nomremolcadorField
            End Get
            Set
                ' nomremolcador is stored without any link to remolcador, so changing one does not
                ' change the other.
                Me.nomremolcadorField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Regimen
        
        ''' <summary>
        ''' A customs regime entry, with a key and a description. Neither property has IsNullable,
        ''' so a Nothing value drops its element.
        ''' </summary>
        Private claveField As String
        
        Private descripcionField As String
        
        Public Property clave() As String
            Get
                Return Me.claveField
            End Get
            Set
                ' clave here and clave in Recintos are properties of unrelated types. Sharing an
                ' element name does not let a Regimen be read as a Recintos or the reverse.
                Me.claveField = value
            End Set
        End Property
        
        Public Property descripcion() As String
            Get
                ' Regimen.descripcion lacks IsNullable, while TipoArticulo.descripcion has it. A
                ' Nothing descripcion is therefore dropped here but sent as nil there.
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Recintos
        
        ''' <summary>
        ''' A bonded premises entry with a key, an acronym and a company name. Nothing values are
        ''' left out of the XML rather than sent as nil.
        ''' </summary>
        Private claveField As String
        
        ''' <summary>
        ''' acronimo and razonsocial are stored separately from clave. Nothing enforces a unique
        ''' clave or keeps the names consistent across records.
        ''' </summary>
        Private acronimoField As String
        
        Private razonsocialField As String
        
        Public Property clave() As String
            Get
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        Public Property acronimo() As String
            Get
                Return Me.acronimoField
            End Get
            Set
                Me.acronimoField = value
            End Set
        End Property
        
        Public Property razonsocial() As String
            Get
                ' Returned as stored. When a message has no razonsocial element, this stays
                ' Nothing, so display or comparison code must handle Nothing as well as "".
                Return Me.razonsocialField
            End Get
            Set
                Me.razonsocialField = value
            End Set
        End Property
    End Class
End Namespace
