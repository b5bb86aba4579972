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
        ''' Declaring an event in Visual Basic also creates a hidden delegate field with the event's
        ''' name plus an Event suffix. The completion callbacks below test that field against
        ''' Nothing to see whether any handler is attached.
        ''' </summary>
        Public Event UtileriasObtienePlaneacionCompletaCompleted As UtileriasObtienePlaneacionCompletaCompletedEventHandler
        
        Public Event ValidaEmpresaPorPatenteCompleted As ValidaEmpresaPorPatenteCompletedEventHandler
        
        Public Event actaProgramacionDocumentoCompleted As actaProgramacionDocumentoCompletedEventHandler
        
        Public Event cambioConsignacionDocumentoCompleted As cambioConsignacionDocumentoCompletedEventHandler
        
        Public Event captCartaNoAdeudoDocumentoCompleted As captCartaNoAdeudoDocumentoCompletedEventHandler
        
        Public Event captPermisoEntradaDocumentoCompleted As captPermisoEntradaDocumentoCompletedEventHandler
        
        Public Event captPermisoFondeoDocumentoCompleted As captPermisoFondeoDocumentoCompletedEventHandler
        
        Public Event captPermisoSalidaDocumentoCompleted As captPermisoSalidaDocumentoCompletedEventHandler
        
        Public Event consultaDocumentoCartaNoAdeudoCompleted As consultaDocumentoCartaNoAdeudoCompletedEventHandler
        
        Public Event obtieneFacturasImpoExpoCompleted As obtieneFacturasImpoExpoCompletedEventHandler
        
        Public Event obtieneMercanciaFacturadaCompleted As obtieneMercanciaFacturadaCompletedEventHandler
        
        Public Event sLiberacionDocumentoCompleted As sLiberacionDocumentoCompletedEventHandler
        
        Public Event versionObtenerCambiosCompleted As versionObtenerCambiosCompletedEventHandler
        
        Public Event versionValidaPorEmpresaCompleted As versionValidaPorEmpresaCompletedEventHandler
        
        ''' <summary>
        ''' The empty SOAPAction and the wrapped literal style mean each request body holds one
        ''' element named after the operation, in the service namespace. The arguments are its child
        ''' elements in declaration order. Because every parameter is marked IsNullable, a Nothing
        ''' argument, including a Long_1 without a value, goes out as an element marked xsi:nil
        ''' rather than being left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AduanaMultipleConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsDocumento
            ' This blocks the calling thread until the response arrives or the request fails. A
            ' SOAP fault or transport error is thrown here.
            Dim results() As Object = Me.Invoke("AduanaMultipleConsulta", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' The first result is the element named "return". Because it is nullable, the call can
            ' return Nothing without an error.
            Return CType(results(0),ClsDocumento)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the completion event carries Nothing as UserState, so
        ''' handlers cannot tell apart overlapping calls started through this overload.
        ''' </summary>
        Public Overloads Sub AduanaMultipleConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado)
            Me.AduanaMultipleConsultaAsync(Long_1, ClsValidaUsuario_2, ClsCifrado_3, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back unchanged in the event arguments. It is also the
        ''' token that CancelAsync takes to cancel this particular pending call.
        ''' </summary>
        Public Overloads Sub AduanaMultipleConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado, ByVal userState As Object)
            ' The callback delegate is created on first use and then shared by every later
            ' asynchronous call of this operation.
            If (Me.AduanaMultipleConsultaOperationCompleted Is Nothing) Then
                ' Assigning only when the field is Nothing avoids building a new delegate on every
                ' call. The same delegate then serves every call started on this proxy instance.
                Me.AduanaMultipleConsultaOperationCompleted = AddressOf Me.OnAduanaMultipleConsultaOperationCompleted
            End If
            ' This returns at once. Each call still in flight needs a distinct userState, and
            ' reusing one that is pending makes InvokeAsync throw. The completion callback runs on
            ' the context captured when the call started, which is the UI thread when started from
            ' a form.
            Me.InvokeAsync("AduanaMultipleConsulta", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3}, Me.AduanaMultipleConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnAduanaMultipleConsultaOperationCompleted(ByVal arg As Object)
            ' With no handler attached the outcome is dropped. This includes any error, because
            ' asynchronous failures travel in invokeArgs.Error instead of being thrown.
            If (Not (Me.AduanaMultipleConsultaCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs, so this cast
                ' holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied over as received, so a
                ' handler has to check Error and Cancelled itself before it reads any result.
                RaiseEvent AduanaMultipleConsultaCompleted(Me, New AduanaMultipleConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AduanaMultipleDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsAduanaMultiple_1 As ClsAduanaMultiple, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Invoke finds the operation by this name on the calling class and maps the array by
            ' position onto that method's parameters. The name must therefore match the method,
            ' and the array order must match the parameter list, or values are sent under the
            ' wrong element names or fail to serialize.
            Dim results() As Object = Me.Invoke("AduanaMultipleDocumento", New Object() {ClsAduanaMultiple_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' The reply element is nullable, so an absent answer comes back as Nothing rather than
            ' as an empty string, and callers must allow for that.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AduanaMultipleDocumentoAsync(ByVal ClsAduanaMultiple_1 As ClsAduanaMultiple, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            ' Calls from both overloads share one callback, so their outcomes all arrive through
            ' the same AduanaMultipleDocumentoCompleted event.
            Me.AduanaMultipleDocumentoAsync(ClsAduanaMultiple_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        Public Overloads Sub AduanaMultipleDocumentoAsync(ByVal ClsAduanaMultiple_1 As ClsAduanaMultiple, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' The callback field is created lazily here in the same way as for the consultation
            ' operation, and is then kept for the life of this proxy instance.
            If (Me.AduanaMultipleDocumentoOperationCompleted Is Nothing) Then
                Me.AduanaMultipleDocumentoOperationCompleted = AddressOf Me.OnAduanaMultipleDocumentoOperationCompleted
            End If
            ' The argument order in this array must match the synchronous method's parameter list,
            ' for the same reason as in the Invoke call above.
            Me.InvokeAsync("AduanaMultipleDocumento", New Object() {ClsAduanaMultiple_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.AduanaMultipleDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnAduanaMultipleDocumentoOperationCompleted(ByVal arg As Object)
            ' The event field is read at completion time, not at start. A handler attached after
            ' the call began still receives the outcome, and one removed in the meantime does not.
            If (Not (Me.AduanaMultipleDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is handed over whole. As in the synchronous call, the
                ' string answer is in its first slot.
                RaiseEvent AduanaMultipleDocumentoCompleted(Me, New AduanaMultipleDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other two operations, this one takes three plain strings and sends no
        ''' ClsValidaUsuario or ClsCifrado object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvisoArriboConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsAvisoArribo
            ' Three Nothing strings are still sent, as nil elements, because every parameter is
            ' marked nullable. No check on them happens on this side before the request goes out.
            Dim results() As Object = Me.Invoke("AvisoArriboConsulta", New Object() {String_1, String_2, String_3})
            ' CType on Nothing yields Nothing, so an empty reply reaches the caller as a null
            ' ClsAvisoArribo rather than as an exception.
            Return CType(results(0),ClsAvisoArribo)
        End Function
        
        Public Overloads Sub AvisoArriboConsultaAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String)
            ' This forwards with Nothing as userState, like the other short overloads, so
            ' overlapping calls made this way cannot be told apart in the handler.
            Me.AvisoArriboConsultaAsync(String_1, String_2, String_3, Nothing)
        End Sub
        
        Public Overloads Sub AvisoArriboConsultaAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal userState As Object)
            ' The userState must be unique among all pending calls on this proxy instance, not
            ' only among calls of this operation, because InvokeAsync tracks every in-flight call
            ' of the instance together.
            If (Me.AvisoArriboConsultaOperationCompleted Is Nothing) Then
                Me.AvisoArriboConsultaOperationCompleted = AddressOf Me.OnAvisoArriboConsultaOperationCompleted
            End If
            ' The operation name passed here must match the synchronous AvisoArriboConsulta
            ' method, because InvokeAsync takes the SOAP mapping from that method's attributes.
            Me.InvokeAsync("AvisoArriboConsulta", New Object() {String_1, String_2, String_3}, Me.AvisoArriboConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnAvisoArriboConsultaOperationCompleted(ByVal arg As Object)
            ' This is the same pattern as the other handlers: the result and any error reach the
            ' caller only through the event.
            If (Not (Me.AvisoArriboConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' If a handler throws, the exception escapes from this callback on the captured
                ' context, not from the Async method that started the call.
                RaiseEvent AvisoArriboConsultaCompleted(Me, New AvisoArriboConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
