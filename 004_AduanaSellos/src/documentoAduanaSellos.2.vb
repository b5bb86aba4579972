' Sets up a document screen through the IPantallaDeDocumento Init contract. It first resets
' message control and the root directory, then clears the form and records the state, type, role
' and parent. It loads the document unless the state is new, sets controls and buttons from that
' state, and finally runs one optional initial action.
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_valmelix
Partial Public Class documentoAduanaSellos
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

    Public Sub Init(ByVal penumEstadoDoc As enumEstadoDeDocumento, ByVal pTipoDocumento As enumTipoDocumento, ByVal pTipoRolDocumento As enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As enumAccionesDeDocumento = enumAccionesDeDocumento.ninguna) Implements MdlGeneralesEX.IPantallaDeDocumento.Init

        PAR_ControlMensajes = New clControlMensajes()
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes()
        PAR_DIRECTORIOROOT = Application.StartupPath

        Try
            limpiarControles(Me)
            gEstadoDocumentoActual = penumEstadoDoc
            gobjParent = pParent
            pobjParent = pParent

            Me.pTipoRolDocumento = pTipoRolDocumento


            gTipoDocumento = pTipoDocumento
            If penumEstadoDoc = enumEstadoDeDocumento.Nuevo Then
                habilitaDeshabilitaControles(Me, False)

            Else
                ' In a non-new state, an id of 0 is still passed to obtenerDocumento and is then
                ' shown with mostrarDatos(True), while a nonzero id is only fetched here.
                If pObjDocumento = 0 Then
                    obtenerDocumento(pObjDocumento)
                    mostrarDatos(True)
                Else
                    obtenerDocumento(pObjDocumento)
                End If
            End If


            ' Controls are disabled for every state once loading is done. Button rules read
            ' gobjEJBDocumento, so the load above must come first.
            habilitaDeshabilitaControles(Me, False)
            MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            habilitarDeshabilitarCaptura()

            ' The initial action runs only after controls and buttons are set. The ninguna and
            ' ayuda cases do nothing.
            Select Case penumAccionInicialDeDocumento
                Case enumAccionesDeDocumento.Aprobar
                    Call Aprobar()
                Case enumAccionesDeDocumento.Autoasignar
                    Call Autoasignar("", "")
                Case enumAccionesDeDocumento.Copiar
                    Copiar()
                Case enumAccionesDeDocumento.Guardar
                    Guardar()
                Case enumAccionesDeDocumento.imprimir
                    imprimirDocumento()
                Case enumAccionesDeDocumento.Incidencia
                    mostrarIncidencias(gobjEJBDocumento)
                Case enumAccionesDeDocumento.Nuevo
                    Nuevo()
                Case enumAccionesDeDocumento.Rechazar
                    Rechazar()
                Case enumAccionesDeDocumento.ninguna

                Case enumAccionesDeDocumento.ayuda

            End Select

        Catch ex As Exception
            ' Any failure above skips the remaining steps and reports the current document's code.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)
        End Try
    End Sub
End Class
