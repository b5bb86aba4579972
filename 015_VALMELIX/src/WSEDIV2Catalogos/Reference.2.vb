' Defines plain data holders that XmlSerializer fills from incoming XML messages and writes back
' out. Each class pairs private backing fields with public read/write properties and adds no
' logic, so values pass through unchanged in both directions. Most classes share one XML type
' namespace, while EmpresaRoles, UsuarioRol and ValidaUsuario use another, and ValidaUsuario nests
' arrays of those two. Properties marked nullable send a Nothing value as an explicit nil element,
' while unmarked ones drop the element. No state is shared between classes and no call order is
' required, since each instance is simply filled property by property.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Catalogos
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Puertos
        
        ''' <summary>
        ''' Puertos carries four string values, each stored in a private backing field behind a
        ''' property whose getter and setter do nothing else. The class is also marked Serializable,
        ''' so runtime serialization writes these private field names. Renaming a field changes that
        ''' format even though the XML element names, which come from the property names, stay the
        ''' same.
        ''' </summary>
        Private paisField As String
        
        Private puertoField As String
        
        Private nom_puertoField As String
        
        Private puertom3Field As String
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write a Nothing value as a pais element carrying
        ''' xsi:nil="true" instead of leaving the element out, and reading such an element sets the
        ''' property back to Nothing. Without the attribute, a Nothing value would disappear from
        ''' the output entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pais() As String
            Get
                ' The getter returns the backing field without substituting a default, so a pais
                ' that was never assigned, or that arrived as nil, reads as Nothing. Callers must
                ' check for that before calling string methods on it.
                Return Me.paisField
            End Get
            Set
                ' The setter stores the value exactly as given, with no trimming, length check or
                ' format check, so whatever text the caller or the serializer supplies is what
                ' gets written back out.
                Me.paisField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is taken from the property name, and XML matching is case-sensitive. An
        ''' incoming element spelled Puerto would not fill this property, and the property would
        ''' stay Nothing.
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
        ''' Like the other three properties of Puertos, nom_puerto is nullable on the wire. An
        ''' instance with every property left at Nothing still produces four nil elements rather
        ''' than an empty Puertos element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nom_puerto() As String
            Get
                Return Me.nom_puertoField
            End Get
            Set
                Me.nom_puertoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer emits the four elements in the order these properties are declared, so
        ''' reordering the properties changes the element order in outgoing messages.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puertom3() As String
            Get
                Return Me.puertom3Field
            End Get
            Set
                Me.puertom3Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Productos
        
        ''' <summary>
        ''' Productos holds two strings with no XmlElement attribute, so, unlike Puertos, a Nothing
        ''' value is omitted from the output instead of being written as nil. On reading, a missing
        ''' producto element leaves the property at Nothing, the same as one that was never set, so
        ''' the two cases cannot be told apart here.
        ''' </summary>
        Private productoField As String
        
        Private nom_productoField As String
        
        Public Property producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        Public Property nom_producto() As String
            Get
                Return Me.nom_productoField
            End Get
            Set
                Me.nom_productoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Piloto
        
        ''' <summary>
        ''' No constructor is declared here. XmlSerializer needs a public parameterless constructor
        ''' to create Piloto instances while reading, so adding a constructor that takes parameters
        ''' must be paired with a parameterless one or deserialization fails.
        ''' </summary>
        Private pilotoField As String
        
        Private nompilotoField As String
        
        Public Property piloto() As String
            Get
                Return Me.pilotoField
            End Get
            Set
                Me.pilotoField = value
            End Set
        End Property
        
        Public Property nompiloto() As String
            Get
                Return Me.nompilotoField
            End Get
            Set
                Me.nompilotoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Paises
        
        ''' <summary>
        ''' Paises mixes both nullability styles: pais has no XmlElement attribute, while nom_pais
        ''' and paism3 are nullable. For example, an instance with all three left at Nothing
        ''' serializes to a Paises element holding nil nom_pais and paism3 elements and no pais
        ''' element at all.
        ''' </summary>
        Private paisField As String
        
        Private nom_paisField As String
        
        Private paism3Field As String
        
        Public Property pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nom_pais() As String
            Get
                ' nom_paisField is returned as stored, so a nil element from the service surfaces
                ' here as Nothing, while the unattributed pais cannot signal nil on output.
                Return Me.nom_paisField
            End Get
            Set
                Me.nom_paisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paism3() As String
            Get
                Return Me.paism3Field
            End Get
            Set
                Me.paism3Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Navieras
        
        ''' <summary>
        ''' Navieras pairs naviera with nom_naviera, both unattributed. Their element names are
        ''' taken verbatim from the property names, so renaming either property in code renames the
        ''' element on the wire and stops it matching the service's messages.
        ''' </summary>
        Private navieraField As String
        
        Private nom_navieraField As String
        
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        Public Property nom_naviera() As String
            Get
                Return Me.nom_navieraField
            End Get
            Set
                Me.nom_navieraField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Muelle
        
        ''' <summary>
        ''' Muelle carries sixteen string values, and every one is marked nullable, so a serialized
        ''' Muelle always lists all sixteen elements, with xsi:nil on those left at Nothing. Values
        ''' such as longitud, profundidad, area and coord are held as text, and no parsing happens
        ''' here, so the format the service sends is preserved exactly.
        ''' </summary>
        Private muelleField As String
        
        Private nombreField As String
        
        ''' <summary>
        ''' Because Option Strict is Off, code can assign longitud straight to a Double and Visual
        ''' Basic converts it implicitly using the current culture. Text that does not parse as a
        ''' number throws InvalidCastException at that assignment, not when the property is set.
        ''' </summary>
        Private longitudField As String
        
        Private profundidadField As String
        
        Private areaField As String
        
        ''' <summary>
        ''' excentoatraque, excentocabotaje and excentopuerto are plain strings, so any comparison
        ''' against them is a text comparison. For example, a value with a trailing space does not
        ''' equal the same value without it, because the setters do not trim.
        ''' </summary>
        Private excentoatraqueField As String
        
        Private excentocabotajeField As String
        
        Private excentopuertoField As String
        
        Private excentodescField As String
        
        Private obsField As String
        
        Private muellerefField As String
        
        ''' <summary>
        ''' status is free text; nothing restricts it to a fixed set of values, so callers that
        ''' branch on it must handle content they do not expect.
        ''' </summary>
        Private statusField As String
        
        Private tipomuelleField As String
        
        Private coordField As String
        
        Private indicemuelleField As String
        
        ''' <summary>
        ''' cbaja also appears in BuqueOperaciones with the same String type and nullable marking.
        ''' The two are independent properties of different classes, and nothing here ties them
        ''' together.
        ''' </summary>
        Private cbajaField As String
        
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
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property longitud() As String
            Get
                Return Me.longitudField
            End Get
            Set
                ' The setter accepts any string, including one that is not numeric, so bad text
                ' only surfaces when a caller later converts it.
                Me.longitudField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property profundidad() As String
            Get
                Return Me.profundidadField
            End Get
            Set
                Me.profundidadField = value
            End Set
        End Property
        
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
        Public Property excentoatraque() As String
            Get
                Return Me.excentoatraqueField
            End Get
            Set
                Me.excentoatraqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentocabotaje() As String
            Get
                Return Me.excentocabotajeField
            End Get
            Set
                Me.excentocabotajeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentopuerto() As String
            Get
                Return Me.excentopuertoField
            End Get
            Set
                Me.excentopuertoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentodesc() As String
            Get
                Return Me.excentodescField
            End Get
            Set
                Me.excentodescField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property obs() As String
            Get
                Return Me.obsField
            End Get
            Set
                Me.obsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelleref() As String
            Get
                Return Me.muellerefField
            End Get
            Set
                Me.muellerefField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipomuelle() As String
            Get
                Return Me.tipomuelleField
            End Get
            Set
                Me.tipomuelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property coord() As String
            Get
                Return Me.coordField
            End Get
            Set
                Me.coordField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indicemuelle() As String
            Get
                ' indicemuelle is text as well, so sorting Muelle objects by it orders them
                ' alphabetically: a value of 10 sorts before 9.
                Return Me.indicemuelleField
            End Get
            Set
                Me.indicemuelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As String
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Modelo
        
        ''' <summary>
        ''' Modelo holds three nullable strings. Its marca property has the same name and type as
        ''' the marca property of Marca, but no reference links a Modelo to a Marca, so any pairing
        ''' by equal marca text is left to the caller.
        ''' </summary>
        Private marcaField As String
        
        Private modeloField As String
        
        Private desc_modeloField As String
        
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
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_modelo() As String
            Get
                Return Me.desc_modeloField
            End Get
            Set
                Me.desc_modeloField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Marca
        
        ''' <summary>
        ''' Marca's two properties carry no XmlElement attribute, so, unlike Modelo.marca, a Nothing
        ''' marca here is left out of the output rather than sent as nil.
        ''' </summary>
        Private marcaField As String
        
        Private desc_marcaField As String
        
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
        
        Public Property desc_marca() As String
            Get
                Return Me.desc_marcaField
            End Get
            Set
                Me.desc_marcaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Maniobristas
        
        ''' <summary>
        ''' Maniobristas holds three strings, none marked nullable. nom_corto and nom_largo are
        ''' stored independently, and no length or format rule is enforced on either.
        ''' </summary>
        Private maniobristaField As String
        
        Private nom_cortoField As String
        
        Private nom_largoField As String
        
        Public Property maniobrista() As String
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        Public Property nom_corto() As String
            Get
                Return Me.nom_cortoField
            End Get
            Set
                Me.nom_cortoField = value
            End Set
        End Property
        
        Public Property nom_largo() As String
            Get
                Return Me.nom_largoField
            End Get
            Set
                Me.nom_largoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class ImoDivision
        
        ''' <summary>
        ''' ImoDivision is the first class here with value-typed members: nid and nidimo are
        ''' Nullable(Of Integer) and nidimodivision is Nullable(Of Double). The Nullable wrapper
        ''' lets a nil element become Nothing, which a plain Integer cannot represent. Element text
        ''' that is not a valid number makes XmlSerializer throw InvalidOperationException for the
        ''' whole message.
        ''' </summary>
        Private nidField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' nidimo is Integer here but Double in Imo. With Option Strict Off, an Imo.nidimo can be
        ''' assigned here without a cast, and Visual Basic rounds half to even: 2.5 becomes 2, 3.5
        ''' becomes 4 and 2.7 becomes 3. A value outside the Integer range throws OverflowException.
        ''' </summary>
        Private nidimoField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Doubles are written through XmlConvert, which is culture-invariant, so 1.5 always goes
        ''' out as 1.5 with a period, whatever the machine's regional settings.
        ''' </summary>
        Private nidimodivisionField As System.Nullable(Of Double)
        
        Private descripcionField As String
        
        ''' <summary>
        ''' IsNullable:=true on a Nullable(Of Integer) makes a value without HasValue go out as a
        ''' nil element; without the attribute, such a value would be omitted instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Integer)
            Get
                ' The getter hands back the Nullable wrapper itself. Reading nid.Value when
                ' HasValue is False throws InvalidOperationException, so callers should test
                ' HasValue or call GetValueOrDefault, which yields 0 for an unset nid.
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimo() As System.Nullable(Of Integer)
            Get
                Return Me.nidimoField
            End Get
            Set
                Me.nidimoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimodivision() As System.Nullable(Of Double)
            Get
                Return Me.nidimodivisionField
            End Get
            Set
                Me.nidimodivisionField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Imo
        
        ''' <summary>
        ''' Imo pairs a Nullable(Of Double) nidimo with a descripcion string. Both are nullable
        ''' elements, so each is written as nil when Nothing.
        ''' </summary>
        Private nidimoField As System.Nullable(Of Double)
        
        Private descripcionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimo() As System.Nullable(Of Double)
            Get
                Return Me.nidimoField
            End Get
            Set
                Me.nidimoField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class EstadoDoc
        
        ''' <summary>
        ''' EstadoDoc keeps nid as a String, whereas ImoDivision keeps its nid as Nullable(Of
        ''' Integer). The same property name has a different type in each class, so code handling
        ''' both cannot treat nid uniformly.
        ''' </summary>
        Private nidField As String
        
        Private nombreField As String
        
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Equipo
        
        ''' <summary>
        ''' Equipo holds two unattributed strings. Each accessor only reads or writes its backing
        ''' field, so an instance can be created and filled in any order.
        ''' </summary>
        Private equipoField As String
        
        Private desc_equipoField As String
        
        Public Property equipo() As String
            Get
                Return Me.equipoField
            End Get
            Set
                Me.equipoField = value
            End Set
        End Property
        
        Public Property desc_equipo() As String
            Get
                Return Me.desc_equipoField
            End Get
            Set
                Me.desc_equipoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Empresas
        
        ''' <summary>
        ''' Empresas carries seven nullable strings. Its recinto, sip_naviera and sip_maniobrista
        ''' properties share names with ValidaUsuario members, but the two types use different XML
        ''' namespaces and nothing here converts between them, so values must be copied property by
        ''' property.
        ''' </summary>
        Private nidField As String
        
        Private nombreField As String
        
        Private recintoField As String
        
        Private sip_patenteField As String
        
        Private sip_navieraField As String
        
        Private sip_maniobristaField As String
        
        Private identificacionField As String
        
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
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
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
        Public Property sip_patente() As String
            Get
                Return Me.sip_patenteField
            End Get
            Set
                Me.sip_patenteField = value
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
        Public Property sip_maniobrista() As String
            Get
                Return Me.sip_maniobristaField
            End Get
            Set
                Me.sip_maniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property identificacion() As String
            Get
                ' identificacion is written like the other Empresas properties; no format or
                ' uniqueness rule is enforced on it here.
                Return Me.identificacionField
            End Get
            Set
                Me.identificacionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Embalaje
        
        ''' <summary>
        ''' Embalaje holds two unattributed strings, embalaje and desc_embalaje, and a Nothing in
        ''' either is omitted on output.
        ''' </summary>
        Private embalajeField As String
        
        Private desc_embalajeField As String
        
        Public Property embalaje() As String
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
        
        Public Property desc_embalaje() As String
            Get
                Return Me.desc_embalajeField
            End Get
            Set
                Me.desc_embalajeField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class MuellesDisponibles
        
        ''' <summary>
        ''' MuellesDisponibles mixes styles: vid, muelle and buque are written only when set, while
        ''' fatraque and idmuelle are always written, as nil when Nothing. fatraque is kept as a
        ''' string, so no parsing or conversion happens here; its text passes through in whatever
        ''' format the service used.
        ''' </summary>
        Private vidField As String
        
        ''' <summary>
        ''' muelle and idmuelle are separate strings on this class, and nothing keeps them
        ''' consistent with each other.
        ''' </summary>
        Private muelleField As String
        
        Private buqueField As String
        
        Private fatraqueField As String
        
        Private idmuelleField As String
        
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        Public Property muelle() As String
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fatraque() As String
            Get
                Return Me.fatraqueField
            End Get
            Set
                Me.fatraqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idmuelle() As String
            Get
                Return Me.idmuelleField
            End Get
            Set
                Me.idmuelleField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Demoras
        
        ''' <summary>
        ''' The backing fields start with a lowercase letter, but the properties are Demora and
        ''' DescDemora, and the serializer takes element names from the properties, so the XML
        ''' elements are capitalized. Changing the property case would rename the elements, and
        ''' incoming elements would no longer match.
        ''' </summary>
        Private demoraField As String
        
        Private descDemoraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Demora() As String
            Get
                Return Me.demoraField
            End Get
            Set
                Me.demoraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DescDemora() As String
            Get
                Return Me.descDemoraField
            End Get
            Set
                Me.descDemoraField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Conductor
        
        ''' <summary>
        ''' Conductor carries sixteen strings with no XmlElement attribute, so any property left at
        ''' Nothing is simply omitted on output. Values such as cp and numext stay as text: a cp of
        ''' 01234 keeps its leading zero here, while an implicit conversion to Integer under Option
        ''' Strict Off would turn it into 1234.
        ''' </summary>
        Private nidconductorField As String
        
        Private nombreField As String
        
        Private apellidopatField As String
        
        Private apellidomatField As String
        
        Private licenciaField As String
        
        Private calleField As String
        
        Private fnacimientoField As String
        
        Private numextField As String
        
        Private numintField As String
        
        Private coloniaField As String
        
        Private cpField As String
        
        Private ciudadField As String
        
        Private estadoField As String
        
        ''' <summary>
        ''' nidempresa and nombre_empresa are stored separately, so updating one never updates the
        ''' other.
        ''' </summary>
        Private nidempresaField As String
        
        Private identificadorField As String
        
        Private nombre_empresaField As String
        
        Public Property nidconductor() As String
            Get
                Return Me.nidconductorField
            End Get
            Set
                Me.nidconductorField = value
            End Set
        End Property
        
        Public Property nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
            End Set
        End Property
        
        Public Property apellidopat() As String
            Get
                Return Me.apellidopatField
            End Get
            Set
                Me.apellidopatField = value
            End Set
        End Property
        
        Public Property apellidomat() As String
            Get
                Return Me.apellidomatField
            End Get
            Set
                Me.apellidomatField = value
            End Set
        End Property
        
        Public Property licencia() As String
            Get
                Return Me.licenciaField
            End Get
            Set
                Me.licenciaField = value
            End Set
        End Property
        
        Public Property calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        Public Property fnacimiento() As String
            Get
                Return Me.fnacimientoField
            End Get
            Set
                Me.fnacimientoField = value
            End Set
        End Property
        
        Public Property numext() As String
            Get
                Return Me.numextField
            End Get
            Set
                Me.numextField = value
            End Set
        End Property
        
        Public Property numint() As String
            Get
                Return Me.numintField
            End Get
            Set
                Me.numintField = value
            End Set
        End Property
        
        Public Property colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        Public Property cp() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        Public Property ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        Public Property nidempresa() As String
            Get
                Return Me.nidempresaField
            End Get
            Set
                Me.nidempresaField = value
            End Set
        End Property
        
        Public Property identificador() As String
            Get
                Return Me.identificadorField
            End Get
            Set
                Me.identificadorField = value
            End Set
        End Property
        
        Public Property nombre_empresa() As String
            Get
                Return Me.nombre_empresaField
            End Get
            Set
                Me.nombre_empresaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsprocesos/")>  _
    Partial Public Class EmpresaRoles
        
        ''' <summary>
        ''' EmpresaRoles, UsuarioRol and ValidaUsuario use a different XML type namespace from the
        ''' classes above. Both EmpresaRoles properties are nullable strings, so each item always
        ''' carries both elements, with nil for Nothing.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsprocesos/")>  _
    Partial Public Class UsuarioRol
        
        ''' <summary>
        ''' UsuarioRol is the item type of two separate ValidaUsuario arrays, usuarioPermisos and
        ''' DUsuarioRol. The same layout therefore appears under two element names, and only the
        ''' element name tells the serializer which array an item belongs to.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsprocesos/")>  _
    Partial Public Class ValidaUsuario
        
        ''' <summary>
        ''' ValidaUsuario groups fourteen members: eleven nullable strings plus three arrays, two of
        ''' UsuarioRol and one of EmpresaRoles, all marked nullable. While reading, each array is
        ''' built from repeated sibling elements, so when present its length equals the number of
        ''' matching elements in the message.
        ''' </summary>
        Private patenteField As String
        
        Private sip_navieraField As String
        
        ''' <summary>
        ''' The field nEmpresaField starts lowercase but the property is NEmpresa, so the element on
        ''' the wire is NEmpresa. The same holds for nUsuarioField and NUsuario.
        ''' </summary>
        Private nEmpresaField As String
        
        ''' <summary>
        ''' pass is an ordinary nullable string like the others and is serialized as plain element
        ''' text.
        ''' </summary>
        Private passField As String
        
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
        ''' The explicit XmlElementAttribute on an array property writes each UsuarioRol as its own
        ''' usuarioPermisos element directly inside ValidaUsuario, with no wrapping container. For
        ''' example, two items produce two consecutive usuarioPermisos elements, each holding
        ''' nidpermisos and nidusuarios.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("usuarioPermisos", IsNullable:=true)>  _
        Public Property usuarioPermisos() As UsuarioRol()
            Get
                ' The getter returns the stored array itself, not a copy, so changing an element
                ' through it changes this object. Arrays are fixed-size, so adding an item means
                ' building a larger array and assigning it through the setter.
                Return Me.usuarioPermisosField
            End Get
            Set
                Me.usuarioPermisosField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DEmpresaRol holds EmpresaRoles items and is flattened the same way, with one DEmpresaRol
        ''' element per item.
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
        ''' DUsuarioRol shares the UsuarioRol item type with usuarioPermisos, so swapping the
        ''' element names in the two attributes would silently move items from one array to the
        ''' other when reading.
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
        ''' nidempresa and nidusuario are strings here, matching the string nidempresa of
        ''' EmpresaRoles and Conductor, so values can be copied between these classes without
        ''' conversion.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class ConceptosMov
        
        ''' <summary>
        ''' ConceptosMov carries six nullable strings. tipo_mov, modulo, acuse and tipo_maniobra are
        ''' free text with no allowed-value check, so any rule about their content must live in the
        ''' calling code.
        ''' </summary>
        Private tipo_movField As String
        
        Private cve_conceptoField As String
        
        Private desc_conceptoField As String
        
        Private moduloField As String
        
        Private acuseField As String
        
        Private tipo_maniobraField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_mov() As String
            Get
                Return Me.tipo_movField
            End Get
            Set
                Me.tipo_movField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cve_concepto() As String
            Get
                Return Me.cve_conceptoField
            End Get
            Set
                Me.cve_conceptoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_concepto() As String
            Get
                Return Me.desc_conceptoField
            End Get
            Set
                Me.desc_conceptoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modulo() As String
            Get
                Return Me.moduloField
            End Get
            Set
                Me.moduloField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property acuse() As String
            Get
                Return Me.acuseField
            End Get
            Set
                Me.acuseField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class BuqueOperaciones
        
        ''' <summary>
        ''' BuqueOperaciones leaves nid unattributed, so it is omitted when Nothing, while
        ''' descripcion, requiereManiobrista and cbaja are always written, as nil when Nothing.
        ''' </summary>
        Private nidField As String
        
        Private descripcionField As String
        
        Private requiereManiobristaField As String
        
        Private cbajaField As String
        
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
        Public Property requiereManiobrista() As String
            Get
                ' requiereManiobrista is a string, not a Boolean. Under Option Strict Off, an
                ' implicit conversion to Boolean accepts only True or False text or numeric text,
                ' and throws InvalidCastException for anything else.
                Return Me.requiereManiobristaField
            End Get
            Set
                Me.requiereManiobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As String
            Get
                Return Me.cbajaField
            End Get
            Set
                ' Like every setter in this file, this one only stores the value and raises no
                ' change notification, so code holding a BuqueOperaciones sees an update only by
                ' reading the property again.
                Me.cbajaField = value
            End Set
        End Property
    End Class
    
End Namespace
