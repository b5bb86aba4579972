' Declares plain property bags for the XML elements exchanged with a web service, with every class
' placed in one shared XML type namespace. ClsFormatoUnico is the largest record: it holds
' repeated ClsFormatoUnicoPersonal, ClsFormatoUnicoVehiculo and ClsArchivos items, and each
' personal or vehicle item holds its own file items whose bytes travel as base64 text.
' FormatoUnicoConsultaResponse and EstadisticaBuqMuellesResponse each wrap a single object under
' an element named return, while FormatoUnicoConsulta and EstadisticaConsulta hold only flat
' scalar values. No class validates, converts or links anything: every property just stores and
' returns its backing field, so XmlSerializer decides the wire shape from the attributes alone.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    ''' <summary>
    ''' Serializable lets the private fields also go through runtime serialization, XmlType puts the
    ''' type in the shared service namespace so the element names below must match the peer's schema
    ''' there, and DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsFormatoUnico
        
        ''' <summary>
        ''' Backing array for the repeated personal elements; it stays Nothing until a caller or the
        ''' deserializer assigns it, so readers must check for Nothing before looping.
        ''' </summary>
        Private personalField() As ClsFormatoUnicoPersonal
        
        ''' <summary>
        ''' Every String field here holds whatever text arrives; nothing trims, checks length or
        ''' rejects empty text.
        ''' </summary>
        Private idcredencialAcuseReciboField As String
        
        Private nombreTipoEmpresaAccesoField As String
        
        ''' <summary>
        ''' Backing array for the repeated vehiculos elements; like personalField it starts as
        ''' Nothing, and the class keeps no count separate from the array itself.
        ''' </summary>
        Private vehiculosField() As ClsFormatoUnicoVehiculo
        
        Private motivoActividadField As String
        
        Private nombreTipoSolicitudAccesoField As String
        
        ''' <summary>
        ''' Kept as a String, not a date type, so the text is never parsed here; any format the peer
        ''' sends comes back out unchanged, and callers that need a real date must parse it
        ''' themselves and handle failure.
        ''' </summary>
        Private fechaActualizacionField As String
        
        ''' <summary>
        ''' Nullable(Of Long) lets a missing or nil element be told apart from zero: HasValue is
        ''' False for Nothing, while 0 is a real value that is written out. With Option Strict Off,
        ''' assigning a String such as "12" compiles and converts at run time, and a non-numeric
        ''' String throws InvalidCastException.
        ''' </summary>
        Private tipoEmpresaAccesoField As System.Nullable(Of Long)
        
        Private empresaProveedoraField As String
        
        Private razonSocialSolicitanteField As String
        
        Private fechaEntregaField As String
        
        Private nombreTipoTramiteField As String
        
        Private entregaCredencialField As String
        
        ''' <summary>
        ''' Numeric id held as Nullable(Of Long); a value too large for Long in the incoming XML
        ''' makes deserialization of the whole message fail, not just this field.
        ''' </summary>
        Private nidempresaField As System.Nullable(Of Long)
        
        Private nombreAcuseReciboField As String
        
        Private fechaFinVigenciaField As String
        
        ''' <summary>
        ''' Nothing here ties this count to the length of any array in the record; it is stored
        ''' exactly as received or assigned.
        ''' </summary>
        Private cantidadEntregadaField As System.Nullable(Of Long)
        
        Private modificoPersonalField As String
        
        ''' <summary>
        ''' Id of this record; personal and vehicle items carry their own nidFormatoUnico values,
        ''' but no code in these classes copies this value into them or checks that they match.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private patenteField As String
        
        Private fechaInicioVigenciaField As String
        
        ''' <summary>
        ''' ClsArchivos items keep their ids as Strings, unlike the Long ids used elsewhere in this
        ''' record, so comparing ClsArchivos.niddocumento with niddocumento below needs an explicit
        ''' conversion.
        ''' </summary>
        Private archivosField() As ClsArchivos
        
        Private nombreAreaEspecificaField As String
        
        Private nombreAreaTrabajoField As String
        
        Private nombreResponsableField As String
        
        Private nidareaTrabajoField As System.Nullable(Of Long)
        
        Private tipoSolicitudAccesoField As System.Nullable(Of Long)
        
        Private observacionesField As String
        
        ''' <summary>
        ''' Long here, while the same element name in ClsArchivos is a String; both still serialize
        ''' as text in XML, but the schema types differ, so the two can't be swapped without
        ''' changing the peer's contract.
        ''' </summary>
        Private niddocumentoField As System.Nullable(Of Long)
        
        Private tipoTramiteField As System.Nullable(Of Long)
        
        Private modificoVehiculosField As String
        
        Private representanteLegalField As String
        
        ''' <summary>
        ''' The explicit name "personal" without an XmlArray wrapper makes the array flat: each item
        ''' is written as its own sibling personal element, in array order. Because the name is
        ''' fixed here, renaming the property would not change the XML, and IsNullable applies to
        ''' each item, so a Nothing entry is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("personal", IsNullable:=true)>  _
        Public Property personal() As ClsFormatoUnicoPersonal()
            Get
                ' Returns the stored array itself, not a copy, so changing an item through the
                ' returned array changes this object.
                Return Me.personalField
            End Get
            Set
                ' Stores the caller's array reference as given; Nothing is accepted and simply
                ' makes the serializer write no personal elements.
                Me.personalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value come out as an empty element marked xsi:nil
        ''' instead of being left out; on reading, both a nil element and a missing element give
        ''' Nothing, so the two cases can't be told apart afterwards.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idcredencialAcuseRecibo() As String
            Get
                Return Me.idcredencialAcuseReciboField
            End Get
            Set
                Me.idcredencialAcuseReciboField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No explicit element name is given, so the XML name is the property name itself; renaming
        ''' this property renames the element on the wire and breaks matching with the peer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreTipoEmpresaAcceso() As String
            Get
                Return Me.nombreTipoEmpresaAccesoField
            End Get
            Set
                Me.nombreTipoEmpresaAccesoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated vehiculos elements, one per array item; an array of length zero and
        ''' Nothing both write no vehicle elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("vehiculos", IsNullable:=true)>  _
        Public Property vehiculos() As ClsFormatoUnicoVehiculo()
            Get
                ' Same reference semantics as personal: callers get the live array, so edits
                ' through it are visible in this record.
                Return Me.vehiculosField
            End Get
            Set
                Me.vehiculosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property motivoActividad() As String
            Get
                Return Me.motivoActividadField
            End Get
            Set
                Me.motivoActividadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreTipoSolicitudAcceso() As String
            Get
                Return Me.nombreTipoSolicitudAccesoField
            End Get
            Set
                Me.nombreTipoSolicitudAccesoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String in and out; for example, the text "01/02/2020" and the text "2020-02-01"
        ''' are both kept as sent, because no conversion happens in either direction.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaActualizacion() As String
            Get
                Return Me.fechaActualizacionField
            End Get
            Set
                Me.fechaActualizacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When HasValue is False the serializer writes a nil element rather than 0; reading a nil
        ''' element back sets this to Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoEmpresaAcceso() As System.Nullable(Of Long)
            Get
                Return Me.tipoEmpresaAccesoField
            End Get
            Set
                Me.tipoEmpresaAccesoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored verbatim; an empty String is written as an empty element, not as nil, so only
        ''' Nothing produces the nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresaProveedora() As String
            Get
                Return Me.empresaProveedoraField
            End Get
            Set
                Me.empresaProveedoraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property razonSocialSolicitante() As String
            Get
                Return Me.razonSocialSolicitanteField
            End Get
            Set
                Me.razonSocialSolicitanteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaEntrega() As String
            Get
                Return Me.fechaEntregaField
            End Get
            Set
                Me.fechaEntregaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreTipoTramite() As String
            Get
                Return Me.nombreTipoTramiteField
            End Get
            Set
                Me.nombreTipoTramiteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property entregaCredencial() As String
            Get
                Return Me.entregaCredencialField
            End Get
            Set
                Me.entregaCredencialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable id exposed unchanged; code reading it must use HasValue or GetValueOrDefault,
        ''' because reading Value when empty throws InvalidOperationException.
        ''' </summary>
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
        Public Property nombreAcuseRecibo() As String
            Get
                Return Me.nombreAcuseReciboField
            End Get
            Set
                Me.nombreAcuseReciboField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaFinVigencia() As String
            Get
                Return Me.fechaFinVigenciaField
            End Get
            Set
                Me.fechaFinVigenciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Count passed through untouched; a negative number is accepted, since Long allows it and
        ''' no check exists here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadEntregada() As System.Nullable(Of Long)
            Get
                Return Me.cantidadEntregadaField
            End Get
            Set
                Me.cantidadEntregadaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modificoPersonal() As String
            Get
                Return Me.modificoPersonalField
            End Get
            Set
                Me.modificoPersonalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes nidField; the element is named nid, the same as the id elements in the child
        ''' classes, but each belongs to its own XML type, so they don't clash.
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
        ''' Kept as a String, so any leading zeros or letters in the text are preserved exactly.
        ''' </summary>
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
        Public Property fechaInicioVigencia() As String
            Get
                Return Me.fechaInicioVigenciaField
            End Get
            Set
                Me.fechaInicioVigenciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated archivos elements of type ClsArchivos; the personal and vehicle child
        ''' classes also use the element name archivos, but with different item types, so the name
        ''' alone doesn't say which type is meant.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("archivos", IsNullable:=true)>  _
        Public Property archivos() As ClsArchivos()
            Get
                ' Returns the live array; replacing an entry in it also replaces the file item
                ' held by this record.
                Return Me.archivosField
            End Get
            Set
                Me.archivosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Name-only text stored as received; nothing here keeps it in step with nidareaTrabajo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreAreaEspecifica() As String
            Get
                Return Me.nombreAreaEspecificaField
            End Get
            Set
                Me.nombreAreaEspecificaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreAreaTrabajo() As String
            Get
                Return Me.nombreAreaTrabajoField
            End Get
            Set
                Me.nombreAreaTrabajoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreResponsable() As String
            Get
                Return Me.nombreResponsableField
            End Get
            Set
                Me.nombreResponsableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Numeric id paired in the schema with text fields, but the class keeps the two
        ''' independent: setting one never updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidareaTrabajo() As System.Nullable(Of Long)
            Get
                Return Me.nidareaTrabajoField
            End Get
            Set
                Me.nidareaTrabajoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoSolicitudAcceso() As System.Nullable(Of Long)
            Get
                Return Me.tipoSolicitudAccesoField
            End Get
            Set
                Me.tipoSolicitudAccesoField = value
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
        ''' Nullable(Of Long) exposure of niddocumentoField; see the type note on that field before
        ''' comparing it with ClsArchivos values.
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
        Public Property tipoTramite() As System.Nullable(Of Long)
            Get
                Return Me.tipoTramiteField
            End Get
            Set
                Me.tipoTramiteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as a String, not a Boolean, so any text is accepted and the class gives no
        ''' meaning to particular values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modificoVehiculos() As String
            Get
                Return Me.modificoVehiculosField
            End Get
            Set
                Me.modificoVehiculosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last member of the record; the XML element uses the property name representanteLegal as
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property representanteLegal() As String
            Get
                Return Me.representanteLegalField
            End Get
            Set
                Me.representanteLegalField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One repeated item inside ClsFormatoUnico.personal; it carries its own list of file
    ''' attachments and a back-reference id field that nothing here fills in automatically.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsFormatoUnicoPersonal
        
        Private nombreTipoAccesoField As String
        
        Private fechaNacimientoField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private credencialField As String
        
        Private folioField As System.Nullable(Of Long)
        
        Private apellidomatField As String
        
        ''' <summary>
        ''' Attachments for this one item, held as a flat array of ClsFormatoUnicoPersonalArchivo;
        ''' Nothing until assigned.
        ''' </summary>
        Private archivosField() As ClsFormatoUnicoPersonalArchivo
        
        Private tipoPersonalField As System.Nullable(Of Long)
        
        Private nombreTipoPersonalField As String
        
        Private rfcField As String
        
        Private tipoAccesoField As System.Nullable(Of Long)
        
        Private nombreField As String
        
        Private curpField As String
        
        ''' <summary>
        ''' Held as Long, so numeric text with leading zeros loses them: an incoming 0123 is stored
        ''' as 123 and is written back as 123.
        ''' </summary>
        Private nssField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Id meant to refer to the containing record; the parent class never sets it, so it holds
        ''' only what the peer or a caller supplies.
        ''' </summary>
        Private nidFormatoUnicoField As System.Nullable(Of Long)
        
        Private apellidopatField As String
        
        ''' <summary>
        ''' Descriptive text stored as received; no link to tipoAcceso is enforced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreTipoAcceso() As String
            Get
                Return Me.nombreTipoAccesoField
            End Get
            Set
                Me.nombreTipoAccesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaNacimiento() As String
            Get
                Return Me.fechaNacimientoField
            End Get
            Set
                Me.fechaNacimientoField = value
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
        Public Property credencial() As String
            Get
                Return Me.credencialField
            End Get
            Set
                Me.credencialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable folio number; Nothing is written as a nil element, zero as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folio() As System.Nullable(Of Long)
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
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
        
        ''' <summary>
        ''' Flat repeated archivos elements whose items are ClsFormatoUnicoPersonalArchivo, not
        ''' ClsArchivos, even though the element name matches the parent's file list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("archivos", IsNullable:=true)>  _
        Public Property archivos() As ClsFormatoUnicoPersonalArchivo()
            Get
                ' Returns the stored array itself, so adding or replacing files means building and
                ' assigning a new array, since arrays don't grow in place.
                Return Me.archivosField
            End Get
            Set
                Me.archivosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoPersonal() As System.Nullable(Of Long)
            Get
                Return Me.tipoPersonalField
            End Get
            Set
                Me.tipoPersonalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreTipoPersonal() As String
            Get
                Return Me.nombreTipoPersonalField
            End Get
            Set
                Me.nombreTipoPersonalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String without format checks, so the class neither validates nor normalizes
        ''' case or length.
        ''' </summary>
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
        Public Property tipoAcceso() As System.Nullable(Of Long)
            Get
                Return Me.tipoAccesoField
            End Get
            Set
                Me.tipoAccesoField = value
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
        Public Property curp() As String
            Get
                Return Me.curpField
            End Get
            Set
                Me.curpField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the Long value; see the field note about leading zeros being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nss() As System.Nullable(Of Long)
            Get
                Return Me.nssField
            End Get
            Set
                Me.nssField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the back-reference id unchanged; callers building a record must set it
        ''' themselves if the peer expects it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidFormatoUnico() As System.Nullable(Of Long)
            Get
                Return Me.nidFormatoUnicoField
            End Get
            Set
                Me.nidFormatoUnicoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Final text member of the personal item, stored and returned as is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellidopat() As String
            Get
                Return Me.apellidopatField
            End Get
            Set
                Me.apellidopatField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' File attachment of a personal item; its content travels inline as base64 inside the XML
    ''' message, so large files make the whole message larger.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsFormatoUnicoPersonalArchivo
        
        Private nombreField As String
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Raw file bytes; the class keeps the array reference given to it and does not copy it.
        ''' </summary>
        Private archivoField() As Byte
        
        Private tipoArchivoField As System.Nullable(Of Long)
        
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
        ''' DataType base64Binary makes the serializer encode the bytes as base64 text on write and
        ''' decode them on read; base64 grows the data by about a third, so 3000 bytes become 4000
        ''' characters. A Nothing array is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property archivo() As Byte()
            Get
                ' Returns the same byte array, so writing into it alters the stored file content.
                Return Me.archivoField
            End Get
            Set
                Me.archivoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable numeric type code for the file; no value is checked against any list here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoArchivo() As System.Nullable(Of Long)
            Get
                Return Me.tipoArchivoField
            End Get
            Set
                Me.tipoArchivoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One repeated item inside ClsFormatoUnico.vehiculos; like the personal item it owns a file
    ''' list and carries an unenforced back-reference id.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsFormatoUnicoVehiculo
        
        Private polizaField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private nombreMarcaField As String
        
        Private folioField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Attachments for this vehicle item, as a flat array of ClsFormatoUnicoVehiculoArchivo;
        ''' Nothing until assigned.
        ''' </summary>
        Private archivosField() As ClsFormatoUnicoVehiculoArchivo
        
        ''' <summary>
        ''' Numeric id paired with nombreModelo; the two are set independently and never kept in
        ''' step here.
        ''' </summary>
        Private nidmodeloField As System.Nullable(Of Long)
        
        Private nombreModeloField As String
        
        Private vinField As String
        
        Private observacionesField As String
        
        ''' <summary>
        ''' Kept as a String, so no date parsing or range check happens in this class.
        ''' </summary>
        Private fechaVigenciaPolizaField As String
        
        Private colorField As String
        
        Private nidmarcaField As System.Nullable(Of Long)
        
        Private placaField As String
        
        ''' <summary>
        ''' Back-reference id to the containing record; not filled in by ClsFormatoUnico.
        ''' </summary>
        Private nidFormatoUnicoField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property poliza() As String
            Get
                Return Me.polizaField
            End Get
            Set
                Me.polizaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes this item's own id, distinct from the nidFormatoUnico back-reference below.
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
        Public Property nombreMarca() As String
            Get
                Return Me.nombreMarcaField
            End Get
            Set
                Me.nombreMarcaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folio() As System.Nullable(Of Long)
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated archivos elements whose items are ClsFormatoUnicoVehiculoArchivo; the same
        ''' element name appears in the other file-bearing classes with other item types.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("archivos", IsNullable:=true)>  _
        Public Property archivos() As ClsFormatoUnicoVehiculoArchivo()
            Get
                Return Me.archivosField
            End Get
            Set
                Me.archivosField = value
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
        Public Property nombreModelo() As String
            Get
                Return Me.nombreModeloField
            End Get
            Set
                Me.nombreModeloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vin() As String
            Get
                Return Me.vinField
            End Get
            Set
                Me.vinField = value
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
        ''' Plain String round trip; callers comparing these values as dates must parse them first
        ''' and handle text that doesn't parse.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaVigenciaPoliza() As String
            Get
                Return Me.fechaVigenciaPolizaField
            End Get
            Set
                Me.fechaVigenciaPolizaField = value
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
        Public Property nidmarca() As System.Nullable(Of Long)
            Get
                Return Me.nidmarcaField
            End Get
            Set
                Me.nidmarcaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text stored exactly as given; the class doesn't trim or change case.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the back-reference id; callers must set it themselves when building outgoing
        ''' items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidFormatoUnico() As System.Nullable(Of Long)
            Get
                Return Me.nidFormatoUnicoField
            End Get
            Set
                Me.nidFormatoUnicoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' File attachment of a vehicle item; it has the same four members as
    ''' ClsFormatoUnicoPersonalArchivo but is a separate XML type, so instances of one can't be
    ''' placed in the other's array.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsFormatoUnicoVehiculoArchivo
        
        Private nombreField As String
        
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Raw bytes held by reference, so the same array may be shared with whoever assigned it.
        ''' </summary>
        Private archivoField() As Byte
        
        Private tipoArchivoField As System.Nullable(Of Long)
        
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
        ''' Encoded as base64 text by the serializer; for example, the 3 bytes 1, 2, 3 are written
        ''' as the 4 characters AQID.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property archivo() As Byte()
            Get
                Return Me.archivoField
            End Get
            Set
                Me.archivoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable numeric type code, written as nil when it has no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoArchivo() As System.Nullable(Of Long)
            Get
                Return Me.tipoArchivoField
            End Get
            Set
                Me.tipoArchivoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' File entry of the top-level record; unlike the other file classes, every member except the
    ''' content is a String, ids included, so numeric handling is left to callers.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsArchivos
        
        Private nombreField As String
        
        Private niddocumentoField As String
        
        ''' <summary>
        ''' Id kept as text; converting it to a number may fail if the peer sends non-numeric text.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' Stored as given and never computed from archivo, so it can disagree with the actual byte
        ''' count.
        ''' </summary>
        Private longitudField As String
        
        ''' <summary>
        ''' File bytes carried inline as base64; Nothing is written as a nil element.
        ''' </summary>
        Private archivoField() As Byte
        
        Private transporteField As String
        
        Private descripcionField As String
        
        Private nidtipodearchivoField As String
        
        Private prealtaField As String
        
        ''' <summary>
        ''' Stored text only; nothing here computes it from archivo or checks it against the bytes.
        ''' </summary>
        Private hashField As String
        
        Private constanciaexpedienteField As String
        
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
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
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
        Public Property longitud() As String
            Get
                Return Me.longitudField
            End Get
            Set
                Me.longitudField = value
            End Set
        End Property
        
        ''' <summary>
        ''' base64Binary encoding applies here too; an empty array and Nothing are written
        ''' differently, as an empty element and a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property archivo() As Byte()
            Get
                Return Me.archivoField
            End Get
            Set
                Me.archivoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transporte() As String
            Get
                Return Me.transporteField
            End Get
            Set
                Me.transporteField = value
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
        Public Property nidtipodearchivo() As String
            Get
                Return Me.nidtipodearchivoField
            End Get
            Set
                Me.nidtipodearchivoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property prealta() As String
            Get
                Return Me.prealtaField
            End Get
            Set
                Me.prealtaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes the stored text unchanged; no hashing happens in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hash() As String
            Get
                Return Me.hashField
            End Get
            Set
                Me.hashField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last text member of the file entry, serialized under its property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property constanciaexpediente() As String
            Get
                Return Me.constanciaexpedienteField
            End Get
            Set
                Me.constanciaexpedienteField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper holding one ClsFormatoUnico under an element named return; if that object
    ''' is Nothing, the element is still written, marked nil.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class FormatoUnicoConsultaResponse
        
        Private returnField As ClsFormatoUnico
        
        ''' <summary>
        ''' Square brackets escape the Visual Basic keyword Return so it can name a property; the
        ''' XML element name is plain return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsFormatoUnico
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds three text values whose element names are String_1 to String_3 exactly; the peer
    ''' matches them by these names, so they must not be renamed.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class FormatoUnicoConsulta
        
        Private string_1Field As String
        
        Private string_2Field As String
        
        Private string_3Field As String
        
        ''' <summary>
        ''' Element name is String_1 with that capitalization, taken straight from the property
        ''' name.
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
    ''' Flat holder mixing three nullable Long values and two Strings; each is written under its
    ''' numbered property name.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class EstadisticaConsulta
        
        Private long_1Field As System.Nullable(Of Long)
        
        Private long_2Field As System.Nullable(Of Long)
        
        Private string_3Field As String
        
        Private string_4Field As String
        
        Private long_5Field As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Nothing is written as a nil element, so a missing number is told apart from 0 on the
        ''' wire.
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
        Public Property Long_2() As System.Nullable(Of Long)
            Get
                Return Me.long_2Field
            End Get
            Set
                Me.long_2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the name String_3 with a property of FormatoUnicoConsulta, but the two belong to
        ''' different XML types and are unrelated.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_4() As String
            Get
                Return Me.string_4Field
            End Get
            Set
                Me.string_4Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last numeric value of this holder, nullable like Long_1 and Long_2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Long_5() As System.Nullable(Of Long)
            Get
                Return Me.long_5Field
            End Get
            Set
                Me.long_5Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response wrapper holding one BuqMuelles object under an element named return, written as nil
    ''' when empty.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class EstadisticaBuqMuellesResponse
        
        Private returnField As BuqMuelles
        
        ''' <summary>
        ''' Bracketed keyword name again; the XML element is return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As BuqMuelles
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Flat record with no nested arrays; its flag-like members are Strings, not Booleans, so any
    ''' text is accepted.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class BuqMuelles
        
        Private enmiendaField As String
        
        Private ptdaBuqMuelleField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The field starts with a lowercase h, but the XML element takes the property name
        ''' HAtraque, with a capital H.
        ''' </summary>
        Private hAtraqueField As String
        
        Private atraqueOficialField As String
        
        Private hDesatraqueField As String
        
        Private agenciamientoField As String
        
        Private muelleField As System.Nullable(Of Long)
        
        Private clienteFacturarField As System.Nullable(Of Long)
        
        Private navieraField As System.Nullable(Of Long)
        
        Private desatraqueOficialField As String
        
        ''' <summary>
        ''' Stored as free text; the class attaches no meaning to values such as "S" or "N".
        ''' </summary>
        Private exentoPagoMuelleField As String
        
        Private liberaZarpeField As String
        
        Private usernameField As String
        
        Private vidField As System.Nullable(Of Long)
        
        Private malTiempoField As String
        
        Private liberadoPagoMuelleField As String
        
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
        Public Property ptdaBuqMuelle() As System.Nullable(Of Long)
            Get
                Return Me.ptdaBuqMuelleField
            End Get
            Set
                Me.ptdaBuqMuelleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Element name is HAtraque, taken from the property and not from the field; keep this
        ''' casing, because XML element names are case-sensitive and the peer would not match
        ''' hAtraque.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HAtraque() As String
            Get
                Return Me.hAtraqueField
            End Get
            Set
                Me.hAtraqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property atraqueOficial() As String
            Get
                Return Me.atraqueOficialField
            End Get
            Set
                Me.atraqueOficialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same naming rule as HAtraque: the element is HDesatraque with a capital H.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HDesatraque() As String
            Get
                Return Me.hDesatraqueField
            End Get
            Set
                Me.hDesatraqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property agenciamiento() As String
            Get
                Return Me.agenciamientoField
            End Get
            Set
                Me.agenciamientoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As System.Nullable(Of Long)
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property clienteFacturar() As System.Nullable(Of Long)
            Get
                Return Me.clienteFacturarField
            End Get
            Set
                Me.clienteFacturarField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable numeric id stored as given; no check against any catalog happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As System.Nullable(Of Long)
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desatraqueOficial() As String
            Get
                Return Me.desatraqueOficialField
            End Get
            Set
                Me.desatraqueOficialField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property exentoPagoMuelle() As String
            Get
                Return Me.exentoPagoMuelleField
            End Get
            Set
                Me.exentoPagoMuelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property liberaZarpe() As String
            Get
                Return Me.liberaZarpeField
            End Get
            Set
                Me.liberaZarpeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text passed through unchanged; nothing here fills it from the current user.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable Long id, written as a nil element when it has no value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As System.Nullable(Of Long)
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property malTiempo() As String
            Get
                Return Me.malTiempoField
            End Get
            Set
                Me.malTiempoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last member of BuqMuelles; like the other flag-like members it is a String, written as
        ''' nil when Nothing and as an empty element when it is an empty String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property liberadoPagoMuelle() As String
            Get
                Return Me.liberadoPagoMuelleField
            End Get
            Set
                Me.liberadoPagoMuelleField = value
            End Set
        End Property
    End Class
    
End Namespace
