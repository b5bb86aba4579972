' Runs the customs document form's lifecycle actions (create, save, approve and sign, self-assign,
' reject and copy) and the field checks that gate them. Each toolbar handler calls one action.
' Each action checks the inputs through validaDatos, confirms ownership through
' validaAutoAsignacion, calls the matching persistence routine and then moves
' gEstadoDocumentoActual to its next state. After that it refreshes the buttons through
' mdlGenerales.habilitaBotonesPorEstado. That state field, gobjDocumento and the error provider
' are shared by every routine here, so validation errors are always cleared first and the state
' changes only after the persistence call returns True.
Partial Public Class documentoAduanaMult
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form to an empty, editable document. It returns False without touching the form
    ''' when the creation permission check fails, so callers such as Copiar can stop there.
    ''' </summary>
    Private Function Nuevo() As Boolean
        ' The return value starts as True and is overwritten with False only in the denied branch.
        Nuevo = True
        'Validacion de permiso de creacion
        If mdlGenerales.validaPermisoDeCreacion(mdlGenerales.enumTipoDocumento.EntradaEquipoComputo) Then
            'Habilita todos los controles
            mdlGenerales.habilitaDeshabilitaControles(Me, True)
            'Establece como nuevo documento por guardar
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar
            'Cuando es nuevo, evalua los controles para verificar si se puede editar
            Me.habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            'Una vez obtenidos los permisos evalua el estado para 'permitir el acceso a las funciones de los botones
            mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjDocumento)
            'Borra el contenido de los controles
            mdlGenerales.limpiarControles(Me)
            'Establece el usuario actual
            Me.txtEmisor.Text = PAR_DatosUsuario.NUsuario
            'Establce Estado como "Nuevo"
            Me.txtEstado.Text = "Nuevo"
            'Establece codigo de documento como No generado
            Me.txtCodigo.Text = "En Elaboración"
            'Crea nuevo documento
            gobjDocumento = New clDocumento()
            ' Both business objects are replaced here, so any reference to the previous document
            ' must be taken before Nuevo is called.
            gobjAduanaDocumento = New VALMELIX.WSEDIV2ControlEJB.ClsAduanaMultiple
            ' The document fields are copied from the text boxes after limpiarControles has run,
            ' so they hold the defaults set just above rather than stale captured values.
            gobjDocumento.nombre_estadodoc = Me.txtEstado.Text
            gobjDocumento.codigo = Me.txtCodigo.Text
            gobjDocumento.nombre_usuario = Me.txtEmisor.Text
            gobjDocumento.fechacreacion = Now
            ' The left and right navigation buttons are hidden because a new unsaved document has
            ' no neighbours to browse to.
            tlbarBtnIzq.Visible = False
            tlbarBtnDer.Visible = False


            ' Rebinds the available-companies source to the shared catalog table and the
            ' selected-companies grid to its own source. DS_Auxiliar.MAN_SELECT is then emptied so
            ' that no selection from the previous document carries over.
            Me.EMPMANIOBRISTASBindingSource.DataSource = FPrincipal.DS_CATALOGOS
            Me.EMPMANIOBRISTASBindingSource.DataMember = "EMP_MANIOBRISTAS"
            gridEmpresasSeleccionada.DataSource = MANSELECTBindingSource
            'Borramos los datos DEL DATASET
            DS_Auxiliar.MAN_SELECT.Clear()

            ' Resets the archive counter for the new document.
            vArchivoCon = 0

            ' Marks that the current document began as a new one during this session.
            gblnFueNuevo = True
            Nuevo = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
            Nuevo = False
        End If
    End Function

