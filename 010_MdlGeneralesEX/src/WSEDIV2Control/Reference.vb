Option Compare Text
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Control
    
    ''' <summary>
    ''' EdiControl is a SOAP client for one binding of the service. Each operation comes in three
    ''' forms: a blocking function, two Async overloads, and a Completed event. Every request and
    ''' response element lives in the service namespace given by RequestNamespace and
    ''' ResponseNamespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="EdiControlSoapHttp", [Namespace]:="http://wslogica/")>  _
    Public Class EdiControl
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one SendOrPostCallback per operation, kept in a field so the delegate is built
        ''' only once. Each field stays Nothing until its Async overload first runs.
        ''' </summary>
        Private ArchivoFirmadoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Read and written only by the userState overload of AutoasignacionesAsync. The only
        ''' delegate ever stored here points at OnAutoasignacionesOperationCompleted, so every
        ''' Autoasignaciones completion takes that one path.
        ''' </summary>
        Private AutoasignacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Filled on the first AvisoArriboConsultaAsync call and then shared by every later call.
        ''' Calls still pending use it too, since they all forward to the same handler method.
        ''' </summary>
        Private AvisoArriboConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for AvisoArriboDocumentoAsync. Setting it back to Nothing would only make
        ''' the next call build it again. The handler it points to never changes.
        ''' </summary>
        Private AvisoArriboDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Consulta_Pago_Muellajes and Pago_Muellajes each keep their own field. Their completions
        ''' therefore raise separate events, even though both carry a Desg_Mcia array.
        ''' </summary>
        Private Consulta_Pago_MuellajesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ControlDeFlujosAsync. It is built on first use, and nothing in this
        ''' class clears it.
        ''' </summary>
        Private ControlDeFlujosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' En_Partidas has its own field apart from En_Partidas_por_Viaje. Sharing one would send
        ''' both completions to the same handler and so to a single event.
        ''' </summary>
        Private En_PartidasOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Bound to OnEn_Partidas_por_ViajeOperationCompleted the first time
        ''' En_Partidas_por_ViajeAsync runs with a userState argument. The shorter overload always
        ''' forwards there.
        ''' </summary>
        Private En_Partidas_por_ViajeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays Nothing for a client that only calls the blocking EncabezadoDocumento, because
        ''' only the Async overload assigns it.
        ''' </summary>
        Private EncabezadoDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for IncidenciaPagoConsultaAsync. Its paired Documento operation has a separate
        ''' field, so the two completions never mix.
        ''' </summary>
        Private IncidenciaPagoConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for IncidenciaPagoDocumentoAsync. Its only target is
        ''' OnIncidenciaPagoDocumentoOperationCompleted.
        ''' </summary>
        Private IncidenciaPagoDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the completion delegate for IncidenciasConsultaAsync. Like the others, it is built
        ''' lazily and then reused.
        ''' </summary>
        Private IncidenciasConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for Liberacion_ConsultaAsync. Liberacion_Folios and Liberacion_Solicitud each use
        ''' a different field.
        ''' </summary>
        Private Liberacion_ConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigned once by Liberacion_FoliosAsync and read by every later call of that overload.
        ''' </summary>
        Private Liberacion_FoliosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for Liberacion_SolicitudAsync. Its target is
        ''' OnLiberacion_SolicitudOperationCompleted.
        ''' </summary>
        Private Liberacion_SolicitudOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ModificacionAlaProgramacionConsultaAsync. It stays Nothing until
        ''' that method first runs.
        ''' </summary>
        Private ModificacionAlaProgramacionConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completion delegate for ModificacionAlaProgramacionDocumentoAsync. It is kept apart from
        ''' the Consulta field beside it.
        ''' </summary>
        Private ModificacionAlaProgramacionDocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for ObtieneAnexosAsync. Completions with byte results go through
        ''' OnObtieneAnexosOperationCompleted only.
        ''' </summary>
        Private ObtieneAnexosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ObtieneDocumentosAsync, built on first use.
        ''' </summary>
        Private ObtieneDocumentosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ObtieneEstadoDeCuentaAsync. Its target is
        ''' OnObtieneEstadoDeCuentaOperationCompleted.
        ''' </summary>
        Private ObtieneEstadoDeCuentaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate that ObtieneMercanciaAsync passes to InvokeAsync.
        ''' </summary>
        Private ObtieneMercanciaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Pago_Muellajes keeps its own callback. A completion here raises Pago_MuellajesCompleted,
        ''' never Consulta_Pago_MuellajesCompleted.
        ''' </summary>
        Private Pago_MuellajesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SamM3ConsultaAsync.
        ''' </summary>
        Private SamM3ConsultaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SamM3DocumentoAsync. It is kept apart from the Consulta field so the
        ''' two events stay distinct.
        ''' </summary>
        Private SamM3DocumentoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate cache for Sel_Env_Pago_AlmacenajeAsync. It is assigned on that method's first
        ''' run.
        ''' </summary>
        Private Sel_Env_Pago_AlmacenajeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate cache for Sel_Facturas_AlmacenajeAsync. Tot_Facturas_Almacenaje has its own
        ''' field despite sharing the result type.
        ''' </summary>
        Private Sel_Facturas_AlmacenajeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate cache for Sel_Pago_AlmacenajeAsync.
        ''' </summary>
        Private Sel_Pago_AlmacenajeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolEntrada_FolioAsync.
        ''' </summary>
        Private SolEntrada_FolioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolEntrada_FoliosTramitadosAsync. The Detalle variant has a separate
        ''' field below.
        ''' </summary>
        Private SolEntrada_FoliosTramitadosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolEntrada_FoliosTramitadosDetalleAsync.
        ''' </summary>
        Private SolEntrada_FoliosTramitadosDetalleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolEntrada_MoniRegistroVinAsync.
        ''' </summary>
        Private SolEntrada_MoniRegistroVinOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolEntrada_RegistroVinAsync. It is kept apart from the Limpiar field
        ''' below.
        ''' </summary>
        Private SolEntrada_RegistroVinOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolEntrada_RegistroVinLimpiarAsync.
        ''' </summary>
        Private SolEntrada_RegistroVinLimpiarOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolEntrada_SolicitudAsync. SolRectificar_RegistroVin takes the same
        ''' arguments but has its own field.
        ''' </summary>
        Private SolEntrada_SolicitudOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolEntrada_ValidaFolioAsync.
        ''' </summary>
        Private SolEntrada_ValidaFolioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolRectificar_RegistroVinAsync. It is distinct from the
        ''' SolEntrada_Solicitud field, so each raises its own event.
        ''' </summary>
        Private SolRectificar_RegistroVinOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for SolSalida_RegistroVinAsync.
        ''' </summary>
        Private SolSalida_RegistroVinOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for Tot_Facturas_AlmacenajeAsync.
        ''' </summary>
        Private Tot_Facturas_AlmacenajeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ValidaIdUsuariosAsync.
        ''' </summary>
        Private ValidaIdUsuariosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ValidaUsuariosAsync. ValidaUsuariosInterno uses the next field even
        ''' though its arguments match.
        ''' </summary>
        Private ValidaUsuariosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ValidaUsuariosInternoAsync.
        ''' </summary>
        Private ValidaUsuariosInternoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for ValidaVersionAsync.
        ''' </summary>
        Private ValidaVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for Validacion_UsuarioAsync.
        ''' </summary>
        Private Validacion_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback cache for crearViajeSIPAsync. The field name keeps the operation's lower-case
        ''' first letter.
        ''' </summary>
        Private crearViajeSIPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is False until a caller assigns UseDefaultCredentials through this class, or until
        ''' the constructor sees a non-local address. Only while it is False may the Url setter
        ''' change credentials on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first. Url and the credential flag are set only after it.
            MyBase.New
            ' This assignment goes through the shadowed Url setter, so the setter's credential
            ' check runs once during construction as well.
            Me.Url = My.MySettings.Default.MdlGeneralesEX_WSEDIV2Control_EdiControl
            ' The constructor turns default credentials on only for a local address. It leaves the
            ' flag False so that a later Url change to a remote host can switch them off again.
            ' For any other address the flag is set True, so Url changes never touch credentials
            ' afterwards.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed UseDefaultCredentials setter, which also sets
                ' useDefaultCredentialsSetExplicitly to True. The next line must therefore come
                ' after it.
                Me.UseDefaultCredentials = true
                ' This resets the flag that the previous assignment just set. With these two lines
                ' swapped, the flag would end True. Moving this client from localhost to a remote
                ' host would then keep default credentials switched on.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' With the flag True, the condition in the Url setter can never hold. For a client
                ' that started remote, credentials stay exactly as the caller sets them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base property rather than overriding it. Code that sets Url through a
        ''' SoapHttpClientProtocol reference skips the credential check above.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads straight from the base class. The shadowing adds behavior only on
                ' assignment, so a read through either reference returns the same address.
                Return MyBase.Url
            End Get
            Set
                ' This check must run before MyBase.Url is reassigned, because it looks at the old
                ' address. Default credentials are switched off only when three things hold: the
                ' old address counted as local, nobody chose the credential setting, and the new
                ' address is not local. For example, start on host localhost port 8080, then move
                ' to any other host: UseDefaultCredentials drops to False. Going the other way,
                ' from remote to local, never switches them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes through MyBase, not the shadowed property, so
                    ' useDefaultCredentialsSetExplicitly stays False. A later move back to a local
                    ' address still leaves credentials off, because nothing here turns them on
                    ' again.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Assigned last, after the old address was tested. The new address is parsed by
                ' IsLocalFileSystemWebService only when the first two tests pass. In the other
                ' cases the value reaches the base class without that parse.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Url, this is Shadows, so an assignment through a base-class reference does not set
        ''' useDefaultCredentialsSetExplicitly.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value. The Url setter may already have set it to False without
                ' touching the flag.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base property is written first and the flag follows. Assigning the value it
                ' already holds still counts as an explicit choice.
                MyBase.UseDefaultCredentials = value
                ' Any explicit assignment, even of False, marks the choice as made. From then on
                ' Url changes leave credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event ArchivoFirmadoCompleted As ArchivoFirmadoCompletedEventHandler
        
        '''<remarks/>
        Public Event AutoasignacionesCompleted As AutoasignacionesCompletedEventHandler
        
        '''<remarks/>
        Public Event AvisoArriboConsultaCompleted As AvisoArriboConsultaCompletedEventHandler
        
        '''<remarks/>
        Public Event AvisoArriboDocumentoCompleted As AvisoArriboDocumentoCompletedEventHandler
        
        '''<remarks/>
        Public Event Consulta_Pago_MuellajesCompleted As Consulta_Pago_MuellajesCompletedEventHandler
        
        '''<remarks/>
        Public Event ControlDeFlujosCompleted As ControlDeFlujosCompletedEventHandler
        
        '''<remarks/>
        Public Event En_PartidasCompleted As En_PartidasCompletedEventHandler
        
        '''<remarks/>
        Public Event En_Partidas_por_ViajeCompleted As En_Partidas_por_ViajeCompletedEventHandler
        
        '''<remarks/>
        Public Event EncabezadoDocumentoCompleted As EncabezadoDocumentoCompletedEventHandler
        
        '''<remarks/>
        Public Event IncidenciaPagoConsultaCompleted As IncidenciaPagoConsultaCompletedEventHandler
        
        '''<remarks/>
        Public Event IncidenciaPagoDocumentoCompleted As IncidenciaPagoDocumentoCompletedEventHandler
        
        '''<remarks/>
        Public Event IncidenciasConsultaCompleted As IncidenciasConsultaCompletedEventHandler
        
        '''<remarks/>
        Public Event Liberacion_ConsultaCompleted As Liberacion_ConsultaCompletedEventHandler
        
        '''<remarks/>
        Public Event Liberacion_FoliosCompleted As Liberacion_FoliosCompletedEventHandler
        
        '''<remarks/>
        Public Event Liberacion_SolicitudCompleted As Liberacion_SolicitudCompletedEventHandler
        
        '''<remarks/>
        Public Event ModificacionAlaProgramacionConsultaCompleted As ModificacionAlaProgramacionConsultaCompletedEventHandler
        
        '''<remarks/>
        Public Event ModificacionAlaProgramacionDocumentoCompleted As ModificacionAlaProgramacionDocumentoCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneAnexosCompleted As ObtieneAnexosCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneDocumentosCompleted As ObtieneDocumentosCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneEstadoDeCuentaCompleted As ObtieneEstadoDeCuentaCompletedEventHandler
        
        '''<remarks/>
        Public Event ObtieneMercanciaCompleted As ObtieneMercanciaCompletedEventHandler
        
        '''<remarks/>
        Public Event Pago_MuellajesCompleted As Pago_MuellajesCompletedEventHandler
        
        '''<remarks/>
        Public Event SamM3ConsultaCompleted As SamM3ConsultaCompletedEventHandler
        
        '''<remarks/>
        Public Event SamM3DocumentoCompleted As SamM3DocumentoCompletedEventHandler
        
        '''<remarks/>
        Public Event Sel_Env_Pago_AlmacenajeCompleted As Sel_Env_Pago_AlmacenajeCompletedEventHandler
        
        '''<remarks/>
        Public Event Sel_Facturas_AlmacenajeCompleted As Sel_Facturas_AlmacenajeCompletedEventHandler
        
        '''<remarks/>
        Public Event Sel_Pago_AlmacenajeCompleted As Sel_Pago_AlmacenajeCompletedEventHandler
        
        '''<remarks/>
        Public Event SolEntrada_FolioCompleted As SolEntrada_FolioCompletedEventHandler
        
        '''<remarks/>
        Public Event SolEntrada_FoliosTramitadosCompleted As SolEntrada_FoliosTramitadosCompletedEventHandler
        
        '''<remarks/>
        Public Event SolEntrada_FoliosTramitadosDetalleCompleted As SolEntrada_FoliosTramitadosDetalleCompletedEventHandler
        
        '''<remarks/>
        Public Event SolEntrada_MoniRegistroVinCompleted As SolEntrada_MoniRegistroVinCompletedEventHandler
        
        '''<remarks/>
        Public Event SolEntrada_RegistroVinCompleted As SolEntrada_RegistroVinCompletedEventHandler
        
        '''<remarks/>
        Public Event SolEntrada_RegistroVinLimpiarCompleted As SolEntrada_RegistroVinLimpiarCompletedEventHandler
        
        '''<remarks/>
        Public Event SolEntrada_SolicitudCompleted As SolEntrada_SolicitudCompletedEventHandler
        
        '''<remarks/>
        Public Event SolEntrada_ValidaFolioCompleted As SolEntrada_ValidaFolioCompletedEventHandler
        
        '''<remarks/>
        Public Event SolRectificar_RegistroVinCompleted As SolRectificar_RegistroVinCompletedEventHandler
        
        '''<remarks/>
        Public Event SolSalida_RegistroVinCompleted As SolSalida_RegistroVinCompletedEventHandler
        
        '''<remarks/>
        Public Event Tot_Facturas_AlmacenajeCompleted As Tot_Facturas_AlmacenajeCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidaIdUsuariosCompleted As ValidaIdUsuariosCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidaUsuariosCompleted As ValidaUsuariosCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidaUsuariosInternoCompleted As ValidaUsuariosInternoCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidaVersionCompleted As ValidaVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event Validacion_UsuarioCompleted As Validacion_UsuarioCompletedEventHandler
        
        '''<remarks/>
        Public Event crearViajeSIPCompleted As crearViajeSIPCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchivoFirmado(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)> ByVal pArchivo() As Byte, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTipoArchivo As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNombre As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pCifrado As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pDescripcion As String) As <System.Xml.Serialization.XmlElementAttribute("return", DataType:="base64Binary", IsNullable:=true)> Byte()
            ' Invoke finds the SOAP metadata of the method whose name matches the first argument.
            ' The string must stay equal to this function's name, or the call fails. The object
            ' array must list the arguments in the declared parameter order. Parameter names
            ' become the XML element names of the wrapped request, so renaming a parameter changes
            ' what the service receives. Pixel-level: pArchivo is sent as base64 text, which grows
            ' by a third; a 3000-byte file becomes 4000 characters.
            Dim results() As Object = Me.Invoke("ArchivoFirmado", New Object() {pNidempresa, pNidUsuario, pNidDocumento, pArchivo, pTipoArchivo, pNombre, pCifrado, pDescripcion})
            ' results(0) holds the return value, since no operation here has ByRef parameters. A
            ' nil return element comes back as Nothing, so callers must handle Nothing as well as
            ' an empty array.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArchivoFirmadoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal pArchivo() As Byte, ByVal pTipoArchivo As String, ByVal pNombre As String, ByVal pCifrado As String, ByVal pDescripcion As String)
            ' This overload passes Nothing as userState. The completed event then cannot tell
            ' calls apart, and CancelAsync has no state of its own with which to target this call.
            Me.ArchivoFirmadoAsync(pNidempresa, pNidUsuario, pNidDocumento, pArchivo, pTipoArchivo, pNombre, pCifrado, pDescripcion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArchivoFirmadoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal pArchivo() As Byte, ByVal pTipoArchivo As String, ByVal pNombre As String, ByVal pCifrado As String, ByVal pDescripcion As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused by every later
            ' asynchronous call of this operation. Each operation keeps its own field.
            If (Me.ArchivoFirmadoOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance, so the handler raises the event
                ' on the same client object that started the call.
                Me.ArchivoFirmadoOperationCompleted = AddressOf Me.OnArchivoFirmadoOperationCompleted
            End If
            ' InvokeAsync returns at once. The outcome, including a fault or transport error,
            ' arrives only through OnArchivoFirmadoOperationCompleted, never as an exception from
            ' this Sub.
            Me.InvokeAsync("ArchivoFirmado", New Object() {pNidempresa, pNidUsuario, pNidDocumento, pArchivo, pTipoArchivo, pNombre, pCifrado, pDescripcion}, Me.ArchivoFirmadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class posts the completion through the SynchronizationContext
        ''' captured when InvokeAsync was called. For a call started on a UI thread, the event
        ''' handlers therefore run on that thread.
        ''' </summary>
        Private Sub OnArchivoFirmadoOperationCompleted(ByVal arg As Object)
            ' ArchivoFirmadoCompletedEvent is the hidden delegate field behind the Public Event.
            ' With no handler attached, the result and any Error are dropped without notice.
            If (Not (Me.ArchivoFirmadoCompletedEvent) Is Nothing) Then
                ' The base class always hands the callback given to InvokeAsync an
                ' InvokeCompletedEventArgs, so this cast matches what it receives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. Error
                ' carries the exception that the blocking form would have thrown.
                RaiseEvent ArchivoFirmadoCompleted(Me, New ArchivoFirmadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Autoasignaciones(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Autoasignaciones takes the same three identifiers, in the same order, as the
            ' Consulta operations: pNidempresa, then pNidUsuario, then pNidDocumento. All three
            ' are String, so swapped arguments still compile.
            Dim results() As Object = Me.Invoke("Autoasignaciones", New Object() {pNidempresa, pNidUsuario, pNidDocumento})
            ' The result comes from a nillable element. VB's = treats Nothing and an empty string
            ' as equal, so a check like result = "" catches both. Reading result.Length throws on
            ' Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AutoasignacionesAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String)
            ' Forwards with userState Nothing. The overload below does all the work, so any change
            ' belongs there.
            Me.AutoasignacionesAsync(pNidempresa, pNidUsuario, pNidDocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AutoasignacionesAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal userState As Object)
            ' First-use check. Once set, the field never returns to Nothing, because no member of
            ' this class clears it.
            If (Me.AutoasignacionesOperationCompleted Is Nothing) Then
                Me.AutoasignacionesOperationCompleted = AddressOf Me.OnAutoasignacionesOperationCompleted
            End If
            ' The three identifiers go out in this order and under these element names. A fault or
            ' timeout surfaces later as the Error in AutoasignacionesCompleted, not as an
            ' exception here.
            Me.InvokeAsync("Autoasignaciones", New Object() {pNidempresa, pNidUsuario, pNidDocumento}, Me.AutoasignacionesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called once for each finished AutoasignacionesAsync call, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnAutoasignacionesOperationCompleted(ByVal arg As Object)
            ' In VB, Not binds more loosely than Is, so this reads as Not (field Is Nothing) and
            ' is true only when a handler is attached. RaiseEvent already skips an empty handler
            ' list. This test just saves the cast and the args object.
            If (Not (Me.AutoasignacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed over unchanged. As in the blocking form, the
                ' return value sits at index 0 of it.
                RaiseEvent AutoasignacionesCompleted(Me, New AutoasignacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvisoArriboConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> AvisoArribo
            ' The AvisoArribo returned here has the type that AvisoArriboDocumento takes as
            ' pAvisoArribo.
            Dim results() As Object = Me.Invoke("AvisoArriboConsulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento})
            ' CType passes Nothing through for a nil return element. A caller that feeds this
            ' result straight into AvisoArriboDocumento then sends a nil pAvisoArribo.
            Return CType(results(0),AvisoArribo)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AvisoArriboConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String)
            ' A caller that must match a completion to its request should use the overload that
            ' takes userState.
            Me.AvisoArriboConsultaAsync(pNidempresa, pNidUsuario, pNidDocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AvisoArriboConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal userState As Object)
            If (Me.AvisoArriboConsultaOperationCompleted Is Nothing) Then
                ' The handler is an instance method, so the delegate stored here belongs to this
                ' client alone.
                Me.AvisoArriboConsultaOperationCompleted = AddressOf Me.OnAvisoArriboConsultaOperationCompleted
            End If
            ' The argument array must keep the blocking form's order. Invoke and InvokeAsync both
            ' look up the same AvisoArriboConsulta metadata by this name.
            Me.InvokeAsync("AvisoArriboConsulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento}, Me.AvisoArriboConsultaOperationCompleted, userState)
        End Sub
        
        Private Sub OnAvisoArriboConsultaOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a finished call leaves no trace. A caller that uses only the
            ' Async form and attaches no handler never learns of a fault.
            If (Not (Me.AvisoArriboConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object passed to AvisoArriboConsultaAsync, or Nothing when the
                ' shorter overload was used.
                RaiseEvent AvisoArriboConsultaCompleted(Me, New AvisoArriboConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AvisoArriboDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pAvisoArribo As AvisoArribo, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTransaccion As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' pAvisoArribo is nillable, so Nothing is sent as a nil element rather than left out.
            ' pTransaccion is free text as far as this client is concerned.
            Dim results() As Object = Me.Invoke("AvisoArriboDocumento", New Object() {pNidempresa, pNidUsuario, pAvisoArribo, pTransaccion})
            ' The reply String is returned as received. This client gives no meaning to any value
            ' of it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AvisoArriboDocumentoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pAvisoArribo As AvisoArribo, ByVal pTransaccion As String)
            ' Same argument order as the blocking AvisoArriboDocumento, with Nothing added for
            ' userState.
            Me.AvisoArriboDocumentoAsync(pNidempresa, pNidUsuario, pAvisoArribo, pTransaccion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AvisoArriboDocumentoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pAvisoArribo As AvisoArribo, ByVal pTransaccion As String, ByVal userState As Object)
            If (Me.AvisoArriboDocumentoOperationCompleted Is Nothing) Then
                ' Built once. Any number of later AvisoArriboDocumentoAsync calls reuse this
                ' delegate.
                Me.AvisoArriboDocumentoOperationCompleted = AddressOf Me.OnAvisoArriboDocumentoOperationCompleted
            End If
            ' pAvisoArribo travels as one nillable element between the user element and
            ' pTransaccion, just as in the blocking form.
            Me.InvokeAsync("AvisoArriboDocumento", New Object() {pNidempresa, pNidUsuario, pAvisoArribo, pTransaccion}, Me.AvisoArriboDocumentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same completion path as every other operation: test for handlers, cast, then
        ''' raise.
        ''' </summary>
        Private Sub OnAvisoArriboDocumentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.AvisoArriboDocumentoCompletedEvent) Is Nothing) Then
                ' The cast throws InvalidCastException for any other argument type, so this method
                ' is only meant as the InvokeAsync callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AvisoArriboDocumentoCompleted(Me, New AvisoArriboDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Consulta_Pago_Muellajes(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sViaje As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sIDMCIA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sTIPOMANIOBRA As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Desg_Mcia()
            ' Consulta_Pago_Muellajes and Pago_Muellajes have identical parameters and the same
            ' Desg_Mcia() return. Only the operation name string tells them apart on the wire.
            Dim results() As Object = Me.Invoke("Consulta_Pago_Muellajes", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA})
            ' Each Desg_Mcia in the reply arrives as its own return element with no wrapper. CType
            ' only checks that the object built from them is a Desg_Mcia array, and passes Nothing
            ' through.
            Return CType(results(0),Desg_Mcia())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Consulta_Pago_MuellajesAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String)
            ' Passes five strings plus Nothing. sContrasena still comes first, before sUsuario.
            Me.Consulta_Pago_MuellajesAsync(sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Consulta_Pago_MuellajesAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal userState As Object)
            If (Me.Consulta_Pago_MuellajesOperationCompleted Is Nothing) Then
                Me.Consulta_Pago_MuellajesOperationCompleted = AddressOf Me.OnConsulta_Pago_MuellajesOperationCompleted
            End If
            ' Sends sViaje, sIDMCIA and sTIPOMANIOBRA after the credentials, the same layout
            ' Pago_Muellajes uses. Only the name string differs between the two.
            Me.InvokeAsync("Consulta_Pago_Muellajes", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA}, Me.Consulta_Pago_MuellajesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Consulta_Pago_Muellajes completions only. Pago_Muellajes results reach their own
        ''' handler, even though the data has the same shape.
        ''' </summary>
        Private Sub OnConsulta_Pago_MuellajesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Consulta_Pago_MuellajesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args are built fresh for each completion, so handlers of one call never see
                ' another call's Results array.
                RaiseEvent Consulta_Pago_MuellajesCompleted(Me, New Consulta_Pago_MuellajesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControlDeFlujos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pRechazo As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pObservacionRechazo As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' pRechazo and pObservacionRechazo are plain nillable strings. The client applies no
            ' rule linking the two.
            Dim results() As Object = Me.Invoke("ControlDeFlujos", New Object() {pNidempresa, pNidUsuario, pNidDocumento, pRechazo, pObservacionRechazo})
            ' Nothing comes back for a nil reply. Like the other String results, it needs a
            ' Nothing check before any string method is called on it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ControlDeFlujosAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal pRechazo As String, ByVal pObservacionRechazo As String)
            ' The shorter overload. Its completions all carry UserState Nothing, so concurrent
            ' ControlDeFlujos calls look alike to the handler.
            Me.ControlDeFlujosAsync(pNidempresa, pNidUsuario, pNidDocumento, pRechazo, pObservacionRechazo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ControlDeFlujosAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal pRechazo As String, ByVal pObservacionRechazo As String, ByVal userState As Object)
            If (Me.ControlDeFlujosOperationCompleted Is Nothing) Then
                Me.ControlDeFlujosOperationCompleted = AddressOf Me.OnControlDeFlujosOperationCompleted
            End If
            ' Five strings in the same order as the blocking ControlDeFlujos. pRechazo and
            ' pObservacionRechazo are sent even when they hold Nothing, as nil elements.
            Me.InvokeAsync("ControlDeFlujos", New Object() {pNidempresa, pNidUsuario, pNidDocumento, pRechazo, pObservacionRechazo}, Me.ControlDeFlujosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached only through ControlDeFlujosOperationCompleted, which InvokeAsync received.
        ''' </summary>
        Private Sub OnControlDeFlujosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ControlDeFlujosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event fires once for each call, with its own Results and Error.
                RaiseEvent ControlDeFlujosCompleted(Me, New ControlDeFlujosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function En_Partidas(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute("Partidas")> ByVal Partidas() As SelPagoPartidas) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Partidas has an XmlElement name and no array wrapper. Each SelPagoPartidas is sent
            ' as its own Partidas element beside the credentials. Nothing and an empty array both
            ' put no Partidas elements in the request.
            Dim results() As Object = Me.Invoke("En_Partidas", New Object() {sContrasena, sUsuario, Partidas})
            ' En_Partidas returns one String for the whole batch of Partidas. This client does not
            ' split it into results per item.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub En_PartidasAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal Partidas() As SelPagoPartidas)
            ' Forwards the same Partidas array reference. It is not copied here.
            Me.En_PartidasAsync(sContrasena, sUsuario, Partidas, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub En_PartidasAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal Partidas() As SelPagoPartidas, ByVal userState As Object)
            If (Me.En_PartidasOperationCompleted Is Nothing) Then
                Me.En_PartidasOperationCompleted = AddressOf Me.OnEn_PartidasOperationCompleted
            End If
            ' Partidas sits third in the array, after the credentials, matching the parameter
            ' order that Invoke reads by position.
            Me.InvokeAsync("En_Partidas", New Object() {sContrasena, sUsuario, Partidas}, Me.En_PartidasOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' En_Partidas completions land here. The por_Viaje variant has its own handler.
        ''' </summary>
        Private Sub OnEn_PartidasOperationCompleted(ByVal arg As Object)
            If (Not (Me.En_PartidasCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A caller that needs to know which Partidas batch finished must pass that through
                ' userState. The args carry no request data.
                RaiseEvent En_PartidasCompleted(Me, New En_PartidasCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function En_Partidas_por_Viaje(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sViaje As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sConocimiento As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute("Partidas")> ByVal Partidas() As SelPagoPartidas) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Unlike En_Partidas, this takes sViaje and sConocimiento before the credentials. All
            ' four are String, so an argument list copied from En_Partidas compiles but sends
            ' values under the wrong names.
            Dim results() As Object = Me.Invoke("En_Partidas_por_Viaje", New Object() {sViaje, sConocimiento, sContrasena, sUsuario, Partidas})
            ' The reply is a String, the same as En_Partidas. Only the operation name and the two
            ' extra leading strings tell the calls apart.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub En_Partidas_por_ViajeAsync(ByVal sViaje As String, ByVal sConocimiento As String, ByVal sContrasena As String, ByVal sUsuario As String, ByVal Partidas() As SelPagoPartidas)
            ' Forwards all five arguments unchanged, with Nothing for userState.
            Me.En_Partidas_por_ViajeAsync(sViaje, sConocimiento, sContrasena, sUsuario, Partidas, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub En_Partidas_por_ViajeAsync(ByVal sViaje As String, ByVal sConocimiento As String, ByVal sContrasena As String, ByVal sUsuario As String, ByVal Partidas() As SelPagoPartidas, ByVal userState As Object)
            If (Me.En_Partidas_por_ViajeOperationCompleted Is Nothing) Then
                Me.En_Partidas_por_ViajeOperationCompleted = AddressOf Me.OnEn_Partidas_por_ViajeOperationCompleted
            End If
            ' sViaje and sConocimiento occupy the first two places here. Swapping them with the
            ' credentials still compiles and sends the values under the wrong element names.
            Me.InvokeAsync("En_Partidas_por_Viaje", New Object() {sViaje, sConocimiento, sContrasena, sUsuario, Partidas}, Me.En_Partidas_por_ViajeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished En_Partidas_por_ViajeAsync call.
        ''' </summary>
        Private Sub OnEn_Partidas_por_ViajeOperationCompleted(ByVal arg As Object)
            If (Not (Me.En_Partidas_por_ViajeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState go to the args exactly as the base class
                ' reported them.
                RaiseEvent En_Partidas_por_ViajeCompleted(Me, New En_Partidas_por_ViajeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EncabezadoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTipo_documento As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresadestino As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> Documentos
            ' pTipo_documento comes first here, and two company identifiers are passed:
            ' pNidempresa and pNidempresadestino. Both are String and easy to swap.
            Dim results() As Object = Me.Invoke("EncabezadoDocumento", New Object() {pTipo_documento, pNidempresa, pNidUsuario, pNidempresadestino})
            ' A nil reply gives Nothing here, not an empty Documentos object.
            Return CType(results(0),Documentos)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EncabezadoDocumentoAsync(ByVal pTipo_documento As String, ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidempresadestino As String)
            ' The four strings keep their order. pTipo_documento leads and pNidempresadestino
            ' comes last.
            Me.EncabezadoDocumentoAsync(pTipo_documento, pNidempresa, pNidUsuario, pNidempresadestino, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EncabezadoDocumentoAsync(ByVal pTipo_documento As String, ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidempresadestino As String, ByVal userState As Object)
            If (Me.EncabezadoDocumentoOperationCompleted Is Nothing) Then
                Me.EncabezadoDocumentoOperationCompleted = AddressOf Me.OnEncabezadoDocumentoOperationCompleted
            End If
            ' Two company identifiers travel in one request. Passing the same value for both sends
            ' two identical elements, and the client raises no objection.
            Me.InvokeAsync("EncabezadoDocumento", New Object() {pTipo_documento, pNidempresa, pNidUsuario, pNidempresadestino}, Me.EncabezadoDocumentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for EncabezadoDocumentoAsync.
        ''' </summary>
        Private Sub OnEncabezadoDocumentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.EncabezadoDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler that reads the result should check Error first. A failed call has an
                ' Error and no usable return value.
                RaiseEvent EncabezadoDocumentoCompleted(Me, New EncabezadoDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncidenciaPagoConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> IncidenciaPago
            ' The IncidenciaPago returned here has the type that IncidenciaPagoDocumento takes as
            ' pIncidenciaPago.
            Dim results() As Object = Me.Invoke("IncidenciaPagoConsulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento})
            ' The IncidenciaPago object returned here can be passed unchanged as pIncidenciaPago.
            ' If the reply was nil, that passes Nothing along.
            Return CType(results(0),IncidenciaPago)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IncidenciaPagoConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String)
            ' Forwards with userState Nothing.
            Me.IncidenciaPagoConsultaAsync(pNidempresa, pNidUsuario, pNidDocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IncidenciaPagoConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal userState As Object)
            If (Me.IncidenciaPagoConsultaOperationCompleted Is Nothing) Then
                Me.IncidenciaPagoConsultaOperationCompleted = AddressOf Me.OnIncidenciaPagoConsultaOperationCompleted
            End If
            ' Sends the three identifiers in the same order as the other Consulta operations.
            Me.InvokeAsync("IncidenciaPagoConsulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento}, Me.IncidenciaPagoConsultaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles IncidenciaPagoConsulta completions only.
        ''' </summary>
        Private Sub OnIncidenciaPagoConsultaOperationCompleted(ByVal arg As Object)
            If (Not (Me.IncidenciaPagoConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args wrap the base results. The IncidenciaPago, when present, sits in
                ' Results at index 0.
                RaiseEvent IncidenciaPagoConsultaCompleted(Me, New IncidenciaPagoConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncidenciaPagoDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pIncidenciaPago As IncidenciaPago, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTransaccion As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' This has the same shape as AvisoArriboDocumento: company, user, one nillable
            ' document object, then pTransaccion.
            Dim results() As Object = Me.Invoke("IncidenciaPagoDocumento", New Object() {pNidempresa, pNidUsuario, pIncidenciaPago, pTransaccion})
            ' The reply String is returned without inspection.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IncidenciaPagoDocumentoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pIncidenciaPago As IncidenciaPago, ByVal pTransaccion As String)
            ' pIncidenciaPago is passed by reference to the full overload and not copied here.
            Me.IncidenciaPagoDocumentoAsync(pNidempresa, pNidUsuario, pIncidenciaPago, pTransaccion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IncidenciaPagoDocumentoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pIncidenciaPago As IncidenciaPago, ByVal pTransaccion As String, ByVal userState As Object)
            If (Me.IncidenciaPagoDocumentoOperationCompleted Is Nothing) Then
                Me.IncidenciaPagoDocumentoOperationCompleted = AddressOf Me.OnIncidenciaPagoDocumentoOperationCompleted
            End If
            ' pIncidenciaPago is the third element, between the user element and pTransaccion.
            Me.InvokeAsync("IncidenciaPagoDocumento", New Object() {pNidempresa, pNidUsuario, pIncidenciaPago, pTransaccion}, Me.IncidenciaPagoDocumentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished IncidenciaPagoDocumentoAsync call.
        ''' </summary>
        Private Sub OnIncidenciaPagoDocumentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.IncidenciaPagoDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure reaches handlers only through the Error in these args.
                RaiseEvent IncidenciaPagoDocumentoCompleted(Me, New IncidenciaPagoDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncidenciasConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Incidencias()
            ' The return element is not marked nillable, unlike the String and single-object
            ' returns in this class.
            Dim results() As Object = Me.Invoke("IncidenciasConsulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento})
            ' Each Incidencias item arrives as a separate return element. CType checks only that
            ' the result is an Incidencias array.
            Return CType(results(0),Incidencias())
        End Function
        
        '''<remarks/>
        Public Overloads Sub IncidenciasConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String)
            ' Forwards with userState Nothing.
            Me.IncidenciasConsultaAsync(pNidempresa, pNidUsuario, pNidDocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IncidenciasConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal userState As Object)
            If (Me.IncidenciasConsultaOperationCompleted Is Nothing) Then
                Me.IncidenciasConsultaOperationCompleted = AddressOf Me.OnIncidenciasConsultaOperationCompleted
            End If
            ' Same three identifiers as the other Consulta operations, in the same order.
            Me.InvokeAsync("IncidenciasConsulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento}, Me.IncidenciasConsultaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles IncidenciasConsulta completions only.
        ''' </summary>
        Private Sub OnIncidenciasConsultaOperationCompleted(ByVal arg As Object)
            If (Not (Me.IncidenciasConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array, when present, sits in Results at index 0.
                RaiseEvent IncidenciasConsultaCompleted(Me, New IncidenciasConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Liberacion_Consulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sIDMCIA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sTIPOMANIOBRA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPatente As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPedimento As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Desg_Mcia()
            ' The Desg_Mcia elements returned here have the element type that Liberacion_Solicitud
            ' sends as Mercancia.
            Dim results() As Object = Me.Invoke("Liberacion_Consulta", New Object() {sContrasena, sUsuario, sIDMCIA, sTIPOMANIOBRA, sPatente, sPedimento})
            ' Returns a Desg_Mcia array built from repeated return elements. The same items can be
            ' sent back as Mercancia to Liberacion_Solicitud.
            Return CType(results(0),Desg_Mcia())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Liberacion_ConsultaAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPatente As String, ByVal sPedimento As String)
            ' Six strings and Nothing for userState. sPatente and sPedimento are last.
            Me.Liberacion_ConsultaAsync(sContrasena, sUsuario, sIDMCIA, sTIPOMANIOBRA, sPatente, sPedimento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Liberacion_ConsultaAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPatente As String, ByVal sPedimento As String, ByVal userState As Object)
            If (Me.Liberacion_ConsultaOperationCompleted Is Nothing) Then
                Me.Liberacion_ConsultaOperationCompleted = AddressOf Me.OnLiberacion_ConsultaOperationCompleted
            End If
            ' The argument order matches the first six parameters of Liberacion_Solicitud.
            Me.InvokeAsync("Liberacion_Consulta", New Object() {sContrasena, sUsuario, sIDMCIA, sTIPOMANIOBRA, sPatente, sPedimento}, Me.Liberacion_ConsultaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Liberacion_Consulta completions only.
        ''' </summary>
        Private Sub OnLiberacion_ConsultaOperationCompleted(ByVal arg As Object)
            If (Not (Me.Liberacion_ConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is whatever the caller passed, or Nothing from the shorter overload.
                RaiseEvent Liberacion_ConsultaCompleted(Me, New Liberacion_ConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Liberacion_Folios(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPatente As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sFecha As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Desg_Mcia()
            ' sFecha goes out as text exactly as given. The client does no date parsing or
            ' formatting.
            Dim results() As Object = Me.Invoke("Liberacion_Folios", New Object() {sContrasena, sUsuario, sPatente, sFecha})
            ' Returns the same Desg_Mcia array type as Liberacion_Consulta, but from sPatente and
            ' sFecha instead of merchandise identifiers.
            Return CType(results(0),Desg_Mcia())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Liberacion_FoliosAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sPatente As String, ByVal sFecha As String)
            ' Forwards the four strings with userState Nothing.
            Me.Liberacion_FoliosAsync(sContrasena, sUsuario, sPatente, sFecha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Liberacion_FoliosAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sPatente As String, ByVal sFecha As String, ByVal userState As Object)
            If (Me.Liberacion_FoliosOperationCompleted Is Nothing) Then
                Me.Liberacion_FoliosOperationCompleted = AddressOf Me.OnLiberacion_FoliosOperationCompleted
            End If
            ' sFecha is the last element. Its text is passed on exactly as the caller formatted
            ' it.
            Me.InvokeAsync("Liberacion_Folios", New Object() {sContrasena, sUsuario, sPatente, sFecha}, Me.Liberacion_FoliosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished Liberacion_FoliosAsync call.
        ''' </summary>
        Private Sub OnLiberacion_FoliosOperationCompleted(ByVal arg As Object)
            If (Not (Me.Liberacion_FoliosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the base results unchanged.
                RaiseEvent Liberacion_FoliosCompleted(Me, New Liberacion_FoliosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Liberacion_Solicitud(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sIDMCIA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sTIPOMANIOBRA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPatente As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPedimento As String, <System.Xml.Serialization.XmlElementAttribute("Mercancia")> ByVal Mercancia() As Desg_Mcia) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The first six parameters match Liberacion_Consulta in name and order. Mercancia is
            ' flattened: one Mercancia element per array item, and none at all for Nothing or an
            ' empty array.
            Dim results() As Object = Me.Invoke("Liberacion_Solicitud", New Object() {sContrasena, sUsuario, sIDMCIA, sTIPOMANIOBRA, sPatente, sPedimento, Mercancia})
            ' The reply is a single String for the whole request, however many Mercancia items
            ' were sent.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Liberacion_SolicitudAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPatente As String, ByVal sPedimento As String, ByVal Mercancia() As Desg_Mcia)
            ' Forwards the Mercancia array reference unchanged.
            Me.Liberacion_SolicitudAsync(sContrasena, sUsuario, sIDMCIA, sTIPOMANIOBRA, sPatente, sPedimento, Mercancia, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Liberacion_SolicitudAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPatente As String, ByVal sPedimento As String, ByVal Mercancia() As Desg_Mcia, ByVal userState As Object)
            If (Me.Liberacion_SolicitudOperationCompleted Is Nothing) Then
                Me.Liberacion_SolicitudOperationCompleted = AddressOf Me.OnLiberacion_SolicitudOperationCompleted
            End If
            ' Mercancia is the seventh and last element, after the six strings also used by
            ' Liberacion_Consulta.
            Me.InvokeAsync("Liberacion_Solicitud", New Object() {sContrasena, sUsuario, sIDMCIA, sTIPOMANIOBRA, sPatente, sPedimento, Mercancia}, Me.Liberacion_SolicitudOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Liberacion_Solicitud completions only.
        ''' </summary>
        Private Sub OnLiberacion_SolicitudOperationCompleted(ByVal arg As Object)
            If (Not (Me.Liberacion_SolicitudCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' When a Mercancia batch fails, the exception is in Error and no result is
                ' available.
                RaiseEvent Liberacion_SolicitudCompleted(Me, New Liberacion_SolicitudCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificacionAlaProgramacionConsulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ModProgramacion
            ' The ModProgramacion returned here has the type that
            ' ModificacionAlaProgramacionDocumento takes.
            Dim results() As Object = Me.Invoke("ModificacionAlaProgramacionConsulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento})
            ' A nil reply gives Nothing. Passing that on to ModificacionAlaProgramacionDocumento
            ' sends a nil pModProgramacion.
            Return CType(results(0),ModProgramacion)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificacionAlaProgramacionConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String)
            ' Forwards with userState Nothing.
            Me.ModificacionAlaProgramacionConsultaAsync(pNidempresa, pNidUsuario, pNidDocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificacionAlaProgramacionConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal userState As Object)
            If (Me.ModificacionAlaProgramacionConsultaOperationCompleted Is Nothing) Then
                Me.ModificacionAlaProgramacionConsultaOperationCompleted = AddressOf Me.OnModificacionAlaProgramacionConsultaOperationCompleted
            End If
            ' Sends the three identifiers in the shared Consulta order.
            Me.InvokeAsync("ModificacionAlaProgramacionConsulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento}, Me.ModificacionAlaProgramacionConsultaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles ModificacionAlaProgramacionConsulta completions only.
        ''' </summary>
        Private Sub OnModificacionAlaProgramacionConsultaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModificacionAlaProgramacionConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The ModProgramacion, when present, sits in Results at index 0.
                RaiseEvent ModificacionAlaProgramacionConsultaCompleted(Me, New ModificacionAlaProgramacionConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ModificacionAlaProgramacionDocumento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pModProgramacion As ModProgramacion, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTransaccion As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' This has the same shape as the other Documento operations: company, user, one
            ' nillable object, then pTransaccion.
            Dim results() As Object = Me.Invoke("ModificacionAlaProgramacionDocumento", New Object() {pNidempresa, pNidUsuario, pModProgramacion, pTransaccion})
            ' The reply String is returned as is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ModificacionAlaProgramacionDocumentoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pModProgramacion As ModProgramacion, ByVal pTransaccion As String)
            ' pModProgramacion is forwarded by reference.
            Me.ModificacionAlaProgramacionDocumentoAsync(pNidempresa, pNidUsuario, pModProgramacion, pTransaccion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ModificacionAlaProgramacionDocumentoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pModProgramacion As ModProgramacion, ByVal pTransaccion As String, ByVal userState As Object)
            If (Me.ModificacionAlaProgramacionDocumentoOperationCompleted Is Nothing) Then
                Me.ModificacionAlaProgramacionDocumentoOperationCompleted = AddressOf Me.OnModificacionAlaProgramacionDocumentoOperationCompleted
            End If
            ' pModProgramacion is the third element, between the user element and pTransaccion.
            Me.InvokeAsync("ModificacionAlaProgramacionDocumento", New Object() {pNidempresa, pNidUsuario, pModProgramacion, pTransaccion}, Me.ModificacionAlaProgramacionDocumentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished ModificacionAlaProgramacionDocumentoAsync call.
        ''' </summary>
        Private Sub OnModificacionAlaProgramacionDocumentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ModificacionAlaProgramacionDocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args pass Cancelled through, so a handler can tell a cancelled call from a
                ' failed one.
                RaiseEvent ModificacionAlaProgramacionDocumentoCompleted(Me, New ModificacionAlaProgramacionDocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneAnexos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pValidaUsuario As ValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String) As <System.Xml.Serialization.XmlElementAttribute("return", DataType:="base64Binary", IsNullable:=true)> Byte()
            ' The return is declared base64Binary and nillable, so the bytes are decoded from
            ' text. A nil element yields Nothing rather than an empty array.
            Dim results() As Object = Me.Invoke("ObtieneAnexos", New Object() {pValidaUsuario, pNidDocumento})
            ' base64 text decodes at three bytes for every four characters. A reply of 8
            ' characters becomes 6 bytes, or fewer if it ends in padding.
            Return CType(results(0),Byte())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneAnexosAsync(ByVal pValidaUsuario As ValidaUsuario, ByVal pNidDocumento As String)
            ' Forwards the ValidaUsuario reference with userState Nothing.
            Me.ObtieneAnexosAsync(pValidaUsuario, pNidDocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneAnexosAsync(ByVal pValidaUsuario As ValidaUsuario, ByVal pNidDocumento As String, ByVal userState As Object)
            If (Me.ObtieneAnexosOperationCompleted Is Nothing) Then
                Me.ObtieneAnexosOperationCompleted = AddressOf Me.OnObtieneAnexosOperationCompleted
            End If
            ' pValidaUsuario goes first and pNidDocumento second. Their element names differ from
            ' ObtieneDocumentos, which uses pUsuario.
            Me.InvokeAsync("ObtieneAnexos", New Object() {pValidaUsuario, pNidDocumento}, Me.ObtieneAnexosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles ObtieneAnexos completions only.
        ''' </summary>
        Private Sub OnObtieneAnexosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneAnexosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Byte data in the reply is decoded before this runs. The args hold the finished
                ' array, not base64 text.
                RaiseEvent ObtieneAnexosCompleted(Me, New ObtieneAnexosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneDocumentos(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pUsuario As ValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pFiltro As DatosFiltro) As <System.Xml.Serialization.XmlElementAttribute("return")> Documentos()
            ' This takes a ValidaUsuario object instead of separate user and password strings.
            ' ValidaUsuarios returns that same type.
            Dim results() As Object = Me.Invoke("ObtieneDocumentos", New Object() {pUsuario, pFiltro})
            ' Each Documentos item arrives as a separate return element.
            Return CType(results(0),Documentos())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneDocumentosAsync(ByVal pUsuario As ValidaUsuario, ByVal pFiltro As DatosFiltro)
            ' Forwards pUsuario and pFiltro unchanged.
            Me.ObtieneDocumentosAsync(pUsuario, pFiltro, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneDocumentosAsync(ByVal pUsuario As ValidaUsuario, ByVal pFiltro As DatosFiltro, ByVal userState As Object)
            If (Me.ObtieneDocumentosOperationCompleted Is Nothing) Then
                Me.ObtieneDocumentosOperationCompleted = AddressOf Me.OnObtieneDocumentosOperationCompleted
            End If
            ' pUsuario and pFiltro are both nillable objects. A Nothing filter goes out as a nil
            ' element, not as an absent one.
            Me.InvokeAsync("ObtieneDocumentos", New Object() {pUsuario, pFiltro}, Me.ObtieneDocumentosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles ObtieneDocumentos completions only.
        ''' </summary>
        Private Sub OnObtieneDocumentosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneDocumentosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Documentos array, when present, sits in Results at index 0.
                RaiseEvent ObtieneDocumentosCompleted(Me, New ObtieneDocumentosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneEstadoDeCuenta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pUsuario As ValidaUsuario, <System.Xml.Serialization.XmlElementAttribute("pMercancia")> ByVal pMercancia() As Mercancia, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTipoDeServicio As String) As <System.Xml.Serialization.XmlElementAttribute("return")> EstadoDeCuenta()
            ' pMercancia is flattened under the element name pMercancia. Its element type,
            ' Mercancia, is what ObtieneMercancia returns.
            Dim results() As Object = Me.Invoke("ObtieneEstadoDeCuenta", New Object() {pUsuario, pMercancia, pTipoDeServicio})
            ' Each EstadoDeCuenta item arrives as a separate return element.
            Return CType(results(0),EstadoDeCuenta())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneEstadoDeCuentaAsync(ByVal pUsuario As ValidaUsuario, ByVal pMercancia() As Mercancia, ByVal pTipoDeServicio As String)
            ' Forwards the pMercancia array reference unchanged.
            Me.ObtieneEstadoDeCuentaAsync(pUsuario, pMercancia, pTipoDeServicio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneEstadoDeCuentaAsync(ByVal pUsuario As ValidaUsuario, ByVal pMercancia() As Mercancia, ByVal pTipoDeServicio As String, ByVal userState As Object)
            If (Me.ObtieneEstadoDeCuentaOperationCompleted Is Nothing) Then
                Me.ObtieneEstadoDeCuentaOperationCompleted = AddressOf Me.OnObtieneEstadoDeCuentaOperationCompleted
            End If
            ' pMercancia sits between pUsuario and pTipoDeServicio. As repeated pMercancia
            ' elements, its items appear between those two elements on the wire.
            Me.InvokeAsync("ObtieneEstadoDeCuenta", New Object() {pUsuario, pMercancia, pTipoDeServicio}, Me.ObtieneEstadoDeCuentaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished ObtieneEstadoDeCuentaAsync call.
        ''' </summary>
        Private Sub OnObtieneEstadoDeCuentaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneEstadoDeCuentaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the raw results, errors included.
                RaiseEvent ObtieneEstadoDeCuentaCompleted(Me, New ObtieneEstadoDeCuentaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtieneMercancia(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pUsuario As ValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pFiltro As MercanciaFiltro) As <System.Xml.Serialization.XmlElementAttribute("return")> Mercancia()
            ' pUsuario and pFiltro are both nillable, so Nothing is sent as a nil element rather
            ' than left out.
            Dim results() As Object = Me.Invoke("ObtieneMercancia", New Object() {pUsuario, pFiltro})
            ' The Mercancia array returned here can be passed as pMercancia to
            ' ObtieneEstadoDeCuenta.
            Return CType(results(0),Mercancia())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ObtieneMercanciaAsync(ByVal pUsuario As ValidaUsuario, ByVal pFiltro As MercanciaFiltro)
            ' Forwards with userState Nothing.
            Me.ObtieneMercanciaAsync(pUsuario, pFiltro, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ObtieneMercanciaAsync(ByVal pUsuario As ValidaUsuario, ByVal pFiltro As MercanciaFiltro, ByVal userState As Object)
            If (Me.ObtieneMercanciaOperationCompleted Is Nothing) Then
                Me.ObtieneMercanciaOperationCompleted = AddressOf Me.OnObtieneMercanciaOperationCompleted
            End If
            ' pUsuario comes first, then pFiltro, the same layout as ObtieneDocumentos but with a
            ' MercanciaFiltro.
            Me.InvokeAsync("ObtieneMercancia", New Object() {pUsuario, pFiltro}, Me.ObtieneMercanciaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles ObtieneMercancia completions only.
        ''' </summary>
        Private Sub OnObtieneMercanciaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ObtieneMercanciaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Mercancia array, when present, sits in Results at index 0.
                RaiseEvent ObtieneMercanciaCompleted(Me, New ObtieneMercanciaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Pago_Muellajes(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sViaje As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sIDMCIA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sTIPOMANIOBRA As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Desg_Mcia()
            ' See Consulta_Pago_Muellajes: same arguments and the same return type, but a
            ' different operation name.
            Dim results() As Object = Me.Invoke("Pago_Muellajes", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA})
            ' Returns a Desg_Mcia array from repeated return elements, the same as
            ' Consulta_Pago_Muellajes.
            Return CType(results(0),Desg_Mcia())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Pago_MuellajesAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String)
            ' Forwards five strings with userState Nothing.
            Me.Pago_MuellajesAsync(sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Pago_MuellajesAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal userState As Object)
            If (Me.Pago_MuellajesOperationCompleted Is Nothing) Then
                Me.Pago_MuellajesOperationCompleted = AddressOf Me.OnPago_MuellajesOperationCompleted
            End If
            ' The name string is all that separates this request from Consulta_Pago_Muellajes.
            ' Editing it to match the other name would silently run the other operation.
            Me.InvokeAsync("Pago_Muellajes", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA}, Me.Pago_MuellajesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Pago_Muellajes completions only.
        ''' </summary>
        Private Sub OnPago_MuellajesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Pago_MuellajesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args are built from the base results unchanged.
                RaiseEvent Pago_MuellajesCompleted(Me, New Pago_MuellajesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SamM3Consulta(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidDocumento As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> SamM3
            ' The SamM3 returned here has the type that SamM3Documento takes as pSamM3.
            Dim results() As Object = Me.Invoke("SamM3Consulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento})
            ' A nil reply gives Nothing, which would go on as a nil pSamM3 if passed to
            ' SamM3Documento.
            Return CType(results(0),SamM3)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SamM3ConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String)
            ' Forwards with userState Nothing.
            Me.SamM3ConsultaAsync(pNidempresa, pNidUsuario, pNidDocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SamM3ConsultaAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pNidDocumento As String, ByVal userState As Object)
            If (Me.SamM3ConsultaOperationCompleted Is Nothing) Then
                Me.SamM3ConsultaOperationCompleted = AddressOf Me.OnSamM3ConsultaOperationCompleted
            End If
            ' Sends the three identifiers in the shared Consulta order.
            Me.InvokeAsync("SamM3Consulta", New Object() {pNidempresa, pNidUsuario, pNidDocumento}, Me.SamM3ConsultaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SamM3Consulta completions only.
        ''' </summary>
        Private Sub OnSamM3ConsultaOperationCompleted(ByVal arg As Object)
            If (Not (Me.SamM3ConsultaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The SamM3 object, when present, sits in Results at index 0.
                RaiseEvent SamM3ConsultaCompleted(Me, New SamM3ConsultaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SamM3Documento(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pSamM3 As SamM3, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTransaccion As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' This has the same shape as the other Documento operations.
            Dim results() As Object = Me.Invoke("SamM3Documento", New Object() {pNidempresa, pNidUsuario, pSamM3, pTransaccion})
            ' The reply String is returned as is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SamM3DocumentoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pSamM3 As SamM3, ByVal pTransaccion As String)
            ' pSamM3 is forwarded by reference.
            Me.SamM3DocumentoAsync(pNidempresa, pNidUsuario, pSamM3, pTransaccion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SamM3DocumentoAsync(ByVal pNidempresa As String, ByVal pNidUsuario As String, ByVal pSamM3 As SamM3, ByVal pTransaccion As String, ByVal userState As Object)
            If (Me.SamM3DocumentoOperationCompleted Is Nothing) Then
                Me.SamM3DocumentoOperationCompleted = AddressOf Me.OnSamM3DocumentoOperationCompleted
            End If
            ' pSamM3 is the third element, between the user element and pTransaccion.
            Me.InvokeAsync("SamM3Documento", New Object() {pNidempresa, pNidUsuario, pSamM3, pTransaccion}, Me.SamM3DocumentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once for each finished SamM3DocumentoAsync call.
        ''' </summary>
        Private Sub OnSamM3DocumentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.SamM3DocumentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call reports its exception through Error in these args.
                RaiseEvent SamM3DocumentoCompleted(Me, New SamM3DocumentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sel_Env_Pago_Almacenaje(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal VID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal ID_MCIA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PUERTO As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PTDA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal TIPOMANIOBRA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal PATENTE As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' Parameter names such as VID, ID_MCIA and PATENTE become element names exactly as
            ' written. XML names are case-sensitive, so changing their case changes the request.
            Dim results() As Object = Me.Invoke("Sel_Env_Pago_Almacenaje", New Object() {sContrasena, sUsuario, VID, ID_MCIA, PUERTO, PTDA, TIPOMANIOBRA, PATENTE})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Sel_Env_Pago_AlmacenajeAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal VID As String, ByVal ID_MCIA As String, ByVal PUERTO As String, ByVal PTDA As String, ByVal TIPOMANIOBRA As String, ByVal PATENTE As String)
            ' Forwards all eight strings with userState Nothing.
            Me.Sel_Env_Pago_AlmacenajeAsync(sContrasena, sUsuario, VID, ID_MCIA, PUERTO, PTDA, TIPOMANIOBRA, PATENTE, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Sel_Env_Pago_AlmacenajeAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal VID As String, ByVal ID_MCIA As String, ByVal PUERTO As String, ByVal PTDA As String, ByVal TIPOMANIOBRA As String, ByVal PATENTE As String, ByVal userState As Object)
            If (Me.Sel_Env_Pago_AlmacenajeOperationCompleted Is Nothing) Then
                Me.Sel_Env_Pago_AlmacenajeOperationCompleted = AddressOf Me.OnSel_Env_Pago_AlmacenajeOperationCompleted
            End If
            ' Eight strings follow in this order: credentials, then VID, ID_MCIA, PUERTO, PTDA,
            ' TIPOMANIOBRA and PATENTE. All are String, so a slip in position still compiles.
            Me.InvokeAsync("Sel_Env_Pago_Almacenaje", New Object() {sContrasena, sUsuario, VID, ID_MCIA, PUERTO, PTDA, TIPOMANIOBRA, PATENTE}, Me.Sel_Env_Pago_AlmacenajeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Sel_Env_Pago_Almacenaje completions only.
        ''' </summary>
        Private Sub OnSel_Env_Pago_AlmacenajeOperationCompleted(ByVal arg As Object)
            If (Not (Me.Sel_Env_Pago_AlmacenajeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the base results unchanged.
                RaiseEvent Sel_Env_Pago_AlmacenajeCompleted(Me, New Sel_Env_Pago_AlmacenajeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sel_Facturas_Almacenaje(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sViaje As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sIDMCIA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sTIPOMANIOBRA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPUERTO As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPTDA As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Sel_Facturas_Alm()
            ' This takes sPTDA as a seventh argument. Tot_Facturas_Almacenaje returns the same
            ' Sel_Facturas_Alm() type without it.
            Dim results() As Object = Me.Invoke("Sel_Facturas_Almacenaje", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO, sPTDA})
            ' Each Sel_Facturas_Alm item arrives as a separate return element.
            Return CType(results(0),Sel_Facturas_Alm())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Sel_Facturas_AlmacenajeAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPUERTO As String, ByVal sPTDA As String)
            ' Forwards the seven strings with userState Nothing.
            Me.Sel_Facturas_AlmacenajeAsync(sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO, sPTDA, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Sel_Facturas_AlmacenajeAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPUERTO As String, ByVal sPTDA As String, ByVal userState As Object)
            If (Me.Sel_Facturas_AlmacenajeOperationCompleted Is Nothing) Then
                Me.Sel_Facturas_AlmacenajeOperationCompleted = AddressOf Me.OnSel_Facturas_AlmacenajeOperationCompleted
            End If
            ' sPTDA is the seventh element. Dropping it gives the argument list of
            ' Tot_Facturas_Almacenaje.
            Me.InvokeAsync("Sel_Facturas_Almacenaje", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO, sPTDA}, Me.Sel_Facturas_AlmacenajeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Sel_Facturas_Almacenaje completions only.
        ''' </summary>
        Private Sub OnSel_Facturas_AlmacenajeOperationCompleted(ByVal arg As Object)
            If (Not (Me.Sel_Facturas_AlmacenajeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The array, when present, sits in Results at index 0.
                RaiseEvent Sel_Facturas_AlmacenajeCompleted(Me, New Sel_Facturas_AlmacenajeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Sel_Pago_Almacenaje(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sViaje As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sIDMCIA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sTIPOMANIOBRA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPUERTO As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Sel_Muellaje()
            ' The return type here is Sel_Muellaje(), not the Sel_Facturas_Alm() returned by the
            ' two Facturas operations.
            Dim results() As Object = Me.Invoke("Sel_Pago_Almacenaje", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO})
            ' Each Sel_Muellaje item arrives as a separate return element.
            Return CType(results(0),Sel_Muellaje())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Sel_Pago_AlmacenajeAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPUERTO As String)
            ' Forwards six strings with userState Nothing.
            Me.Sel_Pago_AlmacenajeAsync(sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Sel_Pago_AlmacenajeAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPUERTO As String, ByVal userState As Object)
            If (Me.Sel_Pago_AlmacenajeOperationCompleted Is Nothing) Then
                Me.Sel_Pago_AlmacenajeOperationCompleted = AddressOf Me.OnSel_Pago_AlmacenajeOperationCompleted
            End If
            ' The six strings match Tot_Facturas_Almacenaje in name and order, but this operation
            ' returns Sel_Muellaje items instead.
            Me.InvokeAsync("Sel_Pago_Almacenaje", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO}, Me.Sel_Pago_AlmacenajeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Sel_Pago_Almacenaje completions only.
        ''' </summary>
        Private Sub OnSel_Pago_AlmacenajeOperationCompleted(ByVal arg As Object)
            If (Not (Me.Sel_Pago_AlmacenajeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args are built from the base results unchanged.
                RaiseEvent Sel_Pago_AlmacenajeCompleted(Me, New Sel_Pago_AlmacenajeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolEntrada_Folio(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' This takes only the credentials. Its String result is Nothing when the response
            ' element is nil.
            Dim results() As Object = Me.Invoke("SolEntrada_Folio", New Object() {sContrasena, sUsuario})
            ' Returns Nothing for a nil reply. The String is not parsed here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_FolioAsync(ByVal sContrasena As String, ByVal sUsuario As String)
            ' Forwards both credentials with userState Nothing.
            Me.SolEntrada_FolioAsync(sContrasena, sUsuario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_FolioAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal userState As Object)
            If (Me.SolEntrada_FolioOperationCompleted Is Nothing) Then
                Me.SolEntrada_FolioOperationCompleted = AddressOf Me.OnSolEntrada_FolioOperationCompleted
            End If
            ' Only the two credential elements are sent, sContrasena before sUsuario.
            Me.InvokeAsync("SolEntrada_Folio", New Object() {sContrasena, sUsuario}, Me.SolEntrada_FolioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolEntrada_Folio completions only.
        ''' </summary>
        Private Sub OnSolEntrada_FolioOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolEntrada_FolioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result, when present, sits in Results at index 0.
                RaiseEvent SolEntrada_FolioCompleted(Me, New SolEntrada_FolioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolEntrada_FoliosTramitados(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPatente As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sFecha As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sFechaFin As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sEstado As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Encabezado_Solicitud_Entrada()
            ' sFecha, sFechaFin and sEstado are passed as text with no checking. Each returned
            ' Encabezado_Solicitud_Entrada has the type that the Detalle, MoniRegistroVin and
            ' RegistroVin operations take as sEncabezado.
            Dim results() As Object = Me.Invoke("SolEntrada_FoliosTramitados", New Object() {sContrasena, sUsuario, sPatente, sFecha, sFechaFin, sEstado})
            ' Each Encabezado_Solicitud_Entrada arrives as a separate return element.
            Return CType(results(0),Encabezado_Solicitud_Entrada())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_FoliosTramitadosAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sPatente As String, ByVal sFecha As String, ByVal sFechaFin As String, ByVal sEstado As String)
            ' Forwards six strings with userState Nothing.
            Me.SolEntrada_FoliosTramitadosAsync(sContrasena, sUsuario, sPatente, sFecha, sFechaFin, sEstado, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_FoliosTramitadosAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sPatente As String, ByVal sFecha As String, ByVal sFechaFin As String, ByVal sEstado As String, ByVal userState As Object)
            If (Me.SolEntrada_FoliosTramitadosOperationCompleted Is Nothing) Then
                Me.SolEntrada_FoliosTramitadosOperationCompleted = AddressOf Me.OnSolEntrada_FoliosTramitadosOperationCompleted
            End If
            ' sFecha comes before sFechaFin. If the two are swapped, they are sent under each
            ' other's element names.
            Me.InvokeAsync("SolEntrada_FoliosTramitados", New Object() {sContrasena, sUsuario, sPatente, sFecha, sFechaFin, sEstado}, Me.SolEntrada_FoliosTramitadosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolEntrada_FoliosTramitados completions only.
        ''' </summary>
        Private Sub OnSolEntrada_FoliosTramitadosOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolEntrada_FoliosTramitadosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Encabezado array, when present, sits in Results at index 0.
                RaiseEvent SolEntrada_FoliosTramitadosCompleted(Me, New SolEntrada_FoliosTramitadosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolEntrada_FoliosTramitadosDetalle(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sEncabezado As Encabezado_Solicitud_Entrada) As <System.Xml.Serialization.XmlElementAttribute("return")> Detalle_Solicitud_Entrada()
            ' The Detalle_Solicitud_Entrada elements returned here have the type that
            ' SolEntrada_RegistroVin takes singly and SolEntrada_Solicitud takes as an array.
            Dim results() As Object = Me.Invoke("SolEntrada_FoliosTramitadosDetalle", New Object() {sContrasena, sUsuario, sEncabezado})
            ' Each Detalle_Solicitud_Entrada arrives as a separate return element.
            Return CType(results(0),Detalle_Solicitud_Entrada())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_FoliosTramitadosDetalleAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada)
            ' Forwards the sEncabezado reference unchanged.
            Me.SolEntrada_FoliosTramitadosDetalleAsync(sContrasena, sUsuario, sEncabezado, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_FoliosTramitadosDetalleAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada, ByVal userState As Object)
            If (Me.SolEntrada_FoliosTramitadosDetalleOperationCompleted Is Nothing) Then
                Me.SolEntrada_FoliosTramitadosDetalleOperationCompleted = AddressOf Me.OnSolEntrada_FoliosTramitadosDetalleOperationCompleted
            End If
            ' sEncabezado goes out as one nillable element after the credentials.
            Me.InvokeAsync("SolEntrada_FoliosTramitadosDetalle", New Object() {sContrasena, sUsuario, sEncabezado}, Me.SolEntrada_FoliosTramitadosDetalleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolEntrada_FoliosTramitadosDetalle completions only.
        ''' </summary>
        Private Sub OnSolEntrada_FoliosTramitadosDetalleOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolEntrada_FoliosTramitadosDetalleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Detalle array, when present, sits in Results at index 0.
                RaiseEvent SolEntrada_FoliosTramitadosDetalleCompleted(Me, New SolEntrada_FoliosTramitadosDetalleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolEntrada_MoniRegistroVin(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sEncabezado As Encabezado_Solicitud_Entrada) As <System.Xml.Serialization.XmlElementAttribute("return")> Registro_Vins()
            ' The Registro_Vins elements returned here have the type that SolEntrada_RegistroVin
            ' and SolSalida_RegistroVin take as sRegistro.
            Dim results() As Object = Me.Invoke("SolEntrada_MoniRegistroVin", New Object() {sContrasena, sUsuario, sEncabezado})
            ' Each Registro_Vins item arrives as a separate return element.
            Return CType(results(0),Registro_Vins())
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_MoniRegistroVinAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada)
            ' Forwards with userState Nothing.
            Me.SolEntrada_MoniRegistroVinAsync(sContrasena, sUsuario, sEncabezado, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_MoniRegistroVinAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada, ByVal userState As Object)
            If (Me.SolEntrada_MoniRegistroVinOperationCompleted Is Nothing) Then
                Me.SolEntrada_MoniRegistroVinOperationCompleted = AddressOf Me.OnSolEntrada_MoniRegistroVinOperationCompleted
            End If
            ' The arguments match SolEntrada_FoliosTramitadosDetalle exactly. Only the operation
            ' name chooses which result type comes back.
            Me.InvokeAsync("SolEntrada_MoniRegistroVin", New Object() {sContrasena, sUsuario, sEncabezado}, Me.SolEntrada_MoniRegistroVinOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolEntrada_MoniRegistroVin completions only.
        ''' </summary>
        Private Sub OnSolEntrada_MoniRegistroVinOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolEntrada_MoniRegistroVinCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Registro_Vins array, when present, sits in Results at index 0.
                RaiseEvent SolEntrada_MoniRegistroVinCompleted(Me, New SolEntrada_MoniRegistroVinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolEntrada_RegistroVin(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sEncabezado As Encabezado_Solicitud_Entrada, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sRegistro As Registro_Vins, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sDetalle As Detalle_Solicitud_Entrada) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' sRegistro and sDetalle are single nillable objects here, not arrays. Each call
            ' carries at most one of each.
            Dim results() As Object = Me.Invoke("SolEntrada_RegistroVin", New Object() {sContrasena, sUsuario, sEncabezado, sRegistro, sDetalle})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_RegistroVinAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada, ByVal sRegistro As Registro_Vins, ByVal sDetalle As Detalle_Solicitud_Entrada)
            ' Forwards three object references unchanged.
            Me.SolEntrada_RegistroVinAsync(sContrasena, sUsuario, sEncabezado, sRegistro, sDetalle, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_RegistroVinAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada, ByVal sRegistro As Registro_Vins, ByVal sDetalle As Detalle_Solicitud_Entrada, ByVal userState As Object)
            If (Me.SolEntrada_RegistroVinOperationCompleted Is Nothing) Then
                Me.SolEntrada_RegistroVinOperationCompleted = AddressOf Me.OnSolEntrada_RegistroVinOperationCompleted
            End If
            ' Five elements follow in order: credentials, sEncabezado, sRegistro, sDetalle. Each
            ' object may be Nothing and is then sent as nil.
            Me.InvokeAsync("SolEntrada_RegistroVin", New Object() {sContrasena, sUsuario, sEncabezado, sRegistro, sDetalle}, Me.SolEntrada_RegistroVinOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolEntrada_RegistroVin completions only.
        ''' </summary>
        Private Sub OnSolEntrada_RegistroVinOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolEntrada_RegistroVinCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the base results unchanged.
                RaiseEvent SolEntrada_RegistroVinCompleted(Me, New SolEntrada_RegistroVinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolEntrada_RegistroVinLimpiar(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pFolio As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTipoManiobra As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' This takes no credentials. It sends pFolio before pTipoManiobra, the reverse of
            ' SolEntrada_ValidaFolio. Both are String.
            Dim results() As Object = Me.Invoke("SolEntrada_RegistroVinLimpiar", New Object() {pFolio, pTipoManiobra})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_RegistroVinLimpiarAsync(ByVal pFolio As String, ByVal pTipoManiobra As String)
            ' Forwards pFolio and pTipoManiobra with userState Nothing.
            Me.SolEntrada_RegistroVinLimpiarAsync(pFolio, pTipoManiobra, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_RegistroVinLimpiarAsync(ByVal pFolio As String, ByVal pTipoManiobra As String, ByVal userState As Object)
            If (Me.SolEntrada_RegistroVinLimpiarOperationCompleted Is Nothing) Then
                Me.SolEntrada_RegistroVinLimpiarOperationCompleted = AddressOf Me.OnSolEntrada_RegistroVinLimpiarOperationCompleted
            End If
            ' Only two elements are sent and no credentials. pFolio comes first.
            Me.InvokeAsync("SolEntrada_RegistroVinLimpiar", New Object() {pFolio, pTipoManiobra}, Me.SolEntrada_RegistroVinLimpiarOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolEntrada_RegistroVinLimpiar completions only.
        ''' </summary>
        Private Sub OnSolEntrada_RegistroVinLimpiarOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolEntrada_RegistroVinLimpiarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result, when present, sits in Results at index 0.
                RaiseEvent SolEntrada_RegistroVinLimpiarCompleted(Me, New SolEntrada_RegistroVinLimpiarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolEntrada_Solicitud(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sEncabezado As Encabezado_Solicitud_Entrada, <System.Xml.Serialization.XmlElementAttribute("sDetalle")> ByVal sDetalle() As Detalle_Solicitud_Entrada) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' sDetalle is flattened: one sDetalle element per item, and none for Nothing or an
            ' empty array.
            Dim results() As Object = Me.Invoke("SolEntrada_Solicitud", New Object() {sContrasena, sUsuario, sEncabezado, sDetalle})
            ' One reply String covers the header and all sDetalle items.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_SolicitudAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada, ByVal sDetalle() As Detalle_Solicitud_Entrada)
            ' Forwards the sDetalle array reference unchanged.
            Me.SolEntrada_SolicitudAsync(sContrasena, sUsuario, sEncabezado, sDetalle, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_SolicitudAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada, ByVal sDetalle() As Detalle_Solicitud_Entrada, ByVal userState As Object)
            If (Me.SolEntrada_SolicitudOperationCompleted Is Nothing) Then
                Me.SolEntrada_SolicitudOperationCompleted = AddressOf Me.OnSolEntrada_SolicitudOperationCompleted
            End If
            ' sEncabezado comes before the repeated sDetalle elements, matching the parameter
            ' order.
            Me.InvokeAsync("SolEntrada_Solicitud", New Object() {sContrasena, sUsuario, sEncabezado, sDetalle}, Me.SolEntrada_SolicitudOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolEntrada_Solicitud completions only.
        ''' </summary>
        Private Sub OnSolEntrada_SolicitudOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolEntrada_SolicitudCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error pass through unchanged for the handler to check.
                RaiseEvent SolEntrada_SolicitudCompleted(Me, New SolEntrada_SolicitudCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolEntrada_ValidaFolio(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pTipo_Maniobra As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pFolio As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' pTipo_Maniobra comes before pFolio here, the reverse of
            ' SolEntrada_RegistroVinLimpiar. The element is also named pTipo_Maniobra, not
            ' pTipoManiobra.
            Dim results() As Object = Me.Invoke("SolEntrada_ValidaFolio", New Object() {pTipo_Maniobra, pFolio})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_ValidaFolioAsync(ByVal pTipo_Maniobra As String, ByVal pFolio As String)
            ' Forwards pTipo_Maniobra and pFolio with userState Nothing.
            Me.SolEntrada_ValidaFolioAsync(pTipo_Maniobra, pFolio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolEntrada_ValidaFolioAsync(ByVal pTipo_Maniobra As String, ByVal pFolio As String, ByVal userState As Object)
            If (Me.SolEntrada_ValidaFolioOperationCompleted Is Nothing) Then
                Me.SolEntrada_ValidaFolioOperationCompleted = AddressOf Me.OnSolEntrada_ValidaFolioOperationCompleted
            End If
            ' pTipo_Maniobra is the first element and pFolio the second.
            Me.InvokeAsync("SolEntrada_ValidaFolio", New Object() {pTipo_Maniobra, pFolio}, Me.SolEntrada_ValidaFolioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolEntrada_ValidaFolio completions only.
        ''' </summary>
        Private Sub OnSolEntrada_ValidaFolioOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolEntrada_ValidaFolioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result, when present, sits in Results at index 0.
                RaiseEvent SolEntrada_ValidaFolioCompleted(Me, New SolEntrada_ValidaFolioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolRectificar_RegistroVin(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sEncabezado As Encabezado_Solicitud_Entrada, <System.Xml.Serialization.XmlElementAttribute("sDetalle")> ByVal sDetalle() As Detalle_Solicitud_Entrada) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The signature matches SolEntrada_Solicitud exactly. Only the operation name decides
            ' which one the service runs.
            Dim results() As Object = Me.Invoke("SolRectificar_RegistroVin", New Object() {sContrasena, sUsuario, sEncabezado, sDetalle})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolRectificar_RegistroVinAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada, ByVal sDetalle() As Detalle_Solicitud_Entrada)
            ' Forwards with userState Nothing.
            Me.SolRectificar_RegistroVinAsync(sContrasena, sUsuario, sEncabezado, sDetalle, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolRectificar_RegistroVinAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sEncabezado As Encabezado_Solicitud_Entrada, ByVal sDetalle() As Detalle_Solicitud_Entrada, ByVal userState As Object)
            If (Me.SolRectificar_RegistroVinOperationCompleted Is Nothing) Then
                Me.SolRectificar_RegistroVinOperationCompleted = AddressOf Me.OnSolRectificar_RegistroVinOperationCompleted
            End If
            ' The name string is the only difference on the wire from SolEntrada_Solicitud.
            ' Changing it changes which operation the service runs.
            Me.InvokeAsync("SolRectificar_RegistroVin", New Object() {sContrasena, sUsuario, sEncabezado, sDetalle}, Me.SolRectificar_RegistroVinOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolRectificar_RegistroVin completions only. SolEntrada_Solicitud completions
        ''' never reach it.
        ''' </summary>
        Private Sub OnSolRectificar_RegistroVinOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolRectificar_RegistroVinCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the base results unchanged.
                RaiseEvent SolRectificar_RegistroVinCompleted(Me, New SolRectificar_RegistroVinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SolSalida_RegistroVin(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sRegistro As Registro_Vins, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pFechaSalida As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' pFechaSalida goes out as text exactly as given.
            Dim results() As Object = Me.Invoke("SolSalida_RegistroVin", New Object() {sContrasena, sUsuario, sRegistro, pFechaSalida})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SolSalida_RegistroVinAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sRegistro As Registro_Vins, ByVal pFechaSalida As String)
            ' Forwards the sRegistro reference with userState Nothing.
            Me.SolSalida_RegistroVinAsync(sContrasena, sUsuario, sRegistro, pFechaSalida, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SolSalida_RegistroVinAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sRegistro As Registro_Vins, ByVal pFechaSalida As String, ByVal userState As Object)
            If (Me.SolSalida_RegistroVinOperationCompleted Is Nothing) Then
                Me.SolSalida_RegistroVinOperationCompleted = AddressOf Me.OnSolSalida_RegistroVinOperationCompleted
            End If
            ' sRegistro is one nillable element, then pFechaSalida. The mixed s and p prefixes are
            ' also the element names.
            Me.InvokeAsync("SolSalida_RegistroVin", New Object() {sContrasena, sUsuario, sRegistro, pFechaSalida}, Me.SolSalida_RegistroVinOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles SolSalida_RegistroVin completions only.
        ''' </summary>
        Private Sub OnSolSalida_RegistroVinOperationCompleted(ByVal arg As Object)
            If (Not (Me.SolSalida_RegistroVinCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result, when present, sits in Results at index 0.
                RaiseEvent SolSalida_RegistroVinCompleted(Me, New SolSalida_RegistroVinCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Tot_Facturas_Almacenaje(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sViaje As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sIDMCIA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sTIPOMANIOBRA As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPUERTO As String) As <System.Xml.Serialization.XmlElementAttribute("return")> Sel_Facturas_Alm()
            ' This takes the same arguments as Sel_Facturas_Almacenaje minus sPTDA, and returns
            ' the same element type.
            Dim results() As Object = Me.Invoke("Tot_Facturas_Almacenaje", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO})
            ' Each Sel_Facturas_Alm item arrives as a separate return element, the same element
            ' type as Sel_Facturas_Almacenaje returns.
            Return CType(results(0),Sel_Facturas_Alm())
        End Function
        
        '''<remarks/>
        Public Overloads Sub Tot_Facturas_AlmacenajeAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPUERTO As String)
            ' Forwards six strings with userState Nothing.
            Me.Tot_Facturas_AlmacenajeAsync(sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Tot_Facturas_AlmacenajeAsync(ByVal sContrasena As String, ByVal sUsuario As String, ByVal sViaje As String, ByVal sIDMCIA As String, ByVal sTIPOMANIOBRA As String, ByVal sPUERTO As String, ByVal userState As Object)
            If (Me.Tot_Facturas_AlmacenajeOperationCompleted Is Nothing) Then
                Me.Tot_Facturas_AlmacenajeOperationCompleted = AddressOf Me.OnTot_Facturas_AlmacenajeOperationCompleted
            End If
            ' The six strings end with sPUERTO. No sPTDA element is sent.
            Me.InvokeAsync("Tot_Facturas_Almacenaje", New Object() {sContrasena, sUsuario, sViaje, sIDMCIA, sTIPOMANIOBRA, sPUERTO}, Me.Tot_Facturas_AlmacenajeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Tot_Facturas_Almacenaje completions only.
        ''' </summary>
        Private Sub OnTot_Facturas_AlmacenajeOperationCompleted(ByVal arg As Object)
            If (Not (Me.Tot_Facturas_AlmacenajeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args are built from the base results unchanged.
                RaiseEvent Tot_Facturas_AlmacenajeCompleted(Me, New Tot_Facturas_AlmacenajeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaIdUsuarios(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidusuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNidempresa As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The user identifier comes before the company here, the reverse of the p-prefixed
            ' operations. Its element name is pNidusuario with a lower-case u.
            Dim results() As Object = Me.Invoke("ValidaIdUsuarios", New Object() {pNidusuario, pNidempresa})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidaIdUsuariosAsync(ByVal pNidusuario As String, ByVal pNidempresa As String)
            ' Forwards pNidusuario and pNidempresa in that order.
            Me.ValidaIdUsuariosAsync(pNidusuario, pNidempresa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidaIdUsuariosAsync(ByVal pNidusuario As String, ByVal pNidempresa As String, ByVal userState As Object)
            If (Me.ValidaIdUsuariosOperationCompleted Is Nothing) Then
                Me.ValidaIdUsuariosOperationCompleted = AddressOf Me.OnValidaIdUsuariosOperationCompleted
            End If
            ' pNidusuario leads here. Copying the argument order from a p-prefixed Consulta call
            ' swaps the two values.
            Me.InvokeAsync("ValidaIdUsuarios", New Object() {pNidusuario, pNidempresa}, Me.ValidaIdUsuariosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles ValidaIdUsuarios completions only.
        ''' </summary>
        Private Sub OnValidaIdUsuariosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaIdUsuariosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result, when present, sits in Results at index 0.
                RaiseEvent ValidaIdUsuariosCompleted(Me, New ValidaIdUsuariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaUsuarios(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPassword As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> ValidaUsuario
            ' The ValidaUsuario returned here has the type taken by ObtieneAnexos,
            ' ObtieneDocumentos, ObtieneEstadoDeCuenta, ObtieneMercancia and crearViajeSIP.
            Dim results() As Object = Me.Invoke("ValidaUsuarios", New Object() {sUsuario, sPassword})
            ' A nil reply gives Nothing. Passing that to the operations that take a ValidaUsuario
            ' sends a nil element.
            Return CType(results(0),ValidaUsuario)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidaUsuariosAsync(ByVal sUsuario As String, ByVal sPassword As String)
            ' Forwards sUsuario and sPassword with userState Nothing.
            Me.ValidaUsuariosAsync(sUsuario, sPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidaUsuariosAsync(ByVal sUsuario As String, ByVal sPassword As String, ByVal userState As Object)
            If (Me.ValidaUsuariosOperationCompleted Is Nothing) Then
                Me.ValidaUsuariosOperationCompleted = AddressOf Me.OnValidaUsuariosOperationCompleted
            End If
            ' sUsuario comes before sPassword, the same order as ValidaUsuariosInterno.
            Me.InvokeAsync("ValidaUsuarios", New Object() {sUsuario, sPassword}, Me.ValidaUsuariosOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles ValidaUsuarios completions only.
        ''' </summary>
        Private Sub OnValidaUsuariosOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaUsuariosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The ValidaUsuario, when present, sits in Results at index 0.
                RaiseEvent ValidaUsuariosCompleted(Me, New ValidaUsuariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaUsuariosInterno(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sPassword As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' This takes the same two arguments as ValidaUsuarios but returns a String rather than
            ' a ValidaUsuario.
            Dim results() As Object = Me.Invoke("ValidaUsuariosInterno", New Object() {sUsuario, sPassword})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidaUsuariosInternoAsync(ByVal sUsuario As String, ByVal sPassword As String)
            ' Forwards with userState Nothing.
            Me.ValidaUsuariosInternoAsync(sUsuario, sPassword, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidaUsuariosInternoAsync(ByVal sUsuario As String, ByVal sPassword As String, ByVal userState As Object)
            If (Me.ValidaUsuariosInternoOperationCompleted Is Nothing) Then
                Me.ValidaUsuariosInternoOperationCompleted = AddressOf Me.OnValidaUsuariosInternoOperationCompleted
            End If
            ' Same two elements as ValidaUsuarios. Only the name string decides which reply type
            ' the service sends.
            Me.InvokeAsync("ValidaUsuariosInterno", New Object() {sUsuario, sPassword}, Me.ValidaUsuariosInternoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles ValidaUsuariosInterno completions only.
        ''' </summary>
        Private Sub OnValidaUsuariosInternoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaUsuariosInternoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result, when present, sits in Results at index 0.
                RaiseEvent ValidaUsuariosInternoCompleted(Me, New ValidaUsuariosInternoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaVersion(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pVersion As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' This sends only pVersion, as text. The client does no comparison of its own.
            Dim results() As Object = Me.Invoke("ValidaVersion", New Object() {pVersion})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ValidaVersionAsync(ByVal pVersion As String)
            ' Forwards pVersion with userState Nothing.
            Me.ValidaVersionAsync(pVersion, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ValidaVersionAsync(ByVal pVersion As String, ByVal userState As Object)
            If (Me.ValidaVersionOperationCompleted Is Nothing) Then
                Me.ValidaVersionOperationCompleted = AddressOf Me.OnValidaVersionOperationCompleted
            End If
            ' The request has exactly one element.
            Me.InvokeAsync("ValidaVersion", New Object() {pVersion}, Me.ValidaVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles ValidaVersion completions only.
        ''' </summary>
        Private Sub OnValidaVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidaVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args carry the base results unchanged.
                RaiseEvent ValidaVersionCompleted(Me, New ValidaVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Validacion_Usuario(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sUsuario As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal sContrasena As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The user comes before the password here, the reverse of the s-prefixed operations,
            ' which pass sContrasena first. Both are String, so swapped arguments compile.
            Dim results() As Object = Me.Invoke("Validacion_Usuario", New Object() {sUsuario, sContrasena})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Validacion_UsuarioAsync(ByVal sUsuario As String, ByVal sContrasena As String)
            ' Forwards sUsuario and sContrasena in that order.
            Me.Validacion_UsuarioAsync(sUsuario, sContrasena, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Validacion_UsuarioAsync(ByVal sUsuario As String, ByVal sContrasena As String, ByVal userState As Object)
            If (Me.Validacion_UsuarioOperationCompleted Is Nothing) Then
                Me.Validacion_UsuarioOperationCompleted = AddressOf Me.OnValidacion_UsuarioOperationCompleted
            End If
            ' sUsuario is the first element here, unlike the operations that put sContrasena
            ' first.
            Me.InvokeAsync("Validacion_Usuario", New Object() {sUsuario, sContrasena}, Me.Validacion_UsuarioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles Validacion_Usuario completions only.
        ''' </summary>
        Private Sub OnValidacion_UsuarioOperationCompleted(ByVal arg As Object)
            If (Not (Me.Validacion_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result, when present, sits in Results at index 0.
                RaiseEvent Validacion_UsuarioCompleted(Me, New Validacion_UsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://wslogica/", ResponseNamespace:="http://wslogica/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function crearViajeSIP(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pUsuario As ValidaUsuario, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal pNiddocumento As String) As <System.Xml.Serialization.XmlElementAttribute("return", IsNullable:=true)> String
            ' The operation name begins with a lower-case c, and the string must match the method
            ' name. The element name is pNiddocumento, which differs in case from pNidDocumento
            ' elsewhere.
            Dim results() As Object = Me.Invoke("crearViajeSIP", New Object() {pUsuario, pNiddocumento})
            ' The reply String is returned as received.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub crearViajeSIPAsync(ByVal pUsuario As ValidaUsuario, ByVal pNiddocumento As String)
            ' Forwards the ValidaUsuario reference with userState Nothing.
            Me.crearViajeSIPAsync(pUsuario, pNiddocumento, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub crearViajeSIPAsync(ByVal pUsuario As ValidaUsuario, ByVal pNiddocumento As String, ByVal userState As Object)
            If (Me.crearViajeSIPOperationCompleted Is Nothing) Then
                Me.crearViajeSIPOperationCompleted = AddressOf Me.OncrearViajeSIPOperationCompleted
            End If
            ' The name string keeps its lower-case first letter, matching the method name that
            ' Invoke looks up.
            Me.InvokeAsync("crearViajeSIP", New Object() {pUsuario, pNiddocumento}, Me.crearViajeSIPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The handler name follows the operation's casing. Renaming it means updating the
        ''' AddressOf above as well.
        ''' </summary>
        Private Sub OncrearViajeSIPOperationCompleted(ByVal arg As Object)
            If (Not (Me.crearViajeSIPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result, when present, sits in Results at index 0.
                RaiseEvent crearViajeSIPCompleted(Me, New crearViajeSIPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' CancelAsync does nothing beyond the base call. It finds the pending operation by the
            ' userState given to the matching Async overload.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance itself, returns False before any parsing. Is
            ' compares references here, not string contents.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning False here means a missing address is treated as remote, so callers
                ' never reach New Uri with Nothing.
                Return false
            End If
            ' New Uri throws UriFormatException for text that is not an absolute URI. Such a value
            ' in settings therefore fails in the constructor, and assigning one to Url fails
            ' whenever this check is reached.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port is the explicit port or the scheme's default, so plain http counts as 80 and
            ' fails the test. The host test is ordinal and ignores case, so Option Compare Text
            ' plays no part: LOCALHOST matches, but a loopback IP or the machine name never does.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Only this branch lets the constructor and the Url setter treat the address as
                ' local.
                Return true
            End If
            ' Every other host, and localhost on a port below 1024, ends here. In the constructor,
            ' this result sets the credential flag True at once.
            Return false
        End Function
    End Class
    
End Namespace
