' Loads, validates, creates, saves and approves a customs waste and shrinkage document on a form
' derived from DefaultForm. obtenerDocumento asks the WSEDIV2ControlEJB web service for a document
' by nid. It fills the controls from the document's first customs record and first waste record.
' Nuevo instead prepares an empty document in elaboration. The shared gobjEJBDocumento and
' gEstadoDocumentoActual carry the document and its state between calls: Guardar creates or
' updates the document and reloads it, and Aprobar updates, signs and advances the flow before
' marking it authorized.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.Misc
Imports MdlGeneralesEX
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports MdlGeneralesEX.mdlGenerales

Partial Public Class DocumentoMermasDesperdicios
    Inherits DefaultForm
    Implements IPantallaDeDocumento

    ''' <summary>
    ''' Fills the form from the stored document with id nid. EnlazarControles runs first. The nid is
    ''' then encrypted into the cipher object, and the session's company and user ids are copied
    ''' into PAR_ClsValidaUsuario before the service query. The returned document stays in
    ''' gobjEJBDocumento for later saves. Only index 0 of documentoAduanaMultiple and of
    ''' aduanaMultipleMerma is read, so a document without those entries raises an exception that
    ''' ends in the message box with the form half filled.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer)
        Dim objValidaUsuario As New ClsValidaUsuario
        Dim objClsCifrado As New ClsCifrado

        Try
            Call EnlazarControles()
            ' The service receives the nid both plainly and encrypted with the document cipher
            ' setting from PAR_ControlMensajes.
            objClsCifrado.PCifrado() = Encriptado(PAR_ControlMensajes.CifradoDocumento, Convert.ToString(nid))
            Dim gobjAduanaMerma As New AduanaMultipleDocumento
            PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
            PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, objClsCifrado)
            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
            dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            Dim enumEstadoActual As enumEstadoDeDocumento = CType(CInt(gobjEJBDocumento.estado_documento), enumEstadoDeDocumento)
            txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento
            ' A patent of "ND" hides the patent box and its label instead of showing the value;
            ' any other value is shown.
            If Not gobjEJBDocumento.empresa_Solicitante.patente.Equals("ND") Then
                txtpatente.Text = gobjEJBDocumento.empresa_Solicitante.patente
            Else
                txtpatente.Visible = False
                lblpatente.Visible = False
            End If
            ' The emitter name joins the first name and both surnames with single spaces.
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia
            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor

            ' This second assignment overwrites the reference set above, so the box ends up
            ' holding referenciaAduana.
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            ' The loaded movement type decides, as the combo takes it only below. The update sends the
            ' hidden id.
            If gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento <> 2 Then
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"
            Else
                ' For movement type 2 the entry document id fills both the hidden id box and the
                ' visible code box.
                txtNidDocEntrada.Text = gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada
                txtCodigoDocumentoEntrada.Text = gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada
            End If
            dtpFechaDeInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            dtpFechaDeFin.Value = gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion
            cmbTipoMovimiento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento
            txtCalle.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).calle
            txtCantidad.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad
            txtCiudad.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).ciudad
            txtCP.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).codigo_Postal
            txtColonia.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).colonia
            txtRazonsocial.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).empresa_Destino
            txtdescripcion.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).descripcion
            txtProceso.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).proceso_destruccion
            txtEntidadFederativa.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).estado
            cmbRecintos.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).nidempresa
            txtNoExterior.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Exterior
            ' The interior number is optional; when it is Nothing the box keeps whatever text it
            ' already had.
            If gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Interior IsNot Nothing Then
                txtNoInterior.Text = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Interior
            End If

            txtPorcentaje.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).porcentaje_del_total
            cantidadDeclarada.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad_Declarada_En_BL

            txtPedimento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).pedimento
            UcVehiculos1.AgregarVehiculos(gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos)
            UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)

        Catch ex As Exception
            ' Any failure, whether from the service call or from a missing record, is only shown
            ' as its message; nothing is rethrown and no state is reset.
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns 0 when every check passes and 1 when any fails. All markers are cleared first, then
    ''' every check runs without stopping, so each failing field gets its own error message at once.
    ''' For example, an empty street and an empty postal code mark both boxes and still return 1.
    ''' </summary>
    Public Function ValidaCampos() As Integer
        errorProviderForm.SetError(cmbTipoMovimiento, "")
        errorProviderForm.SetError(cmbRecintos, "")
        errorProviderForm.SetError(txtCantidad, "")

        errorProviderForm.SetError(txtPedimento, "")
        errorProviderForm.SetError(txtPorcentaje, "")
        errorProviderForm.SetError(txtRazonsocial, "")
        errorProviderForm.SetError(txtCalle, "")
        errorProviderForm.SetError(txtCP, "")
        errorProviderForm.SetError(txtColonia, "")
        errorProviderForm.SetError(txtNoInterior, "")
        errorProviderForm.SetError(txtNoExterior, "")
        errorProviderForm.SetError(txtCiudad, "")
        errorProviderForm.SetError(txtEstado, "")
        errorProviderForm.SetError(txtProceso, "")
        errorProviderForm.SetError(txtComentariosSolicitante, "")
        errorProviderForm.SetError(txtdescripcion, "")
        errorProviderForm.SetError(txtobservacionessupervisor, "")
        ' Starts at the Integer default of 0, meaning no error was found.
        Dim Valida_Campos As Integer
        ' A movement type of 0 counts as not chosen.
        If cmbTipoMovimiento.Value = 0 Then
            errorProviderForm.SetError(cmbTipoMovimiento, "Debe Capturar tipo de movimiento")
            Valida_Campos = 1
        End If
        If cmbRecintos.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(cmbRecintos, "Debe Capturar el recinto")
            Valida_Campos = 1
        End If
        If txtCantidad.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtCantidad, "Debe Capturar la Cantidad")
            Valida_Campos = 1
        End If
        If txtPedimento.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtPedimento, "Debe Capturar el Pedimento")
            Valida_Campos = 1
        End If
        If txtPorcentaje.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtPorcentaje, "Debe Capturar el Porcentaje")
            Valida_Campos = 1
        End If
        If txtRazonsocial.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtRazonsocial, "Debe Capturar la Razón Social de la Empresa")
            Valida_Campos = 1
        End If
        If txtCalle.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtCalle, "Debe Capturar la Calle de la Empresa")
            Valida_Campos = 1
        End If
        If txtColonia.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtColonia, "Debe Capturar la Colonia de la Empresa")
            Valida_Campos = 1
        End If
        If txtNoExterior.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtNoExterior, "Debe Capturar el Numero Exterior")
            Valida_Campos = 1
        End If
        If txtCP.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtCP, "Debe Capturar el Código Postal")
            Valida_Campos = 1
        End If
        If txtCiudad.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtCiudad, "Debe Capturar el Nombre de la Ciudad Destino")
            Valida_Campos = 1
        End If
        If txtEntidadFederativa.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtEntidadFederativa, "Debe Capturar el Estado destino")
            Valida_Campos = 1
        End If
        If txtProceso.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtProceso, "Debe Capturar el Proceso de Destrucción")
            Valida_Campos = 1
        End If
        If txtComentariosSolicitante.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtComentariosSolicitante, "Debe Capturar Comentarios o Justificación")
            Valida_Campos = 1
        End If
        If txtdescripcion.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtdescripcion, "Debe Capturar descripción de la mercancía")
            Valida_Campos = 1
        End If
        ' Role 5 must also write supervisor observations; the box gets focus so it can be filled
        ' directly.
        If pTipoRolDocumento = 5 Then
            If txtobservacionessupervisor.TextLength = 0 Then
                errorProviderForm.SetError(txtobservacionessupervisor, "Comentarios del Supervisor Obligatorios")
                txtobservacionessupervisor.Focus()
                Valida_Campos = 1
            End If
        End If

        ' The waste quantity may equal but not exceed the quantity declared in BL: 120 against 100
        ' is flagged, while 100 against 100 passes.
        If txtCantidad.Value > cantidadDeclarada.Value Then
            errorProviderForm.SetError(txtCantidad, "La cantidad de merma no puede ser mayor a la declarada en BL")
            Valida_Campos = 1
        End If

        ' The percentage coloring runs on every validation, whatever the result, and does not
        ' change the returned value.
        AlarmaPorcentaje()
        Return Valida_Campos

    End Function
    ''' <summary>
    ''' Colors the percentage box as an alarm when its value exceeds 0.3. The normal colors are
    ''' restored first, so a value that drops back under the limit loses the alarm. A value of 0.35
    ''' turns the box dark red with yellow text, enabled or disabled, while 0.3 itself stays white.
    ''' </summary>
    Private Sub AlarmaPorcentaje()
        txtPorcentaje.Appearance.BackColor = Color.White
        txtPorcentaje.Appearance.ForeColor = Color.Black
        txtPorcentaje.Appearance.BackColorDisabled = Color.Beige
        txtPorcentaje.Appearance.ForeColorDisabled = Color.DarkGray

        If (txtPorcentaje.Value > 0.3) Then
            txtPorcentaje.Appearance.BackColor = Color.DarkRed
            txtPorcentaje.Appearance.ForeColor = Color.Yellow
            txtPorcentaje.Appearance.BackColorDisabled = Color.DarkRed
            txtPorcentaje.Appearance.ForeColorDisabled = Color.Yellow

        End If
    End Sub
    ''' <summary>
    ''' Starts a new document. Creation permission for MERMASDESP decides whether a fresh
    ''' ClsDocumento in elaboration state, bound to the session company, replaces gobjEJBDocumento.
    ''' Dates before today can no longer be picked for start and end. The movement type is fixed to
    ''' 4 and locked, and the left and right toolbar buttons are hidden. EnlazarControles runs
    ''' whether or not permission was granted.
    ''' </summary>
    Public Sub Nuevo()


        Dim Retorno As Boolean
        Retorno = True
        ''obtener la fecha
        dtpFechaDeInicio.MinDate = Date.Today
        dtpFechaDeFin.MinDate = Date.Today

        If validaPermisoDeCreacion(enumTipoDocumento.MERMASDESP) = True Then
            gobjEJBDocumento = New ClsDocumento
            gEstadoDocumentoActual = enumEstadoDeDocumento.EnElaboracion
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.tipodocumento = CStr(enumTipoDocumento.MERMASDESP)
            ' Controls are cleared before the defaults below are written; clearing afterwards
            ' would wipe those defaults.
            limpiarControles(Me)
            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            txtpatente.Text = PAR_ValidaUsuario.patente
            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False
            DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\RECINTOS.xml")
            DS_Auxiliar1.RECINTOS.Clear()
            Call habilitarDeshabilitarCaptura()
            Call habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            cmbTipoMovimiento.Value = 4
            cmbTipoMovimiento.Enabled = False
            Retorno = True

        Else
            ' Without permission, gobjEJBDocumento and the state are left as they were.
            MsgBox("El Documento no debe ser creado por miembros de API")
            Retorno = False
        End If
        Call EnlazarControles()
    End Sub
    ''' <summary>
    ''' Approves the document through a chain of steps that must each succeed in order: field
    ''' validation, the assignment check with False, the document update, the digital signature in
    ''' the base form, and the flow change for the session company and user. The first step that
    ''' fails shows its message and skips the rest, leaving the state untouched. Only when all steps
    ''' pass does the document become Autorizado and the form controls become disabled.
    ''' </summary>
    Public Sub Aprobar()
        Dim mensaje As String = ""
        Cursor = Cursors.WaitCursor
        If validaDatos() = True Then
            If validaAutoAsignacion(False) = True Then
                If actualizacionDeDocumento() = True Then
                    If MyBase.firmarDocumentoDigitalmente() = True Then
                        If MyBase.ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) = True Then
                            gobjEJBDocumento.nidestado_documento = CStr(enumEstadoDeDocumento.Autorizado)
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = enumEstadoDeDocumento.Autorizado
                            habilitaDeshabilitaControles(Me, False)
                            Call habilitarDeshabilitarCaptura()
                            Call habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Problemas de Actualización")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & mensaje)
        End If
        ' Cursor, capture controls and buttons are refreshed after every outcome, so a failed
        ' approval also ends with the normal cursor and the buttons for the unchanged state.
        Cursor = Cursors.Default
        Call habilitarDeshabilitarCaptura()
        Call habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

    End Sub
    ''' <summary>
    ''' Saves according to the current state. In elaboration it creates the document; when the
    ''' document is generated or returned by the supervisor, it updates it and sets the state to
    ''' Generado. In any other state neither call is made, but the buttons are still refreshed and
    ''' the document is reloaded. gblnHuboCambios is raised only after a successful create or
    ''' update.
    ''' </summary>
    Private Sub Guardar()
        Dim mensaje As String = ""
        Cursor = Cursors.WaitCursor
        If validaDatos() = True Then
            '''Creacion del documento
            If gEstadoDocumentoActual = enumEstadoDeDocumento.EnElaboracion Then
                ' Success moves the state to Generado; signing is a separate later step, as the
                ' message reminds the user.
                If generaDocumento() = True Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Generado
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    ' A failed creation keeps the state in elaboration, so the save can be retried.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.EnElaboracion
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Generado Or gEstadoDocumentoActual = enumEstadoDeDocumento.RegresadoPorSupervisor Then
                If actualizacionDeDocumento() = True Then
                    ' A document returned by the supervisor goes back to Generado once updated.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Generado
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar")
                Else
                    MsgBox("Problemas al Actualizar el Documento")
                End If
            End If
            ' Buttons are refreshed for the new state and a stored document is reloaded by its nid,
            ' so the form shows the stored values.
            Call habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            If gEstadoDocumentoActual <> enumEstadoDeDocumento.EnElaboracion Then
                ' The reload is called through the DefaultForm type, using the nid held in
                ' gobjEJBDocumento.
                Call CType(Me, DefaultForm).obtenerDocumento(CInt(gobjEJBDocumento.nid))
            End If
        Else
            MsgBox("Debe llenar todos los campos " & mensaje)
        End If
        ' The cursor is reset in both the valid and the invalid paths.
        Cursor = Cursors.Default
    End Sub
    Public Sub Copiar()

    End Sub

End Class
