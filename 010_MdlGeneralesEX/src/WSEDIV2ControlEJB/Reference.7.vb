' Defines six data-transfer classes that XmlSerializer maps to and from elements of one
' web-service XML namespace. Each class keeps private backing fields behind public read-write
' properties and has no logic of its own. Data comes in when a caller or the serializer sets a
' property, and goes out when the serializer reads the property to write an element, so the
' classes share no state and need no call order. Several member names recur across classes (vid,
' trafico, idencabezado, muelle, maniobrista, cprocesado), which lets values be copied between
' types, though a few names change type from class to class. Option Strict Off lets narrowing
' assignments into these typed properties compile, so a type mismatch shows up only at run time.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    ''' <summary>
    ''' Holds mostly Nullable(Of Long) and String members plus one Nullable(Of Double); the nullable
    ''' value types let an absent number be told apart from zero, which a plain Long could not do.
    ''' Serializable lets runtime serializers copy the private fields, but XmlSerializer ignores
    ''' fields and works only through the public properties, so a new member needs both a field and
    ''' a matching property to reach the XML. XmlType sets the namespace the serializer uses for
    ''' this type, and it must match the one the service uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDesgloseContenedores
        
        ''' <summary>
        ''' Starts as Nothing; if it is never set, the serializer still writes a sello element,
        ''' marked with xsi:nil set to true, instead of leaving the element out.
        ''' </summary>
        Private selloField As String
        
        Private id_mciaField As String
        
        ''' <summary>
        ''' When HasValue is False the property serializes as a nil element, while a stored 0 is
        ''' written as the text 0, so a caller can send an explicit zero that stays distinct from no
        ''' value.
        ''' </summary>
        Private tipo_contField As System.Nullable(Of Long)
        
        Private capacidadField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Holds any 64-bit signed value; incoming text with a fraction, such as 3.5, or beyond the
        ''' Long range makes deserialization fail with an exception instead of rounding or clipping.
        ''' </summary>
        Private numero_ad_salField As System.Nullable(Of Long)
        
        Private tipo_contm3Field As System.Nullable(Of Long)
        
        Private navieraField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' String members need no parsing, so any text the service sends, numeric or not, is
        ''' accepted here without an exception.
        ''' </summary>
        Private tipo_maniobraField As String
        
        Private puertoField As System.Nullable(Of Long)
        
        Private numero_aut_salField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Kept as String, so the text round-trips unchanged: 0012 stays 0012, whereas a Long?
        ''' member would read the same element as 12 and write it back as 12.
        ''' </summary>
        Private num_contField As String
        
        Private numero_aduanaField As System.Nullable(Of Long)
        
        Private acuse_aduanaField As String
        
        Private ptda_mciaField As System.Nullable(Of Long)
        
        Private ptda_contField As System.Nullable(Of Long)
        
        Private traficoField As String
        
        ''' <summary>
        ''' Long? here and in the four detail classes, but ClsDocumentoConsulta declares vid as
        ''' String; moving a value between them needs a conversion, and converting an empty or
        ''' non-numeric string to Long throws.
        ''' </summary>
        Private vidField As System.Nullable(Of Long)
        
        Private acuse_aut_salField As String
        
        Private estadoField As String
        
        Private acuse_ad_salField As String
        
        ''' <summary>
        ''' The only floating-point member of this class; XmlSerializer formats Double with
        ''' invariant culture, so 1250.5 goes out as 1250.5 even where the thread culture uses a
        ''' comma as decimal separator.
        ''' </summary>
        Private taraField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' On reading, both the nil form and a completely missing sello element leave this property
        ''' Nothing, so after deserialization the two cases cannot be told apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello() As String
            Get
                ' The serializer calls this getter when writing, so whatever is stored here,
                ' including Nothing, is exactly what goes into the message.
                Return Me.selloField
            End Get
            Set
                ' No trimming, range or format check happens on assignment; any validation has to
                ' be done before the value is set.
                Me.selloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property id_mcia() As String
            Get
                Return Me.id_mciaField
            End Get
            Set
                Me.id_mciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the property name, not from the field; after a rename, an
        ''' incoming tipo_cont element no longer matches, XmlSerializer skips it as unknown, and the
        ''' property stays Nothing without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_cont() As System.Nullable(Of Long)
            Get
                Return Me.tipo_contField
            End Get
            Set
                Me.tipo_contField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The capacidad element text is parsed with culture-independent integer rules: 40 becomes
        ''' 40, but 40.0 or 40,5 cause a deserialization exception.
        ''' </summary>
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
        Public Property numero_ad_sal() As System.Nullable(Of Long)
            Get
                Return Me.numero_ad_salField
            End Get
            Set
                Me.numero_ad_salField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_contm3() As System.Nullable(Of Long)
            Get
                Return Me.tipo_contm3Field
            End Get
            Set
                Me.tipo_contm3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As System.Nullable(Of Long)
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For String members, an empty tipo_maniobra element gives an empty string, while the nil
        ''' form gives Nothing, so a caller testing for no value should check both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_maniobra() As String
            Get
                Return Me.tipo_maniobraField
            End Get
            Set
                Me.tipo_maniobraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puerto() As System.Nullable(Of Long)
            Get
                Return Me.puertoField
            End Get
            Set
                Me.puertoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read Value only after checking HasValue; reading Value when the element arrived nil, or
        ''' was never set, throws InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_aut_sal() As System.Nullable(Of Long)
            Get
                Return Me.numero_aut_salField
            End Get
            Set
                Me.numero_aut_salField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property num_cont() As String
            Get
                Return Me.num_contField
            End Get
            Set
                Me.num_contField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing two of these nullable properties with = in VB gives Nothing when either side
        ''' has no value, so an If on that comparison takes the Else branch even when both sides are
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_aduana() As System.Nullable(Of Long)
            Get
                Return Me.numero_aduanaField
            End Get
            Set
                Me.numero_aduanaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property acuse_aduana() As String
            Get
                Return Me.acuse_aduanaField
            End Get
            Set
                Me.acuse_aduanaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_mcia() As System.Nullable(Of Long)
            Get
                Return Me.ptda_mciaField
            End Get
            Set
                Me.ptda_mciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_cont() As System.Nullable(Of Long)
            Get
                Return Me.ptda_contField
            End Get
            Set
                Me.ptda_contField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same element name and Long? type as vid in ClsDetopercont, ClsDetvehiculos,
        ''' ClsDetopertiempos and ClsDetopergral, so the value can be assigned across directly.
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
        Public Property acuse_aut_sal() As String
            Get
                Return Me.acuse_aut_salField
            End Get
            Set
                Me.acuse_aut_salField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property acuse_ad_sal() As String
            Get
                Return Me.acuse_ad_salField
            End Get
            Set
                Me.acuse_ad_salField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A tara of 0 is written as 0 and Nothing as nil, so zero and absent stay distinct on the
        ''' wire and come back distinct when read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tara() As System.Nullable(Of Double)
            Get
                Return Me.taraField
            End Get
            Set
                Me.taraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every member is a String, including vid, fecha_Creacion and eta, so deserialization never
    ''' parses numbers or dates here and never fails on their format; text arrives verbatim and
    ''' callers convert it themselves. DebuggerStepThrough makes the debugger step over these
    ''' accessors instead of into them, and DesignerCategory code keeps Visual Studio opening the
    ''' class in code view. The class-level attributes match those of the other five classes, so it
    ''' lives in the same namespace.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDocumentoConsulta
        
        ''' <summary>
        ''' Every backing field here starts as Nothing, so a new instance serializes each member as
        ''' a nil element until a value is assigned.
        ''' </summary>
        Private asuntoField As String
        
        Private nombre_Estado_DocField As String
        
        Private nombre_Empresa_EstadoField As String
        
        Private tipodocumentoField As String
        
        Private nombre_UsuarioField As String
        
        Private usuarioField As String
        
        Private nombre_AutoasignadoField As String
        
        Private nid_AutoasignadoField As String
        
        Private nidempresaField As String
        
        Private nidusuarioField As String
        
        Private codigoField As String
        
        ''' <summary>
        ''' Stored as an ordinary String, and the serializer writes it as element text the same way
        ''' as every other member of this class.
        ''' </summary>
        Private passwordField As String
        
        Private secuenciaField As String
        
        Private nombre_Tipo_DocumentoField As String
        
        Private nidField As String
        
        Private descripcionField As String
        
        Private articuloField As String
        
        Private etaField As String
        
        Private aduanaTipoMovimientoField As String
        
        Private nombre_ClienteField As String
        
        Private nombre_RolflujoField As String
        
        Private buqueField As String
        
        Private nombre_EmpresaField As String
        
        Private nid_RolflujoField As String
        
        Private rfc_ClienteField As String
        
        Private nid_Empresa_FlujoField As String
        
        Private nid_Estado_ProcesoField As String
        
        Private folios_DepositoField As String
        
        Private folio_EntradaField As String
        
        ''' <summary>
        ''' Text rather than DateTime, so whatever date format the service uses passes through
        ''' untouched and the serializer applies no time-zone shift.
        ''' </summary>
        Private fecha_CreacionField As String
        
        Private contenedoresField As String
        
        ''' <summary>
        ''' String here, unlike the Long? vid elsewhere in this file; an empty or non-numeric value
        ''' has to be handled before it is assigned to one of those.
        ''' </summary>
        Private vidField As String
        
        Private nombre_BuqueField As String
        
        Private nid_EspecificoField As String
        
        ''' <summary>
        ''' The serializer writes elements in the order the properties are declared, so moving a
        ''' property changes where its element appears in the outgoing message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property asunto() As String
            Get
                Return Me.asuntoField
            End Get
            Set
                Me.asuntoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Estado_Doc() As String
            Get
                Return Me.nombre_Estado_DocField
            End Get
            Set
                Me.nombre_Estado_DocField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Empresa_Estado() As String
            Get
                Return Me.nombre_Empresa_EstadoField
            End Get
            Set
                Me.nombre_Empresa_EstadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipodocumento() As String
            Get
                Return Me.tipodocumentoField
            End Get
            Set
                Me.tipodocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Usuario() As String
            Get
                Return Me.nombre_UsuarioField
            End Get
            Set
                Me.nombre_UsuarioField = value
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
        Public Property nombre_Autoasignado() As String
            Get
                Return Me.nombre_AutoasignadoField
            End Get
            Set
                Me.nombre_AutoasignadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid_Autoasignado() As String
            Get
                Return Me.nid_AutoasignadoField
            End Get
            Set
                Me.nid_AutoasignadoField = value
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
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets only escape the identifier in VB source; the serialized element is still
        ''' named password.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [password]() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property secuencia() As String
            Get
                Return Me.secuenciaField
            End Get
            Set
                Me.secuenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Tipo_Documento() As String
            Get
                Return Me.nombre_Tipo_DocumentoField
            End Get
            Set
                Me.nombre_Tipo_DocumentoField = value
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
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
        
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
        Public Property eta() As String
            Get
                Return Me.etaField
            End Get
            Set
                Me.etaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property aduanaTipoMovimiento() As String
            Get
                Return Me.aduanaTipoMovimientoField
            End Get
            Set
                Me.aduanaTipoMovimientoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Cliente() As String
            Get
                Return Me.nombre_ClienteField
            End Get
            Set
                Me.nombre_ClienteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Rolflujo() As String
            Get
                Return Me.nombre_RolflujoField
            End Get
            Set
                Me.nombre_RolflujoField = value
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
        Public Property nombre_Empresa() As String
            Get
                Return Me.nombre_EmpresaField
            End Get
            Set
                Me.nombre_EmpresaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid_Rolflujo() As String
            Get
                Return Me.nid_RolflujoField
            End Get
            Set
                Me.nid_RolflujoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfc_Cliente() As String
            Get
                Return Me.rfc_ClienteField
            End Get
            Set
                Me.rfc_ClienteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid_Empresa_Flujo() As String
            Get
                Return Me.nid_Empresa_FlujoField
            End Get
            Set
                Me.nid_Empresa_FlujoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid_Estado_Proceso() As String
            Get
                Return Me.nid_Estado_ProcesoField
            End Get
            Set
                Me.nid_Estado_ProcesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folios_Deposito() As String
            Get
                Return Me.folios_DepositoField
            End Get
            Set
                Me.folios_DepositoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folio_Entrada() As String
            Get
                Return Me.folio_EntradaField
            End Get
            Set
                Me.folio_EntradaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_Creacion() As String
            Get
                Return Me.fecha_CreacionField
            End Get
            Set
                Me.fecha_CreacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contenedores() As String
            Get
                Return Me.contenedoresField
            End Get
            Set
                Me.contenedoresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the element name vid with the other classes but, being String, accepts any text,
        ''' including values that the Long? versions would reject during deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Buque() As String
            Get
                Return Me.nombre_BuqueField
            End Get
            Set
                Me.nombre_BuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid_Especifico() As String
            Get
                Return Me.nid_EspecificoField
            End Get
            Set
                Me.nid_EspecificoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs the identifier members iddetopercont and idencabezado with numeric measures; cantidad
    ''' is Long? while cantidadeq and peso are Double?, so whole counts and fractional amounts come
    ''' from differently typed elements. It shares vid, trafico, idencabezado, muelle, maniobrista
    ''' and cprocesado with the other detail classes under the same types, so those values copy
    ''' across without conversion.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDetopercont
        
        ''' <summary>
        ''' Long?, the same as capacidad in ClsDesgloseContenedores, so a value can be assigned
        ''' between the two without conversion.
        ''' </summary>
        Private capacidadField As System.Nullable(Of Long)
        
        Private nomequipoField As String
        
        Private estadoconteField As String
        
        Private maniobristaField As System.Nullable(Of Long)
        
        Private viaField As String
        
        Private muelleField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Long? here and in ClsDetopergral, but Double? in ClsDetvehiculos; copying a value such
        ''' as 2.5 from that class into this member needs an explicit rounding choice, because
        ''' Nullable(Of Long) cannot hold the fraction.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        Private cprocesadoField As String
        
        ''' <summary>
        ''' XmlConvert writes Double in round-trip form, so a value read as 18.75 is written back as
        ''' 18.75 and does not drift over repeated receive and send cycles.
        ''' </summary>
        Private pesoField As System.Nullable(Of Double)
        
        Private cveequipoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Present with this name and the Long? type in all four detail classes, so a single value
        ''' can be set on every kind of detail row.
        ''' </summary>
        Private idencabezadoField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Each other detail class has its own differently named Long? id (iddetvehi, iddettiempos,
        ''' iddetalle) instead of this one, so code that maps ids generically must pick the name per
        ''' class.
        ''' </summary>
        Private iddetopercontField As System.Nullable(Of Long)
        
        Private traficoField As String
        
        Private vidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Double? here and in ClsDetopergral, but Long? in ClsDetvehiculos; moving 1.5 from here
        ''' into that class's member loses the fraction or throws, depending on the conversion used.
        ''' </summary>
        Private cantidadeqField As System.Nullable(Of Double)
        
        Private nomviaField As String
        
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
        Public Property nomequipo() As String
            Get
                Return Me.nomequipoField
            End Get
            Set
                Me.nomequipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estadoconte() As String
            Get
                Return Me.estadoconteField
            End Get
            Set
                Me.estadoconteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property maniobrista() As System.Nullable(Of Long)
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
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
        
        ''' <summary>
        ''' A count such as 12 round-trips exactly, and Nothing is sent as nil rather than as 0.
        ''' </summary>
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
        Public Property cprocesado() As String
            Get
                Return Me.cprocesadoField
            End Get
            Set
                Me.cprocesadoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no value set, peso goes out as nil; a value of 0.0 goes out as 0, so a receiver can
        ''' distinguish unknown weight from zero weight.
        ''' </summary>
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
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idencabezado() As System.Nullable(Of Long)
            Get
                Return Me.idencabezadoField
            End Get
            Set
                Me.idencabezadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property iddetopercont() As System.Nullable(Of Long)
            Get
                Return Me.iddetopercontField
            End Get
            Set
                Me.iddetopercontField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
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
        Public Property cantidadeq() As System.Nullable(Of Double)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nomvia and via are independent strings; setting one does not update the other, and the
        ''' same holds for nomequipo and cveequipo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomvia() As String
            Get
                Return Me.nomviaField
            End Get
            Set
                Me.nomviaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Follows the same field pattern as ClsDetopercont and adds marca, nommarca, modelo and
    ''' nommodelo as strings, but the numeric types of cantidad and cantidadeq are swapped: here
    ''' cantidad is Double? and cantidadeq is Long?. Code that handles detail classes by member name
    ''' must not assume these two members have one type across classes.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDetvehiculos
        
        Private nommarcaField As String
        
        ''' <summary>
        ''' Long? id used only by this class; like the other ids it may be Nothing, so callers must
        ''' check HasValue before using it as a key.
        ''' </summary>
        Private iddetvehiField As System.Nullable(Of Long)
        
        Private nomequipoField As String
        
        Private maniobristaField As System.Nullable(Of Long)
        
        Private viaField As String
        
        Private muelleField As System.Nullable(Of Long)
        
        Private modeloField As String
        
        ''' <summary>
        ''' Double?, so an incoming element such as 2.5 is kept as read, while the same text sent to
        ''' cantidad of ClsDetopercont would fail to parse as Long.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Double)
        
        Private pesoField As System.Nullable(Of Double)
        
        Private cprocesadoField As String
        
        Private cveequipoField As System.Nullable(Of Long)
        
        Private idencabezadoField As System.Nullable(Of Long)
        
        Private traficoField As String
        
        Private vidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Long?, so element text 1.5 fails to deserialize here, although ClsDetopercont and
        ''' ClsDetopergral accept it for their cantidadeq.
        ''' </summary>
        Private cantidadeqField As System.Nullable(Of Long)
        
        Private nommodeloField As String
        
        Private nomviaField As String
        
        ''' <summary>
        ''' marca and nommarca are separate strings, as are modelo and nommodelo; nothing in this
        ''' class keeps either pair consistent.
        ''' </summary>
        Private marcaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nommarca() As String
            Get
                Return Me.nommarcaField
            End Get
            Set
                Me.nommarcaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property iddetvehi() As System.Nullable(Of Long)
            Get
                Return Me.iddetvehiField
            End Get
            Set
                Me.iddetvehiField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomequipo() As String
            Get
                Return Me.nomequipoField
            End Get
            Set
                Me.nomequipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property maniobrista() As System.Nullable(Of Long)
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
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
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Accepts fractional text on reading; when writing, XmlConvert uses round-trip form, so
        ''' 2.5 goes out as 2.5 and an integral 3 goes out as 3.
        ''' </summary>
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
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cprocesado() As String
            Get
                Return Me.cprocesadoField
            End Get
            Set
                Me.cprocesadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idencabezado() As System.Nullable(Of Long)
            Get
                Return Me.idencabezadoField
            End Get
            Set
                Me.idencabezadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As System.Nullable(Of Long)
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Whole numbers only; assigning a Double such as 2.6 under Option Strict Off rounds it to
        ''' 3 with banker's rounding before it is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadeq() As System.Nullable(Of Long)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nommodelo() As String
            Get
                Return Me.nommodeloField
            End Get
            Set
                Me.nommodeloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomvia() As String
            Get
                Return Me.nomviaField
            End Get
            Set
                Me.nomviaField = value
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
    
    ''' <summary>
    ''' Holds one Double? measure, tiempo, next to Long? keys such as cvedemora and tiposuceso and
    ''' the strings nomdemora and nomsucesos. Unlike the other detail classes it has no via, equipo
    ''' or cantidad members, only the shared set of vid, trafico, idencabezado, muelle, maniobrista
    ''' and cprocesado plus its own iddettiempos.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDetopertiempos
        
        ''' <summary>
        ''' Double? with no unit attached in code, so whatever unit the service uses passes through;
        ''' 0 is written as 0, not as nil.
        ''' </summary>
        Private tiempoField As System.Nullable(Of Double)
        
        Private cprocesadoField As String
        
        ''' <summary>
        ''' Long? key stored independently of nomdemora; changing one leaves the other as it was,
        ''' and the same applies to tiposuceso and nomsucesos.
        ''' </summary>
        Private cvedemoraField As System.Nullable(Of Long)
        
        Private nomsucesosField As String
        
        Private maniobristaField As System.Nullable(Of Long)
        
        Private idencabezadoField As System.Nullable(Of Long)
        
        Private muelleField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Long? id specific to this class; it may be Nothing on a new instance and is then written
        ''' as nil.
        ''' </summary>
        Private iddettiemposField As System.Nullable(Of Long)
        
        Private traficoField As String
        
        Private vidField As System.Nullable(Of Long)
        
        Private tiposucesoField As System.Nullable(Of Long)
        
        Private nomdemoraField As String
        
        ''' <summary>
        ''' Summing tiempo over several rows with nullable arithmetic gives Nothing as soon as one
        ''' row lacks a value: 1.5 + Nothing is Nothing, so totals need GetValueOrDefault to count
        ''' missing values as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiempo() As System.Nullable(Of Double)
            Get
                Return Me.tiempoField
            End Get
            Set
                Me.tiempoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cprocesado() As String
            Get
                Return Me.cprocesadoField
            End Get
            Set
                Me.cprocesadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cvedemora() As System.Nullable(Of Long)
            Get
                Return Me.cvedemoraField
            End Get
            Set
                Me.cvedemoraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomsucesos() As String
            Get
                Return Me.nomsucesosField
            End Get
            Set
                Me.nomsucesosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property maniobrista() As System.Nullable(Of Long)
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idencabezado() As System.Nullable(Of Long)
            Get
                Return Me.idencabezadoField
            End Get
            Set
                Me.idencabezadoField = value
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
        Public Property iddettiempos() As System.Nullable(Of Long)
            Get
                Return Me.iddettiemposField
            End Get
            Set
                Me.iddettiemposField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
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
        Public Property tiposuceso() As System.Nullable(Of Long)
            Get
                Return Me.tiposucesoField
            End Get
            Set
                Me.tiposucesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomdemora() As String
            Get
                Return Me.nomdemoraField
            End Get
            Set
                Me.nomdemoraField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Matches ClsDetopercont in the types of cantidad (Long?) and cantidadeq (Double?), and adds
    ''' cveproducto with nomproducto and embalaje with nomembalaje, each key Long? and each name
    ''' String, plus a Double? toneladas. It shares the same six common members with the other
    ''' detail classes and has its own id member, iddetalle.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDetopergral
        
        Private nomembalajeField As String
        
        Private nomequipoField As String
        
        Private nomproductoField As String
        
        ''' <summary>
        ''' Long? key held apart from nomproducto; the class does not look one up from the other.
        ''' </summary>
        Private cveproductoField As System.Nullable(Of Long)
        
        Private maniobristaField As System.Nullable(Of Long)
        
        Private viaField As String
        
        Private muelleField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Double?, so fractional values such as 12.375 are kept; integral text such as 12 is also
        ''' accepted and read as 12.0.
        ''' </summary>
        Private toneladasField As System.Nullable(Of Double)
        
        Private embalajeField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Long? like cantidad in ClsDetopercont, so values copy between those two classes
        ''' directly, but not from ClsDetvehiculos without a conversion.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Long? id used only by this class; generic code reading detail ids must look for
        ''' iddetalle here.
        ''' </summary>
        Private iddetalleField As System.Nullable(Of Long)
        
        Private cprocesadoField As String
        
        Private cveequipoField As System.Nullable(Of Long)
        
        Private idencabezadoField As System.Nullable(Of Long)
        
        Private traficoField As String
        
        Private vidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Double? like cantidadeq in ClsDetopercont; assigning it into the Long? cantidadeq of
        ''' ClsDetvehiculos requires handling both Nothing and the fractional part.
        ''' </summary>
        Private cantidadeqField As System.Nullable(Of Double)
        
        Private nomviaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomembalaje() As String
            Get
                Return Me.nomembalajeField
            End Get
            Set
                Me.nomembalajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomequipo() As String
            Get
                Return Me.nomequipoField
            End Get
            Set
                Me.nomequipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomproducto() As String
            Get
                Return Me.nomproductoField
            End Get
            Set
                Me.nomproductoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveproducto() As System.Nullable(Of Long)
            Get
                Return Me.cveproductoField
            End Get
            Set
                Me.cveproductoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property maniobrista() As System.Nullable(Of Long)
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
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
        Public Property toneladas() As System.Nullable(Of Double)
            Get
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embalaje() As System.Nullable(Of Long)
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Adding cantidad across rows: 4 + Nothing gives Nothing in VB, so a total should use
        ''' GetValueOrDefault on each term to treat missing values as 0.
        ''' </summary>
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
        Public Property iddetalle() As System.Nullable(Of Long)
            Get
                Return Me.iddetalleField
            End Get
            Set
                Me.iddetalleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cprocesado() As String
            Get
                Return Me.cprocesadoField
            End Get
            Set
                Me.cprocesadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idencabezado() As System.Nullable(Of Long)
            Get
                Return Me.idencabezadoField
            End Get
            Set
                Me.idencabezadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As System.Nullable(Of Long)
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing here is sent as a nil element, and a value such as 0.5 is sent as 0.5 in
        ''' invariant format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadeq() As System.Nullable(Of Double)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomvia() As String
            Get
                Return Me.nomviaField
            End Get
            Set
                ' Like every setter in this file, it only stores the value; no other member is
                ' derived from it or updated by it.
                Me.nomviaField = value
            End Set
        End Property
    End Class
End Namespace
