' Runs the toolbar actions of the multiple-services request form: approve, self-assign, reject,
' copy, undo and exit, plus building a new document header. Each action checks the form-level
' state gEstadoDocumentoActual and calls helpers in a fixed order (validation, lock check, digital
' signature, signing, update), continuing only while each step succeeds. It then updates
' gEstadoDocumentoActual, txtEstado, gblnHuboCambios and the enabled buttons and fields. Data
' flows through the shared gobjDocumento and gobjSolicitudMultiple. Whenever the request is
' reloaded or copied, the child arrays (gobjSMMercancias, gobjSMContenedores, gobjSMVehiculos) are
' reassigned before mostrarDatos redraws the form, and Salir reads gblnHuboCambios to decide
' whether the parent list queries again.
Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

#Region " Aqui van los metodos que ejecutaran los botones de la forma "
    'Herramienta aprobar
    Private Sub Aprobar()
        ' Handed to validaDatos and shown in the final message when validation fails, so the user
        ' sees which fields are missing.
        Dim strMensajesValidacion As String = ""
        Dim strResultado As String = ""


        ' Reset to the default cursor at the end of the method, which every branch reaches.
        Cursor = Cursors.WaitCursor

        ' Order matters: data completeness is checked first, then that this user holds the
        ' document (validaAutoAsignacion), and only then does the current state choose the signing
        ' path.
        If validaDatos(strMensajesValidacion) Then
            If validaAutoAsignacion(False) Then
                ' Pending approval runs digital signature, then firmarDocumento, then the update
                ' with "G". Each step runs only if the one before succeeded, so a failed signature
                ' leaves the state untouched.
                If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Then
                    If firmarDocumentoDigitalmente() Then
                        If firmarDocumento() Then
                            If actualizacionDeDocumento("G") Then
                                ' Set to Aprobado first. The branches below may advance it to
                                ' Terminado once the generated folio has been reloaded.
                                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                'Generar DIEX
                                strResultado = gobjDocumento.mensajes

                                ' For company "1" and maneuver "E", only article 4 or 5, or
                                ' article 3 with IdRecinto_Hasta "63" and a non-empty
                                ' Folio_Entrada, reloads the request. In every other combination
                                ' strResultado keeps the messages returned by the update.
                                If PAR_DatosUsuario.nidempresa.ToString = "1" Then
                                    If gobjSolicitudMultiple.Tipo_Maniobra.ToString = "E" Then
                                        If (gobjSolicitudMultiple.Articulo.ToString = "4" Or gobjSolicitudMultiple.Articulo.ToString = "5") Then
                                            ' Replaces the form's request with the stored one so
                                            ' that folios generated during approval appear. The
                                            ' child arrays are reassigned so the grids match the
                                            ' reloaded object rather than the old one.
                                            gobjSolicitudMultiple = gobjDocumento.obtenerDocumento

                                            gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                                            gobjSMContenedores = gobjSolicitudMultiple.Contenedores
                                            gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
                                            gobjSMVehiculosDuplicados = gobjSolicitudMultiple.VehiculosDuplicados

                                            gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                                            ' Redraws the form from the reloaded request and its
                                            ' children before the success message is built.
                                            mostrarDatos(False)

                                            ' Article 4 or 5 reports the programming folio, while
                                            ' the article 3 branch below reports the entry folio.
                                            strResultado = "Proceso Exitoso!, documento Firmado, folio de Programación Generado " & gobjSolicitudMultiple.Folio_Programacion
                                        ElseIf gobjSolicitudMultiple.Articulo.ToString = "3" And gobjSolicitudMultiple.IdRecinto_Hasta.ToString = "63" And Not gobjSolicitudMultiple.Folio_Entrada.ToString = "" Then
                                            ' Same reload sequence as the article 4 or 5 branch,
                                            ' reached only when the document already carries an
                                            ' entry folio.
                                            gobjSolicitudMultiple = gobjDocumento.obtenerDocumento

                                            gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                                            gobjSMContenedores = gobjSolicitudMultiple.Contenedores
                                            gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
                                            gobjSMVehiculosDuplicados = gobjSolicitudMultiple.VehiculosDuplicados

                                            gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                                            mostrarDatos(False)

                                            strResultado = "Proceso Exitoso!, documento Firmado, folio Generado " & gobjSolicitudMultiple.Folio_Entrada
                                        End If

                                    End If
                                Else
                                    ' Other companies with maneuver "E" and article 1 or 2
                                    ' self-assign and sign again with "1","1". Because of AndAlso,
                                    ' firmar is called only if autoasignar returned True.
                                    If PAR_DatosUsuario.nidempresa.ToString <> "1" _
                                    AndAlso gobjSolicitudMultiple.Tipo_Maniobra.ToString = "E" AndAlso (gobjSolicitudMultiple.Articulo.ToString = "1" Or gobjSolicitudMultiple.Articulo.ToString = "2") Then
                                        If gobjDocumento.autoasignar("1", "1") AndAlso gobjDocumento.firmar("1", "1") Then
                                        gobjSolicitudMultiple = gobjDocumento.obtenerDocumento

                                        gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                                        gobjSMContenedores = gobjSolicitudMultiple.Contenedores
                                        gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
                                        gobjSMVehiculosDuplicados = gobjSolicitudMultiple.VehiculosDuplicados

                                        gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                                        mostrarDatos(False)

                                        strResultado = "Proceso Exitoso!, documento Firmado, folio Generado " & gobjSolicitudMultiple.Folio_Entrada
                                        Else
                                            ' On this failure gEstadoDocumentoActual stays
                                            ' Aprobado, and the status text and change flag below
                                            ' are still set.
                                            strResultado = "Error al firmar documento " & gobjDocumento.mensajes
                                        End If
                                    End If
                                End If

                                ' Runs after every successful update, whichever post-approval
                                ' branch was taken.
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True

                                MsgBox(strResultado)
                            Else
                                MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                            End If
                        Else
                            MsgBox("Error al firmar documento " & gobjDocumento.mensajes)
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
                    ' A non-modifiable document must already be assigned (nidautoasignado not
                    ' empty). It is signed without calling actualizacionDeDocumento, so no
                    ' captured data is sent.
                    If gobjDocumento.nidautoasignado <> "" Then
                        If firmarDocumentoDigitalmente() Then
                            If firmarDocumento() Then
                                MsgBox(gobjDocumento.mensajes)
                                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True
                            Else
                                MsgBox("Error al firmar documento " & gobjDocumento.mensajes)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento")
                        End If
                    Else
                        MsgBox("Debe primero asignarse el documento")
                    End If
                    'En el caso de la solicitud Múltiple, esta ya se encontrará TermimadoPorCreador, así que en vez de checar que sea Terminado ó TerminadoPorCreador, solo dejo que sea cualquier parte de la verdad
                ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.TerminadoPorCreador Then
                    ' Finished documents are rectified: digital signature, then the update with
                    ' "A". On success the state is always Terminado, even if it was
                    ' TerminadoPorCreador.
                    If firmarDocumentoDigitalmente() Then
                        If actualizacionDeDocumento("A") Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                            strResultado = gobjDocumento.mensajes
                            txtEstado.Text = "Solicitud Rectificada"
                            gblnHuboCambios = True
                            ' Falls back to a fixed success text when the update returned no
                            ' message.
                            strResultado = IIf(strResultado = "", "Documento Firmado y Actualizado con Exito", strResultado)
                            MsgBox(strResultado)
                        Else
                            MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                End If
                'Habilita Botones
                habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                ' Refreshes the buttons after any outcome of the branches above, including failed
                ' signing steps and states that match no branch.
                habilitaBotones(gEstadoDocumentoActual)
            Else
                ' validaAutoAsignacion failed, so the document is taken to be held by another user
                ' and nothing is changed.
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos " & vbCrLf & strMensajesValidacion)
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub AutoAsignar()

        Dim blnEstado As Boolean = True

        Cursor = Cursors.WaitCursor

        ' Passes True here, unlike the False used by the approve and reject paths.
        If validaAutoAsignacion(True) Then
            If autoasignarDocumento() Then
                ' When estadodoc equals 2, the document becomes pending but not modifiable. It
                ' gets full pending approval, with capture enabled, only when nidempresa_proceso
                ' equals the user's company.
                If gobjDocumento.estadodoc = 2 Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable
                    If gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa Then
                        gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                        habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                    End If
                End If
                ' Buttons are refreshed after any successful assignment, whether or not the state
                ' changed.
                habilitaBotones(gEstadoDocumentoActual)
                gblnHuboCambios = True
            End If
            ' Shows the server message on success and on failure of autoasignarDocumento.
            MsgBox(gobjDocumento.mensajes)
        Else
            MsgBox("El documento esta siendo operado por otro usuario")
            ' The buttons are refreshed even though the state did not change.
            habilitaBotones(gEstadoDocumentoActual)
        End If

        Cursor = Cursors.Default

    End Sub

    'Herramienta rechazar
    Private Sub Rechazar()
        Dim strMotivoRechazo As String = ""
        Dim intCancelarFolio As Integer = 0

        Cursor = Cursors.WaitCursor
        'Valido si el documento ya se encuentra rechazado
        If gEstadoDocumentoActual <> enumEstadoDeDocumento.Rechazado Then
            ' Returns 0, 1 or 2. With 0 the document is rejected normally with a reason and a lock
            ' check, with 1 the document and its folio are cancelled, and with 2 nothing is done.
            ' Any other value falls through with no message.
            intCancelarFolio = validarSiCancelaFolio()
            If intCancelarFolio = 0 Then
                If validaAutoAsignacion(False) Then
                    ' An empty reason stops the rejection, and no call is made to
                    ' rechazarDocumento.
                    strMotivoRechazo = obtenerMotivoRechazo(Me, gobjDocumento)
                    If strMotivoRechazo <> "" Then
                        If rechazarDocumento(strMotivoRechazo) Then
                            MsgBox(gobjDocumento.mensajes)
                            ' The new state comes from the document's estadodoc as returned after
                            ' rejecting, not from a fixed value.
                            gEstadoDocumentoActual = gobjDocumento.estadodoc
                            txtEstado.Text = "Rechazado"
                            gblnHuboCambios = True
                            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                        Else
                            MsgBox("Error al rechazar el documento " & gobjDocumento.mensajes)
                        End If
                        ' Runs after both success and failure of rechazarDocumento, but not when
                        ' no reason was given.
                        habilitaBotones(gEstadoDocumentoActual)

                    Else
                        MsgBox("El documento debe contener un motivo de rechazo")
                    End If
                Else
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            ElseIf intCancelarFolio = 1 Then
                ' This path asks for no reason and does no lock check, and the state is set
                ' straight to Rechazado.
                If cancelarDocumentoYFolio() Then
                    MsgBox(gobjDocumento.mensajes)
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado
                    txtEstado.Text = "Rechazado"
                    gblnHuboCambios = True
                    habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                Else
                    MsgBox("Error al rechazar el documento " & gobjDocumento.mensajes)
                End If
                habilitaBotones(gEstadoDocumentoActual)
            ElseIf intCancelarFolio = 2 Then
                MsgBox("Documento no rechazado, el Folio de Exportación sigue activo")
            End If
        Else
            MsgBox("El documento ya se encuentra rechazado")
        End If
        Cursor = Cursors.Default

    End Sub

    Private Sub Copiar()
        Dim objDocumento As clDocumento = New clDocumento
        Dim objSolicitudMultiple As Object = New clSolMultiple
        Dim iCtrl As Integer = 0
        Dim blnRegistroCopiado As Boolean = False

        Cursor = Cursors.WaitCursor
        ' Keeps references to the current document and request before Nuevo() sets up a new
        ' document.
        objDocumento = Me.gobjDocumento
        objSolicitudMultiple = Me.gobjSolicitudMultiple

        If Nuevo() Then 'Si da de alta un nuevo documento

            ' The request saved before Nuevo() becomes the new document's request. Its ids,
            ' folios, dates and status are blanked so it is treated as a fresh record.
            gobjSolicitudMultiple = DirectCast(objSolicitudMultiple, clSolMultiple)

            gobjSolicitudMultiple.Nid = ""
            gobjSolicitudMultiple.Niddocumento = ""
            gobjSolicitudMultiple.Folio_Entrada = ""
            gobjSolicitudMultiple.Fecha_Solicitud = ""
            gobjSolicitudMultiple.Folio_Programacion = ""
            gobjSolicitudMultiple.Fecha_Programacion = ""
            gobjSolicitudMultiple.Fecha_Rectificacion = ""
            gobjSolicitudMultiple.Fecha_Entrada = ""
            gobjSolicitudMultiple.Estado = ""

            ' Each child's NidPadre is cleared so it is not tied to the source request. Nothing
            ' arrays and Nothing entries are skipped, so a request with no goods or containers
            ' copies cleanly.
            gobjSMMercancias = gobjSolicitudMultiple.Mercancias
            If Not gobjSMMercancias Is Nothing Then
                For iCtrl = 0 To gobjSMMercancias.Length - 1
                    If Not gobjSMMercancias(iCtrl) Is Nothing Then
                        gobjSMMercancias(iCtrl).NidPadre = ""
                    End If
                Next
            End If

            gobjSMContenedores = gobjSolicitudMultiple.Contenedores
            If Not gobjSMContenedores Is Nothing Then
                For iCtrl = 0 To gobjSMContenedores.Length - 1
                    If Not gobjSMContenedores(iCtrl) Is Nothing Then
                        gobjSMContenedores(iCtrl).NidPadre = ""
                    End If
                Next
            End If

            gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
            If Not gobjSMVehiculos Is Nothing Then
                For iCtrl = 0 To gobjSMVehiculos.Length - 1
                    If Not gobjSMVehiculos(iCtrl) Is Nothing Then
                        gobjSMVehiculos(iCtrl).NidPadre = ""
                    End If
                Next
            End If

            ' Warehouse movements and rectifications are not carried over to the copy.
            gobjSMMovAlmacenes = Nothing
            gobjSMRectificaciones = Nothing

            ' Shows the copied data on the form when Nuevo() succeeded; when it failed the form is
            ' left unchanged.
            mostrarDatos(False)

        End If
        Cursor = Cursors.Default


    End Sub

    'Herramienta deshacer
    Private Sub Deshacer()
        ' Re-runs Init with the current state, document and parent and no action, which rebuilds
        ' the form from gobjDocumento.
        Init(Me.gEstadoDocumentoActual, Me.gobjDocumento, Me.gobjParent, enumAccionesDeDocumento.SinAccion)
    End Sub

    'Herramienta salir
    Private Sub Salir()
        ' And does not short-circuit, so both sides are evaluated. The parent list is queried
        ' again only when a parent exists and an action set gblnHuboCambios.
        If Not gobjParent Is Nothing And gblnHuboCambios Then
            gobjParent.ejecutarConsulta()
        End If

        Me.Close()
    End Sub

