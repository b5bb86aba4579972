' Acts as a SOAP client for a remote service and exposes each remote operation three ways. A
' blocking method calls Invoke and casts the first element of the returned array. An Async
' overload pair starts a non-blocking call through InvokeAsync. A private completion handler turns
' the framework's InvokeCompletedEventArgs into a typed Completed event. The only state the
' operations share is one SendOrPostCallback field per operation, created on the first async call
' and reused afterwards, and async results reach callers only through those events. Option Strict
' Off lets implicit narrowing conversions and late binding compile in this file.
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
        ''' Completion delegate for SolicitudMultipleConsulta async calls. It stays Nothing until
        ''' the first async call, then holds one delegate that every later InvokeAsync for that
        ''' operation reuses, so calls do not each build a new one. The fields below follow the same
        ''' rule for their own operations.
        ''' </summary>
        Private SolicitudMultipleConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SolicitudMultipleConsultaFrecuenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SolicitudMultipleDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UtileriasObtienePlaneacionCompletaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidaEmpresaPorPatenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private actaProgramacionDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The empty first argument sends an empty SOAPAction header. Literal use with Wrapped
        ''' style places the parameters, in declaration order, as child elements of one wrapper
        ''' element named after the operation, in the request namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolicitudMultipleConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsSolMultiple
            ' Invoke blocks until the reply arrives and throws SoapException for a SOAP fault or
            ' WebException for a transport failure. Because each parameter is marked IsNullable, a
            ' Nothing string is sent as an element flagged xsi:nil rather than being left out.
            Dim results() As Object = Me.Invoke("SolicitudMultipleConsulta", New Object() {String_1, String_2, String_3})
            ' Invoke returns the return value at index 0 followed by any out or ref values. With
            ' three plain input parameters the array holds just that one value, and a nil return
            ' element casts to Nothing.
            Return CType(results(0),ClsSolMultiple)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state, so the Completed event reports a Nothing UserState and
        ''' calls started this way cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub SolicitudMultipleConsultaAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String)
            Me.SolicitudMultipleConsultaAsync(String_1, String_2, String_3, Nothing)
        End Sub
        
        Public Overloads Sub SolicitudMultipleConsultaAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal userState As Object)
            If (Me.SolicitudMultipleConsultaOperationCompleted Is Nothing) Then
                Me.SolicitudMultipleConsultaOperationCompleted = AddressOf Me.OnSolicitudMultipleConsultaOperationCompleted
            End If
            ' InvokeAsync returns at once. When the call finishes, the framework posts the stored
            ' delegate through the SynchronizationContext captured here, so in a UI application
            ' the handler runs on the thread that started the call. userState comes back unchanged
            ' in the event arguments.
            Me.InvokeAsync("SolicitudMultipleConsulta", New Object() {String_1, String_2, String_3}, Me.SolicitudMultipleConsultaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion data as Object and republishes it as this
        ''' operation's public event.
        ''' </summary>
        Private Sub OnSolicitudMultipleConsultaOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing while no handler is attached. In that case the
            ' result, any error and the cancellation flag are all dropped without notice, so
            ' handlers must be attached before the call starts.
            If (Not (Me.SolicitudMultipleConsultaCompletedEvent) Is Nothing) Then
                ' The framework hands this callback an InvokeCompletedEventArgs, which is why the
                ' cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, not just its first element. Error is set
                ' when the call failed and Cancelled when it was cancelled, so handlers need to
                ' check these before using the result.
                RaiseEvent SolicitudMultipleConsultaCompleted(Me, New SolicitudMultipleConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolicitudMultipleConsultaFrecuente(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsSolMultiple()
            Dim results() As Object = Me.Invoke("SolicitudMultipleConsultaFrecuente", New Object() {String_1, String_2, String_3})
            ' Unlike SolicitudMultipleConsulta, index 0 here holds a ClsSolMultiple array built
            ' from the repeated return elements of the reply, so one request can yield several
            ' results.
            Return CType(results(0),ClsSolMultiple())
        End Function
        
        Public Overloads Sub SolicitudMultipleConsultaFrecuenteAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String)
            Me.SolicitudMultipleConsultaFrecuenteAsync(String_1, String_2, String_3, Nothing)
        End Sub
        
        Public Overloads Sub SolicitudMultipleConsultaFrecuenteAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal userState As Object)
            If (Me.SolicitudMultipleConsultaFrecuenteOperationCompleted Is Nothing) Then
                Me.SolicitudMultipleConsultaFrecuenteOperationCompleted = AddressOf Me.OnSolicitudMultipleConsultaFrecuenteOperationCompleted
            End If
            ' Same start sequence as SolicitudMultipleConsultaAsync, but with its own delegate
            ' field, so completions reach only this operation's event.
            Me.InvokeAsync("SolicitudMultipleConsultaFrecuente", New Object() {String_1, String_2, String_3}, Me.SolicitudMultipleConsultaFrecuenteOperationCompleted, userState)
        End Sub
        
        Private Sub OnSolicitudMultipleConsultaFrecuenteOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolicitudMultipleConsultaFrecuenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SolicitudMultipleConsultaFrecuenteCompleted(Me, New SolicitudMultipleConsultaFrecuenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ClsSolMultiple argument is serialized as a nested element whose children are its
        ''' public members. Passing Nothing sends that element as nil instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolicitudMultipleDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsSolMultiple_3 As ClsSolMultiple, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Values are listed in the same order as the parameters. Reordering them would pair
            ' values with the wrong element names and types, so serialization would fail or send
            ' mislabeled data.
            Dim results() As Object = Me.Invoke("SolicitudMultipleDocumento", New Object() {String_1, String_2, ClsSolMultiple_3, String_4})
            ' The reply carries a single string, or Nothing when the return element is nil.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub SolicitudMultipleDocumentoAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal ClsSolMultiple_3 As ClsSolMultiple, ByVal String_4 As String)
            Me.SolicitudMultipleDocumentoAsync(String_1, String_2, ClsSolMultiple_3, String_4, Nothing)
        End Sub
        
        Public Overloads Sub SolicitudMultipleDocumentoAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal ClsSolMultiple_3 As ClsSolMultiple, ByVal String_4 As String, ByVal userState As Object)
            If (Me.SolicitudMultipleDocumentoOperationCompleted Is Nothing) Then
                Me.SolicitudMultipleDocumentoOperationCompleted = AddressOf Me.OnSolicitudMultipleDocumentoOperationCompleted
            End If
            ' The ClsSolMultiple object sits third in the array, matching its position in the
            ' synchronous signature, because both paths share the same operation metadata.
            Me.InvokeAsync("SolicitudMultipleDocumento", New Object() {String_1, String_2, ClsSolMultiple_3, String_4}, Me.SolicitudMultipleDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSolicitudMultipleDocumentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolicitudMultipleDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SolicitudMultipleDocumentoCompleted(Me, New SolicitudMultipleDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nullable(Of Long) lets a caller send no value at all. For example, Nothing is written as
        ''' a nil element, while 42 is written as an element whose text is 42.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UtileriasObtienePlaneacionCompleta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long)) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> Planeacion
            Dim results() As Object = Me.Invoke("UtileriasObtienePlaneacionCompleta", New Object() {Long_1})
            ' The cast to Planeacion yields Nothing when the reply marks the return element nil.
            Return CType(results(0),Planeacion)
        End Function
        
        Public Overloads Sub UtileriasObtienePlaneacionCompletaAsync(ByVal Long_1 As System.Nullable(Of Long))
            Me.UtileriasObtienePlaneacionCompletaAsync(Long_1, Nothing)
        End Sub
        
        Public Overloads Sub UtileriasObtienePlaneacionCompletaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal userState As Object)
            If (Me.UtileriasObtienePlaneacionCompletaOperationCompleted Is Nothing) Then
                Me.UtileriasObtienePlaneacionCompletaOperationCompleted = AddressOf Me.OnUtileriasObtienePlaneacionCompletaOperationCompleted
            End If
            ' Boxing a Nullable with no value produces Nothing in the array, which the serializer
            ' then writes as a nil element.
            Me.InvokeAsync("UtileriasObtienePlaneacionCompleta", New Object() {Long_1}, Me.UtileriasObtienePlaneacionCompletaOperationCompleted, userState)
        End Sub
        
        Private Sub OnUtileriasObtienePlaneacionCompletaOperationCompleted(ByVal arg As Object)
            If (Not (Me.UtileriasObtienePlaneacionCompletaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UtileriasObtienePlaneacionCompletaCompleted(Me, New UtileriasObtienePlaneacionCompletaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaEmpresaPorPatente(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' One string goes in and one comes back, so the response array holds a single element.
            Dim results() As Object = Me.Invoke("ValidaEmpresaPorPatente", New Object() {String_1})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ValidaEmpresaPorPatenteAsync(ByVal String_1 As String)
            Me.ValidaEmpresaPorPatenteAsync(String_1, Nothing)
        End Sub
        
        Public Overloads Sub ValidaEmpresaPorPatenteAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.ValidaEmpresaPorPatenteOperationCompleted Is Nothing) Then
                Me.ValidaEmpresaPorPatenteOperationCompleted = AddressOf Me.OnValidaEmpresaPorPatenteOperationCompleted
            End If
            ' The single string is wrapped in a one-element array, because InvokeAsync always
            ' takes its arguments as an object array, even for one value.
            Me.InvokeAsync("ValidaEmpresaPorPatente", New Object() {String_1}, Me.ValidaEmpresaPorPatenteOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidaEmpresaPorPatenteOperationCompleted(ByVal arg As Object)
            ' As in the other handlers, with no subscriber the string result is discarded.
            If (Not (Me.ValidaEmpresaPorPatenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidaEmpresaPorPatenteCompleted(Me, New ValidaEmpresaPorPatenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends four values, three of them objects. Each object is serialized with its public
        ''' fields and properties as child elements, so changing those types changes the shape of
        ''' the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function actaProgramacionDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsActaProgramacion_1 As ClsActaProgramacion, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Nothing in any of the four positions is sent as a nil element rather than omitted,
            ' because each parameter is marked IsNullable.
            Dim results() As Object = Me.Invoke("actaProgramacionDocumento", New Object() {ClsActaProgramacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as user state. The five-argument overload then performs the lazy
        ''' delegate setup and the InvokeAsync call.
        ''' </summary>
        Public Overloads Sub actaProgramacionDocumentoAsync(ByVal ClsActaProgramacion_1 As ClsActaProgramacion, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            Me.actaProgramacionDocumentoAsync(ClsActaProgramacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        Public Overloads Sub actaProgramacionDocumentoAsync(ByVal ClsActaProgramacion_1 As ClsActaProgramacion, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            If (Me.actaProgramacionDocumentoOperationCompleted Is Nothing) Then
                Me.actaProgramacionDocumentoOperationCompleted = AddressOf Me.OnactaProgramacionDocumentoOperationCompleted
            End If
            ' The argument array must keep the same order as the synchronous call, since both are
            ' matched against the same parameter list.
            Me.InvokeAsync("actaProgramacionDocumento", New Object() {ClsActaProgramacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.actaProgramacionDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnactaProgramacionDocumentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.actaProgramacionDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments in
                ' the same order every handler in this class uses.
                RaiseEvent actaProgramacionDocumentoCompleted(Me, New actaProgramacionDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as actaProgramacionDocumento, differing only in the first argument's type and
        ''' the operation name placed in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function cambioConsignacionDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCambioConsignacion_1 As ClsCambioConsignacion, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The operation name string must match the method name, because Invoke looks up this
            ' method's SOAP attributes by that name through reflection.
            Dim results() As Object = Me.Invoke("cambioConsignacionDocumento", New Object() {ClsCambioConsignacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards to the five-argument overload with Nothing as user state, so the completion
        ''' event reports a Nothing UserState.
        ''' </summary>
        Public Overloads Sub cambioConsignacionDocumentoAsync(ByVal ClsCambioConsignacion_1 As ClsCambioConsignacion, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            Me.cambioConsignacionDocumentoAsync(ClsCambioConsignacion_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
    End Class
    
End Namespace
