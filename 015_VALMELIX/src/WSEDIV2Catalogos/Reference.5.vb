Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSEDIV2Catalogos
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub BuquesCompletedEventHandler(ByVal sender As Object, ByVal e As BuquesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub BuquesOperacionCompletedEventHandler(ByVal sender As Object, ByVal e As BuquesOperacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub buquesAtracadosCompletedEventHandler(ByVal sender As Object, ByVal e As buquesAtracadosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub buquesFondeadosCompletedEventHandler(ByVal sender As Object, ByVal e As buquesFondeadosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub buquesHistoricoCompletedEventHandler(ByVal sender As Object, ByVal e As buquesHistoricoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub buquesProgramadosCompletedEventHandler(ByVal sender As Object, ByVal e As buquesProgramadosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub buquesProgramadosPorBuqueCompletedEventHandler(ByVal sender As Object, ByVal e As buquesProgramadosPorBuqueCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EmpresasCompletedEventHandler(ByVal sender As Object, ByVal e As EmpresasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EstadosDocCompletedEventHandler(ByVal sender As Object, ByVal e As EstadosDocCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ManiobristasCompletedEventHandler(ByVal sender As Object, ByVal e As ManiobristasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub MuellesCompletedEventHandler(ByVal sender As Object, ByVal e As MuellesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub NavierasCompletedEventHandler(ByVal sender As Object, ByVal e As NavierasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PaisesCompletedEventHandler(ByVal sender As Object, ByVal e As PaisesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ProductosCompletedEventHandler(ByVal sender As Object, ByVal e As ProductosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PuertosCompletedEventHandler(ByVal sender As Object, ByVal e As PuertosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub RecintosCompletedEventHandler(ByVal sender As Object, ByVal e As RecintosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub RegimenesCompletedEventHandler(ByVal sender As Object, ByVal e As RegimenesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub RemolcadoresCompletedEventHandler(ByVal sender As Object, ByVal e As RemolcadoresCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub RolesEmpresaCompletedEventHandler(ByVal sender As Object, ByVal e As RolesEmpresaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub RolesUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As RolesUsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Tipo_DocumentosCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_DocumentosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Tipos_ContenedorCompletedEventHandler(ByVal sender As Object, ByVal e As Tipos_ContenedorCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Tipo_AriculosCompletedEventHandler(ByVal sender As Object, ByVal e As Tipo_AriculosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub TransportesCompletedEventHandler(ByVal sender As Object, ByVal e As TransportesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ModeloCompletedEventHandler(ByVal sender As Object, ByVal e As ModeloCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AgenteAduanalCompletedEventHandler(ByVal sender As Object, ByVal e As AgenteAduanalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub SucesosCompletedEventHandler(ByVal sender As Object, ByVal e As SucesosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Tipos_CargaCompletedEventHandler(ByVal sender As Object, ByVal e As Tipos_CargaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub MarcaCompletedEventHandler(ByVal sender As Object, ByVal e As MarcaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ConductoresCompletedEventHandler(ByVal sender As Object, ByVal e As ConductoresCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub PilotosCompletedEventHandler(ByVal sender As Object, ByVal e As PilotosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub DemorasCompletedEventHandler(ByVal sender As Object, ByVal e As DemorasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EmbalajeCompletedEventHandler(ByVal sender As Object, ByVal e As EmbalajeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub EquipoCompletedEventHandler(ByVal sender As Object, ByVal e As EquipoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Conceptos_MovCompletedEventHandler(ByVal sender As Object, ByVal e As Conceptos_MovCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Tipos_MovCompletedEventHandler(ByVal sender As Object, ByVal e As Tipos_MovCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub DispMuellesCompletedEventHandler(ByVal sender As Object, ByVal e As DispMuellesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Areas_AlmacenCompletedEventHandler(ByVal sender As Object, ByVal e As Areas_AlmacenCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub AreasCompletedEventHandler(ByVal sender As Object, ByVal e As AreasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ImosDivisionCompletedEventHandler(ByVal sender As Object, ByVal e As ImosDivisionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ImosCompletedEventHandler(ByVal sender As Object, ByVal e As ImosCompletedEventArgs)
    
End Namespace

Namespace WSEDIV2CatalogosEJB
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catClienteFacturacionCompletedEventHandler(ByVal sender As Object, ByVal e As catClienteFacturacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catInformacionDeUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As catInformacionDeUsuarioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoEtiquetasCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoEtiquetasCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoSolicitudTramiteAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoSolicitudTramiteAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoUnidadesCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoUnidadesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoPuntoLecturaCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoPuntoLecturaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoEmpresaAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoEmpresaAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoSolicitudAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoSolicitudAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub getTiposArchivosCompletedEventHandler(ByVal sender As Object, ByVal e As getTiposArchivosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoArchivoAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoArchivoAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoTraspaleosCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoTraspaleosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ControlVersionesCompletedEventHandler(ByVal sender As Object, ByVal e As ControlVersionesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub ControlConfiguracionCompletedEventHandler(ByVal sender As Object, ByVal e As ControlConfiguracionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoPersonalAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoPersonalAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoAccesoPersonalCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoAccesoPersonalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoTramiteAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoTramiteAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catAreaAccesoCompletedEventHandler(ByVal sender As Object, ByVal e As catAreaAccesoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoMovimientoLecturaCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoMovimientoLecturaCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub catTipoCombustibleCompletedEventHandler(ByVal sender As Object, ByVal e As catTipoCombustibleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Causas_FondeoCompletedEventHandler(ByVal sender As Object, ByVal e As Causas_FondeoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.4927")>  _
    Public Delegate Sub Tipos_BuquesCompletedEventHandler(ByVal sender As Object, ByVal e As Tipos_BuquesCompletedEventArgs)
    
End Namespace
