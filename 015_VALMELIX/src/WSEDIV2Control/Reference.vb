Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Control
    
    ''' <summary>
    ''' Sel_Facturas_Alm holds thirteen string members, and every one is marked nillable. A new
    ''' instance with nothing assigned therefore serializes as thirteen elements, each carrying
    ''' xsi:nil. No constructor is declared, so XmlSerializer uses the implicit public parameterless
    ''' one when it builds instances from a response. DesignerCategory code makes Visual Studio open
    ''' the class in the code editor instead of a designer. DebuggerStepThrough makes the debugger
    ''' step over these accessors instead of into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Sel_Facturas_Alm
        Inherits Object
        
        ''' <summary>
        ''' Each private field backs exactly one public property. XmlSerializer reads and writes
        ''' only the public properties. The Serializable attribute lets runtime serialization copy
        ''' these fields by name, so renaming a field affects runtime-serialized copies but not the
        ''' SOAP XML.
        ''' </summary>
        Private vIDField As String
        
        ''' <summary>
        ''' Like every backing field in this type, it starts as Nothing, and that state gives the
        ''' nil element until TIPOMANIOBRA is assigned.
        ''' </summary>
        Private tIPOMANIOBRAField As String
        
        Private pUERTOField As String
        
        Private iDMCIAField As String
        
        Private pTDAMCIAField As String
        
        Private cANTIDADField As String
        
        Private aLMDIAS1Field As String
        
        Private aLMDIAS2Field As String
        
        Private aLMDIAS3Field As String
        
        Private fACTURAField As String
        
        Private mONTOField As String
        
        Private mONTOCOBRADOField As String
        
        ''' <summary>
        ''' XmlSerializer ignores private fields, so the order of these field declarations has no
        ''' effect on the XML, which follows the order of the properties.
        ''' </summary>
        Private fECHAField As String
        
        ''' <summary>
        ''' With no explicit name, the element takes the property name, so the upper-case VID is the
        ''' wire name and renaming the property changes the contract. IsNullable makes Nothing go
        ''' out as an element with xsi:nil="true" instead of being left out. When reading, both a
        ''' nil element and a missing element come back as Nothing, and an empty element without nil
        ''' comes back as an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property VID() As String
            Get
                ' Neither accessor trims, parses or supplies a default, so the value read back is
                ' exactly the string last assigned or last deserialized.
                Return Me.vIDField
            End Get
            Set
                ' XmlSerializer fills the object through this setter when it reads a response, so
                ' any check placed here would run on the service's values as well as on those the
                ' caller assigns.
                Me.vIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes members in declaration order, so moving a property changes the
        ''' element sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TIPOMANIOBRA() As String
            Get
                Return Me.tIPOMANIOBRAField
            End Get
            Set
                Me.tIPOMANIOBRAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' PUERTO is the third property declared, so it is the third child element written, after
        ''' VID and TIPOMANIOBRA.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PUERTO() As String
            Get
                Return Me.pUERTOField
            End Get
            Set
                Me.pUERTOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IDMCIA and PTDAMCIA are separate elements, and any relation between the two values is
        ''' kept outside this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property IDMCIA() As String
            Get
                Return Me.iDMCIAField
            End Get
            Set
                Me.iDMCIAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the field and the setter overwrites it, and other code is not
        ''' notified of the change.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PTDAMCIA() As String
            Get
                Return Me.pTDAMCIAField
            End Get
            Set
                Me.pTDAMCIAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The quantity is held as text, so a value like 12.5 reaches the service exactly as the
        ''' caller formatted it. This type applies no culture-based number formatting, and a value
        ''' written with a comma goes out unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property CANTIDAD() As String
            Get
                Return Me.cANTIDADField
            End Get
            Set
                Me.cANTIDADField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ALMDIAS1, ALMDIAS2 and ALMDIAS3 are separate text elements. Nothing here relates them to
        ''' each other or to CANTIDAD.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ALMDIAS1() As String
            Get
                Return Me.aLMDIAS1Field
            End Get
            Set
                Me.aLMDIAS1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' ALMDIAS2 is written between ALMDIAS1 and ALMDIAS3 because it is declared between them.
        ''' </summary>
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
        
        ''' <summary>
        ''' FACTURA is sent as given, and no length, pattern or uniqueness rule is applied here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FACTURA() As String
            Get
                Return Me.fACTURAField
            End Get
            Set
                Me.fACTURAField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MONTO and MONTOCOBRADO are independent strings. Nothing here checks that either is
        ''' numeric or compares one against the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MONTO() As String
            Get
                Return Me.mONTOField
            End Get
            Set
                Me.mONTOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' MONTOCOBRADO can be set while MONTO stays Nothing, and the XML then carries a value in
        ''' one element and a nil in the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property MONTOCOBRADO() As String
            Get
                Return Me.mONTOCOBRADOField
            End Get
            Set
                Me.mONTOCOBRADOField = value
            End Set
        End Property
        
        ''' <summary>
        ''' FECHA is a String and not a date type, so XmlSerializer applies no date formatting. The
        ''' text goes out character for character as set, and the caller alone decides the format.
        ''' </summary>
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
    ''' SamM3 carries ten string members. Nine have no XmlElement attribute, so any of them left as
    ''' Nothing is omitted from the XML. Nidarchivo is always written, as nil when unset. For
    ''' example, a SamM3 with only nid set writes a nid element and a nil Nidarchivo element, and
    ''' nothing for the other eight members. The type uses the same namespace string as
    ''' Sel_Facturas_Alm, MercanciaFiltro, EstadoDeCuenta, Mercancia, DatosFiltro and
    ''' ModProgramacion_operaciones.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SamM3
        Inherits Object
        
        ''' <summary>
        ''' nidField backs the first element written for this type. nid has no XmlElement attribute,
        ''' so an unset nid leaves no trace in the XML.
        ''' </summary>
        Private nidField As String
        
        Private nidviajeField As String
        
        Private nombrearchivoField As String
        
        Private comentarioField As String
        
        Private filetypeField As String
        
        Private niddocumentoField As String
        
        Private nidbuqueField As String
        
        Private buqueField As String
        
        Private nidempresadestinoField As String
        
        Private nidarchivoField As String
        
        ''' <summary>
        ''' The element names are the lower-case property names as written, such as nid and
        ''' nidviaje. Changing their case changes the wire names.
        ''' </summary>
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For a member without IsNullable, an empty string and Nothing differ on the wire: empty
        ''' writes an empty nidviaje element, and Nothing writes none. When reading, a missing
        ''' element leaves Nothing and an empty element gives an empty string.
        ''' </summary>
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nombrearchivo and filetype are stored side by side but independently, and nothing here
        ''' derives one from the other.
        ''' </summary>
        Public Property nombrearchivo() As String
            Get
                Return Me.nombrearchivoField
            End Get
            Set
                Me.nombrearchivoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text passes through XmlSerializer's standard escaping. Characters such as an
        ''' ampersand or a less-than sign are written as entities and restored to the original
        ''' characters on reading.
        ''' </summary>
        Public Property comentario() As String
            Get
                Return Me.comentarioField
            End Get
            Set
                Me.comentarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' filetype is a free string. Nothing here limits it to a fixed set of values or checks it
        ''' against nombrearchivo.
        ''' </summary>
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
        
        ''' <summary>
        ''' nidbuque and buque are separate elements, and setting one leaves the other as it was.
        ''' </summary>
        Public Property nidbuque() As String
            Get
                Return Me.nidbuqueField
            End Get
            Set
                Me.nidbuqueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name buque also appears in Mercancia, where it is nillable. Here an unset
        ''' buque is simply left out.
        ''' </summary>
        Public Property buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This member has no XmlElement attribute, so its element name is exactly
        ''' nidempresadestino and an unset value is left out.
        ''' </summary>
        Public Property nidempresadestino() As String
            Get
                Return Me.nidempresadestinoField
            End Get
            Set
                Me.nidempresadestinoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This element name starts with a capital N, unlike the other members of this type. The
        ''' capital is part of the wire name and must stay. Because it is nillable, an unset value
        ''' is still sent as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Nidarchivo() As String
            Get
                ' Nidarchivo is the only nillable member of SamM3. When this getter returns
                ' Nothing, the serializer writes a nil element instead of skipping it.
                Return Me.nidarchivoField
            End Get
            Set
                Me.nidarchivoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Filter sent when querying cargo. Every member is nillable, so an unset criterion reaches the
    ''' service as a nil element rather than being omitted.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MercanciaFiltro
        Inherits Object
        
        ''' <summary>
        ''' All nine fields start as Nothing, so a filter created and sent without assignments
        ''' carries nine nil elements.
        ''' </summary>
        Private tipo_maniobraField As String
        
        Private vidField As String
        
        Private id_mciaField As String
        
        Private f_zarpe_iniField As String
        
        Private f_zarpe_finField As String
        
        Private f_entrega_iniField As String
        
        Private f_entrega_finField As String
        
        Private navieraField As String
        
        Private ag_aduanalField As String
        
        ''' <summary>
        ''' tipo_maniobra and vid are lower case, while TIPOMANIOBRA and VID in Sel_Facturas_Alm are
        ''' upper case, so they are different element names on the wire.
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
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' id_mcia has the same element name as the id_mcia member of Mercancia, so a value can be
        ''' copied across property by property. Nothing in these types does that copying.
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
        
        ''' <summary>
        ''' The _ini and _fin members form date ranges but are independent strings. Nothing here
        ''' checks their format or that the start precedes the end.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_zarpe_ini() As String
            Get
                Return Me.f_zarpe_iniField
            End Get
            Set
                Me.f_zarpe_iniField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declaration order puts f_zarpe_fin after f_zarpe_ini and before f_entrega_ini, and the
        ''' service receives the pairs in that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property f_zarpe_fin() As String
            Get
                Return Me.f_zarpe_finField
            End Get
            Set
                Me.f_zarpe_finField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A range can be left half open. Setting only f_entrega_ini writes its value and leaves
        ''' f_entrega_fin as a nil element.
        ''' </summary>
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
        
        ''' <summary>
        ''' naviera goes out as plain text, and this type does not normalize its case or whitespace.
        ''' </summary>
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
        ''' ag_aduanal is the last element of the filter. Adding new criteria after it leaves the
        ''' position of every existing element unchanged.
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
    End Class
    
    ''' <summary>
    ''' EstadoDeCuenta holds nineteen string members, all nillable, so a new instance serializes as
    ''' nineteen nil elements in declaration order. Amounts such as tarifa, neto, subtotal, iva and
    ''' total are text, and this type neither parses them nor adds them up. To compare subtotal plus
    ''' iva against total, for example, the caller must first convert the strings.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstadoDeCuenta
        Inherits Object
        
        ''' <summary>
        ''' nid has the same element name as in SamM3, but here it is nillable and there it is not.
        ''' An unset nid is therefore sent as nil from this type and left out from SamM3.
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
        
        ''' <summary>
        ''' tipo_servicio is a free string, and nothing here limits it to a fixed set of values.
        ''' </summary>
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
        ''' Like every date here, fecha_calculo is text, so two callers who format the same day
        ''' differently send two different strings.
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
        
        ''' <summary>
        ''' tarifa carries whatever decimal separator and digit grouping the caller used. A value
        ''' formatted in a comma-decimal culture arrives as that exact text.
        ''' </summary>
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
        ''' importe_1 to importe_3, descuento_1 to descuento_3 and interes_1 to interes_3 are
        ''' parallel numbered groups. Their pairing by suffix exists only in the names; nothing here
        ''' ties them together.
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
        
        ''' <summary>
        ''' neto is declared between importe_3 and descuento_1, so it is written at that point in
        ''' the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property neto() As String
            Get
                Return Me.netoField
            End Get
            Set
                Me.netoField = value
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' interes_1 is written after descuento_3 and before interes_2, following declaration
        ''' order.
        ''' </summary>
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
        
        ''' <summary>
        ''' subtotal, iva and total are three separate strings. For example, setting subtotal to 100
        ''' and iva to 16 leaves total as Nothing, written as nil, until it is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property subtotal() As String
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
            End Set
        End Property
        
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
        ''' observaciones is free text, like comentario in SamM3. The serializer escapes it on
        ''' writing and restores it on reading.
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
    ''' Cargo record with thirty-three nillable string members. Element order follows declaration
    ''' order, so inserting a member in the middle shifts every element after it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Mercancia
        Inherits Object
        
        ''' <summary>
        ''' All thirty-three fields start as Nothing, so a Mercancia created and serialized without
        ''' assignments produces thirty-three nil elements.
        ''' </summary>
        Private vidField As String
        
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
        
        Private f_zarpeField As String
        
        Private h_zarpeField As String
        
        Private f_entregaField As String
        
        Private h_entregaField As String
        
        Private marcaField As String
        
        Private desc_mciaField As String
        
        Private embalajeField As String
        
        Private desc_embalajeField As String
        
        Private ptda_mciaField As String
        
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
        ''' vid and vid_exportacion are separate elements, and both can be set or nil independently.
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
        ''' buque and nombre_buque are independent, and assigning one does not fill in the other.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_maniobra() As String
            Get
                Return Me.tipo_maniobraField
            End Get
            Set
                Me.tipo_maniobraField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lower-case puerto is a different element name from PUERTO in Sel_Facturas_Alm, because
        ''' XML element names are case sensitive.
        ''' </summary>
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
        ''' id_mcia uses the same element name as in MercanciaFiltro, so a filter value can be taken
        ''' from a Mercancia property by property. Nothing here does that for the caller.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ag_aduanal() As String
            Get
                Return Me.ag_aduanalField
            End Get
            Set
                Me.ag_aduanalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cliente_facturar and rfc_cliente are kept as two separate strings, and nothing here
        ''' checks that one matches the other.
        ''' </summary>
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
        ''' rfc_cliente is sent as set, and this type applies no length or character check.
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
        ''' Dates and times are carried in separate elements, f_zarpe with h_zarpe and f_entrega
        ''' with h_entrega. Combining them into one moment is left to the caller.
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
        
        ''' <summary>
        ''' h_zarpe is declared right after f_zarpe, so it follows f_zarpe in the element sequence.
        ''' </summary>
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
        
        ''' <summary>
        ''' embalaje and desc_embalaje travel as two elements, and nothing here keeps one matched to
        ''' the other.
        ''' </summary>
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
        ''' Like every quantity here, cantidad is text, so 10 and 10.0 are different strings and
        ''' reach the service as written.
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
        
        ''' <summary>
        ''' peso follows cantidad in the element order. Both are text, so units and number format
        ''' are whatever the caller supplies.
        ''' </summary>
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
        
        ''' <summary>
        ''' ptda_cont, num_cont and sello are written in that order as three independent elements.
        ''' </summary>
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
        ''' sello goes out exactly as set, and nothing here ties it to num_cont.
        ''' </summary>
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
        ''' estado here and Estado in DatosFiltro differ in case, so they are distinct element
        ''' names.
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
        
        ''' <summary>
        ''' capacidad is a separate string, and nothing here compares it with cantidad or peso.
        ''' </summary>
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
        ''' The cantidad/peso pairs for _fact, _deposito and _liberado are independent of cantidad
        ''' and peso. Nothing here keeps the quantities or weights consistent with one another.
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
        
        ''' <summary>
        ''' peso_fact is written right after cantidad_fact, and the two may be set or left nil
        ''' independently.
        ''' </summary>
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
        
        ''' <summary>
        ''' peso_deposito can hold a value while cantidad_deposito stays Nothing, and then only the
        ''' quantity element is nil.
        ''' </summary>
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
        
        ''' <summary>
        ''' peso_liberado is the last of the thirty-three elements. Adding members after it keeps
        ''' all existing elements in their positions.
        ''' </summary>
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
    ''' Filter record in which only Administrador is nillable. The other members are left out of the
    ''' XML when Nothing, so the service sees a missing element rather than a nil one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DatosFiltro
        Inherits Object
        
        ''' <summary>
        ''' All eight fields start as Nothing, so a DatosFiltro sent with no assignments writes only
        ''' a nil Administrador element and omits the other seven.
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
        ''' finicio and ffin are neither compared nor parsed. An empty string for either writes an
        ''' empty element, while Nothing leaves the element out.
        ''' </summary>
        Public Property finicio() As String
            Get
                Return Me.finicioField
            End Get
            Set
                Me.finicioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ffin is lower case like finicio, while the members after it start with a capital letter.
        ''' Each spelling is the exact element name.
        ''' </summary>
        Public Property ffin() As String
            Get
                Return Me.ffinField
            End Get
            Set
                Me.ffinField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name comes from the property, TipoDocumento, not from the camel-case field.
        ''' The same applies to Codigo, Empresa, Estado and Evento.
        ''' </summary>
        Public Property TipoDocumento() As String
            Get
                Return Me.tipoDocumentoField
            End Get
            Set
                Me.tipoDocumentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like TipoDocumento, Codigo is left out of the XML when Nothing. Setting it to an empty
        ''' string is the only way to send the element without a value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Evento has no XmlElement attribute, so, like the other members except Administrador, an
        ''' unset value is omitted rather than sent as nil.
        ''' </summary>
        Public Property Evento() As String
            Get
                Return Me.eventoField
            End Get
            Set
                Me.eventoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other members of this type, an unset Administrador is sent as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Administrador() As String
            Get
                ' When this getter returns Nothing, the serializer writes Administrador as a nil
                ' element.
                Return Me.administradorField
            End Get
            Set
                Me.administradorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' EmpresaRoles pairs nidrol with nidempresa as two nillable strings. Its XmlType namespace
    ''' differs from the namespace on the types above it, down to a trailing slash. Namespace names
    ''' match only as exact strings, so the child elements of this type are qualified with that
    ''' other namespace. ValidaUsuario holds an array of these under the DEmpresaRol element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wslogica/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EmpresaRoles
        Inherits Object
        
        Private nidrolField As String
        
        Private nidempresaField As String
        
        ''' <summary>
        ''' Declaration order writes nidrol before nidempresa in each DEmpresaRol item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidrol() As String
            Get
                Return Me.nidrolField
            End Get
            Set
                Me.nidrolField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An unset nidempresa appears as a nil element inside its DEmpresaRol item, so the item is
        ''' still present in the list.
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
    End Class
    
    ''' <summary>
    ''' UsuarioRol pairs nidpermisos with nidusuarios. ValidaUsuario uses this one type for two
    ''' different arrays, usuarioPermisos and DUsuarioRol. A change to the members of this type
    ''' therefore changes the shape of both lists at once.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wslogica/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UsuarioRol
        Inherits Object
        
        Private nidpermisosField As String
        
        Private nidusuariosField As String
        
        ''' <summary>
        ''' An unset nidpermisos shows up as a nil element inside each array item, in both
        ''' usuarioPermisos and DUsuarioRol.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpermisos() As String
            Get
                Return Me.nidpermisosField
            End Get
            Set
                Me.nidpermisosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nidusuarios ends in s, while ValidaUsuario has a member named nidusuario without it, so
        ''' the two are distinct elements.
        ''' </summary>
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
    ''' ValidaUsuario gathers fourteen members: eleven nillable strings and three arrays of the role
    ''' types declared just above, all in the same namespace as those role types. A new instance
    ''' serializes as eleven nil elements and no list items. The arrays are stored and returned by
    ''' reference, so code that changes an item in an array obtained from a getter also changes this
    ''' object.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wslogica/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ValidaUsuario
        Inherits Object
        
        Private patenteField As String
        
        Private sip_navieraField As String
        
        Private nEmpresaField As String
        
        Private passField As String
        
        ''' <summary>
        ''' This is an array rather than a list. To grow usuarioPermisos from two items to three,
        ''' build a three-item array, copy the two old items into it and assign it back.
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
        
        ''' <summary>
        ''' sip_naviera, sip_controlaccesos and sip_maniobrista are three separate strings. Nothing
        ''' here makes them exclusive of each other or requires any of them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sip_naviera() As String
            Get
                Return Me.sip_navieraField
            End Get
            Set
                Me.sip_navieraField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NEmpresa and nidempresa are distinct elements, as are NUsuario and nidusuario. Element
        ''' names are case sensitive, so their capitalisation must not be changed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NEmpresa() As String
            Get
                Return Me.nEmpresaField
            End Get
            Set
                Me.nEmpresaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value goes out exactly as set. This class applies no change beyond the character
        ''' escaping XmlSerializer performs for element text.
        ''' </summary>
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
        ''' XmlElement on an array writes each item as a repeated sibling element named
        ''' usuarioPermisos, with no wrapper element. A Nothing array writes no elements at all. A
        ''' Nothing item inside the array is written as a nil element because of IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("usuarioPermisos", IsNullable:=true)>  _
        Public Property usuarioPermisos() As UsuarioRol()
            Get
                ' The getter returns the stored array itself, not a copy, so changing an item in
                ' the returned array changes what the next serialization writes.
                Return Me.usuarioPermisosField
            End Get
            Set
                ' The setter keeps the caller's array reference, so later changes the caller makes
                ' to that array show up in this object.
                Me.usuarioPermisosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same repeated-element layout as usuarioPermisos, using the element name DEmpresaRol and
        ''' items of type EmpresaRoles.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DEmpresaRol", IsNullable:=true)>  _
        Public Property DEmpresaRol() As EmpresaRoles()
            Get
                ' The getter returns the DEmpresaRol array by reference, with the same sharing as
                ' usuarioPermisos.
                Return Me.dEmpresaRolField
            End Get
            Set
                Me.dEmpresaRolField = value
            End Set
        End Property
        
        ''' <summary>
        ''' usuario and NUsuario are distinct elements that can carry different values, and nothing
        ''' here keeps them in step.
        ''' </summary>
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
        
        ''' <summary>
        ''' recinto is written after sip_controlaccesos and before the DUsuarioRol items in the
        ''' element sequence.
        ''' </summary>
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
        ''' This array uses the same UsuarioRol type as usuarioPermisos but a different element
        ''' name, which keeps the two lists apart on the wire. Swapping the names would change which
        ''' list the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DUsuarioRol", IsNullable:=true)>  _
        Public Property DUsuarioRol() As UsuarioRol()
            Get
                ' An empty array and Nothing look the same in the output, because both produce no
                ' DUsuarioRol elements.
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
        ''' The element name matches nidempresa inside EmpresaRoles, but the two sit at different
        ''' depths. This one is directly under ValidaUsuario, and the other is inside each
        ''' DEmpresaRol item.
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
        
        ''' <summary>
        ''' nidusuario is the last element of the type, written after the items of all three arrays
        ''' and every other string member.
        ''' </summary>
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
    ''' ModProgramacion_operaciones has three string members and uses the same namespace as the
    ''' types before EmpresaRoles. A new instance writes nil nidmodprogramacion and nombre_operacion
    ''' elements and omits nidbuqueoperacion.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ModProgramacion_operaciones
        Inherits Object
        
        Private nidmodprogramacionField As String
        
        Private nidbuqueoperacionField As String
        
        Private nombre_operacionField As String
        
        ''' <summary>
        ''' nidmodprogramacion is written first and, because it is nillable, it is present even when
        ''' unset.
        ''' </summary>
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
        ''' This member has no XmlElement attribute, so a Nothing value omits the element entirely.
        ''' The other two members of this type send nil instead.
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
                ' The setter stores the value unchanged, with no check or conversion.
                Me.nombre_operacionField = value
            End Set
        End Property
    End Class
End Namespace
