' Runs the customs seals document form: it fills the controls from the shared document object, and
' it locks or unlocks fields based on the document state, the user's roles and whether the user
' belongs to the requesting company. It also carries out the toolbar actions. The toolbar handlers
' call Nuevo, Guardar, Aprobar, Rechazar and imprimirDocumento. Guardar, Aprobar and Rechazar each
' run validaDatos, which clears old error marks and calls ValidaCampos, before any server work
' such as CrearDocumento, actualizacionDeDocumento, signing or flow changes. The state shared
' between the methods lives in gobjEJBDocumento and gEstadoDocumentoActual, and after an action
' habilitarDeshabilitarCaptura and habilitaBotonesPorEstado are applied again so controls and
' buttons match that state.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.Mod_valmelix

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors

Partial Public Class documentoAduanaSellos
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

    ''' <summary>
    ''' Copies the header and the first customs entry of gobjEJBDocumento into the controls; passing
    ''' False keeps the code, creation date and state boxes as they are. It also writes the form
    ''' caption back into the document's descripcion and asunto, so displaying the document changes
    ''' the object. Any exception in the outer block ends the method with a message box and leaves
    ''' the remaining controls unfilled.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim lintLongitud As Integer = 0
        Dim lintContador As Integer = 0
        'Se inicializa acá cuando estamos en el caso de Inicializcion de documentos
        Try
            If blnInicializaBloqueEncabezado = True Then
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
                txtEstado.Text = gobjEJBDocumento.estado_documento
            End If

            'Los datos de encabezado del documento
            gobjEJBDocumento.descripcion = Me.Text
            gobjEJBDocumento.asunto = Me.Text

            ' The issuer name is joined as first name, paternal surname and maternal surname,
            ' separated by single spaces.
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Paterno + " " + gobjEJBDocumento.usuario_Solicitante.apellido_Materno


            ' Index 0 is read without a length check, so an empty documentoAduanaMultiple array
            ' raises here and control jumps to the outer Catch.
            dtpFechaDeInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana


            ' Errors in this block are swallowed, so a problem with the related files does not
            ' stop the rest of the display.
            Try
                lintLongitud = gobjEJBDocumento.relacion_Archivos.Length
                For lintContador = 0 To lintLongitud - 1
                Next
            Catch ex As Exception

            End Try

            Try
                ' "Is Nothing = False" works the same as IsNot Nothing, so the companies block is
                ' skipped when no list is attached.
                If gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas Is Nothing = False Then
                    lintLongitud = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length
                    lintContador = 0

                    For lintContador = 0 To lintLongitud - 1
                    Next
                End If


            Catch ex As Exception

            End Try

        Catch ex As Exception
            MsgBox("Problemas al mostrar la información del documento: " + ex.Message)
        End Try

    End Sub

