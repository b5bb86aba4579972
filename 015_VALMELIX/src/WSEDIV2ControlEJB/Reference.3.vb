Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2ControlEJB
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AduanaMultipleConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As AduanaMultipleConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AduanaMultipleDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As AduanaMultipleDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AvisoArriboConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As AvisoArriboConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AvisoArriboDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As AvisoArriboDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub CambiaConsignaBuqueSipCompletedEventHandler(ByVal sender As Object, ByVal e As CambiaConsignaBuqueSipCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub CaptPermisoMovimientoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As CaptPermisoMovimientoDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub DocumentoConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As DocumentoConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EnviaMailActaProgramacionCompletedEventHandler(ByVal sender As Object, ByVal e As EnviaMailActaProgramacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EnviaMailCambioConsignacionCompletedEventHandler(ByVal sender As Object, ByVal e As EnviaMailCambioConsignacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EstadisticaBuqMuellesCompletedEventHandler(ByVal sender As Object, ByVal e As EstadisticaBuqMuellesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EstadisticaConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As EstadisticaConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub FormatoUnicoConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As FormatoUnicoConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub FormatoUnicoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As FormatoUnicoDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub FormatoUnicoPersonalAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As FormatoUnicoPersonalAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub IncidenciaEscaneoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As IncidenciaEscaneoDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneAnexosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneAnexosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneDocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDocumentosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneFlujodocumentoBuscaNiddocumento_empresa_rolCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtienePersonalAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As ObtienePersonalAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionBorraMovimientosPlaneadosCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionBorraMovimientosPlaneadosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneContenedoresCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneContenedoresCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneMovimientosPlaneadosMaximaPartidaCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneMovimientosPlaneadosMaximaPartidaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneNombreAlmacenCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneNombreAlmacenCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneNombreRecintoCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneNombreRecintoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub OperacionObtieneViajeCompletedEventHandler(ByVal sender As Object, ByVal e As OperacionObtieneViajeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PlaneacionConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As PlaneacionConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PlaneacionConsultaManifiestoCompletedEventHandler(ByVal sender As Object, ByVal e As PlaneacionConsultaManifiestoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PlaneacionDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As PlaneacionDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Planeacion_IntegracionCompletedEventHandler(ByVal sender As Object, ByVal e As Planeacion_IntegracionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Planeacion_ValidaCompletedEventHandler(ByVal sender As Object, ByVal e As Planeacion_ValidaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Planeacion_ValidacionCompletedEventHandler(ByVal sender As Object, ByVal e As Planeacion_ValidacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Samm3ConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As Samm3ConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolInfraConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As SolInfraConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolInfraConsultaEdiV2CompletedEventHandler(ByVal sender As Object, ByVal e As SolInfraConsultaEdiV2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolInfraestructuraDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As SolInfraestructuraDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolicitudMultipleConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As SolicitudMultipleConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolicitudMultipleConsultaFrecuenteCompletedEventHandler(ByVal sender As Object, ByVal e As SolicitudMultipleConsultaFrecuenteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolicitudMultipleDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As SolicitudMultipleDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub UtileriasObtienePlaneacionCompletaCompletedEventHandler(ByVal sender As Object, ByVal e As UtileriasObtienePlaneacionCompletaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaEmpresaPorPatenteCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaEmpresaPorPatenteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub actaProgramacionDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As actaProgramacionDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub cambioConsignacionDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As cambioConsignacionDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub captCartaNoAdeudoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As captCartaNoAdeudoDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub captPermisoEntradaDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As captPermisoEntradaDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub captPermisoFondeoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As captPermisoFondeoDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub captPermisoSalidaDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As captPermisoSalidaDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub consultaDocumentoCartaNoAdeudoCompletedEventHandler(ByVal sender As Object, ByVal e As consultaDocumentoCartaNoAdeudoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub obtieneFacturasImpoExpoCompletedEventHandler(ByVal sender As Object, ByVal e As obtieneFacturasImpoExpoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub obtieneMercanciaFacturadaCompletedEventHandler(ByVal sender As Object, ByVal e As obtieneMercanciaFacturadaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub sLiberacionDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As sLiberacionDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub versionObtenerCambiosCompletedEventHandler(ByVal sender As Object, ByVal e As versionObtenerCambiosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub versionValidaPorEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As versionValidaPorEmpresaCompletedEventArgs)
    
End Namespace
