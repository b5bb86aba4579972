' Runs a document-capture form for a customs container transfer request. It fills the controls
' from the shared document object gobjEJBDocumento and locks or unlocks fields by document state,
' user role and company. It also runs the new, save, approve, reject and print actions that the
' BarraSuperior1 toolbar events call. Aprobar, Guardar and Rechazar each call validaDatos first,
' which clears the old error marks and asks IPantallaDeDocumento_ValidaCampos for failures. The
' current state lives in gEstadoDocumentoActual; after a successful action it is updated and the
' toolbar is refreshed through habilitaBotonesPorEstado, and Nuevo, Aprobar and a completed
' Rechazar also reapply habilitarDeshabilitarCaptura.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.Mod_valmelix.PAR_ValidaUsuario
Imports MdlGeneralesEX.Mod_valmelix.PAR_ControlMensajes
Imports MdlGeneralesEX.Mod_valmelix.Par_Mensajes_del_documento

Imports MdlGeneralesEX.mdlGenerales
Imports System.data.OleDb
Imports System.DateTime
Imports System.String
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Drawing.Printing
Partial Public Class documentoAduanaMultTraspaleo
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento

    ''' <summary>
    ''' Copies values from gobjEJBDocumento into the controls, and the header block (code, creation
    ''' date, state) only when blnInicializaBloqueEncabezado is True. Any exception in the outer
    ''' block, such as an empty or Nothing documentoAduanaMultiple array when reading element 0,
    ''' stops the remaining assignments and shows one message box instead of propagating.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim conta, k As Integer
        Try
            ' Presupone la existencia de un documento valido que contiene todos los datos en el objeto mgobjEJBDocumento, solo los muestra en la forma
            If blnInicializaBloqueEncabezado Then
                Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                Me.dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
                Me.txtEstado.Text = gobjEJBDocumento.estado_documento

            End If

            ' This writes to the document object rather than the form: both description and
            ' subject take the current form caption on every call.
            gobjEJBDocumento.descripcion = Me.Text
            gobjEJBDocumento.asunto = Me.Text
            ' With the & operator a Nothing name part becomes an empty string, so a missing
            ' surname leaves extra spaces rather than raising an error.
            Me.txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno
            Me.dtpFechaDeInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion
            Me.txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            Me.txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia
            Me.txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana

            Try
                k = gobjEJBDocumento.relacion_Archivos.Length
                For conta = 0 To k - 1
                Next
            Catch ex As Exception

            End Try
            Try
                If gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas IsNot Nothing Then
                    k = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length
                    conta = 0
                    For conta = 0 To k - 1
                    Next
                End If
            Catch ex As Exception

            End Try

        Catch ex As Exception
            MsgBox("Problemas al mostrar la información del documento: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets which fields can be edited from three inputs: gEstadoDocumentoActual, whether the user
    ''' holds the form's document role, and whether the document's company matches the logged-in
    ''' user's company. Controls set to Enabled with ReadOnly True stay readable and selectable but
    ''' reject typing, which is how most view-only fields are shown here.
    ''' </summary>
    Protected Sub habilitarDeshabilitarCaptura()

        ' States 1 and 2 always take this branch, even when the role check below fails, in which
        ' case no control is changed here and only the final lines of the method apply.
        If (gEstadoDocumentoActual = enumEstadoDeDocumento.SINFIRMA_1) Or (gEstadoDocumentoActual = enumEstadoDeDocumento.CREADO_2) Then
            If tieneElRolUsuario(Me.pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                ' The owning company gets full capture, except for the customs reference and the
                ' supervisor observations, which stay disabled for it.
                If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then
                    habilitaDeshabilitaControles(Me, True)
                    habilitaDeshabilitaControlesPorNombre(Me, False, "txtReferenciaAduana")
                    habilitaDeshabilitaControlesPorNombre(Me, False, "txtobservacionessupervisor")
                Else
                    Me.txtComentariosSolicitante.Enabled = True
                    Me.txtComentariosSolicitante.ReadOnly = True
                    Me.txtReferenciaAduana.Enabled = True
                    Me.txtReferenciaAduana.ReadOnly = True
                    Me.txtobservacionessupervisor.Enabled = True
                    Me.txtobservacionessupervisor.ReadOnly = True

                    If tieneElRolUsuario(enumRoles.Roles_GerenteUAC_10) Then
                        Me.txtobservacionessupervisor.Enabled = True
                        Me.txtobservacionessupervisor.ReadOnly = False

                    End If
                    If tieneElRolUsuario(enumRoles.Roles_AgenteAduanal_3) Then
                        Me.txtReferenciaAduana.Enabled = True
                        Me.txtReferenciaAduana.ReadOnly = False

                    End If
                    Me.UcArchivos1.paraVisualizar()
                    Me.BarraSuperior1.tlbarBtnIzq.Enabled = False
                    Me.BarraSuperior1.tlbarBtnDer.Enabled = False

                End If

            End If
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.SINFIRMA_1 Or gEstadoDocumentoActual = enumEstadoDeDocumento.CREADO_2 Or gEstadoDocumentoActual = enumEstadoDeDocumento.FIRMADO_3 Or gEstadoDocumentoActual = enumEstadoDeDocumento.FIRMADOSINKARDEX_4 Or gEstadoDocumentoActual = enumEstadoDeDocumento.CONCLUIDO_6 Or gEstadoDocumentoActual = enumEstadoDeDocumento.DEVUELTA_7 Or gEstadoDocumentoActual = enumEstadoDeDocumento.MODIFICACIONRECHAZADO_8 Then
            Me.UcArchivos1.Enabled = True
            Me.UcArchivos1.paraVisualizar()
            Me.txtComentariosSolicitante.Enabled = True
            Me.txtComentariosSolicitante.ReadOnly = True
            Me.txtReferenciaAduana.Enabled = True
            Me.txtReferenciaAduana.ReadOnly = True
            Me.txtobservacionessupervisor.Enabled = True
            Me.txtobservacionessupervisor.ReadOnly = True
            Me.txtDescMerc.Enabled = True
            Me.txtDescMerc.ReadOnly = True

        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PREASIGNADO_9 Then
            If tieneElRolUsuario(Me.pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
                Me.UcArchivos1.paraVisualizar()
                If (gTipoDocumento = enumDocumento.AduanaInspeccionFisica_11 Or gTipoDocumento = enumDocumento.AduanaInspeccionTraspaleo_12 Or gTipoDocumento = enumDocumento.SolicitudGafete_16) Then

                End If
            End If

        End If
        ' These run after every branch, so the identity and agent fields end up disabled even
        ' after habilitaDeshabilitaControles enabled the whole form above.
        Me.txtCodigo.Enabled = False
        Me.txtEmisor.Enabled = False
        Me.txtEstado.Enabled = False
        Me.dtpFechaDeCreacion.Enabled = False
        Me.txtNombreAgenteAduanal.Enabled = False
        Me.txtPatente.Enabled = False

    End Sub


    ''' <summary>
    ''' Entry point for the IPantallaDeDocumento interface, so the shared base form can reapply the capture rules of
    ''' this form.
    ''' </summary>
    Private Sub IPantallaDeDocumento_habilitarDeshabilitarCaptura() Implements MdlGeneralesEX.IPantallaDeDocumento.habilitarDeshabilitarCaptura
        habilitarDeshabilitarCaptura()
    End Sub

    ''' <summary>
    ''' Starts a blank document if validaPermisoDeCreacion allows the type
    ''' DocumentoSolicitudAduanaTraspaleo_13. It creates a new ClsDocumento tied to the user's
    ''' company and sets the state to SINFIRMA_1, so a later Guardar takes the create path. It then
    ''' clears the controls and fills the placeholder header texts. EnlazarControles runs on both
    ''' outcomes, including when creation is refused.
    ''' </summary>
    Public Sub Nuevo()
        Dim blnHabilitaForma As Boolean
        blnHabilitaForma = True
        ' Habilita la Captura 

        If validaPermisoDeCreacion(enumTipoDocumento.DocumentoSolicitudAduanaTraspaleo_13) = True Then
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento

            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            habilitaDeshabilitaControles(Me, True)
            gEstadoDocumentoActual = enumEstadoDeDocumento.SINFIRMA_1 'El primer estado porque aun no se guarda
            ' The clearing runs after the controls are enabled and before the header texts below
            ' are written, so those texts are not wiped.
            limpiarControles(Me)

            ' Matches the rule in IPantallaDeDocumento_ValidaCampos that the operation cannot start before today.
            Me.dtpFechaDeInicio.MinDate = System.DateTime.Today
            Me.txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            Me.txtEstado.Text = "Nuevo"
            Me.txtCodigo.Text = "En Elaboración"
            Me.BarraSuperior1.tlbarBtnIzq.Visible = False
            Me.BarraSuperior1.tlbarBtnDer.Visible = False
            ' The catalog is read from the catalogos folder under the application's startup
            ' directory; a missing file raises an exception here, which Nuevo does not catch.
            Me.DS_Auxiliar.ReadXml(Application.StartupPath & "\catalogos\RECINTOS.xml")
            Me.DS_Auxiliar.RECINTOS.Clear()

            ' Capture rules run before the button rules, both using the SINFIRMA_1 state just set.
            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            ' When the user's patente is anything but "N/D", the patent and agency name are
            ' prefilled from the login data and the patent search button is locked.
            If Not PAR_ValidaUsuario.patente.Equals("N/D") Then
                Me.txtPatente.Text = PAR_ValidaUsuario.patente
                Me.txtNombreAgenteAduanal.Text = PAR_ValidaUsuario.NEmpresa
                Me.buscaPatente.Enabled = False

            End If
            blnHabilitaForma = True

        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
            blnHabilitaForma = False
        End If
        EnlazarControles()
    End Sub


    ''' <summary>
    ''' Approval is a chain in which each step runs only if the previous one returned True: field
    ''' validation, the auto-assignment check, saving the current values, digital signing, and then
    ''' ControlDeFlujos for the user's company and user id. The first failing step shows its own
    ''' message and the state is left unchanged. Only when all five succeed does the document become
    ''' FIRMADO_3 and the whole form turn read-only.
    ''' </summary>
    Public Sub Aprobar()
        Dim mensaje As String
        mensaje = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then ' Si los datos son correctos
            If validaAutoAsignacion(False) Then
                If actualizacionDeDocumento() Then
                    If firmarDocumentoDigitalmente() Then
                        If ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then ' Se enviara el mensaje con la actualización
                            gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.FIRMADO_3
                            Me.txtEstado.Text = "Aprobado"

                            gEstadoDocumentoActual = enumEstadoDeDocumento.FIRMADO_3
                            ' All controls are disabled before habilitarDeshabilitarCaptura runs,
                            ' so in FIRMADO_3 only the fields that method re-enables as read-only
                            ' remain readable.
                            habilitaDeshabilitaControles(Me, False)
                            habilitarDeshabilitarCaptura()

                            habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                        Else
                            MsgBox("Problema con el Cambio de Flujo", MsgBoxStyle.OkOnly)
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento", MsgBoxStyle.OkOnly)
                    End If
                Else
                    MsgBox("Error en la Actualización Antes del Firmado", MsgBoxStyle.OkOnly)
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario", MsgBoxStyle.OkOnly)
            End If

        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & mensaje, MsgBoxStyle.OkOnly)
        End If
        ' The cursor is restored and the buttons recomputed on every path, so after a failure the
        ' toolbar still matches the unchanged state.
        Me.Cursor = Cursors.Default

        habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

    End Sub


    ''' <summary>
    ''' Saves through one of two paths chosen by gEstadoDocumentoActual. From SINFIRMA_1 it creates
    ''' the document. From CREADO_2 or MODIFICACIONRECHAZADO_8 it updates it, and either success
    ''' leaves the state at CREADO_2. In any other state the data is validated but nothing is saved,
    ''' and only the buttons are refreshed.
    ''' </summary>
    Private Sub Guardar()
        Dim mensaje As String
        mensaje = ""
        Me.Cursor = Cursors.WaitCursor


        If validaDatos() Then ' Si los datos son correctos
            If gEstadoDocumentoActual = enumEstadoDeDocumento.SINFIRMA_1 Then ' No tenemos un documento y estamos dando de alta un documento por primera vez
                If CrearDocumento() Then ' Se crea el documento
                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.CREADO_2
                    gEstadoDocumentoActual = enumEstadoDeDocumento.CREADO_2
                    MsgBox("Documento creado con éxito, No olvide Firmar", MsgBoxStyle.OkOnly)
                    gblnHuboCambios = True
                    ' The document is reloaded by nid after a successful save, so the form shows
                    ' what the server holds.
                    obtenerDocumento(gobjEJBDocumento.nid)

                Else
                    ' The global state stays SINFIRMA_1 after a failed creation, so pressing save
                    ' again retries CrearDocumento rather than an update.
                    gobjEJBDocumento.nidestado_documento = "0"
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje", MsgBoxStyle.OkOnly)
                End If

            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.CREADO_2 Or gEstadoDocumentoActual = enumEstadoDeDocumento.MODIFICACIONRECHAZADO_8 Then
                ' Ya tenemos un documento y sus cambios deben ser actualizados
                If actualizacionDeDocumento() Then
                    ' A document in MODIFICACIONRECHAZADO_8 returns to CREADO_2 once its update
                    ' succeeds, so it needs signing again.
                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.CREADO_2
                    gEstadoDocumentoActual = enumEstadoDeDocumento.CREADO_2
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar", MsgBoxStyle.OkOnly)
                    obtenerDocumento(gobjEJBDocumento.nid)
                Else
                    MsgBox("Problemas al Actualizar el Documento", MsgBoxStyle.OkOnly)
                End If

            End If

            habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Else
            MsgBox("Debe llenar todos los campos " & mensaje, MsgBoxStyle.OkOnly)
        End If
        Me.Cursor = Cursors.Default

    End Sub


    Public Sub Copiar()
    End Sub

    ''' <summary>
    ''' Builds the report from the current control values rather than the stored document; only the
    ''' requesting company's name is read from gobjEJBDocumento, so unsaved edits appear in the
    ''' printout. Any exception, including a parameter name the report does not define, is caught
    ''' and replaced by a single generic message.
    ''' </summary>
    Public Sub imprimirDocumento()
        Dim documentoIsValido As Boolean
        Dim datosimagen() As Byte
        documentoIsValido = False
        datosimagen = Nothing
        Try
            Dim Formas As New MdlGeneralesEX.FormaDeImpresion
            Dim rptTraspaleo As New CrTraspaleo

            ' The root directory is set to the startup folder before generarCodigoBarras fills
            ' DS_Auxiliar, which is then handed to the report as its data source.
            PAR_DIRECTORIOROOT = Application.StartupPath
            generarCodigoBarras(DS_Auxiliar) 'genera el codigo de barras

            rptTraspaleo.SetDataSource(DS_Auxiliar)
            rptTraspaleo.SetParameterValue("RecintoFiscalizado", cmbRecintos.Text)
            rptTraspaleo.SetParameterValue("FechaDeSolicitud", dtpFechaDeCreacion.Value)

            rptTraspaleo.SetParameterValue("EmpresaSolicitante", gobjEJBDocumento.empresa_Solicitante.razon_Social)
            rptTraspaleo.SetParameterValue("Patente", txtPatente.Text)
            rptTraspaleo.SetParameterValue("Mercancia", txtDescMerc.Text)
            rptTraspaleo.SetParameterValue("Peso", txtPeso.Value)
            rptTraspaleo.SetParameterValue("Marca", txtMarca.Text)
            rptTraspaleo.SetParameterValue("ContenedorOrigen", txtContenedorOrigen.Text)
            rptTraspaleo.SetParameterValue("SelloContenedorOrigen", txtSelloOrigen.Text)
            rptTraspaleo.SetParameterValue("FolioArticulo23", txtArticulo23.Text)
            rptTraspaleo.SetParameterValue("ContenedorDestino", txtContenedorDestino.Text)
            rptTraspaleo.SetParameterValue("SelloContenedorDestino", txtSelloDestino.Text)
            rptTraspaleo.SetParameterValue("FechaProgramada", dtpFechaDeInicio.Value)
            rptTraspaleo.SetParameterValue("ExpedienteFirma", firmaReportes())
            rptTraspaleo.SetParameterValue("comentario1", txtComentariosSolicitante.Text)
            rptTraspaleo.SetParameterValue("comentario2", txtReferenciaAduana.Text)
            rptTraspaleo.SetParameterValue("comentario3", txtobservacionessupervisor.Text)

            Formas.CrystalReportViewer1.ReportSource = rptTraspaleo
            ' The viewer opens without blocking, so the form stays usable while the report is
            ' displayed.
            Formas.Show()
        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
    End Sub

    ''' <summary>
    ''' Rejection first validates and saves the current values, then calls RechazarDocumento. The
    ''' form is switched to its read-only rules and labelled Rechazado only if
    ''' gEstadoDocumentoActual is DEVUELTA_7 after that call; otherwise just the buttons are
    ''' recomputed at the end.
    ''' </summary>
    Public Sub Rechazar()

        If validaDatos() Then
            If actualizacionDeDocumento() Then


                'Enviar el mensaje de rechazo 
                RechazarDocumento()
                'habilitar modo de sólo lectura y los botones de la barra con las operaciones para el documento
                If gEstadoDocumentoActual = enumEstadoDeDocumento.DEVUELTA_7 Then
                    habilitarDeshabilitarCaptura()
                    MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                    Me.txtEstado.Text = "Rechazado"

                End If

            Else
                MessageBox.Show("Error el documento no puede ser actualizado")
            End If
        Else
            MessageBox.Show("Error de Validación de datos")

        End If
        habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub


    ''' <summary>
    ''' Each toolbar event routes to one form action; events with empty handlers do nothing on this
    ''' form.
    ''' </summary>
    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Me.Aprobar()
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
    ''' <summary>
    ''' Returns 1 if any check fails and 0 otherwise, since an Integer function that never assigns
    ''' its name returns 0. There is no early exit, so every failing control gets its error mark in
    ''' one pass. For example, a blank destination seal plus a weight of 0 marks both controls and
    ''' still returns 1.
    ''' </summary>
    Private Function IPantallaDeDocumento_ValidaCampos() As Integer Implements IPantallaDeDocumento.ValidaCampos
        ' Only a new document's start date earlier than today fails. Today itself passes, which
        ' matches the MinDate set in Nuevo.
        If gEstadoDocumentoActual = enumEstadoDeDocumento.SINFIRMA_1 AndAlso Today > dtpFechaDeInicio.Value Then
            errorProviderForm.SetError(dtpFechaDeInicio, "Verifique la fecha del traspaleo")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If cmbRecintos.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(cmbRecintos, "Debe Capturar el recinto")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtPatente.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtPatente, "Debe Capturar la patente")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtNombreAgenteAduanal.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtNombreAgenteAduanal, "Debe Capturar el nombre del agente aduanal")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtDescMerc.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtDescMerc, "Debe Capturar la descripcion de la mercancia")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        ' Only exactly 0 is rejected here; the check does not look at the sign of the weight.
        If Me.txtPeso.Value = 0 Then
            errorProviderForm.SetError(txtPeso, "Debe Capturar el peso")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtMarca.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtMarca, "Debe Capturar la marca")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtNoGafete.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtNoGafete, "Debe Capturar el Numero de Gafete")
            IPantallaDeDocumento_ValidaCampos = 1
        End If

        If Me.txtContenedorOrigen.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtContenedorOrigen, "Debe Capturar el contenedor origen")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtSelloOrigen.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtSelloOrigen, "Debe Capturar el sello origen")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtArticulo23.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtArticulo23, "Debe Capturar el articulo 23")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtContenedorDestino.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtContenedorDestino, "Debe Capturar el contenedor destino")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        If Me.txtSelloDestino.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtSelloDestino, "Debe Capturar el sello destino")
            IPantallaDeDocumento_ValidaCampos = 1
        End If
        ' A False result from ValidarRutasArchivos marks an attachment problem and counts as a
        ' failure.
        If ValidarRutasArchivos(UcArchivos1) = False Then
            IPantallaDeDocumento_ValidaCampos = 1
        End If

    End Function
    ''' <summary>
    ''' Error marks from an earlier run are cleared before validating, so only the current failures
    ''' stay flagged. For example, if the last run flagged the origin container and it is now
    ''' filled, its mark disappears; if IPantallaDeDocumento_ValidaCampos then returns 1 for another
    ''' field, the result is False.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim numerrores As Integer
        validaDatos = False
        numerrores = 0

        limpiarMensajeroDeError(Me, errorProviderForm)
        errorProviderForm.Clear()
        numerrores = IPantallaDeDocumento_ValidaCampos()

        ' Success is no failure counted by IPantallaDeDocumento_ValidaCampos.
        If numerrores = 0 Then
            validaDatos = True

        Else
            validaDatos = False
        End If

    End Function

End Class
