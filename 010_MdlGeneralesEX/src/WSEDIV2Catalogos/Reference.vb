Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Catalogos
    
    ''' <summary>
    ''' Rol holds one record exchanged as XML: three text members, each backed by a private field,
    ''' with no logic beyond get and set. XmlType names the XML type after the class and places it
    ''' in the namespace given in the attribute, so the child elements written from it are qualified
    ''' in that namespace. Renaming the class or changing that namespace changes what a peer must
    ''' send and expect. DesignerCategory code makes the IDE open the class in the code editor
    ''' rather than a component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class Rol
        
        ''' <summary>
        ''' The XML shape comes from the public properties, not from these private fields. The
        ''' fields are what binary serialization of a Serializable instance stores, so renaming a
        ''' field changes that format but not the XML.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' XmlSerializer needs a public parameterless constructor, which every class here gets
        ''' implicitly. Adding a constructor that takes arguments without also declaring an empty
        ''' one breaks deserialization.
        ''' </summary>
        Private nombreField As String
        
        ''' <summary>
        ''' cbajaField starts as Nothing, as every String field in this namespace does, because no
        ''' constructor or initializer sets it. A Rol created with New and serialized straight away
        ''' is therefore written with no child elements at all, since each Nothing member is left
        ''' out.
        ''' </summary>
        Private cbajaField As String
        
        '''<remarks/>
        Public Property nid() As String
            Get
                ' Rol's properties carry no IsNullable setting. A Nothing value is therefore left
                ' out of the written XML rather than sent as an element marked xsi:nil. A receiver
                ' that tells an absent element from a nil one sees these two cases differently.
                Return Me.nidField
            End Get
            Set
                ' The setter stores whatever is assigned, including Nothing and empty text, with
                ' no validation or trimming. The same holds for every property in this namespace.
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nombre() As String
            Get
                ' The class is marked DebuggerStepThrough, so stepping into this accessor, or any
                ' other in the class, moves past it.
                Return Me.nombreField
            End Get
            Set
                ' Each setter is a single reference assignment with no event, check or lock. Any
                ' other code holding the same Rol sees the new value at once, and there is no
                ' notification to react to. Callers that share an instance across threads need
                ' their own synchronization.
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cbaja() As String
            Get
                ' Rol overrides neither Equals nor GetHashCode. Two instances with the same nid,
                ' nombre and cbaja are unequal under Equals and act as different keys in a
                ' Dictionary, so matching records means comparing the members themselves.
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class Regimen
        
        ''' <summary>
        ''' Like Rol, Regimen declares no IsNullable on its properties, so a Nothing clave or
        ''' descripcion is omitted when written rather than sent as a nil element.
        ''' </summary>
        Private claveField As String
        
        ''' <summary>
        ''' Round trip of clave, for example: set to "" it is written as an empty clave element and
        ''' read back as "". Left Nothing, it is not written, and after reading it stays Nothing
        ''' because the field keeps its default. Code reading these objects must treat Nothing and
        ''' empty text as two different results.
        ''' </summary>
        Private descripcionField As String
        
        '''<remarks/>
        Public Property clave() As String
            Get
                ' The element name on the wire is the property name, clave. Renaming the property
                ' renames the element unless an XmlElement attribute keeps the old name. A peer
                ' still sending clave would then leave the renamed property Nothing.
                Return Me.claveField
            End Get
            Set
                Me.claveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property descripcion() As String
            Get
                ' descripcion is written after clave because XmlSerializer follows declaration
                ' order. Swapping the two properties swaps the two elements in the output.
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class Remolcador
        
        ''' <summary>
        ''' Remolcador also has no IsNullable settings, so Nothing values are omitted from the
        ''' written XML.
        ''' </summary>
        Private remolcadorField As String
        
        ''' <summary>
        ''' The class and one of its properties share the name remolcador, apart from case. In the
        ''' XML the class name is the type name and the property name is a child element name, so
        ''' the type Remolcador carries a child element named remolcador and the two do not clash.
        ''' </summary>
        Private nomremolcadorField As String
        
        '''<remarks/>
        Public Property remolcador() As String
            Get
                Return Me.remolcadorField
            End Get
            Set
                Me.remolcadorField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nomremolcador() As String
            Get
                ' nomremolcador is kept independently of remolcador. Setting one neither fills nor
                ' clears the other, and a payload may carry either element alone.
                Return Me.nomremolcadorField
            End Get
            Set
                Me.nomremolcadorField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class Atracados
        
        ''' <summary>
        ''' Atracados holds every value as String, including measurements and tonnage. The
        ''' deserializer accepts any text, never fails on a non-numeric or empty value, and leaves a
        ''' member Nothing when its element is absent. Callers must parse each value and handle
        ''' Nothing.
        ''' </summary>
        Private vidField As String
        
        ''' <summary>
        ''' Atracados shares element names such as vid, buque, nombuque, registro, eslora, calado
        ''' and descripcarga with Fondeados and Programados, but in a different order and alongside
        ''' different neighbours. A routine that copies between these classes has to map each member
        ''' by name, since the positions do not line up.
        ''' </summary>
        Private buqueField As String
        
        Private nombuqueField As String
        
        ''' <summary>
        ''' Where Fondeados and Programados use muelle, Atracados has muellepro. Because the element
        ''' names differ, a value sent as muelle is not read into this member, and the reverse also
        ''' holds.
        ''' </summary>
        Private muelleproField As String
        
        Private ffondeoField As String
        
        ''' <summary>
        ''' fatraque and ffondeo have no companion hour members in Atracados. In Programados,
        ''' fatraque pairs with hatraque and ffondeo with hfondeo. The text the peer puts in these
        ''' two elements is all that Atracados holds for them.
        ''' </summary>
        Private fatraqueField As String
        
        Private banderaField As String
        
        Private nompaisField As String
        
        ''' <summary>
        ''' eslora, calado and manga are separate text members. manga is declared near the end of
        ''' the class, so it is written after enmienda rather than next to calado. Moving it changes
        ''' the element order in the output.
        ''' </summary>
        Private esloraField As String
        
        Private caladoField As String
        
        Private descripcargaField As String
        
        Private tonsField As String
        
        Private paisorigenField As String
        
        Private paisdestinoField As String
        
        Private navieraField As String
        
        Private registroField As String
        
        Private enmiendaField As String
        
        Private mangaField As String
        
        ''' <summary>
        ''' etf has no same-named member in Fondeados, and Programados carries fetf and hetf
        ''' instead. Nothing maps etf onto either of those by name.
        ''' </summary>
        Private etfField As String
        
        Private dcField As String
        
        ''' <summary>
        ''' Maniobrista here is a different element from the nommaniobrista carried by Fondeados and
        ''' Programados. A value under one name never fills the other.
        ''' </summary>
        Private maniobristaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As String
            Get
                ' IsNullable:=true writes a Nothing value as an empty element marked
                ' xsi:nil="true" instead of omitting it. Such an element reads back as Nothing.
                Return Me.vidField
            End Get
            Set
                ' vid accepts any text or Nothing. An empty string is written as an empty vid
                ' element and reads back as "", not as Nothing. Only a Nothing value becomes the
                ' nil element.
                Me.vidField = value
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
        Public Property nombuque() As String
            Get
                Return Me.nombuqueField
            End Get
            Set
                Me.nombuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muellepro() As String
            Get
                Return Me.muelleproField
            End Get
            Set
                Me.muelleproField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ffondeo() As String
            Get
                Return Me.ffondeoField
            End Get
            Set
                Me.ffondeoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fatraque() As String
            Get
                Return Me.fatraqueField
            End Get
            Set
                Me.fatraqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property bandera() As String
            Get
                ' bandera and nompais are independent members. A caller showing one beside the
                ' other must read both, since neither is derived from the other and either may be
                ' nil alone.
                Return Me.banderaField
            End Get
            Set
                Me.banderaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nompais() As String
            Get
                Return Me.nompaisField
            End Get
            Set
                Me.nompaisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As String
            Get
                ' Because eslora is text, comparing or sorting two Atracados by it gives string
                ' order. "9" sorts after "12" because "9" is greater than "1" in the first
                ' character, so both values must be parsed before a numeric comparison.
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                ' A decimal separator or unit suffix in calado is kept unchanged. A parse that
                ' follows the current culture may read "7,5" and "7.5" differently, so the caller
                ' has to fix the format it expects when converting.
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcarga() As String
            Get
                Return Me.descripcargaField
            End Get
            Set
                Me.descripcargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tons() As String
            Get
                ' This class names the element tons, while Fondeados and Programados use
                ' toneladas. Because the element names differ, nothing maps one onto the other by
                ' name.
                Return Me.tonsField
            End Get
            Set
                Me.tonsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisorigen() As String
            Get
                ' Here paisorigen and paisdestino are two separate elements, while Fondeados and
                ' Programados carry a single origendestino.
                Return Me.paisorigenField
            End Get
            Set
                Me.paisorigenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisdestino() As String
            Get
                ' paisdestino is written right after paisorigen, following declaration order.
                ' Either may be nil while the other holds text, since nothing ties the two
                ' together.
                Return Me.paisdestinoField
            End Get
            Set
                Me.paisdestinoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As String
            Get
                ' Atracados carries naviera but no nomnaviera. Fondeados and Programados carry
                ' both, so any naviera name text they send has no matching member in this class.
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registro() As String
            Get
                ' registro appears under the same element name in Fondeados and Programados. Its
                ' text can be compared across the three classes directly, as long as the Nothing
                ' and empty-text cases are handled.
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property enmienda() As String
            Get
                Return Me.enmiendaField
            End Get
            Set
                Me.enmiendaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property manga() As String
            Get
                Return Me.mangaField
            End Get
            Set
                Me.mangaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property etf() As String
            Get
                Return Me.etfField
            End Get
            Set
                Me.etfField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DC() As String
            Get
                ' DC and Maniobrista are capitalised, and XML element names are case-sensitive
                ' even though VB identifiers and Option Compare Text are not. An incoming element
                ' spelled dc would not fill this property; it would be skipped as unknown and the
                ' property left Nothing. Fondeados and Programados use lowercase dc, so there the
                ' same kind of value is a different element.
                Return Me.dcField
            End Get
            Set
                ' VB identifiers ignore case, so code that assigns obj.dc compiles and sets this
                ' property. The element written is still DC, because the serializer uses the
                ' declared spelling.
                Me.dcField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Maniobrista() As String
            Get
                ' Maniobrista is capitalised like DC. A payload that spells the element in
                ' lowercase leaves this property Nothing.
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class Fondeados
        
        ''' <summary>
        ''' Fondeados repeats many members of Atracados and Programados without a shared base type.
        ''' A change to a common element must be made in each class separately.
        ''' </summary>
        Private vidField As String
        
        ''' <summary>
        ''' feta and heta come straight after vid. Each Fondeados therefore writes vid, feta and
        ''' heta before buque, and the same three lead every Programados.
        ''' </summary>
        Private fetaField As String
        
        Private hetaField As String
        
        Private buqueField As String
        
        Private nombuqueField As String
        
        ''' <summary>
        ''' paisbuque has no same-named member in Atracados, which carries bandera and nompais
        ''' instead. A copy between the two classes finds nothing to pair it with by name.
        ''' </summary>
        Private paisbuqueField As String
        
        Private registroField As String
        
        Private muelleField As String
        
        Private esloraField As String
        
        Private caladoField As String
        
        Private dcField As String
        
        Private descripcargaField As String
        
        Private toneladasField As String
        
        Private origendestinoField As String
        
        Private nommaniobristaField As String
        
        Private navieraField As String
        
        ''' <summary>
        ''' naviera and nomnaviera are two independent text members. An update that changes naviera
        ''' leaves nomnaviera as it was unless the caller sets both.
        ''' </summary>
        Private nomnavieraField As String
        
        Private ffondeoField As String
        
        Private hfondeoField As String
        
        ''' <summary>
        ''' causa, tmanifiesto and tplaneacion are the only members of Fondeados not found in
        ''' Programados. Every other Fondeados element name also exists there, so a copy from
        ''' Fondeados into Programados loses only these three.
        ''' </summary>
        Private causaField As String
        
        Private tmanifiestoField As String
        
        ''' <summary>
        ''' tplaneacion is declared last, so it is the final child written for each Fondeados, nil
        ''' or not.
        ''' </summary>
        Private tplaneacionField As String
        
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
        Public Property feta() As String
            Get
                ' Dates and times arrive as separate text elements, such as feta with heta and
                ' ffondeo with hfondeo. No format is enforced, so either one may be Nothing on its
                ' own, and combining them is left to the caller.
                Return Me.fetaField
            End Get
            Set
                Me.fetaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property heta() As String
            Get
                Return Me.hetaField
            End Get
            Set
                Me.hetaField = value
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
        Public Property nombuque() As String
            Get
                Return Me.nombuqueField
            End Get
            Set
                Me.nombuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisbuque() As String
            Get
                Return Me.paisbuqueField
            End Get
            Set
                Me.paisbuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registro() As String
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As String
            Get
                ' Fondeados carries only muelle. Programados has muelle together with the separate
                ' elements muelle_planeado and nidmuelle, and nothing here fills those from this
                ' value.
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As String
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dc() As String
            Get
                ' This dc is lowercase, so it matches only a lowercase dc element. A DC element
                ' spelled the way Atracados writes it is skipped as unknown here, and the property
                ' stays Nothing.
                Return Me.dcField
            End Get
            Set
                Me.dcField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcarga() As String
            Get
                Return Me.descripcargaField
            End Get
            Set
                Me.descripcargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas() As String
            Get
                ' A value such as "1,250.5" arrives and leaves as that exact text. Fondeados does
                ' no parsing, summing or rounding of toneladas.
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property origendestino() As String
            Get
                ' origendestino holds both ends in one element. A caller that needs them apart
                ' must split the text itself, and nothing in this class defines a separator.
                Return Me.origendestinoField
            End Get
            Set
                Me.origendestinoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nommaniobrista() As String
            Get
                Return Me.nommaniobristaField
            End Get
            Set
                Me.nommaniobristaField = value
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
        Public Property nomnaviera() As String
            Get
                Return Me.nomnavieraField
            End Get
            Set
                Me.nomnavieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ffondeo() As String
            Get
                ' ffondeo and hfondeo exist with the same names in Fondeados and Programados. In
                ' Fondeados they follow nomnaviera directly, while Programados writes fetf and
                ' hetf between them and nomnaviera.
                Return Me.ffondeoField
            End Get
            Set
                Me.ffondeoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hfondeo() As String
            Get
                Return Me.hfondeoField
            End Get
            Set
                Me.hfondeoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property causa() As String
            Get
                ' causa is free text with no list of allowed values checked here. Any text, empty
                ' text or Nothing is kept and written back unchanged.
                Return Me.causaField
            End Get
            Set
                Me.causaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tmanifiesto() As String
            Get
                Return Me.tmanifiestoField
            End Get
            Set
                Me.tmanifiestoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tplaneacion() As String
            Get
                Return Me.tplaneacionField
            End Get
            Set
                Me.tplaneacionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class Programados
        
        ''' <summary>
        ''' Programados repeats the first seventeen members of Fondeados with the same element names
        ''' and in the same order. XmlSerializer writes members in declaration order, so reordering
        ''' properties changes the order of the written elements that a sequence-based schema
        ''' checks.
        ''' </summary>
        Private vidField As String
        
        Private fetaField As String
        
        Private hetaField As String
        
        Private buqueField As String
        
        Private nombuqueField As String
        
        Private paisbuqueField As String
        
        Private registroField As String
        
        Private muelleField As String
        
        Private esloraField As String
        
        Private caladoField As String
        
        Private dcField As String
        
        Private descripcargaField As String
        
        Private toneladasField As String
        
        Private origendestinoField As String
        
        Private nommaniobristaField As String
        
        Private navieraField As String
        
        Private nomnavieraField As String
        
        ''' <summary>
        ''' fetf and hetf follow the seventeen shared members. In the written order they therefore
        ''' come before ffondeo and hfondeo, whereas Fondeados writes ffondeo right after
        ''' nomnaviera.
        ''' </summary>
        Private fetfField As String
        
        Private hetfField As String
        
        Private ffondeoField As String
        
        Private hfondeoField As String
        
        ''' <summary>
        ''' fatraque with hatraque is the third date and hour pair in Programados, after fetf with
        ''' hetf and ffondeo with hfondeo. Each half is its own element, and either may be nil while
        ''' the other is set.
        ''' </summary>
        Private fatraqueField As String
        
        Private hatraqueField As String
        
        ''' <summary>
        ''' manga appears here and in Atracados but not in Fondeados. A value copied from Fondeados
        ''' leaves it Nothing.
        ''' </summary>
        Private mangaField As String
        
        ''' <summary>
        ''' turnos, horasoperadas and termino are text, so a count of turnos or horasoperadas is
        ''' never checked to be a number or non-negative. "-3" or "abc" is stored and written as
        ''' given.
        ''' </summary>
        Private turnosField As String
        
        Private horasoperadasField As String
        
        Private terminoField As String
        
        Private productividad_cargaField As String
        
        Private productividad_vehiculoField As String
        
        Private productividad_contenedorField As String
        
        ''' <summary>
        ''' muelle_planeado and nidmuelle are kept apart from muelle. A Programados can carry
        ''' different text in all three, and nothing here reconciles them.
        ''' </summary>
        Private muelle_planeadoField As String
        
        ''' <summary>
        ''' nidmuelle is the last member declared and so the last child written for each
        ''' Programados.
        ''' </summary>
        Private nidmuelleField As String
        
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
        Public Property feta() As String
            Get
                Return Me.fetaField
            End Get
            Set
                Me.fetaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property heta() As String
            Get
                Return Me.hetaField
            End Get
            Set
                Me.hetaField = value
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
        Public Property nombuque() As String
            Get
                Return Me.nombuqueField
            End Get
            Set
                Me.nombuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paisbuque() As String
            Get
                Return Me.paisbuqueField
            End Get
            Set
                Me.paisbuqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property registro() As String
            Get
                Return Me.registroField
            End Get
            Set
                Me.registroField = value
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
        Public Property eslora() As String
            Get
                Return Me.esloraField
            End Get
            Set
                Me.esloraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                Return Me.caladoField
            End Get
            Set
                Me.caladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dc() As String
            Get
                Return Me.dcField
            End Get
            Set
                Me.dcField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcarga() As String
            Get
                Return Me.descripcargaField
            End Get
            Set
                Me.descripcargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas() As String
            Get
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property origendestino() As String
            Get
                Return Me.origendestinoField
            End Get
            Set
                Me.origendestinoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nommaniobrista() As String
            Get
                Return Me.nommaniobristaField
            End Get
            Set
                Me.nommaniobristaField = value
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
        Public Property nomnaviera() As String
            Get
                Return Me.nomnavieraField
            End Get
            Set
                Me.nomnavieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fetf() As String
            Get
                Return Me.fetfField
            End Get
            Set
                Me.fetfField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hetf() As String
            Get
                Return Me.hetfField
            End Get
            Set
                Me.hetfField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ffondeo() As String
            Get
                Return Me.ffondeoField
            End Get
            Set
                Me.ffondeoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hfondeo() As String
            Get
                Return Me.hfondeoField
            End Get
            Set
                Me.hfondeoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fatraque() As String
            Get
                Return Me.fatraqueField
            End Get
            Set
                Me.fatraqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property hatraque() As String
            Get
                Return Me.hatraqueField
            End Get
            Set
                Me.hatraqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property manga() As String
            Get
                Return Me.mangaField
            End Get
            Set
                Me.mangaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property turnos() As String
            Get
                Return Me.turnosField
            End Get
            Set
                Me.turnosField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property horasoperadas() As String
            Get
                ' Unlike the rest of this class, horasoperadas and termino lack IsNullable. A
                ' Nothing value in either is omitted from the written XML rather than sent as a
                ' nil element.
                Return Me.horasoperadasField
            End Get
            Set
                ' Because horasoperadas lacks IsNullable, setting it to Nothing and serializing
                ' drops the element. Reading that output leaves it Nothing again, so the round
                ' trip holds, but a peer that requires the element finds it missing.
                Me.horasoperadasField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property termino() As String
            Get
                ' Worked case: a Programados created with New has 32 members, all Nothing.
                ' Serializing it writes 30 nil elements, and termino and horasoperadas are not
                ' written at all.
                Return Me.terminoField
            End Get
            Set
                Me.terminoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad_carga() As String
            Get
                ' The productividad values are text like everything else here. No number format or
                ' unit is checked on the way in or out.
                Return Me.productividad_cargaField
            End Get
            Set
                Me.productividad_cargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad_vehiculo() As String
            Get
                Return Me.productividad_vehiculoField
            End Get
            Set
                ' productividad_carga, productividad_vehiculo and productividad_contenedor are
                ' independent members. No total or combined figure across them is kept or derived
                ' here.
                Me.productividad_vehiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property productividad_contenedor() As String
            Get
                Return Me.productividad_contenedorField
            End Get
            Set
                Me.productividad_contenedorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle_planeado() As String
            Get
                Return Me.muelle_planeadoField
            End Get
            Set
                Me.muelle_planeadoField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class Sucesos
        
        ''' <summary>
        ''' The element names are Demora, Suceso, DescSuceso and Deducible exactly as the properties
        ''' are spelled. The lowercase field names play no part in the XML.
        ''' </summary>
        Private demoraField As String
        
        ''' <summary>
        ''' Suceso and DescSuceso are independent members. A DescSuceso may be present with Suceso
        ''' nil, or the reverse, because nothing in the class links them.
        ''' </summary>
        Private sucesoField As String
        
        Private descSucesoField As String
        
        Private deducibleField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Demora() As String
            Get
                ' Demora is text and is not parsed. The values "0", "" and Nothing stay three
                ' different states, and the last is written as a nil element.
                Return Me.demoraField
            End Get
            Set
                Me.demoraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Suceso() As String
            Get
                Return Me.sucesoField
            End Get
            Set
                Me.sucesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DescSuceso() As String
            Get
                Return Me.descSucesoField
            End Get
            Set
                Me.descSucesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Deducible() As String
            Get
                ' Deducible is text too. The serializer accepts any content, such as true or 1,
                ' and leaves its meaning to the caller.
                Return Me.deducibleField
            End Get
            Set
                Me.deducibleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class TiposMov
        
        ''' <summary>
        ''' TiposMov pairs a tipo_mov value with its desc_mov text. Both are nillable, so a fresh
        ''' instance writes two nil elements, and a payload with neither element leaves both
        ''' Nothing.
        ''' </summary>
        Private tipo_movField As String
        
        Private desc_movField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_mov() As String
            Get
                Return Me.tipo_movField
            End Get
            Set
                Me.tipo_movField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_mov() As String
            Get
                ' desc_mov is stored independently of tipo_mov. Changing one neither clears nor
                ' looks up the other.
                Return Me.desc_movField
            End Get
            Set
                Me.desc_movField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class TipoContenedor
        
        ''' <summary>
        ''' Tara and capacidad are plain text. The deserializer applies no unit or number format, so
        ''' an empty or non-numeric value is accepted as is.
        ''' </summary>
        Private tipocontField As String
        
        ''' <summary>
        ''' tipocont pairs with desctipocont, and tipocontm3 with desctipocontm3. The two pairs are
        ''' separate members, and nothing keeps a code consistent with its description.
        ''' </summary>
        Private desctipocontField As String
        
        Private tipocontm3Field As String
        
        Private desctipocontm3Field As String
        
        Private taraField As String
        
        Private capacidadField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocont() As String
            Get
                Return Me.tipocontField
            End Get
            Set
                Me.tipocontField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desctipocont() As String
            Get
                Return Me.desctipocontField
            End Get
            Set
                Me.desctipocontField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocontm3() As String
            Get
                Return Me.tipocontm3Field
            End Get
            Set
                Me.tipocontm3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desctipocontm3() As String
            Get
                Return Me.desctipocontm3Field
            End Get
            Set
                Me.desctipocontm3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tara() As String
            Get
                ' A tara of "2200" and one of "2,200" are both accepted unchanged. Compared as
                ' text they differ, so the caller has to normalise them before comparing.
                Return Me.taraField
            End Get
            Set
                Me.taraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property capacidad() As String
            Get
                ' capacidad is declared last, so it is written last. Like tara, it may be nil
                ' while the other is set.
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class TipoArticulo
        
        ''' <summary>
        ''' TipoArticulo holds four nillable text members, written in the order articulo, nombre,
        ''' descripcion, tipo_maniobra. A fresh instance serializes to four nil elements.
        ''' </summary>
        Private articuloField As String
        
        Private nombreField As String
        
        Private descripcionField As String
        
        ''' <summary>
        ''' tipo_maniobra is free text. It is not tied to TiposMov or to any other type in this
        ''' namespace, so matching it against other records is left to callers.
        ''' </summary>
        Private tipo_maniobraField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property articulo() As String
            Get
                Return Me.articuloField
            End Get
            Set
                Me.articuloField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                Me.descripcionField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class TipoCarga
        
        ''' <summary>
        ''' TipoCarga carries two code and text pairs: tipocarga with desctipocarga, and
        ''' cveclasificacion with clasificacion. All four are nillable text, with no lookup or check
        ''' between them.
        ''' </summary>
        Private tipocargaField As String
        
        Private desctipocargaField As String
        
        Private cveclasificacionField As String
        
        Private clasificacionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocarga() As String
            Get
                Return Me.tipocargaField
            End Get
            Set
                Me.tipocargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desctipocarga() As String
            Get
                Return Me.desctipocargaField
            End Get
            Set
                Me.desctipocargaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveclasificacion() As String
            Get
                Return Me.cveclasificacionField
            End Get
            Set
                Me.cveclasificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property clasificacion() As String
            Get
                Return Me.clasificacionField
            End Get
            Set
                Me.clasificacionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class AgenteAduanal
        
        ''' <summary>
        ''' Responsable and Representante are capitalised while the other members are lowercase.
        ''' Element matching follows that spelling exactly, case included.
        ''' </summary>
        Private ag_aduanalField As String
        
        Private nom_agenteField As String
        
        Private patenteField As String
        
        ''' <summary>
        ''' rfc is kept exactly as given, with no length, case or pattern check. The values "abc"
        ''' and "ABC" remain different.
        ''' </summary>
        Private rfcField As String
        
        Private responsableField As String
        
        Private representanteField As String
        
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
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nom_agente() As String
            Get
                Return Me.nom_agenteField
            End Get
            Set
                Me.nom_agenteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property patente() As String
            Get
                Return Me.patenteField
            End Get
            Set
                Me.patenteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set
                Me.rfcField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Responsable() As String
            Get
                ' The element is Responsable with a capital R. Renaming this property to lowercase
                ' to match its neighbours would change the written element and stop reading
                ' payloads that still send Responsable.
                Return Me.responsableField
            End Get
            Set
                Me.responsableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Representante() As String
            Get
                Return Me.representanteField
            End Get
            Set
                Me.representanteField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class Transportes
        
        ''' <summary>
        ''' Every member of Transportes, including sid, nidempresa and nidtransporte, is text.
        ''' Identifiers keep their content exactly as sent, so "01" and "1" remain different values.
        ''' </summary>
        Private sidField As String
        
        ''' <summary>
        ''' sid, identificador, nidempresa and nidtransporte are four separate text members. Nothing
        ''' here checks that they agree with each other or are unique across a list of Transportes.
        ''' </summary>
        Private identificadorField As String
        
        Private nidempresaField As String
        
        Private nombre_empresaField As String
        
        Private numeroeconomicoField As String
        
        Private colorField As String
        
        Private nidtransporteField As String
        
        Private conductorField As String
        
        ''' <summary>
        ''' placa is stored as sent, including spaces and letter case. Comparing two placa values
        ''' needs both to be normalised first.
        ''' </summary>
        Private placaField As String
        
        Private modeloField As String
        
        Private marcaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sid() As String
            Get
                Return Me.sidField
            End Get
            Set
                Me.sidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property identificador() As String
            Get
                Return Me.identificadorField
            End Get
            Set
                Me.identificadorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombre_empresa() As String
            Get
                Return Me.nombre_empresaField
            End Get
            Set
                Me.nombre_empresaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroeconomico() As String
            Get
                Return Me.numeroeconomicoField
            End Get
            Set
                Me.numeroeconomicoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property color() As String
            Get
                Return Me.colorField
            End Get
            Set
                Me.colorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidtransporte() As String
            Get
                Return Me.nidtransporteField
            End Get
            Set
                Me.nidtransporteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property conductor() As String
            Get
                Return Me.conductorField
            End Get
            Set
                Me.conductorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca() As String
            Get
                ' marca is the last member declared. Each Transportes therefore writes eleven
                ' child elements ending with marca, each written as nil when unset.
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases"),  _
     Serializable()>  _
    Public Class TipoDocumento
        
        ''' <summary>
        ''' As in Rol, no property of TipoDocumento declares IsNullable. Nothing values are omitted
        ''' from the written XML rather than sent as nil elements.
        ''' </summary>
        Private nidField As String
        
        ''' <summary>
        ''' TipoDocumento repeats the nid, nombre and cbaja members of Rol and adds codigo. The two
        ''' classes share no base type, so code handling both must address each one separately.
        ''' </summary>
        Private nombreField As String
        
        Private codigoField As String
        
        Private cbajaField As String
        
        '''<remarks/>
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property codigo() As String
            Get
                ' codigo is written third, after nombre and before cbaja, following declaration
                ' order.
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cbaja() As String
            Get
                Return Me.cbajaField
            End Get
            Set
                ' Setting cbaja to "" writes an empty cbaja element, while setting it to Nothing
                ' writes none. A peer therefore sees one as present but empty and the other as
                ' absent.
                Me.cbajaField = value
            End Set
        End Property
    End Class
End Namespace
