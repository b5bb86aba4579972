' Prepares a document form when it is opened and fills it from the loaded document. Init resets
' the message control and the form's controls, and stores the state, document type, user role and
' parent in shared fields. It then loads the document when it is not new, sets buttons and capture
' by state and role, and finally runs the action the caller asked for. mostrarDatos copies the
' loaded gobjEJBDocumento into the text boxes and writes the form caption back into that object.
Imports MdlGeneralesEX

Partial Public Class documentoComputo
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

    Public Shadows Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, ByVal pTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = 0) Implements MdlGeneralesEX.IPantallaDeDocumento.Init

        ' The message control is created and then replaced by the instance its
        ' ActualizaControlMensajes returns, so later messages use the updated one.
        Mod_valmelix.PAR_ControlMensajes = New clControlMensajes
        Mod_valmelix.PAR_ControlMensajes = Mod_valmelix.PAR_ControlMensajes.ActualizaControlMensajes


        obj = pParent
        Try

            '1) limpiar controles
            mdlGenerales.limpiarControles(Me)
            ' These fields are set before the branch below because habilitaBotonesPorEstado reads
            ' them afterwards.
            gEstadoDocumentoActual = penumEstadoDoc

            gobjParent = pParent
            Me.pTipoRolDocumento = pTipoRolDocumento
            gTipoDocumento = pTipoDocumento

            ' A new document has nothing to load, so this branch only disables the controls.
            If penumEstadoDoc = mdlGenerales.enumEstadoDeDocumento.enumNuevo Then
                'deshabilitar controles
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
            Else
                ' With an id of 0 the document is fetched and shown at once. With any other id
                ' only obtenerDocumento runs here, and this method does not fill the boxes.
                If pObjDocumento = 0 Then
                    obtenerDocumento(pObjDocumento)
                    mostrarDatos()
                Else
                    obtenerDocumento(pObjDocumento)
                End If
            End If

            'desactivamos controles de captura
            'todos los documentos inician deshabilitados y en modo de solo lectura
            mdlGenerales.habilitaDeshabilitaControles(Me, False)

            'habilitamos los botones de acuerdo al estado del documento y rol del usuario
            habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            ' Capture is adjusted after the buttons, on top of the read-only state set just above.
            habilitarDeshabilitarCaptura()

            'si el documento se envio desde la bandeja de entrada con alguna accion inicial a realizar
            'la ejecutamos
            Select Case penumAccionInicialDeDocumento
                ' The requested action runs only after loading and button setup, so it works on
                ' gobjEJBDocumento as loaded above.
                Case enumAccionesDeDocumento.enumAprobar
                    Aprobar()
                Case enumAccionesDeDocumento.enumAutoasignar
                    Autoasignar("", "")
                Case enumAccionesDeDocumento.enumCopiar
                    Copiar()
                Case enumAccionesDeDocumento.enumGuardar
                    Guardar()
                Case enumAccionesDeDocumento.enumImprimir
                    imprimirDocumento()
                Case enumAccionesDeDocumento.enumMostrarIncidencias
                    mdlGenerales.mostrarIncidencias(gobjEJBDocumento)
                Case enumAccionesDeDocumento.enumNuevo
                    Nuevo()
                Case enumAccionesDeDocumento.enumRechazar
                    Rechazar()
                ' enumNinguno and ModificarCamion fall through without doing anything.
                Case enumAccionesDeDocumento.enumNinguno

                Case enumAccionesDeDocumento.ModificarCamion
            End Select
        Catch ex As Exception
            ' Any exception above, including one raised by the initial action, ends here with only
            ' this message, and the remaining steps are skipped.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento")
        End Try
    End Sub

    ''' <summary>
    ''' With blnInicializaBloqueEncabezado = False the code, creation date and state boxes keep
    ''' their current values. Errors reach the outer Catch, which shows a message; the remaining
    ''' fields stay unfilled.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim cantidadDeRenglones As Integer = 0
        Dim indiceRenglon As Integer = 0
        Try
            If blnInicializaBloqueEncabezado = True Then
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
                txtEstado.Text = gobjEJBDocumento.estado_documento
            End If

            ' The form caption is copied into the document's description and subject, so showing
            ' the data also changes gobjEJBDocumento.
            gobjEJBDocumento.descripcion = Me.Text
            gobjEJBDocumento.asunto = Me.Text
            ' Example: nombre A, apellido paterno B and apellido materno C give "A B C". If
            ' usuario_Solicitante is Nothing, the call fails and goes to the outer Catch.
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            ' Only the first entry of documentoAduanaMultiple is read. An empty or missing array
            ' raises an error here.
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana


            'relacion_Archivos
            Try
                ' If relacion_Archivos is Nothing, reading Length raises, and this inner Catch
                ' swallows it, so the company list below is still reached.
                cantidadDeRenglones = gobjEJBDocumento.relacion_Archivos.Length
                For indiceRenglon = 0 To cantidadDeRenglones - 1
                Next
            Catch ex As Exception
            End Try


            'Mostrar relacion de empresas
            Try
                ' The Nothing check skips the company list when there is none. Other errors are
                ' swallowed here and never reach the outer message.
                If gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas IsNot Nothing Then
                    cantidadDeRenglones = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length
                    indiceRenglon = 0
                    For indiceRenglon = 0 To cantidadDeRenglones - 1


                    Next
                End If
            Catch ex As Exception
            End Try



        Catch ex As Exception
            MessageBox.Show("Problema al mostrar los datos del documento, Informe al administrador del sistema: " & ex.Message)
        End Try


    End Sub

End Class
