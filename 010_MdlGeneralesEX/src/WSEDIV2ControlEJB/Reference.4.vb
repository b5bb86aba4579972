' Defines plain data classes that XmlSerializer maps to and from XML in one shared namespace; each
' class is a set of private fields exposed through get/set properties with no logic of their own.
' Classes come in pairs sharing a stem: one holds input values, and the one ending in Response
' holds a single member named return. Some classes nest others: the Flujodocumento response holds
' an array of Flujodocumento, ClsEmpresaPersonalAcceso holds an array of ClsPersonalAcceso, and
' ObtieneDocumentos nests a ClsDocumentoConsultaFiltro. Because the serializer works from the
' public properties, their names, types and attributes set the XML shape, and no value is checked
' or converted on the way through. Option Strict Off allows implicit narrowing and late binding in
' this file, although every accessor here assigns a value of its own declared type.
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
    ''' Flat record of one person entry; all twenty-nine properties are String, so numbers, codes
    ''' and date-like values travel as whatever text the caller sets. ClsEmpresaPersonalAcceso
    ''' carries an array of these. DebuggerStepThrough makes the debugger step over these accessors,
    ''' and Serializable lets runtime formatters copy the private fields, while XmlSerializer uses
    ''' only the public properties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsPersonalAcceso
        
        ''' <summary>
        ''' Backing store for numPer. Every field in this class starts as Nothing, and each property
        ''' reads and writes exactly one field, so nothing links one value to another.
        ''' </summary>
        Private numPerField As String
        
        Private accesoPerField As String
        
        Private telefonoPerField As String
        
        Private accesoField As String
        
        Private apmaternoPerField As String
        
        Private rfcPerField As String
        
        Private archfotoField As String
        
        Private fechanacPerField As String
        
        Private folioProxField As String
        
        Private fAltaPerField As String
        
        Private curpPerField As String
        
        Private cargoPerField As String
        
        Private claveEmpField As String
        
        Private fModifPerField As String
        
        Private vehiculoField As String
        
        Private tipoCredField As String
        
        Private tienefotoField As String
        
        Private tiposPerAccesoField As String
        
        Private alergiasPerField As String
        
        Private numempPerField As String
        
        Private revisadoField As String
        
        Private appaternoPerField As String
        
        Private imssPerField As String
        
        Private nombrePerField As String
        
        Private nombreTiposPerAccesoField As String
        
        Private numeroFolField As String
        
        Private tiposangrePerField As String
        
        Private estatusPerField As String
        
        Private domicilioPerField As String
        
        ''' <summary>
        ''' IsNullable True means a Nothing value is still written, as an element marked
        ''' xsi:nil="true", instead of being left out; reading a nil element back gives Nothing.
        ''' Every property of this class has this attribute, so each serialized record contains all
        ''' twenty-nine elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numPer() As String
            Get
                ' Returns the stored reference as is; no default is substituted, so callers must
                ' handle Nothing themselves.
                Return Me.numPerField
            End Get
            Set
                ' Stores the value with no trimming, length limit or format check; Nothing is
                ' accepted and later written as a nil element.
                Me.numPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property accesoPer() As String
            Get
                Return Me.accesoPerField
            End Get
            Set
                Me.accesoPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property telefonoPer() As String
            Get
                Return Me.telefonoPerField
            End Get
            Set
                Me.telefonoPerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' acceso and accesoPer are separate properties with separate fields; setting one never
        ''' changes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property acceso() As String
            Get
                Return Me.accesoField
            End Get
            Set
                Me.accesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apmaternoPer() As String
            Get
                Return Me.apmaternoPerField
            End Get
            Set
                Me.apmaternoPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfcPer() As String
            Get
                Return Me.rfcPerField
            End Get
            Set
                Me.rfcPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property archfoto() As String
            Get
                Return Me.archfotoField
            End Get
            Set
                Me.archfotoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as String rather than a date type, so no date format is enforced or converted here;
        ''' the exact text set is the text that is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechanacPer() As String
            Get
                Return Me.fechanacPerField
            End Get
            Set
                Me.fechanacPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folioProx() As String
            Get
                Return Me.folioProxField
            End Get
            Set
                Me.folioProxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name starts with a capital F while its field does not. XmlSerializer names
        ''' the element after the property, so the element is FAltaPer, and renaming the property
        ''' changes the XML that the other side must match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FAltaPer() As String
            Get
                Return Me.fAltaPerField
            End Get
            Set
                Me.fAltaPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property curpPer() As String
            Get
                Return Me.curpPerField
            End Get
            Set
                Me.curpPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cargoPer() As String
            Get
                Return Me.cargoPerField
            End Get
            Set
                Me.cargoPerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClsEmpresaPersonalAcceso also has a claveEmp property; the two are independent values,
        ''' and nothing here keeps a person's value in step with the enclosing record's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property claveEmp() As String
            Get
                Return Me.claveEmpField
            End Get
            Set
                Me.claveEmpField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same naming rule as FAltaPer: the element is named FModifPer, taken from the property,
        ''' not from the lower-case field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FModifPer() As String
            Get
                Return Me.fModifPerField
            End Get
            Set
                Me.fModifPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vehiculo() As String
            Get
                Return Me.vehiculoField
            End Get
            Set
                Me.vehiculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoCred() As String
            Get
                Return Me.tipoCredField
            End Get
            Set
                Me.tipoCredField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String, not a Boolean, so any text can be stored here; no mapping to true or false
        ''' happens in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tienefoto() As String
            Get
                Return Me.tienefotoField
            End Get
            Set
                Me.tienefotoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' tiposPerAcceso and nombreTiposPerAcceso are held apart; setting one does not fill in or
        ''' check the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiposPerAcceso() As String
            Get
                Return Me.tiposPerAccesoField
            End Get
            Set
                Me.tiposPerAccesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property alergiasPer() As String
            Get
                Return Me.alergiasPerField
            End Get
            Set
                Me.alergiasPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numempPer() As String
            Get
                Return Me.numempPerField
            End Get
            Set
                Me.numempPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property revisado() As String
            Get
                Return Me.revisadoField
            End Get
            Set
                Me.revisadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property appaternoPer() As String
            Get
                Return Me.appaternoPerField
            End Get
            Set
                Me.appaternoPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property imssPer() As String
            Get
                Return Me.imssPerField
            End Get
            Set
                Me.imssPerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrePer() As String
            Get
                Return Me.nombrePerField
            End Get
            Set
                Me.nombrePerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreTiposPerAcceso() As String
            Get
                Return Me.nombreTiposPerAccesoField
            End Get
            Set
                Me.nombreTiposPerAccesoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, so leading zeros and any non-digit characters survive serialization
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroFol() As String
            Get
                Return Me.numeroFolField
            End Get
            Set
                Me.numeroFolField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiposangrePer() As String
            Get
                Return Me.tiposangrePerField
            End Get
            Set
                Me.tiposangrePerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estatusPer() As String
            Get
                Return Me.estatusPerField
            End Get
            Set
                Me.estatusPerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last property of the class; since no Order is given on any attribute, the element order
        ''' comes from the order in which the serializer reflects the members, which in practice
        ''' follows declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property domicilioPer() As String
            Get
                Return Me.domicilioPerField
            End Get
            Set
                Me.domicilioPerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response holder for the request class of the same stem declared further down; its only
    ''' member is the array of Flujodocumento records, written under an element named return.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolResponse
        
        ''' <summary>
        ''' Holds Nothing until set. Nothing and a zero-length array serialize differently: Nothing
        ''' gives a nil return element, while an empty array gives an empty return element with no
        ''' item children.
        ''' </summary>
        Private returnField() As Flujodocumento
        
        ''' <summary>
        ''' XmlArray wraps the whole array in one return element, and XmlArrayItem names each entry
        ''' item. For a two-entry array the XML is a return element containing two item children,
        ''' each holding the six values of one Flujodocumento. Items are declared not nillable, so
        ''' no entry is written with a nil marker.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property [return]() As Flujodocumento()
            Get
                ' The brackets around return escape the Visual Basic keyword Return; they are not
                ' part of the element name.
                Return Me.returnField
            End Get
            Set
                ' Keeps the caller's array instance rather than a copy, so later changes to its
                ' entries show up through the getter.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record of six optional 64-bit integer values, used as the element type of the response array
    ''' above. Nullable(Of Long) lets an absent value be told apart from zero, both in memory and in
    ''' the XML.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class Flujodocumento
        
        ''' <summary>
        ''' HasValue is False until a value is assigned; with IsNullable True an unset value is
        ''' written as a nil element, never as 0.
        ''' </summary>
        Private niddocumentoField As System.Nullable(Of Long)
        
        Private nidField As System.Nullable(Of Long)
        
        Private nidrolesUsuarioField As System.Nullable(Of Long)
        
        Private nidestadodocField As System.Nullable(Of Long)
        
        Private nidusuarioField As System.Nullable(Of Long)
        
        Private nidempresaField As System.Nullable(Of Long)
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As System.Nullable(Of Long)
            Get
                ' Returns the Nullable wrapper itself. Reading .Value when HasValue is False
                ' throws InvalidOperationException, so callers should test HasValue first or use
                ' GetValueOrDefault, which gives 0 for a missing value.
                Return Me.niddocumentoField
            End Get
            Set
                ' Assigning Nothing clears the value, so HasValue becomes False again.
                Me.niddocumentoField = value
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
        Public Property nidrolesUsuario() As System.Nullable(Of Long)
            Get
                Return Me.nidrolesUsuarioField
            End Get
            Set
                Me.nidrolesUsuarioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidestadodoc() As System.Nullable(Of Long)
            Get
                Return Me.nidestadodocField
            End Get
            Set
                Me.nidestadodocField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuario() As System.Nullable(Of Long)
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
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
    ''' Request holder for three positional optional Long values. Their element names are Long_1,
    ''' Long_2 and Long_3, taken from the property names, so the number suffix is what ties each
    ''' value to its slot on the other side.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ObtieneFlujodocumentoBuscaNiddocumento_empresa_rol
        
        ''' <summary>
        ''' All three slots start with no value; because each property is nillable, an unset slot is
        ''' sent as a nil element rather than dropped, so all three elements are always present.
        ''' </summary>
        Private long_1Field As System.Nullable(Of Long)
        
        Private long_2Field As System.Nullable(Of Long)
        
        Private long_3Field As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Reordering these properties can reorder the elements in the XML, since no Order value
        ''' pins their position.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Long_1() As System.Nullable(Of Long)
            Get
                Return Me.long_1Field
            End Get
            Set
                ' Accepts any Long including negatives and zero; no range check is made here.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Long_3() As System.Nullable(Of Long)
            Get
                Return Me.long_3Field
            End Get
            Set
                Me.long_3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request holder combining a filter object, an object of type ClsValidaUsuario and a text
    ''' value. Each nested object is written as a child element that contains that object's own
    ''' properties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ObtieneDocumentos
        
        ''' <summary>
        ''' When this is Nothing the ClsDocumentoConsultaFiltro_1 element is written as nil; when
        ''' set, all twenty-one filter properties appear inside it, nil for any left unset.
        ''' </summary>
        Private clsDocumentoConsultaFiltro_1Field As ClsDocumentoConsultaFiltro
        
        ''' <summary>
        ''' ClsValidaUsuario is declared outside this file; here it is only serialized as a nested
        ''' element named ClsValidaUsuario_2, or nil when Nothing.
        ''' </summary>
        Private clsValidaUsuario_2Field As ClsValidaUsuario
        
        Private string_3Field As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsDocumentoConsultaFiltro_1() As ClsDocumentoConsultaFiltro
            Get
                ' Returns the same filter instance that was stored, so changes made to it after
                ' assignment are included when the request is serialized.
                Return Me.clsDocumentoConsultaFiltro_1Field
            End Get
            Set
                Me.clsDocumentoConsultaFiltro_1Field = value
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
        ''' Plain text slot written as the third element; no check ties its content to the two
        ''' objects before it.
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
    ''' Twenty-one criteria, all typed String. Paired bounds such as creacionInicio and creacionFin,
    ''' etaInicio and etaFin, and folioEntradaInicio and folioEntradaFin are stored independently,
    ''' with no check here that both halves are set or that the start comes before the end.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsDocumentoConsultaFiltro
        
        ''' <summary>
        ''' Every field starts as Nothing, and every property is nillable, so a filter with only one
        ''' criterion set still sends all twenty-one elements, twenty of them nil.
        ''' </summary>
        Private nombreBuqueField As String
        
        Private creacionFinField As String
        
        Private viajeField As String
        
        Private folioEntradaInicioField As String
        
        Private etaFinField As String
        
        Private tipomovimientoField As String
        
        Private administradorField As String
        
        Private etaInicioField As String
        
        Private creacionInicioField As String
        
        ''' <summary>
        ''' A single String; nothing in this class splits it into separate values or joins values
        ''' into it.
        ''' </summary>
        Private foliosDeposito_solicitudField As String
        
        Private buqueField As String
        
        Private eventoField As String
        
        ''' <summary>
        ''' The element name follows this property's spelling exactly, so the other side must use
        ''' the same spelling.
        ''' </summary>
        Private contendores_solicitudField As String
        
        Private folioEntradaFinField As String
        
        Private rfcCliente_solicitudField As String
        
        Private tipoDocumentoField As String
        
        Private empresaConsultaField As String
        
        ''' <summary>
        ''' Free text with no structure enforced here; whatever is set passes to the XML unchanged.
        ''' </summary>
        Private filtroAvanzadoField As String
        
        Private empresaEmisoraField As String
        
        Private estadoField As String
        
        Private codigoField As String
        
        ''' <summary>
        ''' Each property below maps one-to-one onto its field, so the filter holds no state beyond
        ''' the last value set on each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreBuque() As String
            Get
                Return Me.nombreBuqueField
            End Get
            Set
                Me.nombreBuqueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' creacionFin is declared before creacionInicio; in practice the element order follows
        ''' this declaration order, not the natural start-then-end order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property creacionFin() As String
            Get
                Return Me.creacionFinField
            End Get
            Set
                Me.creacionFinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property viaje() As String
            Get
                Return Me.viajeField
            End Get
            Set
                Me.viajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folioEntradaInicio() As String
            Get
                Return Me.folioEntradaInicioField
            End Get
            Set
                Me.folioEntradaInicioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etaFin() As String
            Get
                Return Me.etaFinField
            End Get
            Set
                Me.etaFinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipomovimiento() As String
            Get
                Return Me.tipomovimientoField
            End Get
            Set
                Me.tipomovimientoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property administrador() As String
            Get
                Return Me.administradorField
            End Get
            Set
                Me.administradorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etaInicio() As String
            Get
                Return Me.etaInicioField
            End Get
            Set
                Me.etaInicioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property creacionInicio() As String
            Get
                Return Me.creacionInicioField
            End Get
            Set
                Me.creacionInicioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foliosDeposito_solicitud() As String
            Get
                Return Me.foliosDeposito_solicitudField
            End Get
            Set
                Me.foliosDeposito_solicitudField = value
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
        Public Property evento() As String
            Get
                Return Me.eventoField
            End Get
            Set
                Me.eventoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contendores_solicitud() As String
            Get
                Return Me.contendores_solicitudField
            End Get
            Set
                Me.contendores_solicitudField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property folioEntradaFin() As String
            Get
                Return Me.folioEntradaFinField
            End Get
            Set
                Me.folioEntradaFinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfcCliente_solicitud() As String
            Get
                Return Me.rfcCliente_solicitudField
            End Get
            Set
                Me.rfcCliente_solicitudField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoDocumento() As String
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresaConsulta() As String
            Get
                Return Me.empresaConsultaField
            End Get
            Set
                Me.empresaConsultaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property filtroAvanzado() As String
            Get
                Return Me.filtroAvanzadoField
            End Get
            Set
                Me.filtroAvanzadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresaEmisora() As String
            Get
                Return Me.empresaEmisoraField
            End Get
            Set
                Me.empresaEmisoraField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ClsEmpresaPersonalAcceso also has an estado property; the two belong to different
        ''' classes and share no storage.
        ''' </summary>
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
    ''' Response holder carrying raw binary content as its return value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ObtieneAnexosResponse
        
        ''' <summary>
        ''' Raw bytes; Nothing means no content and is written as a nil return element, while a
        ''' zero-length array gives an element with no text.
        ''' </summary>
        Private returnField() As Byte
        
        ''' <summary>
        ''' DataType base64Binary makes XmlSerializer write the bytes as base64 text and decode them
        ''' back into a new array on read. Every 3 bytes become 4 characters: 3 bytes give 4
        ''' characters, and 4 bytes give 8 characters, the last two being = padding.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property [return]() As Byte()
            Get
                ' Returns the stored array itself, so a caller that changes its bytes changes the
                ' content this object holds.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request holder pairing one optional Long with one text value, written as Long_1 then
    ''' String_2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ObtieneAnexos
        
        ''' <summary>
        ''' No value until set; sent as nil when unset, so the receiver can tell a missing value
        ''' from 0.
        ''' </summary>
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
    ''' Response holder whose return value is a single string, nil when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class IncidenciaEscaneoDocumentoResponse
        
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
    ''' Mixes three plain Long values with one nillable String. The Long properties are value types
    ''' with no XmlElement attribute, so each is always written and an unset one goes out as 0; only
    ''' String_3 can be nil.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class IncidenciaEscaneoDocumento
        
        ''' <summary>
        ''' Defaults to 0, and there is no way to send an absent value for this slot, unlike the
        ''' Nullable(Of Long) slots in the other request classes.
        ''' </summary>
        Private long_1Field As Long
        
        Private long_2Field As Long
        
        Private string_3Field As String
        
        Private long_4Field As Long
        
        ''' <summary>
        ''' Named long_1 in lower case, unlike Long_1 in the other request classes. XML element
        ''' names are case-sensitive, so these elements are long_1, long_2 and long_4 and do not
        ''' match the capitalised ones.
        ''' </summary>
        Public Property long_1() As Long
            Get
                Return Me.long_1Field
            End Get
            Set
                ' Any Long is accepted as is; there is no range or sign check.
                Me.long_1Field = value
            End Set
        End Property
        
        Public Property long_2() As Long
            Get
                Return Me.long_2Field
            End Get
            Set
                Me.long_2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The only nillable member of this class; Nothing is written as a nil String_3 element.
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
        
        ''' <summary>
        ''' Declared after String_3, so in practice long_4 is the last element written, and the
        ''' number gap between String_3 and long_4 reflects only the slot names.
        ''' </summary>
        Public Property long_4() As Long
            Get
                Return Me.long_4Field
            End Get
            Set
                Me.long_4Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response holder whose return value is one ClsEmpresaPersonalAcceso object, including its
    ''' nested array of person records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class FormatoUnicoPersonalAccesoResponse
        
        ''' <summary>
        ''' Nothing here gives a nil return element; when set, the whole object graph below it is
        ''' serialized.
        ''' </summary>
        Private returnField As ClsEmpresaPersonalAcceso
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property [return]() As ClsEmpresaPersonalAcceso
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record holding several text values plus an array of ClsPersonalAcceso entries; every scalar
    ''' property is a nillable String with no validation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsEmpresaPersonalAcceso
        
        ''' <summary>
        ''' Stored and serialized as ordinary element text like every other property here, so any
        ''' code that logs or saves the serialized XML carries this value with it.
        ''' </summary>
        Private passwordField As String
        
        Private nomCortoEmpField As String
        
        Private usuarioField As String
        
        ''' <summary>
        ''' Array of nested person records; Nothing until set, and the getter hands back this same
        ''' array instance.
        ''' </summary>
        Private personalAccesoField() As ClsPersonalAcceso
        
        Private nombreTiposEmpAccesoField As String
        
        Private nombreEmpField As String
        
        Private estadoField As String
        
        Private tiposEmpAccesoField As String
        
        Private claveEmpField As String
        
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
        Public Property nomCortoEmp() As String
            Get
                Return Me.nomCortoEmpField
            End Get
            Set
                Me.nomCortoEmpField = value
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
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each entry is written as its own personalAcceso
        ''' element directly under the parent, with no wrapper. For two entries the XML has two
        ''' sibling personalAcceso elements; when the array is Nothing, no personalAcceso element is
        ''' written at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("personalAcceso", IsNullable:=true)>  _
        Public Property personalAcceso() As ClsPersonalAcceso()
            Get
                ' Returns the stored array itself, so adding or replacing entries means assigning
                ' a new array, since arrays cannot grow in place.
                Return Me.personalAccesoField
            End Get
            Set
                Me.personalAccesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreTiposEmpAcceso() As String
            Get
                Return Me.nombreTiposEmpAccesoField
            End Get
            Set
                Me.nombreTiposEmpAccesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreEmp() As String
            Get
                Return Me.nombreEmpField
            End Get
            Set
                Me.nombreEmpField = value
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
        
        ''' <summary>
        ''' tiposEmpAcceso and nombreTiposEmpAcceso are held apart; nothing here derives one from
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiposEmpAcceso() As String
            Get
                Return Me.tiposEmpAccesoField
            End Get
            Set
                Me.tiposEmpAccesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property claveEmp() As String
            Get
                Return Me.claveEmpField
            End Get
            Set
                Me.claveEmpField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request holder for two text values, written as String_1 then String_2; its result type is
    ''' FormatoUnicoPersonalAccesoResponse above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class FormatoUnicoPersonalAcceso
        
        ''' <summary>
        ''' Starts as Nothing and is sent as a nil element when unset.
        ''' </summary>
        Private string_1Field As String
        
        Private string_2Field As String
        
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
    End Class
    
    ''' <summary>
    ''' Response holder whose return value is a single string, nil when Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class FormatoUnicoDocumentoResponse
        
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
    ''' Request holder for three text values and one nested object of type ClsFormatoUnico, written
    ''' in the order String_1, String_2, ClsFormatoUnico_3, String_4 in practice.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class FormatoUnicoDocumento
        
        Private string_1Field As String
        
        Private string_2Field As String
        
        ''' <summary>
        ''' ClsFormatoUnico is declared outside this file; here it is only serialized as a nested
        ''' ClsFormatoUnico_3 element, or nil when Nothing.
        ''' </summary>
        Private clsFormatoUnico_3Field As ClsFormatoUnico
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ClsFormatoUnico_3() As ClsFormatoUnico
            Get
                ' Returns the same nested instance that was stored, so later changes to it are
                ' included when the request is serialized.
                Return Me.clsFormatoUnico_3Field
            End Get
            Set
                Me.clsFormatoUnico_3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last slot comes after the nested object; callers that read elements by position on
        ''' the other side rely on this ordering.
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