#Region "Grabar"

    ''' <summary>
    ''' Saves the document after checking its fields. The outcome depends on the current state:
    ''' NuevoAGuardar inserts the record and moves to PendienteDeAprobacion. PendienteDeAprobacion
    ''' or EnEstadoDeActualizacion updates it, but only when the current user holds the assignment.
    ''' Any other state changes nothing but still refreshes the buttons.
    ''' </summary>
    Private Sub Guardar()
        'Guardar documento
        Dim strMsgValidacionCtrl = ""
        ' The wait cursor is restored at the end of every branch, because no branch returns early.
        Me.Cursor = Cursors.WaitCursor
        'Verificación de campos obligatorios
        If Me.validaDatos() Then
            ' A failed insert sets ErrorEnDocumento, so the next save does not enter this branch
            ' again.
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Then
                ' Inserta el registro
                If Me.generacionDeDocumento() = True Then
                    'Cambiar estado a "Documento Valido" por el momento 
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    ' Navigation stays disabled after the first save because the document now
                    ' exists and is still awaiting a signature.
                    Me.btnDerecha.Enabled = False
                    Me.btnIzquierda.Enabled = False
                    gblnHuboCambios = True
                Else
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion Or _
                  gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.EnEstadoDeActualizacion Then
                ''Actualización de documento'
                If validaAutoAsignacion() Then
                    ' A failed update leaves the state unchanged and shows no message.
                    If Me.actualizacionDeDocumento() = True Then
                        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                        gblnHuboCambios = True
                        MsgBox("Documento actualizado, No olvide Firmar")
                    End If
                Else
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            End If
            ' The buttons are refreshed from whatever state the branches above left behind,
            ' including an unchanged one.
            mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjDocumento)
        Else

            ' strMsgValidacionCtrl is never filled, so the specific reasons appear only as
            ' error-provider icons on the controls.
            MsgBox("Debe llenar todos los campos " + strMsgValidacionCtrl)
        End If
        Me.Cursor = Cursors.Default
    End Sub


#End Region

#Region "Aprobar"

    ''' <summary>
    ''' Signs the document, which moves it to Aprobado. Both branches run
    ''' firmarDocumentoDigitalmente and then firmarDocumento, in that order. The
    ''' PendienteDeAprobacion branch first saves any edits through actualizacionDeDocumento. The
    ''' PendienteDeAprobacionNoModificable branch skips the update and instead requires the document
    ''' to already be assigned.
    ''' </summary>
    Private Sub Aprobar()
        Dim strMsgValidacionCtrl = ""

        Me.Cursor = Cursors.WaitCursor
        ' Approval goes through the same field validation as saving, even in the branch that does
        ' not update.
        If Me.validaDatos() Then
            ''Actualiza Documento y Firma
            If validaAutoAsignacion() Then
                ' In a PendienteDeAprobacion document the edits are saved first, so the signed
                ' content matches what is on screen.
                If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion Then
                    'Actualizar Documento Y el Documento a Firmar
                    If Me.actualizacionDeDocumento() Then
                        'firmado digitalmente el Documento a Enviar 
                        If Me.firmarDocumentoDigitalmente Then
                            ' inserta el registro
                            If Me.firmarDocumento() = True Then
                                ' On success the message returned by the server is shown before
                                ' the state changes.
                                MsgBox(gobjDocumento.mensajes)
                                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Aprobado
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True
                            Else
                                MsgBox("Error al firmar documento " & gobjDocumento.mensajes)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento")
                        End If
                    Else
                        MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                    End If
                ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
                    ''Al estar a la espera de una aprobación no debe permitir una actualizacion
                    If gobjDocumento.nidautoasignado <> "" Then
                        'firmado digitalmente el Documento a Enviar 
                        If Me.firmarDocumentoDigitalmente Then
                            ' inserta el registro
                            If Me.firmarDocumento() = True Then
                                MsgBox(gobjDocumento.mensajes)
                                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Aprobado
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
                ' Capture controls and buttons are re-evaluated whether or not signing succeeded,
                ' provided the assignment check passed.
                Me.habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjDocumento)
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" + strMsgValidacionCtrl)
        End If
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Autoasignar"

    ''' <summary>
    ''' Claims the document for the current user. validaAutoAsignacion(True) passes only when the
    ''' stored record exists and has nobody assigned.
    ''' </summary>
    Private Sub Autoasignar()
        Me.Cursor = Cursors.WaitCursor
        ' Re-queries the record, so a document claimed by someone else since it was loaded is
        ' refused.
        If Me.validaAutoAsignacion(True) Then
            ' inserta el registro
            If Me.autoasignarDocumento() = True Then
                ' cambiar estado a "Documento Valido" por el momento 
                If gobjDocumento.estadodoc = 2 Then
                    ' Only when the returned estadodoc is 2 does the local state become
                    ' PendienteDeAprobacion. Otherwise the state stays as it was, though
                    ' gblnHuboCambios is still set.
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                End If
                gblnHuboCambios = True
            End If
            ' The server message is shown after both a successful and a failed assignment.
            MsgBox(gobjDocumento.mensajes)
        Else
            MsgBox("El documento esta siendo operado por otro usuario")
        End If
        Me.habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
        mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjDocumento)
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region "Rechazar"

    ''' <summary>
    ''' Rejects the document after asking for a reason through obtenerMotivoRechazo. It refuses when
    ''' the document is already Rechazado, when the user is not the assignee, or when the reason
    ''' comes back empty.
    ''' </summary>
    Private Sub Rechazar()
        ' An empty reason means the prompt was cancelled or left blank, and no rejection is sent
        ' in that case.
        Dim strMotivoRechazo As String = ""
        Me.Cursor = Cursors.WaitCursor
        If Not gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Rechazado Then
            If Me.validaAutoAsignacion() Then
                strMotivoRechazo = obtenerMotivoRechazo(Me, gobjDocumento)
                If strMotivoRechazo <> "" Then
                    ' rechazar   un registro
                    If Me.rechazarDocumento(strMotivoRechazo) = True Then
                        MsgBox(gobjDocumento.mensajes)
                        ' The new state is taken from the estadodoc returned by the server, not
                        ' from a fixed enum value.
                        gEstadoDocumentoActual = CInt(gobjDocumento.estadodoc)
                        Me.txtEstado.Text = "Rechazado"
                        gblnHuboCambios = True
                    Else
                        MsgBox("Error al rechazar el documento " & gobjDocumento.mensajes)
                    End If
                    'Evalua el estado para permitir el acceso a las funciones de los botones
                    mdlGenerales.habilitaBotonesPorEstado(Me, Me.gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjDocumento)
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