#Region "Mis Funciones Generales"
    ''' <summary>
    ''' Chooses edit access from gEstadoDocumentoActual, the user's roles and the company. In
    ''' capture or first review with the document's role, users of the owning company may edit
    ''' everything except the customs reference and supervisor observations, while users of other
    ''' companies get read-only boxes with role-based exceptions. The listed later states get
    ''' read-only boxes. Example: a document in first review opened by a user without the role fails
    ''' the first test and falls to the read-only branch.
    ''' </summary>
    Protected Sub habilitarDeshabilitarCaptura()
        ' Or and And do not short-circuit in VB, so tieneElRolUsuario is evaluated even when the
        ' state does not match.
        If (gEstadoDocumentoActual = enumEstadoDeDocumento.EN_CAPTURA Or gEstadoDocumentoActual = enumEstadoDeDocumento.POR_AUTORIZAR_PRIMER_REVISION) And (tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta)) Then
            If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then
                ' Para la empresa a que pertence el usuario
                habilitaDeshabilitaControles(Me, True)
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtReferenciaAduana")
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtobservacionessupervisor")

            Else
                ' Enabled True with ReadOnly True keeps the box active for reading but blocks
                ' typing.
                txtComentariosSolicitante.Enabled = True
                txtComentariosSolicitante.ReadOnly = True
                txtEspecificacion.Enabled = True
                txtEspecificacion.ReadOnly = True

                txtReferenciaAduana.Enabled = True
                txtReferenciaAduana.ReadOnly = True

                txtobservacionessupervisor.Enabled = True
                txtobservacionessupervisor.ReadOnly = True
                'Si no es de la empresa que solicita se brinda solo lectura con excepción del área de controles
                If tieneElRolUsuario(enumTipoRolDocumento.Controls) Then
                    txtobservacionessupervisor.Enabled = True
                    txtobservacionessupervisor.ReadOnly = False
                End If

                If tieneElRolUsuario(enumTipoRolDocumento.Fiscal) Then
                    txtReferenciaAduana.Enabled = True
                    txtReferenciaAduana.ReadOnly = False
                End If
                UcArchivos1.paraVisualizar()
                UcVehiculos1.paraVisualizar()
                ' Users outside the requesting company cannot use the left and right toolbar
                ' buttons.
                BarraSuperior1.tlbarBtnIzq.Enabled = False
                BarraSuperior1.tlbarBtnDer.Enabled = False

            End If
        ElseIf (gEstadoDocumentoActual = enumEstadoDeDocumento.AUTORIZADO_SUPERVISOR_FISCAL Or gEstadoDocumentoActual = enumEstadoDeDocumento.POR_AUTORIZAR_SUPERVISOR_CONTROLLES Or gEstadoDocumentoActual = enumEstadoDeDocumento.AUTORIZADO_EN_CONTROL_GESTION Or gEstadoDocumentoActual = enumEstadoDeDocumento.APROBADO_ACL Or gEstadoDocumentoActual = enumEstadoDeDocumento.POR_AUTORIZAR_PRIMER_REVISION Or gEstadoDocumentoActual = enumEstadoDeDocumento.RECHAZADO Or gEstadoDocumentoActual = enumEstadoDeDocumento.APROBADO_POR_AUTORIZAR_GERENTE) Then

            UcArchivos1.paraVisualizar()
            UcVehiculos1.paraVisualizar()
            txtComentariosSolicitante.Enabled = True
            txtComentariosSolicitante.ReadOnly = True

            txtReferenciaAduana.Enabled = True
            txtReferenciaAduana.ReadOnly = True

            txtobservacionessupervisor.Enabled = True
            txtobservacionessupervisor.ReadOnly = True

            txtEspecificacion.Enabled = True
            txtEspecificacion.ReadOnly = True
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.APROBADO_POR_AUTORIZAR_GERENTE And tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then

            UcArchivos1.paraVisualizar()
            UcVehiculos1.paraVisualizar()
            If gTipoDocumento = enumTipoDocumento.DOCUMENTO_DE_IMPORTACION_DE_SELLOS Or gTipoDocumento = enumTipoDocumento.DOCUMENTO_DE_EXPORTACION_DE_SELLOS Or gTipoDocumento = enumTipoDocumento.DOCUMENTO_DE_TRANSBORDO_DE_SELLOS Then

            End If
        End If

        ' Runs after every branch, including when no branch matched, so the code, issuer, state
        ' and creation date are never editable by the user.
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False
    End Sub
    ''' <summary>
    ''' Interface entry point that lets shared MdlGeneralesEX code run the same access rules through
    ''' IPantallaDeDocumento.
    ''' </summary>
    Private Sub habilitarDeshabilitarCapturaMF() Implements MdlGeneralesEX.IPantallaDeDocumento.habilitarDeshabilitarCaptura
        habilitarDeshabilitarCaptura()
    End Sub
    ''' <summary>
    ''' The minimum dates are set to today before the permission check, so they change even when
    ''' creation is refused.
    ''' </summary>
    Public Sub Nuevo()
        Dim blnTerminoCorrectamente As Boolean = True
        dtpFechaDeInicio.MinDate = Date.Today
        dtpFechaDeFin.MinDate = Date.Today

        If validaPermisoDeCreacion(enumTipoDocumento.DESCONOCIDO) Then
            ' The previous document object is replaced only once the permission check passes.
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento()
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            habilitaDeshabilitaControles(Me, True)
            gEstadoDocumentoActual = enumEstadoDeDocumento.EN_CAPTURA

            ' The issuer, state and code placeholder texts are assigned after limpiarControles
            ' runs, so clearing happens first.
            limpiarControles(Me)

            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"

            txtCodigo.Text = "En Elaboración"


            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False


            ' The RECINTOS table is emptied before ReadXml because reading into a DataSet adds
            ' rows, and reloading the catalog would otherwise stack copies.
            DS_Auxiliar.RECINTOS.Clear()
            DS_Auxiliar.ReadXml(Application.StartupPath + "\catalogos\RECINTOS.xml")
            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            blnTerminoCorrectamente = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
            blnTerminoCorrectamente = False
        End If
        ' Runs in both branches, so after a refused creation the controls are bound to whatever
        ' document gobjEJBDocumento still holds.
        EnlazarControles()
    End Sub
    ''' <summary>
    ''' Each step runs only if the previous one returned True, and the first failure shows its own
    ''' message: validation, the auto-assignment check, update before signing, digital signature,
    ''' then the flow change for the user's company and user id. Only full success sets
    ''' AUTORIZADO_EN_CONTROL_GESTION in both the document and gEstadoDocumentoActual, and disables
    ''' all controls before the capture rules are applied again.
    ''' </summary>
    Public Sub Aprobar()
        Dim strError As String = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If (validaAutoAsignacion(False)) Then
                If (actualizacionDeDocumento()) Then
                    If (firmarDocumentoDigitalmente()) Then
                        If (ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)) Then
                            gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.AUTORIZADO_EN_CONTROL_GESTION
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = enumEstadoDeDocumento.AUTORIZADO_EN_CONTROL_GESTION
                            habilitaDeshabilitaControles(Me, False)
                            habilitarDeshabilitarCaptura()
                            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Error en la Actualización Antes del Firmado")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" + strError)
        End If
        ' Runs whether approval succeeded or not, so after a partial failure the controls and
        ' buttons are refreshed for the unchanged state.
        habilitarDeshabilitarCaptura()
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Chooses creation or update from the current state. In EN_CAPTURA a successful CrearDocumento
    ''' moves the document to first review. On failure nidestado_documento becomes 0 but
    ''' gEstadoDocumentoActual stays EN_CAPTURA, so the next save tries to create the document
    ''' again. From first review or RECIBIDO_POR_AUTORIZAR_COORDINADOR, a successful update sets the
    ''' state to first review. Any other state saves nothing and shows no message.
    ''' </summary>
    Private Sub Guardar()
        Dim strError As String = ""
        Dim blnGuardado As Boolean = False
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If gEstadoDocumentoActual = enumEstadoDeDocumento.EN_CAPTURA Then
                If CrearDocumento() Then
                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.POR_AUTORIZAR_PRIMER_REVISION
                    gEstadoDocumentoActual = enumEstadoDeDocumento.POR_AUTORIZAR_PRIMER_REVISION
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                    blnGuardado = True

                Else
                    gobjEJBDocumento.nidestado_documento = 0
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.POR_AUTORIZAR_PRIMER_REVISION Or gEstadoDocumentoActual = enumEstadoDeDocumento.RECIBIDO_POR_AUTORIZAR_COORDINADOR Then
                If actualizacionDeDocumento() Then
                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.POR_AUTORIZAR_PRIMER_REVISION
                    gEstadoDocumentoActual = enumEstadoDeDocumento.POR_AUTORIZAR_PRIMER_REVISION
                    gblnHuboCambios = True
                    blnGuardado = True
                    MsgBox("Documento actualizado, No olvide Firmar")
                Else
                    MsgBox("Problemas al Actualizar el Documento")
                End If
            End If
            ' Runs after every branch of a valid save, including states where nothing was saved.
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            ' Reloads from the server by nid, so the form shows the stored values after a successful save.
            If blnGuardado Then
                obtenerDocumento(gobjEJBDocumento.nid)
            End If
        Else
            MsgBox("Debe llenar todos los campos " + strError)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    Public Sub Copiar()

    End Sub
    ''' <summary>
    ''' Builds the CrSellos Crystal report. generarCodigoBarras works on DS_Auxiliar before that
    ''' dataset becomes the main data source, and subreport 0 takes the vehicle data. Most
    ''' parameters come from the first aduanaMultipleSellos entry of the first customs entry, while
    ''' the start and end dates come from the pickers on screen. Any exception, such as a missing
    ''' entry, shows a generic message and no viewer opens.
    ''' </summary>
    Public Sub imprimirDocumento()
        Dim objFormaImpresion As FormaDeImpresion
        Dim objReporte As CrSellos
        Try
            objFormaImpresion = New FormaDeImpresion()
            objReporte = New CrSellos()
            'VALIDA QUE RECINTO REQUIERE CODIGO DE BARRAS
            generarCodigoBarras(DS_Auxiliar)

            objReporte.Subreports.Item(0).SetDataSource(UcVehiculos1.Vehiculos1)
            objReporte.SetDataSource(DS_Auxiliar)
            objReporte.SetParameterValue("RecintoFiscalizado", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).recinto)
            objReporte.SetParameterValue("FechaDeSolicitud", gobjEJBDocumento.fechacreacion)
            objReporte.SetParameterValue("EmpresaSolicitante", gobjEJBDocumento.empresa_Solicitante.razon_Social)

            objReporte.SetParameterValue("Mercancia", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).especificacion)
            objReporte.SetParameterValue("Cantidad", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).cantidad)

            objReporte.SetParameterValue("Peso", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).peso)

            objReporte.SetParameterValue("Viaje", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nidviaje)
            objReporte.SetParameterValue("NombreBuque", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleSellos(0).nombre_buque)
            ' The signature block text comes from firmaReportes.
            objReporte.SetParameterValue("ExpedienteFirma", firmaReportes())
            objReporte.SetParameterValue("FechaInicio", dtpFechaDeInicio.Value)
            objReporte.SetParameterValue("FechaTermino", dtpFechaDeFin.Value)
            objReporte.SetParameterValue("ComentarioSolicitante", gobjEJBDocumento.documentoAduanaMultiple(0).comentarios)
            objReporte.SetParameterValue("ComentarioAduana", gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana)
            objReporte.SetParameterValue("ComentarioFiscal", gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor)


            objFormaImpresion.CrystalReportViewer1.ReportSource = objReporte
            objFormaImpresion.Show()

        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
    End Sub
    ''' <summary>
    ''' Validates and updates the document before calling RechazarDocumento. The outcome is then
    ''' read from gEstadoDocumentoActual, and the state box shows "Rechazado" only when that state
    ''' is RECHAZADO.
    ''' </summary>
    Public Sub Rechazar()

        If validaDatos() Then
            If actualizacionDeDocumento() Then
                RechazarDocumento()
                If (gEstadoDocumentoActual = enumEstadoDeDocumento.RECHAZADO) Then
                    habilitarDeshabilitarCaptura()
                    habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                    txtEstado.Text = "Rechazado"
                End If
            Else
                MessageBox.Show("Error el documento no puede ser actualizado")
            End If
        Else
            MessageBox.Show("Error de Validación de datos")
        End If
        ' Runs whatever the outcome, so on success the same two refresh calls run twice.
        habilitarDeshabilitarCaptura()
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub
#End Region