#End Region

#Region " Aqui van los metodos que preparan y ejecutan la informacion para los metodos de clase de datos"

    'Valida si el objeto es solicitado por primera vez
    Private Function validaExistenciaDeDocumento() As Boolean

        ' Returns False only when the document has an id but the request has none. For example,
        ' nid "15" with Nid "" gives False, while both empty gives True.
        Dim blnEstado As Boolean = True
        'Valido si ya existe el documento pedido
        If gobjDocumento.nid <> "" And gobjSolicitudMultiple.Nid = "" Then
            blnEstado = False
        End If
        Return blnEstado

    End Function

    Private Function generacionDeDocumento() As Boolean

        ' The final result depends only on generacionDeDocumentoDetalle. Everything before it only
        ' fills header fields.
        Dim blnEstado As Boolean = False
        Dim strTextoDocumento As String = ""
        Dim strNoDocumento As String = ""
        'Formamiento del contenido de la informacion del documento
        gobjDocumento.tipodocumento = enumTipoDocumento.SolicitudMultiple
        ' Owner company and user come from the logged-in session in PAR_DatosUsuario.
        gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
        gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
        ' The creation date is taken from the form's date picker as text, not from the system
        ' clock.
        gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
        gobjDocumento.descripcion = "Solicitud Múltiple de Servicios"
        gobjDocumento.asunto = "Solicitud Múltiple de Servicios"
        ' A multiple request is saved with no destination company.
        gobjDocumento.nidempresadestino = ""

        'Obtiene el primer numero de documento
        strNoDocumento = gobjDocumento.obtenerCodigoDeDocumento

        ' Called after the header fields are set, so the detail step works with a complete header.
        blnEstado = generacionDeDocumentoDetalle()

        Return blnEstado

    End Function

#End Region

End Class
