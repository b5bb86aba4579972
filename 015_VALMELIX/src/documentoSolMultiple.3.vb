' Switches the multiple-request form between capture and read-only according to the document
' state, the logged-in user and the company. habilitarDeshabilitarCaptura sets capture fields,
' lookup buttons and the previous/next arrows; habilitarCapturaEnRectificaciones opens a narrower
' set of fields for rectifying a finished or approved document; habilitaBotones sets the main
' toolbar for each state. All three first turn their controls off and then switch on only what the
' case allows. They read shared form state: gobjDocumento, PAR_DatosUsuario,
' gEstadoDocumentoActual, gobjParent and gintPosicion. Both habilitarCapturaEnRectificaciones and
' habilitaBotones assign several of the same toolbar buttons, so whichever runs last decides them.
Imports System.Data.SqlClient
Imports System.Windows.Forms.DialogResult
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DocuSign
Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form


#Region "funciones_deshabilitar_comtroles_habilitar_botones"

    ''' <summary>
    ''' Decides which capture controls and navigation arrows are usable for the given document
    ''' state; toolbar action buttons are left to habilitaBotones.
    ''' </summary>
    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento)

        ' Starts from a baseline where the shared helper is asked to turn the form's controls off.
        ' The explicit assignments that follow then fix each listed control's state, whatever the
        ' helper did.
        mdlGenerales.habilitaDeshabilitaControles(Me, False)

        btnBuscarBuque.Enabled = False
        btnBuscarCliente.Enabled = False
        btnBuscarPuertoDescarga.Enabled = False
        btnBuscarPuertoDestino.Enabled = False
        btnBuscarViajePorBuque.Enabled = False
        btnEditarContenedor.Enabled = False
        btnEditarVehiculo.Enabled = False
        btnEditarCarga.Enabled = False
        btnEditarAlmacen.Enabled = False
        btnBuscarConocimientos.Enabled = False
        btnBuscarArticulo.Enabled = False
        btnBuscarEmpAduanal.Enabled = False
        btnBuscarChofer.Enabled = False
        btnBuscarRepresentanteAduanal.Enabled = False
        ' The merchandise group and every grid are enabled in every state. Editing is governed
        ' instead by the edit and lookup buttons around them.
        grpCuerpoMercancia.Enabled = True
        gridCarga.Enabled = True
        gridContenedores.Enabled = True
        gridVehiculos.Enabled = True
        gridVehiculosDuplicados.Enabled = True
        gridRectificaciones.Enabled = True
        gridMovAlmacenes.Enabled = True

        txtConocimiento.Enabled = False
        cmbRecintoDestino.Enabled = False
        cmbRecintoOrigen.Enabled = False
        cmbRegimen.Enabled = False
        txtTipoDeArticulo.Enabled = False
        dtpFechaEstimadaArribo.Enabled = False
        dtpFechaFolio.Enabled = False
        chkRectificado.Enabled = False
        dtpFechaRectificacion.Enabled = False
        dtpFechaSolicitud.Enabled = False
        Me.cmbTipoDeManiobra.Enabled = False
        Me.txtBooking.Enabled = False
        Me.txtCiudad.Enabled = False
        Me.txtCp.Enabled = False
        Me.txtDireccion.Enabled = False
        Me.txtFolioEntrada.Enabled = False
        Me.txtIdBuque.Enabled = False
        Me.txtNombreCliente.Enabled = False
        Me.txtPatente.Enabled = False
        Me.txtPedimento.Enabled = False
        Me.txtPuertoDescarga.Enabled = False
        Me.txtPuertoDestino.Enabled = False
        Me.txtRegistro.Enabled = False
        Me.txtRfcCliente.Enabled = False
        Me.txtViaje.Enabled = False
        Me.txtNombreChofer.Enabled = False
        Me.txtLineaTransportista.Enabled = False
        Me.txtNumeroEconomico.Enabled = False
        Me.txtPlacas.Enabled = False
        Me.txtNumeroLicencia.Enabled = False
        Me.txtDCEmpAduanal.Enabled = False
        Me.txtNombreEmpAduanal.Enabled = False
        Me.txtRFCResponsable.Enabled = False
        Me.txtNombreResponsable.Enabled = False
        Me.txtRepresentanteResponsable.Enabled = False
        tlbarBtnIzq.Enabled = False
        tlbarBtnDer.Enabled = False
        ' The template checkbox and the frequent-requests button are hidden as well as disabled,
        ' so outside capture they do not appear at all.
        chkGuardarPlantilla.Enabled = False
        chkGuardarPlantilla.Visible = False
        btnSolicitudesFrecuentes.Enabled = False
        btnSolicitudesFrecuentes.Visible = False
        btnXlsVehiculos.Enabled = False
        btnXlsVehiculosDuplicados.Enabled = False

        ' Capture opens for new documents, or for a pending-approval document only when its
        ' process company, its company and its user all match the logged-in user. For example, a
        ' pending document created by another user of the same company stays read-only.
        If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar _
            Or (penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion _
                And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa _
                And gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa _
                And gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario) Then

            ' Loading a frequent request is offered only while the document is new. A pending
            ' document being re-edited by its owner still gets the template checkbox but not this
            ' button.
            If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo _
               Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Then
                btnSolicitudesFrecuentes.Enabled = True
                btnSolicitudesFrecuentes.Visible = True
            End If

            'permitir guardar plantilla
            chkGuardarPlantilla.Enabled = True
            chkGuardarPlantilla.Visible = True

            btnBuscarBuque.Enabled = True
            btnBuscarCliente.Enabled = True
            btnBuscarPuertoDescarga.Enabled = True
            btnBuscarPuertoDestino.Enabled = True
            btnBuscarViajePorBuque.Enabled = True
            btnEditarContenedor.Enabled = True
            btnEditarVehiculo.Enabled = True
            btnEditarCarga.Enabled = True
            btnEditarAlmacen.Enabled = True
            btnBuscarConocimientos.Enabled = True
            btnBuscarArticulo.Enabled = True
            btnBuscarEmpAduanal.Enabled = True
            btnBuscarChofer.Enabled = True
            btnBuscarRepresentanteAduanal.Enabled = True

            cmbRecintoDestino.Enabled = True
            cmbRecintoOrigen.Enabled = True
            cmbRegimen.Enabled = True
            dtpFechaEstimadaArribo.Enabled = True
            gridContenedores.Enabled = True
            gridVehiculos.Enabled = True
            gridCarga.Enabled = True
            gridVehiculosDuplicados.Enabled = True
            Me.cmbTipoDeManiobra.Enabled = True
            Me.txtNombreCliente.Enabled = True
            Me.txtRfcCliente.Enabled = True
            Me.txtCiudad.Enabled = True
            Me.txtCp.Enabled = True
            Me.txtDireccion.Enabled = True
            Me.txtPatente.Enabled = True
            Me.txtPedimento.Enabled = True
            Me.txtRegistro.Enabled = True
            Me.txtViaje.Enabled = True
            Me.txtBooking.Enabled = True
            Me.txtNombreChofer.Enabled = True
            Me.txtLineaTransportista.Enabled = True
            Me.txtNumeroEconomico.Enabled = True
            Me.txtPlacas.Enabled = True
            Me.txtNumeroLicencia.Enabled = True
            Me.txtDCEmpAduanal.Enabled = True
            Me.txtNombreEmpAduanal.Enabled = True
            Me.txtRFCResponsable.Enabled = True
            Me.txtNombreResponsable.Enabled = True
            Me.txtRepresentanteResponsable.Enabled = True
            btnXlsVehiculos.Enabled = True
            btnXlsVehiculosDuplicados.Enabled = True

            ' The client, customs-employee and driver lookups start hidden. Each reappears only if
            ' existeArchivo reports its XML catalogue in the application's startup folder.
            btnBuscarCliente.Visible = False
            btnBuscarEmpAduanal.Visible = False
            btnBuscarChofer.Visible = False

            If existeArchivo(Application.StartupPath + "\empleadoaduanal.xml") Then btnBuscarEmpAduanal.Visible = True
            If existeArchivo(Application.StartupPath + "\transportistas.xml") Then btnBuscarChofer.Visible = True
            If existeArchivo(Application.StartupPath + "\clientes.xml") Then btnBuscarCliente.Visible = True

        Else
            '' Habilitar botones para exportar a excel las solicitudes de vehiculos duplicados o no
            If gridVehiculos.Rows.Count > 0 Then btnXlsVehiculos.Enabled = True
            If gridVehiculosDuplicados.Rows.Count > 0 Then btnXlsVehiculosDuplicados.Enabled = True
        End If

        ' Navigation arrows apply only to saved documents opened from a parent that holds a
        ' document list. New documents, or a missing parent or list, keep both arrows off as set
        ' above.
        If Not (penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar) AndAlso gobjParent IsNot Nothing Then
            If gobjParent.glstDocumentos IsNot Nothing Then
                ' With a single document there is nowhere to move, so both arrows stay off.
                If gobjParent.glstDocumentos.Length = 1 Then
                    tlbarBtnIzq.Enabled = False
                    tlbarBtnDer.Enabled = False
                Else

                    ' Default for a multi-document list is next only. When gblnesListaInicial is
                    ' True this default is kept, whatever gintPosicion holds.
                    tlbarBtnIzq.Enabled = False
                    tlbarBtnDer.Enabled = True

                    If Not gblnesListaInicial Then

                        tlbarBtnIzq.Enabled = True
                        tlbarBtnDer.Enabled = True

                        ' Trims the arrows at the list ends. For a list of 3, position 0 disables
                        ' previous, position 2 disables next, and position 1 keeps both enabled.
                        If gintPosicion = 0 Then
                            tlbarBtnIzq.Enabled = False
                        ElseIf gintPosicion = gobjParent.glstDocumentos.Length - 1 Then
                            tlbarBtnDer.Enabled = False
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Prepares the form for rectifying a closed document. Fields are opened only when the state,
    ''' the company and sePuedeRectificar all allow it; otherwise everything stays read-only.
    ''' </summary>
    Private Sub habilitarCapturaEnRectificaciones()
        ' Without creation permission for multiple requests, nothing on the form is changed and
        ' only a message is shown.
        If validaPermisoDeCreacion(enumTipoDocumento.SolicitudMultiple) Then

            mdlGenerales.habilitaDeshabilitaControles(Me, False)

            ' Toolbar for rectification: Grabar and Copiar stay off, while Nuevo, Impresion,
            ' Incidencias, Cerrar and DesHacer stay available. These assignments override what
            ' habilitaBotones may have set.
            tlbarBtnNuevo.Enabled = True
            tlbarBtnGrabar.Enabled = False
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = False
            tlbarBtnRechazar.Enabled = False
            tlbarBtnIncidencias.Enabled = True
            tlbarBtnCopiarDocumento.Enabled = False
            tlbarBtnCerrar.Enabled = True
            tlbarBtnDesHacer.Enabled = True

            btnBuscarBuque.Enabled = False
            btnBuscarCliente.Enabled = False
            btnBuscarPuertoDescarga.Enabled = False
            btnBuscarPuertoDestino.Enabled = False
            btnBuscarViajePorBuque.Enabled = False
            btnEditarContenedor.Enabled = False
            btnEditarVehiculo.Enabled = False
            btnEditarCarga.Enabled = False
            btnEditarAlmacen.Enabled = False
            btnBuscarConocimientos.Enabled = False
            btnBuscarArticulo.Enabled = False

            ' Unlike habilitarDeshabilitarCaptura, the grids here are disabled until rectification
            ' is confirmed to be allowed below.
            gridCarga.Enabled = False
            gridContenedores.Enabled = False
            gridVehiculos.Enabled = False

            txtConocimiento.Enabled = False
            cmbRecintoDestino.Enabled = False
            cmbRecintoOrigen.Enabled = False
            cmbRegimen.Enabled = False
            txtTipoDeArticulo.Enabled = False
            dtpFechaEstimadaArribo.Enabled = False
            dtpFechaFolio.Enabled = False
            chkRectificado.Enabled = False
            dtpFechaRectificacion.Enabled = False
            dtpFechaSolicitud.Enabled = False

            gridContenedores.Enabled = False
            gridVehiculos.Enabled = False

            Me.cmbTipoDeManiobra.Enabled = False
            Me.txtBooking.Enabled = False
            Me.txtCiudad.Enabled = False
            Me.txtCp.Enabled = False
            Me.txtDireccion.Enabled = False
            Me.txtFolioEntrada.Enabled = False
            Me.txtIdBuque.Enabled = False
            Me.txtNombreCliente.Enabled = False
            Me.txtPatente.Enabled = False
            Me.txtPedimento.Enabled = False
            Me.txtPuertoDescarga.Enabled = False
            Me.txtPuertoDestino.Enabled = False
            Me.txtRegistro.Enabled = False
            Me.txtRfcCliente.Enabled = False
            Me.txtViaje.Enabled = False
            Me.txtNombreChofer.Enabled = False
            Me.txtLineaTransportista.Enabled = False
            Me.txtNumeroEconomico.Enabled = False
            Me.txtPlacas.Enabled = False
            Me.txtNumeroLicencia.Enabled = False
            tlbarBtnIzq.Enabled = False
            tlbarBtnDer.Enabled = False


            ' Only Terminado, TerminadoPorCreador and Aprobado documents can be reopened; any
            ' other state leaves the form fully read-only.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado _
                Or gEstadoDocumentoActual = enumEstadoDeDocumento.TerminadoPorCreador _
                Or gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado Then

                ' Users of company "1" never get rectification fields, even when sePuedeRectificar
                ' would allow it. The comparison is against the string "1".
                If PAR_DatosUsuario.nidempresa <> "1" Then
                    If sePuedeRectificar() Then
                        ' Aprobar, not Grabar, is the button enabled for rectification.
                        tlbarBtnAprobar.Enabled = True

                        ' The vessel, voyage and article lookups open only when the maneuver type
                        ' value is "E"; any other value leaves them off.
                        If cmbTipoDeManiobra.Value = "E" Then
                            btnBuscarBuque.Enabled = True
                            btnBuscarViajePorBuque.Enabled = True
                            btnBuscarArticulo.Enabled = True

                        End If
                        ' The remaining lookups, the edit buttons, the grids and the client,
                        ' customs and transport fields open for every rectifiable document. The
                        ' customs-agent and responsible-person fields are not assigned here, so
                        ' they keep the baseline state.
                        btnBuscarPuertoDestino.Enabled = True
                        btnBuscarCliente.Enabled = True
                        btnBuscarPuertoDescarga.Enabled = True
                        btnEditarContenedor.Enabled = True
                        btnEditarVehiculo.Enabled = True
                        btnEditarCarga.Enabled = True
                        btnEditarAlmacen.Enabled = True

                        gridContenedores.Enabled = True
                        gridVehiculos.Enabled = True
                        gridCarga.Enabled = True

                        cmbRecintoDestino.Enabled = True
                        cmbRecintoOrigen.Enabled = True
                        cmbRegimen.Enabled = True
                        dtpFechaEstimadaArribo.Enabled = True

                        Me.txtNombreCliente.Enabled = True
                        Me.txtRfcCliente.Enabled = True
                        Me.txtCiudad.Enabled = True
                        Me.txtCp.Enabled = True
                        Me.txtDireccion.Enabled = True
                        Me.txtPatente.Enabled = True
                        Me.txtPedimento.Enabled = True
                        Me.txtRegistro.Enabled = True
                        Me.txtViaje.Enabled = True
                        Me.txtBooking.Enabled = True
                        Me.txtNombreChofer.Enabled = True
                        Me.txtLineaTransportista.Enabled = True
                        Me.txtNumeroEconomico.Enabled = True
                        Me.txtPlacas.Enabled = True
                        Me.txtNumeroLicencia.Enabled = True
                    End If
                End If
            End If
        Else
            MsgBox("El Documento de Solicitud Multiple no puede ser rectificado por miembros de API")
        End If

    End Sub

    ''' <summary>
    ''' Sets the main toolbar for the given document state. States matched by none of the branches
    ''' leave only Cerrar enabled.
    ''' </summary>
    Private Sub habilitaBotones(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento)
        ' Every action button is reset first so that no button survives from the previous state;
        ' Cerrar is always left available.
        tlbarBtnNuevo.Enabled = False
        tlbarBtnGrabar.Enabled = False
        tlbarBtnImpresion.Enabled = False
        tlbarBtnAprobar.Enabled = False
        tlbarBtnRechazar.Enabled = False
        tlbarBtnIncidencias.Enabled = False
        tlbarBtnAutoasignar.Enabled = False
        tlbarBtnCopiarDocumento.Enabled = False
        tlbarBtnRectificar.Enabled = False
        tlbarBtnDesHacer.Enabled = False
        tlbarBtnCerrar.Enabled = True

        ' A new, still empty document only offers starting another; Grabar appears once the state
        ' becomes NuevoAGuardar.
        If penEstadoDeDocto = enumEstadoDeDocumento.Nuevo Then
            tlbarBtnNuevo.Enabled = True
        ElseIf (penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar) _
            Or (penEstadoDeDocto = enumEstadoDeDocumento.EnEstadoDeActualizacion) Then
            ' Saving is offered while a document is unsaved or being updated, and nothing else is
            ' offered in those states.
            tlbarBtnGrabar.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.Aprobado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.Rechazado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.Terminado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador Then

            ' Closed states allow new, print and incidents. Aprobado stops here, so an approved
            ' document cannot be copied, rectified or rejected from this toolbar.
            tlbarBtnNuevo.Enabled = True
            tlbarBtnImpresion.Enabled = True
            tlbarBtnIncidencias.Enabled = True

            ' Terminated and rejected documents may also be copied, which requires creation
            ' permission. They may be rectified or rejected only when sePuedeRectificar allows it,
            ' and both buttons follow that single check.
            If penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador _
                 Or penEstadoDeDocto = enumEstadoDeDocumento.Terminado _
                  Or penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Then
                If validaPermisoDeCreacion(enumTipoDocumento.SolicitudMultiple) Then
                    tlbarBtnCopiarDocumento.Enabled = True
                End If
                If sePuedeRectificar() Then
                    tlbarBtnRectificar.Enabled = True
                    tlbarBtnRechazar.Enabled = True
                End If
            End If
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion Then
            'aprobación/rechazo
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If
            ' A pending, modifiable document can still be saved alongside being approved or
            ' rejected.
            tlbarBtnGrabar.Enabled = True
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.Elaboracion Then
            ' A document in Elaboracion can only be rejected or have incidents recorded.
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
            'aprobación/rechazo
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If
            ' The non-modifiable pending state mirrors the pending branch without Grabar, and
            ' printing is also kept off.
            tlbarBtnImpresion.Enabled = False
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True
        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.SinAutoasignacion Then
            ' Documents with no one assigned offer self-assignment, incidents and print, but no
            ' approve or reject until someone takes them.
            tlbarBtnIncidencias.Enabled = True
            tlbarBtnAutoasignar.Enabled = True
            tlbarBtnImpresion.Enabled = True
        End If
    End Sub

#End Region

End Class
