''' <summary>
''' Session globals of the library, set by the host program: its login copies the user into
''' PAR_ValidaUsuario and PAR_ClsValidaUsuario, its main window points the WS_* proxies at the
''' configured services, and each screen refreshes PAR_ControlMensajes in its Init.
''' </summary>
Public Module Mod_valmelix
    Public PAR_DIRECTORIOROOT As String = ""
    Public PAR_VISORARCHIVOS As String = ""
    Public PAR_DatosUsuario As New WSEDIV2Control.ValidaUsuario
    Public PAR_ControlMensajes As clControlMensajes = New clControlMensajes().ActualizaControlMensajes()
    Public PAR_ValidaUsuario As New WSEDIV2Control.ValidaUsuario
    Public PAR_ClsValidaUsuario As New WSEDIV2ControlEJB.ClsValidaUsuario

    Public WS_WSEDIV2Control As New WSEDIV2Control.EdiControl
    Public WS_WSEDIV2ControlEJB As New WSEDIV2ControlEJB.EdiSessionEJBControlWebServiceService
    Public WS_WSEDIV2Catalogos As New WSEDIV2Catalogos.EdiCatalogos
    Public WS_WSEDIV2CatalogosEJB As New WSEDIV2CatalogosEJB.EdiSessionCatalogosWebServiceService
    Public WS_WSOperacioBuques As New WSOperacionBuques.OperacionBuquesServiceService
End Module
