' Declares a SOAP-over-HTTP client class whose SoapHttpClientProtocol base supplies the URL,
' credentials, timeout and XML serialization machinery for calling a web service. The body adds
' only public events, each typed by its own handler delegate, which callers subscribe to with
' AddHandler or through a WithEvents field. Option Strict Off permits late binding and implicit
' narrowing conversions in this file, while Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    Partial Public Class EdiSessionEJBControlWebServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event here is declared with an explicit delegate type rather than a parameter list,
        ''' so a handler must match that delegate's signature; when no handler is attached,
        ''' RaiseEvent on the event does nothing.
        ''' </summary>
        Public Event EstadisticaConsultaCompleted As EstadisticaConsultaCompletedEventHandler
        
        Public Event FormatoUnicoConsultaCompleted As FormatoUnicoConsultaCompletedEventHandler
        
        Public Event FormatoUnicoDocumentoCompleted As FormatoUnicoDocumentoCompletedEventHandler
        
        Public Event FormatoUnicoPersonalAccesoCompleted As FormatoUnicoPersonalAccesoCompletedEventHandler
        
        Public Event IncidenciaEscaneoDocumentoCompleted As IncidenciaEscaneoDocumentoCompletedEventHandler
        
        Public Event ObtieneAnexosCompleted As ObtieneAnexosCompletedEventHandler
        
        Public Event ObtieneDocumentosCompleted As ObtieneDocumentosCompletedEventHandler
        
        ''' <summary>
        ''' A Handles clause must use this name as written, underscores included, though Visual
        ''' Basic ignores its letter case.
        ''' </summary>
        Public Event ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompleted As ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompletedEventHandler
        
        Public Event ObtienePersonalAccesoCompleted As ObtienePersonalAccesoCompletedEventHandler
        
        Public Event OperacionBorraMovimientosPlaneadosCompleted As OperacionBorraMovimientosPlaneadosCompletedEventHandler
        
        Public Event OperacionObtieneContenedoresCompleted As OperacionObtieneContenedoresCompletedEventHandler
        
        Public Event OperacionObtieneMovimientosPlaneadosMaximaPartidaCompleted As OperacionObtieneMovimientosPlaneadosMaximaPartidaCompletedEventHandler
        
        Public Event OperacionObtieneNombreAlmacenCompleted As OperacionObtieneNombreAlmacenCompletedEventHandler
        
        Public Event OperacionObtieneNombreRecintoCompleted As OperacionObtieneNombreRecintoCompletedEventHandler
        
        Public Event OperacionObtieneViajeCompleted As OperacionObtieneViajeCompletedEventHandler
        
        Public Event PlaneacionConsultaCompleted As PlaneacionConsultaCompletedEventHandler
        
        Public Event PlaneacionConsultaManifiestoCompleted As PlaneacionConsultaManifiestoCompletedEventHandler
        
        Public Event PlaneacionDocumentoCompleted As PlaneacionDocumentoCompletedEventHandler
        
        ''' <summary>
        ''' Planeacion_Integracion, Planeacion_Valida and Planeacion_Validacion are three separate
        ''' events with distinct delegate types, so a handler attached to one is not called for the
        ''' others.
        ''' </summary>
        Public Event Planeacion_IntegracionCompleted As Planeacion_IntegracionCompletedEventHandler
        
        Public Event Planeacion_ValidaCompleted As Planeacion_ValidaCompletedEventHandler
        
        Public Event Planeacion_ValidacionCompleted As Planeacion_ValidacionCompletedEventHandler
        
        Public Event Samm3ConsultaCompleted As Samm3ConsultaCompletedEventHandler
        
        Public Event SolInfraConsultaCompleted As SolInfraConsultaCompletedEventHandler
        
        Public Event SolInfraConsultaEdiV2Completed As SolInfraConsultaEdiV2CompletedEventHandler
        
        Public Event SolInfraestructuraDocumentoCompleted As SolInfraestructuraDocumentoCompletedEventHandler
        
        Public Event SolicitudMultipleConsultaCompleted As SolicitudMultipleConsultaCompletedEventHandler
        
        Public Event SolicitudMultipleConsultaFrecuenteCompleted As SolicitudMultipleConsultaFrecuenteCompletedEventHandler
        
        ''' <summary>
        ''' These events are instance members, so a handler attached to one client instance is never
        ''' notified by events on another instance.
        ''' </summary>
        Public Event SolicitudMultipleDocumentoCompleted As SolicitudMultipleDocumentoCompletedEventHandler
        
    End Class
    
End Namespace
