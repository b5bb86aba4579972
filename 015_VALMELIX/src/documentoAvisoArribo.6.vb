' Drives the toolbar actions of the arrival-notice form: saving, approving, self-assigning,
' rejecting, copying, undoing and cancelling, plus catalog lookups that fill vessel and country
' fields. Each action reads the shared form state gEstadoDocumentoActual and calls helpers such as
' validaDatos, validaAutoAsignacion, firmarDocumentoDigitalmente and actualizacionDeDocumento. On
' success it moves the state on and sets gblnHuboCambios. It then calls habilitaBotones, and often
' habilitarDeshabilitarCaptura, so the buttons and inputs match the new state. Results and errors
' reach the user through MsgBox, usually quoting gobjDocumento.mensajes, and most actions show the
' wait cursor while they run.
Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves according to the current state: a NuevoAGuardar document is created through
    ''' generacionDeDocumento. A PendienteDeAprobacion or EnEstadoDeActualizacion document is
    ''' updated, but only once validaAutoAsignacion confirms the current user holds it. A valid
    ''' document in any other state changes nothing and only gets its buttons refreshed.
    ''' </summary>
    Private Sub Guardar()
        ' Passed to validaDatos and shown after the error message when validation fails.
        Dim trace As String = ""

        ' No branch returns early, so every path reaches the cursor reset at the end.
        Me.Cursor = Cursors.WaitCursor

        If validaDatos(trace) Then
            If gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
                ' On success the document waits for a signature as PendienteDeAprobacion, and
                ' guardarClienteLocal and guardarPlantilla run only after creation succeeded.
                If generacionDeDocumento() Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                    guardarClienteLocal()
                    guardarPlantilla()
                Else
                    ' A failed creation puts the form into ErrorEnDocumento, which habilitaBotones
                    ' then receives.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                    MsgBox("Error en creación de documento, verifique su conexción de Internet")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Or gEstadoDocumentoActual = enumEstadoDeDocumento.EnEstadoDeActualizacion Then
                'Validamos auto asignacion
                If validaAutoAsignacion(False) Then

                    ' When no existing record is reported, only the detail is generated; otherwise
                    ' the whole document is updated with action code "U".
                    If Not validaExistenciaDeDocumento() Then
                        If Not generacionDeDocumentoDetalle() Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                            MsgBox(gobjDocumento.mensajes)
                        Else
                            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            MsgBox("Documento actualizado, No olvide Firmar")
                        End If
                    Else
                        ' Unlike the detail-only branch, this branch also stores the local client
                        ' and template data.
                        If actualizacionDeDocumento("U") Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            guardarClienteLocal()
                            guardarPlantilla()
                            MsgBox("Documento actualizado, No olvide Firmar")
                        Else
                            MsgBox(gobjDocumento.mensajes)
                        End If
                    End If
                Else
                    ' The state is left unchanged when another user holds the document.
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            End If
            ' Runs after every save attempt that passed validation, including failed ones, so the
            ' toolbar follows whatever state was reached.
            habilitaBotones(gEstadoDocumentoActual)
        Else
            MsgBox("Debe llenar todos los campos, verifique :" + Chr(13) + Chr(10) + trace)
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Signs the document. Without a cancellation request, three states are handled.
    ''' PendienteDeAprobacion signs and updates, and PendienteDeAprobacionNoModificable signs once
    ''' the document has an assignee. A Terminado or TerminadoPorCreador document enabled for
    ''' rectification is re-signed with action "A". With gblnesSolicitudDeCancelacion set, the
    ''' method instead approves the pending cancellation with action "X" after a Yes/No prompt.
    ''' </summary>
    Private Sub Aprobar()
        ' Starts True and is cleared only when the processing company is "1" and no vessel id was
        ' entered, which blocks signing.
        Dim bExistenOperaciones As Boolean = True
        Dim trace As String = ""
        Dim traza As String = ""
        ' Update action code sent to actualizacionDeDocumento: "U" by default, replaced by "G"
        ' when the user's company id is "1".
        Dim tipo_actualizacion As String = "U"

        Me.Cursor = Cursors.WaitCursor

        If Not gblnesSolicitudDeCancelacion Then


            If validaDatos(trace) Then
                If validaAutoAsignacion(False) Then
                    If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Then
                        ' For example, nidempresa_proceso "1" with an empty txtIdBuque produces
                        ' the vessel key message instead of signing; any other processing company
                        ' skips this check.
                        If gobjDocumento.nidempresa_proceso = "1" And txtIdBuque.Text = "" Then
                            bExistenOperaciones = False
                        End If
                        If bExistenOperaciones Then
                            ' The digital signature must succeed before firmarDocumento runs, and
                            ' the record update runs only after both; any failure stops the chain
                            ' with its own message and leaves the state unchanged.
                            If firmarDocumentoDigitalmente() Then
                                If firmarDocumento() Then
                                    tipo_actualizacion = "U"
                                    If PAR_DatosUsuario.nidempresa.ToString = "1" Then
                                        tipo_actualizacion = "G"
                                    End If
                                    If Not actualizacionDeDocumento(tipo_actualizacion) Then
                                        MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                                    Else
                                        ' The state passes through Aprobado and ends at Terminado,
                                        ' which is the value the caption, input and button refresh
                                        ' below receive.
                                        gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                        txtEstado.Text = "Firmado"
                                        gblnHuboCambios = True
                                        gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                                        mostrarDatos(False)

                                        ' The trip id is read from gobjAvisoDeArribo.nidviaje
                                        ' after the update, and only for company "1"; otherwise
                                        ' traza stays empty and only the base message appears.
                                        If PAR_DatosUsuario.nidempresa.ToString = "1" Then
                                            traza = "Proceso Exitoso!, documento Firmado, VID Generado " & gobjAvisoDeArribo.nidviaje
                                        End If

                                        MsgBox("Proceso Exitoso!, documento Firmado" + Chr(13) + Chr(10) + traza)

                                    End If
                                Else
                                    MsgBox("Error al firmar documento " & gobjDocumento.mensajes)
                                End If
                            Else
                                MsgBox("Error al firmar digitalmente el documento", MsgBoxStyle.OkOnly)
                            End If
                        Else
                            MsgBox("Antes de aprobar, verifique la Clave del Buque", MsgBoxStyle.OkOnly)
                        End If
                    ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
                        'NO SE PUEDE MODIFICAR!

                        If gobjDocumento.nidautoasignado <> "" Then


                            ' Requires a non-empty nidautoasignado; unlike the editable branch, no
                            ' actualizacionDeDocumento call follows the signature here.
                            If firmarDocumentoDigitalmente() Then
                                If firmarDocumento() Then
                                    gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                    txtEstado.Text = "Firmado"
                                    gblnHuboCambios = True
                                    ' A numeric mensajes after signing is taken as the assigned
                                    ' trip number: it is shown in txtViaje, stored in nidviaje,
                                    ' and the vessel inputs are locked. For example, mensajes
                                    ' "1234" shows trip 1234 and appends it to the success text,
                                    ' while non-numeric text leaves traza empty.
                                    If IsNumeric(gobjDocumento.mensajes) Then

                                        '                               Visualizacion de VID
                                        btnBuscarBuque.Enabled = False
                                        txtIdBuque.Enabled = False
                                        txtNombre_Buque.Enabled = False

                                        lblViaje.Visible = True
                                        txtViaje.Visible = True
                                        txtViaje.Text = gobjDocumento.mensajes
                                        gobjAvisoDeArribo.nidviaje = txtViaje.Text

                                        traza = " con asignación de Viaje Lorvotix No. " & gobjAvisoDeArribo.nidviaje

                                    End If
                                    MsgBox("Proceso Exitoso!, documento Firmado" + traza)
                                Else
                                    MsgBox("Error al firmar documento " & gobjDocumento.mensajes)
                                End If

                            Else
                                MsgBox("Error al firmar digitalmente el documento", MsgBoxStyle.OkOnly)
                            End If
                        Else

                            MsgBox("Debe primero asignarse el documento")

                        End If

                    ElseIf (gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado Or gEstadoDocumentoActual = enumEstadoDeDocumento.TerminadoPorCreador) And gblnSeHabilitaParaRectificar Then
                        ' Rectification needs gblnSeHabilitaParaRectificar and a Terminado or
                        ' TerminadoPorCreador state; it signs digitally and updates with action
                        ' "A" without calling firmarDocumento.
                        If firmarDocumentoDigitalmente() Then
                            If actualizacionDeDocumento("A") Then
                                gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                                traza = gobjDocumento.mensajes
                                txtEstado.Text = "Aviso de Arribo Rectificado"
                                gblnHuboCambios = True
                                ' An empty server message is replaced by a default success text; a
                                ' non-empty one is shown as received.
                                traza = IIf(traza = "", "Documento Firmado y Actualizado con Exito", traza)
                                MsgBox(traza, vbOKOnly)
                            Else
                                MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento", MsgBoxStyle.OkOnly)
                        End If
                    End If
                    ' Runs after all three state branches, and also when the state matches none of
                    ' them.
                    habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                    habilitaBotones(gEstadoDocumentoActual)
                Else
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            Else
                MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" + Chr(13) + Chr(10) + trace)
            End If
        Else


            ' The prompt adds a line when tieneManifiestoCargado is "1"; answering No skips
            ' everything, including the input and button refresh.
            If MsgBox(PAR_DatosUsuario.NUsuario & " estas seguro de querer cancelar el Viaje " & txtViaje.Text & " del buque " & txtNombre_Buque.Text & IIf(gobjAvisoDeArribo.tieneManifiestoCargado = "1", vbCrLf & " y cuenta con Manifiesto", ""), MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If firmarDocumentoDigitalmente() Then
                    gblnseApruebaCancelacion = True 'se le notifique al creador la cancelcaion

                    ' The same "X" code is sent by Cancelar and by Rechazar. Here
                    ' gblnseApruebaCancelacion is set first, whereas Rechazar fills
                    ' motivoNocancelacion and Cancelar fills txtMotivoDeCancelacion.
                    If actualizacionDeDocumento("X") Then
                        gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                        txtEstado.Text = "Cancelacón de Aviso de Arribo"
                        gblnHuboCambios = True
                        MsgBox("Aprobación de Cancelación Existosa")
                    Else
                        MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                    End If

                Else
                    MsgBox("Error al firmar digitalmente el documento", MsgBoxStyle.OkOnly)
                End If
                habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                habilitaBotones(gEstadoDocumentoActual)
            End If
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Claims the document for the current user, calling validaAutoAsignacion with True where the
    ''' other actions pass False. After a successful autoasignarDocumento, an estadodoc of 2 makes
    ''' the document PendienteDeAprobacionNoModificable. It becomes the editable
    ''' PendienteDeAprobacion when the processing company equals the user's company, and only that
    ''' case also refreshes the inputs.
    ''' </summary>
    Private Sub AutoAsignar()


        Me.Cursor = Cursors.WaitCursor

        If validaAutoAsignacion(True) Then

            If autoasignarDocumento() Then
                If gobjDocumento.estadodoc = 2 Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable
                    If gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa Then
                        gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                        habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                    End If
                End If
                habilitaBotones(gEstadoDocumentoActual)
                gblnHuboCambios = True
            End If
            ' Shown whether or not the assignment succeeded, so it carries either the confirmation
            ' or the error text.
            MsgBox(gobjDocumento.mensajes)

        Else
            MsgBox("El documento esta siendo operado por otro usuario")
            ' The buttons are refreshed even when the claim is refused; the state keeps its old
            ' value.
            habilitaBotones(gEstadoDocumentoActual)
        End If

        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Rejects the document, or, when gblnesSolicitudDeCancelacion is set, turns down a
    ''' cancellation request. Both paths ask for a reason through obtenerMotivoRechazo and proceed
    ''' only if it is not empty.
    ''' </summary>
    Private Sub Rechazar()
        Dim motivosDeRechazo As String = ""

        Me.Cursor = Cursors.WaitCursor

        If Not gblnesSolicitudDeCancelacion Then
            ' A document that is already Rechazado cannot be rejected again.
            If gEstadoDocumentoActual <> enumEstadoDeDocumento.Rechazado Then
                If validaAutoAsignacion(False) Then

                    motivosDeRechazo = mdlGenerales.obtenerMotivoRechazo(Me, gobjDocumento)
                    If motivosDeRechazo <> "" Then
                        If rechazarDocumento(motivosDeRechazo) Then
                            MsgBox(gobjDocumento.mensajes)
                            ' The new state is taken from estadodoc after rechazarDocumento rather
                            ' than from a fixed value.
                            gEstadoDocumentoActual = CType(gobjDocumento.estadodoc, enumEstadoDeDocumento)
                            txtEstado.Text = "Rechazado"
                            gblnHuboCambios = True
                        Else
                            MsgBox("Error al rechazar el documento " & gobjDocumento.mensajes)
                        End If
                        ' Reached after either outcome of rechazarDocumento, but not when the
                        ' reason is empty.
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
        Else

            ' The reason is stored as motivoNocancelacion before the "X" update; this path makes
            ' no digital signature call first, unlike the other "X" callers.
            gobjAvisoDeArribo.motivoNocancelacion = mdlGenerales.obtenerMotivoRechazo(Me, gobjDocumento)
            If gobjAvisoDeArribo.motivoNocancelacion <> "" Then
                If actualizacionDeDocumento("X") Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                    txtEstado.Text = "Cancelacón de Aviso de Arribo Exitosa"
                    gblnHuboCambios = True
                    MsgBox("Aviso de Arribo Cancelado con Exito")
                Else
                    MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                End If

                ' Runs only when a reason was given; an empty reason leaves the form untouched and
                ' shows no message.
                habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                habilitaBotones(gEstadoDocumentoActual)

            End If
        End If

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Starts a new document prefilled with the current arrival notice. The current objects are
    ''' held in locals, Nuevo() resets the form, and the held notice is put back into
    ''' gobjAvisoDeArribo. Its ids, trip, manifest flag and cancellation data are cleared,
    ''' estadoDelBuque becomes "R", and the four Modifico_ flags are set to "S". Nothing happens if
    ''' Nuevo returns False.
    ''' </summary>
    Private Sub Copiar()
        Dim x As Integer = 0
        Dim nuevoDocumento As New clDocumento
        Dim nuevoAvisoDeArribo As New clAvisoDeArribo

        Me.Cursor = Cursors.WaitCursor

        ' Captured before Nuevo runs so the current notice can be put back into gobjAvisoDeArribo
        ' afterwards.
        nuevoDocumento = gobjDocumento
        nuevoAvisoDeArribo = gobjAvisoDeArribo

        'Realizamos primeramente el alta del nuevo documento, con la información del aviso que se copiará
        If Nuevo() Then
            gobjAvisoDeArribo = nuevoAvisoDeArribo  'Limpiamos el documento
            gobjAvisoDeArribo.nid = ""
            gobjAvisoDeArribo.niddocumento = ""
            gobjAvisoDeArribo.nidviaje = ""
            gobjAvisoDeArribo.tieneManifiestoCargado = "0"
            gobjAvisoDeArribo.seApruebaCancelacion = ""
            gobjAvisoDeArribo.estadoDelBuque = "R"
            gobjAvisoDeArribo.Modifico_Archivos = "S"
            gobjAvisoDeArribo.Modifico_Maniobristas = "S"
            gobjAvisoDeArribo.Modifico_Navieras = "S"
            gobjAvisoDeArribo.Modifico_Operaciones = "S"
            gobjAvisoDeArribo.motivoCancelacion = ""
            gobjAvisoDeArribo.motivoNocancelacion = ""

            ' Handler rows keep their data but lose the link to the old notice; Nothing entries in
            ' the array are skipped.
            gobjManiobristas = gobjAvisoDeArribo.Maniobristas
            If Not gobjManiobristas Is Nothing Then
                For x = 0 To gobjManiobristas.Length - 1
                    If Not gobjManiobristas(x) Is Nothing Then
                        gobjManiobristas(x).nidavisoarribo = ""
                    End If
                Next
            End If

            ' Operation rows are unlinked the same way, and a Nothing array is left as it is.
            gobjOperaciones = gobjAvisoDeArribo.Operaciones
            If Not gobjOperaciones Is Nothing Then
                For x = 0 To gobjOperaciones.Length - 1
                    If Not gobjOperaciones(x) Is Nothing Then
                        gobjOperaciones(x).nidavisoarribo = ""
                    End If
                Next
            End If

            ' Attachments are not carried over: the list is dropped and gobjAnexos is set to
            ' match.
            gobjAvisoDeArribo.Anexos = Nothing
            gobjAnexos = gobjAvisoDeArribo.Anexos

            ' Redraws the form from the cleared notice so the copy is visible before it is saved.
            mostrarDatos(False)

        End If

        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Reinitializes the form through Init with the current state, document and parent, and
    ''' SinAccion as the pending action.
    ''' </summary>
    Private Sub Deshacer()
        Init(gEstadoDocumentoActual, gobjDocumento, gobjParent, mdlGenerales.enumAccionesDeDocumento.SinAccion)
    End Sub

    ''' <summary>
    ''' Requests cancellation of the trip. After the user confirms, rejected documents and vessels
    ''' in state "A" or "X" are refused. Otherwise a reason is required in txtMotivoDeCancelacion,
    ''' the document is signed digitally and then updated with action "X". The wait cursor is set
    ''' only after confirmation.
    ''' </summary>
    Private Sub Cancelar()

        If MsgBox("Esta seguro de querer cancelar el Viaje " & txtViaje.Text & " del buque " & txtNombre_Buque.Text, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Me.Cursor = Cursors.WaitCursor

            If gEstadoDocumentoActual <> enumEstadoDeDocumento.Rechazado Then
                If gobjAvisoDeArribo.estadoDelBuque = "A" Or gobjAvisoDeArribo.estadoDelBuque = "X" Then
                    MsgBox("El buque se encuentra Atracado, o ya se encuentra cancelado, no es posible cancelarlo", MsgBoxStyle.Information)
                Else

                    txtMotivoDeCancelacion.Text = mdlGenerales.obtenerMotivoRechazo(Me, gobjDocumento)
                    If txtMotivoDeCancelacion.Text <> "" Then
                        If firmarDocumentoDigitalmente() Then
                            If actualizacionDeDocumento("X") Then
                                gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado
                                txtEstado.Text = "Cancelacón de Aviso de Arribo"
                                gblnHuboCambios = True
                                MsgBox("Aviso de Arribo solicitado a Cancelación espere su Aprobación o Rechazo", MsgBoxStyle.Information)
                            Else
                                MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes, MsgBoxStyle.Information)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento", MsgBoxStyle.OkOnly)
                        End If
                        habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                        habilitaBotones(gEstadoDocumentoActual)

                        ' Disabled after habilitaBotones so these three buttons stay off whatever
                        ' habilitaBotones enabled for the new state.
                        tlbarBtnCancelar.Enabled = False
                        tlbarBtnRechazar.Enabled = False
                        tlbarBtnRectificar.Enabled = False

                    Else
                        MsgBox("La cancelación del Aviso de Arribo debe contener un motivo, favor de especificarlo", MsgBoxStyle.Information)
                    End If
                End If
            Else
                MsgBox("El documento se encuentra rechazado", MsgBoxStyle.Information)
            End If
        End If

        Me.Cursor = Cursors.Default


    End Sub

    ''' <summary>
    ''' The toolbar handlers below only forward to the matching action method, where all the logic
    ''' is.
    ''' </summary>
    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, _
                                      ByVal e As System.EventArgs) _
                                       Handles tlbarBtnCerrar.Click
        Salir()
    End Sub

    Private Sub tlbarBtnNuevo_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles tlbarBtnNuevo.Click
        Nuevo()
    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, _
                                           ByVal e As System.EventArgs) _
                                           Handles tlbarBtnGrabar.Click
        Guardar()
    End Sub

    Private Sub tlbarBtnAprobar_Click(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) _
                                               Handles tlbarBtnAprobar.Click
        Aprobar()
    End Sub

    Private Sub tlbarBtnAutoasignar_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles tlbarBtnAutoasignar.Click
        AutoAsignar()
    End Sub

    Private Sub tlbarBtnRechazar_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles tlbarBtnRechazar.Click
        Rechazar()
    End Sub

    Private Sub tlbarBtnCopiarDocumento_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles tlbarBtnCopiarDocumento.Click
        Copiar()
    End Sub

    Private Sub tlbarBtnDesHacer_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles tlbarBtnDesHacer.Click
        Deshacer()
    End Sub

    Private Sub tlbarBtnIncidencias_Click(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles tlbarBtnIncidencias.Click
        ' Opens the incidents for the current gobjDocumento without changing the form state.
        mdlGenerales.mostrarIncidencias(gobjDocumento)
    End Sub

    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles tlbarBtnImpresion.Click
        imprimirDocumento()
    End Sub

    Private Sub tlbarBtnRectificar_Click(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles tlbarBtnRectificar.Click

        ' Only opens inputs for editing; no document update or signature happens on this click.
        habilitarCapturaEnRectificaciones()
    End Sub

    Private Sub tlbarBtnCancelar_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles tlbarBtnCancelar.Click
        Cancelar()
    End Sub

    ''' <summary>
    ''' Fills the vessel fields from the catalog result by position. Items 1 to 3 give the id, name
    ''' and flag, 4 to 8 the numeric measures, and 9 and 10 the call sign and MMSI. Nothing changes
    ''' when the search returns Nothing or an empty collection.
    ''' </summary>
    Private Sub btnBuscarBuque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarBuque.Click
        Dim catBuque As New Collection

        catBuque = mdlGenerales.busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not catBuque Is Nothing Then
            If catBuque.Count > 0 Then

                txtIdBuque.Text = catBuque.Item(1)
                txtNombre_Buque.Text = catBuque.Item(2)
                txtBandera.Text = catBuque.Item(3)

                ' An empty measure becomes 0 and any other value is assigned as returned; for
                ' example an empty item 4 sets txtCalado to 0.
                txtCalado.Value = IIf(catBuque.Item(4) = "", 0, catBuque.Item(4))
                txtEslora.Value = IIf(catBuque.Item(5) = "", 0, catBuque.Item(5))
                txtManga.Value = IIf(catBuque.Item(6) = "", 0, catBuque.Item(6))
                txtTrb.Value = IIf(catBuque.Item(7) = "", 0, catBuque.Item(7))
                txtTrn.Value = IIf(catBuque.Item(8) = "", 0, catBuque.Item(8))

                txtLetraDeLlamada.Text = catBuque.Item(9)
                txtMMSI.Text = catBuque.Item(10)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same lookup pattern against the countries catalog: item 1 is the id and item 2 the name.
    ''' </summary>
    Private Sub btnBuscarPaisOrigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPaisOrigen.Click
        Dim catPais As New Collection

        catPais = mdlGenerales.busquedaEnCatalogo("PAISES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not catPais Is Nothing Then
            If catPais.Count > 0 Then
                txtIdPais_Origen.Text = catPais.Item(1)
                txtPais_Origen.Text = catPais.Item(2)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same as the origin lookup, but writes the destination fields.
    ''' </summary>
    Private Sub btnBuscarPaisDestino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPaisDestino.Click
        Dim catPais As New Collection
        catPais = mdlGenerales.busquedaEnCatalogo("PAISES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not catPais Is Nothing Then
            If catPais.Count > 0 Then
                txtIdPais_Destino.Text = catPais.Item(1)
                txtPais_Destino.Text = catPais.Item(2)
            End If
        End If

    End Sub
End Class
