' Exposes the operations of a SOAP web service as ordinary methods on a client proxy built on
' SoapHttpClientProtocol. Each blocking method passes its operation name and arguments to Invoke,
' which serializes them as a wrapped literal document request, sends it, and returns the reply as
' an object array whose first element is cast to the declared return type. Each pair of
' asynchronous overloads funnels into the overload that takes userState. That overload caches a
' SendOrPostCallback in a private field and starts InvokeAsync. When the reply arrives, the
' matching On...OperationCompleted handler wraps the outcome in typed event arguments and raises
' the completion event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    Partial Public Class EdiSessionEJBControlWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the delegate that InvokeAsync calls when an asynchronous
        ''' OperacionObtieneNombreAlmacen request ends. It stays Nothing until the first
        ''' asynchronous call creates it, and later calls reuse it.
        ''' </summary>
        Private OperacionObtieneNombreAlmacenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for OperacionObtieneNombreRecinto, filled and reused
        ''' the same way.
        ''' </summary>
        Private OperacionObtieneNombreRecintoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for OperacionObtieneViaje.
        ''' </summary>
        Private OperacionObtieneViajeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for PlaneacionConsulta.
        ''' </summary>
        Private PlaneacionConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for PlaneacionConsultaManifiesto.
        ''' </summary>
        Private PlaneacionConsultaManifiestoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for PlaneacionDocumento.
        ''' </summary>
        Private PlaneacionDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Runs when an asynchronous OperacionObtieneMovimientosPlaneadosMaximaPartida call
        ''' finishes. The base class delivers it through the context captured when the call started,
        ''' so a UI caller gets it on its own thread.
        ''' </summary>
        Private Sub OnOperacionObtieneMovimientosPlaneadosMaximaPartidaOperationCompleted(ByVal arg As Object)
            ' Visual Basic keeps an event's handlers in a hidden field named after the event plus
            ' Event. If that field is Nothing, nobody is listening, so the handler returns before
            ' building any argument objects.
            If (Not (Me.OperacionObtieneMovimientosPlaneadosMaximaPartidaCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs here, so this cast does
                ' not fail for calls that InvokeAsync started.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' or cancelled call still raises the event, so handlers must check Error and
                ' Cancelled before reading the result.
                RaiseEvent OperacionObtieneMovimientosPlaneadosMaximaPartidaCompleted(Me, New OperacionObtieneMovimientosPlaneadosMaximaPartidaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OperacionObtieneNombreAlmacen(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long)) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The string must equal this method's name, because Invoke finds the SOAP attributes
            ' by that name on this class. The array order must match the parameter list. A Nothing
            ' Long_1 is sent as a nil element because IsNullable is set. A SOAP fault surfaces
            ' here as an exception rather than as a return value.
            Dim results() As Object = Me.Invoke("OperacionObtieneNombreAlmacen", New Object() {Long_1})
            ' Element zero is the return value. A nil return element yields Nothing, so callers
            ' must allow for a missing name.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneNombreAlmacenAsync(ByVal Long_1 As System.Nullable(Of Long))
            ' Passes Nothing as userState, so the completion arguments carry no caller state.
            Me.OperacionObtieneNombreAlmacenAsync(Long_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneNombreAlmacenAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal userState As Object)
            ' The delegate is built only on the first asynchronous call and then reused. Clearing
            ' the field would only cause it to be rebuilt.
            If (Me.OperacionObtieneNombreAlmacenOperationCompleted Is Nothing) Then
                Me.OperacionObtieneNombreAlmacenOperationCompleted = AddressOf Me.OnOperacionObtieneNombreAlmacenOperationCompleted
            End If
            ' Returns at once. The result, or any error, comes back only through the callback,
            ' where Error is set instead of an exception being thrown. userState returns unchanged
            ' in the event arguments and is the key that CancelAsync uses to cancel this call.
            Me.InvokeAsync("OperacionObtieneNombreAlmacen", New Object() {Long_1}, Me.OperacionObtieneNombreAlmacenOperationCompleted, userState)
        End Sub
        
        Private Sub OnOperacionObtieneNombreAlmacenOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached to
            ' OperacionObtieneNombreAlmacenCompleted.
            If (Not (Me.OperacionObtieneNombreAlmacenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the untyped outcome so that handlers get the name without casting results
                ' themselves.
                RaiseEvent OperacionObtieneNombreAlmacenCompleted(Me, New OperacionObtieneNombreAlmacenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OperacionObtieneNombreRecinto(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long)) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Same call pattern as OperacionObtieneNombreAlmacen: the name string must match this
            ' method, and a Nothing argument is sent as nil.
            Dim results() As Object = Me.Invoke("OperacionObtieneNombreRecinto", New Object() {Long_1})
            ' A nil reply becomes Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneNombreRecintoAsync(ByVal Long_1 As System.Nullable(Of Long))
            ' Delegates to the userState overload with Nothing as the state.
            Me.OperacionObtieneNombreRecintoAsync(Long_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneNombreRecintoAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal userState As Object)
            ' First use installs the completion delegate; later calls reuse it.
            If (Me.OperacionObtieneNombreRecintoOperationCompleted Is Nothing) Then
                Me.OperacionObtieneNombreRecintoOperationCompleted = AddressOf Me.OnOperacionObtieneNombreRecintoOperationCompleted
            End If
            ' Any failure arrives through the completion event, not as an exception from this
            ' call.
            Me.InvokeAsync("OperacionObtieneNombreRecinto", New Object() {Long_1}, Me.OperacionObtieneNombreRecintoOperationCompleted, userState)
        End Sub
        
        Private Sub OnOperacionObtieneNombreRecintoOperationCompleted(ByVal arg As Object)
            ' Returns early when no listener is attached.
            If (Not (Me.OperacionObtieneNombreRecintoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled pass through, so handlers see failures here.
                RaiseEvent OperacionObtieneNombreRecintoCompleted(Me, New OperacionObtieneNombreRecintoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OperacionObtieneViaje(ByVal long_1 As Long) As <System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false), System.Xml.Serialization.XmlArrayAttribute("return", IsNullable:=true)> Viajes()
            ' long_1 is a plain Long, not Nullable, so a value is always sent. Zero goes over as 0
            ' and never as nil.
            Dim results() As Object = Me.Invoke("OperacionObtieneViaje", New Object() {long_1})
            ' The reply is an array inside a return element whose entries are item elements. A nil
            ' or absent return gives Nothing, and an empty one gives a zero-length array, so test
            ' for Nothing before looping.
            Return CType(results(0),Viajes())
        End Function
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneViajeAsync(ByVal long_1 As Long)
            ' Forwards with no user state.
            Me.OperacionObtieneViajeAsync(long_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneViajeAsync(ByVal long_1 As Long, ByVal userState As Object)
            ' Lazily binds the completion handler once.
            If (Me.OperacionObtieneViajeOperationCompleted Is Nothing) Then
                Me.OperacionObtieneViajeOperationCompleted = AddressOf Me.OnOperacionObtieneViajeOperationCompleted
            End If
            ' Boxes long_1 into the argument array in the same position as the parameter.
            Me.InvokeAsync("OperacionObtieneViaje", New Object() {long_1}, Me.OperacionObtieneViajeOperationCompleted, userState)
        End Sub
        
        Private Sub OnOperacionObtieneViajeOperationCompleted(ByVal arg As Object)
            ' No listener means no event arguments are built.
            If (Not (Me.OperacionObtieneViajeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments expose the array; the cast from results happens inside them.
                RaiseEvent OperacionObtieneViajeCompleted(Me, New OperacionObtieneViajeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PlaneacionConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsPlaneacion
            ' The three arguments go in the order of the wrapped request's child elements. Any of
            ' them may be Nothing and is then sent as a nil element instead of being left out.
            Dim results() As Object = Me.Invoke("PlaneacionConsulta", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' Returns Nothing when the service replies with a nil return element.
            Return CType(results(0),ClsPlaneacion)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PlaneacionConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado)
            ' Forwards to the state-taking overload with Nothing.
            Me.PlaneacionConsultaAsync(Long_1, ClsValidaUsuario_2, ClsCifrado_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PlaneacionConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado, ByVal userState As Object)
            ' Creates the shared completion delegate on first use.
            If (Me.PlaneacionConsultaOperationCompleted Is Nothing) Then
                Me.PlaneacionConsultaOperationCompleted = AddressOf Me.OnPlaneacionConsultaOperationCompleted
            End If
            ' The argument order here must stay identical to the blocking PlaneacionConsulta call,
            ' since both serialize against the same parameter list.
            Me.InvokeAsync("PlaneacionConsulta", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3}, Me.PlaneacionConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaneacionConsultaOperationCompleted(ByVal arg As Object)
            ' Exits when nothing is subscribed to PlaneacionConsultaCompleted.
            If (Not (Me.PlaneacionConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the base outcome through unchanged, including any transport or fault
                ' error.
                RaiseEvent PlaneacionConsultaCompleted(Me, New PlaneacionConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PlaneacionConsultaManifiesto(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsPlaneacion
            ' Same argument shape and return type as PlaneacionConsulta but a different remote
            ' operation. When editing, keep the name strings apart so each method reaches its own
            ' operation.
            Dim results() As Object = Me.Invoke("PlaneacionConsultaManifiesto", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' A nil return element gives Nothing.
            Return CType(results(0),ClsPlaneacion)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PlaneacionConsultaManifiestoAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado)
            ' Forwards with no user state.
            Me.PlaneacionConsultaManifiestoAsync(Long_1, ClsValidaUsuario_2, ClsCifrado_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PlaneacionConsultaManifiestoAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado, ByVal userState As Object)
            ' Lazily binds the completion handler once.
            If (Me.PlaneacionConsultaManifiestoOperationCompleted Is Nothing) Then
                Me.PlaneacionConsultaManifiestoOperationCompleted = AddressOf Me.OnPlaneacionConsultaManifiestoOperationCompleted
            End If
            ' The array order mirrors the blocking call's parameter list.
            Me.InvokeAsync("PlaneacionConsultaManifiesto", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3}, Me.PlaneacionConsultaManifiestoOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaneacionConsultaManifiestoOperationCompleted(ByVal arg As Object)
            ' Skips work when there are no subscribers.
            If (Not (Me.PlaneacionConsultaManifiestoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome for PlaneacionConsultaManifiestoCompleted handlers.
                RaiseEvent PlaneacionConsultaManifiestoCompleted(Me, New PlaneacionConsultaManifiestoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PlaneacionDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsPlaneacion_1 As ClsPlaneacion, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Sends four arguments in declared order. String_2 set to Nothing is sent as nil,
            ' while an empty string is sent as an empty element, so the service can tell the two
            ' apart.
            Dim results() As Object = Me.Invoke("PlaneacionDocumento", New Object() {ClsPlaneacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' The reply is a string, which is Nothing when the return element is nil.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub PlaneacionDocumentoAsync(ByVal ClsPlaneacion_1 As ClsPlaneacion, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            ' Forwards with no user state.
            Me.PlaneacionDocumentoAsync(ClsPlaneacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PlaneacionDocumentoAsync(ByVal ClsPlaneacion_1 As ClsPlaneacion, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' Lazily binds the completion handler once.
            If (Me.PlaneacionDocumentoOperationCompleted Is Nothing) Then
                Me.PlaneacionDocumentoOperationCompleted = AddressOf Me.OnPlaneacionDocumentoOperationCompleted
            End If
            ' Starts the request without blocking; the outcome arrives through
            ' PlaneacionDocumentoCompleted.
            Me.InvokeAsync("PlaneacionDocumento", New Object() {ClsPlaneacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.PlaneacionDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaneacionDocumentoOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.PlaneacionDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through, so a failed request is reported rather
                ' than lost.
                RaiseEvent PlaneacionDocumentoCompleted(Me, New PlaneacionDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Planeacion_Integracion(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Planeacion_2 As Planeacion, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> System.Nullable(Of Boolean)
            ' Same three-argument pattern, with a Planeacion object in second position. Each
            ' Nothing argument is sent as nil.
            Dim results() As Object = Me.Invoke("Planeacion_Integracion", New Object() {Long_1, Planeacion_2, ClsCifrado_3})
            ' CType turns a nil reply into a Nullable with no value, so True, False and no answer
            ' stay distinct. Test HasValue before reading Value.
            Return CType(results(0),System.Nullable(Of Boolean))
        End Function
        
    End Class
    
End Namespace
