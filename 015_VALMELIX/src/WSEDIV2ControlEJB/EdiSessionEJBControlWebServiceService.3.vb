' Wraps six SOAP operations as client calls, and each one comes in a blocking form and an
' event-based asynchronous form. The blocking function puts its arguments into an object array in
' signature order and passes them to the inherited Invoke with the operation name. It then casts
' the first returned element to the declared type. Each asynchronous pair funnels into one
' overload, which creates a callback delegate on first use, stores it in a private field and
' starts InvokeAsync. When the base class calls back, the outcome becomes a typed event args
' object and the matching Completed event is raised. The attributes on the blocking function set
' the serialization for both forms, because the base class finds them through the operation name
' string.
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
        ''' There is one callback field per operation, and it stays Nothing until the first
        ''' asynchronous call on this instance. After that it holds the same delegate for every
        ''' later call, which is why each async overload checks it before use.
        ''' </summary>
        Private AvisoArriboDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CambiaConsignaBuqueSipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaptPermisoMovimientoDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DocumentoConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EnviaMailActaProgramacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EnviaMailCambioConsignacionOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvisoArriboDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsAvisoArribo_3 As ClsAvisoArribo, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Invoke finds the operation's metadata by this exact string among this class's
            ' methods, so the string must match the method name and the array order must match the
            ' parameter list. A SOAP fault from the service surfaces here as a thrown exception,
            ' not as a return value.
            Dim results() As Object = Me.Invoke("AvisoArriboDocumento", New Object() {String_1, String_2, ClsAvisoArribo_3, String_4})
            ' The wrapped response has a single "return" element, so the reply value is in the
            ' first slot. A nil return element comes back as Nothing, and CType keeps it as
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AvisoArriboDocumentoAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal ClsAvisoArribo_3 As ClsAvisoArribo, ByVal String_4 As String)
            ' Passing Nothing as user state means every completion from this overload carries a
            ' Nothing UserState. Callers that overlap calls and need to tell the replies apart
            ' should use the five-argument overload with distinct states.
            Me.AvisoArriboDocumentoAsync(String_1, String_2, ClsAvisoArribo_3, String_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AvisoArriboDocumentoAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal ClsAvisoArribo_3 As ClsAvisoArribo, ByVal String_4 As String, ByVal userState As Object)
            ' The delegate is created only on the first asynchronous call, and later calls reuse
            ' the stored instance instead of allocating a new one.
            If (Me.AvisoArriboDocumentoOperationCompleted Is Nothing) Then
                Me.AvisoArriboDocumentoOperationCompleted = AddressOf Me.OnAvisoArriboDocumentoOperationCompleted
            End If
            ' This call returns without waiting for the service. A failed or cancelled request is
            ' reported through the Error and Cancelled values of the Completed event rather than
            ' thrown from here.
            Me.InvokeAsync("AvisoArriboDocumento", New Object() {String_1, String_2, ClsAvisoArribo_3, String_4}, Me.AvisoArriboDocumentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class invokes this callback after the request finishes, on the synchronization
        ''' context captured when InvokeAsync started. In a forms application, for example, that is
        ''' the UI thread, so handlers can update controls directly.
        ''' </summary>
        Private Sub OnAvisoArriboDocumentoOperationCompleted(ByVal arg As Object)
            ' AvisoArriboDocumentoCompletedEvent is the backing delegate of the event declared
            ' near the end of the class. Testing it skips building event args when no handler is
            ' attached, so the outcome of an unobserved call is dropped.
            If (Not (Me.AvisoArriboDocumentoCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs to this callback, which is why
                ' the narrowing cast holds here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is
                ' set or Cancelled is true, Results does not carry a usable reply.
                RaiseEvent AvisoArriboDocumentoCompleted(Me, New AvisoArriboDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CambiaConsignaBuqueSip(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Both strings are marked nullable, so a Nothing argument goes out as a nil element
            ' instead of being left out of the request.
            Dim results() As Object = Me.Invoke("CambiaConsignaBuqueSip", New Object() {String_1, String_2})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CambiaConsignaBuqueSipAsync(ByVal String_1 As String, ByVal String_2 As String)
            ' Delegates to the three-argument overload so that both entry points share one
            ' callback path.
            Me.CambiaConsignaBuqueSipAsync(String_1, String_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CambiaConsignaBuqueSipAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal userState As Object)
            ' The test and assignment are not synchronized, so two threads racing here may each
            ' assign a delegate. Both delegates point to the same handler, so either one works.
            If (Me.CambiaConsignaBuqueSipOperationCompleted Is Nothing) Then
                Me.CambiaConsignaBuqueSipOperationCompleted = AddressOf Me.OnCambiaConsignaBuqueSipOperationCompleted
            End If
            ' The argument array must list the same values, in the same order, as the blocking
            ' CambiaConsignaBuqueSip, because both forms use that method's metadata.
            Me.InvokeAsync("CambiaConsignaBuqueSip", New Object() {String_1, String_2}, Me.CambiaConsignaBuqueSipOperationCompleted, userState)
        End Sub
        
        Private Sub OnCambiaConsignaBuqueSipOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply is discarded without being read.
            If (Not (Me.CambiaConsignaBuqueSipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args receive the raw Results array, and reading the reply value is
                ' left to that type.
                RaiseEvent CambiaConsignaBuqueSipCompleted(Me, New CambiaConsignaBuqueSipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaptPermisoMovimientoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCaptPermisoMovimiento_1 As ClsCaptPermisoMovimiento, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_3 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_4 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Three complex objects are sent alongside a string. XmlSerializer builds each element
            ' from the object's public members, so changing those classes changes the request sent
            ' to the service.
            Dim results() As Object = Me.Invoke("CaptPermisoMovimientoDocumento", New Object() {ClsCaptPermisoMovimiento_1, String_2, ClsValidaUsuario_3, ClsCifrado_4})
            ' A nil "return" element gives Nothing, so callers should not treat the result as
            ' guaranteed text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaptPermisoMovimientoDocumentoAsync(ByVal ClsCaptPermisoMovimiento_1 As ClsCaptPermisoMovimiento, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado)
            ' The four-argument overload forwards with a Nothing user state.
            Me.CaptPermisoMovimientoDocumentoAsync(ClsCaptPermisoMovimiento_1, String_2, ClsValidaUsuario_3, ClsCifrado_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaptPermisoMovimientoDocumentoAsync(ByVal ClsCaptPermisoMovimiento_1 As ClsCaptPermisoMovimiento, ByVal String_2 As String, ByVal ClsValidaUsuario_3 As ClsValidaUsuario, ByVal ClsCifrado_4 As ClsCifrado, ByVal userState As Object)
            ' Same one-time creation of the callback as the other operations.
            If (Me.CaptPermisoMovimientoDocumentoOperationCompleted Is Nothing) Then
                Me.CaptPermisoMovimientoDocumentoOperationCompleted = AddressOf Me.OnCaptPermisoMovimientoDocumentoOperationCompleted
            End If
            ' The objects are passed by reference into the array and serialized later, when the
            ' request is sent. Mutating them right after this call can therefore change what goes
            ' out.
            Me.InvokeAsync("CaptPermisoMovimientoDocumento", New Object() {ClsCaptPermisoMovimiento_1, String_2, ClsValidaUsuario_3, ClsCifrado_4}, Me.CaptPermisoMovimientoDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnCaptPermisoMovimientoDocumentoOperationCompleted(ByVal arg As Object)
            ' The handler attached to CaptPermisoMovimientoDocumentoCompleted decides what happens
            ' next, and nothing runs without one.
            If (Not (Me.CaptPermisoMovimientoDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CaptPermisoMovimientoDocumentoCompleted(Me, New CaptPermisoMovimientoDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DocumentoConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsCifrado_3 As ClsCifrado) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsDocumento
            ' Long_1 is a Nullable(Of Long), so the request can send a nil element. Passing
            ' Nothing sends a nil element, while passing 0 sends a real value of 0.
            Dim results() As Object = Me.Invoke("DocumentoConsulta", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3})
            ' The reply is deserialized into a ClsDocumento. A nil reply yields Nothing, so
            ' callers must check for it before reading members.
            Return CType(results(0),ClsDocumento)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DocumentoConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado)
            ' The three-argument overload forwards with a Nothing user state to the four-argument
            ' one.
            Me.DocumentoConsultaAsync(Long_1, ClsValidaUsuario_2, ClsCifrado_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DocumentoConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal ClsCifrado_3 As ClsCifrado, ByVal userState As Object)
            ' The stored delegate is shared by every asynchronous DocumentoConsulta call on this
            ' instance.
            If (Me.DocumentoConsultaOperationCompleted Is Nothing) Then
                Me.DocumentoConsultaOperationCompleted = AddressOf Me.OnDocumentoConsultaOperationCompleted
            End If
            ' Long_1 is boxed into the array, and an empty Nullable boxes to Nothing, which
            ' serializes as nil.
            Me.InvokeAsync("DocumentoConsulta", New Object() {Long_1, ClsValidaUsuario_2, ClsCifrado_3}, Me.DocumentoConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnDocumentoConsultaOperationCompleted(ByVal arg As Object)
            ' Results that arrive when no handler is attached are not kept anywhere.
            If (Not (Me.DocumentoConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cast back to ClsDocumento is left to the event args type.
                RaiseEvent DocumentoConsultaCompleted(Me, New DocumentoConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EnviaMailActaProgramacion(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_5 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' All five parameters are strings, so swapping two arguments still compiles and
            ' serializes. The order here and at every call site must follow the service's
            ' parameter order.
            Dim results() As Object = Me.Invoke("EnviaMailActaProgramacion", New Object() {String_1, String_2, String_3, String_4, String_5})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EnviaMailActaProgramacionAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal String_4 As String, ByVal String_5 As String)
            ' The five-argument overload forwards with a Nothing user state.
            Me.EnviaMailActaProgramacionAsync(String_1, String_2, String_3, String_4, String_5, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EnviaMailActaProgramacionAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal String_4 As String, ByVal String_5 As String, ByVal userState As Object)
            ' The delegate is created once per instance and reused afterwards.
            If (Me.EnviaMailActaProgramacionOperationCompleted Is Nothing) Then
                Me.EnviaMailActaProgramacionOperationCompleted = AddressOf Me.OnEnviaMailActaProgramacionOperationCompleted
            End If
            ' The array repeats the blocking method's parameter order, and a mismatch would
            ' silently pair values with the wrong elements.
            Me.InvokeAsync("EnviaMailActaProgramacion", New Object() {String_1, String_2, String_3, String_4, String_5}, Me.EnviaMailActaProgramacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnviaMailActaProgramacionOperationCompleted(ByVal arg As Object)
            ' The raise is skipped when no handler is attached.
            If (Not (Me.EnviaMailActaProgramacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EnviaMailActaProgramacionCompleted(Me, New EnviaMailActaProgramacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EnviaMailCambioConsignacion(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_5 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' This call has the same five-string shape as EnviaMailActaProgramacion. Only the
            ' operation name string decides which service operation receives the values.
            Dim results() As Object = Me.Invoke("EnviaMailCambioConsignacion", New Object() {String_1, String_2, String_3, String_4, String_5})
            ' A nil "return" element gives Nothing here as well.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EnviaMailCambioConsignacionAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal String_4 As String, ByVal String_5 As String)
            ' The five-argument overload forwards with a Nothing user state.
            Me.EnviaMailCambioConsignacionAsync(String_1, String_2, String_3, String_4, String_5, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EnviaMailCambioConsignacionAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal String_4 As String, ByVal String_5 As String, ByVal userState As Object)
            ' The delegate is created only on the first asynchronous call for this operation.
            If (Me.EnviaMailCambioConsignacionOperationCompleted Is Nothing) Then
                Me.EnviaMailCambioConsignacionOperationCompleted = AddressOf Me.OnEnviaMailCambioConsignacionOperationCompleted
            End If
            ' Uses the same name string as the blocking method, so renaming one without the other
            ' breaks the lookup.
            Me.InvokeAsync("EnviaMailCambioConsignacion", New Object() {String_1, String_2, String_3, String_4, String_5}, Me.EnviaMailCambioConsignacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnEnviaMailCambioConsignacionOperationCompleted(ByVal arg As Object)
            ' The raise is skipped when no handler is attached.
            If (Not (Me.EnviaMailCambioConsignacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Each Completed event gets its own args type, so a handler written for one
                ' operation cannot be attached to another by mistake.
                RaiseEvent EnviaMailCambioConsignacionCompleted(Me, New EnviaMailCambioConsignacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Event AvisoArriboDocumentoCompleted As AvisoArriboDocumentoCompletedEventHandler
        
        '''<remarks/>
        Public Event CambiaConsignaBuqueSipCompleted As CambiaConsignaBuqueSipCompletedEventHandler
        
        '''<remarks/>
        Public Event CaptPermisoMovimientoDocumentoCompleted As CaptPermisoMovimientoDocumentoCompletedEventHandler
        
        '''<remarks/>
        Public Event DocumentoConsultaCompleted As DocumentoConsultaCompletedEventHandler
        
        '''<remarks/>
        Public Event EnviaMailActaProgramacionCompleted As EnviaMailActaProgramacionCompletedEventHandler
        
        '''<remarks/>
        Public Event EnviaMailCambioConsignacionCompleted As EnviaMailCambioConsignacionCompletedEventHandler
        
    End Class
    
End Namespace
