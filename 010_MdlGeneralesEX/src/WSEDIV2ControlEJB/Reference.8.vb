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
    ''' One vessel operation header with its detail lists, written and read by XmlSerializer under
    ''' the namespace in XmlTypeAttribute. Element names and that namespace are the contract with
    ''' the service. XmlSerializer skips elements it does not know by default, so a change on only
    ''' one side leaves the unmatched values as Nothing instead of raising an error. This is
    ''' generated code, so edits here are lost when the web reference is regenerated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsEncoper
        
        ''' <summary>
        ''' Nullable(Of Long) makes both an absent element and an xsi:nil element read as Nothing
        ''' rather than 0. Callers therefore cannot tell "not sent" from "sent empty" for ids such
        ''' as muelle, naviera, maniobrista, vid and idencabezado.
        ''' </summary>
        Private ptdaBuqMuelleField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' nommaniobrista is a separate element from the maniobrista id. Nothing in this class
        ''' keeps the two in step, so setting one leaves the other unchanged, and either can arrive
        ''' without the other.
        ''' </summary>
        Private nommaniobristaField As String
        
        ''' <summary>
        ''' Like every array field in this class, this one starts as Nothing on a new instance, not
        ''' as an empty array. The class never allocates it itself.
        ''' </summary>
        Private detopergralField() As ClsDetopergral
        
        ''' <summary>
        ''' No range check is made anywhere in this type. Any Long, including 0 or a negative
        ''' number, is stored and sent unchanged.
        ''' </summary>
        Private maniobristaField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' nommuelle pairs with muelle the way nommaniobrista pairs with maniobrista. The name is
        ''' not derived from the id here.
        ''' </summary>
        Private nommuelleField As String
        
        Private muelleField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' Because these are kept as text, an empty or malformed value round-trips without any
        ''' error from this class.
        ''' </summary>
        Private dfcreacionField As String
        
        Private nombuqueField As String
        
        Private inicioopField As String
        
        ''' <summary>
        ''' naviera and nomnaviera travel as independent elements. A reply can fill one and leave
        ''' the other Nothing.
        ''' </summary>
        Private navieraField As System.Nullable(Of Long)
        
        Private finopField As String
        
        Private nomnavieraField As String
        
        ''' <summary>
        ''' cprocesado, trafico and estado accept any string. No set of allowed values is enforced
        ''' by this class.
        ''' </summary>
        Private cprocesadoField As String
        
        Private detopertiemposField() As ClsDetopertiempos
        
        Private detvehiculosField() As ClsDetvehiculos
        
        ''' <summary>
        ''' idencabezado starts as Nothing on a freshly built object. With IsNullable on its
        ''' element, serializing an untouched header therefore writes a nil idencabezado rather than
        ''' omitting it or writing 0.
        ''' </summary>
        Private idencabezadoField As System.Nullable(Of Long)
        
        Private detopercontField() As ClsDetopercont
        
        Private traficoField As String
        
        ''' <summary>
        ''' vid behaves like the other Nullable(Of Long) ids: an unset value is written as a nil
        ''' element, and a nil or missing element reads back as Nothing.
        ''' </summary>
        Private vidField As System.Nullable(Of Long)
        
        Private estadoField As String
        
        ''' <summary>
        ''' With IsNullable:=True, a Nothing value is still written, as an element marked xsi:nil,
        ''' rather than left out. No name is given in the attribute, so the element name is the
        ''' property name. Renaming this property, or any other unnamed one here, changes what goes
        ''' on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ptdaBuqMuelle() As System.Nullable(Of Long)
            Get
                ' Nullable(Of Long) is a value type, so the caller receives its own copy and
                ' cannot change the field through the returned value.
                Return Me.ptdaBuqMuelleField
            End Get
            Set
                ' Assignment runs no check. Whatever is set, including Nothing, is exactly what
                ' the serializer writes later.
                Me.ptdaBuqMuelleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' For strings with IsNullable, Nothing is written as an xsi:nil element, while an empty
        ''' string is written as an empty element. The service can therefore tell the two apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nommaniobrista() As String
            Get
                Return Me.nommaniobristaField
            End Get
            Set
                Me.nommaniobristaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A named XmlElementAttribute on an array writes each item as its own detopergral element
        ''' directly under the header, with no wrapping list element. Because the name is explicit,
        ''' renaming the property keeps the wire name. A Nothing item inside the array is written as
        ''' a nil element, not dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("detopergral", IsNullable:=true)>  _
        Public Property detopergral() As ClsDetopergral()
            Get
                ' The stored array itself is returned, not a copy. Changing its items through this
                ' getter changes what this header will serialize.
                Return Me.detopergralField
            End Get
            Set
                ' The caller's array reference is kept as is. Later edits the caller makes to that
                ' same array show up in this object too.
                Me.detopergralField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property maniobrista() As System.Nullable(Of Long)
            Get
                ' Reads back whatever was set or deserialized. Nothing means the element was
                ' missing or nil, and the getter does not substitute a default.
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nommuelle() As String
            Get
                Return Me.nommuelleField
            End Get
            Set
                Me.nommuelleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As System.Nullable(Of Long)
            Get
                ' A caller needing a number must test HasValue first. Reading Value on an empty
                ' Nullable throws InvalidOperationException.
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' dfcreacion, inicioop and finop travel as plain strings. Nothing here parses or checks
        ''' their format, so any date arithmetic or ordering has to parse them first and cope with
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dfcreacion() As String
            Get
                ' The text is returned exactly as stored, with no trimming, parsing or
                ' normalising.
                Return Me.dfcreacionField
            End Get
            Set
                Me.dfcreacionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombuque() As String
            Get
                ' nombuque is free text and is not tied to any of the numeric ids in this class.
                Return Me.nombuqueField
            End Get
            Set
                Me.nombuqueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property inicioop() As String
            Get
                Return Me.inicioopField
            End Get
            Set
                Me.inicioopField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As System.Nullable(Of Long)
            Get
                ' As with the other ids, Nothing here means the value was unset or nil, never 0.
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property finop() As String
            Get
                Return Me.finopField
            End Get
            Set
                Me.finopField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nomnaviera() As String
            Get
                Return Me.nomnavieraField
            End Get
            Set
                Me.nomnavieraField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cprocesado() As String
            Get
                ' The returned string is whatever the service put in the element. Its meaning is
                ' not interpreted in this class.
                Return Me.cprocesadoField
            End Get
            Set
                Me.cprocesadoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' detopertiempos, detvehiculos and detopercont follow the same rules as detopergral:
        ''' unwrapped repeated elements, and a Nothing array or Nothing item must be expected when
        ''' reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("detopertiempos", IsNullable:=true)>  _
        Public Property detopertiempos() As ClsDetopertiempos()
            Get
                ' Returns the array reference itself. Its items are ClsDetopertiempos objects, and
                ' any of them may be Nothing.
                Return Me.detopertiemposField
            End Get
            Set
                Me.detopertiemposField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("detvehiculos", IsNullable:=true)>  _
        Public Property detvehiculos() As ClsDetvehiculos()
            Get
                ' Returns the array reference directly, so sorting or replacing items in it
                ' changes this header's content.
                Return Me.detvehiculosField
            End Get
            Set
                Me.detvehiculosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property idencabezado() As System.Nullable(Of Long)
            Get
                ' idencabezado is only a carried value here. Nothing in this class checks it
                ' against the ids of the detail arrays.
                Return Me.idencabezadoField
            End Get
            Set
                Me.idencabezadoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("detopercont", IsNullable:=true)>  _
        Public Property detopercont() As ClsDetopercont()
            Get
                ' detopercont follows the same unwrapped, repeated-element layout as the other
                ' detail lists, so an empty list produces no detopercont elements at all.
                Return Me.detopercontField
            End Get
            Set
                Me.detopercontField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                ' Returned as stored. Comparisons against this value elsewhere are not made
                ' case-insensitive by anything in this class.
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As System.Nullable(Of Long)
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estado() As String
            Get
                ' estado is plain text. Any state logic has to be applied by the caller.
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a permission id with a user id exactly as the service sends them. Both are text, not
    ''' numbers, and either may be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ediejbcontrol/")>  _
    Public Class ClsUsuarioRol
        
        ''' <summary>
        ''' The permission id is kept as a string, so characters such as leading zeros or spaces are
        ''' preserved exactly. Comparing it with a numeric id needs an explicit conversion.
        ''' </summary>
        Private nidpermisosField As String
        
        ''' <summary>
        ''' Like nidpermisos, this field starts as Nothing and is written as a nil element if never
        ''' set.
        ''' </summary>
        Private nidusuariosField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidpermisos() As String
            Get
                ' Returns the stored text with no conversion to a number.
                Return Me.nidpermisosField
            End Get
            Set
                ' The setter accepts any text, including an empty string, which serializes
                ' differently from Nothing.
                Me.nidpermisosField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidusuarios() As String
            Get
                ' The user id is returned as received. Nothing in this class validates that it
                ' refers to an existing user.
                Return Me.nidusuariosField
            End Get
            Set
                Me.nidusuariosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous AduanaMultipleConsulta call. The constructor is Friend,
    ''' so only code in this assembly can build it. The service's return value is expected in
    ''' results(0).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AduanaMultipleConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array reference passed to the constructor, not a copy. Result indexes into it
        ''' on every read, so nothing is cached between reads.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState go to the base class, which exposes them as Error,
        ''' Cancelled and UserState. A handler can use UserState to match this completion to the
        ''' call that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New has to be the first statement of a VB constructor, so the base state is
            ' set before results is stored.
            MyBase.New(exception, cancelled, userState)
            ' Only the first element of results is ever exposed through Result. Any further
            ' elements are kept but never read.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading this property on a failed or cancelled completion throws instead of returning a
        ''' value, because of the guard inside the getter.
        ''' </summary>
        Public ReadOnly Property Result() As ClsDocumento
            Get
                ' This call must stay before the index. If the call was cancelled it throws
                ' InvalidOperationException, and if Error is set it throws a
                ' TargetInvocationException wrapping that error, so results is never touched in
                ' those cases. Handlers should check Cancelled and Error before reading Result.
                Me.RaiseExceptionIfNecessary
                ' A nil response comes back as Nothing. An object of another type raises
                ' InvalidCastException here, not at the call site.
                Return CType(Me.results(0),ClsDocumento)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for the asynchronous AduanaMultipleDocumento call. It is built like the
    ''' other completion classes here, but Result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AduanaMultipleDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply values in the order the proxy supplied them. Only index 0 matters to
        ''' Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array length is never checked. An empty array makes Result throw
        ''' IndexOutOfRangeException after the guard passes, and a Nothing array makes it throw
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is stored as is, so the constructor's caller and this object share the
            ' same array.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The reply text is passed through as sent. Nothing here interprets it, and Nothing is
        ''' possible.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' The guard runs first, so on a cancelled or failed call the getter throws and
                ' never reaches the index.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String uses the VB runtime conversion. A non-string value
                ' would be turned into its text rather than rejected, and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for AvisoArriboConsulta. Result is a single ClsAvisoArribo object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AvisoArriboConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the proxy's array by reference, with no copy or validation.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsAvisoArribo
            Get
                Me.RaiseExceptionIfNecessary
                ' A nil reply gives Nothing here. Handlers must test Result before using its
                ' members, or a NullReferenceException follows.
                Return CType(Me.results(0),ClsAvisoArribo)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for AvisoArriboDocumento. Result is the reply text, with the same Nothing
    ''' handling as the other String results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AvisoArriboDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The string comes back untouched. Any status encoded in it has to be parsed by
                ' the caller.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for DocumentoConsulta. It returns the same ClsDocumento type as
    ''' AduanaMultipleConsulta, so a handler for that type can serve both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DocumentoConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read of Result runs the guard again, so repeated reads on a failed call throw every
        ''' time.
        ''' </summary>
        Public ReadOnly Property Result() As ClsDocumento
            Get
                Me.RaiseExceptionIfNecessary
                ' Reference conversion to ClsDocumento: Nothing passes through, and any other
                ' class fails with InvalidCastException.
                Return CType(Me.results(0),ClsDocumento)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for EstadisticaBuqMuelles. Result is a single BuqMuelles object, not an
    ''' array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstadisticaBuqMuellesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BuqMuelles
            Get
                Me.RaiseExceptionIfNecessary
                ' A missing reply object surfaces as Nothing, not as an empty BuqMuelles.
                Return CType(Me.results(0),BuqMuelles)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for EstadisticaConsulta. Result is an array of the ClsEncoper headers
    ''' defined at the top of this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EstadisticaConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each element is a ClsEncoper whose detail arrays may themselves be Nothing, so null
        ''' checks are needed at both levels when walking the result.
        ''' </summary>
        Public ReadOnly Property Result() As ClsEncoper()
            Get
                Me.RaiseExceptionIfNecessary
                ' A reply with no headers may surface as Nothing or as an empty array; this getter
                ' does not turn Nothing into an empty array. Check for Nothing before looping over
                ' it.
                Return CType(Me.results(0),ClsEncoper())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for FormatoUnicoConsulta, carrying one ClsFormatoUnico.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FormatoUnicoConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsFormatoUnico
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a nil reply and throws InvalidCastException if the stored
                ' object is of another class.
                Return CType(Me.results(0),ClsFormatoUnico)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for FormatoUnicoDocumento, whose Result is reply text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FormatoUnicoDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for FormatoUnicoPersonalAcceso. Result is one ClsEmpresaPersonalAcceso,
    ''' while ObtienePersonalAcceso below returns an array of PersonalAcceso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FormatoUnicoPersonalAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsEmpresaPersonalAcceso
            Get
                Me.RaiseExceptionIfNecessary
                ' A single object, possibly Nothing, is returned. It is never wrapped in an array.
                Return CType(Me.results(0),ClsEmpresaPersonalAcceso)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for IncidenciaEscaneoDocumento, with the reply as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IncidenciaEscaneoDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ObtieneAnexos. Result is raw bytes rather than a typed object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneAnexosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Every read returns the same array reference held in results(0). Writing into the
        ''' returned bytes changes what later reads of Result see.
        ''' </summary>
        Public ReadOnly Property Result() As Byte()
            Get
                Me.RaiseExceptionIfNecessary
                ' The attachment content arrives as a single byte array. A nil response gives
                ' Nothing, not a zero-length array, so test for Nothing before reading Length.
                Return CType(Me.results(0),Byte())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ObtieneDocumentos. Result is an array of ClsDocumentoConsulta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneDocumentosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsDocumentoConsulta()
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the other array results, Nothing must be handled separately from an
                ' empty array. Items inside the array may also be Nothing.
                Return CType(Me.results(0),ClsDocumentoConsulta())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ObtieneFlujodocumentoBuscaNiddocumento_empresa_rol. Result is an array
    ''' of Flujodocumento.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Flujodocumento()
            Get
                Me.RaiseExceptionIfNecessary
                ' An absent list gives Nothing rather than an empty array, so loops must check for
                ' Nothing first.
                Return CType(Me.results(0),Flujodocumento())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for ObtienePersonalAcceso. Result is an array of PersonalAcceso, unlike the
    ''' single object from FormatoUnicoPersonalAcceso.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ObtienePersonalAccesoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As PersonalAcceso()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array and any of its items may be Nothing, so test both before use.
                Return CType(Me.results(0),PersonalAcceso())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for OperacionBorraMovimientosPlaneados. Result is a String reply, not a
    ''' count or a flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OperacionBorraMovimientosPlaneadosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned text is not interpreted here. Success or failure has to be read
                ' from its content by the caller.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for OperacionObtieneContenedores. Result is an array of
    ''' ClsDesgloseContenedores.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OperacionObtieneContenedoresCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsDesgloseContenedores()
            Get
                Me.RaiseExceptionIfNecessary
                ' Same Nothing-versus-empty rule as the other array results. Check for Nothing
                ' before reading Length.
                Return CType(Me.results(0),ClsDesgloseContenedores())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for OperacionObtieneMovimientosPlaneadosMaximaPartida. Its Result is a plain
    ''' Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OperacionObtieneMovimientosPlaneadosMaximaPartidaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The only result here typed as a plain Integer, so it can never carry Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' CType from Object to Integer uses the VB runtime conversion. A boxed string is
                ' parsed, and text that is not a number raises InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' CType of Nothing to Integer yields 0. A reply without a value therefore reads as
                ' 0 and cannot be told apart from a real 0. Planeacion_Integracion's Result, by
                ' contrast, keeps Nothing.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for OperacionObtieneNombreAlmacen, whose Result is the name as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OperacionObtieneNombreAlmacenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for OperacionObtieneNombreRecinto. It has the same shape as the almacen
    ''' class above but belongs to a separate call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OperacionObtieneNombreRecintoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for PlaneacionConsulta, carrying one ClsPlaneacion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaneacionConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsPlaneacion
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing passes through for a nil reply. Handlers must check it before reading
                ' members.
                Return CType(Me.results(0),ClsPlaneacion)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for PlaneacionDocumento, with a String result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PlaneacionDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Planeacion_Integracion. It is the only class here whose Result is a
    ''' nullable Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Planeacion_IntegracionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Three outcomes are possible: True, False, or no value. Example: a reply without a value
        ''' gives Result.HasValue = False rather than False.
        ''' </summary>
        Public ReadOnly Property Result() As System.Nullable(Of Boolean)
            Get
                Me.RaiseExceptionIfNecessary
                ' The value is read once into a local, so the Nothing test and the cast below look
                ' at the same object.
                Dim resultValue As Object = Me.results(0)
                ' Nothing is passed through as an empty Nullable instead of being cast to Boolean,
                ' which would turn a missing value into False.
                If (resultValue Is Nothing) Then
                    ' CType(Nothing, Nullable(Of Boolean)) gives an instance with HasValue False,
                    ' so callers see "no answer" rather than False.
                    Return CType(Nothing,System.Nullable(Of Boolean))
                Else
                    ' A boxed Boolean becomes a Nullable with a value. For example, a boxed True
                    ' gives HasValue True and Value True.
                    Return CType(resultValue,System.Nullable(Of Boolean))
                End If
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Planeacion_Valida. It is distinct from Planeacion_Validacion below,
    ''' although both return a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Planeacion_ValidaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for Planeacion_Validacion. Despite its name being close to
    ''' Planeacion_Valida, it is a separate class for a separate call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Planeacion_ValidacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SolInfraConsulta. Result is an array of ClsSolInfraRespuesta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolInfraConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' SolInfraConsulta returns an array of ClsSolInfraRespuesta, while SolInfraConsultaEdiV2
        ''' below returns a single one. Code switching between the two calls must also switch how it
        ''' reads Result.
        ''' </summary>
        Public ReadOnly Property Result() As ClsSolInfraRespuesta()
            Get
                Me.RaiseExceptionIfNecessary
                ' The array may be Nothing, and any item may be Nothing as well.
                Return CType(Me.results(0),ClsSolInfraRespuesta())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SolInfraConsultaEdiV2. Result is one ClsSolInfraRespuesta, not an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolInfraConsultaEdiV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsSolInfraRespuesta
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting to a single object means an array stored here would raise
                ' InvalidCastException rather than returning its first item.
                Return CType(Me.results(0),ClsSolInfraRespuesta)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SolInfraestructuraDocumento, with the reply as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolInfraestructuraDocumentoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for SolicitudMultipleConsulta. Result is one ClsSolMultiple.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SolicitudMultipleConsultaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClsSolMultiple
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a nil reply. Handlers must check it before reading
                ' ClsSolMultiple members.
                Return CType(Me.results(0),ClsSolMultiple)
            End Get
        End Property
    End Class
    
End Namespace
