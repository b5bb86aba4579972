' Declares handler delegate types for four namespaces: 17 in WSEDIV2CatalogosEJB, 44 in
' WSEDIV2Control, 34 in WSEDIV2ControlEJB and one in WSOperacionBuques. Each delegate pairs an
' Object sender with an event-argument class of matching name, so a handler bound through one of
' them reads a typed e without casting. Nothing here holds state or runs by itself, because the
' types only constrain which methods may be attached to events declared with them. Four names
' recur in both WSEDIV2Control and WSEDIV2ControlEJB, and those same-named delegates are unrelated
' types, so callers must pick the right namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2CatalogosEJB
    
    ''' <summary>
    ''' The unqualified ControlVersionesCompletedEventArgs is looked up first inside
    ''' WSEDIV2CatalogosEJB, which ties this delegate to that namespace's args class and not to a
    ''' same-named class elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ControlVersionesCompletedEventHandler(ByVal sender As Object, ByVal e As ControlVersionesCompletedEventArgs)
    
    ''' <summary>
    ''' The sender is typed Object, so a handler that needs the raising object must convert it.
    ''' Under Option Strict Off a late-bound call on sender compiles but fails at run time if the
    ''' member is absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catAreaAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catAreaAccesoCompletedEventArgs)
    
    ''' <summary>
    ''' A Sub delegate returns nothing, so a handler can report its outcome only through side
    ''' effects such as fields or UI updates, never back through the invocation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catClienteFacturacionCompletedEventHandler(ByVal sender As Object, ByVal e As catClienteFacturacionCompletedEventArgs)
    
    ''' <summary>
    ''' Several handlers combined with AddHandler form a multicast list that runs in subscription
    ''' order. An exception thrown by one handler stops the later ones from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catInformacionDeUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As catInformacionDeUsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' GeneratedCodeAttribute is metadata only: it changes no behaviour, but it lets analysis tools
    ''' recognise the declaration as tool-produced.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoAccesoPersonalCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoAccesoPersonalCompletedEventArgs)
    
    ''' <summary>
    ''' Relaxed delegate conversion lets AddressOf bind a Sub declared with no parameters to this
    ''' type, which suits a handler that only needs to know the operation finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoArchivoAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoArchivoAccesoCompletedEventArgs)
    
    ''' <summary>
    ''' With Option Strict Off, AddressOf may bind a method whose parameters need narrowing
    ''' conversions from this signature, and such a conversion is then checked only when the handler
    ''' runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoCombustibleCompletedEventArgs)
    
    ''' <summary>
    ''' Invoking a variable of this type that holds Nothing throws NullReferenceException.
    ''' RaiseEvent skips the call when no handler is attached, so raising an event of this type
    ''' needs no guard.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoEmpresaAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoEmpresaAccesoCompletedEventArgs)
    
    ''' <summary>
    ''' Adding the same handler twice makes it run twice per raise, and each RemoveHandler call
    ''' removes only one occurrence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoEtiquetasCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoEtiquetasCompletedEventArgs)
    
    ''' <summary>
    ''' A lambda attached as a handler can be detached only through the same delegate instance, so
    ''' keep the reference if the handler must be removed later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoMovimientoLecturaCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoMovimientoLecturaCompletedEventArgs)
    
    ''' <summary>
    ''' While an event source holds a handler of this type that targets an instance method, that
    ''' instance stays reachable and is not collected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoPersonalAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoPersonalAccesoCompletedEventArgs)
    
    ''' <summary>
    ''' Being Public, the type can be used by other assemblies that reference this one to declare
    ''' events or variables and to attach handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoPuntoLecturaCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoPuntoLecturaCompletedEventArgs)
    
    ''' <summary>
    ''' catTipoSolicitudAcceso and catTipoSolicitudTramiteAcceso are distinct delegate types despite
    ''' the shared prefix. An instance of one is not an instance of the other, even though their
    ''' shapes line up.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoSolicitudAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoSolicitudAccesoCompletedEventArgs)
    
    ''' <summary>
    ''' Calling Invoke, or raising an event of this type, runs every attached handler synchronously
    ''' on the caller's thread before control returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoSolicitudTramiteAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoSolicitudTramiteAccesoCompletedEventArgs)
    
    ''' <summary>
    ''' The e type fixes what every bound handler can read, so a change to
    ''' catTipoTramiteAccesoCompletedEventArgs reaches each handler attached through this delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoTramiteAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoTramiteAccesoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoTraspaleosCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoTraspaleosCompletedEventArgs)
    
    ''' <summary>
    ''' An event typed with this delegate must be raised with a catTipoUnidadesCompletedEventArgs
    ''' instance, or one of a derived class, as its second argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoUnidadesCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoUnidadesCompletedEventArgs)
    
End Namespace

Namespace WSEDIV2Control
    
    ''' <summary>
    ''' Names used inside this Namespace block are searched in WSEDIV2Control first, so
    ''' ArchivoFirmadoCompletedEventArgs here refers to this namespace's class and not to one in
    ''' WSEDIV2CatalogosEJB.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ArchivoFirmadoCompletedEventHandler(ByVal sender As Object, ByVal e As ArchivoFirmadoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AutoasignacionesCompletedEventHandler(ByVal sender As Object, ByVal e As AutoasignacionesCompletedEventArgs)
    
    ''' <summary>
    ''' WSEDIV2ControlEJB declares a delegate of the same name. The two are unrelated types, so code
    ''' that imports both namespaces must qualify this name to avoid an ambiguity error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AvisoArriboConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As AvisoArriboConsultaCompletedEventArgs)
    
    ''' <summary>
    ''' This name is also duplicated in WSEDIV2ControlEJB. A handler method binds to either one only
    ''' if its e parameter suits that namespace's args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AvisoArriboDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As AvisoArriboDocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' Consulta_Pago_Muellajes and Pago_Muellajes further down carry separate args types. A single
    ''' handler for both therefore needs e typed as a common base such as Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Consulta_Pago_MuellajesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Pago_MuellajesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ControlDeFlujosCompletedEventHandler(ByVal sender As Object, ByVal e As ControlDeFlujosCompletedEventArgs)
    
    ''' <summary>
    ''' En_Partidas and En_Partidas_por_Viaje are separate delegates. A handler's typed e reflects
    ''' only the args class named in the delegate it was bound through.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub En_PartidasCompletedEventHandler(ByVal sender As Object, ByVal e As En_PartidasCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub En_Partidas_por_ViajeCompletedEventHandler(ByVal sender As Object, ByVal e As En_Partidas_por_ViajeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EncabezadoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As EncabezadoDocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' IncidenciaPagoConsulta and IncidenciaPagoDocumento below each get their own delegate and
    ''' args class, so handlers for the pair are registered and typed separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub IncidenciaPagoConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As IncidenciaPagoConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub IncidenciaPagoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As IncidenciaPagoDocumentoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub IncidenciasConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As IncidenciasConsultaCompletedEventArgs)
    
    ''' <summary>
    ''' Liberacion_Consulta, Liberacion_Folios and Liberacion_Solicitud share a prefix but not a
    ''' type. Each needs its own AddHandler with a matching handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Liberacion_ConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As Liberacion_ConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Liberacion_FoliosCompletedEventHandler(ByVal sender As Object, ByVal e As Liberacion_FoliosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Liberacion_SolicitudCompletedEventHandler(ByVal sender As Object, ByVal e As Liberacion_SolicitudCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ModificacionAlaProgramacionConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As ModificacionAlaProgramacionConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ModificacionAlaProgramacionDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As ModificacionAlaProgramacionDocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' ObtieneAnexos is declared again in WSEDIV2ControlEJB. Inside this block the unqualified name
    ''' means this declaration, but other code must say which one it wants.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneAnexosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneAnexosCompletedEventArgs)
    
    ''' <summary>
    ''' Code that uses both ObtieneDocumentos delegates can keep them apart with an Imports alias
    ''' for each namespace instead of writing full names everywhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneDocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDocumentosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneEstadoDeCuentaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneEstadoDeCuentaCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers on an event of this type run one after another, so a slow handler delays every
    ''' handler attached after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneMercanciaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneMercanciaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Pago_MuellajesCompletedEventHandler(ByVal sender As Object, ByVal e As Pago_MuellajesCompletedEventArgs)
    
    ''' <summary>
    ''' SamM3Consulta and SamM3Documento are paired by name only. Their delegates and args classes
    ''' are independent types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SamM3ConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As SamM3ConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SamM3DocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As SamM3DocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' Sel_Env_Pago_Almacenaje, Sel_Facturas_Almacenaje and Sel_Pago_Almacenaje each declare their
    ''' own delegate. None can stand in for another where a specific type is required.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Sel_Env_Pago_AlmacenajeCompletedEventHandler(ByVal sender As Object, ByVal e As Sel_Env_Pago_AlmacenajeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Sel_Facturas_AlmacenajeCompletedEventHandler(ByVal sender As Object, ByVal e As Sel_Facturas_AlmacenajeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Sel_Pago_AlmacenajeCompletedEventHandler(ByVal sender As Object, ByVal e As Sel_Pago_AlmacenajeCompletedEventArgs)
    
    ''' <summary>
    ''' Eight SolEntrada_ delegates follow, each with its own args class. Adding an operation to
    ''' that group means adding a matching delegate and args pair rather than reusing one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_FolioCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_FolioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_FoliosTramitadosCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_FoliosTramitadosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_FoliosTramitadosDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_FoliosTramitadosDetalleCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_MoniRegistroVinCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_MoniRegistroVinCompletedEventArgs)
    
    ''' <summary>
    ''' SolEntrada_RegistroVin, SolRectificar_RegistroVin and SolSalida_RegistroVin share a suffix
    ''' but are three unrelated types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_RegistroVinCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_RegistroVinCompletedEventArgs)
    
    ''' <summary>
    ''' RegistroVinLimpiar gets its own delegate apart from RegistroVin. A handler written for one
    ''' does not receive the other's args.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_RegistroVinLimpiarCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_RegistroVinLimpiarCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_SolicitudCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_SolicitudCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_ValidaFolioCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_ValidaFolioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolRectificar_RegistroVinCompletedEventHandler(ByVal sender As Object, ByVal e As SolRectificar_RegistroVinCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolSalida_RegistroVinCompletedEventHandler(ByVal sender As Object, ByVal e As SolSalida_RegistroVinCompletedEventArgs)
    
    ''' <summary>
    ''' Tot_Facturas_Almacenaje is separate from Sel_Facturas_Almacenaje above, each with its own
    ''' args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Tot_Facturas_AlmacenajeCompletedEventHandler(ByVal sender As Object, ByVal e As Tot_Facturas_AlmacenajeCompletedEventArgs)
    
    ''' <summary>
    ''' ValidaIdUsuarios, ValidaUsuarios, ValidaUsuariosInterno, ValidaVersion and
    ''' Validacion_Usuario are five distinct delegates, so similar names do not imply a shared
    ''' handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaIdUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaIdUsuariosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaUsuariosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaUsuariosInternoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaUsuariosInternoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaVersionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Validacion_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Validacion_UsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' VB names are case-insensitive, so declaring CrearViajeSIPCompletedEventHandler in this
    ''' namespace would clash with this lowercase-initial type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub crearViajeSIPCompletedEventHandler(ByVal sender As Object, ByVal e As crearViajeSIPCompletedEventArgs)
    
End Namespace

Namespace WSEDIV2ControlEJB
    
    ''' <summary>
    ''' Names in this block are looked up in WSEDIV2ControlEJB first. The args classes for these 34
    ''' delegates therefore come from this namespace, even where a WSEDIV2Control delegate has the
    ''' same name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AduanaMultipleConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As AduanaMultipleConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AduanaMultipleDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As AduanaMultipleDocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' This is the WSEDIV2ControlEJB counterpart of the same-named WSEDIV2Control delegate. Its e
    ''' parameter is this namespace's AvisoArriboConsultaCompletedEventArgs, and the two cannot be
    ''' swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AvisoArriboConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As AvisoArriboConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AvisoArriboDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As AvisoArriboDocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' DocumentoConsulta has no Documento counterpart in this namespace, unlike the Consulta and
    ''' Documento pairs around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub DocumentoConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As DocumentoConsultaCompletedEventArgs)
    
    ''' <summary>
    ''' EstadisticaBuqMuelles and EstadisticaConsulta are separate types, each bound to its own args
    ''' class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EstadisticaBuqMuellesCompletedEventHandler(ByVal sender As Object, ByVal e As EstadisticaBuqMuellesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EstadisticaConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As EstadisticaConsultaCompletedEventArgs)
    
    ''' <summary>
    ''' FormatoUnicoConsulta, FormatoUnicoDocumento and FormatoUnicoPersonalAcceso form three
    ''' independent delegate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub FormatoUnicoConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As FormatoUnicoConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub FormatoUnicoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As FormatoUnicoDocumentoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub FormatoUnicoPersonalAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As FormatoUnicoPersonalAccesoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub IncidenciaEscaneoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As IncidenciaEscaneoDocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' This is the second ObtieneAnexos delegate in the file. Within this block the unqualified
    ''' name refers here, not to WSEDIV2Control's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneAnexosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneAnexosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneDocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDocumentosCompletedEventArgs)
    
    ''' <summary>
    ''' Callers may write this name in any letter case because VB matching is case-insensitive, but
    ''' the underscores are part of the identifier and must be kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtienePersonalAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtienePersonalAccesoCompletedEventArgs)
    
    ''' <summary>
    ''' The five Operacion delegates from here to OperacionObtieneNombreRecinto each carry a
    ''' distinct args class, so their handlers are typed one by one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionBorraMovimientosPlaneadosCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionBorraMovimientosPlaneadosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneContenedoresCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneContenedoresCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneMovimientosPlaneadosMaximaPartidaCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneMovimientosPlaneadosMaximaPartidaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneNombreAlmacenCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneNombreAlmacenCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneNombreRecintoCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneNombreRecintoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PlaneacionConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As PlaneacionConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PlaneacionDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As PlaneacionDocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' Planeacion_Integracion, Planeacion_Valida and Planeacion_Validacion are unrelated types, so
    ''' Planeacion_Valida is not a shorter form of Planeacion_Validacion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Planeacion_IntegracionCompletedEventHandler(ByVal sender As Object, ByVal e As Planeacion_IntegracionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Planeacion_ValidaCompletedEventHandler(ByVal sender As Object, ByVal e As Planeacion_ValidaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Planeacion_ValidacionCompletedEventHandler(ByVal sender As Object, ByVal e As Planeacion_ValidacionCompletedEventArgs)
    
    ''' <summary>
    ''' SolInfraConsulta and SolInfraConsultaEdiV2 are separate delegates. A handler bound to one
    ''' receives only that one's args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolInfraConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As SolInfraConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolInfraConsultaEdiV2CompletedEventHandler(ByVal sender As Object, ByVal e As SolInfraConsultaEdiV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolInfraestructuraDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As SolInfraestructuraDocumentoCompletedEventArgs)
    
    ''' <summary>
    ''' SolicitudMultipleConsulta and SolicitudMultipleDocumento follow the same pairing as
    ''' AduanaMultiple above, with one delegate and args class each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolicitudMultipleConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As SolicitudMultipleConsultaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolicitudMultipleDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As SolicitudMultipleDocumentoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UtileriasObtienePlaneacionCompletaCompletedEventHandler(ByVal sender As Object, ByVal e As UtileriasObtienePlaneacionCompletaCompletedEventArgs)
    
    ''' <summary>
    ''' A handler for ValidaEmpresaPorPatente receives e as
    ''' ValidaEmpresaPorPatenteCompletedEventArgs, and its members are the only typed result the
    ''' handler gets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaEmpresaPorPatenteCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaEmpresaPorPatenteCompletedEventArgs)
    
    ''' <summary>
    ''' versionObtenerCambios and versionValidaPorEmpresa begin in lowercase. Case-insensitive
    ''' lookup means no other type in this namespace may differ from them only by case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub versionObtenerCambiosCompletedEventHandler(ByVal sender As Object, ByVal e As versionObtenerCambiosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub versionValidaPorEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As versionValidaPorEmpresaCompletedEventArgs)
    
End Namespace

Namespace WSOperacionBuques
    
    ''' <summary>
    ''' WSOperacionBuques holds only this delegate. Its args class is looked up in WSOperacionBuques
    ''' first, apart from the three namespaces above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AddDataBuquesCompletedEventHandler(ByVal sender As Object, ByVal e As AddDataBuquesCompletedEventArgs)
    
End Namespace
