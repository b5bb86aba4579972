Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel.Design
Imports System.Xml.Serialization

Namespace WSEDIV2CatalogosEJB

    ''' <summary>
    ''' XmlInclude registers these types with the XML serializer, so they are recognized when one
    ''' appears where a base type is declared. Dropping one makes such a message fail to serialize
    ''' or parse. The binding namespace must match the one the service declares, as in each method's
    ''' request and response namespaces.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(Tipos_Buques)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoPuntoLectura)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoSolicitudAcceso)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoPersonalAcceso)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoEtiquetas)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoMovimientoLectura)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionWsurl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionWidgets)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionActualizacion)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(Causas_Fondeo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ControlConfiguracion)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ControlConfiguracionResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ControlVersiones)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catAreaAcceso)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catClienteFacturacion)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catInformacionDeUsuario)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catInformacionDeUsuarioResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoAccesoPersonal)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoArchivoAcceso)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoCombustible)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoEmpresaAcceso)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoSolicitudTramiteAcceso)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoTramiteAcceso)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoTraspaleos)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(catTipoUnidades)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(getTiposArchivos)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EdiSessionCatalogosWebServiceSoapHttp", [Namespace]:="http://ediejbutilerias/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class EdiSessionCatalogosWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' One callback field per operation. Each is filled only on the first asynchronous call of
        ''' that operation, so it stays Nothing on an instance used only synchronously.
        ''' </summary>
        Private Causas_FondeoOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Filled only by the two-argument ControlConfiguracionAsync and passed only to
        ''' InvokeAsync, so no other operation can route its completion through this delegate.
        ''' </summary>
        Private ControlConfiguracionOperationCompleted As System.Threading.SendOrPostCallback

        Private ControlVersionesOperationCompleted As System.Threading.SendOrPostCallback

        Private Tipos_BuquesOperationCompleted As System.Threading.SendOrPostCallback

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
        ''' Every field in this group is written by exactly one Async overload of its own operation.
        ''' Adding an operation means adding a field, an event and its three methods, all keyed by
        ''' one operation string.
        ''' </summary>
        Private getTiposArchivosOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' False only while the constructor's automatic localhost choice is in force. Any explicit
        ''' assignment sets it to True for good.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        ''' <summary>
        ''' Takes its address from the application settings and may switch on default credentials.
        ''' Example: a settings address with host localhost on port 8080 passes both tests in
        ''' IsLocalFileSystemWebService, so the If branch runs. A localhost address with no port
        ''' uses 80 for http, which is below 1024, so the Else branch runs and credentials keep
        ''' their base value.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, because the shadowed Url and UseDefaultCredentials
            ' members below only forward to the base state it sets up.
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter. At this point the explicit flag
            ' is still False, so only the old and new addresses decide whether credentials change.
            Me.Url = Global.VALMELIX.My.MySettings.Default.VALMELIX_WSEDIV2CatalogosEJB_EdiSessionCatalogosWebServiceService
            ' Default credentials are switched on only when the configured address is localhost on
            ' a port of 1024 or higher.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This branch is the only place default credentials are turned on without the
                ' caller asking. The Url setter can later turn them off, but never back on.
                Me.UseDefaultCredentials = true
                ' This must come after the assignment above. Setting Me.UseDefaultCredentials also
                ' sets the flag to True, and resetting it here marks the credentials as chosen
                ' automatically, so the Url setter may undo them later.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local starting address the flag is pinned to True, so no later Url
                ' change on this instance ever touches UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Shadows hides the base member only when the object is used through this class. Code that
        ''' holds the instance as SoapHttpClientProtocol or WebClientProtocol sets Url on the base
        ''' and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter never looks at the flag. It reports whatever address the base holds,
                ' including one set through a base-typed reference.
                Return MyBase.Url
            End Get
            Set
                ' All three checks must hold: the current address is local, the credentials were
                ' chosen automatically, and the new address is not local. Example with the flag
                ' False: moving from localhost port 8080 to a remote host gives True, True, True
                ' and clears credentials, while moving to localhost port 9090 fails the third
                ' check and leaves them on. AndAlso stops at the first False, so System.Uri parses
                ' the new value only when the first two checks hold.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes to the base property directly so the explicit flag stays False.
                    ' Going through Me.UseDefaultCredentials would mark this automatic change as a
                    ' caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The old address is read in the check above before it is replaced here. Storing
                ' first would make the check test the new address against itself, and the check
                ' would never fire. Going from a remote address back to localhost does not restore
                ' credentials, since nothing in this setter sets them to True.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as Url: this logic applies only when the instance is used through this class.
        ''' Through a base-typed reference, an explicit choice is not recorded, so a later Url
        ''' change can still clear it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value, so it reflects the constructor's choice, the Url
                ' setter's clearing and any assignment made through a base-typed reference alike.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Example: the constructor turned credentials on for a localhost address.
                ' Assigning False here keeps them off, and assigning True keeps them on even after
                ' Url later moves to a remote host, because the Url setter's flag check now fails.
                MyBase.UseDefaultCredentials = value
                ' Any assignment, even one that repeats the current value, counts as a caller's
                ' choice and stops Url changes from altering credentials for the rest of this
                ' instance's life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        ''' <summary>
        ''' The Completed events are raised only for calls started with the matching Async method.
        ''' Synchronous calls return their result directly and never raise them.
        ''' </summary>
        Public Event Causas_FondeoCompleted As Causas_FondeoCompletedEventHandler

        ''' <summary>
        ''' A handler attached after an Async call starts, but before its response arrives, still
        ''' receives that result. Each On...OperationCompleted method checks for handlers only at
        ''' completion time.
        ''' </summary>
        Public Event ControlConfiguracionCompleted As ControlConfiguracionCompletedEventHandler

        Public Event ControlVersionesCompleted As ControlVersionesCompletedEventHandler

        ''' <summary>
        ''' Tipos_BuquesCompleted receives arguments built from the same base outcome as every other
        ''' event here. Only the event-args type differs.
        ''' </summary>
        Public Event Tipos_BuquesCompleted As Tipos_BuquesCompletedEventHandler

        Public Event catAreaAccesoCompleted As catAreaAccesoCompletedEventHandler

        Public Event catClienteFacturacionCompleted As catClienteFacturacionCompletedEventHandler

        ''' <summary>
        ''' catInformacionDeUsuarioCompleted is the only event whose operation yields a single
        ''' object instead of an array.
        ''' </summary>
        Public Event catInformacionDeUsuarioCompleted As catInformacionDeUsuarioCompletedEventHandler

        Public Event catTipoAccesoPersonalCompleted As catTipoAccesoPersonalCompletedEventHandler

        Public Event catTipoArchivoAccesoCompleted As catTipoArchivoAccesoCompletedEventHandler

        ''' <summary>
        ''' The six events for the ClsTipoCatalogo operations stay separate, so a handler attached
        ''' to one never sees results of the others.
        ''' </summary>
        Public Event catTipoCombustibleCompleted As catTipoCombustibleCompletedEventHandler

        Public Event catTipoEmpresaAccesoCompleted As catTipoEmpresaAccesoCompletedEventHandler

        Public Event catTipoEtiquetasCompleted As catTipoEtiquetasCompletedEventHandler

        Public Event catTipoMovimientoLecturaCompleted As catTipoMovimientoLecturaCompletedEventHandler

        Public Event catTipoPersonalAccesoCompleted As catTipoPersonalAccesoCompletedEventHandler

        Public Event catTipoPuntoLecturaCompleted As catTipoPuntoLecturaCompletedEventHandler

        Public Event catTipoSolicitudAccesoCompleted As catTipoSolicitudAccesoCompletedEventHandler

        Public Event catTipoSolicitudTramiteAccesoCompleted As catTipoSolicitudTramiteAccesoCompletedEventHandler

        Public Event catTipoTramiteAccesoCompleted As catTipoTramiteAccesoCompletedEventHandler

        Public Event catTipoTraspaleosCompleted As catTipoTraspaleosCompletedEventHandler

        Public Event catTipoUnidadesCompleted As catTipoUnidadesCompletedEventHandler

        ''' <summary>
        ''' Each Completed event in this group is raised from exactly one private
        ''' On...OperationCompleted method and from nowhere else in the class.
        ''' </summary>
        Public Event getTiposArchivosCompleted As getTiposArchivosCompletedEventHandler

        ''' <summary>
        ''' Wrapped literal style: the request element is named after the operation in the namespace
        ''' given, and each parameter becomes a child element named after the VB parameter. Renaming
        ''' String_1 changes the XML the server receives. The SOAPAction header is sent empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Causas_Fondeo(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsCausasFondeo()
            ' The string must match this function's own name. Invoke uses it to find the SOAP
            ' attributes above, so renaming the function without changing the string makes every
            ' call fail.
            Dim results() As Object = Me.Invoke("Causas_Fondeo", New Object() {String_1})
            ' A nil response comes back as Nothing, not as an empty array, so callers must check
            ' before iterating.
            Return CType(results(0),ClsCausasFondeo())
        End Function

        ''' <summary>
        ''' Starts the call with no userState. Such a call cannot be singled out later by
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub Causas_FondeoAsync(ByVal String_1 As String)
            ' Forwards Nothing as userState. The Completed event then reports Nothing in
            ' UserState, and a handler cannot tell this call from another Causas_Fondeo call
            ' started the same way.
            Me.Causas_FondeoAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub Causas_FondeoAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The delegate is created on first use and reused for every later call on this
            ' instance. All pending calls of this operation share it and are told apart only by
            ' userState.
            If (Me.Causas_FondeoOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance, so the completion always comes
                ' back to the client object that started the call.
                Me.Causas_FondeoOperationCompleted = AddressOf Me.OnCausas_FondeoOperationCompleted
            End If
            ' The completion callback is posted back through the synchronization context in effect
            ' when this call is made. Started from a Windows Forms UI thread, the Completed event
            ' is therefore raised on that thread. A userState that is not Nothing must differ from
            ' every other call still pending on this instance, or the call is rejected.
            Me.InvokeAsync("Causas_Fondeo", New Object() {String_1}, Me.Causas_FondeoOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Called once for each finished Causas_Fondeo async call, whether it succeeded, failed or
        ''' was cancelled. CType throws InvalidCastException if arg is not an
        ''' InvokeCompletedEventArgs, which is the type the base passes to this callback.
        ''' </summary>
        Private Sub OnCausas_FondeoOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is checked so nothing is built when no handler is
            ' attached. In that case the result, and any error or cancellation, is dropped without
            ' notice. A failed call reports its exception in Error here and does not throw.
            If (Not (Me.Causas_FondeoCompletedEvent) Is Nothing) Then
                ' Results is the same object array the synchronous Invoke would return, so its
                ' element 0 corresponds to the ClsCausasFondeo array that Causas_Fondeo returns
                ' directly.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' RaiseEvent calls each attached handler in turn on the current thread. An
                ' exception thrown by one handler skips the rest and propagates out of this
                ' callback.
                RaiseEvent Causas_FondeoCompleted(Me, New Causas_FondeoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike the other catalog calls, the result is read as one "return" element that wraps
        ''' "item" children, and items are not nullable. The other calls read repeated "return"
        ''' elements instead. Changing either attribute breaks parsing of the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControlConfiguracion(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlArrayAttribute("return", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> Configuracion()
            ' String_1 is the request's only child element. The response is read through the
            ' XmlArray mapping above, so results(0) is built from the item elements inside return.
            Dim results() As Object = Me.Invoke("ControlConfiguracion", New Object() {String_1})
            ' The cast targets Configuracion(), an element type no other operation here returns. A
            ' returned object of any other type would throw InvalidCastException.
            Return CType(results(0),Configuracion())
        End Function

        ''' <summary>
        ''' Starts the call without a userState. Use the two-argument form when overlapping
        ''' ControlConfiguracion calls must be told apart in the handler or cancelled one by one.
        ''' </summary>
        Public Overloads Sub ControlConfiguracionAsync(ByVal String_1 As String)
            Me.ControlConfiguracionAsync(String_1, Nothing)
        End Sub

        ''' <summary>
        ''' Leaves String_1 as given, including Nothing, which is sent as a nil element just as the
        ''' synchronous call sends it.
        ''' </summary>
        Public Overloads Sub ControlConfiguracionAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.ControlConfiguracionOperationCompleted Is Nothing) Then
                Me.ControlConfiguracionOperationCompleted = AddressOf Me.OnControlConfiguracionOperationCompleted
            End If
            ' The argument array must match ControlConfiguracion's parameter list in count and
            ' order. The operation string leads InvokeAsync to that method's attributes, which
            ' serialize these values.
            Me.InvokeAsync("ControlConfiguracion", New Object() {String_1}, Me.ControlConfiguracionOperationCompleted, userState)
        End Sub

        Private Sub OnControlConfiguracionOperationCompleted(ByVal arg As Object)
            ' If the last handler is removed after this check passes, the RaiseEvent below finds
            ' no handler and returns without error.
            If (Not (Me.ControlConfiguracionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ControlConfiguracionCompleted(Me, New ControlConfiguracionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The array parameter is pinned to the element name "arrayOfClsControlVersiones_1", so
        ''' renaming the VB parameter leaves the wire format alone. String_2 has no such pin and is
        ''' named after its parameter. Each array entry is sent as its own element, and Nothing is
        ''' sent as a nil element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControlVersiones(<System.Xml.Serialization.XmlElementAttribute("arrayOfClsControlVersiones_1", IsNullable:=true)> ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsControlVersiones()
            ' Arguments are sent in declaration order, the array first and then the string.
            Dim results() As Object = Me.Invoke("ControlVersiones", New Object() {arrayOfClsControlVersiones_1, String_2})
            ' The returned array is deserialized from the response, so it is a different array
            ' object from arrayOfClsControlVersiones_1 even when the server echoes the same
            ' entries.
            Return CType(results(0),ClsControlVersiones())
        End Function

        ''' <summary>
        ''' An empty array sends no arrayOfClsControlVersiones_1 elements at all. On the wire that
        ''' differs from Nothing, which is sent as one nil element.
        ''' </summary>
        Public Overloads Sub ControlVersionesAsync(ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, ByVal String_2 As String)
            ' Adds Nothing as userState and keeps the array-then-string order that the
            ' three-argument overload expects.
            Me.ControlVersionesAsync(arrayOfClsControlVersiones_1, String_2, Nothing)
        End Sub

        Public Overloads Sub ControlVersionesAsync(ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, ByVal String_2 As String, ByVal userState As Object)
            ' This check and the assignment below are not synchronized, so two threads starting
            ' their first ControlVersionesAsync together may each create a delegate. Either one
            ' routes to the same handler.
            If (Me.ControlVersionesOperationCompleted Is Nothing) Then
                Me.ControlVersionesOperationCompleted = AddressOf Me.OnControlVersionesOperationCompleted
            End If
            ' New Object() {...} holds a reference to the caller's array, not a copy of its
            ' entries, and String_2 keeps its position after the array.
            Me.InvokeAsync("ControlVersiones", New Object() {arrayOfClsControlVersiones_1, String_2}, Me.ControlVersionesOperationCompleted, userState)
        End Sub

        Private Sub OnControlVersionesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ControlVersionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets both the Error and the Cancelled state, so it should check them
                ' before reading any result from the event arguments.
                RaiseEvent ControlVersionesCompleted(Me, New ControlVersionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipos_Buques(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTiposBuques()
            ' Same shape as Causas_Fondeo: one nullable string in, and an array of repeated
            ' "return" elements out.
            Dim results() As Object = Me.Invoke("Tipos_Buques", New Object() {String_1})
            ' CType to ClsTiposBuques() throws InvalidCastException if the deserialized value is
            ' of another type. Nothing passes through the cast unchanged.
            Return CType(results(0),ClsTiposBuques())
        End Function

        Public Overloads Sub Tipos_BuquesAsync(ByVal String_1 As String)
            Me.Tipos_BuquesAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub Tipos_BuquesAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.Tipos_BuquesOperationCompleted Is Nothing) Then
                Me.Tipos_BuquesOperationCompleted = AddressOf Me.OnTipos_BuquesOperationCompleted
            End If
            ' The operation string here and in Tipos_Buques must stay identical, because both are
            ' looked up against the attributes on the synchronous Tipos_Buques method.
            Me.InvokeAsync("Tipos_Buques", New Object() {String_1}, Me.Tipos_BuquesOperationCompleted, userState)
        End Sub

        Private Sub OnTipos_BuquesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tipos_BuquesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When the call starts on a thread without a synchronization context, such as a
                ' console or service thread, this runs on a thread-pool thread. A handler there
                ' must not touch UI controls directly.
                RaiseEvent Tipos_BuquesCompleted(Me, New Tipos_BuquesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' catAreaAcceso takes no input, so every request body is the same bare wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catAreaAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsAreaAcceso()
            ' New Object(-1) {} is an array with upper bound -1, so it holds zero items. The
            ' operation takes no parameters, and the request element is sent empty.
            Dim results() As Object = Me.Invoke("catAreaAcceso", New Object(-1) {})
            ' A SOAP fault returned by the server is thrown from Invoke as a SoapException before
            ' this cast is reached, and nothing in this method catches it.
            Return CType(results(0),ClsAreaAcceso())
        End Function

        ''' <summary>
        ''' With no operation parameters, the two overloads differ only by userState, so
        ''' catAreaAccesoAsync(x) always treats x as userState, never as request data.
        ''' </summary>
        Public Overloads Sub catAreaAccesoAsync()
            Me.catAreaAccesoAsync(Nothing)
        End Sub

        Public Overloads Sub catAreaAccesoAsync(ByVal userState As Object)
            If (Me.catAreaAccesoOperationCompleted Is Nothing) Then
                Me.catAreaAccesoOperationCompleted = AddressOf Me.OncatAreaAccesoOperationCompleted
            End If
            ' Sends the same empty argument array as the synchronous call. Giving the operation a
            ' parameter would require changing both arrays and both signatures.
            Me.InvokeAsync("catAreaAcceso", New Object(-1) {}, Me.catAreaAccesoOperationCompleted, userState)
        End Sub

        Private Sub OncatAreaAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catAreaAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState in the event arguments is the object passed to the one-argument
                ' catAreaAccesoAsync, or Nothing when the parameterless overload started the call.
                RaiseEvent catAreaAccesoCompleted(Me, New catAreaAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The four strings are sent as elements String_1 to String_4 in this order. Swapping
        ''' arguments at a call site is not caught, because all four share one type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catClienteFacturacion(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsClienteFacturacion()
            ' Example: catClienteFacturacion("a", Nothing, "", "d") sends String_1 with text a,
            ' String_2 as a nil element, String_3 as an empty element and String_4 with text d.
            Dim results() As Object = Me.Invoke("catClienteFacturacion", New Object() {String_1, String_2, String_3, String_4})
            ' Each repeated return element becomes one ClsClienteFacturacion entry, in the order
            ' the server wrote them.
            Return CType(results(0),ClsClienteFacturacion())
        End Function

        ''' <summary>
        ''' Forwards all four strings unchanged, keeps the order String_1 to String_4, and adds
        ''' Nothing as userState.
        ''' </summary>
        Public Overloads Sub catClienteFacturacionAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal String_4 As String)
            Me.catClienteFacturacionAsync(String_1, String_2, String_3, String_4, Nothing)
        End Sub

        Public Overloads Sub catClienteFacturacionAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal String_4 As String, ByVal userState As Object)
            If (Me.catClienteFacturacionOperationCompleted Is Nothing) Then
                Me.catClienteFacturacionOperationCompleted = AddressOf Me.OncatClienteFacturacionOperationCompleted
            End If
            ' Positions in this array, not names, decide which element each value becomes, so the
            ' order here must match the synchronous signature exactly.
            Me.InvokeAsync("catClienteFacturacion", New Object() {String_1, String_2, String_3, String_4}, Me.catClienteFacturacionOperationCompleted, userState)
        End Sub

        Private Sub OncatClienteFacturacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.catClienteFacturacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raised arguments reuse the base's Error and Cancelled values as they are.
                ' This method neither logs nor rethrows a failure.
                RaiseEvent catClienteFacturacionCompleted(Me, New catClienteFacturacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This is the only operation here that returns a single object instead of an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catInformacionDeUsuario(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsInformacionDelUsuario
            ' Invoke blocks the calling thread until the response arrives or the base Timeout
            ' elapses. On a UI thread, catInformacionDeUsuarioAsync keeps the interface
            ' responsive.
            Dim results() As Object = Me.Invoke("catInformacionDeUsuario", New Object() {String_1})
            ' A nil response gives Nothing.
            Return CType(results(0),ClsInformacionDelUsuario)
        End Function

        ''' <summary>
        ''' Starts the single-object lookup without a userState. The result arrives later in
        ''' catInformacionDeUsuarioCompleted, not as a return value.
        ''' </summary>
        Public Overloads Sub catInformacionDeUsuarioAsync(ByVal String_1 As String)
            Me.catInformacionDeUsuarioAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub catInformacionDeUsuarioAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.catInformacionDeUsuarioOperationCompleted Is Nothing) Then
                Me.catInformacionDeUsuarioOperationCompleted = AddressOf Me.OncatInformacionDeUsuarioOperationCompleted
            End If
            ' Sends one String_1 value, exactly as the synchronous call does. The result reaches
            ' the handler as a single object, not an array.
            Me.InvokeAsync("catInformacionDeUsuario", New Object() {String_1}, Me.catInformacionDeUsuarioOperationCompleted, userState)
        End Sub

        Private Sub OncatInformacionDeUsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.catInformacionDeUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catInformacionDeUsuarioCompleted(Me, New catInformacionDeUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' One of the parameterless array catalogs. Its request and response have the same shape as
        ''' catAreaAcceso, with ClsTipoAccesoPersonal as the element type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoAccesoPersonal() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoAccesoPersonal()
            Dim results() As Object = Me.Invoke("catTipoAccesoPersonal", New Object(-1) {})
            ' Transport failures, such as an unreachable host or a refused connection, surface
            ' from Invoke as a WebException, which this method lets propagate to the caller.
            Return CType(results(0),ClsTipoAccesoPersonal())
        End Function

        Public Overloads Sub catTipoAccesoPersonalAsync()
            Me.catTipoAccesoPersonalAsync(Nothing)
        End Sub

        Public Overloads Sub catTipoAccesoPersonalAsync(ByVal userState As Object)
            If (Me.catTipoAccesoPersonalOperationCompleted Is Nothing) Then
                Me.catTipoAccesoPersonalOperationCompleted = AddressOf Me.OncatTipoAccesoPersonalOperationCompleted
            End If
            ' Later calls reuse the delegate stored on first use, so attaching or removing event
            ' handlers never requires touching this field.
            Me.InvokeAsync("catTipoAccesoPersonal", New Object(-1) {}, Me.catTipoAccesoPersonalOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoAccesoPersonalOperationCompleted(ByVal arg As Object)
            ' Runs once the base has deserialized the response, so the handler works with typed
            ' objects and never parses XML itself.
            If (Not (Me.catTipoAccesoPersonalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoAccesoPersonalCompleted(Me, New catTipoAccesoPersonalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Parameterless, like catAreaAcceso. The response is read as repeated return elements of
        ''' ClsTipoArchivoAcceso.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoArchivoAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoArchivoAcceso()
            Dim results() As Object = Me.Invoke("catTipoArchivoAcceso", New Object(-1) {})
            ' The array's length equals the number of return elements in the response. No
            ' filtering or sorting happens here.
            Return CType(results(0),ClsTipoArchivoAcceso())
        End Function

        Public Overloads Sub catTipoArchivoAccesoAsync()
            Me.catTipoArchivoAccesoAsync(Nothing)
        End Sub

        Public Overloads Sub catTipoArchivoAccesoAsync(ByVal userState As Object)
            If (Me.catTipoArchivoAccesoOperationCompleted Is Nothing) Then
                Me.catTipoArchivoAccesoOperationCompleted = AddressOf Me.OncatTipoArchivoAccesoOperationCompleted
            End If
            Me.InvokeAsync("catTipoArchivoAcceso", New Object(-1) {}, Me.catTipoArchivoAccesoOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoArchivoAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoArchivoAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoArchivoAccesoCompleted(Me, New catTipoArchivoAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' This call shares the ClsTipoCatalogo result type with catTipoEtiquetas,
        ''' catTipoMovimientoLectura, catTipoPuntoLectura, catTipoTraspaleos and catTipoUnidades.
        ''' Only the operation name decides which catalog is returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoCombustible(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            ' String_1 is this call's only input. Because the result type is shared, a
            ' ClsTipoCatalogo array carries no sign of which operation produced it, so callers
            ' must keep track of that themselves.
            Dim results() As Object = Me.Invoke("catTipoCombustible", New Object() {String_1})
            Return CType(results(0),ClsTipoCatalogo())
        End Function

        ''' <summary>
        ''' Provides Nothing as userState, so the event arguments alone cannot match the results of
        ''' overlapping calls started this way to the String_1 that produced them.
        ''' </summary>
        Public Overloads Sub catTipoCombustibleAsync(ByVal String_1 As String)
            Me.catTipoCombustibleAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub catTipoCombustibleAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.catTipoCombustibleOperationCompleted Is Nothing) Then
                Me.catTipoCombustibleOperationCompleted = AddressOf Me.OncatTipoCombustibleOperationCompleted
            End If
            ' Each ClsTipoCatalogo operation has its own callback field and event, so a
            ' catTipoCombustible result is reported only through catTipoCombustibleCompleted, even
            ' though the element type is shared.
            Me.InvokeAsync("catTipoCombustible", New Object() {String_1}, Me.catTipoCombustibleOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoCombustibleOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoCombustibleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoCombustibleCompleted(Me, New catTipoCombustibleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' catTipoEmpresaAcceso takes no input and returns repeated ClsTipoEmpresaAcceso return
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoEmpresaAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoEmpresaAcceso()
            Dim results() As Object = Me.Invoke("catTipoEmpresaAcceso", New Object(-1) {})
            Return CType(results(0),ClsTipoEmpresaAcceso())
        End Function

        Public Overloads Sub catTipoEmpresaAccesoAsync()
            Me.catTipoEmpresaAccesoAsync(Nothing)
        End Sub

        ''' <summary>
        ''' userState may be any object, including a value type, which is boxed. It is handed back
        ''' unchanged in the event arguments.
        ''' </summary>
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

        ''' <summary>
        ''' A ClsTipoCatalogo operation that takes String_1. The wire shape matches
        ''' catTipoCombustible, and only the operation name changes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoEtiquetas(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            Dim results() As Object = Me.Invoke("catTipoEtiquetas", New Object() {String_1})
            Return CType(results(0),ClsTipoCatalogo())
        End Function

        Public Overloads Sub catTipoEtiquetasAsync(ByVal String_1 As String)
            Me.catTipoEtiquetasAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub catTipoEtiquetasAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.catTipoEtiquetasOperationCompleted Is Nothing) Then
                Me.catTipoEtiquetasOperationCompleted = AddressOf Me.OncatTipoEtiquetasOperationCompleted
            End If
            ' Results of this call arrive only on catTipoEtiquetasCompleted, never on the events
            ' of the other ClsTipoCatalogo operations.
            Me.InvokeAsync("catTipoEtiquetas", New Object() {String_1}, Me.catTipoEtiquetasOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoEtiquetasOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoEtiquetasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoEtiquetasCompleted(Me, New catTipoEtiquetasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Has the same one-string, ClsTipoCatalogo shape as catTipoCombustible. The operation
        ''' string is all that distinguishes its request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoMovimientoLectura(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            Dim results() As Object = Me.Invoke("catTipoMovimientoLectura", New Object() {String_1})
            Return CType(results(0),ClsTipoCatalogo())
        End Function

        Public Overloads Sub catTipoMovimientoLecturaAsync(ByVal String_1 As String)
            Me.catTipoMovimientoLecturaAsync(String_1, Nothing)
        End Sub

        ''' <summary>
        ''' String_1 travels inside the argument array. The userState stays local and is never sent
        ''' to the server.
        ''' </summary>
        Public Overloads Sub catTipoMovimientoLecturaAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.catTipoMovimientoLecturaOperationCompleted Is Nothing) Then
                Me.catTipoMovimientoLecturaOperationCompleted = AddressOf Me.OncatTipoMovimientoLecturaOperationCompleted
            End If
            Me.InvokeAsync("catTipoMovimientoLectura", New Object() {String_1}, Me.catTipoMovimientoLecturaOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoMovimientoLecturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoMovimientoLecturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoMovimientoLecturaCompleted(Me, New catTipoMovimientoLecturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Parameterless, returning ClsTipoPersonalAcceso entries. catTipoAccesoPersonal is a
        ''' separate operation with a different element type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoPersonalAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoPersonalAcceso()
            Dim results() As Object = Me.Invoke("catTipoPersonalAcceso", New Object(-1) {})
            Return CType(results(0),ClsTipoPersonalAcceso())
        End Function

        Public Overloads Sub catTipoPersonalAccesoAsync()
            Me.catTipoPersonalAccesoAsync(Nothing)
        End Sub

        Public Overloads Sub catTipoPersonalAccesoAsync(ByVal userState As Object)
            If (Me.catTipoPersonalAccesoOperationCompleted Is Nothing) Then
                Me.catTipoPersonalAccesoOperationCompleted = AddressOf Me.OncatTipoPersonalAccesoOperationCompleted
            End If
            Me.InvokeAsync("catTipoPersonalAcceso", New Object(-1) {}, Me.catTipoPersonalAccesoOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoPersonalAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoPersonalAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoPersonalAccesoCompleted(Me, New catTipoPersonalAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' A one-string ClsTipoCatalogo operation. A String_1 set to Nothing still sends the
        ''' element, marked nil, rather than leaving it out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoPuntoLectura(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            Dim results() As Object = Me.Invoke("catTipoPuntoLectura", New Object() {String_1})
            Return CType(results(0),ClsTipoCatalogo())
        End Function

        Public Overloads Sub catTipoPuntoLecturaAsync(ByVal String_1 As String)
            Me.catTipoPuntoLecturaAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub catTipoPuntoLecturaAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.catTipoPuntoLecturaOperationCompleted Is Nothing) Then
                Me.catTipoPuntoLecturaOperationCompleted = AddressOf Me.OncatTipoPuntoLecturaOperationCompleted
            End If
            Me.InvokeAsync("catTipoPuntoLectura", New Object() {String_1}, Me.catTipoPuntoLecturaOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoPuntoLecturaOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoPuntoLecturaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoPuntoLecturaCompleted(Me, New catTipoPuntoLecturaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Parameterless, returning ClsTipoSolicitudAcceso entries as repeated return elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoSolicitudAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoSolicitudAcceso()
            Dim results() As Object = Me.Invoke("catTipoSolicitudAcceso", New Object(-1) {})
            Return CType(results(0),ClsTipoSolicitudAcceso())
        End Function

        Public Overloads Sub catTipoSolicitudAccesoAsync()
            Me.catTipoSolicitudAccesoAsync(Nothing)
        End Sub

        Public Overloads Sub catTipoSolicitudAccesoAsync(ByVal userState As Object)
            If (Me.catTipoSolicitudAccesoOperationCompleted Is Nothing) Then
                Me.catTipoSolicitudAccesoOperationCompleted = AddressOf Me.OncatTipoSolicitudAccesoOperationCompleted
            End If
            Me.InvokeAsync("catTipoSolicitudAcceso", New Object(-1) {}, Me.catTipoSolicitudAccesoOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoSolicitudAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoSolicitudAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoSolicitudAccesoCompleted(Me, New catTipoSolicitudAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Parameterless. This operation and catTipoTramiteAcceso are separate, with separate
        ''' element types and events.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoSolicitudTramiteAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoSolicitudTramiteAcceso()
            ' No parameters are sent. The result is an array of the request-procedure type, and a
            ' nil response gives Nothing.
            Dim results() As Object = Me.Invoke("catTipoSolicitudTramiteAcceso", New Object(-1) {})
            Return CType(results(0),ClsTipoSolicitudTramiteAcceso())
        End Function

        Public Overloads Sub catTipoSolicitudTramiteAccesoAsync()
            Me.catTipoSolicitudTramiteAccesoAsync(Nothing)
        End Sub

        ''' <summary>
        ''' userState here is the key that CancelAsync uses, so keep a reference to it if this
        ''' particular call may need to be cancelled.
        ''' </summary>
        Public Overloads Sub catTipoSolicitudTramiteAccesoAsync(ByVal userState As Object)
            If (Me.catTipoSolicitudTramiteAccesoOperationCompleted Is Nothing) Then
                Me.catTipoSolicitudTramiteAccesoOperationCompleted = AddressOf Me.OncatTipoSolicitudTramiteAccesoOperationCompleted
            End If
            Me.InvokeAsync("catTipoSolicitudTramiteAcceso", New Object(-1) {}, Me.catTipoSolicitudTramiteAccesoOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoSolicitudTramiteAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoSolicitudTramiteAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoSolicitudTramiteAccesoCompleted(Me, New catTipoSolicitudTramiteAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Parameterless, returning ClsTipoTramiteAcceso entries. The request body is the bare
        ''' wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoTramiteAcceso() As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoTramiteAcceso()
            Dim results() As Object = Me.Invoke("catTipoTramiteAcceso", New Object(-1) {})
            Return CType(results(0),ClsTipoTramiteAcceso())
        End Function

        Public Overloads Sub catTipoTramiteAccesoAsync()
            Me.catTipoTramiteAccesoAsync(Nothing)
        End Sub

        Public Overloads Sub catTipoTramiteAccesoAsync(ByVal userState As Object)
            If (Me.catTipoTramiteAccesoOperationCompleted Is Nothing) Then
                Me.catTipoTramiteAccesoOperationCompleted = AddressOf Me.OncatTipoTramiteAccesoOperationCompleted
            End If
            Me.InvokeAsync("catTipoTramiteAcceso", New Object(-1) {}, Me.catTipoTramiteAccesoOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoTramiteAccesoOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoTramiteAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoTramiteAccesoCompleted(Me, New catTipoTramiteAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' A one-string ClsTipoCatalogo operation like catTipoCombustible. Results come only
        ''' through its own synchronous return or through catTipoTraspaleosCompleted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoTraspaleos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            Dim results() As Object = Me.Invoke("catTipoTraspaleos", New Object() {String_1})
            Return CType(results(0),ClsTipoCatalogo())
        End Function

        Public Overloads Sub catTipoTraspaleosAsync(ByVal String_1 As String)
            Me.catTipoTraspaleosAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub catTipoTraspaleosAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.catTipoTraspaleosOperationCompleted Is Nothing) Then
                Me.catTipoTraspaleosOperationCompleted = AddressOf Me.OncatTipoTraspaleosOperationCompleted
            End If
            Me.InvokeAsync("catTipoTraspaleos", New Object() {String_1}, Me.catTipoTraspaleosOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoTraspaleosOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoTraspaleosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoTraspaleosCompleted(Me, New catTipoTraspaleosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The last ClsTipoCatalogo operation, with the same shape as catTipoCombustible and one
        ''' nullable String_1 input.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function catTipoUnidades(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoCatalogo()
            Dim results() As Object = Me.Invoke("catTipoUnidades", New Object() {String_1})
            Return CType(results(0),ClsTipoCatalogo())
        End Function

        Public Overloads Sub catTipoUnidadesAsync(ByVal String_1 As String)
            Me.catTipoUnidadesAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub catTipoUnidadesAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.catTipoUnidadesOperationCompleted Is Nothing) Then
                Me.catTipoUnidadesOperationCompleted = AddressOf Me.OncatTipoUnidadesOperationCompleted
            End If
            Me.InvokeAsync("catTipoUnidades", New Object() {String_1}, Me.catTipoUnidadesOperationCompleted, userState)
        End Sub

        Private Sub OncatTipoUnidadesOperationCompleted(ByVal arg As Object)
            If (Not (Me.catTipoUnidadesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent catTipoUnidadesCompleted(Me, New catTipoUnidadesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes String_1 and returns ClsTipoArchivos entries. It is separate from
        ''' catTipoArchivoAcceso, which takes no input and returns ClsTipoArchivoAcceso.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbutilerias/", ResponseNamespace:="http://ediejbutilerias/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTiposArchivos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsTipoArchivos()
            ' The result is cast to the file-type array. A nil response gives Nothing.
            Dim results() As Object = Me.Invoke("getTiposArchivos", New Object() {String_1})
            Return CType(results(0),ClsTipoArchivos())
        End Function

        Public Overloads Sub getTiposArchivosAsync(ByVal String_1 As String)
            Me.getTiposArchivosAsync(String_1, Nothing)
        End Sub

        Public Overloads Sub getTiposArchivosAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.getTiposArchivosOperationCompleted Is Nothing) Then
                Me.getTiposArchivosOperationCompleted = AddressOf Me.OngetTiposArchivosOperationCompleted
            End If
            ' Like every Async method here, this returns without waiting for the response. The
            ' result is available only in getTiposArchivosCompleted.
            Me.InvokeAsync("getTiposArchivos", New Object() {String_1}, Me.getTiposArchivosOperationCompleted, userState)
        End Sub

        Private Sub OngetTiposArchivosOperationCompleted(ByVal arg As Object)
            If (Not (Me.getTiposArchivosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is the last completion callback. Like the others, it forwards the base's
                ' outcome as is and adds no retry or error handling.
                RaiseEvent getTiposArchivosCompleted(Me, New getTiposArchivosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Cancels only the pending call whose userState matches. Its Completed event still fires,
        ''' with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards straight to the base, so calling CancelAsync through a base-typed reference
            ' has the same effect.
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Decides whether an address points at a service on this machine. The Url logic and the
        ''' constructor depend on this to decide default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null address counts as not local, so it never enables or clears credentials.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed address, so such a
            ' value fails here, in the constructor or in the Url setter, before any base state
            ' changes.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other address ends here as not local, including a remote host on any port.
            Return false
        End Function
    End Class

End Namespace
