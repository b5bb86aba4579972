' Plain data holders that XmlSerializer fills from, and writes to, the XML of web service calls.
' Each class keeps one private field per value and exposes it through a Get/Set property, and the
' serializer reads and writes those public properties as child elements named after them. No class
' validates, trims, parses or copies anything, so a value keeps exactly the text the XML carried,
' and Nothing stays Nothing. The options below apply to this file only: Text comparison makes any
' = or < between strings written here case-insensitive, and Strict Off allows implicit narrowing
' conversions.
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Recintos
        
        ''' <summary>
        ''' Recintos has no constructor, so all three fields start as Nothing. None of its
        ''' properties carries IsNullable, so a property left at Nothing is omitted from serialized
        ''' XML instead of being written as an xsi:nil element. A missing element on input simply
        ''' leaves the field at Nothing.
        ''' </summary>
        Private claveField As String
        
        ''' <summary>
        ''' The Serializable marking means runtime serialization copies these private fields, not
        ''' the properties. Renaming a field therefore changes that format, while renaming a
        ''' property changes the XML element name.
        ''' </summary>
        Private acronimoField As String
        
        ''' <summary>
        ''' All three fields are independent; setting one never touches the others, and nothing
        ''' checks that a record has all of them filled.
        ''' </summary>
        Private razonsocialField As String
        
        '''<remarks/>
        Public Property clave() As String
            Get
                ' Returns the stored reference unchanged. The result is Nothing both when the XML
                ' had no such element and when no caller has set the property, and the getter
                ' cannot tell these cases apart.
                Return Me.claveField
            End Get
            Set
                ' Accepts any string, including Nothing or an empty string. The two are written
                ' differently: an empty string still becomes an empty element, while Nothing
                ' leaves the element out.
                Me.claveField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property acronimo() As String
            Get
                Return Me.acronimoField
            End Get
            Set
                Me.acronimoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property razonsocial() As String
            Get
                Return Me.razonsocialField
            End Get
            Set
                Me.razonsocialField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Puertos
        
        ''' <summary>
        ''' Unlike Recintos, every Puertos property is marked IsNullable:=true. A Nothing value is
        ''' written as an element flagged xsi:nil="true" instead of being dropped, and a nil element
        ''' read back sets the field to Nothing.
        ''' </summary>
        Private paisField As String
        
        Private puertoField As String
        
        Private nom_puertoField As String
        
        ''' <summary>
        ''' Like the other three fields this is a String, and no check ties it to pais or puerto, so
        ''' any consistency among the four values depends on whoever sets them.
        ''' </summary>
        Private puertom3Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                ' Debugger step-into skips this setter, as it does every accessor in the class,
                ' because of the DebuggerStepThrough marking on the type.
                Me.paisField = value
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
        Public Property nom_puerto() As String
            Get
                Return Me.nom_puertoField
            End Get
            Set
                Me.nom_puertoField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Productos
        
        ''' <summary>
        ''' Two plain strings without IsNullable, so the Recintos rules apply: Nothing is omitted on
        ''' output, and an empty string becomes an empty element.
        ''' </summary>
        Private productoField As String
        
        Private nom_productoField As String
        
        '''<remarks/>
        Public Property producto() As String
            Get
                Return Me.productoField
            End Get
            Set
                Me.productoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nom_producto() As String
            Get
                Return Me.nom_productoField
            End Get
            Set
                Me.nom_productoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Piloto
        
        ''' <summary>
        ''' XML element matching is case-sensitive whatever Option Compare says. The lowercase
        ''' property names piloto and nompiloto are therefore the exact element names the serializer
        ''' writes and expects.
        ''' </summary>
        Private pilotoField As String
        
        Private nompilotoField As String
        
        '''<remarks/>
        Public Property piloto() As String
            Get
                Return Me.pilotoField
            End Get
            Set
                Me.pilotoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nompiloto() As String
            Get
                Return Me.nompilotoField
            End Get
            Set
                Me.nompilotoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Paises
        
        ''' <summary>
        ''' pais has no IsNullable marking, while nom_pais and paism3 have it. Within one Paises
        ''' object, a Nothing pais disappears from the output, but a Nothing nom_pais or paism3
        ''' appears as an xsi:nil element. Changing either attribute changes only that one element's
        ''' output.
        ''' </summary>
        Private paisField As String
        
        Private nom_paisField As String
        
        Private paism3Field As String
        
        '''<remarks/>
        Public Property pais() As String
            Get
                ' Puertos also has a pais property, but there it is marked IsNullable. The same
                ' element name therefore behaves differently for Nothing depending on which class
                ' carries it.
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nom_pais() As String
            Get
                Return Me.nom_paisField
            End Get
            Set
                Me.nom_paisField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Navieras
        
        ''' <summary>
        ''' Two plain strings with the default, non-nil handling: a Nothing value is left out of the
        ''' XML, and an absent element leaves the field Nothing.
        ''' </summary>
        Private navieraField As String
        
        Private nom_navieraField As String
        
        '''<remarks/>
        Public Property naviera() As String
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nom_naviera() As String
            Get
                Return Me.nom_navieraField
            End Get
            Set
                Me.nom_navieraField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Muelle
        
        ''' <summary>
        ''' All sixteen fields are strings, including longitud, profundidad, area and coord, so no
        ''' parsing of any kind happens here. A caller that computes with them must convert first,
        ''' and under Option Strict Off an implicit conversion of text such as "abc" to a number
        ''' compiles but throws InvalidCastException at run time.
        ''' </summary>
        Private muelleField As String
        
        Private nombreField As String
        
        Private longitudField As String
        
        Private profundidadField As String
        
        Private areaField As String
        
        ''' <summary>
        ''' The four excento fields are independent strings. Nothing restricts them to a fixed set
        ''' of values, so any text the service sends is kept as it arrives.
        ''' </summary>
        Private excentoatraqueField As String
        
        Private excentocabotajeField As String
        
        Private excentopuertoField As String
        
        Private excentodescField As String
        
        Private obsField As String
        
        ''' <summary>
        ''' muelleref is a second string alongside muelle, and nothing here requires it to name an
        ''' existing Muelle or keeps the two in step.
        ''' </summary>
        Private muellerefField As String
        
        ''' <summary>
        ''' status and cbaja are free text too. Any filtering by them has to compare strings; inside
        ''' this file, Option Compare Text makes such comparisons case-insensitive, but elsewhere
        ''' that depends on the calling file's own option.
        ''' </summary>
        Private statusField As String
        
        Private tipomuelleField As String
        
        Private coordField As String
        
        ''' <summary>
        ''' indicemuelle is text, so an ordering based on it would be alphabetical, not numeric: for
        ''' example "10" sorts before "9".
        ''' </summary>
        Private indicemuelleField As String
        
        Private cbajaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As String
            Get
                ' Every Muelle property carries IsNullable, so for each of the sixteen a Nothing
                ' value round-trips as an xsi:nil element instead of vanishing from the XML.
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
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
        Public Property longitud() As String
            Get
                Return Me.longitudField
            End Get
            Set
                Me.longitudField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property profundidad() As String
            Get
                Return Me.profundidadField
            End Get
            Set
                Me.profundidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property area() As String
            Get
                Return Me.areaField
            End Get
            Set
                Me.areaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentoatraque() As String
            Get
                Return Me.excentoatraqueField
            End Get
            Set
                Me.excentoatraqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentocabotaje() As String
            Get
                Return Me.excentocabotajeField
            End Get
            Set
                Me.excentocabotajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentopuerto() As String
            Get
                Return Me.excentopuertoField
            End Get
            Set
                Me.excentopuertoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property excentodesc() As String
            Get
                Return Me.excentodescField
            End Get
            Set
                Me.excentodescField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property obs() As String
            Get
                Return Me.obsField
            End Get
            Set
                Me.obsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelleref() As String
            Get
                Return Me.muellerefField
            End Get
            Set
                Me.muellerefField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipomuelle() As String
            Get
                Return Me.tipomuelleField
            End Get
            Set
                Me.tipomuelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property coord() As String
            Get
                Return Me.coordField
            End Get
            Set
                Me.coordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property indicemuelle() As String
            Get
                Return Me.indicemuelleField
            End Get
            Set
                Me.indicemuelleField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Modelo
        
        ''' <summary>
        ''' Modelo carries its own marca string, independent of the Marca class. Nothing links a
        ''' Modelo object to a Marca object, so matching them means comparing the two marca strings.
        ''' </summary>
        Private marcaField As String
        
        Private modeloField As String
        
        Private desc_modeloField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property marca() As String
            Get
                ' Here marca is marked IsNullable, whereas Marca.marca is not. The same element
                ' name therefore produces xsi:nil for Nothing in one class and no element at all
                ' in the other.
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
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
        Public Property desc_modelo() As String
            Get
                Return Me.desc_modeloField
            End Get
            Set
                Me.desc_modeloField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Marca
        
        ''' <summary>
        ''' Two plain strings without IsNullable: Nothing is omitted on output, and an empty string
        ''' is kept as an empty element.
        ''' </summary>
        Private marcaField As String
        
        Private desc_marcaField As String
        
        '''<remarks/>
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property desc_marca() As String
            Get
                Return Me.desc_marcaField
            End Get
            Set
                Me.desc_marcaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Maniobristas
        
        ''' <summary>
        ''' Three independent strings with default handling. nom_corto and nom_largo are not derived
        ''' from each other, so setting one leaves the other unchanged.
        ''' </summary>
        Private maniobristaField As String
        
        Private nom_cortoField As String
        
        Private nom_largoField As String
        
        '''<remarks/>
        Public Property maniobrista() As String
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nom_corto() As String
            Get
                Return Me.nom_cortoField
            End Get
            Set
                Me.nom_cortoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property nom_largo() As String
            Get
                Return Me.nom_largoField
            End Get
            Set
                Me.nom_largoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class ImoDivision
        
        ''' <summary>
        ''' The first three fields are Nullable value types. HasValue False is the no-value state,
        ''' and it is written as, and read back from, an xsi:nil element. A present element must
        ''' hold text that XmlSerializer can parse as an integer or a double, or deserialization
        ''' throws.
        ''' </summary>
        Private nidField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' nidimo is Nullable(Of Integer) here, while Imo.nidimo is Nullable(Of Double). Converting
        ''' a Double to Integer in Visual Basic rounds to the nearest whole number with ties to
        ''' even, so 3.5 becomes 4 and 2.5 becomes 2, and values outside Integer range throw
        ''' OverflowException.
        ''' </summary>
        Private nidimoField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' nidimodivision is a Double even though nid and nidimo are Integer. Any whole-number
        ''' comparison against it is a floating-point comparison, which is exact only for integers
        ''' up to 2^53 in magnitude.
        ''' </summary>
        Private nidimodivisionField As System.Nullable(Of Double)
        
        ''' <summary>
        ''' descripcion is a reference-type string, so its empty state is Nothing rather than a
        ''' Nullable without a value. With IsNullable, that Nothing is still written as xsi:nil.
        ''' </summary>
        Private descripcionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Integer)
            Get
                ' Returns the Nullable itself. Reading .Value when HasValue is False throws
                ' InvalidOperationException, so check HasValue or call GetValueOrDefault, which
                ' gives 0 for an empty Integer.
                Return Me.nidField
            End Get
            Set
                ' Assigning Nothing clears HasValue. Assigning an Integer wraps it, so after nid =
                ' 5, HasValue is True and Value is 5.
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimo() As System.Nullable(Of Integer)
            Get
                Return Me.nidimoField
            End Get
            Set
                Me.nidimoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimodivision() As System.Nullable(Of Double)
            Get
                ' When empty, GetValueOrDefault on this Double gives 0.0. That default cannot be
                ' told apart from a real zero unless HasValue is checked first.
                Return Me.nidimodivisionField
            End Get
            Set
                Me.nidimodivisionField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Imo
        
        ''' <summary>
        ''' nidimo is a Double here, not an Integer as in ImoDivision. A value read as 7 comes back
        ''' as 7.0, and moving it into ImoDivision.nidimo needs the Integer conversion described
        ''' there.
        ''' </summary>
        Private nidimoField As System.Nullable(Of Double)
        
        Private descripcionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidimo() As System.Nullable(Of Double)
            Get
                ' Like the other Nullable getters, this returns an object whose Value throws when
                ' HasValue is False.
                Return Me.nidimoField
            End Get
            Set
                Me.nidimoField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class EstadoDoc
        
        ''' <summary>
        ''' nid is a String here, unlike ImoDivision.nid, which is Nullable(Of Integer). The text is
        ''' kept exactly as sent, so leading zeros or spaces survive: for example, "007" stays "007"
        ''' rather than becoming 7.
        ''' </summary>
        Private nidField As String
        
        Private nombreField As String
        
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Equipo
        
        ''' <summary>
        ''' Two plain strings without IsNullable, handled on input and output exactly as in
        ''' Recintos.
        ''' </summary>
        Private equipoField As String
        
        Private desc_equipoField As String
        
        '''<remarks/>
        Public Property equipo() As String
            Get
                Return Me.equipoField
            End Get
            Set
                Me.equipoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property desc_equipo() As String
            Get
                Return Me.desc_equipoField
            End Get
            Set
                Me.desc_equipoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Empresas
        
        ''' <summary>
        ''' Seven strings, all marked IsNullable. recinto and the three sip_ fields are plain text,
        ''' not references to other objects, so relating an Empresas record to any other class means
        ''' comparing strings.
        ''' </summary>
        Private nidField As String
        
        Private nombreField As String
        
        Private recintoField As String
        
        Private sip_patenteField As String
        
        Private sip_navieraField As String
        
        Private sip_maniobristaField As String
        
        ''' <summary>
        ''' identificacion is kept as sent. Nothing here checks its length or format, so an empty
        ''' string and Nothing are both possible, and they serialize differently: an empty element
        ''' versus xsi:nil.
        ''' </summary>
        Private identificacionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                ' With IsNullable on nid, a missing id and an explicit nil both end up as Nothing
                ' here after deserialization.
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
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
        Public Property sip_patente() As String
            Get
                Return Me.sip_patenteField
            End Get
            Set
                Me.sip_patenteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sip_naviera() As String
            Get
                Return Me.sip_navieraField
            End Get
            Set
                Me.sip_navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sip_maniobrista() As String
            Get
                Return Me.sip_maniobristaField
            End Get
            Set
                Me.sip_maniobristaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property identificacion() As String
            Get
                Return Me.identificacionField
            End Get
            Set
                Me.identificacionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Embalaje
        
        Private embalajeField As String
        
        Private desc_embalajeField As String
        
        '''<remarks/>
        Public Property embalaje() As String
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property desc_embalaje() As String
            Get
                Return Me.desc_embalajeField
            End Get
            Set
                Me.desc_embalajeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class MuellesDisponibles
        
        ''' <summary>
        ''' vid, muelle and buque lack IsNullable, while fatraque and idmuelle have it. As in
        ''' Paises, Nothing is dropped for the first three but written as xsi:nil for the last two.
        ''' </summary>
        Private vidField As String
        
        ''' <summary>
        ''' muelle and idmuelle are two separate strings, and nothing keeps them in step or checks
        ''' either against a Muelle object.
        ''' </summary>
        Private muelleField As String
        
        Private buqueField As String
        
        ''' <summary>
        ''' fatraque is held as text, so the serializer imposes no format on it. Whatever the
        ''' service sends is returned unchanged, and comparing two values is a string comparison.
        ''' </summary>
        Private fatraqueField As String
        
        Private idmuelleField As String
        
        '''<remarks/>
        Public Property vid() As String
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property muelle() As String
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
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
        Public Property idmuelle() As String
            Get
                Return Me.idmuelleField
            End Get
            Set
                Me.idmuelleField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Demoras
        
        ''' <summary>
        ''' The properties are named Demora and DescDemora with a capital letter, while the fields
        ''' are lowercase. The serializer uses the property names, so the XML elements are Demora
        ''' and DescDemora, and renaming a property changes the element name the service must send.
        ''' </summary>
        Private demoraField As String
        
        Private descDemoraField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Demora() As String
            Get
                ' Returns Nothing when the element was nil or absent. Both cases arrive as the
                ' same value, because IsNullable only affects how Nothing is written.
                Return Me.demoraField
            End Get
            Set
                Me.demoraField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Conductor
        
        ''' <summary>
        ''' Sixteen strings, none with IsNullable, so each one left at Nothing is omitted from the
        ''' output. fnacimiento, cp, numext and numint are text too, so whatever format the service
        ''' sends is kept verbatim and no conversion happens here.
        ''' </summary>
        Private nidconductorField As String
        
        Private nombreField As String
        
        ''' <summary>
        ''' apellidopat and apellidomat are stored separately from nombre. This class builds no
        ''' combined value, so any full-name text has to be assembled by the caller.
        ''' </summary>
        Private apellidopatField As String
        
        Private apellidomatField As String
        
        Private licenciaField As String
        
        Private calleField As String
        
        ''' <summary>
        ''' Comparing two fnacimiento values compares text, so the result follows character order,
        ''' not any calendar order.
        ''' </summary>
        Private fnacimientoField As String
        
        Private numextField As String
        
        Private numintField As String
        
        Private coloniaField As String
        
        Private cpField As String
        
        Private ciudadField As String
        
        Private estadoField As String
        
        ''' <summary>
        ''' nidempresa and nombre_empresa travel inside each Conductor. Nothing ties them to an
        ''' Empresas object, so the two can disagree with such a record without any error here.
        ''' </summary>
        Private nidempresaField As String
        
        ''' <summary>
        ''' identificador is a separate string from nidconductor; neither is derived from the other.
        ''' </summary>
        Private identificadorField As String
        
        Private nombre_empresaField As String
        
        '''<remarks/>
        Public Property nidconductor() As String
            Get
                Return Me.nidconductorField
            End Get
            Set
                Me.nidconductorField = value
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
        Public Property apellidopat() As String
            Get
                Return Me.apellidopatField
            End Get
            Set
                Me.apellidopatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property apellidomat() As String
            Get
                Return Me.apellidomatField
            End Get
            Set
                Me.apellidomatField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property licencia() As String
            Get
                Return Me.licenciaField
            End Get
            Set
                Me.licenciaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fnacimiento() As String
            Get
                Return Me.fnacimientoField
            End Get
            Set
                Me.fnacimientoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property numext() As String
            Get
                Return Me.numextField
            End Get
            Set
                Me.numextField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property numint() As String
            Get
                Return Me.numintField
            End Get
            Set
                Me.numintField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cp() As String
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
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
        Public Property identificador() As String
            Get
                Return Me.identificadorField
            End Get
            Set
                Me.identificadorField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsprocesos/")>  _
    Partial Public Class EmpresaRoles
        
        ''' <summary>
        ''' This class and the two after it declare a different XML namespace from the rest of the
        ''' file. Their child elements are therefore written and matched in that namespace, and
        ''' moving a class to the other namespace would stop its elements from being recognised.
        ''' </summary>
        Private nidrolField As String
        
        ''' <summary>
        ''' Both fields are IsNullable strings, so a Nothing becomes an xsi:nil element. Each
        ''' EmpresaRoles object holds a single pair of values, and lists of pairs live in
        ''' ValidaUsuario's arrays.
        ''' </summary>
        Private nidempresaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidrol() As String
            Get
                Return Me.nidrolField
            End Get
            Set
                Me.nidrolField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsprocesos/")>  _
    Partial Public Class UsuarioRol
        
        ''' <summary>
        ''' One pair of values per object. ValidaUsuario holds arrays of this type in two different
        ''' properties, so the same UsuarioRol type appears under two element names.
        ''' </summary>
        Private nidpermisosField As String
        
        ''' <summary>
        ''' nidusuarios is a string like nidpermisos. Nothing limits it to a single value or splits
        ''' it, so any list encoded in it would have to be split by the caller.
        ''' </summary>
        Private nidusuariosField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpermisos() As String
            Get
                Return Me.nidpermisosField
            End Get
            Set
                Me.nidpermisosField = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsprocesos/")>  _
    Partial Public Class ValidaUsuario
        
        ''' <summary>
        ''' One object gathers thirteen members: ten strings and three arrays. The arrays'
        ''' XmlElement attributes flatten them, so each item is written as its own repeated sibling
        ''' element with the given name, not inside a wrapper element. For example, a DEmpresaRol
        ''' array of two items produces two consecutive DEmpresaRol elements.
        ''' </summary>
        Private patenteField As String
        
        Private sip_navieraField As String
        
        ''' <summary>
        ''' The properties NEmpresa and NUsuario start with capitals, while the fields do not. The
        ''' element names follow the property names, so the serializer writes NEmpresa and NUsuario.
        ''' </summary>
        Private nEmpresaField As String
        
        Private passField As String
        
        ''' <summary>
        ''' usuarioPermisos and DUsuarioRol both hold UsuarioRol arrays, but under different element
        ''' names. An item read from one never lands in the other, and code that needs both lists
        ''' has to read both properties.
        ''' </summary>
        Private usuarioPermisosField() As UsuarioRol
        
        ''' <summary>
        ''' Like the other array fields, this starts as Nothing, and the class never creates an
        ''' empty array. Test for Nothing before looping over DEmpresaRol, or For Each will throw
        ''' NullReferenceException.
        ''' </summary>
        Private dEmpresaRolField() As EmpresaRoles
        
        ''' <summary>
        ''' usuario, NUsuario and nidusuario are three separate strings; none is derived from or
        ''' checked against another.
        ''' </summary>
        Private usuarioField As String
        
        Private nUsuarioField As String
        
        Private sip_controlaccesosField As String
        
        ''' <summary>
        ''' recinto here is plain text, as in Empresas, and is not linked to a Recintos object.
        ''' </summary>
        Private recintoField As String
        
        Private dUsuarioRolField() As UsuarioRol
        
        Private sip_maniobristaField As String
        
        ''' <summary>
        ''' nidempresa here is a separate string from NEmpresa and from the nidempresa inside each
        ''' DEmpresaRol item; nothing keeps them equal.
        ''' </summary>
        Private nidempresaField As String
        
        Private nidusuarioField As String
        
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
        Public Property sip_naviera() As String
            Get
                Return Me.sip_navieraField
            End Get
            Set
                Me.sip_navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NEmpresa() As String
            Get
                Return Me.nEmpresaField
            End Get
            Set
                Me.nEmpresaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pass() As String
            Get
                Return Me.passField
            End Get
            Set
                Me.passField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("usuarioPermisos", IsNullable:=true)>  _
        Public Property usuarioPermisos() As UsuarioRol()
            Get
                ' Returns the same array the field holds, not a copy, so changing an element
                ' through the result changes this object.
                Return Me.usuarioPermisosField
            End Get
            Set
                ' Keeps the caller's array reference rather than copying it, so later changes the
                ' caller makes to that array show up here too.
                Me.usuarioPermisosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DEmpresaRol", IsNullable:=true)>  _
        Public Property DEmpresaRol() As EmpresaRoles()
            Get
                ' The explicit element name DEmpresaRol matches the property name. Renaming the
                ' property alone would therefore not change the XML, but editing the attribute's
                ' name would.
                Return Me.dEmpresaRolField
            End Get
            Set
                Me.dEmpresaRolField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NUsuario() As String
            Get
                Return Me.nUsuarioField
            End Get
            Set
                Me.nUsuarioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sip_controlaccesos() As String
            Get
                Return Me.sip_controlaccesosField
            End Get
            Set
                Me.sip_controlaccesosField = value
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
        <System.Xml.Serialization.XmlElementAttribute("DUsuarioRol", IsNullable:=true)>  _
        Public Property DUsuarioRol() As UsuarioRol()
            Get
                ' The same rules as usuarioPermisos apply: the shared array is returned as is, and
                ' Nothing is possible when no DUsuarioRol elements were present.
                Return Me.dUsuarioRolField
            End Get
            Set
                ' Assigning Nothing clears the list, and nothing is then written for it. An array
                ' containing Nothing items writes each of those items as an xsi:nil DUsuarioRol
                ' element, because of IsNullable.
                Me.dUsuarioRolField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sip_maniobrista() As String
            Get
                Return Me.sip_maniobristaField
            End Get
            Set
                Me.sip_maniobristaField = value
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
        Public Property nidusuario() As String
            Get
                Return Me.nidusuarioField
            End Get
            Set
                Me.nidusuarioField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class ConceptosMov
        
        ''' <summary>
        ''' Six strings in the first namespace again, all marked IsNullable, so each property left
        ''' at Nothing becomes an xsi:nil element instead of being omitted.
        ''' </summary>
        Private tipo_movField As String
        
        Private cve_conceptoField As String
        
        Private desc_conceptoField As String
        
        Private moduloField As String
        
        ''' <summary>
        ''' acuse is free text, and nothing here restricts it to a fixed set of values.
        ''' </summary>
        Private acuseField As String
        
        ''' <summary>
        ''' tipo_mov and tipo_maniobra are separate free-text values, and nothing restricts either
        ''' to a list of codes. Any grouping of ConceptosMov records by them is string matching done
        ''' by the caller.
        ''' </summary>
        Private tipo_maniobraField As String
        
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
        Public Property cve_concepto() As String
            Get
                ' cve_concepto is kept exactly as sent, so case and padding survive. Within this
                ' file, Option Compare Text would still treat "ab" and "AB" as equal, but code in
                ' other files follows its own Option Compare setting.
                Return Me.cve_conceptoField
            End Get
            Set
                Me.cve_conceptoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_concepto() As String
            Get
                Return Me.desc_conceptoField
            End Get
            Set
                Me.desc_conceptoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property modulo() As String
            Get
                Return Me.moduloField
            End Get
            Set
                Me.moduloField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property acuse() As String
            Get
                Return Me.acuseField
            End Get
            Set
                Me.acuseField = value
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
    
End Namespace
