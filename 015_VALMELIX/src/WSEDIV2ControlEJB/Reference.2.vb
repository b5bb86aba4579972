Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB

    ''' <summary>
    ''' DocumentoConsulta is the request body that pairs a nullable Long with a ClsValidaUsuario and
    ''' a ClsCifrado object. The serializer needs a public parameterless constructor. None is
    ''' declared, so Visual Basic supplies one. Adding a constructor that takes arguments, without
    ''' also adding an empty one, would stop XmlSerializer from building or reading this type.
    ''' XmlType puts the element in the service's namespace, so changing that namespace string makes
    ''' every element unrecognisable to the other side.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class DocumentoConsulta

        ''' <summary>
        ''' Nothing here checks or defaults these fields. Whatever the caller leaves as Nothing goes
        ''' out as Nothing.
        ''' </summary>
        Private long_1Field As System.Nullable(Of Long)

        ''' <summary>
        ''' The XML element is named after the public property, ClsValidaUsuario_2, not after this
        ''' private field. Renaming the field leaves the XML unchanged. Because the class is
        ''' Serializable, the field name does matter to runtime binary serialization, which copies
        ''' private fields by name.
        ''' </summary>
        Private clsValidaUsuario_2Field As ClsValidaUsuario

        ''' <summary>
        ''' The contents of this object are written as child elements of ClsCifrado_3, following the
        ''' ClsCifrado type's own serialization rules. This class adds no handling of its own.
        ''' </summary>
        Private clsCifrado_3Field As ClsCifrado

        ''' <summary>
        ''' With IsNullable set, a Nothing value is written as an element marked xsi:nil="true"
        ''' rather than being left out. The service therefore always receives Long_1,
        ''' ClsValidaUsuario_2 and ClsCifrado_3, even when they are empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property Long_1() As System.Nullable(Of Long)
            Get
                ' Reading .Value on a Nothing Nullable(Of Long) throws InvalidOperationException,
                ' so check HasValue first. GetValueOrDefault() turns Nothing into 0, which loses
                ' the difference between "not given" and zero that the nullable type exists to
                ' keep.
                Return Me.long_1Field
            End Get
            Set(value As System.Nullable(Of Long))
                ' No range or sign check is made. Any Long from -9223372036854775808 to
                ' 9223372036854775807 is stored and later written as plain decimal text. For
                ' example, 42 becomes <Long_1>42</Long_1>.
                Me.long_1Field = value
            End Set
        End Property

        ''' <summary>
        ''' No element name is passed to the attribute, so the serializer uses the property name,
        ''' ClsValidaUsuario_2, as the element name. Renaming this property renames the wire
        ''' element, and the service would then fail to find its second argument.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsValidaUsuario_2() As ClsValidaUsuario
            Get
                ' Returns whatever was last assigned. On a reply this is filled by the
                ' deserializer. On a request it stays Nothing until the caller sets it.
                Return Me.clsValidaUsuario_2Field
            End Get
            Set(value As ClsValidaUsuario)
                ' Assigning Nothing is allowed and simply clears the slot. The attribute above
                ' then turns it into a nil element instead of dropping it.
                Me.clsValidaUsuario_2Field = value
            End Set
        End Property

        ''' <summary>
        ''' The element name ClsCifrado_3 comes from this property name. Its numeric suffix marks it
        ''' as the third argument, so it must not be renamed to match the _4 suffix used by the
        ''' other request classes in this namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsCifrado_3() As ClsCifrado
            Get
                Return Me.clsCifrado_3Field
            End Get
            Set(value As ClsCifrado)
                Me.clsCifrado_3Field = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Reply to CaptPermisoMovimientoDocumento. It carries a single string.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class CaptPermisoMovimientoDocumentoResponse

        ''' <summary>
        ''' Backs the bracketed [return] property. When a reply is read, the deserializer stores the
        ''' element's text here through the property setter.
        ''' </summary>
        Private returnField As String

        ''' <summary>
        ''' Return is a reserved word in Visual Basic. The brackets let it be used as a property
        ''' name, and the element is still written and read as "return".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property [return]() As String
            Get
                ' A nil or missing "return" element deserializes to Nothing. Callers must check
                ' for Nothing before using the reply string.
                Return Me.returnField
            End Get
            Set(value As String)
                ' Callers rarely need this setter. It exists because XmlSerializer only handles
                ' read-write public properties, and a property without a setter would be skipped
                ' when the reply is read.
                Me.returnField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Request body that sends a ClsCaptPermisoMovimiento together with a string and the
    ''' ClsValidaUsuario and ClsCifrado parts. The parts are declared in the order they should
    ''' appear in the XML. Keep any new member in step with the service's expected element order.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class CaptPermisoMovimientoDocumento

        ''' <summary>
        ''' Any of these four fields may be Nothing. Each is then sent as a nil element, not
        ''' omitted.
        ''' </summary>
        Private clsCaptPermisoMovimiento_1Field As ClsCaptPermisoMovimiento

        ''' <summary>
        ''' String_2 sits between the payload object and the two credential-style parts. Its element
        ''' name is String_2, and the text is sent exactly as given, with no trimming.
        ''' </summary>
        Private string_2Field As String

        ''' <summary>
        ''' The suffixes here continue to 3 and 4, while DocumentoConsulta uses ClsValidaUsuario_2
        ''' and ClsCifrado_3. Code that copies these objects between request types must respect each
        ''' class's own suffixes, because the suffix is part of the element name.
        ''' </summary>
        Private clsValidaUsuario_3Field As ClsValidaUsuario

        ''' <summary>
        ''' Same pattern as ClsValidaUsuario_3. The element name is ClsCifrado_4, and the object's
        ''' contents follow ClsCifrado's own rules.
        ''' </summary>
        Private clsCifrado_4Field As ClsCifrado

        ''' <summary>
        ''' The element name ClsCaptPermisoMovimiento_1 comes from the property name. The whole
        ''' ClsCaptPermisoMovimiento object is nested inside that single element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsCaptPermisoMovimiento_1() As ClsCaptPermisoMovimiento
            Get
                ' Returns the stored payload without inspecting it. Nothing here checks that it
                ' was set before the request is sent.
                Return Me.clsCaptPermisoMovimiento_1Field
            End Get
            Set(value As ClsCaptPermisoMovimiento)
                Me.clsCaptPermisoMovimiento_1Field = value
            End Set
        End Property

        ''' <summary>
        ''' For example, String_2 = "abc" is written as &lt;String_2&gt;abc&lt;/String_2&gt;.
        ''' Characters such as &lt; and &amp; are escaped by the XML writer, so the caller passes
        ''' raw text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set(value As String)
                Me.string_2Field = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is ClsValidaUsuario_3. It has the same role and nil handling as in
        ''' DocumentoConsulta, under a different suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsValidaUsuario_3() As ClsValidaUsuario
            Get
                Return Me.clsValidaUsuario_3Field
            End Get
            Set(value As ClsValidaUsuario)
                Me.clsValidaUsuario_3Field = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is ClsCifrado_4. It is the last element written for this request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsCifrado_4() As ClsCifrado
            Get
                Return Me.clsCifrado_4Field
            End Get
            Set(value As ClsCifrado)
                Me.clsCifrado_4Field = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Reply to CambiaConsignaBuqueSip. It follows the same single-string "return" shape as the
    ''' other replies.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class CambiaConsignaBuqueSipResponse

        ''' <summary>
        ''' Holds the single string sent back for CambiaConsignaBuqueSip. It stays Nothing if the
        ''' reply carries no "return" element.
        ''' </summary>
        Private returnField As String

        ''' <summary>
        ''' Because the property is named [return], the element name taken from it is "return". A
        ''' reply whose element is spelled or cased differently, such as "Return", is not matched,
        ''' and this property stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(value As String)
                ' Used by the deserializer. Setting it by hand only changes this local reply
                ' object.
                Me.returnField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Request with two plain strings and no ClsValidaUsuario or ClsCifrado part. It is the only
    ''' request shown that sends neither.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class CambiaConsignaBuqueSip

        ''' <summary>
        ''' String_1 and String_2 are passed through as given. Empty strings are sent as empty
        ''' elements, while Nothing is sent as xsi:nil. The service sees these as two different
        ''' values.
        ''' </summary>
        Private string_1Field As String

        ''' <summary>
        ''' Second of the two elements, named String_2. Together with String_1 it forms the whole
        ''' request, so adding a member here changes the message shape the service must accept.
        ''' </summary>
        Private string_2Field As String

        ''' <summary>
        ''' The element name is String_1. XML element names are case-sensitive, so the exact
        ''' spelling of this property must match what the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set(value As String)
                Me.string_1Field = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is String_2. It follows String_1 because the properties are declared in
        ''' that order and no Order value is set on either attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set(value As String)
                Me.string_2Field = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Reply to AvisoArriboDocumento. Its "return" element holds a string.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class AvisoArriboDocumentoResponse

        ''' <summary>
        ''' The reply text for AvisoArriboDocumento. Callers treat Nothing here as "no return
        ''' element received".
        ''' </summary>
        Private returnField As String

        ''' <summary>
        ''' The element is named "return" because of the bracketed property name. The same rule
        ''' applies across all the reply classes here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(value As String)
                Me.returnField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Request that submits a full ClsAvisoArribo between plain string arguments. The numeric
    ''' suffixes fix each argument's element name.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class AvisoArriboDocumento

        ''' <summary>
        ''' The first of four arguments, named String_1. The notice itself is the third argument,
        ''' not the first.
        ''' </summary>
        Private string_1Field As String

        ''' <summary>
        ''' The element name is String_2. Like the other strings it is passed through unchanged, and
        ''' Nothing becomes a nil element.
        ''' </summary>
        Private string_2Field As String

        ''' <summary>
        ''' Holds the whole arrival notice. Its child arrays make this the largest member in any
        ''' request shown here.
        ''' </summary>
        Private clsAvisoArribo_3Field As ClsAvisoArribo

        ''' <summary>
        ''' String_4 follows the notice in the message, so it is written after all of
        ''' ClsAvisoArribo_3's nested elements.
        ''' </summary>
        Private string_4Field As String

        ''' <summary>
        ''' Element String_1, written first in the request body.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set(value As String)
                Me.string_1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set(value As String)
                Me.string_2Field = value
            End Set
        End Property

        ''' <summary>
        ''' The whole arrival notice, including its child arrays, is serialized inline inside this
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsAvisoArribo_3() As ClsAvisoArribo
            Get
                ' ClsAvisoArribo is a class, so this returns the stored reference. Changes made to
                ' the notice after assigning it here still show up when the request is serialized.
                Return Me.clsAvisoArribo_3Field
            End Get
            Set(value As ClsAvisoArribo)
                ' Assigning Nothing sends a single nil element, so none of the notice's fields or
                ' child arrays are written.
                Me.clsAvisoArribo_3Field = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is String_4. It keeps its own suffix even though only the strings and
        ''' the notice share the numbering sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_4() As String
            Get
                Return Me.string_4Field
            End Get
            Set(value As String)
                Me.string_4Field = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Arrival notice exchanged in both directions. It is sent inside AvisoArriboDocumento and
    ''' returned inside AvisoArriboConsultaResponse. No member is validated or defaulted here, so
    ''' every rule about required values lives on the service side.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class ClsAvisoArribo

        ''' <summary>
        ''' The modifico_* fields are plain strings that travel alongside the matching child arrays.
        ''' Nothing in this class ties their values to whether an array actually changed.
        ''' </summary>
        Private modifico_operacionesField As String

        ''' <summary>
        ''' The numeric members are Nullable so that "not given" can be told apart from zero.
        ''' Nothing is sent as nil, while 0 is sent as the text 0.
        ''' </summary>
        Private trbField As System.Nullable(Of Double)

        ''' <summary>
        ''' noexistebuque is a free-form string. No set of allowed values is enforced here.
        ''' </summary>
        Private noexistebuqueField As String

        ''' <summary>
        ''' Doubles are stored as binary floating point, so a decimal such as 0.1 is held as the
        ''' nearest representable value. The XML text is produced by XmlConvert, which writes NaN as
        ''' "NaN" and positive infinity as "INF".
        ''' </summary>
        Private tonelajeCabentField As System.Nullable(Of Double)

        ''' <summary>
        ''' The destination country id. Nothing in this class checks it against nidpaisOrigen, so
        ''' both may hold the same value.
        ''' </summary>
        Private nidpaisDestinoField As System.Nullable(Of Long)

        ''' <summary>
        ''' facturar is a string, so whatever flag text the caller chooses, for example "S" or
        ''' "true", is sent unchanged without interpretation.
        ''' </summary>
        Private facturarField As String

        ''' <summary>
        ''' nidempPilotos and nombrePilotos travel as separate members. Nothing ties the id to the
        ''' name, so they can disagree.
        ''' </summary>
        Private nidempPilotosField As System.Nullable(Of Long)

        ''' <summary>
        ''' The origin country id. It is written as its own element, nidpaisOrigen, and is
        ''' independent of nidpuertoOrigen.
        ''' </summary>
        Private nidpaisOrigenField As System.Nullable(Of Long)

        ''' <summary>
        ''' fechaEtf and fechaEta are strings, so no date parsing or formatting happens here.
        ''' Whatever format the caller puts in is sent unchanged, and no check is made that it is a
        ''' valid date.
        ''' </summary>
        Private fechaEtfField As String

        ''' <summary>
        ''' One of several tonnage figures. tonelajeImpo, tonelajeExpo, tonelajeCabent and
        ''' tonelajeCabsal are independent Doubles, and no total or consistency check is made across
        ''' them.
        ''' </summary>
        Private tonelajeImpoField As System.Nullable(Of Double)

        ''' <summary>
        ''' Any Double is accepted, including negative values. For example, -5 is sent as
        ''' &lt;tonelajeCabsal&gt;-5&lt;/tonelajeCabsal&gt;.
        ''' </summary>
        Private tonelajeCabsalField As System.Nullable(Of Double)

        ''' <summary>
        ''' The pilot name text is sent as is, alongside nidempPilotos.
        ''' </summary>
        Private nombrePilotosField As String

        ''' <summary>
        ''' Double values are written and read with culture-invariant formatting. A Windows locale
        ''' that uses a comma decimal separator still produces and expects a dot, for example 12.5
        ''' rather than 12,5.
        ''' </summary>
        Private cargaxdiaField As System.Nullable(Of Double)

        ''' <summary>
        ''' The four child arrays have no wrapper element.
        ''' </summary>
        Private avisoArriboOperacionesField() As ClsAvisoArriboOperacion

        ''' <summary>
        ''' Each cargo kind has three members: a code string, a nid and a description. Examples are
        ''' cargaimpo, nidcargaimpo and desccargaimpo. The three are filled and sent independently.
        ''' </summary>
        Private cargaimpoField As String

        ''' <summary>
        ''' Marker string that travels with avisoArriboNavieras. Its value is not derived from that
        ''' array.
        ''' </summary>
        Private modifico_navierasField As String

        ''' <summary>
        ''' The notice's own id. Nothing versus 0 matters on the wire: Nothing produces &lt;nid
        ''' xsi:nil="true" /&gt;, while 0 produces &lt;nid&gt;0&lt;/nid&gt;.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)

        ''' <summary>
        ''' Description paired with nidcargacabent and cargacabent. No check is made that it matches
        ''' either.
        ''' </summary>
        Private desccargacabentField As String

        ''' <summary>
        ''' Id of the export cargo kind. A reply value too large for a Long, such as
        ''' 9223372036854775808, makes deserialization fail with InvalidOperationException.
        ''' </summary>
        Private nidcargaexpoField As System.Nullable(Of Long)

        Private desccargaimpoField As String

        ''' <summary>
        ''' Free-text remarks. No length limit is applied here, so the caller must enforce any limit
        ''' the service has.
        ''' </summary>
        Private observacionesField As String

        Private cargaexpoField As String

        ''' <summary>
        ''' motivoNocancelacion, motivocancelacion and seApruebaCancelacion are three separate
        ''' strings. This class does not require one to be set when another is.
        ''' </summary>
        Private motivoNocancelacionField As String

        Private nidcargacabentField As System.Nullable(Of Long)

        ''' <summary>
        ''' Id of the related document, kept separate from nid. Either can be Nothing without
        ''' affecting the other.
        ''' </summary>
        Private niddocumentoField As System.Nullable(Of Long)

        ''' <summary>
        ''' Together with calado and eslora, this is one of three vessel dimensions stored as
        ''' Doubles. No unit or sign is enforced, so the caller must supply values in whatever unit
        ''' the service uses.
        ''' </summary>
        Private mangaField As System.Nullable(Of Double)

        ''' <summary>
        ''' For example, calado = 9.75 is written as &lt;calado&gt;9.75&lt;/calado&gt; whatever the
        ''' machine's decimal separator is.
        ''' </summary>
        Private caladoField As System.Nullable(Of Double)

        Private nidcargacabsalField As System.Nullable(Of Long)

        ''' <summary>
        ''' Destination port id. It is independent of nidpaisDestino, and nothing checks that the
        ''' port belongs to that country.
        ''' </summary>
        Private nidpuertoDestinoField As System.Nullable(Of Long)

        ''' <summary>
        ''' Vessel id. It is sent alongside nombreBuque, letrallamada, mmsi and bandera, which are
        ''' not filled from it here.
        ''' </summary>
        Private nidbuqueField As System.Nullable(Of Long)

        ''' <summary>
        ''' Description for the export cargo kind. It is paired with nidcargaexpo and cargaexpo.
        ''' </summary>
        Private desccargaexpoField As String

        ''' <summary>
        ''' The arrival date as text. Any value, including an empty string, is sent as given.
        ''' </summary>
        Private fechaEtaField As String

        Private avisoArriboManiobristasField() As ClsAvisoArriboManiobrista

        ''' <summary>
        ''' Origin port id. It is written as nidpuertoOrigen and is separate from nidpaisOrigen.
        ''' </summary>
        Private nidpuertoOrigenField As System.Nullable(Of Long)

        ''' <summary>
        ''' Daily rate figures are Doubles. A value the service cannot parse never arises on the way
        ''' out, because the number type guarantees valid numeric text apart from NaN and INF.
        ''' </summary>
        Private descargaxdiaField As System.Nullable(Of Double)

        Private desccargacabsalField As String

        ''' <summary>
        ''' cargaxdiacabsal belongs to the same group of rates as cargaxdia, descargaxdia and
        ''' descargaxdiacabent. All four are set separately.
        ''' </summary>
        Private cargaxdiacabsalField As System.Nullable(Of Double)

        Private modifico_maniobristasField As String

        ''' <summary>
        ''' Vessel status as a free string, with no list of allowed values here.
        ''' </summary>
        Private estadoDelBuqueField As String

        ''' <summary>
        ''' Marker string paired with avisoArriboArchivos. Like the other modifico_* members, it is
        ''' set by the caller, not computed.
        ''' </summary>
        Private modifico_archivosField As String

        ''' <summary>
        ''' The array of file entries. Each ClsArchivos item is serialized according to that type's
        ''' own definition.
        ''' </summary>
        Private avisoArriboArchivosField() As ClsArchivos

        Private cargacabentField As String

        ''' <summary>
        ''' Voyage id. Nothing, 0 and a real id produce three different XML forms.
        ''' </summary>
        Private nidviajeField As System.Nullable(Of Long)

        Private motivocancelacionField As String

        Private esloraField As System.Nullable(Of Double)

        ''' <summary>
        ''' letrallamada is a string, so letters and digits are kept exactly as typed, including
        ''' case.
        ''' </summary>
        Private letrallamadaField As String

        Private avisoArriboNavierasField() As ClsAvisoArriboNaviera

        Private seApruebaCancelacionField As String

        ''' <summary>
        ''' Vessel name text. It is not filled from nidbuque.
        ''' </summary>
        Private nombreBuqueField As String

        ''' <summary>
        ''' Flag as a free string. No country code format is checked.
        ''' </summary>
        Private banderaField As String

        ''' <summary>
        ''' Import cargo id. It forms a triple with cargaimpo and desccargaimpo.
        ''' </summary>
        Private nidcargaimpoField As System.Nullable(Of Long)

        ''' <summary>
        ''' tieneManifiestoCargado is a nullable Long, not a Boolean. It is sent as a number, or as
        ''' nil when Nothing.
        ''' </summary>
        Private tieneManifiestoCargadoField As System.Nullable(Of Long)

        ''' <summary>
        ''' Along with cargaxdiacabsal and the other rate members, this is a nullable Double, so it
        ''' is nil until set.
        ''' </summary>
        Private descargaxdiacabentField As System.Nullable(Of Double)

        ''' <summary>
        ''' trn sits alongside trb, and both are independent nullable Doubles. Nothing computes one
        ''' from the other.
        ''' </summary>
        Private trnField As System.Nullable(Of Double)

        ''' <summary>
        ''' mmsi is a string, so leading zeros and length are kept exactly as entered. No numeric
        ''' check is made.
        ''' </summary>
        Private mmsiField As String

        ''' <summary>
        ''' Tug company id. It is paired with nombreRemolcador only by the caller.
        ''' </summary>
        Private nidempRemolcadorField As System.Nullable(Of Long)

        ''' <summary>
        ''' Cargo code for the cabsal group. It is paired with nidcargacabsal and desccargacabsal.
        ''' </summary>
        Private cargacabsalField As String

        Private nombreRemolcadorField As String

        ''' <summary>
        ''' Export tonnage. It is written last in the notice because it is the last property
        ''' declared.
        ''' </summary>
        Private tonelajeExpoField As System.Nullable(Of Double)

        ''' <summary>
        ''' Element names in this class follow the lowercase or mixed-case property names exactly,
        ''' for example modifico_operaciones. Renaming any property breaks the match with the
        ''' service's element names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property modifico_operaciones() As String
            Get
                Return Me.modifico_operacionesField
            End Get
            Set(value As String)
                Me.modifico_operacionesField = value
            End Set
        End Property

        ''' <summary>
        ''' For example, trb = 1234.5 is written as &lt;trb&gt;1234.5&lt;/trb&gt;, and trb left
        ''' unset is written as &lt;trb xsi:nil="true" /&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property trb() As System.Nullable(Of Double)
            Get
                Return Me.trbField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.trbField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property noexistebuque() As String
            Get
                Return Me.noexistebuqueField
            End Get
            Set(value As String)
                Me.noexistebuqueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tonelajeCabent() As System.Nullable(Of Double)
            Get
                Return Me.tonelajeCabentField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.tonelajeCabentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpaisDestino() As System.Nullable(Of Long)
            Get
                Return Me.nidpaisDestinoField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidpaisDestinoField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is facturar. The value is text, so "1" and "S" are both accepted here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property facturar() As String
            Get
                Return Me.facturarField
            End Get
            Set(value As String)
                Me.facturarField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidempPilotos() As System.Nullable(Of Long)
            Get
                Return Me.nidempPilotosField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidempPilotosField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpaisOrigen() As System.Nullable(Of Long)
            Get
                Return Me.nidpaisOrigenField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidpaisOrigenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property fechaEtf() As String
            Get
                Return Me.fechaEtfField
            End Get
            Set(value As String)
                Me.fechaEtfField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tonelajeImpo() As System.Nullable(Of Double)
            Get
                Return Me.tonelajeImpoField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.tonelajeImpoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tonelajeCabsal() As System.Nullable(Of Double)
            Get
                Return Me.tonelajeCabsalField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.tonelajeCabsalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombrePilotos() As String
            Get
                Return Me.nombrePilotosField
            End Get
            Set(value As String)
                Me.nombrePilotosField = value
            End Set
        End Property

        ''' <summary>
        ''' On reading, text that is not a valid number, such as "12,5", makes the whole
        ''' deserialization throw InvalidOperationException rather than leaving this member Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cargaxdia() As System.Nullable(Of Double)
            Get
                Return Me.cargaxdiaField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.cargaxdiaField = value
            End Set
        End Property

        ''' <summary>
        ''' An element name on an array property makes each array item a repeated
        ''' avisoArriboOperaciones element directly under the notice, with no wrapper. For example,
        ''' two operations produce two sibling avisoArriboOperaciones elements. A Nothing array and
        ''' an empty array both produce no elements, so the receiver cannot tell those two cases
        ''' apart. A Nothing item inside the array is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avisoArriboOperaciones", IsNullable:=True)> _
        Public Property avisoArriboOperaciones() As ClsAvisoArriboOperacion()
            Get
                ' Returns the stored array reference itself. Changing an element of the returned
                ' array changes this notice.
                Return Me.avisoArriboOperacionesField
            End Get
            Set(value As ClsAvisoArriboOperacion())
                ' Stores the caller's array without copying it. Later changes the caller makes to
                ' that array appear the next time the notice is serialized.
                Me.avisoArriboOperacionesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cargaimpo() As String
            Get
                Return Me.cargaimpoField
            End Get
            Set(value As String)
                Me.cargaimpoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property modifico_navieras() As String
            Get
                Return Me.modifico_navierasField
            End Get
            Set(value As String)
                Me.modifico_navierasField = value
            End Set
        End Property

        ''' <summary>
        ''' The element is named nid. Child items carry a separate nidavisoarribo element, which is
        ''' not read from here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property desccargacabent() As String
            Get
                Return Me.desccargacabentField
            End Get
            Set(value As String)
                Me.desccargacabentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidcargaexpo() As System.Nullable(Of Long)
            Get
                Return Me.nidcargaexpoField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidcargaexpoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property desccargaimpo() As String
            Get
                Return Me.desccargaimpoField
            End Get
            Set(value As String)
                Me.desccargaimpoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set(value As String)
                Me.observacionesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cargaexpo() As String
            Get
                Return Me.cargaexpoField
            End Get
            Set(value As String)
                Me.cargaexpoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property motivoNocancelacion() As String
            Get
                Return Me.motivoNocancelacionField
            End Get
            Set(value As String)
                Me.motivoNocancelacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidcargacabent() As System.Nullable(Of Long)
            Get
                Return Me.nidcargacabentField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidcargacabentField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is niddocumento, which is separate from nid and nidviaje.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property niddocumento() As System.Nullable(Of Long)
            Get
                Return Me.niddocumentoField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.niddocumentoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property manga() As System.Nullable(Of Double)
            Get
                Return Me.mangaField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.mangaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property calado() As System.Nullable(Of Double)
            Get
                Return Me.caladoField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.caladoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidcargacabsal() As System.Nullable(Of Long)
            Get
                Return Me.nidcargacabsalField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidcargacabsalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpuertoDestino() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoDestinoField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidpuertoDestinoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidbuque() As System.Nullable(Of Long)
            Get
                Return Me.nidbuqueField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidbuqueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property desccargaexpo() As String
            Get
                Return Me.desccargaexpoField
            End Get
            Set(value As String)
                Me.desccargaexpoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property fechaEta() As String
            Get
                Return Me.fechaEtaField
            End Get
            Set(value As String)
                Me.fechaEtaField = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same unwrapped repeated-element rule as avisoArriboOperaciones. Each crew
        ''' entry becomes its own avisoArriboManiobristas element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avisoArriboManiobristas", IsNullable:=True)> _
        Public Property avisoArriboManiobristas() As ClsAvisoArriboManiobrista()
            Get
                ' Like the other array getters, this returns the live array, so callers that edit
                ' it are editing the notice.
                Return Me.avisoArriboManiobristasField
            End Get
            Set(value As ClsAvisoArriboManiobrista())
                ' Assigning an empty array and assigning Nothing lead to the same serialized
                ' result, because no avisoArriboManiobristas elements are written in either case.
                Me.avisoArriboManiobristasField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidpuertoOrigen() As System.Nullable(Of Long)
            Get
                Return Me.nidpuertoOrigenField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidpuertoOrigenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property descargaxdia() As System.Nullable(Of Double)
            Get
                Return Me.descargaxdiaField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.descargaxdiaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property desccargacabsal() As String
            Get
                Return Me.desccargacabsalField
            End Get
            Set(value As String)
                Me.desccargacabsalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cargaxdiacabsal() As System.Nullable(Of Double)
            Get
                Return Me.cargaxdiacabsalField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.cargaxdiacabsalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property modifico_maniobristas() As String
            Get
                Return Me.modifico_maniobristasField
            End Get
            Set(value As String)
                Me.modifico_maniobristasField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property estadoDelBuque() As String
            Get
                Return Me.estadoDelBuqueField
            End Get
            Set(value As String)
                Me.estadoDelBuqueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property modifico_archivos() As String
            Get
                Return Me.modifico_archivosField
            End Get
            Set(value As String)
                Me.modifico_archivosField = value
            End Set
        End Property

        ''' <summary>
        ''' Files are sent as repeated avisoArriboArchivos elements of type ClsArchivos, under the
        ''' same unwrapped rule as the other arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avisoArriboArchivos", IsNullable:=True)> _
        Public Property avisoArriboArchivos() As ClsArchivos()
            Get
                ' Returns the stored ClsArchivos array, or Nothing if the caller never set one.
                Return Me.avisoArriboArchivosField
            End Get
            Set(value As ClsArchivos())
                ' Each item becomes one avisoArriboArchivos element, written in array order. Index
                ' 0 is written first.
                Me.avisoArriboArchivosField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cargacabent() As String
            Get
                Return Me.cargacabentField
            End Get
            Set(value As String)
                Me.cargacabentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidviaje() As System.Nullable(Of Long)
            Get
                Return Me.nidviajeField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidviajeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property motivocancelacion() As String
            Get
                Return Me.motivocancelacionField
            End Get
            Set(value As String)
                Me.motivocancelacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property eslora() As System.Nullable(Of Double)
            Get
                Return Me.esloraField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.esloraField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property letrallamada() As String
            Get
                Return Me.letrallamadaField
            End Get
            Set(value As String)
                Me.letrallamadaField = value
            End Set
        End Property

        ''' <summary>
        ''' Shipping lines are sent as repeated avisoArriboNavieras elements. The same
        ''' null-versus-empty rule applies: a Nothing array and an empty array look the same on the
        ''' wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("avisoArriboNavieras", IsNullable:=True)> _
        Public Property avisoArriboNavieras() As ClsAvisoArriboNaviera()
            Get
                ' Returns the live shipping line array, the same reference that was assigned.
                Return Me.avisoArriboNavierasField
            End Get
            Set(value As ClsAvisoArriboNaviera())
                ' For example, assigning an array of three ClsAvisoArriboNaviera items writes
                ' three avisoArriboNavieras elements in index order.
                Me.avisoArriboNavierasField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property seApruebaCancelacion() As String
            Get
                Return Me.seApruebaCancelacionField
            End Get
            Set(value As String)
                Me.seApruebaCancelacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombreBuque() As String
            Get
                Return Me.nombreBuqueField
            End Get
            Set(value As String)
                Me.nombreBuqueField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property bandera() As String
            Get
                Return Me.banderaField
            End Get
            Set(value As String)
                Me.banderaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidcargaimpo() As System.Nullable(Of Long)
            Get
                Return Me.nidcargaimpoField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidcargaimpoField = value
            End Set
        End Property

        ''' <summary>
        ''' tieneManifiestoCargado is a nullable Long, so a value such as 2 is accepted and sent
        ''' unchanged. Nothing limits it to 0 or 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tieneManifiestoCargado() As System.Nullable(Of Long)
            Get
                Return Me.tieneManifiestoCargadoField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.tieneManifiestoCargadoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property descargaxdiacabent() As System.Nullable(Of Double)
            Get
                Return Me.descargaxdiacabentField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.descargaxdiacabentField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property trn() As System.Nullable(Of Double)
            Get
                Return Me.trnField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.trnField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name is mmsi. An empty string sends &lt;mmsi /&gt;, which is not the same as
        ''' nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property mmsi() As String
            Get
                Return Me.mmsiField
            End Get
            Set(value As String)
                Me.mmsiField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidempRemolcador() As System.Nullable(Of Long)
            Get
                Return Me.nidempRemolcadorField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidempRemolcadorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cargacabsal() As String
            Get
                Return Me.cargacabsalField
            End Get
            Set(value As String)
                Me.cargacabsalField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombreRemolcador() As String
            Get
                Return Me.nombreRemolcadorField
            End Get
            Set(value As String)
                Me.nombreRemolcadorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tonelajeExpo() As System.Nullable(Of Double)
            Get
                Return Me.tonelajeExpoField
            End Get
            Set(value As System.Nullable(Of Double))
                Me.tonelajeExpoField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One operation entry inside an arrival notice.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class ClsAvisoArriboOperacion

        ''' <summary>
        ''' The operation id within each array item. It is written as the nidbuqueoperacion child of
        ''' one avisoArriboOperaciones element.
        ''' </summary>
        Private nidbuqueoperacionField As System.Nullable(Of Long)

        ''' <summary>
        ''' The operation name text. It is not checked against nidbuqueoperacion.
        ''' </summary>
        Private nombreoperacionField As String

        ''' <summary>
        ''' nidavisoarribo is set separately on each item. Nothing in these classes keeps it equal
        ''' to the parent notice's nid, so the caller must fill it consistently.
        ''' </summary>
        Private nidavisoarriboField As System.Nullable(Of Long)

        ''' <summary>
        ''' Inside each avisoArriboOperaciones element, the children are nidbuqueoperacion,
        ''' nombreoperacion and nidavisoarribo, in that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidbuqueoperacion() As System.Nullable(Of Long)
            Get
                Return Me.nidbuqueoperacionField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidbuqueoperacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombreoperacion() As String
            Get
                Return Me.nombreoperacionField
            End Get
            Set(value As String)
                Me.nombreoperacionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidavisoarribo() As System.Nullable(Of Long)
            Get
                Return Me.nidavisoarriboField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidavisoarriboField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One dock crew entry inside an arrival notice. It carries its own nidavisoarribo, which is
    ''' not kept in step with the parent's nid.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class ClsAvisoArriboManiobrista

        ''' <summary>
        ''' Crew member name. It is sent as the nombremaniobrista child of each
        ''' avisoArriboManiobristas element.
        ''' </summary>
        Private nombremaniobristaField As String

        ''' <summary>
        ''' nidempresa is a nullable Long. It is written as nil when unset and as digits otherwise,
        ''' for example &lt;nidempresa&gt;7&lt;/nidempresa&gt;.
        ''' </summary>
        Private nidempresaField As System.Nullable(Of Long)

        Private nidavisoarriboField As System.Nullable(Of Long)

        ''' <summary>
        ''' The element name nombremaniobrista must keep this exact spelling and case to be
        ''' recognised by the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombremaniobrista() As String
            Get
                Return Me.nombremaniobristaField
            End Get
            Set(value As String)
                Me.nombremaniobristaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidempresaField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidempresaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidavisoarribo() As System.Nullable(Of Long)
            Get
                Return Me.nidavisoarriboField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidavisoarriboField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One shipping line entry inside an arrival notice. It has the same shape as the crew entry: a
    ''' name, nidempresa, and its own nidavisoarribo.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class ClsAvisoArriboNaviera

        ''' <summary>
        ''' Shipping line name. It becomes the nombrenaviera child of each avisoArriboNavieras
        ''' element.
        ''' </summary>
        Private nombrenavieraField As String

        ''' <summary>
        ''' The company id is held on each shipping line entry. Nothing checks it for uniqueness
        ''' across the array, so duplicates are sent as given.
        ''' </summary>
        Private nidempresaField As System.Nullable(Of Long)

        Private nidavisoarriboField As System.Nullable(Of Long)

        ''' <summary>
        ''' Element names in this class mirror ClsAvisoArriboManiobrista except for the first one,
        ''' nombrenaviera.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nombrenaviera() As String
            Get
                Return Me.nombrenavieraField
            End Get
            Set(value As String)
                Me.nombrenavieraField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidempresa() As System.Nullable(Of Long)
            Get
                Return Me.nidempresaField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidempresaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property nidavisoarribo() As System.Nullable(Of Long)
            Get
                Return Me.nidavisoarriboField
            End Get
            Set(value As System.Nullable(Of Long))
                Me.nidavisoarriboField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Reply to AvisoArriboConsulta. It holds a complete ClsAvisoArribo, child arrays included.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class AvisoArriboConsultaResponse

        ''' <summary>
        ''' Holds the complete notice from a lookup. Any child array missing from the reply is left
        ''' as it was when the object was created.
        ''' </summary>
        Private returnField As ClsAvisoArribo

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property [return]() As ClsAvisoArribo
            Get
                ' When the service answers with a nil or missing "return" element, this is
                ' Nothing. Check for that before reading any member of the notice.
                Return Me.returnField
            End Get
            Set(value As ClsAvisoArribo)
                ' Filled by the deserializer when the reply is read. Assigning it by hand only
                ' changes this local object.
                Me.returnField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Lookup request made of three plain strings. Unlike DocumentoConsulta, it sends no
    ''' ClsValidaUsuario or ClsCifrado part.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class AvisoArriboConsulta

        ''' <summary>
        ''' The first of three lookup strings. All three are sent in declaration order, String_1 to
        ''' String_3.
        ''' </summary>
        Private string_1Field As String

        Private string_2Field As String

        ''' <summary>
        ''' String_3 is written last. The element name comes from the property name String_3.
        ''' </summary>
        Private string_3Field As String

        ''' <summary>
        ''' The element name is String_1. An empty string and Nothing produce different XML, and the
        ''' service may treat them differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set(value As String)
                Me.string_1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set(value As String)
                Me.string_2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_3() As String
            Get
                Return Me.string_3Field
            End Get
            Set(value As String)
                Me.string_3Field = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Reply to AduanaMultipleDocumento. It carries a single string.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class AduanaMultipleDocumentoResponse

        ''' <summary>
        ''' Holds the string reply to AduanaMultipleDocumento. It is Nothing when the reply has no
        ''' "return" element.
        ''' </summary>
        Private returnField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(value As String)
                Me.returnField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Customs filing request. It has the same four-part shape as CaptPermisoMovimientoDocumento: a
    ''' payload object, a string, then ClsValidaUsuario and ClsCifrado. Each part is sent as a nil
    ''' element when it is Nothing.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class AduanaMultipleDocumento

        ''' <summary>
        ''' The payload for the customs filing. Its contents are nested in the ClsAduanaMultiple_1
        ''' element according to the ClsAduanaMultiple type's rules.
        ''' </summary>
        Private clsAduanaMultiple_1Field As ClsAduanaMultiple

        ''' <summary>
        ''' The second argument, String_2, which sits between the payload and the two objects that
        ''' follow it.
        ''' </summary>
        Private string_2Field As String

        ''' <summary>
        ''' The element name is ClsValidaUsuario_3. This suffix matches
        ''' CaptPermisoMovimientoDocumento's numbering but not DocumentoConsulta's.
        ''' </summary>
        Private clsValidaUsuario_3Field As ClsValidaUsuario

        ''' <summary>
        ''' The element name is ClsCifrado_4, written last in the customs filing request.
        ''' </summary>
        Private clsCifrado_4Field As ClsCifrado

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsAduanaMultiple_1() As ClsAduanaMultiple
            Get
                Return Me.clsAduanaMultiple_1Field
            End Get
            Set(value As ClsAduanaMultiple)
                Me.clsAduanaMultiple_1Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set(value As String)
                Me.string_2Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsValidaUsuario_3() As ClsValidaUsuario
            Get
                Return Me.clsValidaUsuario_3Field
            End Get
            Set(value As ClsValidaUsuario)
                Me.clsValidaUsuario_3Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property ClsCifrado_4() As ClsCifrado
            Get
                Return Me.clsCifrado_4Field
            End Get
            Set(value As ClsCifrado)
                Me.clsCifrado_4Field = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Reply to a customs lookup. It returns a ClsDocumento rather than a string.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")> _
    Public Class AduanaMultipleConsultaResponse

        ''' <summary>
        ''' Holds a ClsDocumento instead of text. The shape of what comes back is defined by that
        ''' type, not by this reply class.
        ''' </summary>
        Private returnField As ClsDocumento

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property [return]() As ClsDocumento
            Get
                ' This is Nothing when the reply's "return" element is nil or absent. Callers must
                ' test for that before dereferencing it.
                Return Me.returnField
            End Get
            Set(value As ClsDocumento)
                ' Used by the deserializer. A reply whose "return" element is nil leaves this as
                ' Nothing.
                Me.returnField = value
            End Set
        End Property
    End Class

End Namespace
