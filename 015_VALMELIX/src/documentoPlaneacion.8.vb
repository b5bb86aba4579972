' Handles the toolbar and grid actions of the vessel planning document form: starting a blank
' document, saving, approving and signing it, printing, picking a ship and voyage from the
' catalogs, and removing loose export cargo rows. Saving and approval share the
' gEstadoDocumentoActual state. Nuevo sets it to NuevoAGuardar, Guardar can move it to
' PendienteDeAprobacion or ErrorEnDocumento, and Aprobar sets Aprobado only once both the digital
' and the workflow signatures succeed. Ship selection goes from btnBuscarViaje_Click to
' buscarViajesPorBuque, which asks validaPlaneacion whether the voyage may still be planned before
' it fills the voyage fields and dates. Approval first runs the server validation for each
' movement type and reports the returned codes through controlMensajesValidaPlaneacion.
Imports VALMELIX.WSEDIV2Catalogos
Imports VALMELIX.Mod_valmelix
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System.Globalization

Imports ChilkatDotNet2

Imports VALMELIX.WSEDIV2ControlEJB.ClsCifrado

Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'Variable para el Control de Mensajes

    ' variable para cifrar y descrifrar el PKI

    Private Sub btnQuitarDetalle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarCargaSuExpo.Click
        'CARGAS SUELTAS
        ' INICIO 06/Nov/2013 Control de Mensajes.
        Dim rowNewCargaSuExpo As DataRow
        Dim DR_BusquedaCSE_EXPO_IMO() As DataRow

        Dim nidempresa As String = ""
        ' FIN 06/Nov/2013 Control de Mensajes.

        Try
            ' The count check only guards an empty grid. A missing active row throws inside the
            ' Try, and the Catch shows the select-the-row message instead.
            If CARGASUBindingSource.Count > 0 Then
                ' The IMO rows tied to the selected cargo are found by its NIDCARGA and removed
                ' before the cargo row itself, so none of them stays behind for a cargo that is
                ' gone.
                DR_BusquedaCSE_EXPO_IMO = DS_Aux.CARGASUEXPOIMO.Select("NIDCARGA=" & Me.GridCargaSuExpo.ActiveRow.Cells("NIDCARGA").Value.ToString)
                For Each rowNewCargaSuExpo In DR_BusquedaCSE_EXPO_IMO
                    ' INICIO 06/Nov/2013 Control de Mensajes.
                    DS_Aux.CARGASUEXPOIMO.RemoveCARGASUEXPOIMORow(rowNewCargaSuExpo)
                    DS_Aux.CARGASUEXPOIMO.AcceptChanges()
                Next


                'Actualizar el Total de Toneladas
                If Me.txtNumericToneladasTotalExpo.Value > 0 Then
                    ' The weight is taken from the active row before the row is removed below. The
                    ' guard only skips the subtraction when the total is already zero or less.
                    Me.txtNumericToneladasTotalExpo.Value -= Me.GridCargaSuExpo.ActiveRow.Cells("PESO").Value
                End If

                ' NIDEMPRESA is read before RemoveAt because after the removal ActiveRow no longer
                ' points at the deleted cargo.
                nidempresa = Me.GridCargaSuExpo.ActiveRow.Cells("NIDEMPRESA").Value
                ' The grid row index is used as the position in the binding source.
                Me.CARGASUBindingSource.RemoveAt(Me.GridCargaSuExpo.ActiveRow.Index)
                ' INICIO 06/Nov/2013 Control de Mensajes.
                DS_Aux.CARGASUEXPO.AcceptChanges()
                'Elimina Automaticas Mensaje
                EliminaAutomaticaDeManiobristas(PAR_ControlMensajes.PlaneacionExportacion, nidempresa)
            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If
        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglon de la carga a borrar")
        End Try
    End Sub

    '''''''''''''''''''''''''''''''''''''''''''''''''
    '   Rutinas para el control de la documentación
    '''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub tlbarBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnNuevo.Click
        Nuevo()
    End Sub
    ''' <summary>
    ''' Resets the form into a new, unsaved document when the user may create planning documents.
    ''' Otherwise it only shows the denial message.
    ''' </summary>
    Private Sub Nuevo()
        If mdlGenerales.validaPermisoDeCreacion(enumTipoDocumento.PlaneacionDeBuques) Then
            mdlGenerales.habilitaDeshabilitaControles(Me, True)
            ' Code, issuer, creation date and state stay read only because the program fills them
            ' below rather than the user.
            txtCodigo.Enabled = False
            txtEmisor.Enabled = False
            dtpFechaDeCreacion.Enabled = False
            txtEstado.Enabled = False

            ' The state is assigned first because both the capture refresh and the button refresh
            ' below read it.
            gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar
            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, pTipoRolDocumento, "7", gobjDocumento)
            ' Controls are cleared before the issuer, state and code are written, so these
            ' defaults survive the clearing.
            mdlGenerales.limpiarControles(Me)
            txtEmisor.Text = PAR_DatosUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            ' Fresh document and planning objects replace any loaded ones, and the document takes
            ' its state, code and issuer from the text boxes just filled.
            gobjDocumento = New clDocumento
            gobjPlaneacion = New WSEDIV2ControlEJB.ClsPlaneacion
            gobjDocumento.nombre_estadodoc = txtEstado.Text
            gobjDocumento.codigo = txtCodigo.Text
            gobjDocumento.nombre_usuario = txtEmisor.Text
            gobjDocumento.fechacreacion = Now
            ' The date pickers start empty so a new document has no berth or operation dates.
            ' Aprobar later reads an operation start of Nothing as that movement not being
            ' planned.
            Me.dtpFechaDeAtraquePosible.Value = Nothing

            Me.dtpFechaDeIniOperacionExpo.Value = Nothing
            Me.dtpFechaFinOperacionExpo.Value = Nothing
            Me.dtpFechaDeIniOperacionImpo.Value = Nothing
            Me.dtpFechaFinOperacionImpo.Value = Nothing

            ' The auxiliary dataset holding the cargo and IMO rows is emptied as well, so rows
            ' from a previous document do not carry over.
            DS_Aux.Clear()
        Else
            MsgBox("El Documento de Planeación no debe ser creado por miembros de API")
        End If
    End Sub
    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        Guardar()
    End Sub
    ''' <summary>
    ''' Saves according to state. A NuevoAGuardar document is created on the server. A
    ''' PendienteDeAprobacion or EnEstadoDeActualizacion document is saved only if
    ''' validaAutoAsignacion(False) passes. Its detail is then generated when
    ''' validaExistenciaDeDocumento reports it absent, or it is updated through
    ''' actualizacionDeDocumento when present. Any other state only refreshes the buttons.
    ''' </summary>
    Private Sub Guardar()
        Dim strMensaje As String = ""

        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        ' When validaDatos fails nothing is saved and the buttons are not refreshed, but the
        ' cursor is still restored.
        If validaDatos(strMensaje) Then
            If gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
                If generacionDeDocumento() Then
                    ' A created document waits for signature, so its state becomes
                    ' PendienteDeAprobacion, and gblnHuboCambios records that data changed.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                    MsgBox("Error en creación de documento, verifique su conexción de Internet")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Or _
                   gEstadoDocumentoActual = enumEstadoDeDocumento.EnEstadoDeActualizacion Then
                If validaAutoAsignacion(False) Then
                    'NO EXISTE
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
                        'YA EXISTE EL DOCUMENTO
                        If actualizacionDeDocumento() Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            MsgBox("Documento actualizado, No olvide Firmar")
                        Else
                            ' A failed update of an existing document leaves the state as it was
                            ' and shows the server messages.
                            MsgBox(gobjDocumento.mensajes)
                        End If
                    End If
                Else
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            End If

            ' Buttons are refreshed from whatever state the branches above left.
            habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, pTipoRolDocumento, "7", gobjDocumento)
        End If
        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub
    ''' <summary>
    ''' Sends the form's planning data to the server as an update ("U") and returns True on success.
    ''' It goes ahead only when crearDocumentoPlaneacion succeeds. It links the planning to the
    ''' document nid and, outside the NuevoAGuardar state, to strNid_planeacion.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean
        Dim blnRegreso As Boolean = False
        Dim strMensajeError As String = ""
        Dim i As Integer = 0

        If crearDocumentoPlaneacion() Then
            gobjPlaneacion.niddocumento = gobjDocumento.nid

            If gEstadoDocumentoActual <> enumEstadoDeDocumento.NuevoAGuardar Then
                gobjPlaneacion.nid = strNid_planeacion
            End If

            ' Only the owning company, or the processing company when the user has a non-empty
            ' sip_maniobrista, sends the update. Any other user gets True without a server call,
            ' so Aprobar goes on to signing.
            If gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa Or _
                (gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And PAR_DatosUsuario.sip_maniobrista.Length > 0) Then

                strMensajeError = gobjDocumento.actualizarDocumento(gobjPlaneacion, "U")

                ' The server answers with the document nid as a number on success. Any other text
                ' counts as an error and sets ErrorEnDocumento.
                If IsNumeric(strMensajeError) Then 'nid de documento
                    'Recuperar el detalle del documento para actualizar el nid_detalle
                    gobjPlaneacion = gobjDocumento.obtenerDocumento()
                    gobjPlaneacionAgenteAduanal = gobjPlaneacion.agenteAduanal
                    gobjPlaneacionCargaSuelta = gobjPlaneacion.cargaSuelta
                    gobjPlaneacionContenedores = gobjPlaneacion.contenedores
                    gobjPlaneacionEquipos = gobjPlaneacion.equipos
                    gobjPlaneacionManiobristas = gobjPlaneacion.maniobristas
                    gobjPlaneacionNavieras = gobjPlaneacion.navieras
                    gobjPlaneacionVehiculos = gobjPlaneacion.vehiculos
                    blnRegreso = True
                Else
                    gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                End If
            Else
                blnRegreso = True
            End If
        End If
        Return blnRegreso
    End Function

    '''''''''''''''''''''''''''''''''''''''''''''''''
    '   Rutinas de validación
    '''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub btnBuscarViaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViaje.Click
        Dim objColeccion As New Collection

        ' busca el buque en el catálogo
        objColeccion = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        ' The catalog result is a one-based Collection: item 1 is the ship id and item 2 its name.
        ' A cancelled or empty search changes nothing.
        If Not objColeccion Is Nothing Then

            If objColeccion.Count > 0 Then
                txtIdBuque.Text = objColeccion(1)
                txtBuque.Text = objColeccion(2)

                ' busca viajes por buque
                buscarViajesPorBuque()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Looks up the voyage typed in textViaje. When the service returns an array, it fills the ship
    ''' name, id, arrival and departure from the first element and returns True. A Nothing result
    ''' returns False and leaves the form untouched.
    ''' </summary>
    Private Function validaExistenciaDeViaje() As Boolean
        Dim objViajes() As Programados
        Dim blnRegreso As Boolean = False

        'Obtiene de API todos los viajes con el folio de viaje.
        objViajes = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(textViaje.Text, "V")

        If Not objViajes Is Nothing Then
            txtBuque.Value = objViajes(0).nombuque
            txtIdBuque.Value = objViajes(0).buque

            Me.dtpFechaArribo.Value = Nothing
            Me.dtpFechaZarpe.Value = Nothing

            ' Date and time arrive as separate strings joined by a space and must match dd/MM/yyyy
            ' HH:mm on a 24-hour clock. Any other shape throws FormatException, which this method
            ' does not catch.
            Me.dtpFechaArribo.Value = DateTime.ParseExact(objViajes(0).feta & " " & objViajes(0).heta, "dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture, DateTimeStyles.None)
            Me.dtpFechaZarpe.Value = DateTime.ParseExact(objViajes(0).fetf & " " & objViajes(0).hetf, "dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture, DateTimeStyles.None)

            blnRegreso = True
        End If
        Return blnRegreso
    End Function

    ''' <summary>
    ''' Set only when the validation service call throws, so buscarViajesPorBuque does not add its
    ''' already-planned message after the error already shown.
    ''' </summary>
    Private blnFalloValidaPlaneacion As Boolean = False

    Private Function validaPlaneacion(ByVal pViaje As Long) As Boolean
        Dim strValidaPlaneacion As String = ""
        blnFalloValidaPlaneacion = False
        Try
            ' INICIO CONTROL DE MENSAJES
            strValidaPlaneacion = WS_WSEDIV2ControlEJB.Planeacion_Valida(pViaje)

            'Valida lo que regresa el WS
            If strValidaPlaneacion.Equals("0") Then
                Return True
            ElseIf strValidaPlaneacion.Equals("1") Then
                Return True
            ElseIf strValidaPlaneacion.ToString.Contains("I") And strValidaPlaneacion.ToString.Contains("E") Then
                muestraMensajeWarning("Ya existen Planeaciones de Importación y Exportación para este viaje" & vbNewLine & "CONTACTE AL AREA DE OPERACIONES DE LA API PARA DUDAS O COMENTARIOS")
                Return False
            ElseIf strValidaPlaneacion.ToString.Contains("I") Then
                muestraMensajeWarning("Ya existe Planeación de Importación " & vbNewLine & "CONTACTE AL AREA DE OPERACIONES DE LA API PARA DUDAS O COMENTARIOS")
                ' Disabling the tab keeps the user from capturing a second import planning while
                ' export stays open.
                utabTipoDeManiobra.Tabs("Importación").Enabled = False
                Return True
            ElseIf strValidaPlaneacion.ToString.Contains("E") Then
                muestraMensajeWarning("Ya existe Planeación de Exportación " & vbNewLine & "CONTACTE AL AREA DE OPERACIONES DE LA API PARA DUDAS O COMENTARIOS")
                utabTipoDeManiobra.Tabs("Exportación").Enabled = False
                Return True
            Else
                Return False
            End If
            ' FIN CONTROL DE MENSAJES
        Catch ex As Exception
            blnFalloValidaPlaneacion = True
            MessageBox.Show("Notifique Administrador: Error WS Validación Planeación", "VALMELIX")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Lists the scheduled voyages of the ship in txtIdBuque. The returned Collection holds the
    ''' voyage in item 1, ship id in 2, ship name in 3, arrival date and time in 5 and 6, and
    ''' departure date and time in 7 and 8.
    ''' </summary>
    Private Sub buscarViajesPorBuque()
        Dim objColeccion As New Collection
        objColeccion = busquedaEnCatalogo("BUQUESPROGRAMADOSPORID", "WS", txtIdBuque.Text, "", "CATALOGOS", "B", "", Nothing, True, Nothing)

        If Not objColeccion Is Nothing Then
            If objColeccion.Count > 0 Then
                ' VALIDAR SI YA SE REGISTRO LA PLANEACION DE ESTE VIAJE
                ' ANTES DE TRAERLO DE LA API O DE SISTEMA LOCAL
                If validaPlaneacion(objColeccion(1)) = True Then
                    textViaje.Text = objColeccion(1)
                    txtIdBuque.Text = objColeccion(2)
                    txtBuque.Text = objColeccion(3)
                    Me.dtpFechaArribo.Value = Nothing
                    Me.dtpFechaZarpe.Value = Nothing
                    Me.dtpFechaArribo.Value = DateTime.ParseExact(objColeccion(5) + " " + objColeccion(6), "dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture, DateTimeStyles.None)
                    Me.dtpFechaZarpe.Value = DateTime.ParseExact(objColeccion(7) + " " + objColeccion(8), "dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture, DateTimeStyles.None)
                    ' The possible berthing date defaults to the same arrival date and time.
                    Me.dtpFechaDeAtraquePosible.Value = DateTime.ParseExact(objColeccion(5) + " " + objColeccion(6), "dd/MM/yyyy HH:mm", CultureInfo.InvariantCulture, DateTimeStyles.None)
                    ' The manifest planning is loaded only for a voyage that passed validation.
                    mostrarPlaneacionDeManifiesto(textViaje.Text)
                ElseIf Not blnFalloValidaPlaneacion Then
                    MsgBox("El buque ya esta planeado por favor verifique " & vbNewLine & "con el área de operaciones de la LORVOTIX")
                End If
            Else
                MsgBox("No existen viajes programados para este buque y pertenecientes a la naviera")
            End If
        End If
    End Sub

    ' INICIO CONTROL DE MENSAJES Planeación (Programación de Buques)
    Private Sub controlMensajesValidaPlaneacion(ByVal pValor As String, ByVal pTipoMovimiento As String)
        Dim strMensajeValidaPlaneacion As String = "PROBLEMAS DE VALIDACION PARA LA:"
        If Not pValor.Equals("1") Then
            Select Case pTipoMovimiento
                Case "I"
                    strMensajeValidaPlaneacion = "PROBLEMAS DE VALIDACION PARA LA IMPORTACION:" & vbNewLine
                Case "E"
                    strMensajeValidaPlaneacion = "PROBLEMAS DE VALIDACION PARA LA EXPORTACION:" & vbNewLine
            End Select

            Select Case pValor
                Case "2"
                    strMensajeValidaPlaneacion += "- FALTA EL ENVIO DE MANIFIESTO DE CARGO PARA EL VIAJE" & vbNewLine
                Case "3"
                    strMensajeValidaPlaneacion += "- HAY MOVIMIENTO PLANEADOS PARA ESTE BUQUE VERIFIQUE CON OPERACIONES LORVOTIX" & vbNewLine
                Case "4"
                    strMensajeValidaPlaneacion += "- FALTA EL ENVIO DE MANIFIESTO DE CARGO PARA EL VIAJE" & vbNewLine
                    strMensajeValidaPlaneacion += "- HAY MOVIMIENTO PLANEADOS PARA ESTE BUQUE VERIFIQUE CON OPERACIONES LORVOTIX" & vbNewLine
            End Select

            'Muestra un MessageBox Asociado
            Call MessageBox.Show(strMensajeValidaPlaneacion, "VALMELIX", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub
    ' FIN CONTROL DE MENSAJES Planeación (Programación de Buques)

    '''''''''''''''''''''''''''''''''''''''''''''''
    ' Firmado y Aprobación de documento
    '''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub tlbarBtnAprobar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAprobar.Click
        Aprobar()
    End Sub
    ''' <summary>
    ''' Approves the document. It runs the server validation for each planned movement, then updates
    ''' the document, signs it digitally and signs the workflow. For users of company 1 with role 7,
    ''' it also triggers integration of the planning.
    ''' </summary>
    Private Sub Aprobar()

        Dim strMensaje As String = ""
        Dim strWS_sip As String = ""

        ' The results start at 1, the passing code, so a movement with no operation start date
        ' counts as valid and the service is not called for it.
        Dim strWS_siv As String = "1"
        Dim strWS_sie As String = "1"
        Dim strWS_sim As String = "1"
        Dim blnRegreso As Boolean = True


        Dim etapaTarea() As WSEDIV2Control.Documentos

        Me.Cursor = Windows.Forms.Cursors.WaitCursor

        'se adiciona el "if" debido a que cuando se  aprueban documentos manuales
        'ya no puede ser utilizado el servicio web
        If dtpFechaDeIniOperacionImpo.Value <> Nothing Then
            Try
                strWS_siv = WS_WSEDIV2ControlEJB.Planeacion_Validacion(textViaje.Text, "I")
                controlMensajesValidaPlaneacion(strWS_siv, "I")
            Catch ex As Exception
                ' A service failure shows a notice but leaves the result at 1, so it does not stop
                ' the approval.
                MessageBox.Show("Notifique Administrador: Error WS Validación Importación", "VALMELIX")
            End Try
        End If

        If dtpFechaDeIniOperacionExpo.Value <> Nothing Then
            Try
                strWS_sie = WS_WSEDIV2ControlEJB.Planeacion_Validacion(textViaje.Text, "E")
                controlMensajesValidaPlaneacion(strWS_sie, "E")
            Catch ex As Exception
                MessageBox.Show("Notifique Administrador: Error WS Validación Exportación", "VALMELIX")
            End Try
        End If


        ' Both movements must report 1. Otherwise controlMensajesValidaPlaneacion has already
        ' explained why, and only the cursor is restored.
        If (strWS_siv.Equals("1")) And (strWS_sie.Equals("1")) Then
            If validaDatos(strMensaje) Then
                If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Or _
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then

                    ' Se agrego esta instruccion para saber si es un docto template
                    If (gobjDocumento.nidempresa_proceso = "1" And txtIdBuque.Text = "") Then
                        ' Process company 1 with no ship marks a template, which takes the
                        ' signing-only branch below.
                        blnRegreso = False
                    End If

                    If blnRegreso Then
                        'Primero se obtiene la asignación (si se tiene en una tarea), ya que es necesaria
                        '    para poder hacer las actualizaciones y firmas
                        'actualiza
                        If actualizacionDeDocumento() Then
                            'Firmar digitalmente y luego firmar workflow
                            If firmarDocumentoDigitalmente() Then
                                ' The workflow is signed only after the digital signature
                                ' succeeds. A failure at the update or at either signature leaves
                                ' the state as it was, and the message names the failed step.
                                If firmarDocumento() Then
                                    gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                    txtEstado.Text = "Firmado"
                                    gblnHuboCambios = True
                                    ' INICIO Integración de Planeaciones Manuales
                                    If PAR_DatosUsuario.nidempresa.Equals("1") And mdlGenerales.tieneElRolUsuario("7").Equals("1") Then
                                        objFiltro.finicio = ""
                                        objFiltro.ffin = ""
                                        objFiltro.Codigo = txtCodigo.Text
                                        objFiltro.Empresa = ""
                                        objFiltro.Estado = ""
                                        objFiltro.Evento = "R"
                                        objFiltro.TipoDocumento = ""
                                        objFiltro.Administrador = "0"
                                        objUsuario = PAR_DatosUsuario
                                        'Recupera la Tarea del actual usuario
                                        etapaTarea = WS_WSEDIV2Control.ObtieneDocumentos(objUsuario, objFiltro)

                                        If etapaTarea.Length > 0 Then
                                            If etapaTarea(0).nidestado_proceso = 4 Then
                                                clsCifrado.PCifrado = "XXXXXXXXXXXXXXXXXXX"
                                                Try
                                                    Dim strRegresoWS As Nullable(Of Boolean)
                                                    strRegresoWS = WS_WSEDIV2ControlEJB.Planeacion_Integracion(etapaTarea(0).nid, Nothing, clsCifrado)

                                                    ' The message appears for an explicit False or an
                                                    ' exception. An empty result shows nothing.
                                                    If strRegresoWS.Equals(False) Then
                                                        MessageBox.Show("DocumentoPlaneación(3): Problemas al Integrar la Planeación", "VALMELIX", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                                    End If

                                                Catch ex As Exception
                                                    MessageBox.Show("DocumentoPlaneación(3): Problemas al Integrar la Planeación", "VALMELIX", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                                                End Try
                                            End If
                                        End If
                                    End If
                                    ' FIN Integración de Planeaciones Manuales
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
                    Else 'es template
                        ' A template is signed only in the non-modifiable pending state and only
                        ' after the user has taken the task. In the modifiable pending state this
                        ' branch does nothing beyond the refresh below.
                        If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
                            'obtiene el nid de asignado
                            'valida que se haya tomado la tarea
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
                        End If
                    End If
                    ' Capture, buttons and grids are refreshed for the resulting state on every
                    ' path that passed the state check.
                    habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                    habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, pTipoRolDocumento, "7", gobjDocumento)
                    HabilitaGrids(True)
                Else
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            Else
                ' The validaDatos message listing the missing fields is appended to the general
                ' notice.
                MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" + vbNewLine + strMensaje)
            End If
        End If 'strWSvalida
        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub

    ''' <summary>
    ''' Signs the workflow step through gobjDocumento.firmar with two empty arguments and returns
    ''' its result. Aprobar calls it only after firmarDocumentoDigitalmente succeeds.
    ''' </summary>
    Private Function firmarDocumento() As Boolean
        Dim blnRegreso As Boolean = False
        Dim strMensajeError As String = ""

        blnRegreso = gobjDocumento.firmar("", "")

        Return blnRegreso
    End Function

    ''' <summary>
    ''' Prints the act using the export planning message setting, with the wait cursor shown while
    ''' it prints.
    ''' </summary>
    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        Me.Cursor = Windows.Forms.Cursors.WaitCursor
        imprimirActa(PAR_ControlMensajes.PlaneacionExportacion)
        Me.Cursor = Windows.Forms.Cursors.Default
    End Sub

End Class
