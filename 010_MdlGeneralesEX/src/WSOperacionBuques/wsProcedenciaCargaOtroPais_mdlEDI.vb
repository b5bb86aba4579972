' Client proxy for a SOAP service that takes vessel operation data in one AddDataBuques call,
' together with the serializable message types that call sends. A caller fills a HeaderAuth, one
' EncBuques header and four detail arrays. It then calls AddDataBuques, which blocks, or
' AddDataBuquesAsync, which reports back through the AddDataBuquesCompleted event. The proxy
' reuses one completion callback for all asynchronous calls. It also tracks whether the caller set
' UseDefaultCredentials, so that moving Url off a localhost endpoint turns default credentials off
' only when nobody chose them. Every data property is nullable and is written as an explicit nil
' element when it has no value.
Option Compare Text
Imports System.Web.Services
Imports System.Xml.Serialization
Namespace WSOperacionBuques

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="OperacionBuquesServiceSoapHttp", [Namespace]:="http://lorvotix.operacionbuques.business/")> _
    Partial Public Class OperacionBuquesServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Completion delegate created on the first asynchronous call and reused by every later
        ''' one; it is Nothing until then.
        ''' </summary>
        Private AddDataBuquesOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' True once the caller has set UseDefaultCredentials, or when the starting URL is not
        ''' local. While it is False, the Url setter may switch default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New()
            MyBase.New()
            ' The address comes from application settings and goes through the shadowed Url setter
            ' below, not straight to the base property.
            Me.Url = My.MySettings.Default.MdlGenerales_WSOperacionBuques_OperacionBuquesServiceService
            ' A settings URL whose host is localhost and whose port is 8080 passes this test, so
            ' the proxy starts with default credentials turned on.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must follow the line above. The shadowed UseDefaultCredentials setter has
                ' just set the flag to True. Leaving it True would stop the Url setter from
                ' turning default credentials off when the URL later moves to a remote host.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting URL counts as an explicit choice, so later Url changes
                ' never alter UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        ''' <summary>
        ''' Shadows the base Url so that moving from a local endpoint to a remote one can drop the
        ''' default credentials the constructor turned on.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The current base URL is tested before it is replaced. Example: the proxy was
                ' built with host localhost and port 8080, and the caller never touched
                ' credentials. Setting a URL on host server clears default credentials because all
                ' three conditions hold. Setting one on localhost port 9000 instead leaves them
                ' on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, so the explicit flag stays False and a
                    ' later move can still be handled the same way.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the test, because the test has to see the previous address.
                MyBase.Url = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows the base property only to record that the caller made the choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' From here on the Url setter leaves credentials alone, whatever URLs follow.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

        ''' <summary>
        ''' Raised once when an AddDataBuquesAsync call ends, and only if a handler is attached. The
        ''' event arguments carry the result, the error or the cancellation.
        ''' </summary>
        Public Event AddDataBuquesCompleted As AddDataBuquesCompletedEventHandler

        ''' <summary>
        ''' Sends one vessel operation record and waits for the reply. The header and the four
        ''' detail arrays become the wrapped parts of the request, and the service's return element
        ''' comes back as a String. Any argument may be Nothing and is then sent as a nil element.
        ''' Failures of the call reach the caller as exceptions.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://lorvotix.operacionbuques.business/", ResponseNamespace:="http://lorvotix.operacionbuques.business/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AddDataBuques(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal HeaderAuth_1 As HeaderAuth, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal EncBuques_2 As EncBuques, <System.Xml.Serialization.XmlElementAttribute("arrayOfDetGral_3", IsNullable:=true)> ByVal arrayOfDetGral_3() As DetGral, <System.Xml.Serialization.XmlElementAttribute("arrayOfDetCont_4", IsNullable:=true)> ByVal arrayOfDetCont_4() As DetCont, <System.Xml.Serialization.XmlElementAttribute("arrayOfDetVehiculos_5", IsNullable:=true)> ByVal arrayOfDetVehiculos_5() As DetVehiculos, <System.Xml.Serialization.XmlElementAttribute("arrayOfDetTiempos_6", IsNullable:=true)> ByVal arrayOfDetTiempos_6() As DetTiempos) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The order of this array must match the parameter order declared on this method,
            ' because the request parts are built from it by position.
            Dim results() As Object = Me.Invoke("AddDataBuques", New Object() {HeaderAuth_1, EncBuques_2, arrayOfDetGral_3, arrayOfDetCont_4, arrayOfDetVehiculos_5, arrayOfDetTiempos_6})
            ' Only one return part is expected; a nil return gives Nothing.
            Return CType(results(0), String)
        End Function

        ''' <summary>
        ''' Starts the call without a user state object; the outcome arrives through
        ''' AddDataBuquesCompleted.
        ''' </summary>
        Public Overloads Sub AddDataBuquesAsync(ByVal HeaderAuth_1 As HeaderAuth, ByVal EncBuques_2 As EncBuques, ByVal arrayOfDetGral_3() As DetGral, ByVal arrayOfDetCont_4() As DetCont, ByVal arrayOfDetVehiculos_5() As DetVehiculos, ByVal arrayOfDetTiempos_6() As DetTiempos)
            Me.AddDataBuquesAsync(HeaderAuth_1, EncBuques_2, arrayOfDetGral_3, arrayOfDetCont_4, arrayOfDetVehiculos_5, arrayOfDetTiempos_6, Nothing)
        End Sub

        ''' <summary>
        ''' Starts the call in the background and returns at once. userState is handed back in the
        ''' completed event and is also the key CancelAsync uses to find this call.
        ''' </summary>
        Public Overloads Sub AddDataBuquesAsync(ByVal HeaderAuth_1 As HeaderAuth, ByVal EncBuques_2 As EncBuques, ByVal arrayOfDetGral_3() As DetGral, ByVal arrayOfDetCont_4() As DetCont, ByVal arrayOfDetVehiculos_5() As DetVehiculos, ByVal arrayOfDetTiempos_6() As DetTiempos, ByVal userState As Object)
            ' Creating the delegate lazily keeps a single delegate for all calls on this proxy
            ' instance.
            If (Me.AddDataBuquesOperationCompleted Is Nothing) Then
                Me.AddDataBuquesOperationCompleted = AddressOf Me.OnAddDataBuquesOperationCompleted
            End If
            Me.InvokeAsync("AddDataBuques", New Object() {HeaderAuth_1, EncBuques_2, arrayOfDetGral_3, arrayOfDetCont_4, arrayOfDetVehiculos_5, arrayOfDetTiempos_6}, Me.AddDataBuquesOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs when a background call ends and turns the general completion arguments into the
        ''' typed AddDataBuquesCompletedEventArgs.
        ''' </summary>
        Private Sub OnAddDataBuquesOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing delegate field. When no handler is attached, no arguments
            ' are built and the outcome is dropped.
            If (Not (Me.AddDataBuquesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancelled flag and user state are passed on unchanged. Reading
                ' Result later rethrows the error.
                RaiseEvent AddDataBuquesCompleted(Me, New AddDataBuquesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Cancels the pending call that was started with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub

        ''' <summary>
        ''' Decides locality from host and port only. A URL counts as local when its host equals
        ''' localhost, ignoring case, and its port is 1024 or above. Host LocalHost with port 8080
        ''' gives True. Host localhost with the default HTTP port 80 gives False, and so does host
        ''' server with port 8080.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null URL returns False before reaching the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A string that is not an absolute URI makes this constructor throw, so such a value
            ' fails here, inside the Url setter or the constructor.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold: a matching host on a port below 1024 still counts as
            ' remote.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/"), _
     Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class HeaderAuth

        ''' <summary>
        ''' Credentials sent as the first part of every AddDataBuques request; a property left as
        ''' Nothing is written as a nil element.
        ''' </summary>
        Private passwordField As String

        Private usernameField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/"), _
     Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class DetTiempos

        ''' <summary>
        ''' Holds one timing entry for the arrayOfDetTiempos part. All three values are nullable, so
        ''' an unset value is sent as a nil element and not as zero.
        ''' </summary>
        Private tiempoField As System.Nullable(Of Double)

        Private cvedemoraField As System.Nullable(Of Long)

        Private tiposucesoField As System.Nullable(Of Long)

        ''' <summary>
        ''' IsNullable True makes a missing value appear as an element marked nil instead of being
        ''' left out; the same holds for every property in these types.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tiempo() As System.Nullable(Of Double)
            Get
                Return Me.tiempoField
            End Get
            Set
                Me.tiempoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cvedemora() As System.Nullable(Of Long)
            Get
                Return Me.cvedemoraField
            End Get
            Set
                Me.cvedemoraField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property tiposuceso() As System.Nullable(Of Long)
            Get
                Return Me.tiposucesoField
            End Get
            Set
                Me.tiposucesoField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/"), _
     Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class DetVehiculos

        ''' <summary>
        ''' Holds one vehicle line for the arrayOfDetVehiculos part. The counts and keys are Long,
        ''' the weight is Double, and via, modelo and marca are free text.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)

        Private pesoField As System.Nullable(Of Double)

        Private cveequipoField As System.Nullable(Of Long)

        Private viaField As String

        Private cantidadeqField As System.Nullable(Of Long)

        Private modeloField As String

        Private marcaField As String

        ''' <summary>
        ''' Nothing here, not zero, is what tells the service that the count was not given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidadeq() As System.Nullable(Of Long)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property marca() As String
            Get
                Return Me.marcaField
            End Get
            Set
                Me.marcaField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/"), _
     Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class DetCont

        ''' <summary>
        ''' Holds one container line for the arrayOfDetCont part. It shares cantidad, peso,
        ''' cveequipo, via and cantidadeq with the vehicle and general lines, and adds capacidad and
        ''' estadoconte.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)

        Private pesoField As System.Nullable(Of Double)

        Private capacidadField As System.Nullable(Of Long)

        Private estadoconteField As String

        Private cveequipoField As System.Nullable(Of Long)

        Private viaField As String

        Private cantidadeqField As System.Nullable(Of Long)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property peso() As System.Nullable(Of Double)
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property capacidad() As System.Nullable(Of Long)
            Get
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property estadoconte() As String
            Get
                Return Me.estadoconteField
            End Get
            Set
                Me.estadoconteField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidadeq() As System.Nullable(Of Long)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/"), _
     Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class DetGral

        ''' <summary>
        ''' Holds one general cargo line for the arrayOfDetGral part. toneladas is a Double, while
        ''' cveproducto, cveequipo and embalaje are whole-number keys.
        ''' </summary>
        Private cantidadField As System.Nullable(Of Long)

        Private cveproductoField As System.Nullable(Of Long)

        Private cveequipoField As System.Nullable(Of Long)

        Private viaField As String

        Private cantidadeqField As System.Nullable(Of Long)

        Private toneladasField As System.Nullable(Of Double)

        Private embalajeField As System.Nullable(Of Long)

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidad() As System.Nullable(Of Long)
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cveproducto() As System.Nullable(Of Long)
            Get
                Return Me.cveproductoField
            End Get
            Set
                Me.cveproductoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cveequipo() As System.Nullable(Of Long)
            Get
                Return Me.cveequipoField
            End Get
            Set
                Me.cveequipoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property cantidadeq() As System.Nullable(Of Long)
            Get
                Return Me.cantidadeqField
            End Get
            Set
                Me.cantidadeqField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property toneladas() As System.Nullable(Of Double)
            Get
                Return Me.toneladasField
            End Get
            Set
                Me.toneladasField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property embalaje() As System.Nullable(Of Long)
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://lorvotix.operacionbuques.business/"), _
     Serializable(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class EncBuques

        ''' <summary>
        ''' Header of the AddDataBuques request, one per call. Each property is nullable, so the
        ''' service receives nil for anything not filled.
        ''' </summary>
        Private maniobristaField As System.Nullable(Of Long)

        Private muelleField As System.Nullable(Of Long)

        Private traficoField As String

        Private vidField As System.Nullable(Of Long)

        Private navieraField As System.Nullable(Of Long)

        ''' <summary>
        ''' finOp, transaccion and inicioOp are plain strings. Any date or time format they carry is
        ''' up to the caller, since nothing here parses or checks them.
        ''' </summary>
        Private finOpField As String

        Private transaccionField As String

        Private inicioOpField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property maniobrista() As System.Nullable(Of Long)
            Get
                Return Me.maniobristaField
            End Get
            Set
                Me.maniobristaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property muelle() As System.Nullable(Of Long)
            Get
                Return Me.muelleField
            End Get
            Set
                Me.muelleField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property trafico() As String
            Get
                Return Me.traficoField
            End Get
            Set
                Me.traficoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property vid() As System.Nullable(Of Long)
            Get
                Return Me.vidField
            End Get
            Set
                Me.vidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property naviera() As System.Nullable(Of Long)
            Get
                Return Me.navieraField
            End Get
            Set
                Me.navieraField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property finOp() As String
            Get
                Return Me.finOpField
            End Get
            Set
                Me.finOpField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property transaccion() As String
            Get
                Return Me.transaccionField
            End Get
            Set
                Me.transaccionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property inicioOp() As String
            Get
                Return Me.inicioOpField
            End Get
            Set
                Me.inicioOpField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class AddDataBuquesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw result array from the finished call; element 0 holds the service's return string.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly creates it. Error, cancelled flag and user state
        ''' go to the base class, which exposes them to handlers.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' Throws when the call failed or was cancelled, so handlers should check Error and
                ' Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Reached only on success, and yields the same string the blocking AddDataBuques
                ' would return.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
