' Wraps the operations of a SOAP web service as methods of a client proxy that inherits
' SoapHttpClientProtocol, so callers pass typed objects and get typed results back. For most
' operations, a synchronous function hands its arguments to Invoke and casts the first reply
' element. A pair of asynchronous overloads forwards to InvokeAsync with a completion callback.
' The callback fields at the top are the only state the class keeps, and each is filled on the
' first asynchronous call of its operation and reused after that. When a reply arrives, a private
' handler repackages the base class's InvokeCompletedEventArgs into an operation-specific argument
' and raises the matching Completed event, so listeners must be attached by then.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    Partial Public Class EdiSessionEJBControlWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback for cambioConsignacionDocumento; it stays Nothing until the first
        ''' asynchronous call creates it, after which one delegate serves every later call on this
        ''' proxy instance.
        ''' </summary>
        Private cambioConsignacionDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for captCartaNoAdeudoDocumento, set and reused as
        ''' described for the field above.
        ''' </summary>
        Private captCartaNoAdeudoDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for captPermisoEntradaDocumento.
        ''' </summary>
        Private captPermisoEntradaDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for captPermisoFondeoDocumento.
        ''' </summary>
        Private captPermisoFondeoDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for captPermisoSalidaDocumento.
        ''' </summary>
        Private captPermisoSalidaDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily created completion callback for consultaDocumentoCartaNoAdeudo.
        ''' </summary>
        Private consultaDocumentoCartaNoAdeudoOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub cambioConsignacionDocumentoAsync(ByVal ClsCambioConsignacion_1 As ClsCambioConsignacion, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' The Nothing check means the delegate is built once per proxy rather than on every
            ' call; since it points at an instance method, completions always route back through
            ' this object.
            If (Me.cambioConsignacionDocumentoOperationCompleted Is Nothing) Then
                Me.cambioConsignacionDocumentoOperationCompleted = AddressOf Me.OncambioConsignacionDocumentoOperationCompleted
            End If
            ' The array order must follow the operation's parameter order, because the values are
            ' serialized position by position into the wrapped request; swapping
            ' ClsValidaUsuario_3 and ClsCifrado_4 would send each under the other's element. The
            ' call returns immediately, and userState comes back untouched in the completion
            ' arguments so a caller can tell overlapping calls apart.
            Me.InvokeAsync("cambioConsignacionDocumento", New Object() {ClsCambioConsignacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.cambioConsignacionDocumentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the asynchronous exchange ends, whether it succeeded,
        ''' failed or was cancelled.
        ''' </summary>
        Private Sub OncambioConsignacionDocumentoOperationCompleted(ByVal arg As Object)
            ' The hidden delegate field behind the event is Nothing when no handler is attached;
            ' in that case the outcome, including any error, is discarded without notice.
            If (Not (Me.cambioConsignacionDocumentoCompletedEvent) Is Nothing) Then
                ' The base class passes its InvokeCompletedEventArgs as a plain Object, and this
                ' cast recovers the result, error and cancellation data.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel alongside Results, so a handler should check them
                ' before reading the result; after a failure there is no usable reply in Results.
                RaiseEvent cambioConsignacionDocumentoCompleted(Me, New cambioConsignacionDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function captCartaNoAdeudoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCaptCartanoAdeudo_1 As ClsCaptCartanoAdeudo, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Blocks the calling thread until the response arrives; a SOAP fault or transport
            ' failure surfaces as an exception thrown from Invoke, not as a return value.
            Dim results() As Object = Me.Invoke("captCartaNoAdeudoDocumento", New Object() {ClsCaptCartanoAdeudo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' Element 0 is the deserialized "return" element of the wrapped response; because it
            ' is declared nullable, a nil reply arrives as Nothing, and casting Nothing to String
            ' yields Nothing without an exception.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub captCartaNoAdeudoDocumentoAsync(ByVal ClsCaptCartanoAdeudo_1 As ClsCaptCartanoAdeudo, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            ' Passing Nothing as userState leaves the completion arguments with no token, so
            ' callers issuing several of these at once cannot match replies to requests by state.
            Me.captCartaNoAdeudoDocumentoAsync(ClsCaptCartanoAdeudo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub captCartaNoAdeudoDocumentoAsync(ByVal ClsCaptCartanoAdeudo_1 As ClsCaptCartanoAdeudo, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' Lazy creation of the shared callback, same as for cambioConsignacionDocumento.
            If (Me.captCartaNoAdeudoDocumentoOperationCompleted Is Nothing) Then
                Me.captCartaNoAdeudoDocumentoOperationCompleted = AddressOf Me.OncaptCartaNoAdeudoDocumentoOperationCompleted
            End If
            ' Same four values in the same order as the synchronous captCartaNoAdeudoDocumento
            ' sends, so both paths produce identical requests.
            Me.InvokeAsync("captCartaNoAdeudoDocumento", New Object() {ClsCaptCartanoAdeudo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.captCartaNoAdeudoDocumentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for captCartaNoAdeudoDocumento; it is reached only through the
        ''' delegate stored in its field.
        ''' </summary>
        Private Sub OncaptCartaNoAdeudoDocumentoOperationCompleted(ByVal arg As Object)
            ' Without a subscribed handler, the reply is dropped.
            If (Not (Me.captCartaNoAdeudoDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event argument receives the raw Results array; its first element is
                ' the string the synchronous version would have returned.
                RaiseEvent captCartaNoAdeudoDocumentoCompleted(Me, New captCartaNoAdeudoDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function captPermisoEntradaDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCaptPermisoEntrada_1 As ClsCaptPermisoEntrada, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Same blocking request as captCartaNoAdeudoDocumento, differing only in the operation
            ' name and the type of the first argument.
            Dim results() As Object = Me.Invoke("captPermisoEntradaDocumento", New Object() {ClsCaptPermisoEntrada_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' A nil "return" element gives Nothing here, exactly as for the other string-returning
            ' calls.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub captPermisoEntradaDocumentoAsync(ByVal ClsCaptPermisoEntrada_1 As ClsCaptPermisoEntrada, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            ' Forwards with a Nothing userState, so completion arguments carry no caller token.
            Me.captPermisoEntradaDocumentoAsync(ClsCaptPermisoEntrada_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub captPermisoEntradaDocumentoAsync(ByVal ClsCaptPermisoEntrada_1 As ClsCaptPermisoEntrada, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' Creates the callback on first use and keeps it for later calls.
            If (Me.captPermisoEntradaDocumentoOperationCompleted Is Nothing) Then
                Me.captPermisoEntradaDocumentoOperationCompleted = AddressOf Me.OncaptPermisoEntradaDocumentoOperationCompleted
            End If
            ' Argument order mirrors the synchronous captPermisoEntradaDocumento call.
            Me.InvokeAsync("captPermisoEntradaDocumento", New Object() {ClsCaptPermisoEntrada_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.captPermisoEntradaDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OncaptPermisoEntradaDocumentoOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached, which discards the outcome.
            If (Not (Me.captPermisoEntradaDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through unchanged into the
                ' typed argument.
                RaiseEvent captPermisoEntradaDocumentoCompleted(Me, New captPermisoEntradaDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function captPermisoFondeoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCaptPermisoFondeo_1 As ClsCaptPermisoFondeo, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Blocking request; exceptions from the service or the transport propagate to the
            ' caller.
            Dim results() As Object = Me.Invoke("captPermisoFondeoDocumento", New Object() {ClsCaptPermisoFondeo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' Returns the first response element as a string, or Nothing when the service returns
            ' nil.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub captPermisoFondeoDocumentoAsync(ByVal ClsCaptPermisoFondeo_1 As ClsCaptPermisoFondeo, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            ' Stateless overload; it relies on the five-argument version for all the work.
            Me.captPermisoFondeoDocumentoAsync(ClsCaptPermisoFondeo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub captPermisoFondeoDocumentoAsync(ByVal ClsCaptPermisoFondeo_1 As ClsCaptPermisoFondeo, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' Lazy callback creation, identical in purpose to the other operations.
            If (Me.captPermisoFondeoDocumentoOperationCompleted Is Nothing) Then
                Me.captPermisoFondeoDocumentoOperationCompleted = AddressOf Me.OncaptPermisoFondeoDocumentoOperationCompleted
            End If
            ' Values must stay in the same order as the synchronous captPermisoFondeoDocumento
            ' sends them.
            Me.InvokeAsync("captPermisoFondeoDocumento", New Object() {ClsCaptPermisoFondeo_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.captPermisoFondeoDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OncaptPermisoFondeoDocumentoOperationCompleted(ByVal arg As Object)
            ' Outcome is ignored unless a handler has subscribed to the completed event.
            If (Not (Me.captPermisoFondeoDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed argument built from the base class's raw completion data.
                RaiseEvent captPermisoFondeoDocumentoCompleted(Me, New captPermisoFondeoDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function captPermisoSalidaDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCaptPermisoSalida_1 As ClsCaptPermisoSalida, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Blocking request with the same four-argument shape as the other capture operations.
            Dim results() As Object = Me.Invoke("captPermisoSalidaDocumento", New Object() {ClsCaptPermisoSalida_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' Nothing is returned when the reply's "return" element is nil.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub captPermisoSalidaDocumentoAsync(ByVal ClsCaptPermisoSalida_1 As ClsCaptPermisoSalida, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            ' Forwards with Nothing as userState.
            Me.captPermisoSalidaDocumentoAsync(ClsCaptPermisoSalida_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub captPermisoSalidaDocumentoAsync(ByVal ClsCaptPermisoSalida_1 As ClsCaptPermisoSalida, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' One delegate per proxy, created on the first asynchronous call.
            If (Me.captPermisoSalidaDocumentoOperationCompleted Is Nothing) Then
                Me.captPermisoSalidaDocumentoOperationCompleted = AddressOf Me.OncaptPermisoSalidaDocumentoOperationCompleted
            End If
            ' Positional argument array; its order must match the synchronous
            ' captPermisoSalidaDocumento.
            Me.InvokeAsync("captPermisoSalidaDocumento", New Object() {ClsCaptPermisoSalida_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.captPermisoSalidaDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OncaptPermisoSalidaDocumentoOperationCompleted(ByVal arg As Object)
            ' No subscriber means the reply is discarded.
            If (Not (Me.captPermisoSalidaDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must inspect Error and Cancelled before trusting the result.
                RaiseEvent captPermisoSalidaDocumentoCompleted(Me, New captPermisoSalidaDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function consultaDocumentoCartaNoAdeudo(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Documento_1 As Documento) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsCaptCartanoAdeudo
            ' Only one value is sent, because this operation takes just Documento_1; a Nothing
            ' argument is still written as a nil element since it is marked nullable.
            Dim results() As Object = Me.Invoke("consultaDocumentoCartaNoAdeudo", New Object() {Documento_1})
            ' Unlike the string-returning calls above, the reply is deserialized into
            ' ClsCaptCartanoAdeudo, the same type passed as the first argument of
            ' captCartaNoAdeudoDocumento; a nil reply yields Nothing.
            Return CType(results(0),ClsCaptCartanoAdeudo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub consultaDocumentoCartaNoAdeudoAsync(ByVal Documento_1 As Documento)
            ' Single-argument overload that supplies a Nothing userState.
            Me.consultaDocumentoCartaNoAdeudoAsync(Documento_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub consultaDocumentoCartaNoAdeudoAsync(ByVal Documento_1 As Documento, ByVal userState As Object)
            ' Creates the completion delegate once and keeps it in its field.
            If (Me.consultaDocumentoCartaNoAdeudoOperationCompleted Is Nothing) Then
                Me.consultaDocumentoCartaNoAdeudoOperationCompleted = AddressOf Me.OnconsultaDocumentoCartaNoAdeudoOperationCompleted
            End If
            ' Returns at once; the reply reaches the caller only through the completed event.
            Me.InvokeAsync("consultaDocumentoCartaNoAdeudo", New Object() {Documento_1}, Me.consultaDocumentoCartaNoAdeudoOperationCompleted, userState)
        End Sub
        
        Private Sub OnconsultaDocumentoCartaNoAdeudoOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the retrieved document is discarded.
            If (Not (Me.consultaDocumentoCartaNoAdeudoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The first element of Results holds the deserialized ClsCaptCartanoAdeudo when
                ' the call succeeded.
                RaiseEvent consultaDocumentoCartaNoAdeudoCompleted(Me, New consultaDocumentoCartaNoAdeudoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
