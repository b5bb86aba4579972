' Initializes the document screen. It resets the form and records the document state, type, role
' and parent. It then either starts a new, empty document or loads an existing one by its
' identifier. Button availability and capture fields are set from the resulting state, and then an
' optional initial action runs. An exception at any step is caught and shown as one error message.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales

Partial Public Class documentoAduanaMultEtiquetados
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

    Public Sub Init(ByVal penumEstadoDoc As enumEstadoDeDocumento, ByVal pTipoDocumento As enumTipoDocumento, ByVal ppTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.Ninguno)
        Me.pTipoRolDocumento = ppTipoRolDocumento
        PAR_ControlMensajes = New clControlMensajes
        ' The field keeps whatever ActualizaControlMensajes returns, replacing the instance
        ' constructed on the line above.
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes()
        Me.Text = "Aduana Etiquetado"

        ' accionRechazar starts at 0 on every Init call.
        Me.accionRechazar = 0
        Try
            limpiarControles(Me)
            Me.gEstadoDocumentoActual = penumEstadoDoc
            Me.gTipoDocumento = pTipoDocumento
            objParent = pParent
            gobjParent = pParent
            ' Zero means there is no existing document. In that case the state is forced to Nuevo
            ' whatever penumEstadoDoc held.
            If pObjDocumento = 0 Then
                'Crear un nuevo documento
                Me.gobjEJBDocumento = New MdlGeneralesEX.WSEDIV2ControlEJB.ClsDocumento
                Me.gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
                MyBase.habilitaBotonesPorEstado(Me.gEstadoDocumentoActual, Me.pTipoRolDocumento, Me.gTipoDocumento, Me.gobjEJBDocumento)
                Me.habilitarDeshabilitarCaptura()
            Else
                Me.obtenerDocumento(pObjDocumento)
                ' This runs after obtenerDocumento, so buttons reflect the loaded document object
                ' and the current state field.
                MyBase.habilitaBotonesPorEstado(Me.gEstadoDocumentoActual, Me.pTipoRolDocumento, Me.gTipoDocumento, Me.gobjEJBDocumento)
                Me.habilitarDeshabilitarCaptura()
            End If
            ' The action runs only after buttons and capture are configured. Ninguno, Liberar and
            ' any unlisted value do nothing.
            Select Case penumAccionInicialDeDocumento
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Aprobar
                    Aprobar()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Autoasignar
                    Autoasignar("", "")
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Copiar
                    Copiar()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Guardar
                    Guardar()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Imprimir
                    imprimirDocumento()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Incidencias
                    mostrarIncidencias(gobjEJBDocumento)
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Nuevo
                    Nuevo()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Rechazar
                    Rechazar()
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Ninguno
                Case MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Liberar

                Case Else

            End Select
        Catch ex As Exception
            ' Failures from loading or from the initial action end here and are not rethrown.
            MessageBox.Show("´" & "Código(3):Problema al cargar el documento, Informe al administrador del sistema documento")
        End Try
    End Sub

End Class
