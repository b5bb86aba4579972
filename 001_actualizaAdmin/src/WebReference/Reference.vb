' Client proxy for a SOAP configuration service, plus the data classes that travel in its
' messages. ConfiguracionEJBWebServiceService offers three operations. Each has a blocking form
' that calls Invoke and casts the first result, and an Async form that calls InvokeAsync and
' raises a matching Completed event when the call ends. The constructor takes the endpoint from
' application settings. The shadowed Url and UseDefaultCredentials properties share a flag, so
' default credentials switched on for a localhost endpoint are switched off again when the
' endpoint moves elsewhere, unless a caller set them. The remaining classes are simple property
' holders that XmlSerializer maps to elements in the service namespaces.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ConfiguracionEJBWebServiceSoapHttp", [Namespace]:="http://configuracion/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queryConfiguracionPortipoResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionActualizacion)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queryConfiguracionFindAllResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queryConfiguracionPortipo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionWsurl)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ControlVersiones)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(queryConfiguracionFindAll)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConfiguracionWidgets))>  _
    Partial Public Class ConfiguracionEJBWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callbacks for the three async operations, each created on the first async
        ''' call of its operation and reused after that; InvokeAsync hands each one the
        ''' InvokeCompletedEventArgs of a finished call.
        ''' </summary>
        Private ControlVersionesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private queryConfiguracionFindAllOperationCompleted As System.Threading.SendOrPostCallback
        
        Private queryConfiguracionPortipoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once a caller, or the constructor for a non-local endpoint, has set
        ''' UseDefaultCredentials; while it is False the Url setter may turn default credentials
        ''' off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter; MyBase.Url is still Nothing here, so
            ' IsLocalFileSystemWebService returns False and the setter only stores the value.
            Me.Url = My.MySettings.Default.Valmelix_WebReference_EdiSessionCatalogosWebServiceService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the line above: the shadowed setter has just marked the choice as
                ' explicit, and resetting the flag lets the Url setter undo this automatic choice
                ' later.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Marks the non-local case as explicit, so a later change of Url never touches
                ' UseDefaultCredentials on its own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing endpoints can undo the automatic localhost
        ''' credentials.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored after the check, because the check reads the old value through
                ' MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that every assignment, even one that repeats the current value, records the
        ''' choice as explicit.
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
            ' Invoke serializes the two arguments, in this order, as children of the wrapped
            ' request element and blocks for the reply; a SOAP fault surfaces as an exception.
            ' results(0) holds the deserialized return element, which may be Nothing since it is
            ' nillable.
            Dim results() As Object = Me.Invoke("ControlVersiones", New Object() {arrayOfClsControlVersiones_1, String_2})
            Return CType(results(0),ClsControlVersiones())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ControlVersionesAsync(ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, ByVal String_2 As String)
            ' Passes Nothing as userState, so the Completed handler sees no caller state for this
            ' call.
            Me.ControlVersionesAsync(arrayOfClsControlVersiones_1, String_2, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ControlVersionesAsync(ByVal arrayOfClsControlVersiones_1() As ClsControlVersiones, ByVal String_2 As String, ByVal userState As Object)
            ' Creates the callback delegate once; later calls reuse the same instance.
            If (Me.ControlVersionesOperationCompleted Is Nothing) Then
                Me.ControlVersionesOperationCompleted = AddressOf Me.OnControlVersionesOperationCompleted
            End If
            ' Returns at once; when the call ends, the base class invokes the callback with an
            ' InvokeCompletedEventArgs carrying results, error, cancellation and userState.
            Me.InvokeAsync("ControlVersiones", New Object() {arrayOfClsControlVersiones_1, String_2}, Me.ControlVersionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnControlVersionesOperationCompleted(ByVal arg As Object)
            ' ControlVersionesCompletedEvent is the delegate field Visual Basic keeps behind the
            ' event; it is Nothing when no handler is attached, and then the result is dropped.
            If (Not (Me.ControlVersionesCompletedEvent) Is Nothing) Then
                ' Option Strict requires this cast; InvokeAsync passes InvokeCompletedEventArgs to
                ' its callback as an Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the event with sender Me, forwarding the raw Results array with Error,
                ' Cancelled and UserState unchanged.
                RaiseEvent ControlVersionesCompleted(Me, New ControlVersionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://configuracion/", ResponseNamespace:="http://configuracion/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function queryConfiguracionFindAll() As <System.Xml.Serialization.XmlArrayAttribute("return", IsNullable:=true), System.Xml.Serialization.XmlArrayItemAttribute("item", IsNullable:=false)> Configuracion()
            ' New Object(-1) {} is an empty array: an upper bound of -1 gives length 0, so the
            ' request element carries no parameters.
            Dim results() As Object = Me.Invoke("queryConfiguracionFindAll", New Object(-1) {})
            ' The reply is a nillable return element whose item children each become one
            ' Configuracion; a nil return yields Nothing rather than an empty array.
            Return CType(results(0),Configuracion())
        End Function
        
        '''<remarks/>
        Public Overloads Sub queryConfiguracionFindAllAsync()
            Me.queryConfiguracionFindAllAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub queryConfiguracionFindAllAsync(ByVal userState As Object)
            ' Same lazy, once-only delegate creation as in ControlVersionesAsync.
            If (Me.queryConfiguracionFindAllOperationCompleted Is Nothing) Then
                Me.queryConfiguracionFindAllOperationCompleted = AddressOf Me.OnqueryConfiguracionFindAllOperationCompleted
            End If
            ' Uses the same empty parameter array as the blocking call.
            Me.InvokeAsync("queryConfiguracionFindAll", New Object(-1) {}, Me.queryConfiguracionFindAllOperationCompleted, userState)
        End Sub
        
        Private Sub OnqueryConfiguracionFindAllOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.queryConfiguracionFindAllCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent queryConfiguracionFindAllCompleted(Me, New queryConfiguracionFindAllCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://configuracion/", ResponseNamespace:="http://configuracion/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function queryConfiguracionPortipo(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal String_1 As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ClsConfiguracion
            ' The single string goes out as the one child of the wrapped request; the reply's
            ' return element becomes one ClsConfiguracion, or Nothing if nil.
            Dim results() As Object = Me.Invoke("queryConfiguracionPortipo", New Object() {String_1})
            Return CType(results(0),ClsConfiguracion)
        End Function
        
        '''<remarks/>
        Public Overloads Sub queryConfiguracionPortipoAsync(ByVal String_1 As String)
            Me.queryConfiguracionPortipoAsync(String_1, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub queryConfiguracionPortipoAsync(ByVal String_1 As String, ByVal userState As Object)
            If (Me.queryConfiguracionPortipoOperationCompleted Is Nothing) Then
                Me.queryConfiguracionPortipoOperationCompleted = AddressOf Me.OnqueryConfiguracionPortipoOperationCompleted
            End If
            ' Completion runs OnqueryConfiguracionPortipoOperationCompleted, which raises
            ' queryConfiguracionPortipoCompleted only if handlers exist.
            Me.InvokeAsync("queryConfiguracionPortipo", New Object() {String_1}, Me.queryConfiguracionPortipoOperationCompleted, userState)
        End Sub
        
        Private Sub OnqueryConfiguracionPortipoOperationCompleted(ByVal arg As Object)
            If (Not (Me.queryConfiguracionPortipoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent queryConfiguracionPortipoCompleted(Me, New queryConfiguracionPortipoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows the protected base method to make it public; it cancels a pending async call
            ' started with this same userState object.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether a URL points at a local development server: only the host name localhost
        ''' and only ports 1024 and up count.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing and the empty string count as not local, which the Url setter relies on the
            ' first time it runs, when MyBase.Url is still Nothing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed string, and that
            ' exception escapes to the caller of the constructor or the Url setter.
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
    Partial Public Class ClsControlVersiones
        
        ''' <summary>
        ''' Backing fields of the record that ControlVersiones sends and receives as arrays; each
        ''' property below reads and writes its field with no checks, and IsNullable True makes
        ''' XmlSerializer write a Nothing value as an element marked xsi:nil instead of leaving it
        ''' out.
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
    Partial Public Class collection1
        
        ''' <summary>
        ''' Every item child element becomes one array entry; the entries are typed Object, so
        ''' XmlSerializer picks each one's type from its xsi:type attribute.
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
     System.Xml.Serialization.XmlIncludeAttribute(GetType(list)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.oracle.com/webservices/internal/literal")>  _
    Partial Public Class collection
        
        ''' <summary>
        ''' Same shape as collection1; the XmlInclude on this class lets list, which adds nothing,
        ''' be read wherever a collection is expected.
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
    Partial Public Class list
        Inherits collection
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://configuracion/")>  _
    Partial Public Class ClsTipoFirma
        
        ''' <summary>
        ''' Backing fields for two nillable string elements; the properties below only store and
        ''' return them.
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
    Partial Public Class ClsConfiguracionActualizacion
        
        ''' <summary>
        ''' Nullable(Of Long) lets a missing number be Nothing; with IsNullable True it is written
        ''' as an xsi:nil element, and a nil element reads back as Nothing rather than 0.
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
    Partial Public Class ClsConfiguracionWidgets
        
        ''' <summary>
        ''' Same pattern as ClsConfiguracionActualizacion: a nillable Long key plus three nillable
        ''' strings, each stored and returned without checks.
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
    
End Namespace
