Partial Public Class documentoModProgramacion
    Inherits System.Windows.Forms.Form

    'Declaración de objetos
    'Estado del documento y el padre del documento

    ''' <summary>
    ''' funcion para realizar la actualizacion del documento
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Guardar()
        'Declaracion de variables
        Dim strValidacion As String = ""

        ' Every path that returns normally resets the cursor at the end.
        Me.Cursor = Cursors.WaitCursor
        'Verificacion de que los datos necesarios estan llenos en el documento
        If validaDatos(strValidacion) = True Then
            ' A new document creates both the general record and the detail in one step.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
                If generacionDeDocumento() = True Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                    MsgBox("Error en creación de documento, verifique su conexción de Internet")
                End If
            Else
                ' Only pending or updating documents may be saved. Any other state does nothing
                ' here, but the buttons are still refreshed below.
                If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.EnEstadoDeActualizacion Then
                    'Verificamos si el documento esta libre para que el usuario pueda operar, en caso de estarlo se hace el autoasignar
                    If validaAutoAsignacion(False) = True Then
                        ' The general record exists without its detail, for example after an
                        ' earlier failed creation, so only the detail is created.
                        If validaExistenciaDeDocumento() = False Then
                            If generacionDeDocumentoDetalle() = False Then
                                gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                                MsgBox(gobjDocumento.mensajes)
                            Else
                                gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                                gblnHuboCambios = True
                                MsgBox("Documento actualizado, No olvide Firmar")
                            End If
                        Else
                            'Ejecusion de la actualización
                            If actualizacionDeDocumento() = True Then
                                gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                                gblnHuboCambios = True
                                MsgBox("Documento actualizado, No olvide Firmar")
                            End If
                        End If
                    Else
                        MsgBox("El documento esta siendo operado por otro usuario")
                    End If
                End If
            End If
            ' Refreshed after every attempt with valid data, so an error state also updates the
            ' toolbar.
            habilitaBotones(gEstadoDocumentoActual)
        Else
            MsgBox("Debe llenar todos los campos" & vbCrLf & strValidacion)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' funcion para aprobar el documento
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Aprobar()
        'Declaramos variables
        Dim strValidacion As String = ""

        Me.Cursor = Cursors.WaitCursor
        If validaDatos(strValidacion) = True Then
            'Verificamos si el documento esta libre para que el usuario pueda operar, en caso de estarlo se hace el autoasignar
            If validaAutoAsignacion(False) = True Then
                ' An editable document saves the user's edits first. The digital signature comes
                ' before the database signature, so the record is not marked signed if the digital
                ' step fails.
                If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Then
                    'Actualizamos el documento para guardar los datos realizados por el usuario
                    If actualizacionDeDocumento() = True Then
                        'Firmamos digitalmente
                        If firmarDocumentoDigitalmente() Then
                            'Firmamos el documento
                            If firmarDocumento() = True Then
                                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True
                                MsgBox(gobjDocumento.mensajes)
                            Else
                                MsgBox("Error al firmar documento " & gobjDocumento.mensajes)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento")
                        End If
                    Else
                        MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                    End If
                ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
                    'Verificamos si el documento ya ha sido autoasignado
                    If Not gobjDocumento.nidautoasignado = "" Then
                        'Ejecutamos la firma digital
                        If firmarDocumentoDigitalmente() Then
                            'Ejecutamos la firma del documento en la BD
                            If firmarDocumento() = True Then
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
                End If
                ' Capture and buttons are reset whether or not signing succeeded.
                habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                habilitaBotones(gEstadoDocumentoActual)
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos " & vbCrLf & strValidacion)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' funcion para auto asignar el documento
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AutoAsignar()
        Me.Cursor = Cursors.WaitCursor

        If validaAutoAsignacion(True) = True Then
            If autoasignarDocumento() = True Then
                ' The form becomes non-modifiable only when the server state after assignment is
                ' 2. Otherwise the current state is kept.
                If gobjDocumento.estadodoc = 2 Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable
                End If
                habilitaBotones(gEstadoDocumentoActual)
                gblnHuboCambios = True
            End If
            ' The server message is shown on success and on failure.
            MsgBox(gobjDocumento.mensajes)
        Else
            MsgBox("El documento esta siendo operado por otro usuario")
            habilitaBotones(gEstadoDocumentoActual)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' funcion para rechazar el documento
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Rechazar()
        'Declaramos variables
        Dim strMotivo As String = ""

        Me.Cursor = Cursors.WaitCursor
        ' A document that is already rejected cannot be rejected again.
        If Not gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Then
            'Verificamos si el documento esta libre para que el usuario pueda operar, en caso de estarlo se hace el autoasignar
            If validaAutoAsignacion(False) = True Then
                'Le pedimos al usuario el motivo de rechazo
                strMotivo = obtenerMotivoRechazo(Me, gobjDocumento)
                'Validamos que el usuario ingrese el motivo del rechazo
                If strMotivo <> "" Then
                    If rechazarDocumento(strMotivo) = True Then
                        MsgBox(gobjDocumento.mensajes)
                        ' The new state is taken from the server rather than set locally. Only the
                        ' status text is forced to "Rejected".
                        gEstadoDocumentoActual = gobjDocumento.estadodoc
                        txtEstado.Text = "Rechazado"
                        gblnHuboCambios = True
                    Else
                        MsgBox("Error al rechazar el documento " & gobjDocumento.mensajes)
                    End If
                    habilitaBotones(gEstadoDocumentoActual)
                Else
                    MsgBox("El documento debe contener un motivo de rechazo")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento ya se encuentra rechazado")
        End If
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' funcion para copiar el documento
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Copiar()
        'Declaracion de objetos
        Dim objDocumento As New clDocumento
        Dim objModProgDocumento As New clModProgramacion
        Dim indice As Integer = 0
        Dim blnSalir As Boolean = False

        Me.Cursor = Cursors.WaitCursor

        ' The current document and detail are kept aside before Nuevo() resets the form, so their
        ' data can be reloaded into the new one.
        objDocumento = gobjDocumento
        objModProgDocumento = gobjModProgDocumento
        If Nuevo() = True Then
            gobjModProgDocumento = objModProgDocumento
            ' The ids and comments are blanked so the next save creates a new record instead of
            ' updating the source document.
            gobjModProgDocumento.nid = ""
            gobjModProgDocumento.niddocumento = ""
            gobjModProgDocumento.comentarios = ""
            gobjOperaciones = gobjModProgDocumento.Operaciones
            If Not gobjOperaciones Is Nothing Then
                For indice = 0 To gobjOperaciones.Length - 1
                    If Not gobjOperaciones(indice) Is Nothing Then
                        ' Each operation loses its link to the source detail. Null entries in the
                        ' array are skipped.
                        gobjOperaciones(indice).nidmodprogramacion = ""
                    End If
                Next
            End If
            ' Fills the form from the copied data. The copy is not saved until Guardar runs.
            mostrarDatos(False)
        End If

        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' funcion que re carga el documento con la información almacenada en la BD
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Deshacer()
        ' Reloads with the current state, document and parent, discarding any unsaved edits.
        Init(gEstadoDocumentoActual, gobjDocumento, gobjParent, enumAccionesDeDocumento.SinAccion)
    End Sub
