Imports System.ComponentModel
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
    Partial Public Class Buques
        
        ''' <summary>
        ''' One vessel record in the form the catalog service sends it. Every member is a String, so
        ''' anything numeric read from these fields has to be parsed and checked by the caller. The
        ''' setters store whatever they are given, Nothing and empty text included.
        ''' </summary>
        Private buqueField As String
        
        ''' <summary>
        ''' Holds the value behind desc_buque. Inside this class only that property reads or writes
        ''' it, so the XML serializer reaches the value solely through the public property and its
        ''' IsNullable rule.
        ''' </summary>
        Private desc_buqueField As String
        
        ''' <summary>
        ''' The Serializable attribute also lets runtime serializers persist these objects. Those
        ''' serializers use the private field names, so renaming a field breaks data already stored
        ''' that way.
        ''' </summary>
        Private paisField As String
        
        ''' <summary>
        ''' Holds nom_pais. Nothing here ties it to paisField: setting one leaves the other as it
        ''' was, so code that changes pais must also set nom_pais if the two have to agree.
        ''' </summary>
        Private nom_paisField As String
        
        ''' <summary>
        ''' Holds tipo_buq as raw text. No list of allowed values is kept or checked here. Whatever
        ''' string the service or the caller supplies is stored and sent back unchanged.
        ''' </summary>
        Private tipo_buqField As String
        
        ''' <summary>
        ''' Holds calado as text rather than as a number, so the decimal separator is whatever the
        ''' service wrote. Parsing it with the current culture can misread it. For example, "7.5"
        ''' becomes 75 under a culture whose group separator is a dot.
        ''' </summary>
        Private caladoField As String
        
        ''' <summary>
        ''' Holds eslora. Like calado, it stays text on both sides of the wire. The serializer
        ''' writes the string as it is and only escapes characters that XML reserves, such as &amp;
        ''' and &lt;.
        ''' </summary>
        Private esloraField As String
        
        ''' <summary>
        ''' Holds ganchos. Because it is a String, a value such as "03" keeps its leading zero here;
        ''' converting it to an integer would drop that zero.
        ''' </summary>
        Private ganchosField As String
        
        ''' <summary>
        ''' Holds trb. A String field starts as Nothing, so a new Buques sends this element as nil
        ''' until a value is set.
        ''' </summary>
        Private trbField As String
        
        ''' <summary>
        ''' Holds manga. An element that arrives empty and without xsi:nil, like &lt;manga/&gt;,
        ''' reads back as an empty string and not as Nothing. Code that must tell the two apart has
        ''' to test for each one.
        ''' </summary>
        Private mangaField As String
        
        ''' <summary>
        ''' Holds puntal. Nothing is checked on set: an empty string, spaces or Nothing are all
        ''' accepted and later written out, the first two as element text and Nothing as nil.
        ''' </summary>
        Private puntalField As String
        
        ''' <summary>
        ''' Holds num_serie. This class does not enforce uniqueness, so two records in a returned
        ''' Buques() array can carry the same value side by side.
        ''' </summary>
        Private num_serieField As String
        
        ''' <summary>
        ''' Holds numeral as text, so records compare by string rules. Under those rules "10" sorts
        ''' before "9", because '1' comes before '9'.
        ''' </summary>
        Private numeralField As String
        
        ''' <summary>
        ''' Holds trn. It is independent of trbField, and nothing in this class keeps the two in any
        ''' relation to each other.
        ''' </summary>
        Private trnField As String
        
        ''' <summary>
        ''' Holds mmsi. As a String it round-trips digit for digit, so a long value cannot overflow
        ''' here the way it could in an Integer field.
        ''' </summary>
        Private mmsiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property buque() As String
            Get
                ' IsNullable:=true holds for every property of Buques and AreasAlmacen. A Nothing
                ' value is written as an empty element marked xsi:nil="true" rather than left out,
                ' and a nil element reads back as Nothing.
                Return Me.buqueField
            End Get
            Set
                ' A plain assignment with no check and no change notification. Setting the same
                ' value twice, or setting Nothing, does nothing beyond storing it.
                ' DebuggerStepThrough on the class makes the debugger step over this setter and
                ' the getter.
                Me.buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_buque() As String
            Get
                ' Returns the stored reference. The serializer reads this getter when it writes a
                ' request, so the element text is exactly what was last set.
                Return Me.desc_buqueField
            End Get
            Set
                ' The property name is also the XML element name. Renaming desc_buque without
                ' adding ElementName to the attribute would change the element the service
                ' receives, and incoming desc_buque values would no longer be read.
                Me.desc_buqueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pais() As String
            Get
                ' The serializer calls this getter while writing and the setter while reading.
                ' When a reply is read, each pais element present in it causes one call to the
                ' setter.
                Return Me.paisField
            End Get
            Set
                ' XmlSerializer only handles public properties it can both read and write. If this
                ' property became read-only, pais would be neither sent nor received.
                Me.paisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nom_pais() As String
            Get
                ' Returns Nothing until a value is set or a reply fills it in. Display code that
                ' uses it should allow for Nothing.
                Return Me.nom_paisField
            End Get
            Set
                ' String is immutable, so a caller cannot later change this record's value through
                ' the string it passed in. Only another assignment replaces it.
                Me.nom_paisField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipo_buq() As String
            Get
                ' Returns the code as it is stored. This class does no mapping from code to
                ' description.
                Return Me.tipo_buqField
            End Get
            Set
                ' Accepts any text and keeps its case, so "A" and "a" remain distinct values when
                ' compared ordinally.
                Me.tipo_buqField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property calado() As String
            Get
                ' Returns the raw text. Any numeric conversion is the caller's job and must cope
                ' with Nothing, empty text and content that is not a number.
                Return Me.caladoField
            End Get
            Set
                ' Stores the value unchanged, so a number that the caller formatted with its own
                ' culture goes out in that format, for example "7,5" under a culture that uses a
                ' decimal comma.
                Me.caladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property eslora() As String
            Get
                ' Returns the text just as the reply carried it, including any spaces, since
                ' nothing here trims it.
                Return Me.esloraField
            End Get
            Set
                ' No bounds are checked. A negative or absurd value written as text is stored and
                ' sent as it stands.
                Me.esloraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ganchos() As String
            Get
                ' Returns Nothing when the reply marked ganchos as nil, and an empty string when
                ' the element was present but empty.
                Return Me.ganchosField
            End Get
            Set
                ' Stores the given text. The serializer writes it as element content, so a value
                ' such as "3" and the same value padded as " 3" reach the service as different
                ' strings.
                Me.ganchosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trb() As String
            Get
                ' Returns the stored text. trb and trn are read separately, and neither getter
                ' looks at the other field.
                Return Me.trbField
            End Get
            Set
                ' A simple assignment. The element keeps its place in the XML by name and not by
                ' value, so setting it never affects the other elements.
                Me.trbField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property manga() As String
            Get
                ' Returns the field as it was last set, either by the caller or by the serializer
                ' while it read a reply.
                Return Me.mangaField
            End Get
            Set
                ' Stores manga without conversion. Assigning String.Empty sends an empty element,
                ' while assigning Nothing sends a nil one; the service receives these as two
                ' different things.
                Me.mangaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property puntal() As String
            Get
                ' Returns the stored text. Numeric checks on puntal have to happen in calling
                ' code.
                Return Me.puntalField
            End Get
            Set
                ' Accepts Nothing. That becomes xsi:nil on the wire and not an omitted element,
                ' because of the IsNullable setting above.
                Me.puntalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property num_serie() As String
            Get
                ' Returns num_serie as text. Any lookup by this value should compare strings,
                ' since nothing here converts it.
                Return Me.num_serieField
            End Get
            Set
                ' Stores the value. Nothing on this object changes when num_serie changes; no
                ' other member derives from it.
                Me.num_serieField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property numeral() As String
            Get
                ' Returns numeral exactly as received. A sort on this value alone orders it as
                ' text, not by number.
                Return Me.numeralField
            End Get
            Set
                ' Stores the given text. A leading or trailing space is kept and sent back to the
                ' service.
                Me.numeralField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trn() As String
            Get
                ' Returns trn unchanged, as text.
                Return Me.trnField
            End Get
            Set
                ' Stores trn with no check against trb or any other field of the record.
                Me.trnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property mmsi() As String
            Get
                ' Returns mmsi as text, so a comparison with a numeric identifier needs an
                ' explicit conversion by the caller.
                Return Me.mmsiField
            End Get
            Set
                ' Stores the value as given. Leading zeros and the string's length are kept
                ' exactly.
                Me.mmsiField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class AreasAlmacen
        
        ''' <summary>
        ''' A warehouse area record. It follows the same rules as Buques: only String members, XML
        ''' names equal to the property names, and Nothing sent as a nil element.
        ''' </summary>
        Private almacenField As String
        
        ''' <summary>
        ''' Holds area_alm. The class treats almacen and area_alm as separate strings and does not
        ''' check that they belong together.
        ''' </summary>
        Private area_almField As String
        
        ''' <summary>
        ''' Holds desc_area_alm. It is free text, and nothing here changes when area_alm changes.
        ''' </summary>
        Private desc_area_almField As String
        
        ''' <summary>
        ''' paga_almacenaje and deposito_autos are Strings, not Boolean. Their values arrive as the
        ''' service's own text and must be compared as text; no conversion happens here.
        ''' </summary>
        Private paga_almacenajeField As String
        
        ''' <summary>
        ''' Holds deposito_autos. Like paga_almacenaje it is text, so a value with different case or
        ''' spacing from the one the service uses will not match a string comparison.
        ''' </summary>
        Private deposito_autosField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property almacen() As String
            Get
                ' Returns almacen as it is stored, or Nothing if it was never set or arrived as
                ' nil.
                Return Me.almacenField
            End Get
            Set
                ' Stores almacen without validation. The element name on the wire comes from the
                ' property name.
                Me.almacenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property area_alm() As String
            Get
                ' Returns area_alm as text.
                Return Me.area_almField
            End Get
            Set
                ' Stores area_alm unchanged. Renaming this property would rename its XML element
                ' and break the exchange with the service.
                Me.area_almField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property desc_area_alm() As String
            Get
                ' Returns the description text as it is stored.
                Return Me.desc_area_almField
            End Get
            Set
                ' Stores the description. Reserved XML characters in it are escaped when it is
                ' written and restored when it is read back.
                Me.desc_area_almField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paga_almacenaje() As String
            Get
                ' Returns the service's raw flag text. To branch on it, compare it with the exact
                ' text the service uses; casting it to Boolean throws on any text that is not a
                ' Boolean literal.
                Return Me.paga_almacenajeField
            End Get
            Set
                ' Stores the flag text unchanged. Nothing here limits it to two values.
                Me.paga_almacenajeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property deposito_autos() As String
            Get
                ' Returns deposito_autos as text, or Nothing when the reply marked it nil.
                Return Me.deposito_autosField
            End Get
            Set
                ' Stores the value as given, with no conversion to or from Boolean.
                Me.deposito_autosField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://wsclases")>  _
    Partial Public Class Areas
        
        ''' <summary>
        ''' Unlike Buques and AreasAlmacen, these properties carry no IsNullable setting. A Nothing
        ''' value is left out of the XML instead of being sent as nil. On reading, a missing element
        ''' also leaves the property Nothing, so the client sees the same value either way, but the
        ''' service receives a different document.
        ''' </summary>
        Private areaField As String
        
        ''' <summary>
        ''' Holds desc_area. With no IsNullable on its property, a Nothing value here leaves the
        ''' desc_area element out of any XML this object is written into.
        ''' </summary>
        Private desc_areaField As String
        
        '''<remarks/>
        Public Property area() As String
            Get
                ' There is no XmlElement attribute, so the element name still comes from the
                ' property name, area. The attribute only changes how Nothing is written.
                Return Me.areaField
            End Get
            Set
                ' Stores area. If it is Nothing, the serializer omits the area element rather than
                ' writing a nil marker.
                Me.areaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property desc_area() As String
            Get
                ' Returns desc_area, which is Nothing both when the element was missing and when
                ' the property was never set.
                Return Me.desc_areaField
            End Get
            Set
                ' Stores the text unchanged. An empty string is still written as an empty element;
                ' only Nothing is omitted.
                Me.desc_areaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AgenteAduanalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array passed in by the proxy is kept as is, not copied. Only element 0 is ever read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can build these arguments.
        ''' exception, cancelled and userState go to AsyncCompletedEventArgs, which exposes them as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The call to MyBase.New has to be the first statement. It stores the error, the
            ' cancel flag and the state that Result later checks through
            ' RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' Me. is required here because the parameter has the same name as the field and hides
            ' it. A bare results = results would assign the parameter to itself, leave the field
            ' Nothing, and make Result throw NullReferenceException.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AgenteAduanal()
            Get
                ' This call comes first, so a failed or cancelled call throws its own condition
                ' rather than whatever reading results would do. If Error is set it throws a
                ' TargetInvocationException with Error as the inner exception. If the call was
                ' cancelled it throws an InvalidOperationException. Handlers should therefore test
                ' e.Error and e.Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' CType returns the stored reference, so every read gives the same array, and
                ' changes made by one handler are seen by the others. A Nothing element gives
                ' Nothing, not an empty array. A results array that is Nothing or empty makes the
                ' index throw, and an element of another type makes the cast throw
                ' InvalidCastException.
                Return CType(Me.results(0),AgenteAduanal())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AreasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This class, and every CompletedEventArgs class after it, works exactly like
        ''' AgenteAduanalCompletedEventArgs. Result throws on error or cancel, then returns element
        ''' 0 cast to its array type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, as above, so only this assembly can build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState comes back unchanged through UserState, so a handler can match this event
            ' to the call that passed that state.
            MyBase.New(exception, cancelled, userState)
            ' Me.results refers to the field; without Me. the parameter would hide it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Areas()
            Get
                ' Throws before any indexing when the call failed or was cancelled, so the cast
                ' below is only reached when the call completed.
                Me.RaiseExceptionIfNecessary
                ' An empty list in the reply and a nil reply arrive differently: the first as an
                ' Areas() of length 0, the second as Nothing. A loop over Result must handle both.
                Return CType(Me.results(0),Areas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Areas_AlmacenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The event name uses Areas_Almacen, but the element type is AreasAlmacen, the class
        ''' declared above.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same shape as the other constructors. The results array belongs to whoever built it and
        ''' is not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class, which exposes it through Error and Cancelled.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference. Element 0 is the only slot Result reads.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AreasAlmacen()
            Get
                ' Runs on every read. Reading Result twice after a failure throws twice, and each
                ' time the original error is the InnerException of a TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' The cast also succeeds when element 0 is an array of a class derived from
                ' AreasAlmacen, because an array of a reference type converts to an array of its
                ' base type.
                Return CType(Me.results(0),AreasAlmacen())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BuquesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result yields Buques(), the vessel records declared above. When the reply is nil this is
        ''' Nothing, so check for it before looping.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built once per completed call, with the reply stored as element 0 of results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class. Cancelled set to True makes Result throw
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed because the parameter hides the field.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Buques()
            Get
                ' Checks Error and Cancelled before the index below is touched.
                Me.RaiseExceptionIfNecessary
                ' Each read returns the same Buques() array, so sorting it in place changes what
                ' later reads of Result see.
                Return CType(Me.results(0),Buques())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BuquesOperacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' BuquesOperacion yields BuqueOperaciones(), a different type from Buques(). The two
        ''' results cannot be used in place of each other.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four arguments as every other constructor in this namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands error, cancel flag and state to AsyncCompletedEventArgs.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array as it was passed in.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BuqueOperaciones()
            Get
                ' A failed call throws here, so a handler that reads Result without first checking
                ' e.Error ends in an exception.
                Me.RaiseExceptionIfNecessary
                ' The cast needs element 0 to be a BuqueOperaciones() or Nothing. An array of
                ' Buques would throw InvalidCastException here.
                Return CType(Me.results(0),BuqueOperaciones())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Conceptos_MovCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The event name is Conceptos_Mov, but the element type is ConceptosMov, with no
        ''' underscore.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; its argument order matches the base class with results put first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState for
            ' RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference, which Result indexes at 0.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ConceptosMov()
            Get
                ' Stops here with an exception on error or cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as ConceptosMov(), and Nothing when the reply was nil.
                Return CType(Me.results(0),ConceptosMov())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ConductoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The name is plural but the element type is singular: Conductores yields Conductor().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern; results holds the reply in slot 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Without Me., the parameter would shadow the field and the field would stay Nothing.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Conductor()
            Get
                ' Reading Result in a Catch block still throws, because this check runs again on
                ' every read.
                Me.RaiseExceptionIfNecessary
                ' Gives a Conductor() built from the reply, or Nothing for a nil reply.
                Return CType(Me.results(0),Conductor())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DemorasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the completed call's output. As in the classes above, Result reads only element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly can create these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome for the checks done by Result.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference as it was passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Demoras()
            Get
                ' Throws TargetInvocationException when Error is set, or InvalidOperationException
                ' when the call was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the Demoras() in element 0. An element of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),Demoras())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DispMuellesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' DispMuelles yields MuellesDisponibles(), not Muelle(). It is a separate type from the
        ''' result of MuellesCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor as the classes above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array that Result indexes.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As MuellesDisponibles()
            Get
                ' Checks for failure or cancel before returning anything.
                Me.RaiseExceptionIfNecessary
                ' Returns MuellesDisponibles(). Assigning this result to a Muelle() variable will
                ' not compile, because the two element types are unrelated.
                Return CType(Me.results(0),MuellesDisponibles())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EmbalajeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the output of the Embalaje call, with the reply at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; it takes the same four arguments as every other constructor here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores error, cancel flag and state.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the passed array without copying it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Embalaje()
            Get
                ' Throws first if the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Returns Embalaje(), or Nothing when the reply was nil.
                Return CType(Me.results(0),Embalaje())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EmpresasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Empresas call output, read only at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern as above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to AsyncCompletedEventArgs.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference that Result later reads.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Empresas()
            Get
                ' Reading Result after a timeout or fault throws here instead of returning
                ' Nothing.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored Empresas() itself, so changes made to its elements are seen
                ' by any later read.
                Return CType(Me.results(0),Empresas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EquipoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Equipo call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor taking results, error, cancel flag and state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Me. selects the field over the parameter of the same name.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Equipo()
            Get
                ' Raises the stored failure, if there is one, before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns Equipo(), cast from element 0.
                Return CType(Me.results(0),Equipo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EstadosDocCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the EstadosDoc call output; its element type is EstadoDoc.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As EstadoDoc()
            Get
                ' Throws on error or cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns EstadoDoc(), or Nothing for a nil reply.
                Return CType(Me.results(0),EstadoDoc())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ImosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Imos yields Imo(). ImosDivision, next, yields the separate type ImoDivision().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, as in the other result classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Stores the results array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Imo()
            Get
                ' Checks Error and Cancelled before returning.
                Me.RaiseExceptionIfNecessary
                ' Returns Imo(). Element 0 must be an Imo() or Nothing, or the cast throws.
                Return CType(Me.results(0),Imo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ImosDivisionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the ImosDivision output, read at index 0 as ImoDivision().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps error, cancel flag and state.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference as it was passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ImoDivision()
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' An Imo() in element 0 would fail this cast, because ImoDivision() is a separate
                ' type.
                Return CType(Me.results(0),ImoDivision())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ManiobristasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Maniobristas call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the usual four arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            ' Me. keeps the parameter from hiding the field.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Maniobristas()
            Get
                ' Runs the failure check on every read.
                Me.RaiseExceptionIfNecessary
                ' Returns Maniobristas() from element 0.
                Return CType(Me.results(0),Maniobristas())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MarcaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Marca call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Marca()
            Get
                ' Throws on error or cancel before indexing.
                Me.RaiseExceptionIfNecessary
                ' Returns Marca(), or Nothing when the reply was nil.
                Return CType(Me.results(0),Marca())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ModeloCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Modelo call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, as above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Keeps results without copying it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Modelo()
            Get
                ' Checks for failure first.
                Me.RaiseExceptionIfNecessary
                ' Returns Modelo() from element 0.
                Return CType(Me.results(0),Modelo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class MuellesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Muelles yields Muelle(). Compare DispMuelles above, which yields MuellesDisponibles().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern as the other result classes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference that Result reads.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Muelle()
            Get
                ' Throws if the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Returns Muelle(). It is not interchangeable with the MuellesDisponibles() that
                ' DispMuelles returns.
                Return CType(Me.results(0),Muelle())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class NavierasCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Navieras call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the usual arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Navieras()
            Get
                ' Checks Error and Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns Navieras(), or Nothing for a nil reply.
                Return CType(Me.results(0),Navieras())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PaisesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Paises call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Paises()
            Get
                ' Throws on error or cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns Paises() from element 0.
                Return CType(Me.results(0),Paises())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PilotosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The name is plural but the element type is singular: Pilotos yields Piloto().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, as in the classes above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Stores results for Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Piloto()
            Get
                ' Runs the failure check first.
                Me.RaiseExceptionIfNecessary
                ' Returns Piloto(), or Nothing for a nil reply.
                Return CType(Me.results(0),Piloto())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ProductosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Productos call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array as it was passed.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Productos()
            Get
                ' Throws before the cast when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns Productos() from element 0.
                Return CType(Me.results(0),Productos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class PuertosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Puertos call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the usual arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Puertos()
            Get
                ' Checks Error and Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns Puertos(), or Nothing for a nil reply.
                Return CType(Me.results(0),Puertos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RecintosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Recintos call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Recintos()
            Get
                ' Throws on error or cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns Recintos() from element 0.
                Return CType(Me.results(0),Recintos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RegimenesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The name is plural but the element type is singular: Regimenes yields Regimen().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, as above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the results reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Regimen()
            Get
                ' Checks for failure before returning.
                Me.RaiseExceptionIfNecessary
                ' Returns Regimen(), or Nothing for a nil reply.
                Return CType(Me.results(0),Regimen())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RemolcadoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The name is plural but the element type is singular: Remolcadores yields Remolcador().
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Remolcador()
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns Remolcador() from element 0.
                Return CType(Me.results(0),Remolcador())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RolesEmpresaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' RolesEmpresa and RolesUsuario both yield Rol(), so one handler can process either
        ''' result. The event that fired is the only sign of which lookup produced the roles.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the usual four arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Rol()
            Get
                ' Runs the failure check on every read.
                Me.RaiseExceptionIfNecessary
                ' Returns Rol(). The same type comes from RolesUsuario, so the value alone does
                ' not show which call produced it.
                Return CType(Me.results(0),Rol())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class RolesUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This result has the same Rol() element type as RolesEmpresaCompletedEventArgs above.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern as RolesEmpresaCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Rol()
            Get
                ' Throws on error or cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns Rol(), or Nothing for a nil reply.
                Return CType(Me.results(0),Rol())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SucesosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Sucesos call output.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, as above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Sucesos()
            Get
                ' Checks Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Returns Sucesos() from element 0.
                Return CType(Me.results(0),Sucesos())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Tipo_AriculosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The class name is spelled Tipo_Ariculos, while its element type is TipoArticulo. Code
        ''' that refers to the event must use that spelling.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TipoArticulo()
            Get
                ' Throws if the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Returns TipoArticulo(), or Nothing for a nil reply.
                Return CType(Me.results(0),TipoArticulo())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Tipo_DocumentosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Tipo_Documentos yields TipoDocumento(), with no underscore and a singular name.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the usual arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TipoDocumento()
            Get
                ' Throws on error or cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns TipoDocumento() from element 0.
                Return CType(Me.results(0),TipoDocumento())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Tipos_CargaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Tipos_Carga yields TipoCarga(), with no underscore and a singular name.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TipoCarga()
            Get
                ' Checks for failure before the cast.
                Me.RaiseExceptionIfNecessary
                ' Returns TipoCarga(), or Nothing for a nil reply.
                Return CType(Me.results(0),TipoCarga())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Tipos_ContenedorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Tipos_Contenedor yields TipoContenedor(), with no underscore and a singular name.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, as above.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TipoContenedor()
            Get
                ' Throws on error or cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns TipoContenedor() from element 0.
                Return CType(Me.results(0),TipoContenedor())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Tipos_MovCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The event name is Tipos_Mov, but the element type is TiposMov, with no underscore.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As TiposMov()
            Get
                ' Checks Error and Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns TiposMov(), or Nothing for a nil reply.
                Return CType(Me.results(0),TiposMov())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransportesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Transportes yields Transportes(), one of the few cases where the event and element names
        ''' match.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor with the usual four arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome in the base class.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference that Result reads.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Transportes()
            Get
                ' Throws first if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns Transportes() from element 0. An element of any other type makes the
                ' cast throw InvalidCastException.
                Return CType(Me.results(0),Transportes())
            End Get
        End Property
    End Class
    
End Namespace
