' Defines the data records that XmlSerializer writes and reads as XML for a web service: an
' AvisoArribo record that holds Operaciones, Maniobrista and Anexos arrays, plus the flat records
' Registro_Vins, Detalle_Solicitud_Entrada, Encabezado_Solicitud_Entrada and Sel_Muellaje. Every
' class is a passive holder of String properties over private fields. No code here validates,
' parses, trims or cross-checks a value, so numbers, dates and flags go in and out as exactly the
' text a caller set. On output each public property becomes an element named after it, in the
' namespace from the class's XmlType attribute. On input the serializer builds each object through
' its public parameterless constructor and then fills it through the setters, so the order in
' which callers set properties does not matter.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Control

    ''' <summary>
    ''' AvisoArribo is the only class in this file that nests other types: it has twenty-eight
    ''' String properties and three array properties. Because no property sets ElementName, each XML
    ''' element name is the property identifier itself, and XmlSerializer matches names
    ''' case-sensitively. Renaming or recasing any property therefore changes the wire format and
    ''' stops incoming data from filling it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")> _
    Public Class AvisoArribo

        ''' <summary>
        ''' XmlSerializer reads only public properties, so these private fields never appear in the
        ''' XML. The Serializable attribute does make runtime formatters store these fields by name,
        ''' though, so renaming a field affects binary-stored data but leaves the XML unchanged.
        ''' </summary>
        Private nidField As String

        Private nidbuqueField As String

        Private banderaField As String

        Private letrallamadaField As String

        Private trbField As String

        Private esloraField As String

        Private caladoField As String

        Private mangaField As String

        Private trnField As String

        ''' <summary>
        ''' The date is held as free text and no format is imposed here. A value such as "abc" is
        ''' stored and serialized unchanged, so any date check or conversion belongs to the caller.
        ''' </summary>
        Private fechaetaField As String

        Private nidcargaimpoField As String

        Private nidcargaexpoField As String

        Private desccargaexpoField As String

        Private desccargaimpoField As String

        ''' <summary>
        ''' Tonnage is kept as text. If caller code adds two of these values with +, the strings are
        ''' concatenated: "1000" + "250" gives "1000250", not 1250. Convert both values to numbers
        ''' before doing arithmetic.
        ''' </summary>
        Private tonelaje_expoField As String

        Private tonelaje_impoField As String

        Private nidpais_origenField As String

        Private nidpais_destinoField As String

        Private nidpuerto_origenField As String

        Private nidpuerto_destinoField As String

        Private descargaxdiaField As String

        Private cargaxdiaField As String

        Private fechaetfField As String

        Private facturarField As String

        Private niddocumentoField As String

        Private noexistebuqueField As String

        ''' <summary>
        ''' Holds the array reference exactly as it was assigned and stays Nothing until a caller or
        ''' the deserializer sets it. The Operaciones getter hands out this same reference rather
        ''' than a copy.
        ''' </summary>
        Private operacionesField() As Avisoarribo_operaciones

        Private maniobristaField() As Avisoarribo_maniobristas

        Private nombre_buqueField As String

        Private nidviajeField As String

        Private anexosField() As RelacionAnexos


        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor to create instances while
        ''' reading, so this constructor must stay if other constructors are added. It only calls
        ''' Object's constructor, so every field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' With IsNullable True, a Nothing value is written as an element carrying xsi:nil="true"
        ''' instead of being left out. On reading, a nil element gives Nothing while an empty
        ''' &lt;nid/&gt; gives an empty string, so callers testing for "no value" must check for
        ''' both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set(ByVal value As String)
                Me.nidField = value
            End Set
        End Property


        ''' <summary>
        ''' A newly constructed AvisoArribo serialized without changes emits this element as nil,
        ''' like every other nullable String here. Receivers therefore always see the element
        ''' present, even when no value was ever set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidbuque() As String
            Get
                Return Me.nidbuqueField
            End Get
            Set(ByVal value As String)
                Me.nidbuqueField = value
            End Set
        End Property


        ''' <summary>
        ''' Neither accessor trims or changes case. A value such as " abc " round-trips with its
        ''' spaces, and comparisons by callers see them too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property bandera() As String
            Get
                Return Me.banderaField
            End Get
            Set(ByVal value As String)
                Me.banderaField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property letrallamada() As String
            Get
                Return Me.letrallamadaField
            End Get
            Set(ByVal value As String)
                Me.letrallamadaField = value
            End Set
        End Property


        ''' <summary>
        ''' The element name is the lowercase identifier trb. Recasing the property to Trb would
        ''' make XmlSerializer ignore an incoming &lt;trb&gt; element, because name matching is
        ''' exact.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property trb() As String
            Get
                Return Me.trbField
            End Get
            Set(ByVal value As String)
                Me.trbField = value
            End Set
        End Property


        ''' <summary>
        ''' Because the type is String, deserialization accepts any text such as "12,5". A Double
        ''' here would make XmlSerializer reject that value, since it parses numbers only in the
        ''' invariant XML form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property eslora() As String
            Get
                Return Me.esloraField
            End Get
            Set(ByVal value As String)
                Me.esloraField = value
            End Set
        End Property


        ''' <summary>
        ''' Like eslora, this is numeric-looking text with no unit or range enforced. "-1" and ""
        ''' are both accepted unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property calado() As String
            Get
                Return Me.caladoField
            End Get
            Set(ByVal value As String)
                Me.caladoField = value
            End Set
        End Property


        ''' <summary>
        ''' No relationship is checked between this value and eslora or calado. The three properties
        ''' are set and serialized independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property manga() As String
            Get
                Return Me.mangaField
            End Get
            Set(ByVal value As String)
                Me.mangaField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property trn() As String
            Get
                Return Me.trnField
            End Get
            Set(ByVal value As String)
                Me.trnField = value
            End Set
        End Property


        ''' <summary>
        ''' This is a second free-text date, alongside fechaetf further down. Nothing here requires
        ''' either one to be set, or to come before the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property fechaeta() As String
            Get
                Return Me.fechaetaField
            End Get
            Set(ByVal value As String)
                Me.fechaetaField = value
            End Set
        End Property


        ''' <summary>
        ''' The impo and expo identifiers are independent. Both may be set, both may stay Nothing
        ''' (and serialize as nil), and nothing here requires exactly one of them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidcargaimpo() As String
            Get
                Return Me.nidcargaimpoField
            End Get
            Set(ByVal value As String)
                Me.nidcargaimpoField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidcargaexpo() As String
            Get
                Return Me.nidcargaexpoField
            End Get
            Set(ByVal value As String)
                Me.nidcargaexpoField = value
            End Set
        End Property


        ''' <summary>
        ''' No Order is specified on any element, so element sequence usually follows declaration
        ''' order. Here desccargaexpo comes before desccargaimpo, although the identifiers above run
        ''' impo then expo. Reordering declarations can change the XML sequence that receivers see.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property desccargaexpo() As String
            Get
                Return Me.desccargaexpoField
            End Get
            Set(ByVal value As String)
                Me.desccargaexpoField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property desccargaimpo() As String
            Get
                Return Me.desccargaimpoField
            End Get
            Set(ByVal value As String)
                Me.desccargaimpoField = value
            End Set
        End Property


        ''' <summary>
        ''' Stored verbatim. For example, "1,500.5" keeps its comma, and whether that parses as a
        ''' number depends on the culture the caller uses when converting it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tonelaje_expo() As String
            Get
                Return Me.tonelaje_expoField
            End Get
            Set(ByVal value As String)
                Me.tonelaje_expoField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tonelaje_impo() As String
            Get
                Return Me.tonelaje_impoField
            End Get
            Set(ByVal value As String)
                Me.tonelaje_impoField = value
            End Set
        End Property


        ''' <summary>
        ''' Origin and destination are separate strings. Nothing here rejects equal values or
        ''' requires both to be present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpais_origen() As String
            Get
                Return Me.nidpais_origenField
            End Get
            Set(ByVal value As String)
                Me.nidpais_origenField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpais_destino() As String
            Get
                Return Me.nidpais_destinoField
            End Get
            Set(ByVal value As String)
                Me.nidpais_destinoField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpuerto_origen() As String
            Get
                Return Me.nidpuerto_origenField
            End Get
            Set(ByVal value As String)
                Me.nidpuerto_origenField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpuerto_destino() As String
            Get
                Return Me.nidpuerto_destinoField
            End Get
            Set(ByVal value As String)
                Me.nidpuerto_destinoField = value
            End Set
        End Property


        ''' <summary>
        ''' This and cargaxdia are plain text like every other numeric-looking field. Any
        ''' calculation that combines them with the tonelaje values must parse each string first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property descargaxdia() As String
            Get
                Return Me.descargaxdiaField
            End Get
            Set(ByVal value As String)
                Me.descargaxdiaField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cargaxdia() As String
            Get
                Return Me.cargaxdiaField
            End Get
            Set(ByVal value As String)
                Me.cargaxdiaField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property fechaetf() As String
            Get
                Return Me.fechaetfField
            End Get
            Set(ByVal value As String)
                Me.fechaetfField = value
            End Set
        End Property


        ''' <summary>
        ''' The flag is text, not Boolean. "true", "1" or any other string is stored as given, and
        ''' the serializer does no conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property facturar() As String
            Get
                Return Me.facturarField
            End Get
            Set(ByVal value As String)
                Me.facturarField = value
            End Set
        End Property


        ''' <summary>
        ''' The document identifier is text, so leading zeros survive: "007" stays "007", which
        ''' would not be the case with an integer type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set(ByVal value As String)
                Me.niddocumentoField = value
            End Set
        End Property


        ''' <summary>
        ''' Like facturar, this flag is plain text with no Boolean mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property noexistebuque() As String
            Get
                Return Me.noexistebuqueField
            End Get
            Set(ByVal value As String)
                Me.noexistebuqueField = value
            End Set
        End Property


        ''' <summary>
        ''' There is only an XmlArrayItem attribute and no XmlArray attribute, so the wrapper
        ''' element is named Operaciones and each entry is named element1. For example, two entries
        ''' write
        ''' &lt;Operaciones&gt;&lt;element1&gt;…&lt;/element1&gt;&lt;element1&gt;…&lt;/element1&gt;&lt;/Operaciones&gt;.
        ''' A Nothing array writes no wrapper at all, while an empty array writes an empty wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("element1")> _
        Public Property Operaciones() As Avisoarribo_operaciones()
            Get
                Return Me.operacionesField
            End Get
            Set(ByVal value As Avisoarribo_operaciones())
                Me.operacionesField = value
            End Set
        End Property


        ''' <summary>
        ''' XmlArray IsNullable True makes a Nothing array appear as a nil Maniobrista wrapper. The
        ''' items are named element2 and are not nullable, so Nothing entries are skipped on write.
        ''' For example, a three-item array with a Nothing in the middle serializes two element2
        ''' entries and reads back with length 2, which shifts indexes.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True), _
         System.Xml.Serialization.XmlArrayItemAttribute("element2", IsNullable:=False)> _
        Public Property Maniobrista() As Avisoarribo_maniobristas()
            Get
                ' Returns the stored array itself. Changing an element through the returned
                ' reference changes this object's contents without going through the setter.
                Return Me.maniobristaField
            End Get
            Set(ByVal value As Avisoarribo_maniobristas())
                Me.maniobristaField = value
            End Set
        End Property


        ''' <summary>
        ''' This property is declared after the three arrays, so its element usually comes after
        ''' them in the output. The two other non-array properties further down follow the same
        ''' rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombre_buque() As String
            Get
                Return Me.nombre_buqueField
            End Get
            Set(ByVal value As String)
                Me.nombre_buqueField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set(ByVal value As String)
                Me.nidviajeField = value
            End Set
        End Property


        ''' <summary>
        ''' The wrapper is nullable, as with Maniobrista, but no XmlArrayItem name is given here.
        ''' The item element names therefore come from how RelacionAnexos itself is mapped, not from
        ''' this class.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)> _
        Public Property Anexos() As RelacionAnexos()
            Get
                Return Me.anexosField
            End Get
            Set(ByVal value As RelacionAnexos())
                Me.anexosField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the entries carried in AvisoArribo.Operaciones. It uses the same XmlType namespace, so
    ''' items are read and written within the same XML namespace as the parent.
    ''' </summary>
    <System.Serializable(),
    System.Diagnostics.DebuggerStepThrough(),
    System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.4927"),
    System.ComponentModel.DesignerCategory("code"),
    System.Xml.Serialization.XmlType([Namespace]:="http://wsclases")>
    Public Class Avisoarribo_operaciones

        ''' <summary>
        ''' This field, like the other two here, starts as Nothing. Which of the three then produce
        ''' XML depends on the attributes on the matching properties below.
        ''' </summary>
        Private nidavisoarriboField As String

        Private nidbuqueoperacionField As String

        Private nombre_operacionField As String


        ''' <summary>
        ''' XmlSerializer calls this constructor for each element1 entry it reads inside
        ''' Operaciones. Removing it without adding another public parameterless constructor would
        ''' break reading of that array.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' A Nothing value serializes as a nil element, so the element is present even when no
        ''' value was set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property nidavisoarribo() As String
            Get
                Return Me.nidavisoarriboField
            End Get
            Set(ByVal value As String)
                Me.nidavisoarriboField = value
            End Set
        End Property


        ''' <summary>
        ''' This property has no XmlElement attribute, so it uses the default IsNullable False: a
        ''' Nothing value writes no element at all. For example, an entry with all three properties
        ''' Nothing writes nil nidavisoarribo and nil nombre_operacion, with nothing in between, and
        ''' receivers must treat the missing element as absent.
        ''' </summary>
        Public Property nidbuqueoperacion() As String
            Get
                Return Me.nidbuqueoperacionField
            End Get
            Set(ByVal value As String)
                Me.nidbuqueoperacionField = value
            End Set
        End Property


        ''' <summary>
        ''' Nullable like nidavisoarribo, and it is the last element in the entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property nombre_operacion() As String
            Get
                Return Me.nombre_operacionField
            End Get
            Set(ByVal value As String)
                Me.nombre_operacionField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Registro_Vins is a flat record of eleven String properties with no arrays and no references
    ''' to other classes here. All its element names are the uppercase property identifiers.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class Registro_Vins

        ''' <summary>
        ''' The lowercase first letter appears only on the private field. The XML element is still
        ''' FOLIO_ENTRADA, taken from the property.
        ''' </summary>
        Private fOLIO_ENTRADAField As String

        Private mADRINAField As String

        Private vINField As String

        Private mODELOField As String

        Private pUERTOField As String

        Private mARCAField As String

        Private pESOField As String

        Private aREAField As String

        Private eSTADOField As String

        Private fDEPOSITOField As String

        Private pARTIDAField As String


        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' FOLIO_ENTRADA also appears on Detalle_Solicitud_Entrada and
        ''' Encabezado_Solicitud_Entrada. These classes hold no references to one another, so
        ''' callers must do any matching of records by this value themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FOLIO_ENTRADA() As String
            Get
                Return Me.fOLIO_ENTRADAField
            End Get
            Set(ByVal value As String)
                Me.fOLIO_ENTRADAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property MADRINA() As String
            Get
                Return Me.mADRINAField
            End Get
            Set(ByVal value As String)
                Me.mADRINAField = value
            End Set
        End Property


        ''' <summary>
        ''' No length, character set or checksum is checked. Any string, including an empty one, is
        ''' stored and serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property VIN() As String
            Get
                Return Me.vINField
            End Get
            Set(ByVal value As String)
                Me.vINField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property MODELO() As String
            Get
                Return Me.mODELOField
            End Get
            Set(ByVal value As String)
                Me.mODELOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PUERTO() As String
            Get
                Return Me.pUERTOField
            End Get
            Set(ByVal value As String)
                Me.pUERTOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property MARCA() As String
            Get
                Return Me.mARCAField
            End Get
            Set(ByVal value As String)
                Me.mARCAField = value
            End Set
        End Property


        ''' <summary>
        ''' Weight is text. An empty string and Nothing are different here: the first writes an
        ''' empty element and the second writes a nil one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PESO() As String
            Get
                Return Me.pESOField
            End Get
            Set(ByVal value As String)
                Me.pESOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property AREA() As String
            Get
                Return Me.aREAField
            End Get
            Set(ByVal value As String)
                Me.aREAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ESTADO() As String
            Get
                Return Me.eSTADOField
            End Get
            Set(ByVal value As String)
                Me.eSTADOField = value
            End Set
        End Property


        ''' <summary>
        ''' This date is free text, like every date property in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FDEPOSITO() As String
            Get
                Return Me.fDEPOSITOField
            End Get
            Set(ByVal value As String)
                Me.fDEPOSITOField = value
            End Set
        End Property


        ''' <summary>
        ''' Compared as a string, "01" and "1" are different values. Matching PARTIDA against
        ''' Detalle_Solicitud_Entrada.PARTIDA with string equality therefore treats those two as
        ''' different.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PARTIDA() As String
            Get
                Return Me.pARTIDAField
            End Get
            Set(ByVal value As String)
                Me.pARTIDAField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Detalle_Solicitud_Entrada is a flat record of sixteen String properties, each written as a
    ''' nillable element. It is not nested under Encabezado_Solicitud_Entrada, so headers and
    ''' details travel as separate objects.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class Detalle_Solicitud_Entrada

        Private fOLIO_ENTRADAField As String

        Private pARTIDAField As String

        Private mARCASField As String

        Private eMBALAJEField As String

        Private mERCANCIAField As String

        Private cANTIDADField As String

        Private pESOField As String

        Private iMOField As String

        Private vOLUMINOSOField As String

        ''' <summary>
        ''' The private field is named un, and the XML element is UN, taken from the property. Only
        ''' the property name matters to the XML.
        ''' </summary>
        Private unField As String

        Private tIPOField As String

        Private tARAField As String

        Private sELLOSField As String

        Private cAPACIDADField As String

        Private tRAFICOCONTField As String

        Private eSTADOCONTField As String


        ''' <summary>
        ''' This parameterless constructor is what XmlSerializer uses to create each
        ''' Detalle_Solicitud_Entrada while reading.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FOLIO_ENTRADA() As String
            Get
                Return Me.fOLIO_ENTRADAField
            End Get
            Set(ByVal value As String)
                Me.fOLIO_ENTRADAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PARTIDA() As String
            Get
                Return Me.pARTIDAField
            End Get
            Set(ByVal value As String)
                Me.pARTIDAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property MARCAS() As String
            Get
                Return Me.mARCASField
            End Get
            Set(ByVal value As String)
                Me.mARCASField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property EMBALAJE() As String
            Get
                Return Me.eMBALAJEField
            End Get
            Set(ByVal value As String)
                Me.eMBALAJEField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property MERCANCIA() As String
            Get
                Return Me.mERCANCIAField
            End Get
            Set(ByVal value As String)
                Me.mERCANCIAField = value
            End Set
        End Property


        ''' <summary>
        ''' A quantity kept as text. Caller code that multiplies it must convert it first; otherwise
        ''' the result depends on that caller's own implicit-conversion settings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CANTIDAD() As String
            Get
                Return Me.cANTIDADField
            End Get
            Set(ByVal value As String)
                Me.cANTIDADField = value
            End Set
        End Property


        ''' <summary>
        ''' In caller code with Option Strict Off, "900" - "100" converts both strings and gives
        ''' 800, but "900" + "100" concatenates to "900100". Convert PESO and TARA explicitly before
        ''' doing arithmetic with them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PESO() As String
            Get
                Return Me.pESOField
            End Get
            Set(ByVal value As String)
                Me.pESOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property IMO() As String
            Get
                Return Me.iMOField
            End Get
            Set(ByVal value As String)
                Me.iMOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property VOLUMINOSO() As String
            Get
                Return Me.vOLUMINOSOField
            End Get
            Set(ByVal value As String)
                Me.vOLUMINOSOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property UN() As String
            Get
                Return Me.unField
            End Get
            Set(ByVal value As String)
                Me.unField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property TIPO() As String
            Get
                Return Me.tIPOField
            End Get
            Set(ByVal value As String)
                Me.tIPOField = value
            End Set
        End Property


        ''' <summary>
        ''' Like PESO, this is text with no numeric range enforced. A negative or non-numeric value
        ''' passes through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property TARA() As String
            Get
                Return Me.tARAField
            End Get
            Set(ByVal value As String)
                Me.tARAField = value
            End Set
        End Property


        ''' <summary>
        ''' This is a single String, not an array. Any several values have to be packed into one
        ''' text by the caller and unpacked by the receiver.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property SELLOS() As String
            Get
                Return Me.sELLOSField
            End Get
            Set(ByVal value As String)
                Me.sELLOSField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CAPACIDAD() As String
            Get
                Return Me.cAPACIDADField
            End Get
            Set(ByVal value As String)
                Me.cAPACIDADField = value
            End Set
        End Property


        ''' <summary>
        ''' This value and ESTADOCONT are independent strings. Nothing here validates them against
        ''' TIPO or CAPACIDAD.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property TRAFICOCONT() As String
            Get
                Return Me.tRAFICOCONTField
            End Get
            Set(ByVal value As String)
                Me.tRAFICOCONTField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ESTADOCONT() As String
            Get
                Return Me.eSTADOCONTField
            End Get
            Set(ByVal value As String)
                Me.eSTADOCONTField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Encabezado_Solicitud_Entrada is a flat record of twenty-eight String properties. Every one
    ''' of them has IsNullable True, so a newly constructed instance serializes all twenty-eight
    ''' elements as nil.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class Encabezado_Solicitud_Entrada

        Private fOLIO_ENTRADAField As String

        Private fENTRADAField As String

        Private pUERTOField As String

        Private bUQUEField As String

        Private nPUERTOField As String

        Private nBUQUEField As String

        Private aRTICULOField As String

        Private rEGIMENField As String

        Private pATENTEField As String

        Private eSTADOField As String

        Private sTATUSField As String

        Private pEDIMENTOField As String

        Private fSOLICITUDField As String

        Private tRAFICOField As String

        Private fETAField As String

        Private bOOKINGField As String

        Private vIDField As String

        Private rEGISTROField As String

        Private cLIENTEField As String

        Private dIRECCIONField As String

        Private cIUDADField As String

        Private rFCField As String

        Private iDRECINTO_DESDEField As String

        Private iDRECINTO_HASTAField As String

        Private cpField As String

        Private vIAJE_EXPORTACIONField As String

        Private pUERTO_DESCARGAField As String

        Private nPUERTO_DESCARGAField As String


        ''' <summary>
        ''' XmlSerializer calls this constructor when reading, and every field starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FOLIO_ENTRADA() As String
            Get
                Return Me.fOLIO_ENTRADAField
            End Get
            Set(ByVal value As String)
                Me.fOLIO_ENTRADAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FENTRADA() As String
            Get
                Return Me.fENTRADAField
            End Get
            Set(ByVal value As String)
                Me.fENTRADAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PUERTO() As String
            Get
                Return Me.pUERTOField
            End Get
            Set(ByVal value As String)
                Me.pUERTOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property BUQUE() As String
            Get
                Return Me.bUQUEField
            End Get
            Set(ByVal value As String)
                Me.bUQUEField = value
            End Set
        End Property


        ''' <summary>
        ''' NPUERTO and PUERTO are separate stored strings. Setting one never updates the other, so
        ''' keeping them consistent is up to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property NPUERTO() As String
            Get
                Return Me.nPUERTOField
            End Get
            Set(ByVal value As String)
                Me.nPUERTOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property NBUQUE() As String
            Get
                Return Me.nBUQUEField
            End Get
            Set(ByVal value As String)
                Me.nBUQUEField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ARTICULO() As String
            Get
                Return Me.aRTICULOField
            End Get
            Set(ByVal value As String)
                Me.aRTICULOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property REGIMEN() As String
            Get
                Return Me.rEGIMENField
            End Get
            Set(ByVal value As String)
                Me.rEGIMENField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PATENTE() As String
            Get
                Return Me.pATENTEField
            End Get
            Set(ByVal value As String)
                Me.pATENTEField = value
            End Set
        End Property


        ''' <summary>
        ''' ESTADO and STATUS below are two distinct elements with independent values. Filling one
        ''' leaves the other Nothing, which serializes as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ESTADO() As String
            Get
                Return Me.eSTADOField
            End Get
            Set(ByVal value As String)
                Me.eSTADOField = value
            End Set
        End Property


        ''' <summary>
        ''' The brackets only escape the identifier in source code. The XML element is still named
        ''' STATUS.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property [STATUS]() As String
            Get
                Return Me.sTATUSField
            End Get
            Set(ByVal value As String)
                Me.sTATUSField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PEDIMENTO() As String
            Get
                Return Me.pEDIMENTOField
            End Get
            Set(ByVal value As String)
                Me.pEDIMENTOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FSOLICITUD() As String
            Get
                Return Me.fSOLICITUDField
            End Get
            Set(ByVal value As String)
                Me.fSOLICITUDField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property TRAFICO() As String
            Get
                Return Me.tRAFICOField
            End Get
            Set(ByVal value As String)
                Me.tRAFICOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FETA() As String
            Get
                Return Me.fETAField
            End Get
            Set(ByVal value As String)
                Me.fETAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property BOOKING() As String
            Get
                Return Me.bOOKINGField
            End Get
            Set(ByVal value As String)
                Me.bOOKINGField = value
            End Set
        End Property


        ''' <summary>
        ''' This VID is nullable and writes nil when Nothing. Sel_Muellaje.VID has the same name but
        ''' omits the element instead, so the two classes behave differently for an unset VID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property VID() As String
            Get
                Return Me.vIDField
            End Get
            Set(ByVal value As String)
                Me.vIDField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property REGISTRO() As String
            Get
                Return Me.rEGISTROField
            End Get
            Set(ByVal value As String)
                Me.rEGISTROField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CLIENTE() As String
            Get
                Return Me.cLIENTEField
            End Get
            Set(ByVal value As String)
                Me.cLIENTEField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property DIRECCION() As String
            Get
                Return Me.dIRECCIONField
            End Get
            Set(ByVal value As String)
                Me.dIRECCIONField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CIUDAD() As String
            Get
                Return Me.cIUDADField
            End Get
            Set(ByVal value As String)
                Me.cIUDADField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property RFC() As String
            Get
                Return Me.rFCField
            End Get
            Set(ByVal value As String)
                Me.rFCField = value
            End Set
        End Property


        ''' <summary>
        ''' No check relates IDRECINTO_DESDE to IDRECINTO_HASTA. Both may be equal, swapped or
        ''' missing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property IDRECINTO_DESDE() As String
            Get
                Return Me.iDRECINTO_DESDEField
            End Get
            Set(ByVal value As String)
                Me.iDRECINTO_DESDEField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property IDRECINTO_HASTA() As String
            Get
                Return Me.iDRECINTO_HASTAField
            End Get
            Set(ByVal value As String)
                Me.iDRECINTO_HASTAField = value
            End Set
        End Property


        ''' <summary>
        ''' Kept as text, so leading zeros are preserved. For example, "01234" stays "01234",
        ''' whereas an integer type would turn it into 1234.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CP() As String
            Get
                Return Me.cpField
            End Get
            Set(ByVal value As String)
                Me.cpField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property VIAJE_EXPORTACION() As String
            Get
                Return Me.vIAJE_EXPORTACIONField
            End Get
            Set(ByVal value As String)
                Me.vIAJE_EXPORTACIONField = value
            End Set
        End Property


        ''' <summary>
        ''' This value and NPUERTO_DESCARGA are independent, as with PUERTO and NPUERTO above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PUERTO_DESCARGA() As String
            Get
                Return Me.pUERTO_DESCARGAField
            End Get
            Set(ByVal value As String)
                Me.pUERTO_DESCARGAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property NPUERTO_DESCARGA() As String
            Get
                Return Me.nPUERTO_DESCARGAField
            End Get
            Set(ByVal value As String)
                Me.nPUERTO_DESCARGAField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Sel_Muellaje is a flat record of twenty-six String properties. One of them, VID, is not
    ''' nullable, and the other twenty-five write nil when Nothing.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Public Class Sel_Muellaje

        Private vIDField As String

        Private tIPOMANIOBRAField As String

        Private pUERTOField As String

        Private iDMCIAField As String

        Private pTDAMCIAField As String

        Private cANTIDADField As String

        Private pESOField As String

        Private tIPOALMACENAJEField As String

        Private vOLUMINOSOSField As String

        Private pELIGROSIDADField As String

        Private cONTENEDORField As String

        Private cONTCAPACIDADField As String

        Private cONTLLENOField As String

        Private fFINTOLERANCIAField As String

        Private iMOField As String

        Private aLMACENAJEField As String

        Private aLMTAR1Field As String

        Private aLMTAR2Field As String

        Private aLMTAR3Field As String

        Private aLMDIAS1Field As String

        Private aLMDIAS2Field As String

        Private aLMDIAS3Field As String

        Private dESCUENTOField As String

        Private iVAField As String

        Private nOMPUERTOField As String

        Private nOMTIPOMANIOBRAField As String


        ''' <summary>
        ''' The public parameterless constructor that XmlSerializer needs to rebuild the object; it
        ''' leaves every field Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub


        ''' <summary>
        ''' There is no XmlElement attribute, so a Nothing VID writes no element at all. On reading,
        ''' a missing VID element leaves the property Nothing.
        ''' </summary>
        Public Property VID() As String
            Get
                Return Me.vIDField
            End Get
            Set(ByVal value As String)
                Me.vIDField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property TIPOMANIOBRA() As String
            Get
                Return Me.tIPOMANIOBRAField
            End Get
            Set(ByVal value As String)
                Me.tIPOMANIOBRAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PUERTO() As String
            Get
                Return Me.pUERTOField
            End Get
            Set(ByVal value As String)
                Me.pUERTOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property IDMCIA() As String
            Get
                Return Me.iDMCIAField
            End Get
            Set(ByVal value As String)
                Me.iDMCIAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PTDAMCIA() As String
            Get
                Return Me.pTDAMCIAField
            End Get
            Set(ByVal value As String)
                Me.pTDAMCIAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CANTIDAD() As String
            Get
                Return Me.cANTIDADField
            End Get
            Set(ByVal value As String)
                Me.cANTIDADField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PESO() As String
            Get
                Return Me.pESOField
            End Get
            Set(ByVal value As String)
                Me.pESOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property TIPOALMACENAJE() As String
            Get
                Return Me.tIPOALMACENAJEField
            End Get
            Set(ByVal value As String)
                Me.tIPOALMACENAJEField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property VOLUMINOSOS() As String
            Get
                Return Me.vOLUMINOSOSField
            End Get
            Set(ByVal value As String)
                Me.vOLUMINOSOSField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property PELIGROSIDAD() As String
            Get
                Return Me.pELIGROSIDADField
            End Get
            Set(ByVal value As String)
                Me.pELIGROSIDADField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CONTENEDOR() As String
            Get
                Return Me.cONTENEDORField
            End Get
            Set(ByVal value As String)
                Me.cONTENEDORField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CONTCAPACIDAD() As String
            Get
                Return Me.cONTCAPACIDADField
            End Get
            Set(ByVal value As String)
                Me.cONTCAPACIDADField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property CONTLLENO() As String
            Get
                Return Me.cONTLLENOField
            End Get
            Set(ByVal value As String)
                Me.cONTLLENOField = value
            End Set
        End Property


        ''' <summary>
        ''' This date is free text, stored without parsing or comparison to any other date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FFINTOLERANCIA() As String
            Get
                Return Me.fFINTOLERANCIAField
            End Get
            Set(ByVal value As String)
                Me.fFINTOLERANCIAField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property IMO() As String
            Get
                Return Me.iMOField
            End Get
            Set(ByVal value As String)
                Me.iMOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ALMACENAJE() As String
            Get
                Return Me.aLMACENAJEField
            End Get
            Set(ByVal value As String)
                Me.aLMACENAJEField = value
            End Set
        End Property


        ''' <summary>
        ''' The numbered ALMTAR and ALMDIAS properties are separate scalars, not arrays. Nothing
        ''' here relates entry 1 of one family to entry 1 of the other, or requires all three to be
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ALMTAR1() As String
            Get
                Return Me.aLMTAR1Field
            End Get
            Set(ByVal value As String)
                Me.aLMTAR1Field = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ALMTAR2() As String
            Get
                Return Me.aLMTAR2Field
            End Get
            Set(ByVal value As String)
                Me.aLMTAR2Field = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ALMTAR3() As String
            Get
                Return Me.aLMTAR3Field
            End Get
            Set(ByVal value As String)
                Me.aLMTAR3Field = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ALMDIAS1() As String
            Get
                Return Me.aLMDIAS1Field
            End Get
            Set(ByVal value As String)
                Me.aLMDIAS1Field = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ALMDIAS2() As String
            Get
                Return Me.aLMDIAS2Field
            End Get
            Set(ByVal value As String)
                Me.aLMDIAS2Field = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ALMDIAS3() As String
            Get
                Return Me.aLMDIAS3Field
            End Get
            Set(ByVal value As String)
                Me.aLMDIAS3Field = value
            End Set
        End Property


        ''' <summary>
        ''' Any text, such as "16" or "0.16", is stored unchanged. The form the receiver expects is
        ''' not fixed here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property DESCUENTO() As String
            Get
                Return Me.dESCUENTOField
            End Get
            Set(ByVal value As String)
                Me.dESCUENTOField = value
            End Set
        End Property


        ''' <summary>
        ''' IVA is text like DESCUENTO. Caller code that applies it to any amount must parse it
        ''' first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property IVA() As String
            Get
                Return Me.iVAField
            End Get
            Set(ByVal value As String)
                Me.iVAField = value
            End Set
        End Property


        ''' <summary>
        ''' NOMPUERTO is stored separately from PUERTO and NOMTIPOMANIOBRA separately from
        ''' TIPOMANIOBRA. Neither pair is looked up or kept in step here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property NOMPUERTO() As String
            Get
                Return Me.nOMPUERTOField
            End Get
            Set(ByVal value As String)
                Me.nOMPUERTOField = value
            End Set
        End Property


        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property NOMTIPOMANIOBRA() As String
            Get
                Return Me.nOMTIPOMANIOBRAField
            End Get
            Set(ByVal value As String)
                Me.nOMTIPOMANIOBRAField = value
            End Set
        End Property
    End Class

End Namespace
