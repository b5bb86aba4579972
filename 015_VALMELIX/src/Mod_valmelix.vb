Module Mod_valmelix
    '
    'variables para pasar como parametro a las pantallas
    '
    Public PAR_VIAJE As String = ""
    Public PAR_TIPOBUSQUEDA As String = ""
    Public PAR_VIAJEALM As String = ""
    Public PAR_PTDA As String = ""
    Public PAR_FORMA As String = ""
    Public PAR_USUARIO As String = ""
    Public PAR_PASS As String = ""
    Public PAR_WEB As String = ""
    Public PAR_NAVIERA As String = ""
    Public PAR_PATENTE As String = ""

    ' variables para conocer si el usuario tiene acceso a la opcion de menu
    Public PAR_AA As String = "0"
    Public PAR_NAV As String = "0"
    Public PAR_TRA As String = "0"
    Public PAR_REC As String = "0"
    Public PAR_CR As String = "0"
    Public PAR_CONT As String = "0"
    Public PAR_MAN As String = "0"
    Public PAR_ADU As String = "0"
    Public PAR_ID As String = "0"
    Public PAR_TEL As String = "0"
    Public PAR_MAIL As String = "0"
    Public PAR_RFC As String = "0"
    Public PAR_IDMCIA As String = ""
    Public PAR_PUERTO As String = ""
    Public PAR_NOMBREPUERTO As String = ""
    Public PAR_MANIOBRA As String = ""
    Public PAR_DIRECTORIOROOT As String = ""
    Public PAR_VISORARCHIVOS As String = ""
    Public PAR_DatosUsuario As New WSEDIV2Control.ValidaUsuario
    Public PAR_ControlMensajes As New clControlMensajes
    Public PAR_ValidaUsuario As New WSEDIV2Control.ValidaUsuario
    Public PAR_ClsValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario


    Public PfProgramados As BuquesProgramacion
    Public FPrincipal As Principal
    Public PfLogin As FrmLogin
    Public FWeb As webbrowser
    Public FCatalogos As ConsultaCatalogos

    'Variables de Reportes Solicitud Buques
    Public WS_WSEDIV2Control As New WSEDIV2Control.EdiControl
    Public WS_WSEDIV2ControlEJB As New WSEDIV2ControlEJB.EdiSessionEJBControlWebServiceService
    Public WS_WSEDIV2Catalogos As New WSEDIV2Catalogos.EdiCatalogos
    Public WS_WSEDIV2CatalogosEJB As New WSEDIV2CatalogosEJB.EdiSessionCatalogosWebServiceService
    Public WS_WSOperacioBuques As New WSOperacionBuques.OperacionBuquesServiceService
    Public PAR_intDiasVencimientoFirma As Integer = 0
    'Variables Configuracion
    Public WS_WSConfiguracion As New WsConfiguracion.ConfiguracionEJBWebServiceService

    Public FEdiConsultaDocumentos As FrmEdiConsultaDocumentos

    Public EDCUsuario As String 'Usuario que proporciono el cliente para autenticarse en EDCloud
    Public EDCPassword As String 'Password que proporciono el cliente para autenticarse en EDCloud

    ''' <summary>The incidents of one of this program's documents, in its incidents window (documentoIncidencias).</summary>
    Public Sub mostrarIncidencias(ByVal pObjDocumento As clDocumento)
        Using frm As New documentoIncidencias
            frm.Init(pObjDocumento)
            frm.ShowDialog()
        End Using
    End Sub

End Module
