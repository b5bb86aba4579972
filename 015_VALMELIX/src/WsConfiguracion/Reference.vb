' Wraps a SOAP configuration service for a client and defines the XML-serializable classes carried
' in its messages. ConfiguracionEJBWebServiceService reads its endpoint from application settings.
' It exposes three operations, each as a blocking call plus a pair of Async overloads. A blocking
' call invokes the operation by name and casts the first result. An Async call lazily caches one
' completion delegate per operation and passes it to InvokeAsync; that delegate turns the untyped
' completion arguments into typed event arguments and raises the matching event only when a
' handler is attached. The shadowed Url and UseDefaultCredentials properties share one flag
' recording whether credentials were chosen by the caller or switched on automatically for a local
' endpoint.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WsConfiguracion
    
    ''' <summary>
    ''' XmlInclude lists the types the serializer must know in advance, because they can appear in
    ''' messages where a more general type is declared. A type missing from this list is rejected by
    ''' the serializer when it shows up there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ConfiguracionEJBWebServiceSoapHttp", [Namespace]:="http://configuracion/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionWidgets)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionWsurl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ControlVersiones)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionActualizacion)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queryConfiguracionFindAll)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queryConfiguracionFindAllResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queryConfiguracionPortipo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queryConfiguracionPortipoResponse))>  _
    Public Class ConfiguracionEJBWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One completion delegate is cached per operation. It is created on the first Async call
        ''' and reused for every later one.
        ''' </summary>
        Private ControlVersionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private queryConfiguracionFindAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private queryConfiguracionPortipoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The flag is false only while default credentials were switched on automatically for a
        ''' local endpoint. It becomes true once a caller assigns UseDefaultCredentials, or when the
        ''' constructor finds a non-local endpoint. While it is false, the Url setter may switch
        ''' those credentials off again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint is taken from the project's application settings rather than fixed in
            ' code.
            Me.Url = Global.VALMELIX.My.MySettings.Default.VALMELIX_WsConfiguracion_ConfiguracionEJBWebServiceService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowed property sets the flag to true. The next line
                ' must therefore follow it to mark this choice as automatic; swapping the two
                ' lines would leave the flag true, and the Url setter would never clear these
                ' credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint counts as an explicit choice, so later Url changes never
                ' clear credentials on this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving away from a local endpoint can undo credentials the
        ''' constructor turned on by itself.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, the credentials were
                ' set automatically, and the new URL is not local. Example: built against
                ' localhost on port 8080, default credentials are on and the flag is false.
                ' Assigning a URL on another host clears them, while assigning another localhost
                ' URL on a high port keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so that the explicit flag stays false.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment by a caller, even of the current value, marks the credentials as
        ''' explicitly chosen. From then on the Url setter leaves them alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ControlVersionesCompleted As ControlVersionesCompletedEventHandler
        
        '''<remarks/>
        Public Event queryConfiguracionFindAllCompleted As queryConfiguracionFindAllCompletedEventHandler
        
        '''<remarks/>
        Public Event queryConfiguracionPortipoCompleted As queryConfiguracionPortipoCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://configuracion/", ResponseNamespace:="http://configuracion/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControlVersiones(<System.Xml.Serialization.XmlElementAttribute("arrayOfClsControlVersiones_1", IsNullable:=true)> ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_2 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsControlVersiones()
            ' Arguments go in the order of the operation's wrapped request elements, and
            ' results(0) holds the return element. The cast fails if the response carries a
            ' different type. SOAP faults and transport errors surface as exceptions from Invoke.
            Dim results() As Object = Me.Invoke("ControlVersiones", New Object() {arrayOfClsControlVersiones_1, String_2})
            Return CType(results(0),ClsControlVersiones())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ControlVersionesAsync(ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, ByVal String_2 As String)
            ' Passes Nothing as the user state. Use the three-argument overload to tag the call
            ' for CancelAsync or to tell overlapping completions apart.
            Me.ControlVersionesAsync(arrayOfClsControlVersiones_1, String_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ControlVersionesAsync(ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, ByVal String_2 As String, ByVal userState As Object)
            ' The delegate is built once and reused, so repeated calls do not allocate a new
            ' callback.
            If (Me.ControlVersionesOperationCompleted Is Nothing) Then
                Me.ControlVersionesOperationCompleted = AddressOf Me.OnControlVersionesOperationCompleted
            End If
            ' Returns at once. The outcome arrives through OnControlVersionesOperationCompleted,
            ' with userState carried through to the event arguments.
            Me.InvokeAsync("ControlVersiones", New Object() {arrayOfClsControlVersiones_1, String_2}, Me.ControlVersionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnControlVersionesOperationCompleted(ByVal arg As Object)
            ' ControlVersionesCompletedEvent is the event's hidden backing delegate. When no
            ' handler is attached, the outcome, including any error, is dropped.
            If (Not (Me.ControlVersionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results, error, cancellation flag and user state are passed unchanged
                ' into the typed event arguments.
                RaiseEvent ControlVersionesCompleted(Me, New ControlVersionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://configuracion/", ResponseNamespace:="http://configuracion/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function queryConfiguracionFindAll() As <System.Xml.Serialization.XmlArrayAttribute("return", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> Configuracion()
            ' New Object(-1) {} is an empty argument array, because this operation takes no
            ' parameters.
            Dim results() As Object = Me.Invoke("queryConfiguracionFindAll", New Object(-1) {})
            Return CType(results(0),Configuracion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub queryConfiguracionFindAllAsync()
            ' Starts the call with no user state.
            Me.queryConfiguracionFindAllAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub queryConfiguracionFindAllAsync(ByVal userState As Object)
            ' Same lazy, one-time creation of the completion delegate as for the other operations.
            If (Me.queryConfiguracionFindAllOperationCompleted Is Nothing) Then
                Me.queryConfiguracionFindAllOperationCompleted = AddressOf Me.OnqueryConfiguracionFindAllOperationCompleted
            End If
            ' The empty argument array matches the parameterless blocking call.
            Me.InvokeAsync("queryConfiguracionFindAll", New Object(-1) {}, Me.queryConfiguracionFindAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnqueryConfiguracionFindAllOperationCompleted(ByVal arg As Object)
            ' Without a handler attached, the completion is silently discarded.
            If (Not (Me.queryConfiguracionFindAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged into the operation-specific event
                ' arguments.
                RaiseEvent queryConfiguracionFindAllCompleted(Me, New queryConfiguracionFindAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://configuracion/", ResponseNamespace:="http://configuracion/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function queryConfiguracionPortipo(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsConfiguracion
            ' The single string goes out as a nillable element, so Nothing is sent as a nil value
            ' rather than left out.
            Dim results() As Object = Me.Invoke("queryConfiguracionPortipo", New Object() {String_1})
            ' The return element is nillable, so a nil response comes back as Nothing.
            Return CType(results(0),ClsConfiguracion)
        End Function
        
        '''<remarks/>
        Public Overloads Sub queryConfiguracionPortipoAsync(ByVal String_1 As String)
            ' Starts the call with no user state.
            Me.queryConfiguracionPortipoAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub queryConfiguracionPortipoAsync(ByVal String_1 As String, ByVal userState As Object)
            ' The delegate is created on first use and shared by all later calls of this
            ' operation.
            If (Me.queryConfiguracionPortipoOperationCompleted Is Nothing) Then
                Me.queryConfiguracionPortipoOperationCompleted = AddressOf Me.OnqueryConfiguracionPortipoOperationCompleted
            End If
            ' One argument, passed in the same position as in the blocking call.
            Me.InvokeAsync("queryConfiguracionPortipo", New Object() {String_1}, Me.queryConfiguracionPortipoOperationCompleted, userState)
        End Sub
        
        Private Sub OnqueryConfiguracionPortipoOperationCompleted(ByVal arg As Object)
            ' Raises the event only when at least one handler is attached.
            If (Not (Me.queryConfiguracionPortipoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completion data unchanged into the typed event arguments.
                RaiseEvent queryConfiguracionPortipoCompleted(Me, New queryConfiguracionPortipoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' userState must be the same object given to one of the Async overloads for that call
            ' to be cancelled.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local. It returns true only when the host is
        ''' localhost, compared without regard to case, and the port is 1024 or higher. Example:
        ''' localhost on port 8080 gives true, localhost on the default HTTP port 80 gives false,
        ''' and any other host gives false.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or the empty string yields false before any Uri is built.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed URL makes the Uri constructor throw. That exception
            ' propagates out of this method into the constructor or Url setter that called it.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ClsControlVersiones
        
        ''' <summary>
        ''' Every property below carries IsNullable, so a field left as Nothing is written as an
        ''' element marked xsi:nil instead of being omitted.
        ''' </summary>
        Private tipoversionesField As String
        
        Private nombreemsambladoField As String
        
        Private urlField As String
        
        Private comentariosField As String
        
        Private versionField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipoversiones() As String
            Get
                Return Me.tipoversionesField
            End Get
            Set
                Me.tipoversionesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nombreemsamblado() As String
            Get
                Return Me.nombreemsambladoField
            End Get
            Set
                Me.nombreemsambladoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property comentarios() As String
            Get
                Return Me.comentariosField
            End Get
            Set
                Me.comentariosField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="collection", [Namespace]:="http://www.oracle.com/webservices/internal/literal")>  _
    Public Class collection1
        
        ''' <summary>
        ''' Holds items of any type. XmlElement("item") writes each array entry as a repeated item
        ''' element with no wrapping element, and the runtime type of each entry must be known to
        ''' the serializer.
        ''' </summary>
        Private itemField() As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As Object()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.oracle.com/webservices/internal/literal"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(list))>  _
    Public Class collection
        
        ''' <summary>
        ''' list inherits this storage without adding members. The XmlInclude on this class lets a
        ''' list instance stand wherever a collection is declared.
        ''' </summary>
        Private itemField() As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("item")>  _
        Public Property item() As Object()
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.oracle.com/webservices/internal/literal")>  _
    Public Class list
        Inherits collection
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ClsTipoFirma
        
        ''' <summary>
        ''' Both values are strings, including the identifier nid.
        ''' </summary>
        Private nidField As String
        
        Private tipofirmaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As String
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tipofirma() As String
            Get
                Return Me.tipofirmaField
            End Get
            Set
                Me.tipofirmaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ClsConfiguracionActualizacion
        
        ''' <summary>
        ''' Nullable(Of Long) combined with IsNullable lets a nil element round-trip as Nothing
        ''' instead of becoming 0.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
        Private nidconfiguracionField As System.Nullable(Of Long)
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nidconfiguracion() As System.Nullable(Of Long)
            Get
                Return Me.nidconfiguracionField
            End Get
            Set
                Me.nidconfiguracionField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ClsConfiguracionWidgets
        
        ''' <summary>
        ''' nid is a nullable number and id is a string; they are serialized as separate elements.
        ''' </summary>
        Private nidField As System.Nullable(Of Long)
        
        Private widgetField As String
        
        Private cbajaField As String
        
        Private idField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property widget() As String
            Get
                Return Me.widgetField
            End Get
            Set
                Me.widgetField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property cbaja() As String
            Get
                Return Me.cbajaField
            End Get
            Set
                Me.cbajaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ClsConfiguracionWsurl
        
        ''' <summary>
        ''' servicio pairs a service entry with its url, plus a nullable numeric nid.
        ''' </summary>
        Private servicioField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property servicio() As String
            Get
                Return Me.servicioField
            End Get
            Set
                Me.servicioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Public Class ClsConfiguracionOtros
        
        ''' <summary>
        ''' Has the same three members, with the same types, as ClsConfiguracionWsurl, but is
        ''' declared as a distinct XML type.
        ''' </summary>
        Private servicioField As String
        
        Private nidField As System.Nullable(Of Long)
        
        Private urlField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property servicio() As String
            Get
                Return Me.servicioField
            End Get
            Set
                Me.servicioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nid() As System.Nullable(Of Long)
            Get
                Return Me.nidField
            End Get
            Set
                Me.nidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property url() As String
            Get
                Return Me.urlField
            End Get
            Set
                Me.urlField = value
            End Set
        End Property
    End Class
    
End Namespace
