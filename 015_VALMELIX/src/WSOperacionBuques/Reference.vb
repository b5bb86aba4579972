' Sends one vessel-operation record to a remote SOAP service in a single call and returns the
' service's string reply. The record is one header object, four detail arrays and a credentials
' object. The synchronous AddDataBuques blocks on Invoke. The asynchronous overloads go through
' InvokeAsync with one cached callback, which raises AddDataBuquesCompleted with an event-args
' wrapper whose Result rethrows any error. The constructor and the shadowed Url and
' UseDefaultCredentials properties share one flag, so default credentials that were switched on
' automatically for a localhost endpoint are switched off again when the URL moves elsewhere. The
' remaining classes are property bags serialized as XML elements in the service namespace.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSOperacionBuques
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="OperacionBuquesServiceSoapHttp", [Namespace]:="http://lorvotix.operacionbuques.business/")>  _
    Public Class OperacionBuquesServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Created lazily on the first asynchronous call and reused for later calls, so every
        ''' pending call on this instance reports back through the same
        ''' OnAddDataBuquesOperationCompleted.
        ''' </summary>
        Private AddDataBuquesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials are still the automatic choice the constructor made
        ''' for a localhost URL; any caller assignment to UseDefaultCredentials sets it to true, and
        ''' the Url setter then leaves the credentials alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor must run before Url is assigned, because the shadowed Url
            ' setter reads MyBase.Url.
            MyBase.New
            ' The endpoint comes from an application setting and is assigned through the shadowed
            ' setter below; at this point the base URL is not yet a localhost address, so the
            ' setter only stores the value.
            Me.Url = My.MySettings.Default.VALMELIX_WSOperacionBuques_OperacionBuquesServiceService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint is treated as if the caller had decided, so a later Url
                ' change never touches UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base property so that changing the endpoint can undo credentials that were
        ''' enabled only because the old endpoint was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' The base property is written directly so the explicit-choice flag stays
                    ' false.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored last, because the checks above must compare against the
                ' previous MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed only so that any assignment, True or False, marks the credential choice as
        ''' explicit.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From now on the Url setter keeps whatever credential setting the caller chose.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event AddDataBuquesCompleted As AddDataBuquesCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://lorvotix.operacionbuques.business/", ResponseNamespace:="http://lorvotix.operacionbuques.business/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDataBuques(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal HeaderAuth_1 As HeaderAuth, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal EncBuques_2 As EncBuques, <System.Xml.Serialization.XmlElementAttribute("arrayOfDetGral_3", IsNullable:=true)> ByVal arrayOfDetGral_3() As DetGral, <System.Xml.Serialization.XmlElementAttribute("arrayOfDetCont_4", IsNullable:=true)> ByVal arrayOfDetCont_4() As DetCont, <System.Xml.Serialization.XmlElementAttribute("arrayOfDetVehiculos_5", IsNullable:=true)> ByVal arrayOfDetVehiculos_5() As DetVehiculos, <System.Xml.Serialization.XmlElementAttribute("arrayOfDetTiempos_6", IsNullable:=true)> ByVal arrayOfDetTiempos_6() As DetTiempos) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Invoke finds the SOAP method by the name passed here, so the string must match this
            ' method's name. The array order must match the parameter order, because each array
            ' item is serialized as the parameter in the same position. Nothing for any argument
            ' goes on the wire as a nil element.
            Dim results() As Object = Me.Invoke("AddDataBuques", New Object() {HeaderAuth_1, EncBuques_2, arrayOfDetGral_3, arrayOfDetCont_4, arrayOfDetVehiculos_5, arrayOfDetTiempos_6})
            ' The reply holds a single element named return. Because it is nullable, the cast can
            ' yield Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddDataBuquesAsync(ByVal HeaderAuth_1 As HeaderAuth, ByVal EncBuques_2 As EncBuques, ByVal arrayOfDetGral_3() As DetGral, ByVal arrayOfDetCont_4() As DetCont, ByVal arrayOfDetVehiculos_5() As DetVehiculos, ByVal arrayOfDetTiempos_6() As DetTiempos)
            ' Passes Nothing as userState, so the completion event cannot tell this call apart
            ' from other pending calls started the same way.
            Me.AddDataBuquesAsync(HeaderAuth_1, EncBuques_2, arrayOfDetGral_3, arrayOfDetCont_4, arrayOfDetVehiculos_5, arrayOfDetTiempos_6, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddDataBuquesAsync(ByVal HeaderAuth_1 As HeaderAuth, ByVal EncBuques_2 As EncBuques, ByVal arrayOfDetGral_3() As DetGral, ByVal arrayOfDetCont_4() As DetCont, ByVal arrayOfDetVehiculos_5() As DetVehiculos, ByVal arrayOfDetTiempos_6() As DetTiempos, ByVal userState As Object)
            ' The delegate is built once and cached in the field, rather than allocating a new one
            ' on every call.
            If (Me.AddDataBuquesOperationCompleted Is Nothing) Then
                Me.AddDataBuquesOperationCompleted = AddressOf Me.OnAddDataBuquesOperationCompleted
            End If
            ' Returns at once. When the reply arrives or the call fails, the base class runs the
            ' cached callback on the context captured when the call was started, passing the
            ' userState back unchanged.
            Me.InvokeAsync("AddDataBuques", New Object() {HeaderAuth_1, EncBuques_2, arrayOfDetGral_3, arrayOfDetCont_4, arrayOfDetVehiculos_5, arrayOfDetTiempos_6}, Me.AddDataBuquesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the bridge between the base class's generic completion data and the typed
        ''' AddDataBuquesCompleted event.
        ''' </summary>
        Private Sub OnAddDataBuquesOperationCompleted(ByVal arg As Object)
            ' AddDataBuquesCompletedEvent is the backing delegate Visual Basic creates for the
            ' event. When no handler is attached, the result and any error are dropped silently.
            If (Not (Me.AddDataBuquesCompletedEvent) Is Nothing) Then
                ' The base class always hands InvokeCompletedEventArgs to this callback, so the
                ' direct cast matches what it receives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddDataBuquesCompleted(Me, New AddDataBuquesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call whose userState matches. Its completion event still fires,
            ' with Cancelled set, and reading Result then throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether the endpoint counts as a local development server. The constructor and
        ''' the Url setter use the answer to manage default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Is String.Empty compares references. A null URL returns False before the Uri
            ' constructor is reached.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes the Uri constructor throw, and the
            ' exception propagates out of the constructor or the Url setter that called this.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/")>  _
    Public Class HeaderAuth
        
        ''' <summary>
        ''' Sent as an ordinary element of the SOAP body, in the first parameter of AddDataBuques,
        ''' not in a SOAP header. It is the same object the username travels in.
        ''' </summary>
        Private passwordField As String
        
        Private usernameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/")>  _
    Public Class DetTiempos
        
        ''' <summary>
        ''' As in the other detail classes, every value is Nullable and marked IsNullable, so an
        ''' unset property is written as an element marked nil instead of being left out, and the
        ''' service receives every element in each record.
        ''' </summary>
        Private tiempoField As System.Nullable(Of Double)
        
        Private cvedemoraField As System.Nullable(Of Long)
        
        Private tiposucesoField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiempo() As System.Nullable(Of Double)
            Get
                Return Me.tiempoField
            End Get
            Set
                Me.tiempoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cvedemora() As System.Nullable(Of Long)
            Get
                Return Me.cvedemoraField
            End Get
            Set
                Me.cvedemoraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tiposuceso() As System.Nullable(Of Long)
            Get
                Return Me.tiposucesoField
            End Get
            Set
                Me.tiposucesoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/")>  _
    Public Class DetVehiculos
        
        ''' <summary>
        ''' The Long and Double fields are value types wrapped in Nullable, so an unset count or
        ''' weight stays distinct from zero when serialized.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        Private pesoField As System.Nullable(Of Double)
        
        Private cveequipoField As System.Nullable(Of Long)
        
        Private viaField As String
        
        Private cantidadeqField As System.Nullable(Of Long)
        
        Private modeloField As String
        
        Private marcaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadeq() As System.Nullable(Of Long)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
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
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/")>  _
    Public Class DetCont
        
        ''' <summary>
        ''' Shares the quantity, weight, equipment, via and equipment-count fields with the vehicle
        ''' and general detail classes, and adds capacity and a textual state.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        Private pesoField As System.Nullable(Of Double)
        
        Private capacidadField As System.Nullable(Of Long)
        
        Private estadoconteField As String
        
        Private cveequipoField As System.Nullable(Of Long)
        
        Private viaField As String
        
        Private cantidadeqField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property capacidad() As System.Nullable(Of Long)
            Get
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property estadoconte() As String
            Get
                Return Me.estadoconteField
            End Get
            Set
                Me.estadoconteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadeq() As System.Nullable(Of Long)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/")>  _
    Public Class DetGral
        
        ''' <summary>
        ''' Unlike the other two cargo detail classes, weight here is held in the toneladas field,
        ''' and the product and packaging fields are numeric keys.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)
        
        Private cveproductoField As System.Nullable(Of Long)
        
        Private cveequipoField As System.Nullable(Of Long)
        
        Private viaField As String
        
        Private cantidadeqField As System.Nullable(Of Long)
        
        Private toneladasField As System.Nullable(Of Double)
        
        Private embalajeField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveproducto() As System.Nullable(Of Long)
            Get
                Return Me.cveproductoField
            End Get
            Set
                Me.cveproductoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cantidadeq() As System.Nullable(Of Long)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property toneladas() As System.Nullable(Of Double)
            Get
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property embalaje() As System.Nullable(Of Long)
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/")>  _
    Public Class EncBuques
        
        ''' <summary>
        ''' The header object travels as the second parameter, one per call. It is paired with the
        ''' detail arrays only by being sent in the same request.
        ''' </summary>
        Private maniobristaField As System.Nullable(Of Long)
        
        Private muelleField As System.Nullable(Of Long)
        
        Private traficoField As String
        
        Private vidField As System.Nullable(Of Long)
        
        Private navieraField As System.Nullable(Of Long)
        
        ''' <summary>
        ''' The operation start and end values are plain strings, not dates, so their format is
        ''' whatever the caller writes. The serializer neither checks nor converts them.
        ''' </summary>
        Private finOpField As String
        
        Private transaccionField As String
        
        Private inicioOpField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property maniobrista() As System.Nullable(Of Long)
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property muelle() As System.Nullable(Of Long)
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property vid() As System.Nullable(Of Long)
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property naviera() As System.Nullable(Of Long)
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property finOp() As String
            Get
                Return Me.finOpField
            End Get
            Set
                Me.finOpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property transaccion() As String
            Get
                Return Me.transaccionField
            End Get
            Set
                Me.transaccionField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property inicioOp() As String
            Get
                Return Me.inicioOpField
            End Get
            Set
                Me.inicioOpField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AddDataBuquesCompletedEventHandler(ByVal sender As Object, ByVal e As AddDataBuquesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddDataBuquesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw reply array from the base class. Only its first item is read, by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the completion callback, can build these
        ''' arguments. Error and cancellation are passed to the base class, which makes Result
        ''' rethrow them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws the stored error wrapped in a TargetInvocationException if the call
                ' failed, or throws InvalidOperationException if it was cancelled. In those cases
                ' results(0) is never read.
                Me.RaiseExceptionIfNecessary
                ' Same cast as the synchronous call, so a nil reply comes back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
