' Describes the XML message bodies exchanged with a SOAP web service, one class per message
' element. Request classes hold an operation's parameters as numbered properties. Most of them
' have a matching ...Response class whose single return element carries the result: a string, a
' nullable Boolean or the nested ClsSolInfraRespuesta record. XmlSerializer maps each property to
' a child element of the same name in one shared namespace, so the names, types and nesting here
' are the wire contract. The classes hold no logic and no shared state: every property is a
' field-backed getter and setter, and every element is nillable.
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
    ''' Reply wrapper for the SolInfraestructuraDocumento request; its only content is one text
    ''' element named return. Serializable also allows runtime serialization, DebuggerStepThrough
    ''' makes the debugger step over these trivial accessors, and DesignerCategory("code") makes
    ''' Visual Studio open the file as code rather than on a designer surface. XmlType puts the type
    ''' in the same namespace as every other class here, and the serializer needs that namespace to
    ''' match incoming elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class SolInfraestructuraDocumentoResponse
        
        ''' <summary>
        ''' Starts as Nothing and stays Nothing whether the reply leaves return out or sends it as
        ''' nil, so the two cases look the same after reading.
        ''' </summary>
        Private returnField As String
        
        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Return, so the property, and with it the
        ''' XML element, can be named return. IsNullable writes a Nothing value as an element
        ''' flagged xsi:nil instead of leaving the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set
                ' The setter stores the text exactly as given, with no trimming, validation or
                ' parsing.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request that sends a full ClsSolInfraRespuesta record together with a ClsValidaUsuario
    ''' object and one string. The suffixes _1, _2 and _3 are part of the element names the
    ''' serializer writes, so renaming a property changes the message the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class SolInfraestructuraDocumento
        
        ''' <summary>
        ''' Has the same type that SolInfraConsultaEdiV2Response returns, so a record read from that
        ''' reply can be assigned here directly without conversion.
        ''' </summary>
        Private clsSolInfraRespuesta_1Field As ClsSolInfraRespuesta
        
        ''' <summary>
        ''' Serialized as a nested element whose children come from the public members of
        ''' ClsValidaUsuario.
        ''' </summary>
        Private clsValidaUsuario_2Field As ClsValidaUsuario
        
        ''' <summary>
        ''' Free text; nothing on this side checks its length or format before it is sent.
        ''' </summary>
        Private string_3Field As String
        
        ''' <summary>
        ''' Assigning Nothing still writes a nil ClsSolInfraRespuesta_1 element. Because every
        ''' member is nillable, the request always contains the same three elements, whatever is
        ''' filled in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsSolInfraRespuesta_1() As ClsSolInfraRespuesta
            Get
                Return Me.clsSolInfraRespuesta_1Field
            End Get
            Set
                Me.clsSolInfraRespuesta_1Field = value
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
        
        ''' <summary>
        ''' A string left as Nothing goes out as a nil String_3 element, which is not the same on
        ''' the wire as an empty string, which is written as an empty element.
        ''' </summary>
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
    ''' Flat record with forty-one String values and one array of product lines. Every scalar is a
    ''' String, so reading a reply never fails on a badly formed number or date. Converting
    ''' numeric-looking values is left to the code that uses them, and that code must handle Nothing
    ''' and text that will not parse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsSolInfraRespuesta
        
        ''' <summary>
        ''' Each backing field begins as Nothing, and deserialization only assigns the elements it
        ''' actually finds, so any value the service leaves out reads back as Nothing.
        ''' </summary>
        Private estadiaField As String
        
        Private hetfField As String
        
        Private pdiaField As String
        
        Private trbField As String
        
        Private embarqueField As String
        
        Private unidimpoField As String
        
        Private impoField As String
        
        Private muelleField As String
        
        Private hetaField As String
        
        Private unidexpoField As String
        
        Private pmesField As String
        
        Private turisticoField As String
        
        Private muellajeField As String
        
        Private nomnavieraField As String
        
        Private esloraField As String
        
        Private personalidadField As String
        
        Private domicilionavieraField As String
        
        Private responsablenavieraField As String
        
        Private atraqespField As String
        
        Private panioField As String
        
        Private tonimpoField As String
        
        Private pasajerosField As String
        
        Private representanteField As String
        
        Private puertovariableField As String
        
        Private banderaField As String
        
        Private etaField As String
        
        Private monedaField As String
        
        Private productosField() As ClsSolInfraProductosResp
        
        Private etfField As String
        
        Private puertofijoField As String
        
        Private buqueField As String
        
        Private ediv2navieraField As String
        
        Private cuotadiariaField As String
        
        Private niddocumentoField As String
        
        Private expoField As String
        
        Private nidsolinfraField As String
        
        Private expocargaField As String
        
        Private impocargaField As String
        
        Private atraqnoespField As String
        
        Private productividadField As String
        
        Private vidField As String
        
        Private tonexpoField As String
        
        ''' <summary>
        ''' Like each scalar below, it has no ElementName, so the element is named estadia exactly
        ''' like the property. XML names are case-sensitive, so renaming it to Estadia would stop
        ''' the element from binding.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estadia() As String
            Get
                Return Me.estadiaField
            End Get
            Set
                Me.estadiaField = value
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
        Public Property pdia() As String
            Get
                Return Me.pdiaField
            End Get
            Set
                Me.pdiaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trb() As String
            Get
                Return Me.trbField
            End Get
            Set
                Me.trbField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embarque() As String
            Get
                Return Me.embarqueField
            End Get
            Set
                Me.embarqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property unidimpo() As String
            Get
                Return Me.unidimpoField
            End Get
            Set
                Me.unidimpoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' impo, expo, impocarga, expocarga, unidimpo and unidexpo are independent strings; nothing
        ''' in this class keeps their values consistent with one another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impo() As String
            Get
                Return Me.impoField
            End Get
            Set
                Me.impoField = value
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
        Public Property heta() As String
            Get
                Return Me.hetaField
            End Get
            Set
                Me.hetaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property unidexpo() As String
            Get
                Return Me.unidexpoField
            End Get
            Set
                Me.unidexpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pmes() As String
            Get
                Return Me.pmesField
            End Get
            Set
                Me.pmesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property turistico() As String
            Get
                Return Me.turisticoField
            End Get
            Set
                Me.turisticoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muellaje() As String
            Get
                Return Me.muellajeField
            End Get
            Set
                Me.muellajeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer escapes text when it writes it, so characters such as &amp; or &lt; need
        ''' no manual encoding before they are assigned here.
        ''' </summary>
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
        Public Property eslora() As String
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property personalidad() As String
            Get
                Return Me.personalidadField
            End Get
            Set
                Me.personalidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property domicilionaviera() As String
            Get
                Return Me.domicilionavieraField
            End Get
            Set
                Me.domicilionavieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property responsablenaviera() As String
            Get
                Return Me.responsablenavieraField
            End Get
            Set
                Me.responsablenavieraField = value
            End Set
        End Property
        
        ''' <summary>
        ''' atraqesp and atraqnoesp further down are separate elements; setting one never changes
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property atraqesp() As String
            Get
                Return Me.atraqespField
            End Get
            Set
                Me.atraqespField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property panio() As String
            Get
                Return Me.panioField
            End Get
            Set
                Me.panioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonimpo() As String
            Get
                Return Me.tonimpoField
            End Get
            Set
                Me.tonimpoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pasajeros() As String
            Get
                Return Me.pasajerosField
            End Get
            Set
                Me.pasajerosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer puts no length limit on these strings, so any size rule has to be
        ''' enforced by the caller or by the service.
        ''' </summary>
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
        Public Property puertovariable() As String
            Get
                Return Me.puertovariableField
            End Get
            Set
                Me.puertovariableField = value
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
        
        ''' <summary>
        ''' eta, etf, heta and hetf are plain strings, so no date or time format is enforced here;
        ''' both ends must agree on how the text is laid out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eta() As String
            Get
                Return Me.etaField
            End Get
            Set
                Me.etaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property moneda() As String
            Get
                Return Me.monedaField
            End Get
            Set
                Me.monedaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit element name with no XmlArray attribute makes items appear as repeated
        ''' productos elements directly inside this record, with no wrapping list element. For
        ''' example, two products produce two sibling productos elements, each holding one
        ''' ClsSolInfraProductosResp. A Nothing array writes no productos elements, and because of
        ''' IsNullable a Nothing entry inside the array is written as a nil productos element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("productos", IsNullable:=true)>  _
        Public Property productos() As ClsSolInfraProductosResp()
            Get
                Return Me.productosField
            End Get
            Set
                Me.productosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etf() As String
            Get
                Return Me.etfField
            End Get
            Set
                Me.etfField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puertofijo() As String
            Get
                Return Me.puertofijoField
            End Get
            Set
                Me.puertofijoField = value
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
        Public Property ediv2naviera() As String
            Get
                Return Me.ediv2navieraField
            End Get
            Set
                Me.ediv2navieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cuotadiaria() As String
            Get
                Return Me.cuotadiariaField
            End Get
            Set
                Me.cuotadiariaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' niddocumento also appears on every ClsSolInfraProductosResp line. The record's value and
        ''' the line values are separate strings that the serializer never compares.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property expo() As String
            Get
                Return Me.expoField
            End Get
            Set
                Me.expoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as String, unlike the Nullable(Of Long) parameters of the request classes, so any
        ''' text, leading zeros included, passes through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidsolinfra() As String
            Get
                Return Me.nidsolinfraField
            End Get
            Set
                Me.nidsolinfraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property expocarga() As String
            Get
                Return Me.expocargaField
            End Get
            Set
                Me.expocargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property impocarga() As String
            Get
                Return Me.impocargaField
            End Get
            Set
                Me.impocargaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property atraqnoesp() As String
            Get
                Return Me.atraqnoespField
            End Get
            Set
                Me.atraqnoespField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad() As String
            Get
                Return Me.productividadField
            End Get
            Set
                Me.productividadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last member of the record. When reading, the serializer silently skips any element in
        ''' the reply that has no matching property here, so data the service adds is lost until a
        ''' property is declared for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tonexpo() As String
            Get
                Return Me.tonexpoField
            End Get
            Set
                Me.tonexpoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One product line inside ClsSolInfraRespuesta.productos. It repeats niddocumento and
    ''' nidsolinfra, which the parent record also carries. Nothing here checks that a line matches
    ''' its parent, so code that depends on that has to compare the values itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsSolInfraProductosResp
        
        Private productoField As String
        
        Private niddocumentoField As String
        
        Private nidsolinfraField As String
        
        Private nidproductoField As String
        
        ''' <summary>
        ''' Like every field of this class it is a String. Totalling or comparing values across
        ''' lines needs explicit parsing by the caller, including a rule for Nothing entries.
        ''' </summary>
        Private toneladasField As String
        
        Private areaField As String
        
        Private embalajeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidsolinfra() As String
            Get
                Return Me.nidsolinfraField
            End Get
            Set
                Me.nidsolinfraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidproducto() As String
            Get
                Return Me.nidproductoField
            End Get
            Set
                Me.nidproductoField = value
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
        
        ''' <summary>
        ''' area is an ordinary property name here, so the element written is area; no attribute
        ''' renames it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embalaje() As String
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply of the EdiV2 lookup, carrying a whole ClsSolInfraRespuesta, product array included,
    ''' under a single return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class SolInfraConsultaEdiV2Response
        
        ''' <summary>
        ''' Nothing when the service answers with a nil or missing return element, so callers must
        ''' test for it before reading any field of the record.
        ''' </summary>
        Private returnField As ClsSolInfraRespuesta
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsSolInfraRespuesta
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Lookup request made of an optional number, a ClsValidaUsuario object and a string. It has
    ''' the same three members as SolInfraConsulta; only the class name differs, and with it the XML
    ''' type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class SolInfraConsultaEdiV2
        
        ''' <summary>
        ''' Nullable(Of Long) keeps "no value" apart from zero. Nothing goes out as a nil Long_1
        ''' element, while 0 is sent as the text 0.
        ''' </summary>
        Private long_1Field As System.Nullable(Of Long)
        
        Private clsValidaUsuario_2Field As ClsValidaUsuario
        
        Private string_3Field As String
        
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
    ''' Has the same members as SolInfraConsultaEdiV2, but the two classes are unrelated types. Code
    ''' that moves data between them has to copy each property one by one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class SolInfraConsulta
        
        ''' <summary>
        ''' When reading, a nil Long_1 element becomes Nothing. A present element must hold an
        ''' integer that fits in Long, or deserialization throws.
        ''' </summary>
        Private long_1Field As System.Nullable(Of Long)
        
        Private clsValidaUsuario_2Field As ClsValidaUsuario
        
        Private string_3Field As String
        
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
    ''' Reply of Planeacion_Validacion: a single string return, passed through here without
    ''' interpretation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Planeacion_ValidacionResponse
        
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
    ''' Request with an optional Long_1 and a String_2; unlike the SolInfra requests it has no
    ''' ClsValidaUsuario member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Planeacion_Validacion
        
        Private long_1Field As System.Nullable(Of Long)
        
        Private string_2Field As String
        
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
    ''' Reply of Planeacion_Valida. As with the other text replies, the meaning of the returned
    ''' string is left entirely to the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Planeacion_ValidaResponse
        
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
    ''' The smallest request here, with only an optional Long_1. When that is Nothing the body still
    ''' contains a nil Long_1 element instead of being empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Planeacion_Valida
        
        Private long_1Field As System.Nullable(Of Long)
        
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
    ''' Reply of Planeacion_Integracion, the only reply here whose return is a Boolean instead of
    ''' text or a record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Planeacion_IntegracionResponse
        
        ''' <summary>
        ''' Nullable(Of Boolean) gives three outcomes: True, False, or Nothing when the element is
        ''' nil or absent. A caller that tests only for True treats Nothing the same as False.
        ''' </summary>
        Private returnField As System.Nullable(Of Boolean)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As System.Nullable(Of Boolean)
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request that pairs an optional number with a Planeacion object and a ClsCifrado object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Planeacion_Integracion
        
        Private long_1Field As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Serialized as a nested element named Planeacion_2; its children come from the public
        ''' members of Planeacion.
        ''' </summary>
        Private planeacion_2Field As Planeacion
        
        ''' <summary>
        ''' ClsCifrado also appears in PlaneacionDocumento as ClsCifrado_4, so the same type is sent
        ''' under different element names in the two requests.
        ''' </summary>
        Private clsCifrado_3Field As ClsCifrado
        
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
        Public Property Planeacion_2() As Planeacion
            Get
                Return Me.planeacion_2Field
            End Get
            Set
                Me.planeacion_2Field = value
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
    ''' Reply of PlaneacionDocumento: a single string return element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionDocumentoResponse
        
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
    ''' Request with four parameters, with the string second and ClsCifrado last. Each element name
    ''' carries its suffix number, and those names must stay in step with what the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class PlaneacionDocumento
        
        ''' <summary>
        ''' ClsPlaneacion payload, written as a nested element named ClsPlaneacion_1.
        ''' </summary>
        Private clsPlaneacion_1Field As ClsPlaneacion
        
        Private string_2Field As String
        
        Private clsValidaUsuario_3Field As ClsValidaUsuario
        
        Private clsCifrado_4Field As ClsCifrado
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsPlaneacion_1() As ClsPlaneacion
            Get
                Return Me.clsPlaneacion_1Field
            End Get
            Set
                Me.clsPlaneacion_1Field = value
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
        
        ''' <summary>
        ''' Like every other member of this class, a Nothing value is still sent as a nil
        ''' ClsCifrado_4 element rather than being dropped from the request.
        ''' </summary>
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
End Namespace
