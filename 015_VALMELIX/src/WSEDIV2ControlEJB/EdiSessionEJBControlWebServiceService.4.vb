' Calls a remote SOAP service over HTTP, exposing each of its operations as a blocking function
' plus a pair of asynchronous overloads that report back through an event. The blocking function
' hands its arguments to the base class Invoke, which serializes them as document/literal wrapped
' XML and casts the first reply value to the declared type. The asynchronous path passes the same
' operation name to InvokeAsync, together with a cached callback delegate, and that callback
' raises the matching Completed event with the reply, error, cancel flag and caller state. Each
' operation owns its own delegate field, so operations never share completion state.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    Partial Public Class EdiSessionEJBControlWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached completion delegate per operation, created on the first asynchronous call and
        ''' then reused. The field starts as Nothing, so it must not be read before that first call.
        ''' </summary>
        Private EstadisticaBuqMuellesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EstadisticaConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FormatoUnicoConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FormatoUnicoDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FormatoUnicoPersonalAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IncidenciaEscaneoDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays Nothing until ObtieneAnexosAsync runs with a userState for the first time.
        ''' </summary>
        Private ObtieneAnexosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Visual Basic stores this event's handlers in a hidden field named
        ''' EstadisticaBuqMuellesCompletedEvent, and the completion callback below tests that field
        ''' before raising the event.
        ''' </summary>
        Public Event EstadisticaBuqMuellesCompleted As EstadisticaBuqMuellesCompletedEventHandler
        
        ''' <summary>
        ''' Wrapped parameter style nests the arguments inside one element named after the
        ''' operation, in the namespace given here. Literal use serializes them as plain schema
        ''' elements, without SOAP encoding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstadisticaBuqMuelles(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_2 As System.Nullable(Of Long)) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> BuqMuelles
            ' Invoke finds the SOAP metadata by matching this string to the method's own name, so
            ' renaming the function without changing the string breaks the call. The array must
            ' keep the parameter order of the signature. With IsNullable true, a Long_2 of Nothing
            ' is sent as a nil element, not left out.
            Dim results() As Object = Me.Invoke("EstadisticaBuqMuelles", New Object() {Long_1, Long_2})
            ' Invoke returns the reply's output values in order, and element 0 is the return
            ' element. A SOAP fault comes back as a SoapException from Invoke, so this line is not
            ' reached in that case.
            Return CType(results(0),BuqMuelles)
        End Function
        
        ''' <summary>
        ''' Forwards with a userState of Nothing. For example, EstadisticaBuqMuellesAsync(5,
        ''' Nothing) becomes the three-argument call (5, Nothing, Nothing).
        ''' </summary>
        Public Overloads Sub EstadisticaBuqMuellesAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Long_2 As System.Nullable(Of Long))
            Me.EstadisticaBuqMuellesAsync(Long_1, Long_2, Nothing)
        End Sub
        
        Public Overloads Sub EstadisticaBuqMuellesAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Long_2 As System.Nullable(Of Long), ByVal userState As Object)
            ' Creates the delegate lazily and only once, so later calls reuse the same instance
            ' instead of allocating a new one.
            If (Me.EstadisticaBuqMuellesOperationCompleted Is Nothing) Then
                Me.EstadisticaBuqMuellesOperationCompleted = AddressOf Me.OnEstadisticaBuqMuellesOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply is delivered later to the cached callback
            ' through the synchronization context that was current when this call was made, and
            ' userState is handed back so handlers can tell overlapping calls apart.
            Me.InvokeAsync("EstadisticaBuqMuelles", New Object() {Long_1, Long_2}, Me.EstadisticaBuqMuellesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of every asynchronous EstadisticaBuqMuelles call, successful or
        ''' not, as an InvokeCompletedEventArgs boxed in Object.
        ''' </summary>
        Private Sub OnEstadisticaBuqMuellesOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed the outcome is dropped without building any event
            ' arguments.
            If (Not (Me.EstadisticaBuqMuellesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the reply values, error, cancel flag and caller state unchanged into the
                ' typed arguments, so the handler should check Error and Cancelled before using
                ' the result.
                RaiseEvent EstadisticaBuqMuellesCompleted(Me, New EstadisticaBuqMuellesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstadisticaConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_2 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_5 As System.Nullable(Of Long)) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsEncoper()
            ' Five arguments in signature order. The two Long values and Long_5 are nullable and
            ' are sent as nil elements when Nothing, and the strings behave the same way.
            Dim results() As Object = Me.Invoke("EstadisticaConsulta", New Object() {Long_1, Long_2, String_3, String_4, Long_5})
            ' The return is an array type. A nil reply element yields Nothing, not an empty array,
            ' so callers should test for Nothing before reading Length.
            Return CType(results(0),ClsEncoper())
        End Function
        
        Public Overloads Sub EstadisticaConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Long_2 As System.Nullable(Of Long), ByVal String_3 As String, ByVal String_4 As String, ByVal Long_5 As System.Nullable(Of Long))
            Me.EstadisticaConsultaAsync(Long_1, Long_2, String_3, String_4, Long_5, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other operations: the delegate is cached on the first call, then
        ''' InvokeAsync is given the operation name, the five arguments in order, and the caller's
        ''' state.
        ''' </summary>
        Public Overloads Sub EstadisticaConsultaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Long_2 As System.Nullable(Of Long), ByVal String_3 As String, ByVal String_4 As String, ByVal Long_5 As System.Nullable(Of Long), ByVal userState As Object)
            If (Me.EstadisticaConsultaOperationCompleted Is Nothing) Then
                Me.EstadisticaConsultaOperationCompleted = AddressOf Me.OnEstadisticaConsultaOperationCompleted
            End If
            Me.InvokeAsync("EstadisticaConsulta", New Object() {Long_1, Long_2, String_3, String_4, Long_5}, Me.EstadisticaConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstadisticaConsultaOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing until a handler is added with AddHandler
            ' or WithEvents.
            If (Not (Me.EstadisticaConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EstadisticaConsultaCompleted(Me, New EstadisticaConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FormatoUnicoConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsFormatoUnico
            ' Sends three nullable strings. Any of them passed as Nothing becomes a nil element,
            ' which the service receives as null.
            Dim results() As Object = Me.Invoke("FormatoUnicoConsulta", New Object() {String_1, String_2, String_3})
            ' A nil return element comes back as Nothing, and CType passes that through unchanged.
            Return CType(results(0),ClsFormatoUnico)
        End Function
        
        Public Overloads Sub FormatoUnicoConsultaAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String)
            Me.FormatoUnicoConsultaAsync(String_1, String_2, String_3, Nothing)
        End Sub
        
        ''' <summary>
        ''' The three-string overload above forwards here with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub FormatoUnicoConsultaAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal String_3 As String, ByVal userState As Object)
            If (Me.FormatoUnicoConsultaOperationCompleted Is Nothing) Then
                Me.FormatoUnicoConsultaOperationCompleted = AddressOf Me.OnFormatoUnicoConsultaOperationCompleted
            End If
            Me.InvokeAsync("FormatoUnicoConsulta", New Object() {String_1, String_2, String_3}, Me.FormatoUnicoConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnFormatoUnicoConsultaOperationCompleted(ByVal arg As Object)
            ' Raises FormatoUnicoConsultaCompleted only when at least one handler is attached.
            If (Not (Me.FormatoUnicoConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FormatoUnicoConsultaCompleted(Me, New FormatoUnicoConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FormatoUnicoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsFormatoUnico_3 As ClsFormatoUnico, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Sends a complex ClsFormatoUnico object as the third argument. The XML serializer
            ' writes its public members as child elements, and a Nothing object becomes a nil
            ' element.
            Dim results() As Object = Me.Invoke("FormatoUnicoDocumento", New Object() {String_1, String_2, ClsFormatoUnico_3, String_4})
            ' The reply is a single string. It may be Nothing when the service returns a nil
            ' element.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub FormatoUnicoDocumentoAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal ClsFormatoUnico_3 As ClsFormatoUnico, ByVal String_4 As String)
            Me.FormatoUnicoDocumentoAsync(String_1, String_2, ClsFormatoUnico_3, String_4, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keep the argument order identical to FormatoUnicoDocumento, because InvokeAsync uses
        ''' that method's metadata to map the array positions.
        ''' </summary>
        Public Overloads Sub FormatoUnicoDocumentoAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal ClsFormatoUnico_3 As ClsFormatoUnico, ByVal String_4 As String, ByVal userState As Object)
            If (Me.FormatoUnicoDocumentoOperationCompleted Is Nothing) Then
                Me.FormatoUnicoDocumentoOperationCompleted = AddressOf Me.OnFormatoUnicoDocumentoOperationCompleted
            End If
            Me.InvokeAsync("FormatoUnicoDocumento", New Object() {String_1, String_2, ClsFormatoUnico_3, String_4}, Me.FormatoUnicoDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnFormatoUnicoDocumentoOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when there are no subscribers, but the asynchronous call still ran
            ' against the service.
            If (Not (Me.FormatoUnicoDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FormatoUnicoDocumentoCompleted(Me, New FormatoUnicoDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FormatoUnicoPersonalAcceso(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsEmpresaPersonalAcceso
            ' Two nullable strings in, and a single ClsEmpresaPersonalAcceso object out.
            Dim results() As Object = Me.Invoke("FormatoUnicoPersonalAcceso", New Object() {String_1, String_2})
            Return CType(results(0),ClsEmpresaPersonalAcceso)
        End Function
        
        Public Overloads Sub FormatoUnicoPersonalAccesoAsync(ByVal String_1 As String, ByVal String_2 As String)
            Me.FormatoUnicoPersonalAccesoAsync(String_1, String_2, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches OnFormatoUnicoPersonalAccesoOperationCompleted on first use and then starts the
        ''' call without waiting for it.
        ''' </summary>
        Public Overloads Sub FormatoUnicoPersonalAccesoAsync(ByVal String_1 As String, ByVal String_2 As String, ByVal userState As Object)
            If (Me.FormatoUnicoPersonalAccesoOperationCompleted Is Nothing) Then
                Me.FormatoUnicoPersonalAccesoOperationCompleted = AddressOf Me.OnFormatoUnicoPersonalAccesoOperationCompleted
            End If
            Me.InvokeAsync("FormatoUnicoPersonalAcceso", New Object() {String_1, String_2}, Me.FormatoUnicoPersonalAccesoOperationCompleted, userState)
        End Sub
        
        Private Sub OnFormatoUnicoPersonalAccesoOperationCompleted(ByVal arg As Object)
            ' The InvokeCompletedEventArgs cast below depends on the callback being wired only
            ' through InvokeAsync.
            If (Not (Me.FormatoUnicoPersonalAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FormatoUnicoPersonalAccesoCompleted(Me, New FormatoUnicoPersonalAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncidenciaEscaneoDocumento(ByVal long_1 As Long, ByVal long_2 As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String, ByVal long_4 As Long) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Unlike the other operations, long_1, long_2 and long_4 are plain Long values, so
            ' they are always sent with a value and can never be nil. For example, a default Long
            ' goes out as 0. Only String_3 may be sent as nil.
            Dim results() As Object = Me.Invoke("IncidenciaEscaneoDocumento", New Object() {long_1, long_2, String_3, long_4})
            ' The reply is a string, and a nil element maps to Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub IncidenciaEscaneoDocumentoAsync(ByVal long_1 As Long, ByVal long_2 As Long, ByVal String_3 As String, ByVal long_4 As Long)
            Me.IncidenciaEscaneoDocumentoAsync(long_1, long_2, String_3, long_4, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload cannot take Nothing for the three Long arguments. Only String_3 and
        ''' userState accept it.
        ''' </summary>
        Public Overloads Sub IncidenciaEscaneoDocumentoAsync(ByVal long_1 As Long, ByVal long_2 As Long, ByVal String_3 As String, ByVal long_4 As Long, ByVal userState As Object)
            If (Me.IncidenciaEscaneoDocumentoOperationCompleted Is Nothing) Then
                Me.IncidenciaEscaneoDocumentoOperationCompleted = AddressOf Me.OnIncidenciaEscaneoDocumentoOperationCompleted
            End If
            Me.InvokeAsync("IncidenciaEscaneoDocumento", New Object() {long_1, long_2, String_3, long_4}, Me.IncidenciaEscaneoDocumentoOperationCompleted, userState)
        End Sub
        
        Private Sub OnIncidenciaEscaneoDocumentoOperationCompleted(ByVal arg As Object)
            ' Passes Results through without unpacking them. The typed event arguments decide how
            ' the reply value is read.
            If (Not (Me.IncidenciaEscaneoDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IncidenciaEscaneoDocumentoCompleted(Me, New IncidenciaEscaneoDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneAnexos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Long_1 is nullable and String_2 is a string, so either one can be sent as a nil
            ' element.
            Dim results() As Object = Me.Invoke("ObtieneAnexos", New Object() {Long_1, String_2})
            ' Returns the decoded bytes, or Nothing when the reply element is nil. A zero-length
            ' array and Nothing are therefore different outcomes for callers.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with a userState of Nothing.
        ''' </summary>
        Public Overloads Sub ObtieneAnexosAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal String_2 As String)
            Me.ObtieneAnexosAsync(Long_1, String_2, Nothing)
        End Sub
        
        Public Overloads Sub ObtieneAnexosAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal String_2 As String, ByVal userState As Object)
            ' Binds the delegate to OnObtieneAnexosOperationCompleted the first time, so every
            ' later ObtieneAnexos call reports through that same handler.
            If (Me.ObtieneAnexosOperationCompleted Is Nothing) Then
                Me.ObtieneAnexosOperationCompleted = AddressOf Me.OnObtieneAnexosOperationCompleted
            End If
            ' Starts the ObtieneAnexos request and returns at once. The decoded byte array arrives
            ' later in the results passed to the completion callback.
            Me.InvokeAsync("ObtieneAnexos", New Object() {Long_1, String_2}, Me.ObtieneAnexosOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
