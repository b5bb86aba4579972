Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Control
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ArchivoFirmadoCompletedEventHandler(ByVal sender As Object, ByVal e As ArchivoFirmadoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AutoasignacionesCompletedEventHandler(ByVal sender As Object, ByVal e As AutoasignacionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AvisoArriboConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As AvisoArriboConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AvisoArriboDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As AvisoArriboDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Consulta_Pago_MuellajesCompletedEventHandler(ByVal sender As Object, ByVal e As Consulta_Pago_MuellajesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ControlDeFlujosCompletedEventHandler(ByVal sender As Object, ByVal e As ControlDeFlujosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub En_PartidasCompletedEventHandler(ByVal sender As Object, ByVal e As En_PartidasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub En_Partidas_por_ViajeCompletedEventHandler(ByVal sender As Object, ByVal e As En_Partidas_por_ViajeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EncabezadoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As EncabezadoDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub IncidenciaPagoConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As IncidenciaPagoConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub IncidenciaPagoDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As IncidenciaPagoDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub IncidenciasConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As IncidenciasConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Liberacion_ConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As Liberacion_ConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Liberacion_FoliosCompletedEventHandler(ByVal sender As Object, ByVal e As Liberacion_FoliosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Liberacion_SolicitudCompletedEventHandler(ByVal sender As Object, ByVal e As Liberacion_SolicitudCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ModificacionAlaProgramacionConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As ModificacionAlaProgramacionConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ModificacionAlaProgramacionDocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As ModificacionAlaProgramacionDocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneAnexosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneAnexosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneDocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneDocumentosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneEstadoDeCuentaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneEstadoDeCuentaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ObtieneMercanciaCompletedEventHandler(ByVal sender As Object, ByVal e As ObtieneMercanciaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Pago_MuellajesCompletedEventHandler(ByVal sender As Object, ByVal e As Pago_MuellajesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SamM3ConsultaCompletedEventHandler(ByVal sender As Object, ByVal e As SamM3ConsultaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SamM3DocumentoCompletedEventHandler(ByVal sender As Object, ByVal e As SamM3DocumentoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Sel_Env_Pago_AlmacenajeCompletedEventHandler(ByVal sender As Object, ByVal e As Sel_Env_Pago_AlmacenajeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Sel_Facturas_AlmacenajeCompletedEventHandler(ByVal sender As Object, ByVal e As Sel_Facturas_AlmacenajeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Sel_Pago_AlmacenajeCompletedEventHandler(ByVal sender As Object, ByVal e As Sel_Pago_AlmacenajeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_FolioCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_FolioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_FoliosTramitadosCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_FoliosTramitadosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_FoliosTramitadosDetalleCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_FoliosTramitadosDetalleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_MoniRegistroVinCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_MoniRegistroVinCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_RegistroVinCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_RegistroVinCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_RegistroVinLimpiarCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_RegistroVinLimpiarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_SolicitudCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_SolicitudCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolEntrada_ValidaFolioCompletedEventHandler(ByVal sender As Object, ByVal e As SolEntrada_ValidaFolioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolRectificar_RegistroVinCompletedEventHandler(ByVal sender As Object, ByVal e As SolRectificar_RegistroVinCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SolSalida_RegistroVinCompletedEventHandler(ByVal sender As Object, ByVal e As SolSalida_RegistroVinCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Tot_Facturas_AlmacenajeCompletedEventHandler(ByVal sender As Object, ByVal e As Tot_Facturas_AlmacenajeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaIdUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaIdUsuariosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaUsuariosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaUsuariosInternoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaUsuariosInternoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ValidaVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaVersionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Validacion_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As Validacion_UsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub crearViajeSIPCompletedEventHandler(ByVal sender As Object, ByVal e As crearViajeSIPCompletedEventArgs)
    
End Namespace