#Region "Botones de la barra de herramientas"
    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Salir()
    End Sub
    Private Sub tlbarBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnNuevo.Click
        Nuevo()
    End Sub
    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        Guardar()
    End Sub
    Private Sub tlbarBtnAprobar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAprobar.Click
        Aprobar()
    End Sub
    Private Sub tlbarBtnAutoasignar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAutoasignar.Click
        AutoAsignar()
    End Sub
    Private Sub tlbarBtnRechazar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnRechazar.Click
        Rechazar()
    End Sub
    Private Sub tlbarBtnCopiarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCopiarDocumento.Click
        Copiar()
    End Sub
    Private Sub tlbarBtnDesHacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnDesHacer.Click
        Deshacer()
    End Sub
    Private Sub tlbarBtnIncidencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIncidencias.Click
        mostrarIncidencias(gobjDocumento)
    End Sub
    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        Me.Cursor = Cursors.WaitCursor
        imprimirDocumento()
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub tlbarBtnIzq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIzq.Click
        unDocumentoAtras()
    End Sub
    Private Sub tlbarBtnDer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnDer.Click
        unDocumentoAdelante()
    End Sub
#End Region
    'Buscar viaje por buque
    Private Sub btnBuscarViajePorBuque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViajePorBuque.Click
        Call buscarViajesPorBuque()
    End Sub

    Private Sub buscarTodosLosViajesWS()
        'Declaracion de variables
        Dim Datos As New Collection

        'Realizamos la operación de busqueda común
        Datos = busquedaEnCatalogo("BUQUESPROGRAMADOS", "WS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not Datos Is Nothing Then
            If Datos.Count > 0 Then
                ' Collection indexes start at 1. They hold voyage, vessel id, vessel name,
                ' draught, arrival date and time, then departure date and time.
                txtViaje.Text = Datos(1)
                txtIdBuque.Text = Datos(2)
                txtBuque.Text = Datos(3)
                txtCalado.Text = CStr(Datos(4))
                ' The date and time come back separately and are joined with a space before being
                ' assigned.
                dtpFechaEstimadaArribo.Value = Datos(5) & " " & Datos(6)
                dtpFechaEstimadaPartida.Value = Datos(7) & " " & Datos(8)
            End If
        End If

    End Sub
    Private Sub buscarTodosLosViajesDS()
        'Declaracion de variables
        Dim Datos As New Collection

        'Realizamos la operación de busqueda común
        Datos = busquedaEnCatalogo("BUQUESPROGRAMADOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not Datos Is Nothing Then
            If Datos.Count > 0 Then
                txtViaje.Text = Datos(1)
                txtIdBuque.Text = Datos(2)
                txtBuque.Text = Datos(3)
                txtCalado.Text = CStr(Datos(4))
                dtpFechaEstimadaArribo.Value = Datos(5) & " " & Datos(6)
                dtpFechaEstimadaPartida.Value = Datos(7) & " " & Datos(8)
            End If
        End If

    End Sub
    Private Sub buscarViajesPorBuque()
        'Declaracion de variables
        Dim Datos As New Collection

        'Realizamos la operación de busqueda común
        Datos = busquedaEnCatalogo("BUQUESPROGRAMADOSPORID", "WS", txtIdBuque.Text, PAR_DatosUsuario.sip_naviera, "CATALOGOS", "B", "", Nothing, True, Nothing)

        If Not Datos Is Nothing Then
            If Datos.Count > 0 Then
                txtViaje.Text = Datos(1)
                txtIdBuque.Text = Datos(2)
                txtBuque.Text = Datos(3)
                txtCalado.Text = CStr(Datos(4))
                dtpFechaEstimadaArribo.Value = Datos(5) & " " & Datos(6)
                dtpFechaEstimadaPartida.Value = Datos(7) & " " & Datos(8)
            Else
                MsgBox("No existen viajes programados para este buque y pertenecientes a la naviera")
            End If
        End If

    End Sub
    'Busqueda de un buque extendida del DS
    Private Sub btnBuscarBuque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarBuque.Click
        'Declaracion de variables
        Dim Datos As New Collection

        'Realizamos la operación de busqueda común
        Datos = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not Datos Is Nothing Then
            If Datos.Count > 0 Then
                txtIdBuque.Text = Datos(1)
                txtBuque.Text = Datos(2)
                ' Choosing a vessel triggers a voyage search straight away, so voyage, draught and
                ' dates match the new vessel.
                buscarViajesPorBuque()
            End If
        End If
    End Sub

    'Busqueda de un muelle extendida del DS
    Private Sub btnBuscarMuelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarMuelle.Click
        'Declaracion de variables
        Dim Datos As New Collection

        'Realizamos la operación de busqueda común
        Datos = busquedaEnCatalogo("MUELLES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not Datos Is Nothing Then
            If Datos.Count > 0 Then
                txtIdMuelle.Text = Datos(1)
                txtMuelle.Text = Datos(2)
            End If
        End If
    End Sub
    'Busqueda de un Remolcador extendida del DS
    Private Sub btnBuscarRemolcadores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarRemolcadores.Click
        'Declaracion de variables
        Dim Datos As New Collection

        'Realizamos la operación de busqueda común
        Datos = busquedaEnCatalogo("EMP_REMOLCADORES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not Datos Is Nothing Then
            If Datos.Count > 0 Then
                txtIdRemolcador.Text = Datos(1)
                txtRemolcadores.Text = Datos(2)
            End If
        End If
    End Sub
    'Busqueda de un piloto extendida del DS
    Private Sub btnBuscarPilotos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPilotos.Click
        'Declaracion de variables
        Dim Datos As New Collection

        'Realizamos la operación de busqueda común
        Datos = busquedaEnCatalogo("EMP_PILOTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not Datos Is Nothing Then
            If Datos.Count > 0 Then
                txtIdPiloto.Text = Datos(1)
                txtPilotos.Text = Datos(2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' función para averiguar si el documento es nuevo o requerira actualizacion
    ''' </summary>
    ''' <returns>boolean, true si requiere actualizacion en el documento, false si se debe crear el mismo</returns>
    ''' <remarks></remarks>
    Private Function validaExistenciaDeDocumento() As Boolean
        ' True by default, so any other combination of ids is treated as an existing document to
        ' update.
        Dim blnRetorno As Boolean = True
        'Verificamos que el documento genral hubiera sido generado correctamente
        'En caso de que si se haya generado el documento general pero no el detalle, lo creamos
        If Not gobjDocumento.nid = "" And gobjModProgDocumento.nid = "" Then
            blnRetorno = False
        End If
        Return blnRetorno
    End Function
    ''' <summary>
    ''' Funcion para realizar la generacion de documento
    ''' </summary>
    ''' <returns>regresa verdadero en caso de haberse creado el documento, falso en cualquier otro caso</returns>
    ''' <remarks></remarks>
    Private Function generacionDeDocumento() As Boolean
        Dim blnRetorno As Boolean = False
        Dim strMsg As String
        Dim strCodigoDocumento As String = ""

        strMsg = ""
        ' The header fields are filled before the code is requested.
        gobjDocumento.tipodocumento = CStr(5)
        gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
        gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
        gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
        gobjDocumento.descripcion = "Modificación a la Programacion"
        gobjDocumento.asunto = "Modificación a la Programacion"
        gobjDocumento.nidempresadestino = ""
        'Solicitamos el código del documento
        strMsg = gobjDocumento.obtenerCodigoDeDocumento()
        'Ejecución de alta detalle
        blnRetorno = generacionDeDocumentoDetalle()
        Return blnRetorno
    End Function

    ''' <summary>
    ''' Funcion para realizar la generacion de documento
    ''' </summary>
    ''' <returns>regresa verdadero en caso de haberse creado el documento, falso en cualquier otro caso</returns>
    ''' <remarks></remarks>
    Private Function generacionDeDocumentoDetalle() As Boolean
        Dim blnRetorno As Boolean = False
        Dim strMsg As String
        Dim indice As Integer
        Dim intCantidadOperaciones As Integer

        ' Se requiere que el registro general haya sido creado antes que el detalle
        ' Si no, no se podra crear el detalle y se colocara un estado de error en documento
        strMsg = ""
        intCantidadOperaciones = 0
        ' The detail can only be linked to an existing general record. Without its id nothing is
        ' sent and the document goes to the error state.
        If Not gobjDocumento.nid = "" Then
            gobjModProgDocumento.calado = txtCalado.Value.ToString
            gobjModProgDocumento.comentarios = txtComentarios.Text
            ' Arrival and departure are sent as text, day first, 24-hour clock, minutes without
            ' seconds.
            gobjModProgDocumento.fechaeta = Format(dtpFechaEstimadaArribo.Value, "dd/MM/yyyy HH:mm")
            gobjModProgDocumento.fechaetf = Format(dtpFechaEstimadaPartida.Value, "dd/MM/yyyy HH:mm")
            ' The detail id is blanked before generation and set at 506 only on success. A failed
            ' call therefore leaves it empty, and validaExistenciaDeDocumento will later retry
            ' creation.
            gobjModProgDocumento.nid = ""
            gobjModProgDocumento.niddocumento = gobjDocumento.nid
            ' "0" is sent when no berth was chosen. Pilot, tug and voyage ids are passed as typed
            ' and may be empty.
            gobjModProgDocumento.nidmuelle = "0"
            If txtIdMuelle.Text <> "" Then
                gobjModProgDocumento.nidmuelle = txtIdMuelle.Text
            End If
            gobjModProgDocumento.muelle = txtMuelle.Text
            gobjModProgDocumento.nidpilotos = txtIdPiloto.Text
            gobjModProgDocumento.pilotos = txtPilotos.Text
            gobjModProgDocumento.nidremolcador = txtIdRemolcador.Text
            gobjModProgDocumento.remolcador = txtRemolcadores.Text
            gobjModProgDocumento.nidviaje = txtViaje.Text
            gobjModProgDocumento.tipo_operacion = cmbTipoDeOperacion.Value
            gobjModProgDocumento.nombretipo_operacion = cmbTipoDeOperacion.Text
            gobjModProgDocumento.nidbuque = txtIdBuque.Text
            gobjModProgDocumento.buque = txtBuque.Text
            ' Cleared first so an empty grid saves no operations instead of resending the previous
            ' list.
            gobjModProgDocumento.Operaciones = Nothing

            If gridTipoOperacionSeleccionada.Rows.Count > 0 Then
                ' ReDim takes the upper bound, not the length. For example, 3 grid rows give
                ' ReDim(2), which is indices 0 to 2, one slot per row.
                intCantidadOperaciones = gridTipoOperacionSeleccionada.Rows.Count - 1
                ReDim gobjOperaciones(intCantidadOperaciones)
                For indice = 0 To gridTipoOperacionSeleccionada.Rows.Count - 1
                    gobjOperaciones(indice) = New clModProgramacionOperacion
                    gobjOperaciones(indice).nidmodprogramacion = ""
                    gobjOperaciones(indice).nidbuqueoperacion = gridTipoOperacionSeleccionada.Rows(indice).Cells("NID").Value.ToString
                    gobjOperaciones(indice).nombre_operacion = gridTipoOperacionSeleccionada.Rows(indice).Cells("DESCRIPCION").Value.ToString
                Next

                gobjModProgDocumento.Operaciones = gobjOperaciones
            End If
            strMsg = gobjDocumento.generarDocumento(gobjModProgDocumento)

            ' A numeric reply is taken as the new detail id. Any other text counts as failure.
            If IsNumeric(strMsg) = True Then
                txtEstado.Text = gobjDocumento.nombre_estadodoc
                txtCodigo.Text = gobjDocumento.codigo
                'Cuando el documento ha sido generado, colocamos los datos en el documento para evitar crear dos veces el mismo
                gobjModProgDocumento.nid = strMsg
                ' The result of the auto-assignment is not checked. Creation is reported as
                ' successful regardless.
                autoasignarDocumento()
                blnRetorno = True
            Else
                gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
            End If
        Else
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
        End If
        Return blnRetorno
    End Function
End Class
