Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Catalogos
    
    ''' <summary>
    ''' The attributes mark the class as tool-produced for analyzers, make the debugger step over
    ''' its members, keep design tools in code view, and name the SOAP binding EdiCatalogosSoapHttp.
    ''' Every operation below has the same shape: a blocking function that calls Invoke with the
    ''' operation name and an argument array, two Async overloads that reach InvokeAsync with a
    ''' lazily created callback, and a private handler that turns the raw completion into a typed
    ''' Completed event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EdiCatalogosSoapHttp", [Namespace]:="http://wsprocesos/")>  _
    Public Class EdiCatalogos
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the shared completion callback for AgenteAduanalAsync. It stays Nothing until the
        ''' first asynchronous call.
        ''' </summary>
        Private AgenteAduanalOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the AreasAsync completion callback. The first AreasAsync(userState) call assigns
        ''' it and nothing clears it, so one delegate serves every later Areas call on this
        ''' instance.
        ''' </summary>
        Private AreasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback behind Areas_AlmacenAsync, bound to
        ''' OnAreas_AlmacenOperationCompleted the first time that method runs.
        ''' </summary>
        Private Areas_AlmacenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate passed to InvokeAsync by BuquesAsync. It stays Nothing on instances that only
        ''' use the blocking Buques call.
        ''' </summary>
        Private BuquesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily filled callback for BuquesOperacionAsync. Its target is always
        ''' OnBuquesOperacionOperationCompleted.
        ''' </summary>
        Private BuquesOperacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback shared by every Conceptos_MovAsync call on this instance once the first call
        ''' has created it.
        ''' </summary>
        Private Conceptos_MovOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ConductoresAsync, created on demand, so instances that never
        ''' call it asynchronously carry no delegate.
        ''' </summary>
        Private ConductoresOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set on the first DemorasAsync(userState) call and then reused. It routes completions to
        ''' OnDemorasOperationCompleted.
        ''' </summary>
        Private DemorasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for DispMuellesAsync. Like its siblings it is instance state, so two client
        ''' objects never share completions.
        ''' </summary>
        Private DispMuellesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stores the delegate that InvokeAsync calls back when an EmbalajeAsync request finishes.
        ''' </summary>
        Private EmbalajeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for EmpresasAsync. Both overloads reach the three-argument one,
        ''' which creates it if it is missing.
        ''' </summary>
        Private EmpresasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate for EquipoAsync completions, assigned on first use.
        ''' </summary>
        Private EquipoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lazily assigned callback for EstadosDocAsync. It points at
        ''' OnEstadosDocOperationCompleted.
        ''' </summary>
        Private EstadosDocOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for ImosAsync. ImosDivisionAsync has its own field below, so the two
        ''' never share a handler.
        ''' </summary>
        Private ImosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for ImosDivisionAsync, kept apart from the Imos one so each operation raises
        ''' only its own event.
        ''' </summary>
        Private ImosDivisionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stores the ManiobristasAsync completion delegate after it is first created.
        ''' </summary>
        Private ManiobristasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for MarcaAsync, created when first needed.
        ''' </summary>
        Private MarcaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the ModeloAsync callback. It is Nothing until the first asynchronous Modelo call.
        ''' </summary>
        Private ModeloOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MuellesAsync. DispMuellesAsync uses a different field and raises a
        ''' different event, even though the names overlap.
        ''' </summary>
        Private MuellesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for NavierasAsync, created on first use and reused afterwards.
        ''' </summary>
        Private NavierasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate for PaisesAsync completions. It targets OnPaisesOperationCompleted.
        ''' </summary>
        Private PaisesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stores the PilotosAsync callback once it exists.
        ''' </summary>
        Private PilotosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ProductosAsync, lazily assigned.
        ''' </summary>
        Private ProductosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for PuertosAsync. The nPuerto value travels in the request array, not in this
        ''' delegate, so one delegate serves calls with any argument.
        ''' </summary>
        Private PuertosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the RecintosAsync completion callback.
        ''' </summary>
        Private RecintosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate behind RegimenesAsync, assigned on the first asynchronous call.
        ''' </summary>
        Private RegimenesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for RemolcadoresAsync.
        ''' </summary>
        Private RemolcadoresOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RolesEmpresaAsync. RolesUsuarioAsync has its own field even though both
        ''' replies use the Rol type.
        ''' </summary>
        Private RolesEmpresaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for RolesUsuarioAsync, kept apart from the RolesEmpresa one so each raises only
        ''' its own Completed event.
        ''' </summary>
        Private RolesUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stores the SucesosAsync completion delegate.
        ''' </summary>
        Private SucesosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for Tipo_AriculosAsync. The field name follows the method name as it
        ''' stands.
        ''' </summary>
        Private Tipo_AriculosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for Tipo_DocumentosAsync, created when first needed.
        ''' </summary>
        Private Tipo_DocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate for Tipos_CargaAsync completions.
        ''' </summary>
        Private Tipos_CargaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the Tipos_ContenedorAsync callback after it is first created.
        ''' </summary>
        Private Tipos_ContenedorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion callback for Tipos_MovAsync. Conceptos_MovAsync uses a separate one.
        ''' </summary>
        Private Tipos_MovOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for TransportesAsync, shared by all its calls whatever pUsuario or pPlacas they
        ''' carry.
        ''' </summary>
        Private TransportesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for buquesAtracadosAsync.
        ''' </summary>
        Private buquesAtracadosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for buquesFondeadosAsync, lazily assigned.
        ''' </summary>
        Private buquesFondeadosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for buquesHistoricoAsync. The three operations that return Programados each
        ''' keep their own field and event.
        ''' </summary>
        Private buquesHistoricoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for buquesProgramadosAsync.
        ''' </summary>
        Private buquesProgramadosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for buquesProgramadosPorBuqueAsync, separate from buquesProgramadosAsync so the
        ''' two completions stay apart.
        ''' </summary>
        Private buquesProgramadosPorBuqueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has assigned UseDefaultCredentials, or when the configured URL was
        ''' not local at construction. Only the constructor ever sets it to False, so after any
        ''' caller assignment it stays True for good.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets the endpoint from application settings, then decides whether default Windows
        ''' credentials are on. Example: a setting whose host is localhost on port 8080 ends with
        ''' credentials on and the flag False. A setting naming any other host leaves credentials at
        ''' the base default and the flag True.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so base Url and credentials hold their defaults
            ' until the lines below change them.
            MyBase.New
            ' This goes through the shadowing Url setter, not the base property. The value comes
            ' from the application setting MdlGeneralesEX_WSEDIV2Catalogos_EdiCatalogos, so
            ' redirecting the client is a configuration change, not a code change.
            Me.Url = My.MySettings.Default.MdlGeneralesEX_WSEDIV2Catalogos_EdiCatalogos
            ' This parses the configured URL. A non-empty setting that is not an absolute URI
            ' makes construction fail with UriFormatException.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' A service on localhost at port 1024 or above gets the current Windows
                ' credentials without the caller asking for them.
                Me.UseDefaultCredentials = true
                ' This must stay after the line above, because the shadowing UseDefaultCredentials
                ' setter always sets the flag to True. Putting it back to False records that the
                ' constructor chose this value, not the caller, so a later move to a remote Url
                ' may still clear it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Starting from a remote URL counts as an explicit choice. With the flag True, the
                ' Url setter never touches UseDefaultCredentials for the life of this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property only when the object is reached through an EdiCatalogos
        ''' reference. Code that holds the instance as SoapHttpClientProtocol or another base type
        ''' calls the base Url directly and skips the credential bookkeeping below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter adds nothing to the base. Only the setter differs from the base
                ' property.
                Return MyBase.Url
            End Get
            Set
                ' The three tests short-circuit from left to right. The new value is parsed only
                ' when the current URL is local and the flag is False, so in every other state a
                ' malformed value is not checked here. Example: built on localhost port 8080 with
                ' no caller choice, then set to a remote host on port 80, all three tests hold and
                ' credentials go off. If the caller had assigned UseDefaultCredentials first, the
                ' second test fails and credentials stay as set.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the explicit-choice flag stays
                    ' False. A later return to a local URL does not turn credentials back on.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The assignment comes last so the test above still sees the previous URL.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even one that repeats the current value, marks the choice as the
        ''' caller's. From then on the Url setter leaves credentials alone. As with Url, this holds
        ''' only when the property is reached through an EdiCatalogos reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' The getter adds nothing to the base. Only writes go through the bookkeeping.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' This writes the base property, not Me, so it does not re-enter this setter.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only through OnAgenteAduanalOperationCompleted, once for each asynchronous call,
        ''' whether it succeeded, failed or was cancelled.
        ''' </summary>
        Public Event AgenteAduanalCompleted As AgenteAduanalCompletedEventHandler
        
        ''' <summary>
        ''' Fires once per AreasAsync call, from OnAreasOperationCompleted, on the context captured
        ''' when the call started.
        ''' </summary>
        Public Event AreasCompleted As AreasCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each Areas_AlmacenAsync completion, including failed and cancelled ones.
        ''' </summary>
        Public Event Areas_AlmacenCompleted As Areas_AlmacenCompletedEventHandler
        
        ''' <summary>
        ''' Reports BuquesAsync outcomes. Handlers tell success, failure and cancellation apart
        ''' through Error and Cancelled on the arguments.
        ''' </summary>
        Public Event BuquesCompleted As BuquesCompletedEventHandler
        
        ''' <summary>
        ''' Raised by OnBuquesOperacionOperationCompleted. A handler attached after a call has
        ''' completed does not see that call's result.
        ''' </summary>
        Public Event BuquesOperacionCompleted As BuquesOperacionCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Conceptos_MovAsync.
        ''' </summary>
        Public Event Conceptos_MovCompleted As Conceptos_MovCompletedEventHandler
        
        ''' <summary>
        ''' Fires when a ConductoresAsync call ends. UserState carries whatever the caller passed as
        ''' the third argument.
        ''' </summary>
        Public Event ConductoresCompleted As ConductoresCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for DemorasAsync. It is raised only if a handler is attached when the
        ''' reply is handled.
        ''' </summary>
        Public Event DemorasCompleted As DemorasCompletedEventHandler
        
        ''' <summary>
        ''' Reports the end of each DispMuellesAsync call.
        ''' </summary>
        Public Event DispMuellesCompleted As DispMuellesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for EmbalajeAsync completions.
        ''' </summary>
        Public Event EmbalajeCompleted As EmbalajeCompletedEventHandler
        
        ''' <summary>
        ''' Fires for each EmpresasAsync call. UserState is the object the caller passed, or Nothing
        ''' from the two-argument overload.
        ''' </summary>
        Public Event EmpresasCompleted As EmpresasCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for EquipoAsync.
        ''' </summary>
        Public Event EquipoCompleted As EquipoCompletedEventHandler
        
        ''' <summary>
        ''' Raised when an EstadosDocAsync call finishes.
        ''' </summary>
        Public Event EstadosDocCompleted As EstadosDocCompletedEventHandler
        
        ''' <summary>
        ''' Reports ImosAsync completions. ImosDivision has a separate event.
        ''' </summary>
        Public Event ImosCompleted As ImosCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for ImosDivisionAsync.
        ''' </summary>
        Public Event ImosDivisionCompleted As ImosDivisionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each ManiobristasAsync call.
        ''' </summary>
        Public Event ManiobristasCompleted As ManiobristasCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for MarcaAsync.
        ''' </summary>
        Public Event MarcaCompleted As MarcaCompletedEventHandler
        
        ''' <summary>
        ''' Fires when a ModeloAsync call ends.
        ''' </summary>
        Public Event ModeloCompleted As ModeloCompletedEventHandler
        
        ''' <summary>
        ''' Reports MuellesAsync completions, never DispMuellesAsync ones.
        ''' </summary>
        Public Event MuellesCompleted As MuellesCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for NavierasAsync.
        ''' </summary>
        Public Event NavierasCompleted As NavierasCompletedEventHandler
        
        ''' <summary>
        ''' Raised when a PaisesAsync call finishes.
        ''' </summary>
        Public Event PaisesCompleted As PaisesCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for PilotosAsync.
        ''' </summary>
        Public Event PilotosCompleted As PilotosCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each ProductosAsync call.
        ''' </summary>
        Public Event ProductosCompleted As ProductosCompletedEventHandler
        
        ''' <summary>
        ''' Fires once per PuertosAsync call. If the caller passed a UserState, a handler can use it
        ''' to match the reply to the nPuerto it asked for.
        ''' </summary>
        Public Event PuertosCompleted As PuertosCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for RecintosAsync.
        ''' </summary>
        Public Event RecintosCompleted As RecintosCompletedEventHandler
        
        ''' <summary>
        ''' Raised when RegimenesAsync completes.
        ''' </summary>
        Public Event RegimenesCompleted As RegimenesCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for RemolcadoresAsync.
        ''' </summary>
        Public Event RemolcadoresCompleted As RemolcadoresCompletedEventHandler
        
        ''' <summary>
        ''' Fires for RolesEmpresaAsync only. A RolesUsuarioAsync reply never reaches these
        ''' handlers, even though both carry Rol items.
        ''' </summary>
        Public Event RolesEmpresaCompleted As RolesEmpresaCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for RolesUsuarioAsync.
        ''' </summary>
        Public Event RolesUsuarioCompleted As RolesUsuarioCompletedEventHandler
        
        ''' <summary>
        ''' Raised when a SucesosAsync call ends.
        ''' </summary>
        Public Event SucesosCompleted As SucesosCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Tipo_AriculosAsync.
        ''' </summary>
        Public Event Tipo_AriculosCompleted As Tipo_AriculosCompletedEventHandler
        
        ''' <summary>
        ''' Raised for each Tipo_DocumentosAsync call.
        ''' </summary>
        Public Event Tipo_DocumentosCompleted As Tipo_DocumentosCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Tipos_CargaAsync.
        ''' </summary>
        Public Event Tipos_CargaCompleted As Tipos_CargaCompletedEventHandler
        
        ''' <summary>
        ''' Fires when Tipos_ContenedorAsync finishes.
        ''' </summary>
        Public Event Tipos_ContenedorCompleted As Tipos_ContenedorCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for Tipos_MovAsync.
        ''' </summary>
        Public Event Tipos_MovCompleted As Tipos_MovCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per TransportesAsync call.
        ''' </summary>
        Public Event TransportesCompleted As TransportesCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for buquesAtracadosAsync.
        ''' </summary>
        Public Event buquesAtracadosCompleted As buquesAtracadosCompletedEventHandler
        
        ''' <summary>
        ''' Raised when buquesFondeadosAsync finishes.
        ''' </summary>
        Public Event buquesFondeadosCompleted As buquesFondeadosCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for buquesHistoricoAsync.
        ''' </summary>
        Public Event buquesHistoricoCompleted As buquesHistoricoCompletedEventHandler
        
        ''' <summary>
        ''' Fires for buquesProgramadosAsync only. buquesProgramadosPorBuqueAsync has its own event.
        ''' </summary>
        Public Event buquesProgramadosCompleted As buquesProgramadosCompletedEventHandler
        
        ''' <summary>
        ''' Completion event for buquesProgramadosPorBuqueAsync, the only operation in the
        ''' Programados group whose call carries arguments.
        ''' </summary>
        Public Event buquesProgramadosPorBuqueCompleted As buquesProgramadosPorBuqueCompletedEventHandler
        
        ''' <summary>
        ''' The empty first argument sends an empty SOAPAction header. Literal use in Wrapped style
        ''' puts sActualiza inside an AgenteAduanal request element, and a Nothing sActualiza is
        ''' sent as a nil element because of IsNullable. Each AgenteAduanal item in the reply
        ''' arrives as its own repeated return element, with no outer array element around them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AgenteAduanal(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sActualiza As String) As <System.Xml.Serialization.XmlElementAttribute("return")> AgenteAduanal()
            ' With no ByRef parameters, the returned array has a single entry holding the
            ' deserialized "return" element.
            Dim results() As Object = Me.Invoke("AgenteAduanal", New Object() {sActualiza})
            ' The response element must be named "return", as the attribute on the return type
            ' says. Renaming it there without a matching change on the service breaks
            ' deserialization of the reply.
            Return CType(results(0),AgenteAduanal())
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means this call cannot be singled out later by CancelAsync.
        ''' </summary>
        Public Overloads Sub AgenteAduanalAsync(ByVal sActualiza As String)
            ' Both overloads end in the same InvokeAsync call. The reply always arrives through
            ' AgenteAduanalCompleted, never as a return value.
            Me.AgenteAduanalAsync(sActualiza, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback delegate is created on the first asynchronous call and reused for every
        ''' later one, so repeated calls allocate no new delegate. InvokeAsync captures the current
        ''' synchronization context. When the call starts on a Windows Forms UI thread, the
        ''' completion runs back on that thread.
        ''' </summary>
        Public Overloads Sub AgenteAduanalAsync(ByVal sActualiza As String, ByVal userState As Object)
            If (Me.AgenteAduanalOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so a completion always raises this object's
                ' event, not another client's.
                Me.AgenteAduanalOperationCompleted = AddressOf Me.OnAgenteAduanalOperationCompleted
            End If
            ' This returns before the reply arrives. Network errors and SOAP faults are reported
            ' through Error in the completion arguments, not thrown here. Calls that overlap need
            ' distinct userState objects, so CancelAsync and the completion handler can tell them
            ' apart.
            Me.InvokeAsync("AgenteAduanal", New Object() {sActualiza}, Me.AgenteAduanalOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per AgenteAduanalAsync call, on the captured context. If no handler is
        ''' attached at that moment, the result and any Error are dropped without a trace.
        ''' </summary>
        Private Sub OnAgenteAduanalOperationCompleted(ByVal arg As Object)
            ' AgenteAduanalCompletedEvent is the hidden field behind the event. Testing it first
            ' avoids building the wrapper arguments when nobody is listening.
            If (Not (Me.AgenteAduanalCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
                ' cannot fail for calls started by this class.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged and in that
                ' order. A cancelled or failed call still raises the event.
                RaiseEvent AgenteAduanalCompleted(Me, New AgenteAduanalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters. New Object(-1) {} is an array with upper bound -1, which means zero
        ''' elements, matching a request element with no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Areas() As <System.Xml.Serialization.XmlElementAttribute("return")> Areas()
            ' Invoke uses this name to find the method's SOAP settings in this class, so the
            ' string must equal the function name exactly. Unlike AreasAsync, this call throws on
            ' a SOAP fault or a transport failure. The Url and credentials in effect at this
            ' moment are the ones used.
            Dim results() As Object = Me.Invoke("Areas", New Object(-1) {})
            ' If results(0) is Nothing, CType gives Nothing, and the caller gets Nothing rather
            ' than an empty array.
            Return CType(results(0),Areas())
        End Function
        
        ''' <summary>
        ''' Starts Areas without user state. The reply can be seen only through an AreasCompleted
        ''' handler that is attached by the time the reply is handled.
        ''' </summary>
        Public Overloads Sub AreasAsync()
            Me.AreasAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns before the reply arrives. Every outcome, including failure, comes back
        ''' through AreasCompleted on the context that was current here.
        ''' </summary>
        Public Overloads Sub AreasAsync(ByVal userState As Object)
            If (Me.AreasOperationCompleted Is Nothing) Then
                Me.AreasOperationCompleted = AddressOf Me.OnAreasOperationCompleted
            End If
            ' The asynchronous form must send the same empty argument array as the blocking form.
            Me.InvokeAsync("Areas", New Object(-1) {}, Me.AreasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base calls this when the Areas request finishes. The raw Results array goes into
        ''' AreasCompletedEventArgs as it is, and no result is read here.
        ''' </summary>
        Private Sub OnAreasOperationCompleted(ByVal arg As Object)
            If (Not (Me.AreasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AreasCompleted(Me, New AreasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The underscore in Areas_Almacen is part of the operation name on the wire. The element
        ''' type AreasAlmacen is spelled differently, and both spellings must match the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Areas_Almacen() As <System.Xml.Serialization.XmlElementAttribute("return")> AreasAlmacen()
            ' With no arguments, the request element has no children. The reply is read as
            ' AreasAlmacen items.
            Dim results() As Object = Me.Invoke("Areas_Almacen", New Object(-1) {})
            ' Invoke returns the reply typed as Object. This cast throws InvalidCastException only
            ' if the deserialized value is not an AreasAlmacen array.
            Return CType(results(0),AreasAlmacen())
        End Function
        
        ''' <summary>
        ''' Overload without user state. Its completion reaches Areas_AlmacenCompleted with
        ''' UserState set to Nothing.
        ''' </summary>
        Public Overloads Sub Areas_AlmacenAsync()
            Me.Areas_AlmacenAsync(Nothing)
        End Sub
        
        Public Overloads Sub Areas_AlmacenAsync(ByVal userState As Object)
            If (Me.Areas_AlmacenOperationCompleted Is Nothing) Then
                Me.Areas_AlmacenOperationCompleted = AddressOf Me.OnAreas_AlmacenOperationCompleted
            End If
            ' The operation name and the empty argument array match the blocking form exactly.
            ' Only the callback and userState are added.
            Me.InvokeAsync("Areas_Almacen", New Object(-1) {}, Me.Areas_AlmacenOperationCompleted, userState)
        End Sub
        
        Private Sub OnAreas_AlmacenOperationCompleted(ByVal arg As Object)
            If (Not (Me.Areas_AlmacenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Failed and cancelled calls still build these arguments, because nothing here
                ' inspects Error first.
                RaiseEvent Areas_AlmacenCompleted(Me, New Areas_AlmacenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped style serializes by position. If the array below listed sActualiza before
        ''' nBuque, each value would travel under the other parameter's element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Buques(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal nBuque As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sActualiza As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Buques()
            ' The two values go in declaration order, so nBuque becomes the first child element
            ' and sActualiza the second. Either may be Nothing, and it is then sent as nil.
            Dim results() As Object = Me.Invoke("Buques", New Object() {nBuque, sActualiza})
            Return CType(results(0),Buques())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. Overlapping Buques requests started this way cannot be told
        ''' apart in BuquesCompleted.
        ''' </summary>
        Public Overloads Sub BuquesAsync(ByVal nBuque As String, ByVal sActualiza As String)
            Me.BuquesAsync(nBuque, sActualiza, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order here must stay nBuque, then sActualiza, the same as the blocking
        ''' form.
        ''' </summary>
        Public Overloads Sub BuquesAsync(ByVal nBuque As String, ByVal sActualiza As String, ByVal userState As Object)
            ' The first call creates the delegate, and later calls reuse it whatever their nBuque.
            If (Me.BuquesOperationCompleted Is Nothing) Then
                Me.BuquesOperationCompleted = AddressOf Me.OnBuquesOperationCompleted
            End If
            Me.InvokeAsync("Buques", New Object() {nBuque, sActualiza}, Me.BuquesOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuquesOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuquesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Every BuquesCompleted handler receives this same arguments object. The UserState
                ' given to BuquesAsync is the only way a handler can tell which nBuque the reply
                ' answers.
                RaiseEvent BuquesCompleted(Me, New BuquesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name BuquesOperacion and the element type BuqueOperaciones differ in
        ''' spelling. Deserialization follows the return type, not the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuquesOperacion() As <System.Xml.Serialization.XmlElementAttribute("return")> BuqueOperaciones()
            ' No parameters, so the request wrapper is empty. The reply is deserialized as
            ' BuqueOperaciones items.
            Dim results() As Object = Me.Invoke("BuquesOperacion", New Object(-1) {})
            ' The element type here, BuqueOperaciones, is what decides the cast, whatever the
            ' operation is called.
            Return CType(results(0),BuqueOperaciones())
        End Function
        
        ''' <summary>
        ''' Convenience overload with Nothing as user state. It raises BuquesOperacionCompleted like
        ''' the full overload.
        ''' </summary>
        Public Overloads Sub BuquesOperacionAsync()
            Me.BuquesOperacionAsync(Nothing)
        End Sub
        
        Public Overloads Sub BuquesOperacionAsync(ByVal userState As Object)
            If (Me.BuquesOperacionOperationCompleted Is Nothing) Then
                Me.BuquesOperacionOperationCompleted = AddressOf Me.OnBuquesOperacionOperationCompleted
            End If
            ' The same operation name and empty array as the blocking form, plus the stored
            ' callback.
            Me.InvokeAsync("BuquesOperacion", New Object(-1) {}, Me.BuquesOperacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuquesOperacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.BuquesOperacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw completion values pass through unchanged, so the event carries the same
                ' Error that Invoke would have thrown.
                RaiseEvent BuquesOperacionCompleted(Me, New BuquesOperacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Conceptos_Mov takes no parameters and returns ConceptosMov items. Both Invoke and
        ''' InvokeAsync send the underscored operation name, while deserialization uses the type
        ''' name without it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Conceptos_Mov() As <System.Xml.Serialization.XmlElementAttribute("return")> ConceptosMov()
            ' The call blocks until the reply arrives or the base Timeout expires. Timeouts and
            ' faults surface as exceptions here.
            Dim results() As Object = Me.Invoke("Conceptos_Mov", New Object(-1) {})
            Return CType(results(0),ConceptosMov())
        End Function
        
        Public Overloads Sub Conceptos_MovAsync()
            ' Forwards with Nothing as userState, so the result reaches Conceptos_MovCompleted
            ' handlers with no state attached.
            Me.Conceptos_MovAsync(Nothing)
        End Sub
        
        Public Overloads Sub Conceptos_MovAsync(ByVal userState As Object)
            If (Me.Conceptos_MovOperationCompleted Is Nothing) Then
                Me.Conceptos_MovOperationCompleted = AddressOf Me.OnConceptos_MovOperationCompleted
            End If
            ' Returns immediately. The callback runs once the reply has been deserialized or the
            ' call has failed.
            Me.InvokeAsync("Conceptos_Mov", New Object(-1) {}, Me.Conceptos_MovOperationCompleted, userState)
        End Sub
        
        Private Sub OnConceptos_MovOperationCompleted(ByVal arg As Object)
            If (Not (Me.Conceptos_MovCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments only when a handler is attached, and then raises the
                ' event on the captured context.
                RaiseEvent Conceptos_MovCompleted(Me, New Conceptos_MovCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' pUsuario is serialized as a nested ValidaUsuario element ahead of pLicencia. A Nothing
        ''' user object is sent as a nil element, not omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Conductores(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pUsuario As ValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pLicencia As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Conductor()
            ' pUsuario is serialized as a nested element built from the public members of
            ' ValidaUsuario, followed by pLicencia as a plain string element. Either may be sent
            ' as nil.
            Dim results() As Object = Me.Invoke("Conductores", New Object() {pUsuario, pLicencia})
            ' The reply becomes Conductor items, one for each repeated return element.
            Return CType(results(0),Conductor())
        End Function
        
        Public Overloads Sub ConductoresAsync(ByVal pUsuario As ValidaUsuario, ByVal pLicencia As String)
            ' Passes Nothing for userState. Use the three-argument overload to tag calls so they
            ' can be cancelled or matched later.
            Me.ConductoresAsync(pUsuario, pLicencia, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order must stay pUsuario, then pLicencia, matching the blocking form and
        ''' the service signature.
        ''' </summary>
        Public Overloads Sub ConductoresAsync(ByVal pUsuario As ValidaUsuario, ByVal pLicencia As String, ByVal userState As Object)
            ' Creating the delegate ignores the arguments, so one delegate handles every
            ' Conductores reply.
            If (Me.ConductoresOperationCompleted Is Nothing) Then
                Me.ConductoresOperationCompleted = AddressOf Me.OnConductoresOperationCompleted
            End If
            Me.InvokeAsync("Conductores", New Object() {pUsuario, pLicencia}, Me.ConductoresOperationCompleted, userState)
        End Sub
        
        Private Sub OnConductoresOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConductoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event gets the raw Results. UserState is how a handler links a reply back to
                ' the pLicencia it asked for, if the caller passed one.
                RaiseEvent ConductoresCompleted(Me, New ConductoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Demoras() As <System.Xml.Serialization.XmlElementAttribute("return")> Demoras()
            ' Request with no arguments. The reply is read as Demoras items.
            Dim results() As Object = Me.Invoke("Demoras", New Object(-1) {})
            Return CType(results(0),Demoras())
        End Function
        
        Public Overloads Sub DemorasAsync()
            ' Overload without user state, forwarding to the one below.
            Me.DemorasAsync(Nothing)
        End Sub
        
        Public Overloads Sub DemorasAsync(ByVal userState As Object)
            If (Me.DemorasOperationCompleted Is Nothing) Then
                Me.DemorasOperationCompleted = AddressOf Me.OnDemorasOperationCompleted
            End If
            ' Same operation name and empty array as the blocking form. The outcome arrives
            ' through DemorasCompleted.
            Me.InvokeAsync("Demoras", New Object(-1) {}, Me.DemorasOperationCompleted, userState)
        End Sub
        
        Private Sub OnDemorasOperationCompleted(ByVal arg As Object)
            If (Not (Me.DemorasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured at the start of the call. Without one, as in a
                ' console process, this runs on a thread-pool thread.
                RaiseEvent DemorasCompleted(Me, New DemorasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name DispMuelles and the element type MuellesDisponibles differ. Each must
        ''' match the service separately.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DispMuelles() As <System.Xml.Serialization.XmlElementAttribute("return")> MuellesDisponibles()
            ' Request with no arguments. The reply is read as MuellesDisponibles items, not as the
            ' Muelle type that Muelles returns.
            Dim results() As Object = Me.Invoke("DispMuelles", New Object(-1) {})
            Return CType(results(0),MuellesDisponibles())
        End Function
        
        Public Overloads Sub DispMuellesAsync()
            ' Starts DispMuelles with no user state.
            Me.DispMuellesAsync(Nothing)
        End Sub
        
        Public Overloads Sub DispMuellesAsync(ByVal userState As Object)
            If (Me.DispMuellesOperationCompleted Is Nothing) Then
                Me.DispMuellesOperationCompleted = AddressOf Me.OnDispMuellesOperationCompleted
            End If
            ' Returns before the reply. Errors come back through DispMuellesCompleted, not as
            ' exceptions from here.
            Me.InvokeAsync("DispMuelles", New Object(-1) {}, Me.DispMuellesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDispMuellesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DispMuellesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments are built only when someone is listening. Results, Error,
                ' Cancelled and UserState pass through unchanged.
                RaiseEvent DispMuellesCompleted(Me, New DispMuellesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Embalaje takes no parameters, so the request is an empty wrapper element, and the reply
        ''' items deserialize as Embalaje.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Embalaje() As <System.Xml.Serialization.XmlElementAttribute("return")> Embalaje()
            ' Blocking call. It throws on a fault or a timeout.
            Dim results() As Object = Me.Invoke("Embalaje", New Object(-1) {})
            Return CType(results(0),Embalaje())
        End Function
        
        Public Overloads Sub EmbalajeAsync()
            ' Convenience overload with Nothing as user state.
            Me.EmbalajeAsync(Nothing)
        End Sub
        
        Public Overloads Sub EmbalajeAsync(ByVal userState As Object)
            If (Me.EmbalajeOperationCompleted Is Nothing) Then
                Me.EmbalajeOperationCompleted = AddressOf Me.OnEmbalajeOperationCompleted
            End If
            ' Uses the shared callback created above. Any number of these calls can be in flight
            ' on one instance.
            Me.InvokeAsync("Embalaje", New Object(-1) {}, Me.EmbalajeOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmbalajeOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmbalajeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises EmbalajeCompleted once for this call, whatever its outcome.
                RaiseEvent EmbalajeCompleted(Me, New EmbalajeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same order rule applies: pUsuario first, then pRol.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Empresas(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pUsuario As ValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pRol As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Empresas()
            ' pUsuario goes first as a nested element, then pRol as a string element. The reply is
            ' read as Empresas items.
            Dim results() As Object = Me.Invoke("Empresas", New Object() {pUsuario, pRol})
            ' Returns Nothing, not an empty array, if results(0) comes back as Nothing.
            Return CType(results(0),Empresas())
        End Function
        
        Public Overloads Sub EmpresasAsync(ByVal pUsuario As ValidaUsuario, ByVal pRol As String)
            ' Passes Nothing as userState. Calls started this way cannot be targeted by
            ' CancelAsync.
            Me.EmpresasAsync(pUsuario, pRol, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keep this array in the same order as the blocking Empresas call.
        ''' </summary>
        Public Overloads Sub EmpresasAsync(ByVal pUsuario As ValidaUsuario, ByVal pRol As String, ByVal userState As Object)
            ' Creates the delegate on the first asynchronous Empresas call. The pUsuario and pRol
            ' values do not affect it.
            If (Me.EmpresasOperationCompleted Is Nothing) Then
                Me.EmpresasOperationCompleted = AddressOf Me.OnEmpresasOperationCompleted
            End If
            Me.InvokeAsync("Empresas", New Object() {pUsuario, pRol}, Me.EmpresasOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmpresasOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmpresasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the outcome from the arguments. UserState is the third argument
                ' given to EmpresasAsync.
                RaiseEvent EmpresasCompleted(Me, New EmpresasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Equipo takes no parameters. Each return element in the reply becomes one Equipo item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Equipo() As <System.Xml.Serialization.XmlElementAttribute("return")> Equipo()
            ' Blocking call. Faults and transport errors are thrown to the caller.
            Dim results() As Object = Me.Invoke("Equipo", New Object(-1) {})
            Return CType(results(0),Equipo())
        End Function
        
        Public Overloads Sub EquipoAsync()
            ' Overload without user state, forwarding to the one below.
            Me.EquipoAsync(Nothing)
        End Sub
        
        Public Overloads Sub EquipoAsync(ByVal userState As Object)
            If (Me.EquipoOperationCompleted Is Nothing) Then
                Me.EquipoOperationCompleted = AddressOf Me.OnEquipoOperationCompleted
            End If
            ' Returns at once. EquipoCompleted reports the result later.
            Me.InvokeAsync("Equipo", New Object(-1) {}, Me.EquipoOperationCompleted, userState)
        End Sub
        
        Private Sub OnEquipoOperationCompleted(ByVal arg As Object)
            If (Not (Me.EquipoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only if a handler is attached when the reply is handled, so a result with
                ' no listener is dropped.
                RaiseEvent EquipoCompleted(Me, New EquipoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation EstadosDoc takes no parameters and returns EstadoDoc items. The plural and
        ''' singular spellings are each fixed by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstadosDoc() As <System.Xml.Serialization.XmlElementAttribute("return")> EstadoDoc()
            ' The name string must match the function name, because Invoke looks up the method's
            ' attributes by it.
            Dim results() As Object = Me.Invoke("EstadosDoc", New Object(-1) {})
            Return CType(results(0),EstadoDoc())
        End Function
        
        Public Overloads Sub EstadosDocAsync()
            ' Convenience overload with Nothing as user state.
            Me.EstadosDocAsync(Nothing)
        End Sub
        
        Public Overloads Sub EstadosDocAsync(ByVal userState As Object)
            If (Me.EstadosDocOperationCompleted Is Nothing) Then
                Me.EstadosDocOperationCompleted = AddressOf Me.OnEstadosDocOperationCompleted
            End If
            ' Same name and empty array as the blocking form, plus the stored callback.
            Me.InvokeAsync("EstadosDoc", New Object(-1) {}, Me.EstadosDocOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstadosDocOperationCompleted(ByVal arg As Object)
            If (Not (Me.EstadosDocCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results through without reading them.
                RaiseEvent EstadosDocCompleted(Me, New EstadosDocCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply elements deserialize as Imo. ImosDivision below uses its own type,
        ''' ImoDivision, so a change to one type does not carry over to the other.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Imos() As <System.Xml.Serialization.XmlElementAttribute("return")> Imo()
            ' No arguments are sent. The Imos operation name and the Imo element type must each
            ' match the service.
            Dim results() As Object = Me.Invoke("Imos", New Object(-1) {})
            Return CType(results(0),Imo())
        End Function
        
        Public Overloads Sub ImosAsync()
            ' Starts Imos without user state.
            Me.ImosAsync(Nothing)
        End Sub
        
        Public Overloads Sub ImosAsync(ByVal userState As Object)
            If (Me.ImosOperationCompleted Is Nothing) Then
                Me.ImosOperationCompleted = AddressOf Me.OnImosOperationCompleted
            End If
            ' Returns before the reply. Its outcome arrives only through ImosCompleted.
            Me.InvokeAsync("Imos", New Object(-1) {}, Me.ImosOperationCompleted, userState)
        End Sub
        
        Private Sub OnImosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds ImosCompletedEventArgs from the raw completion and raises the event on
                ' the captured context.
                RaiseEvent ImosCompleted(Me, New ImosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ImosDivision takes no parameters and returns ImoDivision items, a separate type from the
        ''' Imo that Imos returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ImosDivision() As <System.Xml.Serialization.XmlElementAttribute("return")> ImoDivision()
            ' Blocking call. It throws on a fault or a timeout.
            Dim results() As Object = Me.Invoke("ImosDivision", New Object(-1) {})
            Return CType(results(0),ImoDivision())
        End Function
        
        Public Overloads Sub ImosDivisionAsync()
            ' Overload without user state.
            Me.ImosDivisionAsync(Nothing)
        End Sub
        
        Public Overloads Sub ImosDivisionAsync(ByVal userState As Object)
            If (Me.ImosDivisionOperationCompleted Is Nothing) Then
                Me.ImosDivisionOperationCompleted = AddressOf Me.OnImosDivisionOperationCompleted
            End If
            ' Uses its own callback field, so an ImosDivision reply never raises ImosCompleted.
            Me.InvokeAsync("ImosDivision", New Object(-1) {}, Me.ImosDivisionOperationCompleted, userState)
        End Sub
        
        Private Sub OnImosDivisionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ImosDivisionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises ImosDivisionCompleted once for this call, whatever its outcome.
                RaiseEvent ImosDivisionCompleted(Me, New ImosDivisionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Maniobristas takes no parameters, and the reply items deserialize as Maniobristas.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Maniobristas() As <System.Xml.Serialization.XmlElementAttribute("return")> Maniobristas()
            ' The call blocks until the reply arrives. Failures are thrown here.
            Dim results() As Object = Me.Invoke("Maniobristas", New Object(-1) {})
            Return CType(results(0),Maniobristas())
        End Function
        
        Public Overloads Sub ManiobristasAsync()
            ' Forwards with Nothing as userState.
            Me.ManiobristasAsync(Nothing)
        End Sub
        
        Public Overloads Sub ManiobristasAsync(ByVal userState As Object)
            If (Me.ManiobristasOperationCompleted Is Nothing) Then
                Me.ManiobristasOperationCompleted = AddressOf Me.OnManiobristasOperationCompleted
            End If
            ' Returns immediately. ManiobristasCompleted reports the result.
            Me.InvokeAsync("Maniobristas", New Object(-1) {}, Me.ManiobristasOperationCompleted, userState)
        End Sub
        
        Private Sub OnManiobristasOperationCompleted(ByVal arg As Object)
            If (Not (Me.ManiobristasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments are created only when a handler is attached.
                RaiseEvent ManiobristasCompleted(Me, New ManiobristasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Marca takes no parameters. Each return element becomes one Marca item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Marca() As <System.Xml.Serialization.XmlElementAttribute("return")> Marca()
            ' Blocking call with an empty argument array.
            Dim results() As Object = Me.Invoke("Marca", New Object(-1) {})
            Return CType(results(0),Marca())
        End Function
        
        Public Overloads Sub MarcaAsync()
            ' Convenience overload without user state.
            Me.MarcaAsync(Nothing)
        End Sub
        
        Public Overloads Sub MarcaAsync(ByVal userState As Object)
            If (Me.MarcaOperationCompleted Is Nothing) Then
                Me.MarcaOperationCompleted = AddressOf Me.OnMarcaOperationCompleted
            End If
            ' Same operation name and empty array as the blocking form.
            Me.InvokeAsync("Marca", New Object(-1) {}, Me.MarcaOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcaOperationCompleted(ByVal arg As Object)
            If (Not (Me.MarcaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through without reading them.
                RaiseEvent MarcaCompleted(Me, New MarcaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Modelo takes no parameters and returns Modelo items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Modelo() As <System.Xml.Serialization.XmlElementAttribute("return")> Modelo()
            ' Throws on a fault, a transport error or a timeout, unlike ModeloAsync.
            Dim results() As Object = Me.Invoke("Modelo", New Object(-1) {})
            Return CType(results(0),Modelo())
        End Function
        
        Public Overloads Sub ModeloAsync()
            ' Overload with Nothing as user state.
            Me.ModeloAsync(Nothing)
        End Sub
        
        Public Overloads Sub ModeloAsync(ByVal userState As Object)
            If (Me.ModeloOperationCompleted Is Nothing) Then
                Me.ModeloOperationCompleted = AddressOf Me.OnModeloOperationCompleted
            End If
            ' Returns before the reply. Its outcome arrives through ModeloCompleted.
            Me.InvokeAsync("Modelo", New Object(-1) {}, Me.ModeloOperationCompleted, userState)
        End Sub
        
        Private Sub OnModeloOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModeloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when ModeloAsync was called.
                RaiseEvent ModeloCompleted(Me, New ModeloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Muelles takes no parameters and returns Muelle items, not the MuellesDisponibles items
        ''' that DispMuelles returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Muelles() As <System.Xml.Serialization.XmlElementAttribute("return")> Muelle()
            ' The string must stay equal to the function name, because Invoke finds the method
            ' metadata by it.
            Dim results() As Object = Me.Invoke("Muelles", New Object(-1) {})
            Return CType(results(0),Muelle())
        End Function
        
        Public Overloads Sub MuellesAsync()
            ' Starts Muelles without user state.
            Me.MuellesAsync(Nothing)
        End Sub
        
        Public Overloads Sub MuellesAsync(ByVal userState As Object)
            If (Me.MuellesOperationCompleted Is Nothing) Then
                Me.MuellesOperationCompleted = AddressOf Me.OnMuellesOperationCompleted
            End If
            ' Uses the Muelles callback only, so the reply raises MuellesCompleted and nothing
            ' else.
            Me.InvokeAsync("Muelles", New Object(-1) {}, Me.MuellesOperationCompleted, userState)
        End Sub
        
        Private Sub OnMuellesOperationCompleted(ByVal arg As Object)
            If (Not (Me.MuellesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the arguments only when a handler is attached.
                RaiseEvent MuellesCompleted(Me, New MuellesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Navieras takes no parameters, and each return element becomes a Navieras item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Navieras() As <System.Xml.Serialization.XmlElementAttribute("return")> Navieras()
            ' Blocking call. It uses the Url and credentials in effect when it is made.
            Dim results() As Object = Me.Invoke("Navieras", New Object(-1) {})
            Return CType(results(0),Navieras())
        End Function
        
        Public Overloads Sub NavierasAsync()
            ' Convenience overload with Nothing as user state.
            Me.NavierasAsync(Nothing)
        End Sub
        
        Public Overloads Sub NavierasAsync(ByVal userState As Object)
            If (Me.NavierasOperationCompleted Is Nothing) Then
                Me.NavierasOperationCompleted = AddressOf Me.OnNavierasOperationCompleted
            End If
            ' Returns at once. NavierasCompleted reports the result.
            Me.InvokeAsync("Navieras", New Object(-1) {}, Me.NavierasOperationCompleted, userState)
        End Sub
        
        Private Sub OnNavierasOperationCompleted(ByVal arg As Object)
            If (Not (Me.NavierasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises NavierasCompleted once for this call, whatever its outcome.
                RaiseEvent NavierasCompleted(Me, New NavierasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Paises takes no parameters and returns Paises items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Paises() As <System.Xml.Serialization.XmlElementAttribute("return")> Paises()
            ' Blocking call. Faults are thrown to the caller.
            Dim results() As Object = Me.Invoke("Paises", New Object(-1) {})
            Return CType(results(0),Paises())
        End Function
        
        Public Overloads Sub PaisesAsync()
            ' Overload without user state, forwarding to the one below.
            Me.PaisesAsync(Nothing)
        End Sub
        
        Public Overloads Sub PaisesAsync(ByVal userState As Object)
            If (Me.PaisesOperationCompleted Is Nothing) Then
                Me.PaisesOperationCompleted = AddressOf Me.OnPaisesOperationCompleted
            End If
            ' Same operation name and empty array as the blocking form.
            Me.InvokeAsync("Paises", New Object(-1) {}, Me.PaisesOperationCompleted, userState)
        End Sub
        
        Private Sub OnPaisesOperationCompleted(ByVal arg As Object)
            If (Not (Me.PaisesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw completion values to PaisesCompletedEventArgs.
                RaiseEvent PaisesCompleted(Me, New PaisesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Pilotos takes no parameters and returns Piloto items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pilotos() As <System.Xml.Serialization.XmlElementAttribute("return")> Piloto()
            ' The call blocks until the reply arrives or the base Timeout expires.
            Dim results() As Object = Me.Invoke("Pilotos", New Object(-1) {})
            Return CType(results(0),Piloto())
        End Function
        
        Public Overloads Sub PilotosAsync()
            ' Starts Pilotos with no user state.
            Me.PilotosAsync(Nothing)
        End Sub
        
        Public Overloads Sub PilotosAsync(ByVal userState As Object)
            If (Me.PilotosOperationCompleted Is Nothing) Then
                Me.PilotosOperationCompleted = AddressOf Me.OnPilotosOperationCompleted
            End If
            ' Returns before the reply. Errors come back through PilotosCompleted.
            Me.InvokeAsync("Pilotos", New Object(-1) {}, Me.PilotosOperationCompleted, userState)
        End Sub
        
        Private Sub OnPilotosOperationCompleted(ByVal arg As Object)
            If (Not (Me.PilotosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only if someone is listening when the reply is handled.
                RaiseEvent PilotosCompleted(Me, New PilotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Productos takes no parameters, and its reply items deserialize as Productos.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Productos() As <System.Xml.Serialization.XmlElementAttribute("return")> Productos()
            ' Blocking call with an empty argument array. It throws on failure.
            Dim results() As Object = Me.Invoke("Productos", New Object(-1) {})
            Return CType(results(0),Productos())
        End Function
        
        Public Overloads Sub ProductosAsync()
            ' Convenience overload with Nothing as user state.
            Me.ProductosAsync(Nothing)
        End Sub
        
        Public Overloads Sub ProductosAsync(ByVal userState As Object)
            If (Me.ProductosOperationCompleted Is Nothing) Then
                Me.ProductosOperationCompleted = AddressOf Me.OnProductosOperationCompleted
            End If
            ' Uses the shared Productos callback. Several calls may be pending at once.
            Me.InvokeAsync("Productos", New Object(-1) {}, Me.ProductosOperationCompleted, userState)
        End Sub
        
        Private Sub OnProductosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProductosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds and raises the typed event from the raw completion.
                RaiseEvent ProductosCompleted(Me, New ProductosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one parameter. A Nothing nPuerto is sent as a nil element because of IsNullable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Puertos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal nPuerto As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Puertos()
            ' A one-element array holding nPuerto, sent as the only child of the request element.
            Dim results() As Object = Me.Invoke("Puertos", New Object() {nPuerto})
            ' Returns Puertos items. If results(0) is Nothing, the caller gets Nothing.
            Return CType(results(0),Puertos())
        End Function
        
        Public Overloads Sub PuertosAsync(ByVal nPuerto As String)
            ' Passes Nothing as userState. Overlapping Puertos calls started this way cannot be
            ' told apart in the event.
            Me.PuertosAsync(nPuerto, Nothing)
        End Sub
        
        ''' <summary>
        ''' nPuerto is the only argument; the array length must stay at one.
        ''' </summary>
        Public Overloads Sub PuertosAsync(ByVal nPuerto As String, ByVal userState As Object)
            ' The delegate is created once, whatever nPuerto the first call carried.
            If (Me.PuertosOperationCompleted Is Nothing) Then
                Me.PuertosOperationCompleted = AddressOf Me.OnPuertosOperationCompleted
            End If
            Me.InvokeAsync("Puertos", New Object() {nPuerto}, Me.PuertosOperationCompleted, userState)
        End Sub
        
        Private Sub OnPuertosOperationCompleted(ByVal arg As Object)
            If (Not (Me.PuertosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState, if the caller supplied one, is how a handler ties this reply to its
                ' nPuerto.
                RaiseEvent PuertosCompleted(Me, New PuertosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Recintos takes no parameters and returns Recintos items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Recintos() As <System.Xml.Serialization.XmlElementAttribute("return")> Recintos()
            ' Blocking call. It throws on a fault or a timeout.
            Dim results() As Object = Me.Invoke("Recintos", New Object(-1) {})
            Return CType(results(0),Recintos())
        End Function
        
        Public Overloads Sub RecintosAsync()
            ' Overload without user state.
            Me.RecintosAsync(Nothing)
        End Sub
        
        Public Overloads Sub RecintosAsync(ByVal userState As Object)
            If (Me.RecintosOperationCompleted Is Nothing) Then
                Me.RecintosOperationCompleted = AddressOf Me.OnRecintosOperationCompleted
            End If
            ' Returns at once. RecintosCompleted reports the outcome.
            Me.InvokeAsync("Recintos", New Object(-1) {}, Me.RecintosOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecintosOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecintosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises RecintosCompleted once for this call.
                RaiseEvent RecintosCompleted(Me, New RecintosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Regimenes takes no parameters and returns Regimen items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Regimenes() As <System.Xml.Serialization.XmlElementAttribute("return")> Regimen()
            ' The name string must stay equal to the function name for Invoke's lookup.
            Dim results() As Object = Me.Invoke("Regimenes", New Object(-1) {})
            Return CType(results(0),Regimen())
        End Function
        
        Public Overloads Sub RegimenesAsync()
            ' Convenience overload with Nothing as user state.
            Me.RegimenesAsync(Nothing)
        End Sub
        
        Public Overloads Sub RegimenesAsync(ByVal userState As Object)
            If (Me.RegimenesOperationCompleted Is Nothing) Then
                Me.RegimenesOperationCompleted = AddressOf Me.OnRegimenesOperationCompleted
            End If
            ' Same operation name and empty array as the blocking form.
            Me.InvokeAsync("Regimenes", New Object(-1) {}, Me.RegimenesOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegimenesOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegimenesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw values through without checking Error.
                RaiseEvent RegimenesCompleted(Me, New RegimenesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Remolcadores takes no parameters and returns Remolcador items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Remolcadores() As <System.Xml.Serialization.XmlElementAttribute("return")> Remolcador()
            ' Blocking call. Failures are thrown here.
            Dim results() As Object = Me.Invoke("Remolcadores", New Object(-1) {})
            Return CType(results(0),Remolcador())
        End Function
        
        Public Overloads Sub RemolcadoresAsync()
            ' Starts Remolcadores without user state.
            Me.RemolcadoresAsync(Nothing)
        End Sub
        
        Public Overloads Sub RemolcadoresAsync(ByVal userState As Object)
            If (Me.RemolcadoresOperationCompleted Is Nothing) Then
                Me.RemolcadoresOperationCompleted = AddressOf Me.OnRemolcadoresOperationCompleted
            End If
            ' Returns before the reply. The outcome arrives through RemolcadoresCompleted.
            Me.InvokeAsync("Remolcadores", New Object(-1) {}, Me.RemolcadoresOperationCompleted, userState)
        End Sub
        
        Private Sub OnRemolcadoresOperationCompleted(ByVal arg As Object)
            If (Not (Me.RemolcadoresCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments are built only when a handler is attached.
                RaiseEvent RemolcadoresCompleted(Me, New RemolcadoresCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RolesEmpresa and RolesUsuario both deserialize into Rol. A change to Rol affects both
        ''' operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RolesEmpresa() As <System.Xml.Serialization.XmlElementAttribute("return")> Rol()
            ' No arguments, so the reply alone decides which Rol items come back for this
            ' operation.
            Dim results() As Object = Me.Invoke("RolesEmpresa", New Object(-1) {})
            Return CType(results(0),Rol())
        End Function
        
        Public Overloads Sub RolesEmpresaAsync()
            ' Overload with Nothing as user state.
            Me.RolesEmpresaAsync(Nothing)
        End Sub
        
        Public Overloads Sub RolesEmpresaAsync(ByVal userState As Object)
            If (Me.RolesEmpresaOperationCompleted Is Nothing) Then
                Me.RolesEmpresaOperationCompleted = AddressOf Me.OnRolesEmpresaOperationCompleted
            End If
            ' Uses the RolesEmpresa callback, so only RolesEmpresaCompleted fires for this reply.
            Me.InvokeAsync("RolesEmpresa", New Object(-1) {}, Me.RolesEmpresaOperationCompleted, userState)
        End Sub
        
        Private Sub OnRolesEmpresaOperationCompleted(ByVal arg As Object)
            If (Not (Me.RolesEmpresaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when RolesEmpresaAsync was called.
                RaiseEvent RolesEmpresaCompleted(Me, New RolesEmpresaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This shares the Rol element type with RolesEmpresa. Only the operation name sent on the
        ''' wire differs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RolesUsuario() As <System.Xml.Serialization.XmlElementAttribute("return")> Rol()
            ' The operation name is the only thing in the request. The reply is read as Rol items,
            ' the same as RolesEmpresa.
            Dim results() As Object = Me.Invoke("RolesUsuario", New Object(-1) {})
            Return CType(results(0),Rol())
        End Function
        
        Public Overloads Sub RolesUsuarioAsync()
            ' Convenience overload without user state.
            Me.RolesUsuarioAsync(Nothing)
        End Sub
        
        Public Overloads Sub RolesUsuarioAsync(ByVal userState As Object)
            If (Me.RolesUsuarioOperationCompleted Is Nothing) Then
                Me.RolesUsuarioOperationCompleted = AddressOf Me.OnRolesUsuarioOperationCompleted
            End If
            ' Returns at once. RolesUsuarioCompleted reports the result.
            Me.InvokeAsync("RolesUsuario", New Object(-1) {}, Me.RolesUsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnRolesUsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.RolesUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds RolesUsuarioCompletedEventArgs from the raw completion.
                RaiseEvent RolesUsuarioCompleted(Me, New RolesUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sucesos takes no parameters and returns Sucesos items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sucesos() As <System.Xml.Serialization.XmlElementAttribute("return")> Sucesos()
            ' Blocking call. It throws on a fault, a transport error or a timeout.
            Dim results() As Object = Me.Invoke("Sucesos", New Object(-1) {})
            Return CType(results(0),Sucesos())
        End Function
        
        Public Overloads Sub SucesosAsync()
            ' Overload with Nothing as user state.
            Me.SucesosAsync(Nothing)
        End Sub
        
        Public Overloads Sub SucesosAsync(ByVal userState As Object)
            If (Me.SucesosOperationCompleted Is Nothing) Then
                Me.SucesosOperationCompleted = AddressOf Me.OnSucesosOperationCompleted
            End If
            ' Same operation name and empty array as the blocking form.
            Me.InvokeAsync("Sucesos", New Object(-1) {}, Me.SucesosOperationCompleted, userState)
        End Sub
        
        Private Sub OnSucesosOperationCompleted(ByVal arg As Object)
            If (Not (Me.SucesosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises SucesosCompleted once for this call, whatever its outcome.
                RaiseEvent SucesosCompleted(Me, New SucesosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string below is the operation name the service exposes. It must match that name
        ''' character for character, independent of the TipoArticulo element type it returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipo_Ariculos() As <System.Xml.Serialization.XmlElementAttribute("return")> TipoArticulo()
            ' Invoke looks up the method named Tipo_Ariculos in this class. The function name,
            ' this string and the one in the asynchronous call must all stay identical.
            Dim results() As Object = Me.Invoke("Tipo_Ariculos", New Object(-1) {})
            ' Each return element becomes one TipoArticulo item.
            Return CType(results(0),TipoArticulo())
        End Function
        
        Public Overloads Sub Tipo_AriculosAsync()
            ' Starts Tipo_Ariculos without user state.
            Me.Tipo_AriculosAsync(Nothing)
        End Sub
        
        Public Overloads Sub Tipo_AriculosAsync(ByVal userState As Object)
            If (Me.Tipo_AriculosOperationCompleted Is Nothing) Then
                Me.Tipo_AriculosOperationCompleted = AddressOf Me.OnTipo_AriculosOperationCompleted
            End If
            ' The asynchronous call sends the same operation name, so both strings must change
            ' together.
            Me.InvokeAsync("Tipo_Ariculos", New Object(-1) {}, Me.Tipo_AriculosOperationCompleted, userState)
        End Sub
        
        Private Sub OnTipo_AriculosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tipo_AriculosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw completion values through without reading them.
                RaiseEvent Tipo_AriculosCompleted(Me, New Tipo_AriculosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tipo_Documentos takes no parameters and returns TipoDocumento items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipo_Documentos() As <System.Xml.Serialization.XmlElementAttribute("return")> TipoDocumento()
            ' Blocking call with an empty argument array.
            Dim results() As Object = Me.Invoke("Tipo_Documentos", New Object(-1) {})
            Return CType(results(0),TipoDocumento())
        End Function
        
        Public Overloads Sub Tipo_DocumentosAsync()
            ' Convenience overload with Nothing as user state.
            Me.Tipo_DocumentosAsync(Nothing)
        End Sub
        
        Public Overloads Sub Tipo_DocumentosAsync(ByVal userState As Object)
            If (Me.Tipo_DocumentosOperationCompleted Is Nothing) Then
                Me.Tipo_DocumentosOperationCompleted = AddressOf Me.OnTipo_DocumentosOperationCompleted
            End If
            ' Returns before the reply. The outcome arrives through Tipo_DocumentosCompleted.
            Me.InvokeAsync("Tipo_Documentos", New Object(-1) {}, Me.Tipo_DocumentosOperationCompleted, userState)
        End Sub
        
        Private Sub OnTipo_DocumentosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tipo_DocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments are built only when a handler is attached.
                RaiseEvent Tipo_DocumentosCompleted(Me, New Tipo_DocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tipos_Carga takes no parameters and returns TipoCarga items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipos_Carga() As <System.Xml.Serialization.XmlElementAttribute("return")> TipoCarga()
            ' Blocking call. Failures are thrown to the caller.
            Dim results() As Object = Me.Invoke("Tipos_Carga", New Object(-1) {})
            Return CType(results(0),TipoCarga())
        End Function
        
        Public Overloads Sub Tipos_CargaAsync()
            ' Overload without user state.
            Me.Tipos_CargaAsync(Nothing)
        End Sub
        
        Public Overloads Sub Tipos_CargaAsync(ByVal userState As Object)
            If (Me.Tipos_CargaOperationCompleted Is Nothing) Then
                Me.Tipos_CargaOperationCompleted = AddressOf Me.OnTipos_CargaOperationCompleted
            End If
            ' Same operation name and empty array as the blocking form.
            Me.InvokeAsync("Tipos_Carga", New Object(-1) {}, Me.Tipos_CargaOperationCompleted, userState)
        End Sub
        
        Private Sub OnTipos_CargaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tipos_CargaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured context, once per call.
                RaiseEvent Tipos_CargaCompleted(Me, New Tipos_CargaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tipos_Contenedor takes no parameters and returns TipoContenedor items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipos_Contenedor() As <System.Xml.Serialization.XmlElementAttribute("return")> TipoContenedor()
            ' The string must stay equal to the function name for Invoke's lookup.
            Dim results() As Object = Me.Invoke("Tipos_Contenedor", New Object(-1) {})
            Return CType(results(0),TipoContenedor())
        End Function
        
        Public Overloads Sub Tipos_ContenedorAsync()
            ' Starts Tipos_Contenedor with no user state.
            Me.Tipos_ContenedorAsync(Nothing)
        End Sub
        
        Public Overloads Sub Tipos_ContenedorAsync(ByVal userState As Object)
            If (Me.Tipos_ContenedorOperationCompleted Is Nothing) Then
                Me.Tipos_ContenedorOperationCompleted = AddressOf Me.OnTipos_ContenedorOperationCompleted
            End If
            ' Returns at once. Tipos_ContenedorCompleted reports the outcome.
            Me.InvokeAsync("Tipos_Contenedor", New Object(-1) {}, Me.Tipos_ContenedorOperationCompleted, userState)
        End Sub
        
        Private Sub OnTipos_ContenedorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tipos_ContenedorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments from the raw completion values.
                RaiseEvent Tipos_ContenedorCompleted(Me, New Tipos_ContenedorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Tipos_Mov takes no parameters and returns TiposMov items, a different type from the
        ''' ConceptosMov items of Conceptos_Mov.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tipos_Mov() As <System.Xml.Serialization.XmlElementAttribute("return")> TiposMov()
            ' Blocking call. It throws on a fault or a timeout.
            Dim results() As Object = Me.Invoke("Tipos_Mov", New Object(-1) {})
            Return CType(results(0),TiposMov())
        End Function
        
        Public Overloads Sub Tipos_MovAsync()
            ' Convenience overload with Nothing as user state.
            Me.Tipos_MovAsync(Nothing)
        End Sub
        
        Public Overloads Sub Tipos_MovAsync(ByVal userState As Object)
            If (Me.Tipos_MovOperationCompleted Is Nothing) Then
                Me.Tipos_MovOperationCompleted = AddressOf Me.OnTipos_MovOperationCompleted
            End If
            ' Uses the Tipos_Mov callback, so only Tipos_MovCompleted fires.
            Me.InvokeAsync("Tipos_Mov", New Object(-1) {}, Me.Tipos_MovOperationCompleted, userState)
        End Sub
        
        Private Sub OnTipos_MovOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tipos_MovCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged.
                RaiseEvent Tipos_MovCompleted(Me, New Tipos_MovCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The argument order is pUsuario, then pPlacas, and must match the service signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Transportes(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pUsuario As ValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pPlacas As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Transportes()
            ' pUsuario is serialized as a nested element and pPlacas follows as a string element.
            ' Either may be sent as nil.
            Dim results() As Object = Me.Invoke("Transportes", New Object() {pUsuario, pPlacas})
            ' Returns Transportes items, or Nothing if results(0) is Nothing.
            Return CType(results(0),Transportes())
        End Function
        
        Public Overloads Sub TransportesAsync(ByVal pUsuario As ValidaUsuario, ByVal pPlacas As String)
            ' Passes Nothing as userState. Calls started this way cannot be cancelled one by one.
            Me.TransportesAsync(pUsuario, pPlacas, Nothing)
        End Sub
        
        ''' <summary>
        ''' Keep this array in the same order as the blocking Transportes call.
        ''' </summary>
        Public Overloads Sub TransportesAsync(ByVal pUsuario As ValidaUsuario, ByVal pPlacas As String, ByVal userState As Object)
            ' One delegate serves every TransportesAsync call, whatever its arguments.
            If (Me.TransportesOperationCompleted Is Nothing) Then
                Me.TransportesOperationCompleted = AddressOf Me.OnTransportesOperationCompleted
            End If
            Me.InvokeAsync("Transportes", New Object() {pUsuario, pPlacas}, Me.TransportesOperationCompleted, userState)
        End Sub
        
        Private Sub OnTransportesOperationCompleted(ByVal arg As Object)
            If (Not (Me.TransportesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState, if the caller set one, is the only link between this reply and the
                ' pPlacas value that was sent.
                RaiseEvent TransportesCompleted(Me, New TransportesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' XML element names are case-sensitive, so the lower-case first letter of buquesAtracados
        ''' must be kept on the wire. Option Compare Text does not change that.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function buquesAtracados() As <System.Xml.Serialization.XmlElementAttribute("return")> Atracados()
            ' No arguments are sent. The reply items deserialize as Atracados.
            Dim results() As Object = Me.Invoke("buquesAtracados", New Object(-1) {})
            Return CType(results(0),Atracados())
        End Function
        
        Public Overloads Sub buquesAtracadosAsync()
            ' Overload without user state.
            Me.buquesAtracadosAsync(Nothing)
        End Sub
        
        Public Overloads Sub buquesAtracadosAsync(ByVal userState As Object)
            If (Me.buquesAtracadosOperationCompleted Is Nothing) Then
                Me.buquesAtracadosOperationCompleted = AddressOf Me.OnbuquesAtracadosOperationCompleted
            End If
            ' The operation name here must keep the same lower-case first letter as the blocking
            ' form.
            Me.InvokeAsync("buquesAtracados", New Object(-1) {}, Me.buquesAtracadosOperationCompleted, userState)
        End Sub
        
        Private Sub OnbuquesAtracadosOperationCompleted(ByVal arg As Object)
            If (Not (Me.buquesAtracadosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises buquesAtracadosCompleted once for this call, whatever its outcome.
                RaiseEvent buquesAtracadosCompleted(Me, New buquesAtracadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like buquesAtracados, this name starts with a lower-case letter. It deserializes into
        ''' its own Fondeados type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function buquesFondeados() As <System.Xml.Serialization.XmlElementAttribute("return")> Fondeados()
            ' Blocking call with an empty argument array. It throws on failure.
            Dim results() As Object = Me.Invoke("buquesFondeados", New Object(-1) {})
            Return CType(results(0),Fondeados())
        End Function
        
        Public Overloads Sub buquesFondeadosAsync()
            ' Starts buquesFondeados with no user state.
            Me.buquesFondeadosAsync(Nothing)
        End Sub
        
        Public Overloads Sub buquesFondeadosAsync(ByVal userState As Object)
            If (Me.buquesFondeadosOperationCompleted Is Nothing) Then
                Me.buquesFondeadosOperationCompleted = AddressOf Me.OnbuquesFondeadosOperationCompleted
            End If
            ' Returns before the reply. The outcome arrives through buquesFondeadosCompleted.
            Me.InvokeAsync("buquesFondeados", New Object(-1) {}, Me.buquesFondeadosOperationCompleted, userState)
        End Sub
        
        Private Sub OnbuquesFondeadosOperationCompleted(ByVal arg As Object)
            If (Not (Me.buquesFondeadosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments are built only when a handler is attached.
                RaiseEvent buquesFondeadosCompleted(Me, New buquesFondeadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' buquesHistorico, buquesProgramados and buquesProgramadosPorBuque all deserialize into
        ''' Programados. A change to that type affects all three operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function buquesHistorico() As <System.Xml.Serialization.XmlElementAttribute("return")> Programados()
            ' No arguments. The reply is read as Programados items.
            Dim results() As Object = Me.Invoke("buquesHistorico", New Object(-1) {})
            Return CType(results(0),Programados())
        End Function
        
        Public Overloads Sub buquesHistoricoAsync()
            ' Convenience overload with Nothing as user state.
            Me.buquesHistoricoAsync(Nothing)
        End Sub
        
        Public Overloads Sub buquesHistoricoAsync(ByVal userState As Object)
            If (Me.buquesHistoricoOperationCompleted Is Nothing) Then
                Me.buquesHistoricoOperationCompleted = AddressOf Me.OnbuquesHistoricoOperationCompleted
            End If
            ' Same operation name and empty array as the blocking form.
            Me.InvokeAsync("buquesHistorico", New Object(-1) {}, Me.buquesHistoricoOperationCompleted, userState)
        End Sub
        
        Private Sub OnbuquesHistoricoOperationCompleted(ByVal arg As Object)
            If (Not (Me.buquesHistoricoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when buquesHistoricoAsync was called.
                RaiseEvent buquesHistoricoCompleted(Me, New buquesHistoricoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This shares the Programados element type with buquesHistorico and
        ''' buquesProgramadosPorBuque.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function buquesProgramados() As <System.Xml.Serialization.XmlElementAttribute("return")> Programados()
            ' Blocking call with no arguments. It throws on a fault or a timeout.
            Dim results() As Object = Me.Invoke("buquesProgramados", New Object(-1) {})
            Return CType(results(0),Programados())
        End Function
        
        Public Overloads Sub buquesProgramadosAsync()
            ' Overload without user state.
            Me.buquesProgramadosAsync(Nothing)
        End Sub
        
        Public Overloads Sub buquesProgramadosAsync(ByVal userState As Object)
            If (Me.buquesProgramadosOperationCompleted Is Nothing) Then
                Me.buquesProgramadosOperationCompleted = AddressOf Me.OnbuquesProgramadosOperationCompleted
            End If
            ' Returns at once. buquesProgramadosCompleted reports the result.
            Me.InvokeAsync("buquesProgramados", New Object(-1) {}, Me.buquesProgramadosOperationCompleted, userState)
        End Sub
        
        Private Sub OnbuquesProgramadosOperationCompleted(ByVal arg As Object)
            If (Not (Me.buquesProgramadosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments from the raw completion values.
                RaiseEvent buquesProgramadosCompleted(Me, New buquesProgramadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only schedule operation that takes arguments. pIdBuque comes first, then
        ''' pTipoConsulta, and either may be sent as nil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wsprocesos/", ResponseNamespace:="http://wsprocesos/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function buquesProgramadosPorBuque(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pIdBuque As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTipoConsulta As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Programados()
            ' Two values in declaration order: pIdBuque becomes the first child element and
            ' pTipoConsulta the second.
            Dim results() As Object = Me.Invoke("buquesProgramadosPorBuque", New Object() {pIdBuque, pTipoConsulta})
            ' Returns Programados items, the same type as the two argument-free schedule
            ' operations.
            Return CType(results(0),Programados())
        End Function
        
        Public Overloads Sub buquesProgramadosPorBuqueAsync(ByVal pIdBuque As String, ByVal pTipoConsulta As String)
            ' Passes Nothing as userState. Overlapping calls for different pIdBuque values cannot
            ' be told apart in the event.
            Me.buquesProgramadosPorBuqueAsync(pIdBuque, pTipoConsulta, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order must stay pIdBuque, then pTipoConsulta, matching the blocking form
        ''' above.
        ''' </summary>
        Public Overloads Sub buquesProgramadosPorBuqueAsync(ByVal pIdBuque As String, ByVal pTipoConsulta As String, ByVal userState As Object)
            ' Creates the callback on the first call. Later calls reuse it whatever their
            ' arguments.
            If (Me.buquesProgramadosPorBuqueOperationCompleted Is Nothing) Then
                Me.buquesProgramadosPorBuqueOperationCompleted = AddressOf Me.OnbuquesProgramadosPorBuqueOperationCompleted
            End If
            Me.InvokeAsync("buquesProgramadosPorBuque", New Object() {pIdBuque, pTipoConsulta}, Me.buquesProgramadosPorBuqueOperationCompleted, userState)
        End Sub
        
        Private Sub OnbuquesProgramadosPorBuqueOperationCompleted(ByVal arg As Object)
            If (Not (Me.buquesProgramadosPorBuqueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is how a handler matches this reply to the pIdBuque and pTipoConsulta
                ' that were sent.
                RaiseEvent buquesProgramadosPorBuqueCompleted(Me, New buquesProgramadosPorBuqueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This forwards to the base, which cancels the pending call started with the same
        ''' userState. That call's Completed event still fires, with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Shadows rather than Overrides, so the base method runs when the instance is held by
            ' a base-type reference. This member only forwards, so both paths have the same
            ' effect.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False before any parsing, so a client with no URL is treated as
            ' remote and never gets default credentials from this check.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning before the Uri constructor means these inputs never throw.
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed string.
            ' Both the constructor and the Url setter let that exception escape to their caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold, so port 1023 fails even on localhost. A high port on
            ' another host passes the port test and then fails the host comparison.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            ' Every other absolute URI ends here, including remote hosts and localhost below port
            ' 1024.
            Return false
        End Function
    End Class
    
End Namespace