#End Region

#Region "COPIAR DOCUMENTO"

    ''' <summary>
    ''' Starts a new document pre-filled with the current customs data. References to the current
    ''' objects are kept before Nuevo replaces them. The customs object is then put back with its
    ''' identifiers blanked, so the next save inserts a new record.
    ''' </summary>
    Private Sub Copiar()
        Dim gobjDocumentoCopia As New clDocumento
        Dim gobjAduanaDocumentoCopia As New VALMELIX.WSEDIV2ControlEJB.ClsAduanaMultiple
        ' blnAsigno stays False, and mostrarDatos receives it as is.
        Dim blnAsigno As Boolean = False
        Me.Cursor = Cursors.WaitCursor
        ' These references must be taken before Nuevo runs, because Nuevo assigns new objects to
        ' gobjDocumento and gobjAduanaDocumento.
        gobjDocumentoCopia = gobjDocumento
        gobjAduanaDocumentoCopia = gobjAduanaDocumento
        'Crea un documento nuevo con los datos del documento actual
        If Nuevo() Then
            ' crear el registro con los datos   capturados
            gobjAduanaDocumento = gobjAduanaDocumentoCopia
            ' nid, niddocumento and nidempresadestino are blanked so the copy carries no link to
            ' the source record or its destination company.
            gobjAduanaDocumento.nid = ""
            gobjAduanaDocumento.niddocumento = ""
            gobjAduanaDocumento.nidempresadestino = ""
            ' Fills the form from the restored gobjAduanaDocumento. The state is already
            ' NuevoAGuardar because Nuevo set it.
            mostrarDatos(blnAsigno)
        End If
        Me.Cursor = Cursors.Default
    End Sub
#End Region

#Region "Botones de la toolbar"


    ''' <summary>
    ''' The Boolean from Nuevo is ignored here, because Nuevo already shows the denial message
    ''' itself.
    ''' </summary>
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
        Autoasignar()
    End Sub

    Private Sub tlbarBtnRechazar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnRechazar.Click
        Rechazar()
    End Sub

    Private Sub tlbarBtnCopiarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCopiarDocumento.Click
        Copiar()
    End Sub
#End Region

    ''' <summary>
    ''' Selects the field rules for gTipoDocumento and returns True only when the chosen validator
    ''' reports 0. Codes 11, 12 and 16 use the full rules, code 13 skips the company check, and
    ''' codes 9, 14, 15, 17 and 18 use the simple rules. A code not listed leaves intValidaCtrls at
    ''' 0, so validation passes.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim intValidaCtrls As Integer

        Dim booResultado As Boolean = False
        intValidaCtrls = 0
        ' Old error icons are cleared first, so only the failures from this run remain visible.
        Call limpiarMensajeroDeError()

        Select Case gTipoDocumento
            Case 11
                intValidaCtrls = Me.ValidaCamposFlujoAduana()

            Case 12
                intValidaCtrls = Me.ValidaCamposFlujoAduana()

            Case 14
                intValidaCtrls = Me.ValidaCamposFlujoAduanaSimple()

            Case 16
                intValidaCtrls = Me.ValidaCamposFlujoAduana()

            Case 17
                intValidaCtrls = Me.ValidaCamposFlujoAduanaSimple()

            Case 18
                intValidaCtrls = Me.ValidaCamposFlujoAduanaSimple()

            Case 9
                intValidaCtrls = Me.ValidaCamposFlujoAduanaSimple()

            Case 13
                intValidaCtrls = Me.ValidaCamposFlujoAduanaSimpleSinManiobristas()

            Case 15
                intValidaCtrls = Me.ValidaCamposFlujoAduanaSimple()

        End Select

        If intValidaCtrls = 0 Then
            booResultado = True
        Else
            booResultado = False
        End If
        Return booResultado
    End Function

    ''' <summary>
    ''' Same checks as ValidaCamposFlujoAduanaSimple minus the selected-company requirement. It
    ''' returns 1 when any rule fails, and each failing control gets its own error message.
    ''' </summary>
    Private Function ValidaCamposFlujoAduanaSimpleSinManiobristas()
        Dim intValidacionControl As Integer = 0


        ' Today has no time part, so a start date on any earlier day fails, while any time today
        ' passes. For example, a start on the previous day at 23:00 is rejected.
        If Today > dtpFechaDeInicio.Value Then
            errorProviderSAMM3.SetError(Me.dtpFechaDeInicio, "Verifique la fecha del etiquetado")
            intValidacionControl = 1
        End If
        ' ValidarRutasArchivos returns an Integer, and any non-zero result counts as True here.
        If Me.ValidarRutasArchivos() Then
            intValidacionControl = 1
        End If
        ' Takes the text of Tag that starts just after the first dot in the file name shown, and
        ' fails if it is longer than five characters. For example, with a shown name of
        ' "m1234567.123", the dot is at position 9, so reading starts at 10. With a Tag holding
        ' the same name, that gives "123" (length 3), which passes. When the shown name has no
        ' dot, InStr returns 0 and the whole Tag is measured.
        If Mid(Me.txtArchivo.Tag, InStr(Me.txtArchivo.Text, ".") + 1, Len(Me.txtArchivo.Text)).Length > 5 Then
            errorProviderSAMM3.SetError(Me.txtArchivo, "Error de Extension de Archivo, verifique o cambie por : [cualquier prefijo]mppppnnn.ddd")
            intValidacionControl = 1
        End If

        If Me.txtReferencia.TextLength = 0 Then
            errorProviderSAMM3.SetError(Me.txtReferencia, "Debe Capturar la Referencia")
            intValidacionControl = 1
        End If

        If Me.txtDescripcion.TextLength = 0 Then
            errorProviderSAMM3.SetError(Me.txtDescripcion, "Debe Capturar las Descripción del Documento")
            intValidacionControl = 1
        End If

        Return intValidacionControl
    End Function


    ''' <summary>
    ''' Applies the simple rules. The selected-company grid must be non-empty, but only for a
    ''' document that has not yet been saved, because later states skip that check.
    ''' </summary>
    Private Function ValidaCamposFlujoAduanaSimple()
        Dim intValidacionControl As Integer = 0
        If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar And Me.gridEmpresasSeleccionada.Rows.Count = 0 Then
            errorProviderSAMM3.SetError(Me.gridEmpresasSeleccionada, "Seleccione Maniobrista")
            intValidacionControl = 1
        End If
        If Today > dtpFechaDeInicio.Value Then
            errorProviderSAMM3.SetError(Me.dtpFechaDeInicio, "Verifique la fecha del etiquetado")
            intValidacionControl = 1
        End If
        If Me.ValidarRutasArchivos() Then
            intValidacionControl = 1
        End If
        If Mid(Me.txtArchivo.Tag, InStr(Me.txtArchivo.Text, ".") + 1, Len(Me.txtArchivo.Text)).Length > 5 Then
            errorProviderSAMM3.SetError(Me.txtArchivo, "Error de Extension de Archivo, verifique o cambie por : [cualquier prefijo]mppppnnn.ddd")
            intValidacionControl = 1
        End If

        If Me.txtReferencia.TextLength = 0 Then
            errorProviderSAMM3.SetError(Me.txtReferencia, "Debe Capturar la Referencia")
            intValidacionControl = 1
        End If

        If Me.txtDescripcion.TextLength = 0 Then
            errorProviderSAMM3.SetError(Me.txtDescripcion, "Debe Capturar las Descripción del Documento")
            intValidacionControl = 1
        End If

        Return intValidacionControl
    End Function

    ''' <summary>
    ''' Full rules: a movement type, at least one file, existing new files, the extension length, a
    ''' description, a reference, both dates in order, an entry document for movement type 2, and
    ''' supervisor remarks for role 5. Every rule is evaluated, so all failing controls are marked
    ''' at once rather than only the first.
    ''' </summary>
    Private Function ValidaCamposFlujoAduana() As Integer
        Dim intValidacionControl As Integer = 0
        'Dejados Obligatorios el tipo de movimiento 
        If Me.cmbTipoMovimiento.TextLength = 0 Then
            errorProviderSAMM3.SetError(Me.cmbTipoMovimiento, "Debe capturar un Tipo de Movimiento Valido")
            intValidacionControl = 1
        End If

        If Me.gridArchivos.Rows.Count = 0 Then
            errorProviderSAMM3.SetError(Me.gridArchivos, "Al menos debe Ingresar un Archivo")
            intValidacionControl = 1
        End If
        ' validar si el archivo existe : solo los nuevos
        If Me.ValidarRutasArchivos() Then
            intValidacionControl = 1
        End If
        'validar que la extension del archvo seleccionado cumpla con la estructura del sat
        If Mid(Me.txtArchivo.Tag, InStr(Me.txtArchivo.Text, ".") + 1, Len(Me.txtArchivo.Text)).Length > 5 Then
            errorProviderSAMM3.SetError(Me.txtArchivo, "Error de Extension de Archivo, verifique o cambie por : [cualquier prefijo]mppppnnn.ddd")
            intValidacionControl = 1
        End If

        If Me.txtDescripcion.TextLength = 0 Then
            errorProviderSAMM3.SetError(Me.txtDescripcion, "Debe Capturar las Descripción del Documento")
            intValidacionControl = 1
        End If

        ' controles minimos-obligatorios
        'Dejada obligatoria la Referencia 11-03-16
        If Me.txtReferencia.TextLength = 0 Then
            errorProviderSAMM3.SetError(Me.txtReferencia, "Debe Capturar la Referencia")
            intValidacionControl = 1

        End If

        ' These Is Nothing tests rely on the date picker exposing a nullable Value.
        If Me.dtpFechaDeInicio.Value Is Nothing Then
            errorProviderSAMM3.SetError(Me.dtpFechaDeInicio, "Debe Capturar la Fecha de inicio de la operación")
            intValidacionControl = 1

        End If

        If Me.dtpFechaDeFin.Value Is Nothing Then
            errorProviderSAMM3.SetError(Me.dtpFechaDeFin, "Debe Capturar la Fecha de finalización de la operación")
            intValidacionControl = 1

        End If

        ' The end date may equal the start date. Only an end strictly earlier than the start is
        ' rejected.
        If Me.dtpFechaDeFin.Value < Me.dtpFechaDeInicio.Value Then
            errorProviderSAMM3.SetError(Me.dtpFechaDeFin, "La Fecha de finalización de la operación no puede ser menor a la Fecha de inicio")
            intValidacionControl = 1

        End If

        ' The value checked is TxtCodigoEntrada, but the error icon is placed on txtDocEntrada.
        If Me.cmbTipoMovimiento.Value = 2 Then
            If Me.TxtCodigoEntrada.Text.Length = 0 Then

                errorProviderSAMM3.SetError(Me.txtDocEntrada, "Para Solicitar una Salida debe Ingresar el documento de entrada")
                intValidacionControl = 1

            End If
        End If
        ' solo cuando es el rol del supervisor
        If pTipoRolDocumento = 5 Then
            If Me.txtobservacionessupervisor.Text.Length = 0 Then
                errorProviderSAMM3.SetError(Me.txtobservacionessupervisor, "Debe ingresar comentarios de la revisión.")
                intValidacionControl = 1
            End If
        End If
        Return intValidacionControl
    End Function

    ''' <summary>
    ''' Returns 1 when any unsaved file row points to a path that existeArchivo cannot find, or when
    ''' an exception occurs, and 0 otherwise. The collected messages are written to the grid's error
    ''' icon.
    ''' </summary>
    Private Function ValidarRutasArchivos() As Integer
        Dim intValidacionControl As Integer = 0
        Dim dfilaarch As DataRow
        Dim dfilaselarch As DataRow()
        Dim mensaje As String = ""
        Try
            ' The row count of gridArchivos gates the loop, but the rows checked come from
            ' DS_Auxiliar.ARCHIVOS.
            If Me.gridArchivos.Rows.Count > 0 Then

                dfilaselarch = DS_Auxiliar.ARCHIVOS.Select()
                For Each dfilaarch In dfilaselarch
                    ' validar si el archivo existe : solo los nuevos
                    If dfilaarch.Item("CODIGO").Equals("") Then
                        If Not existeArchivo(dfilaarch.Item("DESCRIPCION")) Then
                            mensaje += "No se puede ubicar el archivo: " & dfilaarch.Item("DESCRIPCION") & vbCrLf
                            intValidacionControl = 1
                        End If
                    End If
                Next

            Else
                ' An empty grid sets the message but still returns 0. ValidaCamposFlujoAduana
                ' flags the empty grid on its own.
                mensaje = "Debe Seleccionar Al menos un archivo"
            End If

            ' Setting an empty message clears the icon, so this call also removes any earlier file
            ' error.
            Me.errorProviderSAMM3.SetError(Me.gridArchivos, mensaje)
            Return intValidacionControl
        Catch ex As Exception
            ' In the exception path the grid's error message is left as it was.
            Return 1
        End Try

    End Function

    ''' <summary>
    ''' Clears each control that the validators above mark. A control newly targeted by SetError
    ''' should be added here, or its old icon stays visible after the problem is fixed.
    ''' </summary>
    Private Sub limpiarMensajeroDeError()
        Me.errorProviderSAMM3.SetError(Me.cmbTipoMovimiento, "")
        Me.errorProviderSAMM3.SetError(Me.txtArchivo, "")
        Me.errorProviderSAMM3.SetError(Me.gridEmpresasSeleccionada, "")
        Me.errorProviderSAMM3.SetError(Me.txtDescripcion, "")
        Me.errorProviderSAMM3.SetError(Me.dtpFechaDeInicio, "")
        Me.errorProviderSAMM3.SetError(Me.dtpFechaDeFin, "")
        Me.errorProviderSAMM3.SetError(Me.txtReferencia, "")
        Me.errorProviderSAMM3.SetError(Me.txtReferenciaAduana, "")
        Me.errorProviderSAMM3.SetError(Me.gridArchivos, "")
        Me.errorProviderSAMM3.SetError(Me.txtDocEntrada, "")
        Me.errorProviderSAMM3.SetError(Me.txtobservacionessupervisor, "")
    End Sub

    ''' <summary>
    ''' Re-reads the document through gobjDocumento.consultar and checks who holds it. With the
    ''' default False, the assignee must be the current user. With True, as used for
    ''' self-assignment, the document must be unassigned. A record that consultar does not find
    ''' always fails.
    ''' </summary>
    Private Function validaAutoAsignacion(Optional ByVal pstrEsAutoasignacion As Boolean = False) As Boolean
        Dim blnExisteRegistro As Boolean
        validaAutoAsignacion = True
        ' Because this re-reads the record, the document's fields can change as a side effect,
        ' since the server's version replaces what was loaded before.
        blnExisteRegistro = gobjDocumento.consultar()
        If blnExisteRegistro Then
            If Not pstrEsAutoasignacion Then
                ' The user id is compared as text, so a document assigned to someone else, or to
                ' nobody, returns False.
                If Not (gobjDocumento.nidautoasignado = PAR_DatosUsuario.nidusuario.ToString()) Then
                    validaAutoAsignacion = False
                End If
            Else
                If Not (gobjDocumento.nidautoasignado = "") Then
                    validaAutoAsignacion = False
                End If
            End If
        Else
            validaAutoAsignacion = False
        End If
    End Function


End Class
