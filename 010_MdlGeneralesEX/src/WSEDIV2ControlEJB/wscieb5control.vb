Option Compare Text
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
    ''' Labelling record in a multiple-operation customs filing. Every member is a String, including
    ''' cantidad, so values travel exactly as set: nothing here parses, trims or validates them. The
    ''' XmlType namespace must match the one the web service uses. XmlSerializer matches elements by
    ''' both name and namespace and skips any it does not recognise, leaving those properties
    ''' Nothing. DebuggerStepThrough keeps the debugger out of these accessors, so break in the
    ''' calling code instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleEtiquetado
        
        ''' <summary>
        ''' Elements are written in the order the public properties are declared below. Moving a
        ''' property moves its element in the XML. Serializable also lets the objects go through
        ''' binary serialization, which records these private field names, so renaming a field
        ''' changes that form.
        ''' </summary>
        Private selloField As String
        
        ''' <summary>
        ''' Nothing here gives a field a starting value, so a record made with New holds Nothing in
        ''' all 18 members, and sending it unchanged writes 18 elements each marked xsi:nil.
        ''' XmlSerializer builds these objects through the implicit parameterless constructor. If a
        ''' constructor with parameters is ever added, a parameterless one must be added alongside
        ''' it, or serialization of this type stops working.
        ''' </summary>
        Private contenedorField As String
        
        ''' <summary>
        ''' nidagenciaaduanal and nombre_de_agenciaaduanal are separate text members. Setting one
        ''' leaves the other as it was, so code that changes the agency on a record must update both
        ''' itself.
        ''' </summary>
        Private nidagenciaaduanalField As String
        
        ''' <summary>
        ''' Each of the nine record classes in this namespace has an nid property. The value is
        ''' stored as text, and nothing here checks it for format or for clashes with other records.
        ''' </summary>
        Private nidField As String
        
        Private nidtipounidadesField As String
        
        Private patenteField As String
        
        Private tipo_de_Unidad_de_MercanciaField As String
        
        Private descripcion_mercanciaField As String
        
        Private numero_de_pamaField As String
        
        Private tipo_de_etiquetasField As String
        
        Private nombre_de_agenciaaduanalField As String
        
        Private pedimentoField As String
        
        Private normaField As String
        
        Private cantidadField As String
        
        Private niddocumentoField As String
        
        Private norma_campoField As String
        
        Private retencionField As String
        
        Private nidaduanaMultipleField As String
        
        ''' <summary>
        ''' With IsNullable, a Nothing value is written as an element carrying xsi:nil="true"
        ''' instead of being left out. An empty string gives an empty element. On reading, the first
        ''' comes back as Nothing and the second as an empty string, so code that tests for a blank
        ''' seal has to handle both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello() As String
            Get
                ' The getter returns the field as stored, with no default substituted. A record
                ' read from XML gives Nothing for a nil or missing element and an empty string for
                ' an empty one.
                Return Me.selloField
            End Get
            Set
                ' The setter stores the reference it is given. Strings cannot be changed in place,
                ' so later reassigning the caller's variable has no effect on the value held here.
                Me.selloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No element name is given, so the property name itself is the element name. VB
        ''' identifiers ignore case, so renaming contenedor to Contenedor still compiles everywhere
        ''' in the program, yet it silently changes the element to Contenedor on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contenedor() As String
            Get
                Return Me.contenedorField
            End Get
            Set
                Me.contenedorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidagenciaaduanal() As String
            Get
                Return Me.nidagenciaaduanalField
            End Get
            Set
                Me.nidagenciaaduanalField = value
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
        Public Property nidtipounidades() As String
            Get
                ' nidtipounidades and tipo_de_Unidad_de_Mercancia are set independently. Nothing
                ' here derives one from the other or checks that they agree.
                Return Me.nidtipounidadesField
            End Get
            Set
                Me.nidtipounidadesField = value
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
        Public Property tipo_de_Unidad_de_Mercancia() As String
            Get
                ' The element name is the mixed-case tipo_de_Unidad_de_Mercancia, exactly as the
                ' property is spelled. Changing the case of any letter changes the element the
                ' serializer writes and expects.
                Return Me.tipo_de_Unidad_de_MercanciaField
            End Get
            Set
                Me.tipo_de_Unidad_de_MercanciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_mercancia() As String
            Get
                ' In this class the element is descripcion_mercancia, while
                ' ClsAduanaMultipleTraspaleo uses descripcion_de_mercancia. The two names are
                ' different elements, so code copied between the classes must keep each class's
                ' own spelling.
                Return Me.descripcion_mercanciaField
            End Get
            Set
                Me.descripcion_mercanciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_de_pama() As String
            Get
                ' Because numero_de_pama is text, a value such as "000123" keeps its leading zeros
                ' on the wire. A numeric type would write 123 instead, and that would change what
                ' the receiver gets.
                Return Me.numero_de_pamaField
            End Get
            Set
                Me.numero_de_pamaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_etiquetas() As String
            Get
                Return Me.tipo_de_etiquetasField
            End Get
            Set
                Me.tipo_de_etiquetasField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_agenciaaduanal() As String
            Get
                Return Me.nombre_de_agenciaaduanalField
            End Get
            Set
                Me.nombre_de_agenciaaduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pedimento() As String
            Get
                ' pedimento also appears, spelled the same, in ClsAduanaMultipleDespacho. The two
                ' are separate members of separate records, and nothing copies the value from one
                ' to the other.
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property norma() As String
            Get
                ' norma and norma_campo are two independent text members. Setting one never fills
                ' in or clears the other.
                Return Me.normaField
            End Get
            Set
                Me.normaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cantidad is plain text: "10", "10.0" and "diez" are all stored and sent unchanged. Any
        ''' numeric check belongs to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                ' The setter only ever receives a String. If a calling file allows implicit
                ' conversion and assigns a number, VB converts it first, using the current
                ' culture, so 10.5 can arrive here as "10,5" on a machine set to a comma decimal
                ' separator.
                Me.cantidadField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property niddocumento() As String
            Get
                ' niddocumento appears in every record class here except
                ' ClsAduanaMultipleMaterialDet, and it is spelled the same way in each. It is
                ' plain text like the rest, and nothing here checks it against any other record.
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property norma_campo() As String
            Get
                Return Me.norma_campoField
            End Get
            Set
                Me.norma_campoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property retencion() As String
            Get
                ' retencion is free text with no fixed set of values enforced here. Any string,
                ' including an empty one, is accepted and sent as given.
                Return Me.retencionField
            End Get
            Set
                Me.retencionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This element is spelled nidaduanaMultiple, with a capital M, here and in
        ''' ClsAduanaMultipleEmpresas. The other record classes spell it nidaduanamultiple. XML
        ''' names are case-sensitive, so renaming either form to match the other changes the element
        ''' the serializer writes and expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanaMultiple() As String
            Get
                ' VB does not allow two properties in one class that differ only by case. Calling
                ' code may therefore write nidaduanamultiple or nidaduanaMultiple, and both
                ' compile against this property; only the XML element name keeps the capital M.
                Return Me.nidaduanaMultipleField
            End Get
            Set
                Me.nidaduanaMultipleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Company record in a multiple-operation customs filing. The same rules apply as for the
    ''' labelling record: all members are String, Nothing is written as xsi:nil, and element order
    ''' follows declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleEmpresas
        
        ''' <summary>
        ''' This class has six properties, so an empty record serializes as six nil elements. The
        ''' element order is nombre, niddocumento, nid, recinto, nidempresa, nidaduanaMultiple.
        ''' </summary>
        Private nombreField As String
        
        Private niddocumentoField As String
        
        Private nidField As String
        
        Private recintoField As String
        
        ''' <summary>
        ''' nidempresa is spelled in lowercase here and in ClsAduanaMultipleSellos and
        ''' ClsAduanaMultipleDespacho, so the element name matches across those three records.
        ''' </summary>
        Private nidempresaField As String
        
        Private nidaduanaMultipleField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                ' After reading, a missing nombre element and one marked xsi:nil both leave this
                ' property Nothing. Code that needs to tell "not sent" apart from "sent as nil"
                ' cannot do so from this property alone.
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
        Public Property recinto() As String
            Get
                ' recinto is a plain element name, used here and in ClsAduanaMultipleSellos.
                ' ClsAduanaMultipleDespacho uses recinto_Deposito and ClsAduanaMultipleTraspaleo
                ' uses nombre_Recinto_de_Traspaleo, and those are different elements, not aliases
                ' of this one.
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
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
        
        ''' <summary>
        ''' Same capital-M spelling as in ClsAduanaMultipleEtiquetado. Keep the two classes
        ''' consistent with each other, not with the lowercase form used elsewhere.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanaMultiple() As String
            Get
                Return Me.nidaduanaMultipleField
            End Get
            Set
                Me.nidaduanaMultipleField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Seal record in a multiple-operation customs filing. It also carries voyage, vessel and
    ''' company values as separate text members. Nothing here links them to any other record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleSellos
        
        ''' <summary>
        ''' This class has ten properties. nidviaje is written first, and the same element name
        ''' appears in ClsAduanaMultipleDespacho and ClsAduanaMultipleAvitualla.
        ''' </summary>
        Private nidviajeField As String
        
        Private niddocumentoField As String
        
        ''' <summary>
        ''' especificacion is free text with no length or format limit applied here.
        ''' </summary>
        Private especificacionField As String
        
        ''' <summary>
        ''' cantidad and peso are independent strings. A record can hold a quantity with no weight,
        ''' or the reverse, and nothing here relates the two.
        ''' </summary>
        Private cantidadField As String
        
        Private nidField As String
        
        Private pesoField As String
        
        Private recintoField As String
        
        ''' <summary>
        ''' The element here is nombre_buque, without "de". ClsAduanaMultipleDespacho and
        ''' ClsAduanaMultipleAvitualla use nombre_de_buque. The names are not interchangeable, so
        ''' keep each class's spelling.
        ''' </summary>
        Private nombre_buqueField As String
        
        Private nidaduanamultipleField As String
        
        Private nidempresaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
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
        Public Property especificacion() As String
            Get
                Return Me.especificacionField
            End Get
            Set
                Me.especificacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As String
            Get
                ' The getter returns the stored text unchanged. A caller that needs a number must
                ' parse it and handle Nothing, an empty string and non-numeric text itself.
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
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
        
        ''' <summary>
        ''' peso is text with no unit or decimal format imposed. "12,5" and "12.5" are both stored
        ''' as given, and the receiver sees exactly that text, whatever culture the caller used.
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
        Public Property recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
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
        ''' Lowercase spelling of this element. XML is case-sensitive, so it must not be unified
        ''' with the capital-M form used in ClsAduanaMultipleEtiquetado and
        ''' ClsAduanaMultipleEmpresas.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                ' The capital-M and lowercase forms can never both exist on one class, because VB
                ' would treat them as one identifier. Each class carries exactly one spelling.
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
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
    ''' Computer equipment record in a multiple-operation customs filing. serie, numerofactura,
    ''' modelo and marca are free text. Nothing here checks them for format or uniqueness, so two
    ''' records with the same serie are both accepted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleComputo
        
        ''' <summary>
        ''' This class has twelve properties, written in declaration order from niddocumento through
        ''' observaciones. An empty record writes twelve nil elements.
        ''' </summary>
        Private niddocumentoField As String
        
        Private nidField As String
        
        Private destinoField As String
        
        Private descripcionField As String
        
        Private usoField As String
        
        Private serieField As String
        
        Private nidaduanamultipleField As String
        
        Private responsableField As String
        
        ''' <summary>
        ''' numerofactura is held as text, so values such as "F-001" and "001" are both accepted and
        ''' kept exactly, including leading zeros.
        ''' </summary>
        Private numerofacturaField As String
        
        Private modeloField As String
        
        Private marcaField As String
        
        Private observacionesField As String
        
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
        Public Property destino() As String
            Get
                ' destino here is a single text member. The similar destino_procedencia in
                ' ClsAduanaMultipleMaterialDet is a different element on a different record.
                Return Me.destinoField
            End Get
            Set
                Me.destinoField = value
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
        Public Property uso() As String
            Get
                Return Me.usoField
            End Get
            Set
                Me.usoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property responsable() As String
            Get
                ' responsable is free text. Nothing here links it to any company or agent member
                ' of another record.
                Return Me.responsableField
            End Get
            Set
                Me.responsableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numerofactura() As String
            Get
                Return Me.numerofacturaField
            End Get
            Set
                Me.numerofacturaField = value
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
        Public Property observaciones() As String
            Get
                ' observaciones can contain characters such as & and <. When it is written they
                ' are escaped as XML entities, and on reading they are restored, so the property
                ' shows the original text.
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Transshipment record in a multiple-operation customs filing. Origin and destination are held
    ''' as four independent members (contenedor_origen, sello_origen, contenedor_destino,
    ''' sello_destino). Setting one never changes another, and nothing here compares them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleTraspaleo
        
        ''' <summary>
        ''' This class has 19 properties. The element name keeps its capitals, as in
        ''' nombre_de_Agente_Aduanal, which differs in both form and case from
        ''' nombre_de_agenciaaduanal in ClsAduanaMultipleEtiquetado.
        ''' </summary>
        Private nombre_de_Agente_AduanalField As String
        
        Private patenteField As String
        
        Private nidField As String
        
        Private nombre_Recinto_de_TraspaleoField As String
        
        Private numero_de_gafeteField As String
        
        ''' <summary>
        ''' nidagenteaduanal and nombre_de_Agente_Aduanal are set independently. Changing the agent
        ''' means setting both.
        ''' </summary>
        Private nidagenteaduanalField As String
        
        Private descripcion_de_mercanciaField As String
        
        Private nidaduanamultipleField As String
        
        ''' <summary>
        ''' The element name includes the digits, as numero_de_Articulo23. Like the other names, it
        ''' must be kept exactly as written, including case.
        ''' </summary>
        Private numero_de_Articulo23Field As String
        
        ''' <summary>
        ''' nidempresarecinto and nombre_Recinto_de_Traspaleo are independent text members. Nothing
        ''' here keeps them consistent with each other.
        ''' </summary>
        Private nidempresarecintoField As String
        
        ''' <summary>
        ''' Because elements follow declaration order, sello_origen is written 11th of 19,
        ''' contenedor_destino 13th, contenedor_origen 17th and sello_destino 18th. The origin and
        ''' destination values are not adjacent in the XML. Reordering the properties to group them
        ''' would change the element sequence.
        ''' </summary>
        Private sello_origenField As String
        
        Private niddocumentoField As String
        
        Private contenedor_destinoField As String
        
        ''' <summary>
        ''' tipo_de_traspaleo and nidtipotraspaleo are two separate members, and setting one never
        ''' changes the other.
        ''' </summary>
        Private tipo_de_traspaleoField As String
        
        Private pesoField As String
        
        Private nidtipotraspaleoField As String
        
        Private contenedor_origenField As String
        
        Private sello_destinoField As String
        
        ''' <summary>
        ''' marca, written last here, has the same element name as marca in
        ''' ClsAduanaMultipleComputo. It is still a separate member on a separate record.
        ''' </summary>
        Private marcaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_Agente_Aduanal() As String
            Get
                Return Me.nombre_de_Agente_AduanalField
            End Get
            Set
                Me.nombre_de_Agente_AduanalField = value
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
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_Recinto_de_Traspaleo() As String
            Get
                Return Me.nombre_Recinto_de_TraspaleoField
            End Get
            Set
                Me.nombre_Recinto_de_TraspaleoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_de_gafete() As String
            Get
                Return Me.numero_de_gafeteField
            End Get
            Set
                Me.numero_de_gafeteField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidagenteaduanal() As String
            Get
                Return Me.nidagenteaduanalField
            End Get
            Set
                Me.nidagenteaduanalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_de_mercancia() As String
            Get
                Return Me.descripcion_de_mercanciaField
            End Get
            Set
                Me.descripcion_de_mercanciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numero_de_Articulo23() As String
            Get
                Return Me.numero_de_Articulo23Field
            End Get
            Set
                Me.numero_de_Articulo23Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresarecinto() As String
            Get
                Return Me.nidempresarecintoField
            End Get
            Set
                Me.nidempresarecintoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello_origen() As String
            Get
                ' The getter returns only what was set. Nothing here falls back to sello_destino
                ' when this value is Nothing.
                Return Me.sello_origenField
            End Get
            Set
                Me.sello_origenField = value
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
        Public Property contenedor_destino() As String
            Get
                Return Me.contenedor_destinoField
            End Get
            Set
                Me.contenedor_destinoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_traspaleo() As String
            Get
                Return Me.tipo_de_traspaleoField
            End Get
            Set
                Me.tipo_de_traspaleoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in ClsAduanaMultipleSellos, peso is sent as the exact text supplied, with no unit or
        ''' decimal-separator handling.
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
        Public Property nidtipotraspaleo() As String
            Get
                Return Me.nidtipotraspaleoField
            End Get
            Set
                Me.nidtipotraspaleoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contenedor_origen() As String
            Get
                Return Me.contenedor_origenField
            End Get
            Set
                Me.contenedor_origenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sello_destino() As String
            Get
                Return Me.sello_destinoField
            End Get
            Set
                Me.sello_destinoField = value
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
    ''' Material record in a multiple-operation customs filing. It is the only record here that owns
    ''' child rows, held in the aduanaMultipleMaterialDet array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleMaterial
        
        ''' <summary>
        ''' Starts as Nothing, not as an empty array. Code that reads it must check for Nothing
        ''' before looping.
        ''' </summary>
        Private aduanaMultipleMaterialDetField() As ClsAduanaMultipleMaterialDet
        
        ''' <summary>
        ''' Counting the detail array, this class has nine properties. The array is written first,
        ''' so every detail element comes before nombre_del_propietario in the material's XML.
        ''' </summary>
        Private nombre_del_propietarioField As String
        
        Private niddocumentoField As String
        
        Private nidField As String
        
        Private tipo_herramientaField As String
        
        ''' <summary>
        ''' tipo_herramienta, tipo_equipo and tipo_material are three independent text members. A
        ''' record may set any combination of them, and none is checked against the others.
        ''' </summary>
        Private tipo_equipoField As String
        
        Private descripcion_de_trabajosField As String
        
        Private nidaduanamultipleField As String
        
        Private tipo_materialField As String
        
        ''' <summary>
        ''' XmlElement on an array flattens it. Each entry is written as its own
        ''' aduanaMultipleMaterialDet element directly inside the material element, with no wrapping
        ''' element. Switching to XmlArray would add a wrapper, and the detail lines would then no
        ''' longer match. IsNullable applies to the entries, so a Nothing slot in the array is
        ''' written as a nil element. A Nothing array writes no elements at all. Reading a material
        ''' with no lines can leave this property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("aduanaMultipleMaterialDet", IsNullable:=true)>  _
        Public Property aduanaMultipleMaterialDet() As ClsAduanaMultipleMaterialDet()
            Get
                ' The getter hands back the stored array itself, not a copy. Assigning to an entry
                ' through it, as in rec.aduanaMultipleMaterialDet(0) = line, changes the record
                ' directly.
                Return Me.aduanaMultipleMaterialDetField
            End Get
            Set
                ' The setter keeps the caller's array reference, so changes the caller later makes
                ' to that array's entries appear when the record is serialized. Arrays have a
                ' fixed length, so adding a detail line means building a longer array and setting
                ' it again.
                Me.aduanaMultipleMaterialDetField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_del_propietario() As String
            Get
                Return Me.nombre_del_propietarioField
            End Get
            Set
                Me.nombre_del_propietarioField = value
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
        Public Property tipo_herramienta() As String
            Get
                Return Me.tipo_herramientaField
            End Get
            Set
                Me.tipo_herramientaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_equipo() As String
            Get
                Return Me.tipo_equipoField
            End Get
            Set
                Me.tipo_equipoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_de_trabajos() As String
            Get
                Return Me.descripcion_de_trabajosField
            End Get
            Set
                Me.descripcion_de_trabajosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                ' The material carries its own nidaduanamultiple, and each detail line carries
                ' another. A line placed in this record's array keeps whatever value it was given.
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_material() As String
            Get
                Return Me.tipo_materialField
            End Get
            Set
                Me.tipo_materialField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One detail line of a material record. It carries its own nidaduanamaterial and
    ''' nidaduanamultiple values. Nothing in these classes keeps them equal to the values on the
    ''' owning ClsAduanaMultipleMaterial, so whoever builds the line must set them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleMaterialDet
        
        ''' <summary>
        ''' This class has seven properties and, unlike every other record here, no niddocumento.
        ''' The line relates to other data only through the text in nidaduanamaterial and
        ''' nidaduanamultiple. ClsAduanaMultipleMaterialDet is also Serializable, so a material and
        ''' its lines can go through binary serialization together.
        ''' </summary>
        Private nidaduanamaterialField As String
        
        Private cantidadField As String
        
        Private nidField As String
        
        ''' <summary>
        ''' destino_procedencia is a single text member holding whatever value the caller supplies.
        ''' It is not split into separate parts here.
        ''' </summary>
        Private destino_procedenciaField As String
        
        Private nidaduanamultipleField As String
        
        Private unidad_de_medidaField As String
        
        ''' <summary>
        ''' The element is descripcion_de_Material with a capital M, so the exact case must be kept
        ''' when editing this property.
        ''' </summary>
        Private descripcion_de_MaterialField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamaterial() As String
            Get
                ' The getter returns the stored text. It is never filled in from the owning
                ' material's values.
                Return Me.nidaduanamaterialField
            End Get
            Set
                Me.nidaduanamaterialField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cantidad and unidad_de_medida are separate text members. A quantity is only meaningful
        ''' together with the unit set beside it, and neither is checked here.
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
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property destino_procedencia() As String
            Get
                Return Me.destino_procedenciaField
            End Get
            Set
                Me.destino_procedenciaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property unidad_de_medida() As String
            Get
                Return Me.unidad_de_medidaField
            End Get
            Set
                Me.unidad_de_medidaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion_de_Material() As String
            Get
                Return Me.descripcion_de_MaterialField
            End Get
            Set
                Me.descripcion_de_MaterialField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Dispatch record in a multiple-operation customs filing. It holds the most members of these
    ''' records: vessel, voyage, packaging and company references plus free text. All are String and
    ''' all are written as nil when left Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleDespacho
        
        ''' <summary>
        ''' This class has 21 properties, so an empty record serializes as 21 nil elements, starting
        ''' with numeroserie and ending with nidempresa.
        ''' </summary>
        Private numeroserieField As String
        
        ''' <summary>
        ''' tipo_de_despacho and nidtipodespacho are independent. Nothing here derives one from the
        ''' other.
        ''' </summary>
        Private tipo_de_despachoField As String
        
        Private justificacionField As String
        
        Private nidField As String
        
        Private nidtipodespachoField As String
        
        ''' <summary>
        ''' The element is recinto_Deposito with a capital D, which is a different element from
        ''' recinto in ClsAduanaMultipleEmpresas and ClsAduanaMultipleSellos.
        ''' </summary>
        Private recinto_DepositoField As String
        
        Private descripcionField As String
        
        Private nidaduanamultipleField As String
        
        Private registrobuqueField As String
        
        Private fechaarriboField As String
        
        ''' <summary>
        ''' pedimento is text, so a value such as "0001234" keeps its leading zeros. The same
        ''' element name is used in ClsAduanaMultipleEtiquetado.
        ''' </summary>
        Private pedimentoField As String
        
        Private conocimientoField As String
        
        Private nidviajeField As String
        
        Private cantidadField As String
        
        Private niddocumentoField As String
        
        Private lugar_de_DespachoField As String
        
        ''' <summary>
        ''' The element here is tipo_de_Embalaje with a capital E, while ClsAduanaMultipleAvitualla
        ''' uses tipo_de_embalaje. XML names are case-sensitive, so these are different elements and
        ''' must not be unified.
        ''' </summary>
        Private tipo_de_EmbalajeField As String
        
        ''' <summary>
        ''' dimensiones is a single text member. No separate measurements or unit are held, so the
        ''' whole value travels as one string.
        ''' </summary>
        Private dimensionesField As String
        
        Private nidembalajeField As String
        
        Private nombre_de_buqueField As String
        
        Private nidempresaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroserie() As String
            Get
                Return Me.numeroserieField
            End Get
            Set
                Me.numeroserieField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_despacho() As String
            Get
                Return Me.tipo_de_despachoField
            End Get
            Set
                Me.tipo_de_despachoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property justificacion() As String
            Get
                Return Me.justificacionField
            End Get
            Set
                Me.justificacionField = value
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
        Public Property nidtipodespacho() As String
            Get
                Return Me.nidtipodespachoField
            End Get
            Set
                Me.nidtipodespachoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property recinto_Deposito() As String
            Get
                Return Me.recinto_DepositoField
            End Get
            Set
                Me.recinto_DepositoField = value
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
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registrobuque() As String
            Get
                Return Me.registrobuqueField
            End Get
            Set
                Me.registrobuqueField = value
            End Set
        End Property
        
        ''' <summary>
        ''' fechaarribo is a String, so no date format is imposed. The service receives whatever
        ''' text the caller wrote. Changing the type to Date would make XmlSerializer write
        ''' xs:dateTime text instead, which changes what goes on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaarribo() As String
            Get
                ' A caller parsing this value as a date must handle Nothing, an empty string and
                ' text in any format, since the setter accepts all three.
                Return Me.fechaarriboField
            End Get
            Set
                Me.fechaarriboField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pedimento() As String
            Get
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property conocimiento() As String
            Get
                Return Me.conocimientoField
            End Get
            Set
                Me.conocimientoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cantidad is text, as in the other records. Numeric conversion and range checks are left
        ''' to the caller.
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
        Public Property niddocumento() As String
            Get
                Return Me.niddocumentoField
            End Get
            Set
                Me.niddocumentoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property lugar_de_Despacho() As String
            Get
                Return Me.lugar_de_DespachoField
            End Get
            Set
                Me.lugar_de_DespachoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_de_Embalaje() As String
            Get
                Return Me.tipo_de_EmbalajeField
            End Get
            Set
                Me.tipo_de_EmbalajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dimensiones() As String
            Get
                Return Me.dimensionesField
            End Get
            Set
                Me.dimensionesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidembalaje() As String
            Get
                Return Me.nidembalajeField
            End Get
            Set
                Me.nidembalajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_buque() As String
            Get
                ' The element is nombre_de_buque, matching ClsAduanaMultipleAvitualla but not
                ' nombre_buque in ClsAduanaMultipleSellos.
                Return Me.nombre_de_buqueField
            End Get
            Set
                Me.nombre_de_buqueField = value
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
    ''' Ship provisions record in a multiple-operation customs filing. Packaging is held twice: as
    ''' the tipo_de_embalaje text and as the nidembalaje member. The two are set independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsAduanaMultipleAvitualla
        
        ''' <summary>
        ''' This class has ten properties, written from nidviaje through nombre_de_buque. An empty
        ''' record writes ten nil elements.
        ''' </summary>
        Private nidviajeField As String
        
        Private niddocumentoField As String
        
        Private cantidadField As String
        
        Private costo_de_productoField As String
        
        Private nidField As String
        
        ''' <summary>
        ''' The lowercase element name tipo_de_embalaje differs from tipo_de_Embalaje in
        ''' ClsAduanaMultipleDespacho only by case, and it must stay as it is.
        ''' </summary>
        Private tipo_de_embalajeField As String
        
        Private descripcionField As String
        
        Private nidembalajeField As String
        
        Private nidaduanamultipleField As String
        
        Private nombre_de_buqueField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidviaje() As String
            Get
                Return Me.nidviajeField
            End Get
            Set
                Me.nidviajeField = value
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
        Public Property cantidad() As String
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        ''' <summary>
        ''' costo_de_producto is text with no currency or decimal format enforced. "1500.00" and
        ''' "1,500" are both sent exactly as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property costo_de_producto() As String
            Get
                ' The getter returns exactly the stored text. Any conversion to a money amount,
                ' and the choice of decimal separator it assumes, belongs to the caller.
                Return Me.costo_de_productoField
            End Get
            Set
                Me.costo_de_productoField = value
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
        Public Property tipo_de_embalaje() As String
            Get
                Return Me.tipo_de_embalajeField
            End Get
            Set
                Me.tipo_de_embalajeField = value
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
        Public Property nidembalaje() As String
            Get
                Return Me.nidembalajeField
            End Get
            Set
                Me.nidembalajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidaduanamultiple() As String
            Get
                Return Me.nidaduanamultipleField
            End Get
            Set
                Me.nidaduanamultipleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_de_buque() As String
            Get
                ' nombre_de_buque is independent of nidviaje. Nothing here checks that the vessel
                ' name matches the voyage.
                Return Me.nombre_de_buqueField
            End Get
            Set
                Me.nombre_de_buqueField = value
            End Set
        End Property
    End Class
    
End Namespace
