' A SOAP client proxy that calls six remote operations in two ways, by blocking calls and by
' event-based asynchronous calls, and also routes the completion of a seventh operation,
' ObtieneAnexos. Each blocking function hands its arguments to Invoke and casts the first result.
' Each Async pair funnels into one overload that caches a completion callback in a private field
' and starts InvokeAsync. The callback later wraps the framework's completion data in an
' operation-specific event-args object and raises the matching Completed event. A caller must
' attach the event handler before starting an async call, or its completion is silently dropped.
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
        ''' Holds the completion callback for ObtieneDocumentos calls. It stays Nothing until the
        ''' first async call and is then reused for every later call on this proxy instance.
        ''' </summary>
        Private ObtieneDocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion callback for ObtieneFlujodocumentoBuscaNiddocumento_empresa_rol. It
        ''' is filled in lazily by the four-argument Async overload.
        ''' </summary>
        Private ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion callback for ObtienePersonalAcceso. It is created on the first
        ''' async call.
        ''' </summary>
        Private ObtienePersonalAccesoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion callback for OperacionBorraMovimientosPlaneados. It is created on
        ''' the first async call.
        ''' </summary>
        Private OperacionBorraMovimientosPlaneadosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion callback for OperacionObtieneContenedores. It is created on the
        ''' first async call.
        ''' </summary>
        Private OperacionObtieneContenedoresOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion callback for OperacionObtieneMovimientosPlaneadosMaximaPartida. It
        ''' is created on the first async call.
        ''' </summary>
        Private OperacionObtieneMovimientosPlaneadosMaximaPartidaOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Private Sub OnObtieneAnexosOperationCompleted(ByVal arg As Object)
            ' ObtieneAnexosCompletedEvent is the backing delegate that Visual Basic generates for
            ' the event. When no handler is attached it is Nothing, so the result is discarded
            ' without building event args.
            If (Not (Me.ObtieneAnexosCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes its completion data as an InvokeCompletedEventArgs
                ' typed as Object, so this cast is what recovers Results, Error, Cancelled and
                ' UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call does not throw here. The failure travels in Error and
                ' Cancelled, and the handler must check them before reading the result.
                RaiseEvent ObtieneAnexosCompleted(Me, New ObtieneAnexosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ObtieneDocumentos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsDocumentoConsultaFiltro_1 As ClsDocumentoConsultaFiltro, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsDocumentoConsulta()
            ' Invoke finds the SOAP metadata by this method-name string, so the string must match
            ' the function name exactly. The array must also list the arguments in the same order
            ' as the parameters. A Nothing argument is sent as a nil element because of
            ' IsNullable, not left out.
            Dim results() As Object = Me.Invoke("ObtieneDocumentos", New Object() {ClsDocumentoConsultaFiltro_1, ClsValidaUsuario_2, String_3})
            ' Element 0 of the Invoke result holds the return value. The server's "return" element
            ' may be nil, so the caller can receive Nothing instead of an empty array.
            Return CType(results(0),ClsDocumentoConsulta())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneDocumentosAsync(ByVal ClsDocumentoConsultaFiltro_1 As ClsDocumentoConsultaFiltro, ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String)
            ' Forwards with a Nothing userState. Such a call cannot be told apart from others in
            ' the completion event or cancelled on its own.
            Me.ObtieneDocumentosAsync(ClsDocumentoConsultaFiltro_1, ClsValidaUsuario_2, String_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneDocumentosAsync(ByVal ClsDocumentoConsultaFiltro_1 As ClsDocumentoConsultaFiltro, ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String, ByVal userState As Object)
            ' The callback delegate is created only on the first async call. Later calls reuse the
            ' same instance, so each call does not allocate a new delegate.
            If (Me.ObtieneDocumentosOperationCompleted Is Nothing) Then
                Me.ObtieneDocumentosOperationCompleted = AddressOf Me.OnObtieneDocumentosOperationCompleted
            End If
            ' Returns at once. InvokeAsync posts the completion through the synchronization
            ' context captured at this point, so on a UI thread the Completed handler runs on that
            ' thread. A non-Nothing userState must differ from the state of every call still
            ' pending.
            Me.InvokeAsync("ObtieneDocumentos", New Object() {ClsDocumentoConsultaFiltro_1, ClsValidaUsuario_2, String_3}, Me.ObtieneDocumentosOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnObtieneDocumentosOperationCompleted(ByVal arg As Object)
            ' Same guard as the other completion routines: when no subscriber is attached, nothing
            ' is raised.
            If (Not (Me.ObtieneDocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the same object passed to the Async overload, which lets a handler
                ' match this completion to the request that started it.
                RaiseEvent ObtieneDocumentosCompleted(Me, New ObtieneDocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ObtieneFlujodocumentoBuscaNiddocumento_empresa_rol(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_2 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_3 As System.Nullable(Of Long)) As <System.Xml.Serialization.XmlArrayAttribute("return", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> Flujodocumento()
            ' Each nullable Long is sent as its value, or as a nil element when it has no value.
            ' For example, (5, Nothing, 2) sends three elements, and the second carries only the
            ' nil marker.
            Dim results() As Object = Me.Invoke("ObtieneFlujodocumentoBuscaNiddocumento_empresa_rol", New Object() {Long_1, Long_2, Long_3})
            ' The response is an XML array named "return" whose entries are "item" elements. These
            ' entries must not be nil, while the whole array may be, which yields Nothing.
            Return CType(results(0),Flujodocumento())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Long_2 As System.Nullable(Of Long), ByVal Long_3 As System.Nullable(Of Long))
            ' Forwards the three keys unchanged and adds a Nothing user state.
            Me.ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolAsync(Long_1, Long_2, Long_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Long_2 As System.Nullable(Of Long), ByVal Long_3 As System.Nullable(Of Long), ByVal userState As Object)
            ' Lazily creates the callback, as in the other Async overloads.
            If (Me.ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolOperationCompleted Is Nothing) Then
                Me.ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolOperationCompleted = AddressOf Me.OnObtieneFlujodocumentoBuscaNiddocumento_empresa_rolOperationCompleted
            End If
            ' Passes the same operation name and argument order as the blocking version, so both
            ' paths produce the same SOAP request.
            Me.InvokeAsync("ObtieneFlujodocumentoBuscaNiddocumento_empresa_rol", New Object() {Long_1, Long_2, Long_3}, Me.ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnObtieneFlujodocumentoBuscaNiddocumento_empresa_rolOperationCompleted(ByVal arg As Object)
            ' Raises the event only when handlers exist. Otherwise the completion is discarded.
            If (Not (Me.ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompleted(Me, New ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function ObtienePersonalAcceso(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsPersonalAcceso_1 As ClsPersonalAcceso, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ClsValidaUsuario_2 As ClsValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_3 As String) As <System.Xml.Serialization.XmlArrayAttribute("return", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> PersonalAcceso()
            ' The first two arguments are complex objects serialized by XmlSerializer, and the
            ' string is the third element. Keep this order in step with the parameter list.
            Dim results() As Object = Me.Invoke("ObtienePersonalAcceso", New Object() {ClsPersonalAcceso_1, ClsValidaUsuario_2, String_3})
            ' Like the flow-document query, this unwraps an array of "item" elements, which is
            ' Nothing if the server sends a nil "return".
            Return CType(results(0),PersonalAcceso())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtienePersonalAccesoAsync(ByVal ClsPersonalAcceso_1 As ClsPersonalAcceso, ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String)
            ' Delegates to the overload that takes a user state, passing Nothing.
            Me.ObtienePersonalAccesoAsync(ClsPersonalAcceso_1, ClsValidaUsuario_2, String_3, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtienePersonalAccesoAsync(ByVal ClsPersonalAcceso_1 As ClsPersonalAcceso, ByVal ClsValidaUsuario_2 As ClsValidaUsuario, ByVal String_3 As String, ByVal userState As Object)
            If (Me.ObtienePersonalAccesoOperationCompleted Is Nothing) Then
                Me.ObtienePersonalAccesoOperationCompleted = AddressOf Me.OnObtienePersonalAccesoOperationCompleted
            End If
            ' Starts the request without blocking. The result arrives later through
            ' OnObtienePersonalAccesoOperationCompleted.
            Me.InvokeAsync("ObtienePersonalAcceso", New Object() {ClsPersonalAcceso_1, ClsValidaUsuario_2, String_3}, Me.ObtienePersonalAccesoOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnObtienePersonalAccesoOperationCompleted(ByVal arg As Object)
            ' Skips event construction when nobody listens.
            If (Not (Me.ObtienePersonalAccesoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ObtienePersonalAccesoCompleted(Me, New ObtienePersonalAccesoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function OperacionBorraMovimientosPlaneados(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_2 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_3 As System.Nullable(Of Long), <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Sends three nullable Longs followed by a string, in that order. Swapping them would
            ' bind the values to the wrong request elements on the server.
            Dim results() As Object = Me.Invoke("OperacionBorraMovimientosPlaneados", New Object() {Long_1, Long_2, Long_3, String_4})
            ' The operation answers with a single string, which can be Nothing when the server
            ' sends it as nil.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OperacionBorraMovimientosPlaneadosAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Long_2 As System.Nullable(Of Long), ByVal Long_3 As System.Nullable(Of Long), ByVal String_4 As String)
            ' Forwards the four arguments with a Nothing user state.
            Me.OperacionBorraMovimientosPlaneadosAsync(Long_1, Long_2, Long_3, String_4, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OperacionBorraMovimientosPlaneadosAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal Long_2 As System.Nullable(Of Long), ByVal Long_3 As System.Nullable(Of Long), ByVal String_4 As String, ByVal userState As Object)
            If (Me.OperacionBorraMovimientosPlaneadosOperationCompleted Is Nothing) Then
                Me.OperacionBorraMovimientosPlaneadosOperationCompleted = AddressOf Me.OnOperacionBorraMovimientosPlaneadosOperationCompleted
            End If
            ' Dispatches the same four-argument array asynchronously through the cached callback.
            Me.InvokeAsync("OperacionBorraMovimientosPlaneados", New Object() {Long_1, Long_2, Long_3, String_4}, Me.OperacionBorraMovimientosPlaneadosOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnOperacionBorraMovimientosPlaneadosOperationCompleted(ByVal arg As Object)
            ' Raises OperacionBorraMovimientosPlaneadosCompleted only when subscribers exist.
            If (Not (Me.OperacionBorraMovimientosPlaneadosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OperacionBorraMovimientosPlaneadosCompleted(Me, New OperacionBorraMovimientosPlaneadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function OperacionObtieneContenedores(ByVal long_1 As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String, ByVal long_3 As Long, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_4 As String, ByVal long_5 As Long) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsDesgloseContenedores()
            ' The three Long parameters are not nullable and have no IsNullable setting, so each
            ' is always sent with a value; a 0 goes out as 0. Only the two strings can be sent as
            ' nil.
            Dim results() As Object = Me.Invoke("OperacionObtieneContenedores", New Object() {long_1, String_2, long_3, String_4, long_5})
            ' Casts the first result to an array of ClsDesgloseContenedores, unwrapped from the
            ' single "return" element.
            Return CType(results(0),ClsDesgloseContenedores())
        End Function
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneContenedoresAsync(ByVal long_1 As Long, ByVal String_2 As String, ByVal long_3 As Long, ByVal String_4 As String, ByVal long_5 As Long)
            ' Adds a Nothing user state and forwards the five values unchanged.
            Me.OperacionObtieneContenedoresAsync(long_1, String_2, long_3, String_4, long_5, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneContenedoresAsync(ByVal long_1 As Long, ByVal String_2 As String, ByVal long_3 As Long, ByVal String_4 As String, ByVal long_5 As Long, ByVal userState As Object)
            If (Me.OperacionObtieneContenedoresOperationCompleted Is Nothing) Then
                Me.OperacionObtieneContenedoresOperationCompleted = AddressOf Me.OnOperacionObtieneContenedoresOperationCompleted
            End If
            ' Uses the same five-element array, in the same order, as the blocking call.
            Me.InvokeAsync("OperacionObtieneContenedores", New Object() {long_1, String_2, long_3, String_4, long_5}, Me.OperacionObtieneContenedoresOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnOperacionObtieneContenedoresOperationCompleted(ByVal arg As Object)
            ' Raises OperacionObtieneContenedoresCompleted only when a handler is attached.
            If (Not (Me.OperacionObtieneContenedoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OperacionObtieneContenedoresCompleted(Me, New OperacionObtieneContenedoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ediejbcontrol/", ResponseNamespace:="http://ediejbcontrol/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function OperacionObtieneMovimientosPlaneadosMaximaPartida(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal Long_1 As System.Nullable(Of Long)) As <System.Xml.Serialization.XmlElementAttribute("return")> Integer
            ' The single nullable key is the only element in the request body.
            Dim results() As Object = Me.Invoke("OperacionObtieneMovimientosPlaneadosMaximaPartida", New Object() {Long_1})
            ' The "return" element is declared non-nullable, and CType turns the boxed integer
            ' into the function's Integer result.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneMovimientosPlaneadosMaximaPartidaAsync(ByVal Long_1 As System.Nullable(Of Long))
            ' Forwards the key with a Nothing user state, so this call cannot be cancelled on its
            ' own.
            Me.OperacionObtieneMovimientosPlaneadosMaximaPartidaAsync(Long_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OperacionObtieneMovimientosPlaneadosMaximaPartidaAsync(ByVal Long_1 As System.Nullable(Of Long), ByVal userState As Object)
            If (Me.OperacionObtieneMovimientosPlaneadosMaximaPartidaOperationCompleted Is Nothing) Then
                Me.OperacionObtieneMovimientosPlaneadosMaximaPartidaOperationCompleted = AddressOf Me.OnOperacionObtieneMovimientosPlaneadosMaximaPartidaOperationCompleted
            End If
            ' The completion routine wired here is
            ' OnOperacionObtieneMovimientosPlaneadosMaximaPartidaOperationCompleted, through the
            ' field cached just above.
            Me.InvokeAsync("OperacionObtieneMovimientosPlaneadosMaximaPartida", New Object() {Long_1}, Me.OperacionObtieneMovimientosPlaneadosMaximaPartidaOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
