' Client proxy for a SOAP web service that returns catalog data. Each remote operation comes in
' three parts. A blocking function calls Invoke with the operation name and casts the first
' result. An Async pair creates a cached completion delegate on first use and starts InvokeAsync.
' A private handler turns the completion data into a typed event. The constructor, the Url setter
' and the UseDefaultCredentials setter share one flag, which decides whether moving the endpoint
' away from a local one turns default credentials back off.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2CatalogosEJB
    
    ''' <summary>
    ''' The binding attribute names the SOAP binding and XML namespace for every operation below.
    ''' DebuggerStepThrough makes the debugger step over these members, so a breakpoint has to be
    ''' set inside one to stop there. DesignerCategory("code") makes the design environment open the
    ''' class as code. The base class provides Invoke, InvokeAsync, CancelAsync, Url, credentials
    ''' and timeouts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EdiSessionCatalogosWebServiceSoapHttp", [Namespace]:="http://ediejbutilerias/")>  _
    Public Class EdiSessionCatalogosWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the completion delegate for ControlVersiones async calls. It stays Nothing until
        ''' the first async call, is then bound to the matching handler, and is reused for every
        ''' later call on this instance. Each OperationCompleted field below follows the same rule
        ''' for its own operation.
        ''' </summary>
        Private ControlVersionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catAreaAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catClienteFacturacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catInformacionDeUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoAccesoPersonalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoArchivoAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoCombustibleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoEmpresaAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoEtiquetasOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoMovimientoLecturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoPersonalAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoPuntoLecturaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoSolicitudAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoSolicitudTramiteAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoTramiteAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoTraspaleosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private catTipoUnidadesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether a credentials choice is final. While it is False, the Url setter may
        ''' turn off default credentials that were switched on only because the starting endpoint
        ''' was local. It starts False, the Boolean default, until the constructor sets it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the base credentials and timeout have their
            ' defaults before the endpoint from application settings is applied.
            MyBase.New
            ' This assignment goes through the shadowed Url setter below, which changes
            ' credentials only when the endpoint moves from a local one to a non-local one while
            ' the flag is False.
            Me.Url = My.MySettings.Default.MdlGeneralesEX_WSEDIV2CatalogosEJB_EdiSessionCatalogosWebServiceService
            ' A configured endpoint on host localhost with port 8080 counts as local. The same
            ' host on the default HTTP port 80 does not, because the check needs a port of 1024 or
            ' above.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Uses the current user's default credentials for the local endpoint.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set True at once. Later Url changes then
                ' never touch UseDefaultCredentials, and it keeps whatever the base class or the
                ' caller gives it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base Url so that changing the endpoint can undo the automatic credentials
        ''' choice the constructor made for a local endpoint.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are turned off only when all three conditions hold: the current
                ' endpoint is local, no one set UseDefaultCredentials explicitly, and the new
                ' endpoint is not local. Example: built with localhost port 8080 (flag False) and
                ' then pointed at another host on port 80, the test is True, True, True, so
                ' default credentials go off. Moving from localhost 8080 to localhost 9090 leaves
                ' them on. Because AndAlso short-circuits, the new value is parsed only when the
                ' first two conditions hold.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False. Going through the
                    ' shadowed setter would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new endpoint is stored only after the test, which needs the old value still
                ' in MyBase.Url. If parsing the new value throws, the old endpoint stays.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Hides the base property so that any assignment, True or False, counts as the caller's
        ''' final choice. After that, Url changes leave credentials alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is set first and the flag second. Both happen on every
                ' assignment, even one that repeats the current value.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ControlVersionesCompleted As ControlVersionesCompletedEventHandler
        
        '''<remarks/>
        Public Event catAreaAccesoCompleted As catAreaAccesoCompletedEventHandler
        
        '''<remarks/>
        Public Event catClienteFacturacionCompleted As catClienteFacturacionCompletedEventHandler
        
        '''<remarks/>
        Public Event catInformacionDeUsuarioCompleted As catInformacionDeUsuarioCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoAccesoPersonalCompleted As catTipoAccesoPersonalCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoArchivoAccesoCompleted As catTipoArchivoAccesoCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoCombustibleCompleted As catTipoCombustibleCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoEmpresaAccesoCompleted As catTipoEmpresaAccesoCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoEtiquetasCompleted As catTipoEtiquetasCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoMovimientoLecturaCompleted As catTipoMovimientoLecturaCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoPersonalAccesoCompleted As catTipoPersonalAccesoCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoPuntoLecturaCompleted As catTipoPuntoLecturaCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoSolicitudAccesoCompleted As catTipoSolicitudAccesoCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoSolicitudTramiteAccesoCompleted As catTipoSolicitudTramiteAccesoCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoTramiteAccesoCompleted As catTipoTramiteAccesoCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoTraspaleosCompleted As catTipoTraspaleosCompletedEventHandler
        
        '''<remarks/>
        Public Event catTipoUnidadesCompleted As catTipoUnidadesCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControlVersiones(<System.Xml.Serialization.XmlElementAttribute("arrayOfClsControlVersiones_1", IsNullable:=true)> ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsControlVersiones()
            ' Invoke finds this method by the name string, so the string must match the function
            ' name exactly. It writes the arguments in array order as a wrapped literal SOAP
            ' request, posts it to Url and blocks until the response is read. A SOAP fault comes
            ' back as a SoapException and a transport failure as a WebException. Each item of the
            ' array argument becomes a sibling element named arrayOfClsControlVersiones_1 with no
            ' wrapper, so three items yield three such elements, and a Nothing argument is sent as
            ' a nil element.
            Dim results() As Object = Me.Invoke("ControlVersiones", New Object() {arrayOfClsControlVersiones_1, String_2})
            ' results holds the decoded return values in order, and index 0 is the only one. The
            ' repeated return elements in the response are gathered into the array. Callers should
            ' allow for Nothing, because the return element is declared nullable.
            Return CType(results(0),ClsControlVersiones())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ControlVersionesAsync(ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, ByVal String_2 As String)
            ' Passes Nothing as userState, so cancelling this call later through CancelAsync also
            ' takes Nothing.
            Me.ControlVersionesAsync(arrayOfClsControlVersiones_1, String_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ControlVersionesAsync(ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, ByVal String_2 As String, ByVal userState As Object)
            ' The delegate is created on the first async call and reused afterwards, so repeated
            ' calls do not allocate a new one each time.
            If (Me.ControlVersionesOperationCompleted Is Nothing) Then
                Me.ControlVersionesOperationCompleted = AddressOf Me.OnControlVersionesOperationCompleted
            End If
            ' Returns at once while the request runs in the background. Failures do not throw
            ' here. They arrive later in the Error member of the completion data, which also
            ' carries results, the cancellation flag and userState. The callback is posted through
            ' the synchronization context captured at this call, so a call started on a UI thread
            ' completes on that thread.
            Me.InvokeAsync("ControlVersiones", New Object() {arrayOfClsControlVersiones_1, String_2}, Me.ControlVersionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument is typed Object because SendOrPostCallback takes Object. It is the
        ''' InvokeCompletedEventArgs built by the base class.
        ''' </summary>
        Private Sub OnControlVersionesOperationCompleted(ByVal arg As Object)
            ' ControlVersionesCompletedEvent is the hidden field that Visual Basic creates behind
            ' the event. When no handler is attached, the result is dropped without building any
            ' event data.
            If (Not (Me.ControlVersionesCompletedEvent) Is Nothing) Then
                ' This cast succeeds because the base class always completes InvokeAsync calls
                ' with InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run synchronously with this proxy as sender. The typed args receive the
                ' raw results array, the error, the cancelled flag and userState unchanged.
                RaiseEvent ControlVersionesCompleted(Me, New ControlVersionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catAreaAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsAreaAcceso()
            ' This operation takes no parameters. New Object(-1) {} is a zero-length array (upper
            ' bound -1), so the request body holds only the wrapper element.
            Dim results() As Object = Me.Invoke("catAreaAcceso", New Object(-1) {})
            ' The first result is cast to a ClsAreaAcceso array. An empty or nil reply surfaces
            ' here rather than as an exception.
            Return CType(results(0),ClsAreaAcceso())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catAreaAccesoAsync()
            ' Overload without userState. It forwards Nothing, just like the other parameterless
            ' overloads further down.
            Me.catAreaAccesoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catAreaAccesoAsync(ByVal userState As Object)
            ' The catAreaAcceso completion delegate is created once per proxy instance and then
            ' reused.
            If (Me.catAreaAccesoOperationCompleted Is Nothing) Then
                Me.catAreaAccesoOperationCompleted = AddressOf Me.OncatAreaAccesoOperationCompleted
            End If
            ' The empty argument array must match the parameterless signature of catAreaAcceso, or
            ' Invoke cannot map the arguments.
            Me.InvokeAsync("catAreaAcceso", New Object(-1) {}, Me.catAreaAccesoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catAreaAcceso. It runs on the context captured when the call
        ''' started.
        ''' </summary>
        Private Sub OncatAreaAccesoOperationCompleted(ByVal arg As Object)
            ' Skips building the event data when no handler is attached.
            If (Not (Me.catAreaAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is passed whole. The typed args class decides how the array is
                ' exposed to handlers.
                RaiseEvent catAreaAccesoCompleted(Me, New catAreaAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catClienteFacturacion(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsClienteFacturacion()
            ' The four strings are matched to the parameters by position, so reordering the
            ' function's parameters without reordering this array would send values under the
            ' wrong element names. Each Nothing string is sent as a nil element, not left out.
            Dim results() As Object = Me.Invoke("catClienteFacturacion", New Object() {String_1, String_2, String_3, String_4})
            ' Returns an array of ClsClienteFacturacion, which may be Nothing because the return
            ' element is nullable.
            Return CType(results(0),ClsClienteFacturacion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catClienteFacturacionAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal String_4 As String)
            ' Forwards all four strings unchanged, with Nothing as userState.
            Me.catClienteFacturacionAsync(String_1, String_2, String_3, String_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catClienteFacturacionAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal String_4 As String, ByVal userState As Object)
            ' Creates the catClienteFacturacion completion delegate on first use.
            If (Me.catClienteFacturacionOperationCompleted Is Nothing) Then
                Me.catClienteFacturacionOperationCompleted = AddressOf Me.OncatClienteFacturacionOperationCompleted
            End If
            Me.InvokeAsync("catClienteFacturacion", New Object() {String_1, String_2, String_3, String_4}, Me.catClienteFacturacionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handler for catClienteFacturacion completions.
        ''' </summary>
        Private Sub OncatClienteFacturacionOperationCompleted(ByVal arg As Object)
            ' No attached handler means the completion data is discarded.
            If (Not (Me.catClienteFacturacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any exception from the background call is passed on in the Error member rather
                ' than thrown here.
                RaiseEvent catClienteFacturacionCompleted(Me, New catClienteFacturacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catInformacionDeUsuario(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsInformacionDelUsuario
            ' Takes one string, sent as a nullable element.
            Dim results() As Object = Me.Invoke("catInformacionDeUsuario", New Object() {String_1})
            ' This is the only operation here that returns a single ClsInformacionDelUsuario
            ' rather than an array. A nil return element gives Nothing.
            Return CType(results(0),ClsInformacionDelUsuario)
        End Function
        
        '''<remarks/>
        Public Overloads Sub catInformacionDeUsuarioAsync(ByVal String_1 As String)
            ' Single-string overload that forwards Nothing as userState.
            Me.catInformacionDeUsuarioAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catInformacionDeUsuarioAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Creates the catInformacionDeUsuario completion delegate once per instance.
            If (Me.catInformacionDeUsuarioOperationCompleted Is Nothing) Then
                Me.catInformacionDeUsuarioOperationCompleted = AddressOf Me.OncatInformacionDeUsuarioOperationCompleted
            End If
            ' The one-element array holds only String_1, matching the blocking call.
            Me.InvokeAsync("catInformacionDeUsuario", New Object() {String_1}, Me.catInformacionDeUsuarioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catInformacionDeUsuario.
        ''' </summary>
        Private Sub OncatInformacionDeUsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.catInformacionDeUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with the same four completion values as the other operations.
                RaiseEvent catInformacionDeUsuarioCompleted(Me, New catInformacionDeUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoAccesoPersonal() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoAccesoPersonal()
            ' Another parameterless call, so the request carries only the wrapper element.
            Dim results() As Object = Me.Invoke("catTipoAccesoPersonal", New Object(-1) {})
            ' The first result is cast to a ClsTipoAccesoPersonal array.
            Return CType(results(0),ClsTipoAccesoPersonal())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoAccesoPersonalAsync()
            ' Forwards Nothing as userState.
            Me.catTipoAccesoPersonalAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoAccesoPersonalAsync(ByVal userState As Object)
            ' Creates the catTipoAccesoPersonal completion delegate on first use.
            If (Me.catTipoAccesoPersonalOperationCompleted Is Nothing) Then
                Me.catTipoAccesoPersonalOperationCompleted = AddressOf Me.OncatTipoAccesoPersonalOperationCompleted
            End If
            ' Starts the request in the background with no arguments.
            Me.InvokeAsync("catTipoAccesoPersonal", New Object(-1) {}, Me.catTipoAccesoPersonalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoAccesoPersonal.
        ''' </summary>
        Private Sub OncatTipoAccesoPersonalOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoAccesoPersonalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion values to the typed event.
                RaiseEvent catTipoAccesoPersonalCompleted(Me, New catTipoAccesoPersonalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoArchivoAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoArchivoAcceso()
            ' Parameterless request for catTipoArchivoAcceso.
            Dim results() As Object = Me.Invoke("catTipoArchivoAcceso", New Object(-1) {})
            ' The first result is cast to a ClsTipoArchivoAcceso array.
            Return CType(results(0),ClsTipoArchivoAcceso())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoArchivoAccesoAsync()
            ' Forwards Nothing as userState.
            Me.catTipoArchivoAccesoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoArchivoAccesoAsync(ByVal userState As Object)
            ' Creates the delegate once and reuses it for later calls.
            If (Me.catTipoArchivoAccesoOperationCompleted Is Nothing) Then
                Me.catTipoArchivoAccesoOperationCompleted = AddressOf Me.OncatTipoArchivoAccesoOperationCompleted
            End If
            ' Starts the background request. Errors are reported only through the event.
            Me.InvokeAsync("catTipoArchivoAcceso", New Object(-1) {}, Me.catTipoArchivoAccesoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoArchivoAcceso.
        ''' </summary>
        Private Sub OncatTipoArchivoAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoArchivoAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive this proxy as sender.
                RaiseEvent catTipoArchivoAccesoCompleted(Me, New catTipoArchivoAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoCombustible(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            ' catTipoCombustible is one of six single-string operations in this class that return
            ' a ClsTipoCatalogo array. The others are catTipoEtiquetas, catTipoMovimientoLectura,
            ' catTipoPuntoLectura, catTipoTraspaleos and catTipoUnidades. They differ only in the
            ' operation name sent.
            Dim results() As Object = Me.Invoke("catTipoCombustible", New Object() {String_1})
            ' The shared ClsTipoCatalogo element type means a change to that class affects all six
            ' operations at once.
            Return CType(results(0),ClsTipoCatalogo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoCombustibleAsync(ByVal String_1 As String)
            ' Forwards the string with Nothing as userState.
            Me.catTipoCombustibleAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoCombustibleAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Creates the catTipoCombustible completion delegate on first use.
            If (Me.catTipoCombustibleOperationCompleted Is Nothing) Then
                Me.catTipoCombustibleOperationCompleted = AddressOf Me.OncatTipoCombustibleOperationCompleted
            End If
            Me.InvokeAsync("catTipoCombustible", New Object() {String_1}, Me.catTipoCombustibleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoCombustible.
        ''' </summary>
        Private Sub OncatTipoCombustibleOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoCombustibleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the untyped completion data.
                RaiseEvent catTipoCombustibleCompleted(Me, New catTipoCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoEmpresaAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoEmpresaAcceso()
            Dim results() As Object = Me.Invoke("catTipoEmpresaAcceso", New Object(-1) {})
            Return CType(results(0),ClsTipoEmpresaAcceso())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoEmpresaAccesoAsync()
            Me.catTipoEmpresaAccesoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoEmpresaAccesoAsync(ByVal userState As Object)
            If (Me.catTipoEmpresaAccesoOperationCompleted Is Nothing) Then
                Me.catTipoEmpresaAccesoOperationCompleted = AddressOf Me.OncatTipoEmpresaAccesoOperationCompleted
            End If
            Me.InvokeAsync("catTipoEmpresaAcceso", New Object(-1) {}, Me.catTipoEmpresaAccesoOperationCompleted, userState)
        End Sub
        
        Private Sub OncatTipoEmpresaAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoEmpresaAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoEmpresaAccesoCompleted(Me, New catTipoEmpresaAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoEtiquetas(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            ' Same request shape as catTipoCombustible under a different operation name.
            Dim results() As Object = Me.Invoke("catTipoEtiquetas", New Object() {String_1})
            ' Cast to the shared ClsTipoCatalogo array type.
            Return CType(results(0),ClsTipoCatalogo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoEtiquetasAsync(ByVal String_1 As String)
            ' Forwards the string with Nothing as userState.
            Me.catTipoEtiquetasAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoEtiquetasAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Creates the catTipoEtiquetas completion delegate once.
            If (Me.catTipoEtiquetasOperationCompleted Is Nothing) Then
                Me.catTipoEtiquetasOperationCompleted = AddressOf Me.OncatTipoEtiquetasOperationCompleted
            End If
            ' Background request carrying the single string.
            Me.InvokeAsync("catTipoEtiquetas", New Object() {String_1}, Me.catTipoEtiquetasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoEtiquetas.
        ''' </summary>
        Private Sub OncatTipoEtiquetasOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoEtiquetasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with the completion values unchanged.
                RaiseEvent catTipoEtiquetasCompleted(Me, New catTipoEtiquetasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoMovimientoLectura(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            ' Single nullable string in, ClsTipoCatalogo array out.
            Dim results() As Object = Me.Invoke("catTipoMovimientoLectura", New Object() {String_1})
            ' Cast of the first and only result.
            Return CType(results(0),ClsTipoCatalogo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoMovimientoLecturaAsync(ByVal String_1 As String)
            ' Forwards Nothing as userState.
            Me.catTipoMovimientoLecturaAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoMovimientoLecturaAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Creates the catTipoMovimientoLectura completion delegate on first use.
            If (Me.catTipoMovimientoLecturaOperationCompleted Is Nothing) Then
                Me.catTipoMovimientoLecturaOperationCompleted = AddressOf Me.OncatTipoMovimientoLecturaOperationCompleted
            End If
            ' The array order must match the one-parameter signature.
            Me.InvokeAsync("catTipoMovimientoLectura", New Object() {String_1}, Me.catTipoMovimientoLecturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoMovimientoLectura.
        ''' </summary>
        Private Sub OncatTipoMovimientoLecturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoMovimientoLecturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run synchronously in the captured context.
                RaiseEvent catTipoMovimientoLecturaCompleted(Me, New catTipoMovimientoLecturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoPersonalAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoPersonalAcceso()
            ' Parameterless request for catTipoPersonalAcceso.
            Dim results() As Object = Me.Invoke("catTipoPersonalAcceso", New Object(-1) {})
            ' The first result is cast to a ClsTipoPersonalAcceso array.
            Return CType(results(0),ClsTipoPersonalAcceso())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoPersonalAccesoAsync()
            ' Forwards Nothing as userState.
            Me.catTipoPersonalAccesoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoPersonalAccesoAsync(ByVal userState As Object)
            ' Creates the delegate lazily and caches it in its field.
            If (Me.catTipoPersonalAccesoOperationCompleted Is Nothing) Then
                Me.catTipoPersonalAccesoOperationCompleted = AddressOf Me.OncatTipoPersonalAccesoOperationCompleted
            End If
            ' Starts the background request with an empty argument array.
            Me.InvokeAsync("catTipoPersonalAcceso", New Object(-1) {}, Me.catTipoPersonalAccesoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoPersonalAcceso.
        ''' </summary>
        Private Sub OncatTipoPersonalAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoPersonalAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes error and cancellation through to handlers.
                RaiseEvent catTipoPersonalAccesoCompleted(Me, New catTipoPersonalAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoPuntoLectura(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            ' Single-string ClsTipoCatalogo operation, sent as catTipoPuntoLectura.
            Dim results() As Object = Me.Invoke("catTipoPuntoLectura", New Object() {String_1})
            ' Returns Nothing when the reply's return element is nil.
            Return CType(results(0),ClsTipoCatalogo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoPuntoLecturaAsync(ByVal String_1 As String)
            ' Forwards Nothing as userState.
            Me.catTipoPuntoLecturaAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoPuntoLecturaAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Creates the catTipoPuntoLectura completion delegate on first use.
            If (Me.catTipoPuntoLecturaOperationCompleted Is Nothing) Then
                Me.catTipoPuntoLecturaOperationCompleted = AddressOf Me.OncatTipoPuntoLecturaOperationCompleted
            End If
            ' Background request with the single string.
            Me.InvokeAsync("catTipoPuntoLectura", New Object() {String_1}, Me.catTipoPuntoLecturaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoPuntoLectura.
        ''' </summary>
        Private Sub OncatTipoPuntoLecturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoPuntoLecturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completion event.
                RaiseEvent catTipoPuntoLecturaCompleted(Me, New catTipoPuntoLecturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoSolicitudAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoSolicitudAcceso()
            ' Parameterless request for catTipoSolicitudAcceso.
            Dim results() As Object = Me.Invoke("catTipoSolicitudAcceso", New Object(-1) {})
            ' The first result is cast to a ClsTipoSolicitudAcceso array.
            Return CType(results(0),ClsTipoSolicitudAcceso())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoSolicitudAccesoAsync()
            ' Forwards Nothing as userState.
            Me.catTipoSolicitudAccesoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoSolicitudAccesoAsync(ByVal userState As Object)
            ' Creates the catTipoSolicitudAcceso completion delegate once.
            If (Me.catTipoSolicitudAccesoOperationCompleted Is Nothing) Then
                Me.catTipoSolicitudAccesoOperationCompleted = AddressOf Me.OncatTipoSolicitudAccesoOperationCompleted
            End If
            ' Starts the call with no arguments.
            Me.InvokeAsync("catTipoSolicitudAcceso", New Object(-1) {}, Me.catTipoSolicitudAccesoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoSolicitudAcceso.
        ''' </summary>
        Private Sub OncatTipoSolicitudAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoSolicitudAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion values pass through unchanged.
                RaiseEvent catTipoSolicitudAccesoCompleted(Me, New catTipoSolicitudAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoSolicitudTramiteAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoSolicitudTramiteAcceso()
            ' Parameterless request for catTipoSolicitudTramiteAcceso.
            Dim results() As Object = Me.Invoke("catTipoSolicitudTramiteAcceso", New Object(-1) {})
            ' The first result is cast to a ClsTipoSolicitudTramiteAcceso array.
            Return CType(results(0),ClsTipoSolicitudTramiteAcceso())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoSolicitudTramiteAccesoAsync()
            ' Forwards Nothing as userState.
            Me.catTipoSolicitudTramiteAccesoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoSolicitudTramiteAccesoAsync(ByVal userState As Object)
            ' Creates the delegate on first use.
            If (Me.catTipoSolicitudTramiteAccesoOperationCompleted Is Nothing) Then
                Me.catTipoSolicitudTramiteAccesoOperationCompleted = AddressOf Me.OncatTipoSolicitudTramiteAccesoOperationCompleted
            End If
            ' Background request with an empty argument array.
            Me.InvokeAsync("catTipoSolicitudTramiteAcceso", New Object(-1) {}, Me.catTipoSolicitudTramiteAccesoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoSolicitudTramiteAcceso.
        ''' </summary>
        Private Sub OncatTipoSolicitudTramiteAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoSolicitudTramiteAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event, with this proxy as sender.
                RaiseEvent catTipoSolicitudTramiteAccesoCompleted(Me, New catTipoSolicitudTramiteAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoTramiteAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoTramiteAcceso()
            ' Parameterless request for catTipoTramiteAcceso.
            Dim results() As Object = Me.Invoke("catTipoTramiteAcceso", New Object(-1) {})
            ' The first result is cast to a ClsTipoTramiteAcceso array.
            Return CType(results(0),ClsTipoTramiteAcceso())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoTramiteAccesoAsync()
            ' Forwards Nothing as userState.
            Me.catTipoTramiteAccesoAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoTramiteAccesoAsync(ByVal userState As Object)
            ' Creates the catTipoTramiteAcceso completion delegate once.
            If (Me.catTipoTramiteAccesoOperationCompleted Is Nothing) Then
                Me.catTipoTramiteAccesoOperationCompleted = AddressOf Me.OncatTipoTramiteAccesoOperationCompleted
            End If
            ' Starts the background request.
            Me.InvokeAsync("catTipoTramiteAcceso", New Object(-1) {}, Me.catTipoTramiteAccesoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoTramiteAcceso.
        ''' </summary>
        Private Sub OncatTipoTramiteAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoTramiteAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes results, error, cancelled flag and userState on.
                RaiseEvent catTipoTramiteAccesoCompleted(Me, New catTipoTramiteAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoTraspaleos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            ' Single-string ClsTipoCatalogo operation, sent as catTipoTraspaleos.
            Dim results() As Object = Me.Invoke("catTipoTraspaleos", New Object() {String_1})
            ' Cast of the first result to the shared array type.
            Return CType(results(0),ClsTipoCatalogo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoTraspaleosAsync(ByVal String_1 As String)
            ' Forwards Nothing as userState.
            Me.catTipoTraspaleosAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoTraspaleosAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Creates the catTipoTraspaleos completion delegate on first use.
            If (Me.catTipoTraspaleosOperationCompleted Is Nothing) Then
                Me.catTipoTraspaleosOperationCompleted = AddressOf Me.OncatTipoTraspaleosOperationCompleted
            End If
            ' Background request carrying the string.
            Me.InvokeAsync("catTipoTraspaleos", New Object() {String_1}, Me.catTipoTraspaleosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoTraspaleos.
        ''' </summary>
        Private Sub OncatTipoTraspaleosOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoTraspaleosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed completion event.
                RaiseEvent catTipoTraspaleosCompleted(Me, New catTipoTraspaleosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoUnidades(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            ' The last of the six ClsTipoCatalogo operations, sent as catTipoUnidades.
            Dim results() As Object = Me.Invoke("catTipoUnidades", New Object() {String_1})
            ' Returns the decoded array, or Nothing for a nil reply.
            Return CType(results(0),ClsTipoCatalogo())
        End Function
        
        '''<remarks/>
        Public Overloads Sub catTipoUnidadesAsync(ByVal String_1 As String)
            ' Forwards Nothing as userState.
            Me.catTipoUnidadesAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub catTipoUnidadesAsync(ByVal String_1 As String, ByVal userState As Object)
            ' Creates the catTipoUnidades completion delegate once per instance.
            If (Me.catTipoUnidadesOperationCompleted Is Nothing) Then
                Me.catTipoUnidadesOperationCompleted = AddressOf Me.OncatTipoUnidadesOperationCompleted
            End If
            ' Starts the request with the single string.
            Me.InvokeAsync("catTipoUnidades", New Object() {String_1}, Me.catTipoUnidadesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for catTipoUnidades.
        ''' </summary>
        Private Sub OncatTipoUnidadesOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoUnidadesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the completion data through the typed args.
                RaiseEvent catTipoUnidadesCompleted(Me, New catTipoUnidadesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Makes the base class's cancellation public. It targets the pending call started with
            ' the same userState object. The completion data carries a Cancelled flag that
            ' handlers can check.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Treats an endpoint as local only when its host is localhost, compared without regard to
        ''' case, and its port is 1024 or higher. The constructor and the Url setter use it to
        ''' decide about default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing URL counts as not local and is never parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for relative or malformed strings. A
            ' bad endpoint therefore raises an exception from the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Any other host or a port below 1024 counts as not local.
            Return false
        End Function
    End Class
    
End Namespace
