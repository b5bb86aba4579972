' Holds the records that are exchanged as XML, each one a set of string values kept in private
' fields behind public properties. XmlSerializer reads and writes each property as an element
' named exactly like the property. The serializer writes a Nothing value as a nil element when the
' property carries IsNullable and leaves the element out when it does not. ValidaUsuario is the
' only class that nests others: it holds arrays of UsuarioRol and EmpresaRoles. No member
' validates, converts or computes anything, so properties can be filled in any order, and callers
' must parse numbers and dates themselves.
Option Compare Text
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
    ''' Every value here is a string, so quantities, weights and date-like values stay exactly as
    ''' the sender wrote them. A value such as "12.50" is never parsed here, and any conversion,
    ''' with its culture rules, is left to the caller. The XmlType namespace is shared with
    ''' EstadoDeCuenta, DatosFiltro, ModProgramacion_operaciones, MercanciaFiltro, Sel_Facturas_Alm
    ''' and SamM3. Changing it changes the namespace the serializer expects for this type's XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Public Class Mercancia
        Inherits Object
        
        ''' <summary>
        ''' XmlSerializer ignores these private backing fields and works only through the public
        ''' properties. The Serializable attribute does use them, though: runtime serialization
        ''' records fields by name. Renaming a field therefore breaks previously stored binary data
        ''' even though the XML stays the same.
        ''' </summary>
        Private vidField As String
        
        ''' <summary>
        ''' This value is stored apart from vid, with no link between the two. Setting one never
        ''' changes the other.
        ''' </summary>
        Private vid_exportacionField As String
        
        Private buqueField As String
        
        Private nombre_buqueField As String
        
        Private tipo_maniobraField As String
        
        Private puertoField As String
        
        Private id_mciaField As String
        
        Private navieraField As String
        
        Private ag_aduanalField As String
        
        Private cliente_facturarField As String
        
        Private rfc_clienteField As String
        
        ''' <summary>
        ''' f_zarpe and h_zarpe, like f_entrega and h_entrega, are two independent strings. Nothing
        ''' here joins them into one value or checks that both are present, so a caller that
        ''' combines them must handle either one being Nothing.
        ''' </summary>
        Private f_zarpeField As String
        
        Private h_zarpeField As String
        
        Private f_entregaField As String
        
        Private h_entregaField As String
        
        Private marcaField As String
        
        Private desc_mciaField As String
        
        Private embalajeField As String
        
        Private desc_embalajeField As String
        
        Private ptda_mciaField As String
        
        ''' <summary>
        ''' cantidad and peso sit beside the _fact, _deposito and _liberado pairs further down. All
        ''' eight are separate strings, and no code here keeps any sum or difference between them.
        ''' </summary>
        Private cantidadField As String
        
        Private pesoField As String
        
        Private ptda_contField As String
        
        Private num_contField As String
        
        Private selloField As String
        
        Private estadoField As String
        
        Private capacidadField As String
        
        Private cantidad_factField As String
        
        Private peso_factField As String
        
        Private cantidad_depositoField As String
        
        Private peso_depositoField As String
        
        Private cantidad_liberadoField As String
        
        Private peso_liberadoField As String
        
        ''' <summary>
        ''' With IsNullable:=True, XmlSerializer writes a Nothing value as an empty vid element
        ''' marked xsi:nil="true" instead of leaving the element out, and reads such an element back
        ''' as Nothing. The element name is the property name, so renaming the property changes the
        ''' XML every other party must send.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                ' After deserialization this returns Nothing if the element was absent or nil, and
                ' an empty string if the element was present but empty. A caller that tests for
                ' only one of those cases will miss the other.
                Return Me.vidField
            End Get
            Set
                ' The setter stores whatever arrives, including Nothing or an empty string, with
                ' no trimming, length check or format check. Every setter in this file works the
                ' same way.
                Me.vidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' vid_exportacion has an element of its own. If the XML holds only vid, this property
        ''' stays Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid_exportacion() As String
            Get
                Return Me.vid_exportacionField
            End Get
            Set
                Me.vid_exportacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' buque and nombre_buque are separate elements, and nothing here derives one from the
        ''' other, so an update to one leaves the other as it was.
        ''' </summary>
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
        Public Property nombre_buque() As String
            Get
                Return Me.nombre_buqueField
            End Get
            Set
                Me.nombre_buqueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MercanciaFiltro also has tipo_maniobra under the same element name, but the two classes
        ''' share no code. A change made to one is not carried over to the other.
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
        Public Property puerto() As String
            Get
                Return Me.puertoField
            End Get
            Set
                Me.puertoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' id_mcia also appears on MercanciaFiltro and, as IDMCIA, on Sel_Facturas_Alm. XML element
        ''' names are case-sensitive, so an id_mcia element never fills IDMCIA, and an IDMCIA
        ''' element never fills id_mcia.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property id_mcia() As String
            Get
                Return Me.id_mciaField
            End Get
            Set
                Me.id_mciaField = value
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
        
        ''' <summary>
        ''' ag_aduanal and naviera use the same element names as on MercanciaFiltro. A value read
        ''' here can be copied into that filter unchanged, since both sides hold plain strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ag_aduanal() As String
            Get
                Return Me.ag_aduanalField
            End Get
            Set
                Me.ag_aduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cliente_facturar() As String
            Get
                Return Me.cliente_facturarField
            End Get
            Set
                Me.cliente_facturarField = value
            End Set
        End Property
        
        ''' <summary>
        ''' rfc_cliente is accepted with no length or character check. Any format rule for it must
        ''' be applied by whoever sets or reads it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfc_cliente() As String
            Get
                Return Me.rfc_clienteField
            End Get
            Set
                Me.rfc_clienteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date-like text is kept as a string, so no culture or format is applied when it is
        ''' written or read. Two senders using different layouts for the same day produce values
        ''' that compare unequal as text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_zarpe() As String
            Get
                Return Me.f_zarpeField
            End Get
            Set
                Me.f_zarpeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property h_zarpe() As String
            Get
                Return Me.h_zarpeField
            End Get
            Set
                Me.h_zarpeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_entrega() As String
            Get
                Return Me.f_entregaField
            End Get
            Set
                Me.f_entregaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property h_entrega() As String
            Get
                Return Me.h_entregaField
            End Get
            Set
                Me.h_entregaField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_mcia() As String
            Get
                Return Me.desc_mciaField
            End Get
            Set
                Me.desc_mciaField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_embalaje() As String
            Get
                Return Me.desc_embalajeField
            End Get
            Set
                Me.desc_embalajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_mcia() As String
            Get
                Return Me.ptda_mciaField
            End Get
            Set
                Me.ptda_mciaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cantidad is text like every other value here. "10" and "10.0" are different strings, so
        ''' quantities must be parsed before they are compared or added.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As String
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_cont() As String
            Get
                Return Me.ptda_contField
            End Get
            Set
                Me.ptda_contField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello() As String
            Get
                Return Me.selloField
            End Get
            Set
                Me.selloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DatosFiltro has a similar member spelled Estado with a capital E. Because element names
        ''' follow the property spelling, the two classes use different element names for it.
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
        Public Property capacidad() As String
            Get
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cantidad_fact through peso_liberado form three quantity and weight pairs, each written
        ''' as two sibling elements. Because all six are nullable, XML written from this class
        ''' always contains all six names, with nil for any unset one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad_fact() As String
            Get
                Return Me.cantidad_factField
            End Get
            Set
                Me.cantidad_factField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso_fact() As String
            Get
                Return Me.peso_factField
            End Get
            Set
                Me.peso_factField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad_deposito() As String
            Get
                Return Me.cantidad_depositoField
            End Get
            Set
                Me.cantidad_depositoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso_deposito() As String
            Get
                Return Me.peso_depositoField
            End Get
            Set
                Me.peso_depositoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad_liberado() As String
            Get
                Return Me.cantidad_liberadoField
            End Get
            Set
                Me.cantidad_liberadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso_liberado() As String
            Get
                Return Me.peso_liberadoField
            End Get
            Set
                Me.peso_liberadoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every amount is its own string. This covers the numbered importe, descuento and interes
    ''' groups, neto, subtotal, iva and total, and no arithmetic between them is kept here. Any
    ''' required relation, such as subtotal matching a combination of the other amounts, must be
    ''' ensured by whoever fills the object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Public Class EstadoDeCuenta
        Inherits Object
        
        ''' <summary>
        ''' SamM3 also has a nid property, but there it lacks IsNullable. A Nothing nid is written
        ''' as a nil element here but left out entirely there.
        ''' </summary>
        Private nidField As String
        
        Private tipo_servicioField As String
        
        Private fecha_calculoField As String
        
        Private fecha_tarifaField As String
        
        Private tarifaField As String
        
        Private importe_1Field As String
        
        Private importe_2Field As String
        
        Private importe_3Field As String
        
        Private netoField As String
        
        Private descuento_1Field As String
        
        Private descuento_2Field As String
        
        Private descuento_3Field As String
        
        Private interes_1Field As String
        
        Private interes_2Field As String
        
        Private interes_3Field As String
        
        Private subtotalField As String
        
        Private ivaField As String
        
        Private totalField As String
        
        Private observacionesField As String
        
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
        Public Property tipo_servicio() As String
            Get
                Return Me.tipo_servicioField
            End Get
            Set
                Me.tipo_servicioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' fecha_calculo and fecha_tarifa are plain strings. No format is enforced, and no check
        ''' ties one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_calculo() As String
            Get
                Return Me.fecha_calculoField
            End Get
            Set
                Me.fecha_calculoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_tarifa() As String
            Get
                Return Me.fecha_tarifaField
            End Get
            Set
                Me.fecha_tarifaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tarifa() As String
            Get
                Return Me.tarifaField
            End Get
            Set
                Me.tarifaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' importe_1 to importe_3 are three fixed elements, not an array. A fourth would need a new
        ''' field, property and element. XmlSerializer skips elements that have no matching
        ''' property, so a reader built from this class ignores any extra ones.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property importe_1() As String
            Get
                Return Me.importe_1Field
            End Get
            Set
                Me.importe_1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property importe_2() As String
            Get
                Return Me.importe_2Field
            End Get
            Set
                Me.importe_2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property importe_3() As String
            Get
                Return Me.importe_3Field
            End Get
            Set
                Me.importe_3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property neto() As String
            Get
                Return Me.netoField
            End Get
            Set
                Me.netoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The descuento and interes groups follow the same fixed three-slot pattern as importe. A
        ''' slot left Nothing still appears in the XML as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descuento_1() As String
            Get
                Return Me.descuento_1Field
            End Get
            Set
                Me.descuento_1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descuento_2() As String
            Get
                Return Me.descuento_2Field
            End Get
            Set
                Me.descuento_2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descuento_3() As String
            Get
                Return Me.descuento_3Field
            End Get
            Set
                Me.descuento_3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property interes_1() As String
            Get
                Return Me.interes_1Field
            End Get
            Set
                Me.interes_1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property interes_2() As String
            Get
                Return Me.interes_2Field
            End Get
            Set
                Me.interes_2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property interes_3() As String
            Get
                Return Me.interes_3Field
            End Get
            Set
                Me.interes_3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Values pass through untouched. subtotal "100", iva "16" and total "116" come out exactly
        ''' as given, and an inconsistent set such as total "120" passes through just the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property iva() As String
            Get
                Return Me.ivaField
            End Get
            Set
                Me.ivaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property total() As String
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' observaciones is free text. XmlSerializer escapes characters such as &lt; and &amp; when
        ''' writing and restores them when reading, so the text may contain them.
        ''' </summary>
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
    
    ''' <summary>
    ''' Unlike most classes here, only Administrador carries IsNullable. For the other seven
    ''' properties, a Nothing value is left out of the XML, while an empty string is written as an
    ''' empty element. A receiver can therefore tell "not given" from "given as empty" for those
    ''' seven.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Public Class DatosFiltro
        Inherits Object
        
        ''' <summary>
        ''' finicio and ffin are two unrelated strings. Nothing checks that both are set or that the
        ''' first does not come after the second.
        ''' </summary>
        Private finicioField As String
        
        Private ffinField As String
        
        Private tipoDocumentoField As String
        
        Private codigoField As String
        
        Private empresaField As String
        
        Private estadoField As String
        
        Private eventoField As String
        
        Private administradorField As String
        
        ''' <summary>
        ''' Without an XmlElement attribute, the element name is still the property name. A Nothing
        ''' value means the element is omitted rather than written as nil.
        ''' </summary>
        Public Property finicio() As String
            Get
                Return Me.finicioField
            End Get
            Set
                Me.finicioField = value
            End Set
        End Property
        
        Public Property ffin() As String
            Get
                Return Me.ffinField
            End Get
            Set
                Me.ffinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is TipoDocumento while the field is tipoDocumentoField. XML follows the
        ''' property's spelling, so the element is TipoDocumento with a capital T. The same applies
        ''' to Codigo, Empresa, Estado and Evento.
        ''' </summary>
        Public Property TipoDocumento() As String
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property
        
        Public Property Codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        Public Property Empresa() As String
            Get
                Return Me.empresaField
            End Get
            Set
                Me.empresaField = value
            End Set
        End Property
        
        Public Property Estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        Public Property Evento() As String
            Get
                Return Me.eventoField
            End Get
            Set
                Me.eventoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only Administrador is written as a nil element when Nothing, so a receiver sees it
        ''' present even when it was never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Administrador() As String
            Get
                Return Me.administradorField
            End Get
            Set
                Me.administradorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' nidmodprogramacion and nombre_operacion are nullable while nidbuqueoperacion is not. When
    ''' all three are Nothing, the XML holds two nil elements and no nidbuqueoperacion element at
    ''' all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Public Class ModProgramacion_operaciones
        Inherits Object
        
        Private nidmodprogramacionField As String
        
        Private nidbuqueoperacionField As String
        
        Private nombre_operacionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmodprogramacion() As String
            Get
                Return Me.nidmodprogramacionField
            End Get
            Set
                Me.nidmodprogramacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without IsNullable, a Nothing value drops this element entirely. A receiver that
        ''' requires it sees it as missing rather than as nil.
        ''' </summary>
        Public Property nidbuqueoperacion() As String
            Get
                Return Me.nidbuqueoperacionField
            End Get
            Set
                Me.nidbuqueoperacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_operacion() As String
            Get
                Return Me.nombre_operacionField
            End Get
            Set
                Me.nombre_operacionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class uses the second XML namespace, which it shares only with UsuarioRol and
    ''' EmpresaRoles. It is the only class here that nests other records, holding two UsuarioRol
    ''' arrays and one EmpresaRoles array alongside plain strings. Moving any of these three classes
    ''' to the other namespace changes the XML the serializer accepts for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wslogica/")>  _
    Public Class ValidaUsuario
        Inherits Object
        
        Private patenteField As String
        
        Private sip_navieraField As String
        
        Private nEmpresaField As String
        
        ''' <summary>
        ''' pass is an ordinary string property. Like every other member, it is written to XML as
        ''' element text and read back unchanged.
        ''' </summary>
        Private passField As String
        
        ''' <summary>
        ''' usuarioPermisosField and dUsuarioRolField both hold UsuarioRol entries. In XML the two
        ''' lists are told apart only by their element names.
        ''' </summary>
        Private usuarioPermisosField() As UsuarioRol
        
        Private dEmpresaRolField() As EmpresaRoles
        
        Private usuarioField As String
        
        Private nUsuarioField As String
        
        Private sip_controlaccesosField As String
        
        Private recintoField As String
        
        Private dUsuarioRolField() As UsuarioRol
        
        Private sip_maniobristaField As String
        
        Private nidempresaField As String
        
        Private nidusuarioField As String
        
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
        Public Property NEmpresa() As String
            Get
                Return Me.nEmpresaField
            End Get
            Set
                Me.nEmpresaField = value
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
        
        ''' <summary>
        ''' Naming the element on an array property makes each entry a repeated usuarioPermisos
        ''' element, placed directly inside the parent with no wrapper. Two entries produce two
        ''' sibling usuarioPermisos elements. Changing the name given here stops XML that uses the
        ''' old name from matching.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("usuarioPermisos", IsNullable:=true)>  _
        Public Property usuarioPermisos() As UsuarioRol()
            Get
                ' This returns the array itself, not a copy. A caller that changes an entry
                ' changes this object's contents.
                Return Me.usuarioPermisosField
            End Get
            Set
                ' The setter keeps the caller's array reference. If the caller later modifies that
                ' array, what this object serializes changes too.
                Me.usuarioPermisosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DEmpresaRol entries are written in the same flat way. An empty array and Nothing both
        ''' produce no DEmpresaRol elements, so a receiver cannot tell them apart. IsNullable
        ''' applies to individual Nothing entries, each of which is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DEmpresaRol", IsNullable:=true)>  _
        Public Property DEmpresaRol() As EmpresaRoles()
            Get
                Return Me.dEmpresaRolField
            End Get
            Set
                Me.dEmpresaRolField = value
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
        ''' NUsuario and NEmpresa start with a capital N although their fields do not. The element
        ''' names use the capital form, so matching XML must use it too.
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
        Public Property sip_controlaccesos() As String
            Get
                Return Me.sip_controlaccesosField
            End Get
            Set
                Me.sip_controlaccesosField = value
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
        
        ''' <summary>
        ''' This list shares the UsuarioRol type with usuarioPermisos and differs only in element
        ''' name. The two names also differ in initial case (DUsuarioRol versus usuarioPermisos), so
        ''' XML must use exactly these spellings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DUsuarioRol", IsNullable:=true)>  _
        Public Property DUsuarioRol() As UsuarioRol()
            Get
                Return Me.dUsuarioRolField
            End Get
            Set
                Me.dUsuarioRolField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sip_maniobrista() As String
            Get
                Return Me.sip_maniobristaField
            End Get
            Set
                Me.sip_maniobristaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' EmpresaRoles entries in DEmpresaRol carry their own nidempresa. Nothing here checks that
        ''' they match this top-level value.
        ''' </summary>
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
    End Class
    
    ''' <summary>
    ''' This two-string pair is the element type of both UsuarioRol arrays on ValidaUsuario. Both
    ''' properties are nullable, so every entry written by the serializer contains both elements,
    ''' nil where unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wslogica/")>  _
    Public Class UsuarioRol
        Inherits Object
        
        Private nidpermisosField As String
        
        Private nidusuariosField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpermisos() As String
            Get
                Return Me.nidpermisosField
            End Get
            Set
                Me.nidpermisosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuarios() As String
            Get
                Return Me.nidusuariosField
            End Get
            Set
                Me.nidusuariosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This pair is the element type of the DEmpresaRol array. As with UsuarioRol, each entry is
    ''' written with both elements present, and nothing checks for duplicate entries in the array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wslogica/")>  _
    Public Class EmpresaRoles
        Inherits Object
        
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
    ''' Five properties repeat Mercancia's element names: tipo_maniobra, vid, id_mcia, naviera and
    ''' ag_aduanal. f_zarpe and f_entrega become _ini and _fin pairs. Every property is nullable, so
    ''' an unset value still reaches the receiver as a nil element rather than being left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Public Class MercanciaFiltro
        Inherits Object
        
        Private tipo_maniobraField As String
        
        Private vidField As String
        
        Private id_mciaField As String
        
        ''' <summary>
        ''' Each _ini and _fin pair is two unrelated strings. Nothing checks that both are given or
        ''' that they are in order, so f_zarpe_ini "2" with f_zarpe_fin "1" is kept as is.
        ''' </summary>
        Private f_zarpe_iniField As String
        
        Private f_zarpe_finField As String
        
        Private f_entrega_iniField As String
        
        Private f_entrega_finField As String
        
        Private navieraField As String
        
        Private ag_aduanalField As String
        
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
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_zarpe_ini() As String
            Get
                Return Me.f_zarpe_iniField
            End Get
            Set
                Me.f_zarpe_iniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_zarpe_fin() As String
            Get
                Return Me.f_zarpe_finField
            End Get
            Set
                Me.f_zarpe_finField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_entrega_ini() As String
            Get
                Return Me.f_entrega_iniField
            End Get
            Set
                Me.f_entrega_iniField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_entrega_fin() As String
            Get
                Return Me.f_entrega_finField
            End Get
            Set
                Me.f_entrega_finField = value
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
        Public Property ag_aduanal() As String
            Get
                Return Me.ag_aduanalField
            End Get
            Set
                Me.ag_aduanalField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' All property names are upper case, so the XML element names are upper case too (VID, not
    ''' vid). Because XML names are case-sensitive, this class cannot read Mercancia-style lowercase
    ''' elements even where the names otherwise match. The backing fields lower only the first
    ''' letter, which matters only for binary serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Public Class Sel_Facturas_Alm
        Inherits Object
        
        Private vIDField As String
        
        Private tIPOMANIOBRAField As String
        
        Private pUERTOField As String
        
        Private iDMCIAField As String
        
        Private pTDAMCIAField As String
        
        Private cANTIDADField As String
        
        ''' <summary>
        ''' ALMDIAS1 to ALMDIAS3 are three fixed elements. Each slot is set and read on its own, and
        ''' none is derived from CANTIDAD or the others.
        ''' </summary>
        Private aLMDIAS1Field As String
        
        Private aLMDIAS2Field As String
        
        Private aLMDIAS3Field As String
        
        Private fACTURAField As String
        
        ''' <summary>
        ''' MONTO and MONTOCOBRADO are independent strings. "500" and "200" are stored exactly as
        ''' given, and any balance between them must be computed by the caller after parsing.
        ''' </summary>
        Private mONTOField As String
        
        Private mONTOCOBRADOField As String
        
        Private fECHAField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VID() As String
            Get
                Return Me.vIDField
            End Get
            Set
                Me.vIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TIPOMANIOBRA() As String
            Get
                Return Me.tIPOMANIOBRAField
            End Get
            Set
                Me.tIPOMANIOBRAField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PUERTO() As String
            Get
                Return Me.pUERTOField
            End Get
            Set
                Me.pUERTOField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IDMCIA() As String
            Get
                Return Me.iDMCIAField
            End Get
            Set
                Me.iDMCIAField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PTDAMCIA() As String
            Get
                Return Me.pTDAMCIAField
            End Get
            Set
                Me.pTDAMCIAField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CANTIDAD() As String
            Get
                Return Me.cANTIDADField
            End Get
            Set
                Me.cANTIDADField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ALMDIAS1() As String
            Get
                Return Me.aLMDIAS1Field
            End Get
            Set
                Me.aLMDIAS1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ALMDIAS2() As String
            Get
                Return Me.aLMDIAS2Field
            End Get
            Set
                Me.aLMDIAS2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ALMDIAS3() As String
            Get
                Return Me.aLMDIAS3Field
            End Get
            Set
                Me.aLMDIAS3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FACTURA() As String
            Get
                Return Me.fACTURAField
            End Get
            Set
                Me.fACTURAField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MONTO() As String
            Get
                Return Me.mONTOField
            End Get
            Set
                Me.mONTOField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MONTOCOBRADO() As String
            Get
                Return Me.mONTOCOBRADOField
            End Get
            Set
                Me.mONTOCOBRADOField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FECHA() As String
            Get
                Return Me.fECHAField
            End Get
            Set
                Me.fECHAField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Only Nidarchivo is nullable here. The other nine properties are left out of the XML when
    ''' Nothing, while Nidarchivo is written as a nil element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Public Class SamM3
        Inherits Object
        
        Private nidField As String
        
        Private nidviajeField As String
        
        ''' <summary>
        ''' nombrearchivo, filetype and comentario are separate strings. Nothing here ties them
        ''' together or checks them against each other.
        ''' </summary>
        Private nombrearchivoField As String
        
        Private comentarioField As String
        
        Private filetypeField As String
        
        Private niddocumentoField As String
        
        Private nidbuqueField As String
        
        Private buqueField As String
        
        Private nidempresadestinoField As String
        
        Private nidarchivoField As String
        
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        Public Property nombrearchivo() As String
            Get
                Return Me.nombrearchivoField
            End Get
            Set
                Me.nombrearchivoField = value
            End Set
        End Property
        
        Public Property comentario() As String
            Get
                Return Me.comentarioField
            End Get
            Set
                Me.comentarioField = value
            End Set
        End Property
        
        Public Property filetype() As String
            Get
                Return Me.filetypeField
            End Get
            Set
                Me.filetypeField = value
            End Set
        End Property
        
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        Public Property nidbuque() As String
            Get
                Return Me.nidbuqueField
            End Get
            Set
                Me.nidbuqueField = value
            End Set
        End Property
        
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        Public Property nidempresadestino() As String
            Get
                Return Me.nidempresadestinoField
            End Get
            Set
                Me.nidempresadestinoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property is Nidarchivo with a capital N while its field is nidarchivoField, so the
        ''' element is Nidarchivo. A lowercase nidarchivo element would not bind to this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Nidarchivo() As String
            Get
                Return Me.nidarchivoField
            End Get
            Set
                Me.nidarchivoField = value
            End Set
        End Property
    End Class
    
End Namespace
