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
        ''' Cached completion callback for Planeacion_Integracion; it stays Nothing until the first
        ''' async call and is then reused for every later call on this instance.
        ''' </summary>
        Private Planeacion_IntegracionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy-cached callback pattern as above, for Planeacion_Valida.
        ''' </summary>
        Private Planeacion_ValidaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Planeacion_ValidacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Samm3ConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SolInfraConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept separate from the SolInfraConsulta callback, because the two operations raise
        ''' different events with different result shapes.
        ''' </summary>
        Private SolInfraConsultaEdiV2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SolInfraestructuraDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Overloads Sub Planeacion_IntegracionAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Planeacion_2 As Planeacion, ByVal ClsCifrado_3 As ClsCifrado)
            ' Passing Nothing as userState leaves the caller unable to tell concurrent calls apart
            ' in the Completed event or to target this call with CancelAsync.
            Me.Planeacion_IntegracionAsync(Long_1, Planeacion_2, ClsCifrado_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Planeacion_IntegracionAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Planeacion_2 As Planeacion, ByVal ClsCifrado_3 As ClsCifrado, ByVal userState As Object)
            ' The delegate is built only once, so repeated async calls do not allocate a new
            ' callback each time; the handler tells calls apart by the userState carried in its
            ' argument.
            If (Me.Planeacion_IntegracionOperationCompleted Is Nothing) Then
                Me.Planeacion_IntegracionOperationCompleted = AddressOf Me.OnPlaneacion_IntegracionOperationCompleted
            End If
            ' InvokeAsync returns immediately; the base class posts the callback through the
            ' synchronization context captured here, so the Completed event normally fires on the
            ' calling thread's context, such as a UI thread.
            Me.InvokeAsync("Planeacion_Integracion", New Object() {Long_1, Planeacion_2, ClsCifrado_3}, Me.Planeacion_IntegracionOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaneacion_IntegracionOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field VB creates for the event; it is Nothing when no
            ' handler is attached, and in that case the result, including any Error, is silently
            ' discarded.
            If (Not (Me.Planeacion_IntegracionCompletedEvent) Is Nothing) Then
                ' The base class always passes an InvokeCompletedEventArgs through the Object
                ' parameter of SendOrPostCallback, so this cast does not fail for callbacks it
                ' schedules.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged; when Error is
                ' set or Cancelled is true, Results should not be relied on.
                RaiseEvent Planeacion_IntegracionCompleted(Me, New Planeacion_IntegracionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Planeacion_Valida(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long)) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The string "Planeacion_Valida" must match this method's own name, because Invoke
            ' locates the SOAP metadata by method name; renaming either side alone breaks the
            ' call. A SOAP fault from the server surfaces here as an exception.
            Dim results() As Object = Me.Invoke("Planeacion_Valida", New Object() {Long_1})
            ' results(0) holds the wrapped "return" element; because it is nillable, an xsi:nil
            ' reply arrives as Nothing and the cast passes that through.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Planeacion_ValidaAsync(ByVal Long_1 As System.Nullable(Of Long))
            ' Convenience overload without userState; see the note on the Planeacion_Integracion
            ' overload about Nothing as userState.
            Me.Planeacion_ValidaAsync(Long_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Planeacion_ValidaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal userState As Object)
            ' Lazy one-time creation of the callback, as in Planeacion_IntegracionAsync.
            If (Me.Planeacion_ValidaOperationCompleted Is Nothing) Then
                Me.Planeacion_ValidaOperationCompleted = AddressOf Me.OnPlaneacion_ValidaOperationCompleted
            End If
            ' The argument array must keep the same order and count as the synchronous
            ' Planeacion_Valida parameters, because both are serialized against the same SOAP
            ' method description.
            Me.InvokeAsync("Planeacion_Valida", New Object() {Long_1}, Me.Planeacion_ValidaOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaneacion_ValidaOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completed call is dropped and any exception in Error goes
            ' unobserved.
            If (Not (Me.Planeacion_ValidaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Planeacion_ValidaCompleted(Me, New Planeacion_ValidaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Planeacion_Validacion(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' A Long_1 with no value and a Nothing String_2 are both sent as nil elements rather
            ' than omitted, because each parameter is marked IsNullable true.
            Dim results() As Object = Me.Invoke("Planeacion_Validacion", New Object() {Long_1, String_2})
            ' The cast is a plain reference conversion, since the serializer already produced a
            ' String or Nothing for the "return" element.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Planeacion_ValidacionAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal String_2 As String)
            ' Delegates to the four-argument overload with Nothing as userState.
            Me.Planeacion_ValidacionAsync(Long_1, String_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Planeacion_ValidacionAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal String_2 As String, ByVal userState As Object)
            If (Me.Planeacion_ValidacionOperationCompleted Is Nothing) Then
                Me.Planeacion_ValidacionOperationCompleted = AddressOf Me.OnPlaneacion_ValidacionOperationCompleted
            End If
            ' The array order Long_1, String_2 mirrors the synchronous signature; swapping entries
            ' would send the values under the wrong element names.
            Me.InvokeAsync("Planeacion_Validacion", New Object() {Long_1, String_2}, Me.Planeacion_ValidacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnPlaneacion_ValidacionOperationCompleted(ByVal arg As Object)
            ' Raised only when a handler exists, so subscribe before calling
            ' Planeacion_ValidacionAsync to be sure of seeing the outcome.
            If (Not (Me.Planeacion_ValidacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Planeacion_ValidacionCompleted(Me, New Planeacion_ValidacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Samm3Consulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsSamm3
            ' Both string arguments travel as nillable elements in the wrapped request; Invoke
            ' blocks the calling thread until the reply or a fault arrives.
            Dim results() As Object = Me.Invoke("Samm3Consulta", New Object() {String_1, String_2})
            ' The serializer deserializes the reply directly into a ClsSamm3 instance, and a nil
            ' "return" element yields Nothing.
            Return CType(results(0),ClsSamm3)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Samm3ConsultaAsync(ByVal String_1 As String, ByVal String_2 As String)
            ' Delegates to the overload that takes userState, passing Nothing.
            Me.Samm3ConsultaAsync(String_1, String_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Samm3ConsultaAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal userState As Object)
            If (Me.Samm3ConsultaOperationCompleted Is Nothing) Then
                Me.Samm3ConsultaOperationCompleted = AddressOf Me.OnSamm3ConsultaOperationCompleted
            End If
            ' Once the call finishes, the shared callback routes it to
            ' OnSamm3ConsultaOperationCompleted.
            Me.InvokeAsync("Samm3Consulta", New Object() {String_1, String_2}, Me.Samm3ConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnSamm3ConsultaOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other handlers; without it RaiseEvent would have
            ' nothing to call and the outcome would be lost.
            If (Not (Me.Samm3ConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Samm3ConsultaCompleted(Me, New Samm3ConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolInfraConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsSolInfraRespuesta()
            ' Same three inputs as SolInfraConsultaEdiV2, but this operation's reply is read as an
            ' array of ClsSolInfraRespuesta.
            Dim results() As Object = Me.Invoke("SolInfraConsulta", New Object() {Long_1, ClsValidaUsuario_2, String_3})
            ' An empty reply gives an empty array and a nil reply gives Nothing, so callers must
            ' check for Nothing before taking Length.
            Return CType(results(0),ClsSolInfraRespuesta())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolInfraConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String)
            ' Delegates to the four-argument overload with Nothing as userState.
            Me.SolInfraConsultaAsync(Long_1, ClsValidaUsuario_2, String_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolInfraConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String, ByVal userState As Object)
            If (Me.SolInfraConsultaOperationCompleted Is Nothing) Then
                Me.SolInfraConsultaOperationCompleted = AddressOf Me.OnSolInfraConsultaOperationCompleted
            End If
            ' The three-element array mirrors the synchronous SolInfraConsulta order: Long_1,
            ' ClsValidaUsuario_2, then String_3.
            Me.InvokeAsync("SolInfraConsulta", New Object() {Long_1, ClsValidaUsuario_2, String_3}, Me.SolInfraConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnSolInfraConsultaOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to SolInfraConsultaCompleted, the array result is discarded.
            If (Not (Me.SolInfraConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SolInfraConsultaCompleted(Me, New SolInfraConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolInfraConsultaEdiV2(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsSolInfraRespuesta
            ' Same request shape as SolInfraConsulta, but with its own callback, event and
            ' single-object reply.
            Dim results() As Object = Me.Invoke("SolInfraConsultaEdiV2", New Object() {Long_1, ClsValidaUsuario_2, String_3})
            ' Casting to a single ClsSolInfraRespuesta, not an array, is what separates this
            ' operation's result from SolInfraConsulta's.
            Return CType(results(0),ClsSolInfraRespuesta)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolInfraConsultaEdiV2Async(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String)
            ' Delegates to the four-argument overload with Nothing as userState.
            Me.SolInfraConsultaEdiV2Async(Long_1, ClsValidaUsuario_2, String_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolInfraConsultaEdiV2Async(ByVal Long_1 As System.Nullable(Of Long), ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String, ByVal userState As Object)
            If (Me.SolInfraConsultaEdiV2OperationCompleted Is Nothing) Then
                Me.SolInfraConsultaEdiV2OperationCompleted = AddressOf Me.OnSolInfraConsultaEdiV2OperationCompleted
            End If
            ' Uses its own callback field, so completions of this call never raise
            ' SolInfraConsultaCompleted.
            Me.InvokeAsync("SolInfraConsultaEdiV2", New Object() {Long_1, ClsValidaUsuario_2, String_3}, Me.SolInfraConsultaEdiV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnSolInfraConsultaEdiV2OperationCompleted(ByVal arg As Object)
            ' Only the SolInfraConsultaEdiV2Completed event is raised here, and only when it has a
            ' subscriber.
            If (Not (Me.SolInfraConsultaEdiV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SolInfraConsultaEdiV2Completed(Me, New SolInfraConsultaEdiV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolInfraestructuraDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsSolInfraRespuesta_1 As ClsSolInfraRespuesta, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Takes the same ClsSolInfraRespuesta type the two consulta operations return, so an
            ' object read from them can be sent back here unchanged, serialized as the first
            ' request element.
            Dim results() As Object = Me.Invoke("SolInfraestructuraDocumento", New Object() {ClsSolInfraRespuesta_1, ClsValidaUsuario_2, String_3})
            ' The reply is a nillable string, so Nothing is a possible result.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolInfraestructuraDocumentoAsync(ByVal ClsSolInfraRespuesta_1 As ClsSolInfraRespuesta, ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String)
            ' Delegates to the four-argument overload with Nothing as userState.
            Me.SolInfraestructuraDocumentoAsync(ClsSolInfraRespuesta_1, ClsValidaUsuario_2, String_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolInfraestructuraDocumentoAsync(ByVal ClsSolInfraRespuesta_1 As ClsSolInfraRespuesta, ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String, ByVal userState As Object)
            ' Lazy one-time creation of the callback, matching the other operations.
            If (Me.SolInfraestructuraDocumentoOperationCompleted Is Nothing) Then
                Me.SolInfraestructuraDocumentoOperationCompleted = AddressOf Me.OnSolInfraestructuraDocumentoOperationCompleted
            End If
            ' Argument order must stay ClsSolInfraRespuesta_1, ClsValidaUsuario_2, String_3 to
            ' line up with the synchronous parameter list.
            Me.InvokeAsync("SolInfraestructuraDocumento", New Object() {ClsSolInfraRespuesta_1, ClsValidaUsuario_2, String_3}, Me.SolInfraestructuraDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnSolInfraestructuraDocumentoOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the string result and any Error from this call are dropped.
            If (Not (Me.SolInfraestructuraDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The final handler follows the same cast-and-forward pattern as every other
                ' operation in this class.
                RaiseEvent SolInfraestructuraDocumentoCompleted(Me, New SolInfraestructuraDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
    
End Namespace
