' Drives a form that loads, shows and creates a ModProgramacion document, then sets which fields
' and toolbar buttons are usable according to the document state. Init is the entry point: it
' resets the form, loads the document when one is passed, applies field and button rules, and can
' then run one toolbar action straight away. State lives in shared fields: gEstadoDocumentoActual,
' gobjDocumento (header), gobjModProgDocumento (detail), gobjOperaciones and gobjParent, which
' supplies the document list for left/right navigation. The button and capture rules read
' gobjDocumento, so it must be loaded before they run. Nuevo switches the form to NuevoAGuardar
' and builds fresh, empty document objects.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Partial Public Class documentoModProgramacion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets up the form for one document in state penumEstadoDoc and then runs the requested
    ''' initial action. When the state is not Nuevo and pObjDocumento is Nothing, no document is
    ''' loaded, so gobjDocumento keeps whatever value it already had.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, Optional ByVal pObjDocumento As clDocumento = Nothing, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.SinAccion)
        'aunque en esta rutina no se haga validación de permisos de consulta, inserción, modificación y eliminación
        'ya los validó el control explorador de Archivos
        'inicializa el DataSource

        mdlGenerales.limpiarControles(Me)

        ' Stored before the data sources and buttons are set up, because later actions such as
        ' Nuevo and the toolbar handlers work from this field.
        gEstadoDocumentoActual = penumEstadoDoc
        gobjParent = pParent
        inicializaDataSources()
        ' A Nuevo form starts fully locked with the navigation arrows hidden, and only the Nuevo
        ' button is enabled later by habilitaBotones; capture is unlocked only once Nuevo() runs.
        If penumEstadoDoc = mdlGenerales.enumEstadoDeDocumento.Nuevo Then
            mdlGenerales.habilitaDeshabilitaControles(Me, False)
            tlbarBtnIzq.Visible = False
            tlbarBtnDer.Visible = False
        ElseIf pObjDocumento IsNot Nothing Then
            gobjDocumento = pObjDocumento
            ' consultar must run before obtenerDocumento so that the detail object is built from
            ' freshly queried data; mostrarDatos then reads both gobjDocumento and
            ' gobjModProgDocumento.
            gobjDocumento.consultar()
            gobjModProgDocumento = gobjDocumento.obtenerDocumento()
            mostrarDatos()

            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)


        End If
        ' Runs for every state, after the document is loaded, because the PendienteDeAprobacion
        ' branches read gobjDocumento.nidautoasignado.
        habilitaBotones(penumEstadoDoc)

        ' The action runs after fields and buttons are set, so an action that changes state, such
        ' as Nuevo, overrides the access set above.
        Select Case penumAccionInicialDeDocumento
            Case enumAccionesDeDocumento.Aprobar
                Aprobar()
            Case enumAccionesDeDocumento.Autoasignar
                AutoAsignar()
            Case enumAccionesDeDocumento.Copiar
                Copiar()
            Case enumAccionesDeDocumento.Guardar
                Guardar()
            Case enumAccionesDeDocumento.Imprimir
                imprimirDocumento()
            Case enumAccionesDeDocumento.MostrarIncidencias
                mdlGenerales.mostrarIncidencias(gobjDocumento)
            Case enumAccionesDeDocumento.Nuevo
                Nuevo()
            Case enumAccionesDeDocumento.Rechazar
                Rechazar()
            Case enumAccionesDeDocumento.SinAccion
                'no se hace nada
        End Select

    End Sub

    Private Sub inicializaDataSources()

        ' The operations catalog comes from the shared DS_CATALOGOS dataset, table
        ' BUQUESOPERACION, so every instance of this form shares the same catalog rows.
        BUQUESOPERACIONBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        BUQUESOPERACIONBindingSource.DataMember = "BUQUESOPERACION"

        gridTipoOperacionSeleccionada.DataSource = BUQUEOPERACIONSELECTBindingSource

        ' Clears operations left from a previously shown document, so a reused form never mixes
        ' selections from two documents.
        DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.Clear()


    End Sub
    ''' <summary>
    ''' Locks every capture control and both navigation arrows first, then unlocks them only for the
    ''' allowed cases, so any state not handled below leaves the form read-only.
    ''' </summary>
    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento)
        mdlGenerales.habilitaDeshabilitaControles(Me, False)
        btnBuscarViajePorBuque.Enabled = False
        btnBuscarBuque.Enabled = False
        btnBuscarMuelle.Enabled = False
        btnBuscarRemolcadores.Enabled = False
        btnBuscarPilotos.Enabled = False
        txtViaje.Enabled = False
        txtBuque.Enabled = False
        txtIdBuque.Enabled = False
        txtCalado.Enabled = False
        cmbTipoDeOperacion.Enabled = False
        dtpFechaEstimadaArribo.Enabled = False
        dtpFechaEstimadaPartida.Enabled = False
        txtMuelle.Enabled = False
        txtIdMuelle.Enabled = False
        txtRemolcadores.Enabled = False
        txtIdRemolcador.Enabled = False
        txtPilotos.Enabled = False
        txtIdPiloto.Enabled = False
        txtComentarios.Enabled = False
        gridTipoOperacion.Enabled = False
        gridTipoOperacionSeleccionada.Enabled = False
        btnOperDerecha.Enabled = False
        btnOperIzquierda.Enabled = False
        tlbarBtnIzq.Enabled = False
        tlbarBtnDer.Enabled = False

        ' In VB, AndAlso binds tighter than OrElse, so the company and user checks apply only to
        ' PendienteDeAprobacion. Nuevo and NuevoAGuardar always unlock capture. OrElse and AndAlso
        ' short-circuit, so gobjDocumento is read only for PendienteDeAprobacion and must not be
        ' Nothing in that state.
        If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo OrElse _
           penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar OrElse _
           penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion AndAlso _
           gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa AndAlso _
           gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa AndAlso _
           gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario Then
            btnBuscarViajePorBuque.Enabled = True
            btnBuscarBuque.Enabled = True
            btnBuscarMuelle.Enabled = True
            btnBuscarRemolcadores.Enabled = True
            btnBuscarPilotos.Enabled = True
            txtViaje.Enabled = True
            txtBuque.Enabled = True
            txtIdBuque.Enabled = True
            txtCalado.Enabled = True
            cmbTipoDeOperacion.Enabled = True
            dtpFechaEstimadaArribo.Enabled = True
            dtpFechaEstimadaPartida.Enabled = True
            txtMuelle.Enabled = True
            txtIdMuelle.Enabled = True
            txtRemolcadores.Enabled = True
            txtIdRemolcador.Enabled = True
            txtPilotos.Enabled = True
            txtIdPiloto.Enabled = True
            txtComentarios.Enabled = True
            gridTipoOperacion.Enabled = True
            gridTipoOperacionSeleccionada.Enabled = True
            btnOperDerecha.Enabled = True
            btnOperIzquierda.Enabled = True
        End If

        ' Navigation is skipped for new documents, so in Nuevo and NuevoAGuardar the arrows stay
        ' disabled from the lines above. gobjParent is an Object, so glstDocumentos is resolved at
        ' run time.
        If penEstadoDeDocto <> mdlGenerales.enumEstadoDeDocumento.Nuevo And _
           penEstadoDeDocto <> mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Then
            If gobjParent IsNot Nothing Then
                If gobjParent.glstDocumentos IsNot Nothing Then
                    ' With a single document there is nothing to move to, so both arrows stay off.
                    If gobjParent.glstDocumentos.Length = 1 Then
                        tlbarBtnIzq.Enabled = False
                        tlbarBtnDer.Enabled = False
                    Else

                        tlbarBtnIzq.Enabled = False
                        tlbarBtnDer.Enabled = True

                        ' In the initial list only the right arrow is offered. Otherwise the
                        ' arrows follow gintPosicion: with 5 documents, position 0 disables left,
                        ' position 4 (Length - 1) disables right, and positions 1 to 3 keep both
                        ' enabled.
                        If gblnesListaInicial Then

                        Else
                            tlbarBtnIzq.Enabled = True
                            tlbarBtnDer.Enabled = True

                            If gintPosicion = 0 Then
                                tlbarBtnIzq.Enabled = False
                            ElseIf gintPosicion = gobjParent.glstDocumentos.Length - 1 Then
                                tlbarBtnDer.Enabled = False
                            End If
                        End If

                    End If
                End If
            End If
        End If


    End Sub
    ''' <summary>
    ''' Turns off every toolbar button except Cerrar, then turns some back on by state. A state not
    ''' listed below leaves only Cerrar usable, and tlbarBtnDesHacer stays disabled in every branch.
    ''' </summary>
    Private Sub habilitaBotones(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento)

        tlbarBtnNuevo.Enabled = False
        tlbarBtnGrabar.Enabled = False
        tlbarBtnImpresion.Enabled = False
        tlbarBtnAprobar.Enabled = False
        tlbarBtnRechazar.Enabled = False
        tlbarBtnIncidencias.Enabled = False
        tlbarBtnAutoasignar.Enabled = False
        tlbarBtnCopiarDocumento.Enabled = False
        tlbarBtnDesHacer.Enabled = False
        tlbarBtnCerrar.Enabled = True

        If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo Then
            tlbarBtnNuevo.Enabled = True
        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Or _
           penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.EnEstadoDeActualizacion Then
            tlbarBtnGrabar.Enabled = True
        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Aprobado Or _
           penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Rechazado Or _
           penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Terminado Or _
           penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.TerminadoPorCreador Then
            tlbarBtnNuevo.Enabled = True
            tlbarBtnImpresion.Enabled = True
            tlbarBtnIncidencias.Enabled = True


            ' Copying is offered only for Terminado and Rechazado, and only when the user also has
            ' creation rights for this document type.
            If (penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Terminado Or _
                penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Rechazado) Then
                If mdlGenerales.validaPermisoDeCreacion(enumTipoDocumento.ModProgramacion) Then
                    tlbarBtnCopiarDocumento.Enabled = True
                End If
            End If


        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion Then

            ' Autoasignar is offered only while nidautoasignado is empty, so a document that
            ' already has an assignee cannot be claimed again.
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If
            tlbarBtnGrabar.Enabled = True
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Elaboracion Then

            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True
        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.SinAutoasignacion Then
            tlbarBtnIncidencias.Enabled = True
            tlbarBtnAutoasignar.Enabled = True
            tlbarBtnImpresion.Enabled = True


        End If
    End Sub
    ''' <summary>
    ''' Copies gobjDocumento and gobjModProgDocumento into the controls. Passing False keeps the
    ''' header fields (code, date, issuer, state) as they are and refreshes only the detail.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        If blnInicializaBloqueEncabezado Then
            txtCodigo.Text = gobjDocumento.codigo
            dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
            txtEmisor.Text = gobjDocumento.nombre_usuario
            txtEstado.Text = gobjDocumento.nombre_estadodoc
        End If

        If gobjModProgDocumento IsNot Nothing Then

            ' The combo value is set first and its displayed text is then written back into
            ' nombretipo_operacion, so the stored name always matches the combo list rather than
            ' the saved value.
            cmbTipoDeOperacion.Value = gobjModProgDocumento.tipo_operacion
            gobjModProgDocumento.nombretipo_operacion = cmbTipoDeOperacion.Text
            txtBuque.Text = gobjModProgDocumento.buque
            txtIdBuque.Text = gobjModProgDocumento.nidbuque
            txtCalado.Value = gobjModProgDocumento.calado
            dtpFechaEstimadaArribo.Value = gobjModProgDocumento.fechaeta
            dtpFechaEstimadaPartida.Value = gobjModProgDocumento.fechaetf
            txtIdMuelle.Text = gobjModProgDocumento.nidmuelle
            txtIdPiloto.Text = gobjModProgDocumento.nidpilotos
            ' The dock name is looked up by id in the MUELLES catalog, while pilot and tug names
            ' are taken as stored in the document.
            txtMuelle.Text = mdlGenerales.obtenerNombrePorNid("MUELLES", gobjModProgDocumento.nidmuelle)
            txtPilotos.Text = gobjModProgDocumento.pilotos
            txtIdRemolcador.Text = gobjModProgDocumento.nidremolcador
            txtRemolcadores.Text = gobjModProgDocumento.remolcador
            txtViaje.Text = gobjModProgDocumento.nidviaje
            txtComentarios.Text = gobjModProgDocumento.comentarios


            ' gobjOperaciones refers to the same array held by the detail object, so later changes
            ' through either field affect both.
            gobjOperaciones = gobjModProgDocumento.Operaciones
            DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.Clear()
            ' AcceptChanges right after Clear leaves the table with no pending deletions, so old
            ' rows cannot reappear as changes.
            DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.AcceptChanges()

            If gobjModProgDocumento.Operaciones IsNot Nothing Then
                For intIdx As Integer = 0 To gobjModProgDocumento.Operaciones.Length - 1
                    ' Nothing entries in the array are skipped; each other operation becomes one
                    ' row with its id, its name and two empty columns.
                    If gobjModProgDocumento.Operaciones(intIdx) IsNot Nothing Then
                        DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.AddBUQUEOPERACION_SELECTRow( _
                            gobjModProgDocumento.Operaciones(intIdx).nidbuqueoperacion, _
                            gobjModProgDocumento.Operaciones(intIdx).nombre_operacion, "", "")
                        ' Committing after each add leaves the loaded rows Unchanged, so only the
                        ' user's later edits show as additions or deletions.
                        DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.AcceptChanges()
                    End If
                Next
            End If

        Else
            MsgBox("Documento dañado, intente generar de nuevo!", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Returns True and prepares an empty NuevoAGuardar document when the user may create this
    ''' type; otherwise it shows a message and returns False without touching the form.
    ''' </summary>
    Private Function Nuevo() As Boolean
        Dim blnRes As Boolean = True

        If mdlGenerales.validaPermisoDeCreacion(enumTipoDocumento.ModProgramacion) Then

            mdlGenerales.habilitaDeshabilitaControles(Me, True)

            ' The header fields stay read-only because their values are filled in by the code
            ' below.
            txtCodigo.Enabled = False
            txtEmisor.Enabled = False
            dtpFechaDeCreacion.Enabled = False
            txtEstado.Enabled = False
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar
            ' The state is already NuevoAGuardar at this point, so the capture logic unlocks the
            ' fields without reading gobjDocumento, which still refers to the previous document or
            ' to nothing.
            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)

            habilitaBotones(gEstadoDocumentoActual)
            ' Clearing happens after the state changes and before the header texts are written, so
            ' the issuer, state and code set below are not wiped.
            mdlGenerales.limpiarControles(Me)

            txtEmisor.Text = PAR_DatosUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"

            ' Adds the current date and time to the default comment, so each new document starts
            ' with a distinct comment text.
            txtComentarios.Text = "DOCUMENTO DESDE VALMELIX " & Now


            gobjDocumento = New clDocumento
            gobjModProgDocumento = New clModProgramacion
            ' Starts from an empty operations array, not Nothing, so code that loops over it finds
            ' zero items.
            gobjOperaciones = New clModProgramacionOperacion() {}

            ' The header object takes the same values shown in the header fields, with
            ' fechacreacion set to the current time.
            gobjDocumento.nombre_estadodoc = txtEstado.Text
            gobjDocumento.codigo = txtCodigo.Text
            gobjDocumento.nombre_usuario = txtEmisor.Text
            gobjDocumento.fechacreacion = Now
            blnRes = True
        Else
            MsgBox("El Documento de Modificación a la Programación no debe ser creado por miembros de API")
            blnRes = False
        End If

        Return blnRes
    End Function



End Class
