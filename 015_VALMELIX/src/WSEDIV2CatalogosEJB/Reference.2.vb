' Holds plain data types that the XmlSerializer maps to and from XML elements of one service
' namespace, plus AsyncCompletedEventArgs subclasses that hand back the outcome of asynchronous
' calls. Every data property only reads or writes its own private backing field and does no
' validation, so any value, Nothing included, passes straight through to the XML. Because each
' element is declared nullable, a Nothing value is written as an explicit nil element rather than
' left out. Each event-args class stores the raw results array it is given, and its Result
' property first rethrows any error or cancellation, then casts the array's first slot to the
' expected type.
Namespace WSEDIV2CatalogosEJB
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catInformacionDeUsuario
        
        ''' <summary>
        ''' Backing field for String_1. It stays Nothing until assigned, and because the element is
        ''' declared nullable the serializer then writes an explicit nil String_1 element instead of
        ''' dropping it.
        ''' </summary>
        Private string_1Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                ' The XML element name comes straight from the property name String_1, since the
                ' attribute gives no explicit name, so renaming the property changes the element
                ' that is sent and the one that is matched on read.
                Return Me.string_1Field
            End Get
            Set
                ' Stores the value unchecked, with no trimming, length limit or format test, so
                ' callers own any validation before the object is serialized.
                Me.string_1Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsClienteFacturacion
        
        ''' <summary>
        ''' ClsClienteFacturacion mixes two storage kinds: text held as String and numbers held as
        ''' Nullable(Of Long). Both kinds start as Nothing and serialize as nil elements until
        ''' assigned, so a freshly created instance sends every element as nil.
        ''' </summary>
        Private numerointField As String
        
        ''' <summary>
        ''' Nullable(Of Long) keeps an absent or nil element (HasValue False) apart from a real
        ''' value such as 0, which a plain Long could not do; an element missing from incoming XML
        ''' leaves this field Nothing.
        ''' </summary>
        Private tipoclienteField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Kept as a number rather than a Boolean, so any Long round-trips unchanged; the class
        ''' gives no meaning to particular values such as 0 or 1.
        ''' </summary>
        Private activoField As System.Nullable(Of Long)
        
        Private clasificacionField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Plain text with no length or pattern rule enforced here; whatever string is assigned is
        ''' written out character for character.
        ''' </summary>
        Private curpField As String
        
        Private empresaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Stored as a String, not a Uri, so no parsing or escaping happens when it is set or
        ''' serialized.
        ''' </summary>
        Private urlField As String
        
        ''' <summary>
        ''' Numeric field parsed as xs:long on read; element text that is not a valid integer makes
        ''' deserialization of the whole object fail rather than leaving this one field Nothing.
        ''' </summary>
        Private estadoField As System.Nullable(Of Long)
        
        Private paisField As System.Nullable(Of Long)
        
        Private calleField As String
        
        Private delegacionField As String
        
        ''' <summary>
        ''' contaclave, contaclaveComplemento and contaclaveAnticipo are three independent
        ''' Nullable(Of Long) fields; setting one never touches the others, and nothing keeps them
        ''' consistent with each other.
        ''' </summary>
        Private contaclaveField As System.Nullable(Of Long)
        
        Private usamonedaextField As System.Nullable(Of Long)
        
        Private sucursalField As String
        
        ''' <summary>
        ''' Parsed as xs:long, so leading zeros in the element text do not survive a round trip:
        ''' text 01000 reads back as 1000 and is written again as 1000.
        ''' </summary>
        Private cpField As System.Nullable(Of Long)
        
        Private coloniaField As String
        
        ''' <summary>
        ''' Independent of contaclaveField; a value in one says nothing about the other.
        ''' </summary>
        Private contaclaveComplementoField As System.Nullable(Of Long)
        
        Private apellidomatField As String
        
        ''' <summary>
        ''' Separate from nombreField; the class holds both names side by side and never derives one
        ''' from the other or from the apellido fields.
        ''' </summary>
        Private nombrecteField As String
        
        ''' <summary>
        ''' Numeric reference held as Nullable(Of Long); the class does not check that the number
        ''' matches anything.
        ''' </summary>
        Private vendedorField As System.Nullable(Of Long)
        
        Private comentariosField As String
        
        Private rfcField As String
        
        ''' <summary>
        ''' Dates travel as raw String, so no parsing, time-zone or culture conversion happens;
        ''' whatever text arrives is stored and sent back unchanged.
        ''' </summary>
        Private fechabajaField As String
        
        Private giroField As String
        
        Private nombreField As String
        
        Private contaclaveAnticipoField As System.Nullable(Of Long)
        
        Private clienteField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Same raw-text handling as fechabaja, so comparing or sorting these values needs explicit
        ''' parsing by the caller, because string order need not match date order.
        ''' </summary>
        Private fechaaltaField As String
        
        Private emailField As String
        
        Private apellidopatField As String
        
        ''' <summary>
        ''' Numeric like the other Nullable(Of Long) fields; an empty Nullable is sent as nil, while
        ''' 0 is sent as the text 0.
        ''' </summary>
        Private personaField As System.Nullable(Of Long)
        
        Private ciudadField As String
        
        Private numeroextField As String
        
        ''' <summary>
        ''' The class places no range on this number, so negative or very large Long values are
        ''' serialized exactly as given.
        ''' </summary>
        Private extranjeroField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroint() As String
            Get
                ' The element name numeroint is taken from the property name, and XML names are
                ' case-sensitive, so the peer must use this exact spelling and case.
                Return Me.numerointField
            End Get
            Set
                Me.numerointField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipocliente() As System.Nullable(Of Long)
            Get
                ' Returns Nothing when the incoming XML carried nil or omitted the element; read
                ' HasValue before Value, because Value on an empty Nullable throws
                ' InvalidOperationException.
                Return Me.tipoclienteField
            End Get
            Set
                Me.tipoclienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property activo() As System.Nullable(Of Long)
            Get
                ' Hands back the Nullable as stored; comparing it with = against a Long yields
                ' Nothing rather than False when no value is present.
                Return Me.activoField
            End Get
            Set
                Me.activoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property clasificacion() As System.Nullable(Of Long)
            Get
                Return Me.clasificacionField
            End Get
            Set
                Me.clasificacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property curp() As String
            Get
                Return Me.curpField
            End Get
            Set
                Me.curpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property empresa() As System.Nullable(Of Long)
            Get
                Return Me.empresaField
            End Get
            Set
                Me.empresaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As System.Nullable(Of Long)
            Get
                ' Plain pass-through of the stored Nullable(Of Long), with no defaulting of a
                ' missing value to 0.
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pais() As System.Nullable(Of Long)
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calle() As String
            Get
                ' Returns the same String reference that was assigned; Nothing stays Nothing and
                ' is not turned into an empty string.
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property delegacion() As String
            Get
                Return Me.delegacionField
            End Get
            Set
                Me.delegacionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contaclave() As System.Nullable(Of Long)
            Get
                Return Me.contaclaveField
            End Get
            Set
                ' Accepts any Long or Nothing, so assigning Nothing clears the value and the next
                ' serialization writes nil for contaclave.
                Me.contaclaveField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property usamonedaext() As System.Nullable(Of Long)
            Get
                Return Me.usamonedaextField
            End Get
            Set
                Me.usamonedaextField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property sucursal() As String
            Get
                Return Me.sucursalField
            End Get
            Set
                Me.sucursalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cp() As System.Nullable(Of Long)
            Get
                Return Me.cpField
            End Get
            Set
                Me.cpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property contaclaveComplemento() As System.Nullable(Of Long)
            Get
                Return Me.contaclaveComplementoField
            End Get
            Set
                Me.contaclaveComplementoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellidomat() As String
            Get
                Return Me.apellidomatField
            End Get
            Set
                Me.apellidomatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombrecte() As String
            Get
                Return Me.nombrecteField
            End Get
            Set
                Me.nombrecteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vendedor() As System.Nullable(Of Long)
            Get
                Return Me.vendedorField
            End Get
            Set
                Me.vendedorField = value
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
        Public Property rfc() As String
            Get
                Return Me.rfcField
            End Get
            Set
                ' No format check happens here; the text goes out exactly as assigned.
                Me.rfcField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechabaja() As String
            Get
                Return Me.fechabajaField
            End Get
            Set
                Me.fechabajaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property giro() As String
            Get
                Return Me.giroField
            End Get
            Set
                Me.giroField = value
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
        Public Property contaclaveAnticipo() As System.Nullable(Of Long)
            Get
                Return Me.contaclaveAnticipoField
            End Get
            Set
                Me.contaclaveAnticipoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cliente() As System.Nullable(Of Long)
            Get
                Return Me.clienteField
            End Get
            Set
                ' Assigning Nothing clears the stored value, after which cliente is written as a
                ' nil element.
                Me.clienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fechaalta() As String
            Get
                Return Me.fechaaltaField
            End Get
            Set
                Me.fechaaltaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property apellidopat() As String
            Get
                Return Me.apellidopatField
            End Get
            Set
                Me.apellidopatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property persona() As System.Nullable(Of Long)
            Get
                Return Me.personaField
            End Get
            Set
                Me.personaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ciudad() As String
            Get
                Return Me.ciudadField
            End Get
            Set
                Me.ciudadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeroext() As String
            Get
                Return Me.numeroextField
            End Get
            Set
                Me.numeroextField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property extranjero() As System.Nullable(Of Long)
            Get
                Return Me.extranjeroField
            End Get
            Set
                ' Last member of the class; XmlSerializer writes elements following declaration
                ' order, so moving properties around may change the element sequence the peer
                ' receives.
                Me.extranjeroField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catClienteFacturacion
        
        ''' <summary>
        ''' catClienteFacturacion carries four independent String values, each serialized as its own
        ''' nullable element named String_1 through String_4.
        ''' </summary>
        Private string_1Field As String
        
        Private string_2Field As String
        
        Private string_3Field As String
        
        ''' <summary>
        ''' Like its three siblings, starts as Nothing; any of the four left unset goes out as a nil
        ''' element, not an empty one.
        ''' </summary>
        Private string_4Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set
                ' Setting String_1 leaves String_2 to String_4 untouched; the class keeps no
                ' relation between them.
                Me.string_1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_2() As String
            Get
                Return Me.string_2Field
            End Get
            Set
                Me.string_2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_3() As String
            Get
                Return Me.string_3Field
            End Get
            Set
                Me.string_3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_4() As String
            Get
                Return Me.string_4Field
            End Get
            Set
                ' Stored unchecked, as with the other three String_N setters.
                Me.string_4Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsAreaAcceso
        
        ''' <summary>
        ''' ClsAreaAcceso pairs one text name with two numeric fields, all nullable and all unset
        ''' until assigned.
        ''' </summary>
        Private nombreField As String
        
        ''' <summary>
        ''' nid is a Nullable(Of Long), so an area read from XML without a nid element comes back
        ''' with HasValue False.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Here cbaja is numeric, while ConfiguracionWidgets declares a String cbaja; the two
        ''' values cannot be assigned across without a conversion.
        ''' </summary>
        Private cbajaField As System.Nullable(Of Long)
        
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
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As System.Nullable(Of Long)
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class catAreaAcceso
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsTiposBuques
        
        ''' <summary>
        ''' Both members of ClsTiposBuques are strings, so tipo_buq is carried as text even when it
        ''' holds digits, and leading zeros are kept.
        ''' </summary>
        Private tipo_buqField As String
        
        ''' <summary>
        ''' Free text written as given; there is no length cap.
        ''' </summary>
        Private descripcionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_buq() As String
            Get
                Return Me.tipo_buqField
            End Get
            Set
                Me.tipo_buqField = value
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class Tipos_Buques
        
        ''' <summary>
        ''' Tipos_Buques holds a single String, serialized as a nullable String_1 element.
        ''' </summary>
        Private string_1Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set
                Me.string_1Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ControlVersiones
        
        ''' <summary>
        ''' Because the property uses XmlElement rather than XmlArray, each array item is written as
        ''' its own repeated sibling element named arrayOfClsControlVersiones_1, with no wrapping
        ''' element; on read, those siblings are gathered back into one array.
        ''' </summary>
        Private arrayOfClsControlVersiones_1Field() As ClsControlVersiones
        
        ''' <summary>
        ''' Serialized after the array entries, as an element named String_2.
        ''' </summary>
        Private string_2Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("arrayOfClsControlVersiones_1", IsNullable:=true)>  _
        Public Property arrayOfClsControlVersiones_1() As ClsControlVersiones()
            Get
                ' Returns the array reference itself, so changes made to its items through this
                ' getter show up in the stored object.
                Return Me.arrayOfClsControlVersiones_1Field
            End Get
            Set
                ' Keeps the caller's array reference, not a copy; changing that array afterwards
                ' changes what this object serializes.
                Me.arrayOfClsControlVersiones_1Field = value
            End Set
        End Property
        
        '''<remarks/>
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ClsControlVersiones
        
        ''' <summary>
        ''' Any change to this property's spelling renames the XML element, so keep it exactly as
        ''' written to stay matched with the peer.
        ''' </summary>
        Private nombreemsambladoField As String
        
        Private urlField As String
        
        Private comentariosField As String
        
        ''' <summary>
        ''' Version held as text, so any ordering is character-based: the string 1.10 sorts before
        ''' 1.9, and callers must parse the parts to compare versions numerically.
        ''' </summary>
        Private versionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreemsamblado() As String
            Get
                ' Pass-through of the stored text; no normalization of case or whitespace.
                Return Me.nombreemsambladoField
            End Get
            Set
                Me.nombreemsambladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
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
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ControlConfiguracionResponse
        
        ''' <summary>
        ''' Serialized through XmlArray and XmlArrayItem: one return wrapper element holding one
        ''' item child per Configuracion. The wrapper is written as nil when the array is Nothing,
        ''' and the items are declared non-nullable.
        ''' </summary>
        Private returnField() As Configuracion
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)>  _
        Public Property [return]() As Configuracion()
            Get
                ' The name is bracketed because Return is a Visual Basic keyword; the brackets do
                ' not reach the XML, which still uses the element name return.
                Return Me.returnField
            End Get
            Set
                ' Stores the array reference as given, so the response and the caller share the
                ' same array instance.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class Configuracion
        
        ''' <summary>
        ''' Numeric identifier of the configuration, nullable so a missing nid is kept apart from 0.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' configuracionWsurlList, configuracionWidgetsList and configuracionActualizacionList all
        ''' use the type list, and each is written as one nullable element holding that object.
        ''' </summary>
        Private configuracionWsurlListField As list
        
        Private configuracionWidgetsListField As list
        
        ''' <summary>
        ''' Kept as a String, not a Boolean, so the text is stored exactly as received and any test
        ''' against it is up to the caller.
        ''' </summary>
        Private requiereActualizarField As String
        
        Private configuracionActualizacionListField As list
        
        ''' <summary>
        ''' Free-text service type; the class checks no value against any set.
        ''' </summary>
        Private tiposervicioField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracionWsurlList() As list
            Get
                ' Returns the list object itself, not a snapshot, so later edits to it are
                ' reflected here.
                Return Me.configuracionWsurlListField
            End Get
            Set
                Me.configuracionWsurlListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracionWidgetsList() As list
            Get
                Return Me.configuracionWidgetsListField
            End Get
            Set
                Me.configuracionWidgetsListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property requiereActualizar() As String
            Get
                ' Returns the raw text; Nothing and an empty string stay distinct and serialize
                ' differently, as nil versus an empty element.
                Return Me.requiereActualizarField
            End Get
            Set
                Me.requiereActualizarField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracionActualizacionList() As list
            Get
                Return Me.configuracionActualizacionListField
            End Get
            Set
                Me.configuracionActualizacionListField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ControlConfiguracion
        
        ''' <summary>
        ''' ControlConfiguracion carries one String, sent as a nullable String_1 element.
        ''' </summary>
        Private string_1Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set
                Me.string_1Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class Causas_Fondeo
        
        ''' <summary>
        ''' Causas_Fondeo also carries a single String_1; it has the same shape as
        ''' ControlConfiguracion but is a separate XML type with its own name.
        ''' </summary>
        Private string_1Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property String_1() As String
            Get
                Return Me.string_1Field
            End Get
            Set
                Me.string_1Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ConfiguracionActualizacion
        
        ''' <summary>
        ''' Numeric id of this entry, independent of the nid held by the Configuracion it
        ''' references.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Stored as plain text; the value is not checked to be a well-formed address.
        ''' </summary>
        Private urlField As String
        
        ''' <summary>
        ''' Reference to a Configuracion. XmlSerializer writes objects as nested trees, so if this
        ''' reference leads back to an object already being written, serialization throws
        ''' InvalidOperationException for the circular reference.
        ''' </summary>
        Private configuracionField As Configuracion
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracion() As Configuracion
            Get
                ' Returns the referenced Configuracion; when read from XML this is a fresh object
                ' built from the nested element, not a link to any other instance.
                Return Me.configuracionField
            End Get
            Set
                Me.configuracionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ConfiguracionWidgets
        
        ''' <summary>
        ''' ConfiguracionWidgets combines a numeric nid, a text id and a back-reference to a
        ''' Configuracion; none of these are kept in step by the class.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Free text naming the widget; the class does not restrict its content.
        ''' </summary>
        Private widgetField As String
        
        ''' <summary>
        ''' Same tree-only serialization rule as ConfiguracionActualizacion.configuracion: a
        ''' reference that loops back to an object being written makes serialization fail.
        ''' </summary>
        Private configuracionField As Configuracion
        
        ''' <summary>
        ''' Text here, unlike the numeric cbaja of ClsAreaAcceso; values such as 0 travel as the
        ''' string 0.
        ''' </summary>
        Private cbajaField As String
        
        ''' <summary>
        ''' A text id held alongside the numeric nid; setting one does not update the other.
        ''' </summary>
        Private idField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property widget() As String
            Get
                Return Me.widgetField
            End Get
            Set
                Me.widgetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracion() As Configuracion
            Get
                Return Me.configuracionField
            End Get
            Set
                Me.configuracionField = value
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbutilerias/")>  _
    Public Class ConfiguracionWsurl
        
        ''' <summary>
        ''' ConfiguracionWsurl pairs a service text with a url text, plus a numeric nid and a
        ''' Configuracion reference.
        ''' </summary>
        Private servicioField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
        ''' <summary>
        ''' Nested Configuracion element; the same no-cycle rule as in the other Configuracion
        ''' children applies when writing.
        ''' </summary>
        Private configuracionField As Configuracion
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property servicio() As String
            Get
                Return Me.servicioField
            End Get
            Set
                Me.servicioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                ' Nothing when the element was absent or nil in incoming XML.
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property configuracion() As Configuracion
            Get
                Return Me.configuracionField
            End Get
            Set
                Me.configuracionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Causas_FondeoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results array supplied at construction; Result reads only slot 0, so any extra slots
        ''' are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly creates these args; the base constructor
        ''' records the error, cancellation flag and userState that Error, Cancelled and UserState
        ''' then expose.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored without copying; later changes to the same array show up in Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsCausasFondeo()
            Get
                ' Throws before touching the results when the call failed or was cancelled: a set
                ' Error surfaces wrapped in a TargetInvocationException and a cancelled call
                ' raises InvalidOperationException, so handlers should check Error and Cancelled
                ' first.
                Me.RaiseExceptionIfNecessary
                ' CType on slot 0: Nothing passes through as Nothing, an object of another type
                ' throws InvalidCastException, and an empty results array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),ClsCausasFondeo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ControlConfiguracionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern as the other args classes: the three status values go to the
        ''' base class and only results is kept here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Configuracion()
            Get
                ' Reading Result after a failed call rethrows instead of returning Nothing, so a
                ' handler that only wants the array must guard this access.
                Me.RaiseExceptionIfNecessary
                ' Returns the same array held in slot 0, so two reads of Result give one instance,
                ' and edits made through one read are seen by the next.
                Return CType(Me.results(0),Configuracion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ControlVersionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference given; nothing checks its length at construction, so a missing
            ' slot 0 is found only when Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsControlVersiones()
            Get
                ' Error and cancellation are checked on each read of Result, not once at
                ' construction.
                Me.RaiseExceptionIfNecessary
                ' Cast to ClsControlVersiones(); on success the caller gets the array of version
                ' entries exactly as placed in slot 0.
                Return CType(Me.results(0),ClsControlVersiones())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Tipos_BuquesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTiposBuques()
            Get
                ' Same guard as the other Result getters: no array is returned unless the call
                ' ended without error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Yields ClsTiposBuques(), whose elements each carry the two text fields tipo_buq
                ' and descripcion.
                Return CType(Me.results(0),ClsTiposBuques())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catAreaAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsAreaAcceso()
            Get
                ' Checked before the cast, so a cancelled call never reaches results(0).
                Me.RaiseExceptionIfNecessary
                ' Gives back the ClsAreaAcceso() from slot 0, whose items each hold nombre, nid
                ' and cbaja.
                Return CType(Me.results(0),ClsAreaAcceso())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catClienteFacturacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsClienteFacturacion()
            Get
                Me.RaiseExceptionIfNecessary
                ' Each item in the returned array is a ClsClienteFacturacion, with its numeric
                ' fields possibly empty where the XML held nil.
                Return CType(Me.results(0),ClsClienteFacturacion())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catInformacionDeUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsInformacionDelUsuario
            Get
                ' The rethrow happens here too, even though this Result returns a single object
                ' rather than an array.
                Me.RaiseExceptionIfNecessary
                ' Unlike the sibling args classes, slot 0 is cast to a single
                ' ClsInformacionDelUsuario, not an array, so handlers receive one object or
                ' Nothing.
                Return CType(Me.results(0),ClsInformacionDelUsuario)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoAccesoPersonalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoAccesoPersonal()
            Get
                Me.RaiseExceptionIfNecessary
                ' Cast to ClsTipoAccesoPersonal(); a slot 0 holding any other type throws
                ' InvalidCastException on read.
                Return CType(Me.results(0),ClsTipoAccesoPersonal())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoArchivoAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoArchivoAcceso()
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns ClsTipoArchivoAcceso() after the same error and cancellation check as
                ' the other getters.
                Return CType(Me.results(0),ClsTipoArchivoAcceso())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoCombustibleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoCatalogo()
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is typed ClsTipoCatalogo(), so handler code for this call works with that
                ' element type.
                Return CType(Me.results(0),ClsTipoCatalogo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class catTipoEmpresaAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ClsTipoEmpresaAcceso()
            Get
                Me.RaiseExceptionIfNecessary
                ' Final args class; like the rest, it reads slot 0 only after
                ' RaiseExceptionIfNecessary lets the call through, and returns it as
                ' ClsTipoEmpresaAcceso().
                Return CType(Me.results(0),ClsTipoEmpresaAcceso())
            End Get
        End Property
    End Class
    
End Namespace
