' Runs the screen for one SAM M3 message document through its lifecycle. Init either prepares an
' empty form for a new document or loads an existing clDocumento and its clSamM3 content. It then
' sets which fields and toolbar buttons are usable from the current state in
' gEstadoDocumentoActual. The toolbar handlers route to Nuevo, Guardar, Aprobar, AutoAsignar,
' Rechazar, Copiar and Deshacer, and each of these that changes the state calls habilitaBotones
' again so the toolbar matches the new state. The form-level fields gobjDocumento,
' gobjSamM3Documento, gobjParent, gblnFueNuevo and gblnHuboCambios carry the loaded document, its
' content, the caller and the flags between calls. Aprobar, Rechazar and AutoAsignar read
' gobjDocumento, so Init or Nuevo must have set it first.
Imports Infragistics.Win.UltraWinGrid
Partial Public Class documentoMensajeSAM
    Inherits System.Windows.Forms.Form

#Region "Documento Mensaje SAM M3"

    ''' <summary>
    ''' Entry point for the form. pParent is kept late-bound so its glstDocumentos list can drive
    ''' the previous/next arrows. penumAccionInicialDeDocumento lets the caller fire one toolbar
    ''' action as soon as the form is loaded.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As enumEstadoDeDocumento, _
    Optional ByVal pObjDocumento As clDocumento = Nothing, _
    Optional ByVal pParent As Object = Nothing, _
    Optional ByVal penumAccionInicialDeDocumento As enumAccionesDeDocumento = enumAccionesDeDocumento.SinAccion)

        ' Controls and the code list are cleared first so that reusing the form, as Deshacer does,
        ' starts from empty fields.
        limpiarControles(Me)

        'limpiar la lista de codigo
        lstCodigos.Clear()

        ' This is only the provisional state; for an existing document it is replaced below by the
        ' state stored on the document.
        gEstadoDocumentoActual = penumEstadoDoc
        gobjParent = pParent

        ' A new document gets no capture setup here: every control stays disabled and
        ' habilitaBotones below enables only Nuevo, so the user must press Nuevo to reach the
        ' NuevoAGuardar capture mode. If the state is not Nuevo and no document is passed, neither
        ' branch runs and the previous gobjDocumento is kept.
        If penumEstadoDoc = enumEstadoDeDocumento.Nuevo Then
            habilitaDeshabilitaControles(Me, False)
            tlbarBtnIzq.Visible = False
            tlbarBtnDer.Visible = False
            inicializaDataSources()
            grpEmpresas.Visible = True
            gblnFueNuevo = True
        ElseIf Not pObjDocumento Is Nothing Then
            'los demás estados

            gobjDocumento = pObjDocumento
            ' consultar must run before the state and content are read so they come from the
            ' current stored data, not from the caller's copy.
            gobjDocumento.consultar()

            ' The document's own process state overrides penumEstadoDoc, so the caller's state
            ' only matters for new documents.
            gEstadoDocumentoActual = gobjDocumento.nidestado_proceso
            ' Holds the SAM M3 content record that mostrarDatos and Copiar read and edit.
            gobjSamM3Documento = gobjDocumento.obtenerDocumento
            'mostrar los datos del documento  
            mostrarDatos()
            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
        End If

        ' Toolbar buttons follow the current state, the same one habilitarDeshabilitarCaptura
        ' above used when a document was read.
        habilitaBotones(gEstadoDocumentoActual)

        'Si el parámetro penumAccionInicialDeDocumento es diferente de SinAccion 
        'entonces se debe disparar el evento seleccionado desde el Formulario de Bandeja de Entrada
        Select Case penumAccionInicialDeDocumento
            ' Runs after habilitaBotones. Each action method checks state and assignment itself,
            ' so an initial action is not limited by which buttons are enabled.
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
                mostrarIncidencias(gobjDocumento)
            Case enumAccionesDeDocumento.Nuevo
                Nuevo()
            Case enumAccionesDeDocumento.Rechazar
                Rechazar()
            Case Else
        End Select

    End Sub

    ''' <summary>
    ''' Binds the RECINTOS catalog from the shared FPrincipal dataset and resets the
    ''' selected-companies grid to an empty MAN_SELECT table. AcceptChanges leaves the cleared table
    ''' with no pending row changes.
    ''' </summary>
    Private Sub inicializaDataSources()

        Me.RECINTOSBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.gridEmpresasSeleccionada.DataSource = Me.MANSELECTBindingSource
        Me.DS_AuxDoctoSamM3.MAN_SELECT.Clear()
        Me.DS_AuxDoctoSamM3.MAN_SELECT.AcceptChanges()

    End Sub

    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As enumEstadoDeDocumento)

        ' Every control is switched off, then the blocks below turn back on only what the given
        ' state allows. An unlisted state therefore leaves the form read-only.
        habilitaDeshabilitaControles(Me, False)

        'Generales
        '----------------------------------
        txtViaje.Enabled = False
        btnBuscarViaje.Enabled = False
        txtBuque.Enabled = False
        txtArchivo.Enabled = False
        btnLocalizarArchivo.Enabled = False
        btnLocalizarArchivo.Text = "Buscar Archivo"
        txtComentarios.Enabled = False
        txtEmpresaDestino.Enabled = False
        grpEmpresas.Enabled = False
        gridEmpresas.Enabled = False
        gridEmpresasSeleccionada.Enabled = False
        btnDerecha.Enabled = False
        btnIzquierda.Enabled = False
        txtEmpresaDestino.Visible = False
        lblEmpresaDestino.Visible = False
        tlbarBtnIzq.Enabled = False
        tlbarBtnDer.Enabled = False

        ' Capture states: all general fields, the file search and the company-selection grids are
        ' editable, and the form is made 600 tall to show the company group.
        If penEstadoDeDocto = enumEstadoDeDocumento.Nuevo Or _
        penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar Then

            txtViaje.Enabled = True
            btnBuscarViaje.Enabled = True
            txtBuque.Enabled = True
            txtArchivo.Enabled = True
            btnLocalizarArchivo.Enabled = True
            btnLocalizarArchivo.Text = "Buscar Archivo"
            txtComentarios.Enabled = True
            grpEmpresas.Enabled = True
            gridEmpresas.Enabled = True
            gridEmpresasSeleccionada.Enabled = True
            btnDerecha.Enabled = True
            btnIzquierda.Enabled = True
            Me.Height = 600

        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.Terminado Or _
        penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador Or _
        penEstadoDeDocto = enumEstadoDeDocumento.Aprobado Or _
        penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion Or _
        penEstadoDeDocto = enumEstadoDeDocumento.SinAutoasignacion Or _
        penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Or _
        penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then

            ' Closed or review states: the file button switches from searching to viewing, the
            ' destination company is shown, and the form shrinks to 396 because the selection
            ' grids are not needed.
            btnLocalizarArchivo.Text = "Ver Archivo"
            btnLocalizarArchivo.Enabled = True
            txtEmpresaDestino.Visible = True
            lblEmpresaDestino.Visible = True
            Me.Height = 396

            ' gblnFueNuevo marks a document created in this form session. Such a document keeps
            ' the tall layout with file viewing off and no destination label, because its stored
            ' destination and file have not been reloaded.
            If gblnFueNuevo Then
                btnLocalizarArchivo.Enabled = False
                txtEmpresaDestino.Visible = False
                lblEmpresaDestino.Visible = False
                Me.Height = 600
            End If
        End If

        ' Previous/next navigation applies only to existing documents opened from a parent whose
        ' glstDocumentos list is set.
        If Not (penEstadoDeDocto = enumEstadoDeDocumento.Nuevo Or _
        penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar) Then
            If Not gobjParent Is Nothing Then
                If Not gobjParent.glstDocumentos Is Nothing Then
                    ' A one-item list leaves nothing to move to, so both arrows stay off.
                    If gobjParent.glstDocumentos.Length = 1 Then
                        tlbarBtnIzq.Enabled = False
                        tlbarBtnDer.Enabled = False
                    Else
                        tlbarBtnIzq.Enabled = False
                        tlbarBtnDer.Enabled = True

                        ' While gblnesListaInicial is set only forward is allowed. Otherwise the
                        ' position decides: with 3 documents, gintPosicion 0 disables left, 2
                        ' disables right, and 1 leaves both on.
                        If Not gblnesListaInicial Then
                            tlbarBtnIzq.Enabled = True
                            tlbarBtnDer.Enabled = True

                            If gintPosicion = 0 Then
                                tlbarBtnIzq.Enabled = False
                            ElseIf gintPosicion = (gobjParent.glstDocumentos.Length - 1) Then
                                tlbarBtnDer.Enabled = False
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets the toolbar purely from the state. Everything except Cerrar is reset first, so a state
    ''' with no branch, such as ErrorEnDocumento after a failed creation, leaves only Cerrar usable.
    ''' Undo is not enabled by any branch here.
    ''' </summary>
    Private Sub habilitaBotones(ByVal penEstadoDeDocto As enumEstadoDeDocumento)

        'Deshabilitar todos los botones
        tlbarBtnNuevo.Enabled = False
        tlbarBtnGrabar.Enabled = False
        tlbarBtnImpresion.Enabled = False
        tlbarBtnAprobar.Enabled = False
        tlbarBtnRechazar.Enabled = False
        tlbarBtnIncidencias.Enabled = False
        tlbarBtnAutoasignar.Enabled = False
        tlbarBtnEnviarApi.Enabled = False
        tlbarBtnCopiarDocumento.Enabled = False
        tlbarBtnDesHacer.Enabled = False
        tlbarBtnCerrar.Enabled = True

        ' Nuevo allows only the Nuevo button, which switches the form into NuevoAGuardar capture.
        If penEstadoDeDocto = enumEstadoDeDocumento.Nuevo Then
            tlbarBtnNuevo.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar Or _
        penEstadoDeDocto = enumEstadoDeDocumento.EnEstadoDeActualizacion Then
            tlbarBtnGrabar.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.Aprobado Or _
         penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Or _
         penEstadoDeDocto = enumEstadoDeDocumento.Terminado Or _
         penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador Then

            tlbarBtnNuevo.Enabled = True
            tlbarBtnImpresion.Enabled = True
            tlbarBtnIncidencias.Enabled = True

            ' Only finished or rejected documents can be copied or sent. The creation-permission
            ' check decides which of the two buttons the user gets, never both.
            If penEstadoDeDocto = enumEstadoDeDocumento.Terminado Or _
            penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Then
                'Si el usuario es miembro de API Y si es creador del documento
                'Este botón sólo debe estar habilitado para miembros de ValmeLix. 
                If validaPermisoDeCreacion(enumTipoDocumento.SamM3) Then
                    tlbarBtnCopiarDocumento.Enabled = True
                Else
                    'Si es miembro de API SOLAMENTE 
                    tlbarBtnEnviarApi.Enabled = True
                End If
            End If
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion Then
            'Si es de ValmeLix
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If

            ' The editable pending state allows saving; the non-modifiable pending state below has
            ' the same buttons without Grabar.
            tlbarBtnGrabar.Enabled = True
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.Elaboracion Then 'Cuando es Gen
            'Si esta asignado
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
            'Si es de ValmeLix
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If

            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.SinAutoasignacion Then
            'Si es de GEN y API
            tlbarBtnIncidencias.Enabled = True
            'Si es de ValmeLix
            tlbarBtnAutoasignar.Enabled = True
            tlbarBtnImpresion.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fills the screen from gobjDocumento and gobjSamM3Documento. Passing False keeps the current
    ''' header fields, which Copiar uses so the "En Elaboración" header set by Nuevo is not
    ''' overwritten by the source document.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)

        'Inicializar el encabezado
        If blnInicializaBloqueEncabezado Then
            txtCodigo.Text = gobjDocumento.codigo
            dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
            txtEmisor.Text = gobjDocumento.nombre_usuario
            txtEstado.Text = gobjDocumento.nombre_estadodoc
        End If

        If Not gobjSamM3Documento Is Nothing Then
            'Fase 1
            txtViaje.Text = gobjSamM3Documento.nidviaje
            txtBuque.Text = gobjSamM3Documento.buque
            txtIdBuque.Text = gobjSamM3Documento.nidbuque
            txtArchivo.Text = gobjSamM3Documento.nombrearchivo
            ' The file id rides in the textbox Tag while the text shows the file name.
            txtArchivo.Tag = gobjSamM3Documento.nidarchivo
            txtComentarios.Text = gobjSamM3Documento.comentario


            ' The destination company name is looked up in the EMPRESAS catalog by id and also
            ' written back onto the content object, so later steps read the same name that is
            ' displayed.
            txtEmpresaDestino.Text = obtenerNombrePorNid("EMPRESAS", gobjSamM3Documento.nidempresadestino)
            gobjSamM3Documento.empresadestino = txtEmpresaDestino.Text

        Else
            ' With no content record the fields stay as limpiarControles left them, and only a
            ' warning is shown.
            MsgBox("Documento dañado, intente generar de nuevo!", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Returns False when the user lacks creation permission, which Copiar uses to stop the copy.
    ''' On success it replaces both document objects with fresh ones in NuevoAGuardar state.
    ''' </summary>
    Private Function Nuevo() As Boolean
        'En este caso el botón de Nuevo se usa para el evento de Copiar y cuando se recupera al iniciar el Form

        Nuevo = True
        If validaPermisoDeCreacion(enumTipoDocumento.SamM3) Then

            ' Controls are enabled and set for capture before limpiarControles runs, so the
            ' clearing acts on the final layout; the header values are written after clearing so
            ' they survive.
            habilitaDeshabilitaControles(Me, True)
            gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar

            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            habilitaBotones(gEstadoDocumentoActual)
            limpiarControles(Me)

            'Captura de Encabezados
            txtEmisor.Text = PAR_DatosUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"

            'Para el objeto del documento
            gobjDocumento = New clDocumento
            ' From here the previously loaded objects are no longer held by the form, which is why
            ' Copiar keeps its own references before calling Nuevo.
            gobjSamM3Documento = New clSamM3

            gobjDocumento.nombre_estadodoc = txtEstado.Text
            gobjDocumento.codigo = txtCodigo.Text
            gobjDocumento.nombre_usuario = txtEmisor.Text
            ' Creation time is taken from the local clock at the moment Nuevo runs, not at save
            ' time.
            gobjDocumento.fechacreacion = Now

            'Fase2
            tlbarBtnIzq.Visible = False
            tlbarBtnDer.Visible = False

            'Asignar datasources
            Me.RECINTOSBindingSource.DataSource = FPrincipal.DS_CATALOGOS
            Me.RECINTOSBindingSource.DataMember = "RECINTOS"
            Me.gridEmpresasSeleccionada.DataSource = Me.MANSELECTBindingSource
            ' Empties the selected-companies table so a new or copied document starts with no
            ' destinations chosen.
            Me.DS_AuxDoctoSamM3.MAN_SELECT.Clear()
            grpEmpresas.Visible = True
            gblnFueNuevo = True
            Nuevo = True
        Else
            MsgBox("El Documento Samm M3 no debe ser creado por miembros de API", MsgBoxStyle.OkOnly)
            Nuevo = False
        End If
    End Function

    ''' <summary>
    ''' Saves by state: NuevoAGuardar creates the document, PendienteDeAprobacion or
    ''' EnEstadoDeActualizacion updates it, and any other state does nothing beyond refreshing the
    ''' toolbar. Nothing is sent if validaDatos fails.
    ''' </summary>
    Private Sub Guardar()
        'Indica el punto de falla
        Dim strMsgTemp As String = ""
        Me.Cursor = Cursors.WaitCursor

        'Verifica si los datos obligatorios ya se han llenado completamente
        If validaDatos() Then
            'GUARDAR/ACTUALIZAR...
            If gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
                ' On success the document becomes pending approval and the company-move buttons
                ' are locked, because destinations cannot change after creation. On failure the
                ' state becomes ErrorEnDocumento, after which habilitaBotones leaves only Cerrar.
                If generacionDeDocumento() Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar", MsgBoxStyle.OkOnly)
                    btnDerecha.Enabled = False
                    btnIzquierda.Enabled = False
                    gblnHuboCambios = True
                Else
                    gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje", MsgBoxStyle.OkOnly)
                End If

            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.EnEstadoDeActualizacion Then
                'elseif Pendiente de Aprobación To Pendiente de aprobación Or Actualizado To Pendiente de Aprobación


                'Valida que puedas modificar el documento ... para permitir el Autoasignar
                If validaAutoAsignacion() Then
                    'Actualizar
                    If actualizacionDeDocumento() Then
                        gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                        gblnHuboCambios = True
                        MsgBox("Documento actualizado, No olvide Firmar", MsgBoxStyle.OkOnly)
                    End If
                Else
                    MsgBox("El documento esta siendo operado por otro usuario", MsgBoxStyle.OkOnly)
                End If

            End If
            'Habilita/Deshabilita los botones
            habilitaBotones(gEstadoDocumentoActual)
        Else
            MsgBox("Debe llenar todos los campos o algun dato es incorrecto " + strMsgTemp, MsgBoxStyle.OkOnly)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Approval requires complete data and passing the autoassignment check. The steps then depend
    ''' on whether the document may still be edited.
    ''' </summary>
    Private Sub Aprobar()
        'Indica el punto de falla
        Dim strMsgTemp As String = ""
        Me.Cursor = Cursors.WaitCursor

        If validaDatos() Then
            'VALIDA QUE SE ACTUALICE EL DOCUMENTO SOLO SI ANTES DE FIRMAR SE estaba Creado o Actualizado.
            If validaAutoAsignacion() Then
                'APROBAR/FIRMAR 
                If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Then
                    ' An editable pending document is saved first, then signed digitally, then
                    ' marked as signed. Each step runs only if the previous one succeeded, and any
                    ' failure leaves the state unchanged.
                    If actualizacionDeDocumento() Then
                        'Hay que actualizar el Documento antes de Firmarlo digital.. entonces Actualiza luego firma.
                        If firmarDocumentoDigitalmente() Then
                            If firmarDocumento() Then
                                MsgBox(gobjDocumento.mensajes, MsgBoxStyle.OkOnly)
                                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True
                            Else
                                MsgBox("Error al firmar documento " + gobjDocumento.mensajes, MsgBoxStyle.OkOnly)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento", MsgBoxStyle.OkOnly)
                        End If
                    Else
                        MsgBox("Error al actualizar el documento " + gobjDocumento.mensajes, MsgBoxStyle.OkOnly)
                    End If

                ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
                    'Guarda Directamente solo si el documento ya esta asignado
                    If Not gobjDocumento.nidautoasignado() = "" Then
                        ' A non-modifiable document skips the update and goes straight to signing,
                        ' but only once someone is assigned.
                        If firmarDocumentoDigitalmente() Then
                            If firmarDocumento() Then
                                MsgBox(gobjDocumento.mensajes, MsgBoxStyle.OkOnly)
                                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True
                            Else
                                MsgBox("Error al firmar documento " + gobjDocumento.mensajes, MsgBoxStyle.OkOnly)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento", MsgBoxStyle.OkOnly)
                        End If
                    Else
                        MsgBox("Debe primero asignarse el documento", MsgBoxStyle.OkOnly)
                    End If
                End If

                ' Capture and toolbar are recomputed even when no state changed, for example when
                ' the document is in neither pending state.
                habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                habilitaBotones(gEstadoDocumentoActual)
            Else
                MsgBox("El documento esta siendo operado por otro usuario", MsgBoxStyle.OkOnly)
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" + strMsgTemp, MsgBoxStyle.OkOnly)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Assigns the document to the current user. validaAutoAsignacion is called with True here,
    ''' unlike the other actions.
    ''' </summary>
    Private Sub AutoAsignar()
        Me.Cursor = Cursors.WaitCursor

        'Como el documento ya es una instancia y ese objeto desde que se crea hereda su padre en el Constructor de clDocumento
        'no es necesario realizar un clon del Form
        'mas, para poder deshacer es necesario crear un objeto clDocumento con los datos del Form y obtener el padre original
        'clDocumento obtenerPadre() lo trae siempre, mientras que en el constructor solo funciona para crear
        If validaAutoAsignacion(True) Then 'si se puede autoasignar
            If autoasignarDocumento() Then
                'si es de tipo Env ya no esta Pendite de Aprobación sino Pendiente de Aprobación no modificable
                If gobjDocumento.estadodoc = 2 Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable
                End If

                habilitaBotones(gEstadoDocumentoActual)
                gblnHuboCambios = True
            End If
            ' The document's message is shown whether or not the assignment succeeded.
            MsgBox(gobjDocumento.mensajes, MsgBoxStyle.OkOnly)
        Else
            MsgBox("El documento esta siendo operado por otro usuario", MsgBoxStyle.OkOnly)
            'recupera el estado anterior de la toolbar
            habilitaBotones(gEstadoDocumentoActual)
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rejects after three checks: the document is not already rejected, it passes the assignment
    ''' check, and the user gives a non-empty reason.
    ''' </summary>
    Private Sub Rechazar()
        Dim strMsgTemp As String = ""
        Me.Cursor = Cursors.WaitCursor

        If Not gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Then
            If validaAutoAsignacion() Then
                ' obtenerMotivoRechazo asks for the reason. An empty result cancels the rejection
                ' without calling the server.
                strMsgTemp = obtenerMotivoRechazo(Me, gobjDocumento)

                If Not strMsgTemp = "" Then
                    If rechazarDocumento(strMsgTemp) Then
                        MsgBox(gobjDocumento.mensajes, MsgBoxStyle.OkOnly)
                        ' The new state comes from the document's own estadodoc after rejection,
                        ' not a fixed value; the label is set to "Rechazado" separately.
                        gEstadoDocumentoActual = gobjDocumento.estadodoc
                        txtEstado.Text = "Rechazado"
                        gblnHuboCambios = True
                    Else
                        MsgBox("Error al rechazar el documento " + gobjDocumento.mensajes, MsgBoxStyle.OkOnly)
                    End If
                    habilitaBotones(gEstadoDocumentoActual)
                Else
                    MsgBox("El documento debe contener un motivo de rechazo", MsgBoxStyle.OkOnly)
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario", MsgBoxStyle.OkOnly)
            End If
        Else
            MsgBox("El documento ya se encuentra rechazado", MsgBoxStyle.OkOnly)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Creates a new document pre-filled from the current one. It keeps only trip, vessel and
    ''' comment content, and clears identifiers, destination company and file.
    ''' </summary>
    Private Sub Copiar()
        Dim ObjDocumento As New clDocumento
        Dim objSamM3 As New clSamM3
        'No se ha presentado ningun error
        Dim blnOk As Boolean = False

        Me.Cursor = Cursors.WaitCursor

        'si el objeto actual es su padre
        ObjDocumento = gobjDocumento
        ' References to the current objects must be taken before Nuevo replaces the form-level
        ' fields.
        objSamM3 = gobjSamM3Documento

        If Nuevo() Then
            ' The source content object itself is reused. Clearing nid and niddocumento makes the
            ' save path treat it as a new record rather than an update of the original.
            gobjSamM3Documento = objSamM3
            gobjSamM3Documento.nid = ""
            gobjSamM3Documento.niddocumento = ""
            gobjSamM3Documento.nidempresadestino = ""
            gobjSamM3Documento.nidarchivo = ""
            gobjSamM3Documento.filetype = ""
            gobjSamM3Documento.nombrearchivo = ""

            ' The header is left as Nuevo set it, so the copy shows as new while its content shows
            ' the kept fields.
            mostrarDatos(False)
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reloads the document by running Init again with no initial action. Init calls consultar, so
    ''' unsaved edits are replaced with the stored data and the state with the stored state.
    ''' </summary>
    Private Sub Deshacer()
        Init(gEstadoDocumentoActual, gobjDocumento, gobjParent)
    End Sub

#Region " Evento Click para ToolBars "
    Private Sub tlbarBtnCerrar_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnCerrar.Click

        ' Closing goes through Salir, the form's exit routine.
        Salir()
    End Sub

    Private Sub tlbarBtnNuevo_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnNuevo.Click

        Nuevo()
    End Sub

    Private Sub tlbarBtnGrabar_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnGrabar.Click

        Guardar()
    End Sub

    Private Sub tlbarBtnAprobar_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnAprobar.Click

        Aprobar()
    End Sub

    Private Sub tlbarBtnAutoasignar_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnAutoasignar.Click

        AutoAsignar()
    End Sub

    Private Sub tlbarBtnRechazar_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnRechazar.Click

        Rechazar()
    End Sub

    Private Sub tlbarBtnCopiarDocumento_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnCopiarDocumento.Click

        Copiar()
    End Sub

    Private Sub tlbarBtnDesHacer_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnDesHacer.Click

        Deshacer()
    End Sub

    Private Sub tlbarBtnIncidencias_Click( _
ByVal sender As System.Object, _
ByVal e As System.EventArgs) _
Handles tlbarBtnIncidencias.Click
        mostrarIncidencias(gobjDocumento)
    End Sub

    Private Sub tlbarBtnImpresion_Click( _
     ByVal sender As System.Object, _
     ByVal e As System.EventArgs) _
     Handles tlbarBtnImpresion.Click

        ' The wait cursor covers only the print call.
        Me.Cursor = Cursors.WaitCursor
        imprimirDocumento()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnBuscarViaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViaje.Click
        Me.Cursor = Cursors.WaitCursor
        ' The wait cursor covers the trip search started by btnBuscarViaje, which is enabled only
        ' in the capture states.
        buscarTodosLosViajesWS()
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#End Region

End Class