#Region "Acciones de botones de menu"

    ''' <summary>
    ''' Each toolbar event forwards to the matching action method.
    ''' </summary>
    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Aprobar()
    End Sub

    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click


    End Sub

    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()
    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click

    End Sub

    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click

    End Sub

    Private Sub BarraSuperior1_ApiDesHacer_Click() Handles BarraSuperior1.ApiDesHacer_Click

    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click
        Guardar()
    End Sub

    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        imprimirDocumento()
    End Sub
    Private Sub BarraSuperior1_ApiIzq_Click() Handles BarraSuperior1.ApiIzq_Click

    End Sub


    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Nuevo()
    End Sub

#End Region

#Region "Validación de datos"

    ''' <summary>
    ''' Returns 0 when every check passes and 1 otherwise. The Integer result starts at 0 in VB, and
    ''' each failing check sets it to 1 without stopping, so every faulty field gets its error mark
    ''' in one pass. Example: an empty recinto and a zero peso give two marks and a result of 1.
    ''' </summary>
    Private Function ValidaCampos() As Integer Implements MdlGeneralesEX.IPantallaDeDocumento.ValidaCampos
        ' RETONAMOS UN ENTERO 0 = No hubo Error
        ' 1 hubo Error

        If gEstadoDocumentoActual = enumEstadoDeDocumento.EN_CAPTURA AndAlso (Today > dtpFechaDeInicio.Value Or dtpFechaDeInicio.Value < Date.Today) Then
            Me.errorProviderForm.SetError(Me.dtpFechaDeInicio, "Verifique la fecha")
            ValidaCampos = 1
        End If

        If Me.cmbRecintos.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.cmbRecintos, "Debe Capturar el recinto")
            ValidaCampos = 1
        End If

        If Me.cmbTipoMovimiento.Text.Trim.Length = 0 Then
            Me.errorProviderForm.SetError(Me.cmbTipoMovimiento, "Seleccione el tipo de movimiento")
            ValidaCampos = 1
        Else
            ' When the selected movement's Value is 4, a trip must also be entered.
            If Me.cmbTipoMovimiento.Value = 4 And Me.txtViaje.Text = "" Then
                Me.errorProviderForm.SetError(Me.txtViaje, "Seleccione el viaje")
                ValidaCampos = 1

            End If

        End If

        ' This check compares the displayed movement text with "Salida", not the Value, and then
        ' requires the entry document code.
        If Me.cmbTipoMovimiento.Text = "Salida" AndAlso Me.txtCodigoDocumentoEntrada.Text = "" Then
            Me.errorProviderForm.SetError(Me.txtCodigoDocumentoEntrada, "Debe Capturar el codigo del documento de entrada")
            ValidaCampos = 1

        End If
        '----------------------Mercancías -----------
        If Me.txtPeso.Value = 0 Then
            errorProviderForm.SetError(txtPeso, "Debe Capturar el peso")
            ValidaCampos = 1
        End If
        If Me.txtCantidad.Value = 0 Then
            errorProviderForm.SetError(txtCantidad, "Debe Capturar la cantidad")
            ValidaCampos = 1
        End If
        If Me.txtEspecificacion.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtEspecificacion, "Debe Capturar la descripcion")
            ValidaCampos = 1
        End If

        '----------------------Fechas,Observaciones,Archivos
        If txtComentariosSolicitante.Text = "" Then
            errorProviderForm.SetError(txtComentariosSolicitante, "Debe Capturar el comentario")
            ValidaCampos = 1
        End If
        ' The attached file paths are checked through ValidarRutasArchivos on the attachments
        ' control; a False result counts as an error.
        If Not Me.ValidarRutasArchivos(UcArchivos1) Then
            ValidaCampos = 1
        End If

    End Function

    ''' <summary>
    ''' Clears the previous error marks before running ValidaCampos, so marks from an earlier
    ''' attempt do not stay after the user fixes a field. A result of 0 from ValidaCampos becomes
    ''' True.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim intError As Integer
        Dim blnDatosCorrectos As Boolean = False

        intError = 0

        'limpiamos los errores anteriores
        limpiarMensajeroDeError(Me, errorProviderForm)
        errorProviderForm.Clear()

        'realizamos las validaciones
        intError = ValidaCampos()
        If intError = 0 Then
            'datos correctos para grabar'  
            blnDatosCorrectos = True
        Else
            blnDatosCorrectos = False
        End If
        Return blnDatosCorrectos
    End Function
#End Region

End Class
