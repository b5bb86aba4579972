Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Control
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class ModProgramacion
        
        ''' <summary>
        ''' XmlSerializer never touches these private fields. It reads and writes through the public
        ''' properties, so element names come from the property names. The Serializable attribute is
        ''' separate: it lets runtime formatters copy the fields by name. Renaming a field can break
        ''' data saved that way even though the XML stays the same.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' niddocumento is a String, like every scalar in this class, so an identifier that looks
        ''' numeric travels as text. The serializer adds no padding or number formatting, so a value
        ''' such as "007" reaches the receiver with its leading zeros.
        ''' </summary>
        Private niddocumentoField As String
        
        ''' <summary>
        ''' tipo_operacion accepts any text. This type defines no set of allowed values, so checking
        ''' the operation kind is up to the code that fills or reads the object.
        ''' </summary>
        Private tipo_operacionField As String
        
        ''' <summary>
        ''' nidviaje is independent of nid and niddocumento. Nothing here requires any of them to be
        ''' set before serializing, so an object with all three Nothing still serializes and writes
        ''' each one as a nil element.
        ''' </summary>
        Private nidviajeField As String
        
        ''' <summary>
        ''' calado is a String, so its decimal separator is whatever the caller wrote. For example,
        ''' "9.5" and "9,5" both pass through unchanged, and the serializer does no culture-aware
        ''' conversion on either.
        ''' </summary>
        Private caladoField As String
        
        ''' <summary>
        ''' The date-like members are Strings rather than DateTime, so the serializer does not
        ''' reformat them as xs:dateTime. The receiver gets exactly the characters assigned, and
        ''' this type does not catch a value the receiver cannot parse.
        ''' </summary>
        Private fechaetaField As String
        
        ''' <summary>
        ''' No code in this class relates fechaetf to fechaeta. A value earlier than the other one,
        ''' or one set without the other, is accepted and sent as is.
        ''' </summary>
        Private fechaetfField As String
        
        ''' <summary>
        ''' nidmuelle and muelle are separate Strings. Setting one leaves the other untouched, so if
        ''' a caller changes nidmuelle after a read, muelle keeps its old text unless the caller
        ''' updates it too.
        ''' </summary>
        Private nidmuelleField As String
        
        ''' <summary>
        ''' nidempremolcador and remolcador are split the same way. The identifier and the text are
        ''' stored and serialized independently, and this type never derives one from the other.
        ''' </summary>
        Private nidempremolcadorField As String
        
        ''' <summary>
        ''' nidemppilotos and pilotos are also independent. As far as this class is concerned, an
        ''' empty string in one and text in the other is a valid combination.
        ''' </summary>
        Private nidemppilotosField As String
        
        ''' <summary>
        ''' comentarios is free text. On writing, the serializer escapes markup characters such as
        ''' &lt; and &amp;, and on reading it restores them, so a comment containing them
        ''' round-trips as plain text.
        ''' </summary>
        Private comentariosField As String
        
        ''' <summary>
        ''' nidbuque pairs with buque by name only; no code links them. Each is written as its own
        ''' element in declaration order.
        ''' </summary>
        Private nidbuqueField As String
        
        ''' <summary>
        ''' buque here and buque on IncidenciaPago_Mercancia share a name but belong to different
        ''' types, and nothing in these types connects one object to the other.
        ''' </summary>
        Private buqueField As String
        
        ''' <summary>
        ''' muelle is written after buque and before pilotos, so inserting a new property between
        ''' them moves every later element one place along in the message.
        ''' </summary>
        Private muelleField As String
        
        Private pilotosField As String
        
        ''' <summary>
        ''' remolcador is the last of the sixteen scalar members. In the XML, the Operaciones
        ''' wrapper therefore comes after all sixteen scalar elements.
        ''' </summary>
        Private remolcadorField As String
        
        ''' <summary>
        ''' Serialized as a wrapper element named Operaciones, holding one element3 element per
        ''' entry. When the array is Nothing the wrapper is left out of the XML entirely. Because
        ''' the items are marked IsNullable false, a Nothing entry is skipped instead of being
        ''' written as a nil element.
        ''' </summary>
        Private operacionesField() As ModProgramacion_operaciones
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                ' With IsNullable set, a Nothing nid is written as an element flagged xsi:nil,
                ' while an empty string is written as an empty element. On reading, the first
                ' comes back as Nothing and the second as "". A caller that tests only for Nothing
                ' will treat an empty nid as set.
                Return Me.nidField
            End Get
            Set
                ' The setter stores the value unchanged, with no trimming, length or format check;
                ' the same holds for every setter in this file.
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                ' Property order fixes element order. For this class the XML opens with nid, then
                ' niddocumento, then tipo_operacion, so moving a declaration changes the layout
                ' the receiver sees.
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_operacion() As String
            Get
                ' The getter returns whatever was last assigned, including Nothing. There is no
                ' default value, so a newly created ModProgramacion returns Nothing from every
                ' property until something is assigned.
                Return Me.tipo_operacionField
            End Get
            Set
                Me.tipo_operacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                Return Me.caladoField
            End Get
            Set
                ' Assigning Nothing here is how a caller asks for a nil calado element. Assigning
                ' "" sends an empty one instead, and the receiver reads the two differently.
                Me.caladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaeta() As String
            Get
                Return Me.fechaetaField
            End Get
            Set
                ' No parsing happens on assignment, so a malformed date string is stored without
                ' complaint. Any error shows up only where the value is finally interpreted.
                Me.fechaetaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaetf() As String
            Get
                Return Me.fechaetfField
            End Get
            Set
                Me.fechaetfField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidmuelle() As String
            Get
                Return Me.nidmuelleField
            End Get
            Set
                Me.nidmuelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempremolcador() As String
            Get
                Return Me.nidempremolcadorField
            End Get
            Set
                Me.nidempremolcadorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidemppilotos() As String
            Get
                Return Me.nidemppilotosField
            End Get
            Set
                Me.nidemppilotosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property comentarios() As String
            Get
                Return Me.comentariosField
            End Get
            Set
                Me.comentariosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidbuque() As String
            Get
                Return Me.nidbuqueField
            End Get
            Set
                Me.nidbuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As String
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pilotos() As String
            Get
                Return Me.pilotosField
            End Get
            Set
                Me.pilotosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property remolcador() As String
            Get
                Return Me.remolcadorField
            End Get
            Set
                Me.remolcadorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("element3", IsNullable:=false)>  _
        Public Property Operaciones() As ModProgramacion_operaciones()
            Get
                ' Callers get the same array instance, so edits made through the returned array
                ' change this object too.
                Return Me.operacionesField
            End Get
            Set
                ' The array is stored by reference, not copied, so changing its entries after
                ' assignment changes what is later serialized.
                Me.operacionesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Incidencias
        
        ''' <summary>
        ''' No member here carries IsNullable. A property left as Nothing is therefore omitted from
        ''' the XML instead of being sent as a nil element, and on reading, a missing element leaves
        ''' the property Nothing. The property names are all upper case and differ from the field
        ''' names only in the case of the first letter. The element names follow the property names.
        ''' </summary>
        Private nIDField As String
        
        ''' <summary>
        ''' This member's element is named FEMISION, in upper case. XML names are case-sensitive, so
        ''' a receiver expecting a different casing will not match it.
        ''' </summary>
        Private fEMISIONField As String
        
        ''' <summary>
        ''' DESCRIPCION and DESCINC are two separate Strings. Nothing here copies one into the other
        ''' or compares them.
        ''' </summary>
        Private dESCRIPCIONField As String
        
        Private eMISORField As String
        
        ''' <summary>
        ''' LOGIN is serialized like every other member of this class: as plain element text,
        ''' omitted when Nothing.
        ''' </summary>
        Private lOGINField As String
        
        Private dESCINCField As String
        
        ''' <summary>
        ''' NUSUARIO is the last member, so its element closes the Incidencias content. A member
        ''' added after it would be appended as a new final element.
        ''' </summary>
        Private nUSUARIOField As String
        
        '''<remarks/>
        Public Property NID() As String
            Get
                ' With no IsNullable, each member here has three outcomes when sent. Nothing omits
                ' the element, "" sends an empty element, and any other text sends that text. On
                ' reading, an empty element comes back as "", not Nothing.
                Return Me.nIDField
            End Get
            Set
                Me.nIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FEMISION() As String
            Get
                ' FEMISION is a String, so the date text goes out exactly as assigned, in whatever
                ' format the producer chose.
                Return Me.fEMISIONField
            End Get
            Set
                Me.fEMISIONField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DESCRIPCION() As String
            Get
                Return Me.dESCRIPCIONField
            End Get
            Set
                Me.dESCRIPCIONField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EMISOR() As String
            Get
                Return Me.eMISORField
            End Get
            Set
                Me.eMISORField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LOGIN() As String
            Get
                Return Me.lOGINField
            End Get
            Set
                Me.lOGINField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DESCINC() As String
            Get
                Return Me.dESCINCField
            End Get
            Set
                Me.dESCINCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NUSUARIO() As String
            Get
                Return Me.nUSUARIOField
            End Get
            Set
                Me.nUSUARIOField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class IncidenciaPago_Mercancia
        
        ''' <summary>
        ''' All amounts, quantities and weights are Strings. Nothing in this type ties descuento,
        ''' interes, neto, subtotal, iva and total to one another, so any arithmetic or consistency
        ''' check belongs to the caller. Every member is sent as xsi:nil when Nothing.
        ''' </summary>
        Private nidincidenciapagoField As String
        
        ''' <summary>
        ''' This goods line refers to other records only through String identifiers such as
        ''' nidincidenciapago and nidptdamercancia. It holds no object references, so consistency
        ''' between lines rests on those keys matching.
        ''' </summary>
        Private nidptdamercanciaField As String
        
        Private vidField As String
        
        ''' <summary>
        ''' tipo_maniobra and puerto are lower case here, while Desg_Mcia and SelPagoPartidas use
        ''' TIPOMANIOBRA and PUERTO. The element names differ by case, so moving data between these
        ''' types means copying member by member.
        ''' </summary>
        Private tipo_maniobraField As String
        
        Private puertoField As String
        
        Private id_mciaField As String
        
        Private ptda_mciaField As String
        
        ''' <summary>
        ''' cantidad and peso are text. With no numeric type, "1,000" and "1000" count as different
        ''' values to any code that compares the strings.
        ''' </summary>
        Private cantidadField As String
        
        Private pesoField As String
        
        Private buqueField As String
        
        Private desc_buqueField As String
        
        ''' <summary>
        ''' For example, neto "100", descuento "10" and total "90" are stored as given. A total of
        ''' "95" would be stored and sent just the same, because nothing here recomputes it.
        ''' </summary>
        Private descuentoField As String
        
        Private interesField As String
        
        Private netoField As String
        
        Private subtotalField As String
        
        Private ivaField As String
        
        Private totalField As String
        
        ''' <summary>
        ''' estado is free text, and this type has no fixed set of states.
        ''' </summary>
        Private estadoField As String
        
        ''' <summary>
        ''' factura is declared last, so its element is the last one written for each goods line.
        ''' </summary>
        Private facturaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidincidenciapago() As String
            Get
                ' On reading, an element flagged nil sets the property to Nothing, and a missing
                ' element also leaves it Nothing. After deserialization the property alone cannot
                ' tell those two cases apart.
                Return Me.nidincidenciapagoField
            End Get
            Set
                Me.nidincidenciapagoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidptdamercancia() As String
            Get
                Return Me.nidptdamercanciaField
            End Get
            Set
                Me.nidptdamercanciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_maniobra() As String
            Get
                Return Me.tipo_maniobraField
            End Get
            Set
                Me.tipo_maniobraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puerto() As String
            Get
                Return Me.puertoField
            End Get
            Set
                Me.puertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property id_mcia() As String
            Get
                Return Me.id_mciaField
            End Get
            Set
                Me.id_mciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptda_mcia() As String
            Get
                Return Me.ptda_mciaField
            End Get
            Set
                Me.ptda_mciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As String
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_buque() As String
            Get
                Return Me.desc_buqueField
            End Get
            Set
                Me.desc_buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descuento() As String
            Get
                Return Me.descuentoField
            End Get
            Set
                Me.descuentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property interes() As String
            Get
                Return Me.interesField
            End Get
            Set
                Me.interesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property neto() As String
            Get
                Return Me.netoField
            End Get
            Set
                Me.netoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property iva() As String
            Get
                Return Me.ivaField
            End Get
            Set
                Me.ivaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property total() As String
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property factura() As String
            Get
                Return Me.facturaField
            End Get
            Set
                Me.facturaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class IncidenciaPago
        
        ''' <summary>
        ''' The same amount names (neto, descuento, interes, subtotal, iva, total) appear both here
        ''' and on each goods line. This type does not keep the two levels in step.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' niddocumento here is unrelated in code to the member of the same name on
        ''' ModProgramacion, although both are written as niddocumento elements.
        ''' </summary>
        Private niddocumentoField As String
        
        Private tiposervicioField As String
        
        ''' <summary>
        ''' tiposervicio and formapago take any text. Matching them against allowed values happens
        ''' outside this type.
        ''' </summary>
        Private formapagoField As String
        
        Private navieraField As String
        
        Private ag_aduanalField As String
        
        ''' <summary>
        ''' cliente is the only scalar member of this class without IsNullable. When Nothing it is
        ''' left out of the XML, while every other scalar member is sent as a nil element. Adding or
        ''' removing the attribute changes how an unset value looks to the receiver.
        ''' </summary>
        Private clienteField As String
        
        ''' <summary>
        ''' rfc_cliente and nombre_cliente are nullable but cliente is not. If all three are unset,
        ''' the message carries two nil elements and no cliente element at all.
        ''' </summary>
        Private rfc_clienteField As String
        
        Private nombre_clienteField As String
        
        Private recintoField As String
        
        Private fecha_vigenciaField As String
        
        ''' <summary>
        ''' ref_bancaria is text, so leading zeros, spaces and separators reach the receiver exactly
        ''' as set.
        ''' </summary>
        Private ref_bancariaField As String
        
        Private estadoField As String
        
        ''' <summary>
        ''' These header amounts appear in the XML before the goods lines, because the arrays are
        ''' declared after all scalar members. Header totals are not computed from the lines.
        ''' </summary>
        Private netoField As String
        
        Private descuentoField As String
        
        Private interesField As String
        
        Private subtotalField As String
        
        Private ivaField As String
        
        Private totalField As String
        
        ''' <summary>
        ''' comentarios is the last scalar member. The incidenciaPago_mercancias wrapper and then
        ''' the Anexos element follow it.
        ''' </summary>
        Private comentariosField As String
        
        ''' <summary>
        ''' Goods lines are written as elementIPM elements inside an incidenciaPago_mercancias
        ''' wrapper. A Nothing array omits the wrapper, and Nothing entries are skipped rather than
        ''' sent as nil.
        ''' </summary>
        Private incidenciaPago_mercanciasField() As IncidenciaPago_Mercancia
        
        ''' <summary>
        ''' Unlike the goods lines, the array itself is marked nullable. A Nothing array is written
        ''' as an Anexos element flagged xsi:nil, while an empty array gives an empty Anexos
        ''' element, so the receiver can tell the two apart. No item name is set, so each entry is
        ''' written under the type name RelacionAnexos.
        ''' </summary>
        Private anexosField() As RelacionAnexos
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                ' The getter returns the stored value with no fallback. An unset nid is Nothing
                ' here and becomes a nil element on the wire.
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiposervicio() As String
            Get
                Return Me.tiposervicioField
            End Get
            Set
                Me.tiposervicioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property formapago() As String
            Get
                Return Me.formapagoField
            End Get
            Set
                Me.formapagoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ag_aduanal() As String
            Get
                Return Me.ag_aduanalField
            End Get
            Set
                Me.ag_aduanalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cliente() As String
            Get
                ' An unset cliente and an empty one look different on the wire. Nothing writes no
                ' cliente element, while "" writes an empty one. On reading, the first leaves the
                ' property Nothing and the second gives "".
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfc_cliente() As String
            Get
                Return Me.rfc_clienteField
            End Get
            Set
                Me.rfc_clienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_cliente() As String
            Get
                Return Me.nombre_clienteField
            End Get
            Set
                Me.nombre_clienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fecha_vigencia() As String
            Get
                Return Me.fecha_vigenciaField
            End Get
            Set
                Me.fecha_vigenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ref_bancaria() As String
            Get
                Return Me.ref_bancariaField
            End Get
            Set
                Me.ref_bancariaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property neto() As String
            Get
                Return Me.netoField
            End Get
            Set
                Me.netoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descuento() As String
            Get
                Return Me.descuentoField
            End Get
            Set
                Me.descuentoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property interes() As String
            Get
                Return Me.interesField
            End Get
            Set
                Me.interesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property iva() As String
            Get
                Return Me.ivaField
            End Get
            Set
                Me.ivaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property total() As String
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property comentarios() As String
            Get
                Return Me.comentariosField
            End Get
            Set
                Me.comentariosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("elementIPM", IsNullable:=false)>  _
        Public Property incidenciaPago_mercancias() As IncidenciaPago_Mercancia()
            Get
                ' The getter may return Nothing, for example after reading a message that had no
                ' incidenciaPago_mercancias wrapper. Code that loops over the lines must check for
                ' Nothing first.
                Return Me.incidenciaPago_mercanciasField
            End Get
            Set
                ' Stored by reference like the other arrays here; the instance is shared with
                ' whoever assigned it.
                Me.incidenciaPago_mercanciasField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property Anexos() As RelacionAnexos()
            Get
                ' After reading, this can be Nothing if Anexos was flagged nil, or a zero-length
                ' array if Anexos was empty. Code that counts attachments must handle both cases.
                Return Me.anexosField
            End Get
            Set
                ' Like the other array setters, this keeps the caller's array instance. Entries
                ' changed through that array later are included in the next serialization.
                Me.anexosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class RelacionAnexos
        
        ''' <summary>
        ''' Archivo is a plain String; this type does not encode, size-check or validate its
        ''' content. The capitalised property names Archivo and Descripcion are the element names.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' Archivo is written as element text. Any encoding of the file content into a String has
        ''' to happen before assignment, and decoding it after reading is the caller's job.
        ''' </summary>
        Private archivoField As String
        
        ''' <summary>
        ''' Descripcion is written after Archivo because it is declared after it.
        ''' </summary>
        Private descripcionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                ' nid is nullable, so an unset nid is sent as a nil element even when Archivo
                ' carries content.
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Archivo() As String
            Get
                ' The getter returns the stored String itself. A large attachment stays in memory
                ' in full for as long as this object holds it.
                Return Me.archivoField
            End Get
            Set
                Me.archivoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Documentos
        
        ''' <summary>
        ''' The first ten members, nid through nombre_estadodoc, carry no IsNullable and are omitted
        ''' from the XML when Nothing. The remaining members, from nombre_empresa_estado on, are
        ''' sent as xsi:nil. An unset value therefore looks different on the wire depending on which
        ''' group it is in.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' fechacreacion is a String, so any ordering or comparison by creation time must parse it
        ''' first. Compared as plain text, values sort by character, not by date.
        ''' </summary>
        Private fechacreacionField As String
        
        ''' <summary>
        ''' codigo is one of the non-nullable members, so Nothing omits it from the message rather
        ''' than sending nil.
        ''' </summary>
        Private codigoField As String
        
        ''' <summary>
        ''' nidusuario and nombre_usuario are stored separately. Changing one does not change the
        ''' other.
        ''' </summary>
        Private nidusuarioField As String
        
        Private nidempresaField As String
        
        Private tipodocumentoField As String
        
        Private nombre_tipodocumentoField As String
        
        Private nombre_empresaField As String
        
        Private nombre_usuarioField As String
        
        ''' <summary>
        ''' nombre_estadodoc is the last of the ten members that are omitted when Nothing. Any
        ''' member added after it falls into the nil-writing group only if it is given IsNullable.
        ''' </summary>
        Private nombre_estadodocField As String
        
        ''' <summary>
        ''' From here on every member is marked IsNullable, unlike the members declared above.
        ''' </summary>
        Private nombre_empresa_estadoField As String
        
        ''' <summary>
        ''' nidempresa_proceso is a separate member from nidempresa. One can hold a value while the
        ''' other is unset, and the two unset cases look different: nidempresa is omitted, while
        ''' nidempresa_proceso is sent as nil.
        ''' </summary>
        Private nidempresa_procesoField As String
        
        Private nidestado_procesoField As String
        
        Private nidautoasignadoField As String
        
        Private nombre_autoasignadoField As String
        
        Private nidrol_usuarioField As String
        
        Private nombre_rol_procesoField As String
        
        '''<remarks/>
        Public Property nid() As String
            Get
                ' Worked case: a Documentos with only nid set produces one nid element. The other
                ' nine non-nullable members are omitted, and all seven members from
                ' nombre_empresa_estado on are written as nil elements.
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fechacreacion() As String
            Get
                Return Me.fechacreacionField
            End Get
            Set
                Me.fechacreacionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property tipodocumento() As String
            Get
                Return Me.tipodocumentoField
            End Get
            Set
                Me.tipodocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nombre_tipodocumento() As String
            Get
                Return Me.nombre_tipodocumentoField
            End Get
            Set
                Me.nombre_tipodocumentoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nombre_empresa() As String
            Get
                Return Me.nombre_empresaField
            End Get
            Set
                Me.nombre_empresaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nombre_usuario() As String
            Get
                Return Me.nombre_usuarioField
            End Get
            Set
                Me.nombre_usuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nombre_estadodoc() As String
            Get
                Return Me.nombre_estadodocField
            End Get
            Set
                Me.nombre_estadodocField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_empresa_estado() As String
            Get
                ' Assigning Nothing here still leaves a nombre_empresa_estado element in the
                ' output, flagged nil, unlike the members declared before it.
                Return Me.nombre_empresa_estadoField
            End Get
            Set
                Me.nombre_empresa_estadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa_proceso() As String
            Get
                Return Me.nidempresa_procesoField
            End Get
            Set
                Me.nidempresa_procesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidestado_proceso() As String
            Get
                Return Me.nidestado_procesoField
            End Get
            Set
                Me.nidestado_procesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidautoasignado() As String
            Get
                Return Me.nidautoasignadoField
            End Get
            Set
                Me.nidautoasignadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_autoasignado() As String
            Get
                Return Me.nombre_autoasignadoField
            End Get
            Set
                Me.nombre_autoasignadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidrol_usuario() As String
            Get
                Return Me.nidrol_usuarioField
            End Get
            Set
                Me.nidrol_usuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_rol_proceso() As String
            Get
                Return Me.nombre_rol_procesoField
            End Get
            Set
                Me.nombre_rol_procesoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class SelPagoPartidas
        
        ''' <summary>
        ''' The five members here share their names with members of Desg_Mcia, but the declaration
        ''' order differs. Here the order is VID, PTDAMCIA, IDMCIA, TIPOMANIOBRA, PUERTO; there it
        ''' is VID, TIPOMANIOBRA, PUERTO, IDMCIA, PTDAMCIA. Elements follow declaration order, so
        ''' each type keeps its own order and neither can be reordered to match the other.
        ''' </summary>
        Private vIDField As String
        
        ''' <summary>
        ''' PTDAMCIA is the second element here, but the fifth in Desg_Mcia. Code that builds the
        ''' XML by hand must follow this type's order.
        ''' </summary>
        Private pTDAMCIAField As String
        
        Private iDMCIAField As String
        
        ''' <summary>
        ''' TIPOMANIOBRA and PUERTO come last in this type. The text is passed through as assigned,
        ''' with no lookup or validation.
        ''' </summary>
        Private tIPOMANIOBRAField As String
        
        Private pUERTOField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VID() As String
            Get
                ' All five members are nullable. A new SelPagoPartidas with nothing set serializes
                ' to five nil elements: VID, PTDAMCIA, IDMCIA, TIPOMANIOBRA and PUERTO, in that
                ' order.
                Return Me.vIDField
            End Get
            Set
                Me.vIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PTDAMCIA() As String
            Get
                Return Me.pTDAMCIAField
            End Get
            Set
                Me.pTDAMCIAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IDMCIA() As String
            Get
                Return Me.iDMCIAField
            End Get
            Set
                Me.iDMCIAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TIPOMANIOBRA() As String
            Get
                Return Me.tIPOMANIOBRAField
            End Get
            Set
                Me.tIPOMANIOBRAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PUERTO() As String
            Get
                Return Me.pUERTOField
            End Get
            Set
                Me.pUERTOField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Desg_Mcia
        
        ''' <summary>
        ''' All thirty-four members are Strings marked IsNullable, so an unset member is sent as
        ''' nil. The *_PAGADO members are Strings like the rest, so their values are not restricted
        ''' to true or false by this type. MENSAJE_ERROR is an ordinary member; this type carries no
        ''' separate flag marking a record as failed.
        ''' </summary>
        Private vIDField As String
        
        ''' <summary>
        ''' The element names match SelPagoPartidas by spelling and case for the five shared
        ''' members, so values can be copied across directly by name. Only the element order
        ''' differs.
        ''' </summary>
        Private tIPOMANIOBRAField As String
        
        Private pUERTOField As String
        
        Private iDMCIAField As String
        
        Private pTDAMCIAField As String
        
        ''' <summary>
        ''' CANTIDAD and PESO are text, so any sum or comparison across records has to parse them
        ''' first, and parsing is where number format matters.
        ''' </summary>
        Private cANTIDADField As String
        
        Private pESOField As String
        
        Private tIPOMERCANCIAField As String
        
        Private mARCAField As String
        
        Private dESCMCIAField As String
        
        ''' <summary>
        ''' DESCEMBALAJE and EMBALAJE are independent members. Setting one does not fill in the
        ''' other.
        ''' </summary>
        Private dESCEMBALAJEField As String
        
        Private fZARPEField As String
        
        ''' <summary>
        ''' This type has SUBTOTAL, DESCUENTO, IVA and INTERES but no neto or total member, so a
        ''' total has to be computed outside it if needed.
        ''' </summary>
        Private sUBTOTALField As String
        
        Private dESCUENTOField As String
        
        Private iVAField As String
        
        Private iNTERESField As String
        
        Private fOLIOField As String
        
        ''' <summary>
        ''' FECHA, FZARPE and FINTENCION are all date-like Strings sent without conversion, each in
        ''' whatever format it was assigned.
        ''' </summary>
        Private fECHAField As String
        
        Private eXISTENCIAField As String
        
        ''' <summary>
        ''' EXISTENCIA_PESO and EXISTENCIA are independent Strings; nothing here derives one from
        ''' the other or from CANTIDAD and PESO.
        ''' </summary>
        Private eXISTENCIA_PESOField As String
        
        Private nOM_PUERTOField As String
        
        ''' <summary>
        ''' PEDIMENTO and PEDIMENTO_PAGADO are separate members. Holding a value in one says nothing
        ''' about the other.
        ''' </summary>
        Private pEDIMENTOField As String
        
        Private pATENTEField As String
        
        Private iNTENCIONField As String
        
        Private lIBERACIONField As String
        
        ''' <summary>
        ''' The three *_PAGADO members are written one after another, in the order
        ''' ALMACENAJE_PAGADO, PEDIMENTO_PAGADO, MUELLAJE_PAGADO.
        ''' </summary>
        Private aLMACENAJE_PAGADOField As String
        
        Private pEDIMENTO_PAGADOField As String
        
        Private mUELLAJE_PAGADOField As String
        
        Private fINTENCIONField As String
        
        Private rEGIMENField As String
        
        Private eMBALAJEField As String
        
        Private nUM_CONTField As String
        
        ''' <summary>
        ''' MENSAJE_ERROR travels with the data members. A record can carry both an error text and
        ''' filled data values, and deciding what that combination means is up to the reader.
        ''' </summary>
        Private mENSAJE_ERRORField As String
        
        ''' <summary>
        ''' AREA_ALM is the last of the thirty-four members, so its element closes each Desg_Mcia.
        ''' </summary>
        Private aREA_ALMField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VID() As String
            Get
                ' A new Desg_Mcia with nothing set serializes to thirty-four nil elements,
                ' starting with VID and ending with AREA_ALM.
                Return Me.vIDField
            End Get
            Set
                Me.vIDField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TIPOMANIOBRA() As String
            Get
                Return Me.tIPOMANIOBRAField
            End Get
            Set
                Me.tIPOMANIOBRAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PUERTO() As String
            Get
                Return Me.pUERTOField
            End Get
            Set
                Me.pUERTOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IDMCIA() As String
            Get
                Return Me.iDMCIAField
            End Get
            Set
                Me.iDMCIAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PTDAMCIA() As String
            Get
                Return Me.pTDAMCIAField
            End Get
            Set
                Me.pTDAMCIAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CANTIDAD() As String
            Get
                Return Me.cANTIDADField
            End Get
            Set
                Me.cANTIDADField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PESO() As String
            Get
                Return Me.pESOField
            End Get
            Set
                Me.pESOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TIPOMERCANCIA() As String
            Get
                Return Me.tIPOMERCANCIAField
            End Get
            Set
                Me.tIPOMERCANCIAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MARCA() As String
            Get
                Return Me.mARCAField
            End Get
            Set
                Me.mARCAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DESCMCIA() As String
            Get
                Return Me.dESCMCIAField
            End Get
            Set
                Me.dESCMCIAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DESCEMBALAJE() As String
            Get
                Return Me.dESCEMBALAJEField
            End Get
            Set
                Me.dESCEMBALAJEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FZARPE() As String
            Get
                Return Me.fZARPEField
            End Get
            Set
                Me.fZARPEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property SUBTOTAL() As String
            Get
                Return Me.sUBTOTALField
            End Get
            Set
                Me.sUBTOTALField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DESCUENTO() As String
            Get
                Return Me.dESCUENTOField
            End Get
            Set
                Me.dESCUENTOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IVA() As String
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property INTERES() As String
            Get
                Return Me.iNTERESField
            End Get
            Set
                Me.iNTERESField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FOLIO() As String
            Get
                Return Me.fOLIOField
            End Get
            Set
                Me.fOLIOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FECHA() As String
            Get
                Return Me.fECHAField
            End Get
            Set
                Me.fECHAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EXISTENCIA() As String
            Get
                ' EXISTENCIA returns exactly what was stored. It is not recomputed from CANTIDAD,
                ' so after CANTIDAD changes the two can disagree.
                Return Me.eXISTENCIAField
            End Get
            Set
                Me.eXISTENCIAField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EXISTENCIA_PESO() As String
            Get
                Return Me.eXISTENCIA_PESOField
            End Get
            Set
                Me.eXISTENCIA_PESOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NOM_PUERTO() As String
            Get
                Return Me.nOM_PUERTOField
            End Get
            Set
                Me.nOM_PUERTOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PEDIMENTO() As String
            Get
                Return Me.pEDIMENTOField
            End Get
            Set
                Me.pEDIMENTOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PATENTE() As String
            Get
                Return Me.pATENTEField
            End Get
            Set
                Me.pATENTEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property INTENCION() As String
            Get
                Return Me.iNTENCIONField
            End Get
            Set
                Me.iNTENCIONField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LIBERACION() As String
            Get
                Return Me.lIBERACIONField
            End Get
            Set
                Me.lIBERACIONField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ALMACENAJE_PAGADO() As String
            Get
                Return Me.aLMACENAJE_PAGADOField
            End Get
            Set
                Me.aLMACENAJE_PAGADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PEDIMENTO_PAGADO() As String
            Get
                Return Me.pEDIMENTO_PAGADOField
            End Get
            Set
                Me.pEDIMENTO_PAGADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MUELLAJE_PAGADO() As String
            Get
                Return Me.mUELLAJE_PAGADOField
            End Get
            Set
                Me.mUELLAJE_PAGADOField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FINTENCION() As String
            Get
                Return Me.fINTENCIONField
            End Get
            Set
                Me.fINTENCIONField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property REGIMEN() As String
            Get
                Return Me.rEGIMENField
            End Get
            Set
                Me.rEGIMENField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EMBALAJE() As String
            Get
                Return Me.eMBALAJEField
            End Get
            Set
                Me.eMBALAJEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NUM_CONT() As String
            Get
                Return Me.nUM_CONTField
            End Get
            Set
                Me.nUM_CONTField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MENSAJE_ERROR() As String
            Get
                Return Me.mENSAJE_ERRORField
            End Get
            Set
                ' Assigning "" here sends an empty MENSAJE_ERROR element, while Nothing sends a
                ' nil one. A reader that treats only Nothing as "no error" will treat an empty
                ' message as an error.
                Me.mENSAJE_ERRORField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AREA_ALM() As String
            Get
                Return Me.aREA_ALMField
            End Get
            Set
                Me.aREA_ALMField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Avisoarribo_maniobristas
        
        ''' <summary>
        ''' nidempresa is the only member here without IsNullable, so it is omitted when Nothing.
        ''' The other two members are sent as nil elements.
        ''' </summary>
        Private nidavisoarriboField As String
        
        ''' <summary>
        ''' Leaving this Nothing drops the element from the message entirely, rather than sending an
        ''' explicit nil.
        ''' </summary>
        Private nidempresaField As String
        
        ''' <summary>
        ''' nombre_maniobrista is written after nidempresa, so the element order is nidavisoarribo,
        ''' nidempresa, nombre_maniobrista whenever nidempresa is present.
        ''' </summary>
        Private nombre_maniobristaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidavisoarribo() As String
            Get
                ' An unset nidavisoarribo is sent as a nil element, so the element appears in
                ' every message built from this type.
                Return Me.nidavisoarriboField
            End Get
            Set
                Me.nidavisoarriboField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nidempresa() As String
            Get
                ' When nidempresa is Nothing the message has only two elements. Reading such a
                ' message leaves nidempresa Nothing.
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_maniobrista() As String
            Get
                ' nombre_maniobrista is free text with no link to nidempresa. The pairing of name
                ' and company is not checked here.
                Return Me.nombre_maniobristaField
            End Get
            Set
                Me.nombre_maniobristaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ArchivoFirmadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw return values of the call; only index 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. The base constructor
        ''' stores the error, cancel flag and caller state that Result consults before returning
        ''' anything.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base call must come first. It records the error, cancel flag and caller state
            ' exposed as Error, Cancelled and UserState. Whoever constructs these arguments must
            ' pass a results array whose first slot holds a Byte array or Nothing. An empty or
            ' Nothing array makes Result throw when indexing, and any other object type in that
            ' slot makes its cast throw.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as passed, not copied, so later changes to it by whoever built it
            ' show through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Byte()
            Get
                ' Reading Result first rethrows any failure of the call. If the call failed, the
                ' stored error is thrown wrapped in a TargetInvocationException. If it was
                ' cancelled, an InvalidOperationException is thrown. A completion handler that
                ' must not throw should test Error and Cancelled before touching Result.
                Me.RaiseExceptionIfNecessary
                ' The downloaded bytes sit in the first slot of the results array, and this cast
                ' is reached only after the error and cancel checks pass. A Nothing in that slot
                ' comes back as Nothing rather than an empty array, so callers must handle both an
                ' absent file and a zero-length one.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
End Namespace
