''' <summary>
''' Contract for a screen that edits one document. Init receives the document state, type, user
''' role, an optional document id, a parent and a starting action. The other members load, bind,
''' enable, validate and save the document, and drive the approve, reject, copy and print actions.
''' </summary>
Public Interface IPantallaDeDocumento
    Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal pTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.SinAccion)
    Sub habilitarDeshabilitarCaptura()
    Sub EnlazarControles()
    Sub obtenerDocumento(ByVal nid As Integer)
    Function ValidaCampos() As Integer
    Function actualizacionDeDocumento() As Boolean
    Sub Nuevo()
    Sub Aprobar()
    Sub Copiar()
    Sub Rechazar()
    Sub imprimirDocumento()
    Sub Imprimir()
End Interface
