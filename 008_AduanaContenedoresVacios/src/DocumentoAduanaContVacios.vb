' Shows a customs document in a form: a container grid (type and number), a recinto, a movement
' type and operation dates, read from and sent to a remote web service. Init stores the shared
' state that the other methods read: gobjEJBDocumento, gEstadoDocumentoActual, gTipoDocumento and
' the role. It then loads the document with obtenerDocumento and sets which controls can be edited
' with habilitarDeshabilitarCaptura. Guardar sends a document in elaboration through
' CrearDocumento and a pre-assigned one through actualizacionDeDocumento. Each of these copies the
' form into documentoAduanaMultiple(0) before the service call. After every state change,
' habilitarDeshabilitarCaptura and habilitaBotonesPorEstado run again so the controls and toolbar
' match the new state.
Imports CrystalDecisions.CrystalReports.Engine
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_valmelix
Imports MdlGeneralesEX.WSEDIV2ControlEJB


''' <summary>
''' Members used here without a qualifier, such as gobjEJBDocumento, Autoasignar,
''' habilitaBotonesPorEstado and firmaReportes, come from DefaultForm or from the imported modules.
''' The toolbar handlers and Init drive the IPantallaDeDocumento methods.
''' </summary>
Public Class DocumentoAduanaContVacios
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.IPantallaDeDocumento



#Region "Metodos Generados en la Plantilla"
    'Metodo llamado desde la Creacion de las opciones de nuevo'
    Public Sub Init(ByVal penumEstadoDoc As MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento, ByVal pTipoDocumento As MdlGeneralesEX.mdlGenerales.enumTipoDocumento, ByVal pTipoRolDocumento As MdlGeneralesEX.mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = Nothing, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento = Nothing)

        ' The message-control object is created and then replaced by what ActualizaControlMensajes
        ' returns. Later steps read CifradoDocumento, CifradoDocumentoPlaneacion and
        ' RespuestaCorrecta from it, so this must run before obtenerDocumento or
        ' habilitarDeshabilitarCaptura.
        PAR_ControlMensajes = New clControlMensajes
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes

        'Inicializacion del Detalle de valores de control
        cmbTipoMovimiento.Value = 1

        ' mostrarDatos copies this title into the document's descripcion and asunto, so changing
        ' it changes those values too.
        Me.Text = "Aduana Contenedores Vacios"

        ' Any exception while loading or while running the initial action shows the code-3 message
        ' with the current document code. The remaining steps of Init are then skipped.
        Try
            'Inicializacion de los Controles
            mdlGenerales.limpiarControles(Me)

            'Inicializacion de Variables'
            gEstadoDocumentoActual = penumEstadoDoc
            ' The parent is kept twice: gobjParent for the base form, and obj here so that
            ' FormClosed can call Ejecutarconsulta on it.
            gobjParent = pParent
            obj = pParent

            ' The role kept here is what habilitarDeshabilitarCaptura checks with
            ' tieneElRolUsuario before it allows editing.
            Me.pTipoRolDocumento = pTipoRolDocumento
            gTipoDocumento = pTipoDocumento

            'Obtencion y Despliegues de datos de acuerdo'
            'al Estado del Documento'
            If (penumEstadoDoc = enumEstadoDeDocumento.Nuevo) Then
                ' A new document fetches nothing. All controls stay disabled until an action such
                ' as accionNuevo runs Nuevo.
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
                'Deshabilita todos los controles visuales excluyendo los controles que trabajan en base a roles
            ElseIf (pObjDocumento = Nothing) Then
                ' pObjDocumento is an Integer, so comparing it with Nothing tests for 0. A zero id
                ' takes this branch, which fetches and also runs mostrarDatos. Any other id is
                ' only fetched, because obtenerDocumento already fills the controls.
                obtenerDocumento(pObjDocumento)
                mostrarDatos()
            Else
                obtenerDocumento(pObjDocumento)
            End If

            'Captura'
            mdlGenerales.habilitaDeshabilitaControles(Me, False)
            ' Order matters: everything is disabled first, then habilitarDeshabilitarCaptura turns
            ' controls back on according to state and role, and only then are the toolbar buttons
            ' set.
            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)


            'Llamada Inicial a las Acciones del Documento'
            Select Case penumAccionInicialDeDocumento

                ' The initial action repeats a toolbar action right after loading. accionCrear
                ' goes to Guardar, which creates or updates depending on the state. acionNinguna
                ' and accionYaProcesado do nothing.
                Case enumAccionesDeDocumento.accionAprobar
                    Me.Aprobar()
                Case enumAccionesDeDocumento.accionAutoAsignacion
                    Me.Autoasignar("", "")
                Case enumAccionesDeDocumento.accionCopiar
                    Me.Copiar()
                Case enumAccionesDeDocumento.accionCrear
                    Me.Guardar()
                Case enumAccionesDeDocumento.accionImprimir
                    imprimirDocumento()
                Case enumAccionesDeDocumento.accionIncidencias
                    mdlGenerales.mostrarIncidencias(gobjEJBDocumento)
                Case enumAccionesDeDocumento.accionNuevo
                    Me.Nuevo()
                Case enumAccionesDeDocumento.accionRechazar
                    Me.Rechazar()
                Case enumAccionesDeDocumento.acionNinguna
                Case enumAccionesDeDocumento.accionYaProcesado
            End Select

        Catch ex As Exception
            ' The message appends codigo_de_documento from whatever gobjEJBDocumento held when the
            ' failure happened.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)
        End Try

    End Sub

    ''' <summary>
    ''' Copies the form into documentoAduanaMultiple(0), sends it with option "U", uploads
    ''' attachments for the owning company and reloads. The service's reply string is converted to
    ''' Boolean on return. A reply that cannot be converted, such as the empty string left when an
    ''' inner Catch fires, raises an exception that the outer Catch turns into False.
    ''' </summary>
    Public Function actualizacionDeDocumento() As Boolean Implements MdlGeneralesEX.IPantallaDeDocumento.actualizacionDeDocumento
        ' blDocActualiado, Str and strNomArchivo are not read later; the result comes from
        ' strWSMensajeError.
        Dim blDocActualiado As Boolean = False
        Dim i As Integer
        Dim Str As String = ""
        Dim strNomArchivo As String = ""


        Try

            ''Asignacion del Documento sin Trabajarse aun
            If gobjEJBDocumento.nidAutoasignadoActual Is Nothing Then

                ' Auto-assignment happens only when nobody holds the document. On success the
                ' current user is recorded locally, so later checks in this session see the
                ' assignment without reloading.
                If Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                    gobjEJBDocumento.nidAutoasignadoActual = PAR_ValidaUsuario.nidusuario
                End If
            End If


            'Datos de Encabezado de Documento
            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            ' descripcion is taken from the comments box here. mostrarDatos instead overwrites it
            ' with the form title.
            gobjEJBDocumento.descripcion = txtComentariosSolicitante.Text

            ' Requires documentoAduanaMultiple to already have element 0, created by
            ' CrearDocumento or loaded by obtenerDocumento. Without it this line raises and the
            ' method returns False.
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = cmbRecintos.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

            ' Type 1 (Entrada) sends "0" as the entry document; others its id, as CrearDocumento.
            If cmbTipoMovimiento.Value = 1 Then
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = "0"
            Else
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = txtNidDocEntrada.Text
            End If

            ' The upper bound is Rows.Count - 1. Three rows give indices 0 to 2; an empty grid
            ' gives an empty array with upper bound -1, so the loop below does not run.
            Dim vacios(gridVacios.Rows.Count() - 1) As ClsAduanaMultipleVacios
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios = vacios

            For i = 0 To gridVacios.Rows.Count() - 1
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i) = New ClsAduanaMultipleVacios
                ' ValidaCampos reads the same Num and Tipo cells with ToString, so a grid that
                ' passed validation converts the same way here.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).numerocontenedor = Me.gridVacios.Rows(i).Cells("Num").Value.ToString
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).nidtipocontenedor = Me.gridVacios.Rows(i).Cells("tipo").Value.ToString
                ' Value holds the container type id and Text the text the cell displays. The text
                ' is stored as descripcion_de_tipo_contenedor, which imprimirDocumento prints.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).descripcion_de_tipo_contenedor = Me.gridVacios.Rows(i).Cells("tipo").Text
            Next

            ' The update path passes "U" as the option, while CrearDocumento passes "I" to the
            ' same AduanaMultipleDocumento call.
            Dim WSopcion As String = "U"
            ' A fresh credentials object is filled from the session user here, whereas
            ' CrearDocumento sends the shared PAR_ClsValidaUsuario.
            Dim WSedi As New ClsValidaUsuario
            Dim WSnidVisita As String = ""

            Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
            Dim strWSMensajeError As String = ""

            Try
                'Datos del Control del Documento'
                WSedi.nidempresa = PAR_ValidaUsuario.nidempresa
                WSedi.nidusuario = PAR_ValidaUsuario.nidusuario


                If WSedi IsNot Nothing Then

                    'Valores de Conexión'
                    Try
                        WSnidVisita = gobjEJBDocumento.nid
                        ' The document nid is encrypted with the CifradoDocumento key and sent as
                        ' the cipher object. obtenerDocumento encrypts with
                        ' CifradoDocumentoPlaneacion instead.
                        objCifrado.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, WSnidVisita) 'Entidad cifrado

                        ' The aduana record's nid is copied into the first container. With an
                        ' empty grid index 0 does not exist: the inner Catch shows the connection
                        ' message and the service call is skipped.
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(0).nid = gobjEJBDocumento.documentoAduanaMultiple(0).nid

                        strWSMensajeError = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), WSopcion, WSedi, objCifrado)

                        ' Attachments are stored only when the session company owns the document.
                        ' Other companies only view files, matching the read-only branch of
                        ' habilitarDeshabilitarCaptura.
                        If PAR_ClsValidaUsuario.nidempresa.Equals(gobjEJBDocumento.nidempresa) Then
                            If UcArchivos1.Cuantos > 0 Then
                                i = 0
                                For i = 0 To UcArchivos1.Cuantos - 1
                                    ' Each attachment is stored by its index. Its description is
                                    ' passed as both the first and third argument, with "N"
                                    ' between them.
                                    almacenarArchivo(UcArchivos1.Descripcion(i), "N", UcArchivos1.Descripcion(i))
                                Next
                            End If
                        End If

                    Catch ex As Exception
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & _
                               "Código:clDocumento(2)")
                    End Try


                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbNewLine & _
                           "Código:clDocumento(2)")
                End If

            Catch ex As Exception
                MsgBox("Error en conversion de objetos" & vbNewLine & _
                       "Código:clDocumento(2)")
            End Try

            ' After sending, editability is recomputed and the document is read again by nid. This
            ' is the base form's obtenerDocumento, not the one in this class.
            habilitarDeshabilitarCaptura()
            MyBase.obtenerDocumento(gobjEJBDocumento.nid)
            Me.ArchivosActualizaLista()

            actualizacionDeDocumento = strWSMensajeError

        Catch ex As Exception
            actualizacionDeDocumento = False
        End Try
    End Function

    ''' <summary>
    ''' Elaboration and pre-assigned documents, with the document's role, are editable for the
    ''' owning company. Other companies get read-only fields, except that SupEdi may write
    ''' observations and ResAduana the customs reference. The listed query states are read-only with
    ''' printing enabled. Whatever branch runs, the header boxes and the movement type end up
    ''' disabled.
    ''' </summary>
    Public Sub habilitarDeshabilitarCaptura() Implements MdlGeneralesEX.IPantallaDeDocumento.habilitarDeshabilitarCaptura

        ''Elaboracion y Pre-Asignado'
        If ((gEstadoDocumentoActual = enumEstadoDeDocumento.estadoElaboracion Or gEstadoDocumentoActual = enumEstadoDeDocumento.estadoPreAsignado) _
                And mdlGenerales.tieneElRolUsuario(Me.pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta)) Then

            'Controles de acceso general'
            If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then

                ' Every control is enabled first, then txtReferenciaAduana and
                ' txtobservacionessupervisor are given their own setting by name.
                mdlGenerales.habilitaDeshabilitaControles(Me, True)
                mdlGenerales.habilitaDeshabilitaControlesPorNombre(Me, 0, "txtReferenciaAduana")
                mdlGenerales.habilitaDeshabilitaControlesPorNombre(Me, 0, "txtobservacionessupervisor")
                ' A document signed before in this window (Nuevo after Aprobar) left the grid and the comment read-only.
                gridVacios.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.True
                txtComentariosSolicitante.ReadOnly = False


            Else

                ' For another company, Enabled with ReadOnly keeps text visible and selectable but
                ' not editable. The grid likewise stays enabled with updates turned off.
                txtComentariosSolicitante.Enabled = True
                txtComentariosSolicitante.ReadOnly = True

                txtReferenciaAduana.Enabled = True
                txtReferenciaAduana.ReadOnly = True

                txtobservacionessupervisor.Enabled = True
                txtobservacionessupervisor.ReadOnly = True

                gridVacios.Enabled = True
                gridVacios.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

                ' Each role opens one field. A user holding both SupEdi and ResAduana can edit
                ' both observations and reference.
                If mdlGenerales.tieneElRolUsuario(enumRolesUsuario.SupEdi) Then
                    txtobservacionessupervisor.Enabled = True
                    txtobservacionessupervisor.ReadOnly = False
                End If

                If mdlGenerales.tieneElRolUsuario(enumRolesUsuario.ResAduana) Then
                    txtReferenciaAduana.Enabled = True
                    txtReferenciaAduana.ReadOnly = False
                End If

                ' Attachments switch to view mode, and both navigation buttons of the toolbar are
                ' disabled for other companies.
                UcArchivos1.paraVisualizar()
                BarraSuperior1.tlbarBtnIzq.Enabled = False
                BarraSuperior1.tlbarBtnDer.Enabled = False

            End If

            'Estados de solo consulta'
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.estadoRechazado _
            Or gEstadoDocumentoActual = enumEstadoDeDocumento.estadoPreAprovado _
            Or gEstadoDocumentoActual = enumEstadoDeDocumento.estadoAprobado _
            Or gEstadoDocumentoActual = enumEstadoDeDocumento.estadoConfirmado _
            Or gEstadoDocumentoActual = enumEstadoDeDocumento.estadoPreAsignado _
            Or gEstadoDocumentoActual = enumEstadoDeDocumento.estadoAsignado _
            Or gEstadoDocumentoActual = enumEstadoDeDocumento.estadoProcesado Then

            ' A pre-assigned document lands here when the role check of the first branch fails, so
            ' it opens read-only with printing enabled.
            UcArchivos1.Enabled = True

            UcArchivos1.paraVisualizar()
            Me.BarraSuperior1.tlbarBtnImpresion.Enabled = True

            txtComentariosSolicitante.Enabled = True
            txtComentariosSolicitante.ReadOnly = True

            txtReferenciaAduana.Enabled = True
            txtReferenciaAduana.ReadOnly = True

            txtobservacionessupervisor.Enabled = True
            txtobservacionessupervisor.ReadOnly = True

            gridVacios.Enabled = True

            gridVacios.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False


        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.estadoProcesado And mdlGenerales.tieneElRolUsuario(Me.pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then

            'Controles de acceso general'

            UcArchivos1.paraVisualizar()

            If gTipoDocumento = enumTipoDocumento.VariacionEstimaciones Or gTipoDocumento = enumTipoDocumento.Estimaciones Or gTipoDocumento = enumTipoDocumento.PagoAnticipado Then


            End If
        End If



        ' Code, issuer, state and creation date always come from the service or Nuevo, never from
        ' the user, so they end disabled in every state.
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False


        ' The movement type is disabled in every state once this method runs, including right
        ' after Nuevo sets it to 1.
        cmbTipoMovimiento.Enabled = False

    End Sub

    ''' <summary>
    ''' Catalogs are reloaded first and the nid is encrypted with the planning key.
    ''' DocumentoConsulta then fetches the document into gobjEJBDocumento. The header, the aduana
    ''' fields, the RV rows and the attachments are copied into the form. Any exception shows only
    ''' its message, leaving the form partly filled.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer)
        Dim Cifrado As WSEDIV2ControlEJB.ClsCifrado
        Dim ClsValidauaurio As New ClsValidaUsuario
        Dim objCifrado As New ClsCifrado

        Dim rowTMP As DataRow

        ' Agregando el DataTable con la información de columnas.
        Try

            ' Catalogs must be loaded before the values are set, so cmbRecintos and the container
            ' type column have rows to match the stored ids.
            EnlazarControles()

            objCifrado.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)

            Dim LocalEJBDocumento As New WSEDIV2ControlEJB.AduanaMultipleDocumento

            ' These shared credentials are also read by actualizacionDeDocumento for its company
            ' check before uploading files.
            PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
            PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario

            gobjEJBDocumento = Mod_valmelix.WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, objCifrado)

            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento

            dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion

            Dim enumEstado As mdlGenerales.enumEstadoDeDocumento = gobjEJBDocumento.estado_documento
            txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento

            ' The issuer is built from the first name and both surnames, each separated by a
            ' single space.
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno


            ' referencia is written first but replaced just below by referenciaAduana, so the box
            ' ends up showing referenciaAduana.
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia

            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor

            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana

            cmbRecintos.Value = gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino

            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana

            txtobservacionessupervisor.Text = gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor

            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios

            txtCodigo.Text = gobjEJBDocumento.codigo_de_documento

            dtpFechaDeInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion

            dtpFechaDeFin.Value = gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion

            ' The combo takes the stored movement type. The entry-document branch below tests the
            ' value from the service, not the combo.
            cmbTipoMovimiento.Value = gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento

            ' Only type 2 carries an entry document; otherwise the field is cleared. Its id also goes
            ' to the hidden box, which the click on the code opens.
            If gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = 2 Then
                txtNidDocEntrada.Text = gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada
                txtCodigoDocumentoEntrada.Text = gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada
            Else
                txtCodigoDocumentoEntrada.Text = ""
            End If

            ' RV is cleared before refilling, so repeated loads rebuild the rows instead of adding
            ' to them.
            DS_Auxiliar1.Tables("RV").Clear()

            For i = 0 To gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios.Length - 1

                rowTMP = DS_Auxiliar1.Tables("RV").NewRow

                ' Only the type id and container number are stored per row. The displayed type
                ' text comes from the grid when the document is saved.
                rowTMP("tipo") = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).nidtipocontenedor
                rowTMP("num") = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).numerocontenedor

                'Inserta las filas que posteriormente serán enlazadas con el control
                DS_Auxiliar1.Tables("RV").Rows.Add(rowTMP)

            Next

            UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Returns 0 when every check passes and 1 otherwise; the function value starts at 0 and is
    ''' never set back. All header checks run, each adding its own error icon, while the grid stops
    ''' at the first incomplete row. Example: movement type 2 with no entry code and empty comments
    ''' marks two controls and returns 1.
    ''' </summary>
    Public Function ValidaCampos() As Integer Implements MdlGeneralesEX.IPantallaDeDocumento.ValidaCampos

        Dim i As Integer

        If cmbTipoMovimiento.Value = 0 Then
            errorProviderForm.SetError(cmbTipoMovimiento, "Debe Seleccionar un tipo de movimiento")
            ValidaCampos = 1
        End If

        ' The recinto is checked by its displayed text, so a blank selection fails even when a
        ' value is set.
        If cmbRecintos.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(cmbRecintos, "Debe Seleccionar un Recinto")
            ValidaCampos = 1
        End If

        If txtComentariosSolicitante.Text.Trim.Length = 0 Then
            errorProviderForm.SetError(txtComentariosSolicitante, "Debe colocar un detalle")
            ValidaCampos = 1
        End If


        ' Only movement type 2 needs an entry document, matching the branch in obtenerDocumento.
        If (cmbTipoMovimiento.Value = 2 And txtCodigoDocumentoEntrada.Text = "") Then
            errorProviderForm.SetError(txtCodigoDocumentoEntrada, "Seleccionar un documento de Entrada")
            ValidaCampos = 1
        End If

        ' Errors for rows are attached to the grid as a whole. Tipo is checked before Num, so a
        ' row missing both reports only Tipo.
        For i = 0 To gridVacios.Rows.Count - 1

            If Me.gridVacios.Rows(i).Cells("Tipo").Value.ToString.Trim.Length = 0 Then
                errorProviderForm.SetError(gridVacios, "Faltan datos en el campo: Tipo")
                ValidaCampos = 1
                Exit For
            End If

            If Me.gridVacios.Rows(i).Cells("Num").Value.ToString.Trim.Length = 0 Then
                errorProviderForm.SetError(gridVacios, "Faltan datos en el campo: Numero")
                ValidaCampos = 1
                Exit For
            End If

        Next

    End Function

    ''' <summary>
    ''' ReadXml merges into DS_Auxiliar1, so each catalog table is cleared first to avoid duplicate
    ''' rows. The files live under catalogos in the application's startup folder.
    ''' </summary>
    Private Sub EnlazarControles() Implements MdlGeneralesEX.IPantallaDeDocumento.EnlazarControles

        DS_Auxiliar1.RECINTOS.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\RECINTOS.xml")
        RECINTOSBindingSource.ResetBindings(False)

        RECINTOSBindingSource.DataMember = "RECINTOS"
        cmbRecintos.DataBind()

        DS_Auxiliar1.TIPOS_CONTENEDOR.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\TIPOS_CONTENEDOR.xml")
        TIPOS_CONTENEDORBindingSource.ResetBindings(False)

        TIPOS_CONTENEDORBindingSource.DataMember = "TIPOS_CONTENEDOR"
        cmbRecintos.DataBind()

    End Sub

#End Region

#Region "Metodos Creados"


    ''' <summary>
    ''' Old error icons are cleared through the helper and through Clear before ValidaCampos runs,
    ''' so only current problems show. The result is true only for a zero count.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim intCamposIncompletos As Integer = 0
        validaDatos = False

        intCamposIncompletos = 0

        'Limpieza de errores'
        mdlGenerales.limpiarMensajeroDeError(Me, errorProviderForm)
        errorProviderForm.Clear()

        intCamposIncompletos = ValidaCampos()

        If intCamposIncompletos = 0 Then
            validaDatos = True
        Else
            validaDatos = False
        End If

    End Function

    ''' <summary>
    ''' Fills the form from gobjEJBDocumento without calling the service. The header block is
    ''' written only when the flag is true, its default. Init calls it only for a zero id.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)

        Dim intContador As Integer = 0
        Dim intSubcontador As Integer = 0

        Try


            If blnInicializaBloqueEncabezado Then
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento()

                dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion

                ' Shows estado_documento itself, whereas obtenerDocumento shows
                ' descripcion_estado_documento.
                txtEstado.Text = gobjEJBDocumento.estado_documento
            End If

            'Descripcion del Documento
            gobjEJBDocumento.descripcion = Me.Text
            gobjEJBDocumento.asunto = Me.Text


            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            dtpFechaDeInicio.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion

            txtComentariosSolicitante.Text = gobjEJBDocumento.documentoAduanaMultiple(0).comentarios
            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referencia

            txtReferenciaAduana.Text = gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana
            'Catalogo de archivos Anexos'

            Try
                intContador = gobjEJBDocumento.relacion_Archivos.Length

                For intSubcontador = 0 To (intContador - 1)

                Next

            Catch ex As Exception
            End Try

            Try
                If gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas IsNot Nothing Then

                    intContador = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length

                    intSubcontador = 0

                    For intSubcontador = 0 To (intContador - 1)


                    Next
                End If

            Catch ex As Exception
            End Try

        Catch ex As Exception
            MsgBox("Problemas al mostrar la información del documento: " + ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Approval is a chain of gates: field validation, the auto-assignment check, a fresh update, a
    ''' digital signature and the flow change. Each gate has its own failure message. Only when all
    ''' succeed is the state set to approved locally. The cursor and toolbar are reset whatever the
    ''' outcome.
    ''' </summary>
    Public Sub Aprobar() Implements MdlGeneralesEX.IPantallaDeDocumento.Aprobar
        Dim strValidacion As String = ""
        Me.Cursor = Cursors.WaitCursor

        If validaDatos() Then
            ' A failure here is reported as the document being operated by another user.
            If (validaAutoAsignacion(False)) Then
                If actualizacionDeDocumento() Then

                    If (firmarDocumentoDigitalmente()) Then
                        If ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then

                            gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.estadoAprobado
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = enumEstadoDeDocumento.estadoAprobado

                            ' Disabling everything before habilitarDeshabilitarCaptura lets the
                            ' approved state fall into the read-only branch from a clean start.
                            mdlGenerales.habilitaDeshabilitaControles(Me, False)
                            habilitarDeshabilitarCaptura()
                            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If

                    Else : MsgBox("Error al firmar digitalmente el documento")
                    End If


                Else
                    MsgBox("Error en la Actualización Antes del Firmado")
                End If

            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & strValidacion)
        End If

        Me.Cursor = Cursors.Default
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    ''' <summary>
    ''' Sends the current form with actualizacionDeDocumento, then rejects. Fields are not validated
    ''' first. Controls change only if gEstadoDocumentoActual reads estadoRechazado after
    ''' RechazarDocumento returns.
    ''' </summary>
    Public Sub Rechazar() Implements MdlGeneralesEX.IPantallaDeDocumento.Rechazar

        If actualizacionDeDocumento() Then
            RechazarDocumento()

            ''Solo se rehabilitan los controles si el documento
            ''es rechazado
            If gEstadoDocumentoActual = enumEstadoDeDocumento.estadoRechazado Then
                habilitarDeshabilitarCaptura()
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                txtEstado.Text = "Rechazado"
            End If

        Else : MessageBox.Show("Error el documento no puede ser actualizado")
        End If

        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    Public Sub Copiar() Implements MdlGeneralesEX.IPantallaDeDocumento.Copiar

    End Sub

    ''' <summary>
    ''' Prints from gobjEJBDocumento, the last saved or loaded copy, so grid edits not yet sent are
    ''' not printed. Each container becomes an RV row holding its type text and number. Any
    ''' exception shows one generic message.
    ''' </summary>
    Public Sub imprimirDocumento() Implements MdlGeneralesEX.IPantallaDeDocumento.imprimirDocumento

        Try

            Dim objFormaDeImpresion As New MdlGeneralesEX.FormaDeImpresion
            Dim cR1 As New CrVacios

            'Inserta las filas que posteriormente serán enlazadas con el control
            Dim DS As New DS_Auxiliar

            For i = 0 To gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios.Length - 1
                DS.RV.AddRVRow(gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).descripcion_de_tipo_contenedor, gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).numerocontenedor)
            Next


            ' The startup folder is stored just before generarCodigoBarras receives the report
            ' dataset.
            PAR_DIRECTORIOROOT = Application.StartupPath

            generarCodigoBarras(DS)

            cR1.SetDataSource(DS)

            cR1.SetParameterValue("RecintoFiscalizado", cmbRecintos.Text)
            cR1.SetParameterValue("FechaDeSolicitud", gobjEJBDocumento.fechacreacion)
            cR1.SetParameterValue("ExpedienteFirma", Me.firmaReportes)
            ' Solicitante takes the session user's NEmpresa, not the issuer shown in txtEmisor.
            cR1.SetParameterValue("Solicitante", PAR_ValidaUsuario.NEmpresa)
            cR1.SetParameterValue("FechaInicio", gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion)
            cR1.SetParameterValue("FechaFin", gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion)

            cR1.SetParameterValue("TipoMovimiento", cmbTipoMovimiento.Text)
            cR1.SetParameterValue("codigoDocumentos", txtCodigo.Text)

            cR1.SetParameterValue("comentario1", txtComentariosSolicitante.Text)
            cR1.SetParameterValue("comentario2", txtReferenciaAduana.Text)
            cR1.SetParameterValue("comentario3", txtobservacionessupervisor.Text)


            objFormaDeImpresion.CrystalReportViewer1.ReportSource = cR1
            objFormaDeImpresion.Show()
        Catch
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
    End Sub

    ''' <summary>
    ''' Needs creation permission for the AduanaMultipleVacios type. It starts an empty ClsDocumento
    ''' owned by the session company, in elaboration state, with placeholder texts and movement type
    ''' 1. Both date pickers are limited to today through 15 days later: started on day D, any day
    ''' from D to D+15 can be picked.
    ''' </summary>
    Public Sub Nuevo() Implements MdlGeneralesEX.IPantallaDeDocumento.Nuevo

        Dim blnRetorno As Boolean = True

        If validaPermisoDeCreacion(mdlGenerales.enumTipoDocumento.AduanaMultipleVacios) Then
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento

            'True para no edicion
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            ' Controls are enabled before limpiarControles clears them.
            ' habilitarDeshabilitarCaptura then decides editability using the elaboration state.
            mdlGenerales.habilitaDeshabilitaControles(Me, True)
            gEstadoDocumentoActual = enumEstadoDeDocumento.estadoElaboracion

            ''Documento elaboracion rechazado por el supervisor
            mdlGenerales.limpiarControles(Me)

            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"


            cmbTipoMovimiento.Value = 1

            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False


            ' Both catalogs are cleared and reread here, and again by EnlazarControles at the end.
            DS_Auxiliar1.RECINTOS.Clear()
            DS_Auxiliar1.TIPOS_CONTENEDOR.Clear()

            DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\RECINTOS.xml")
            DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\TIPOS_CONTENEDOR.xml")

            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            ' Raising MinDate above the current value moves the picker's value up, which runs
            ' dtpFechaDeInicio_ValueChanged. The end picker's limits are set afterwards
            ' explicitly.
            dtpFechaDeInicio.MinDate = Date.Today
            dtpFechaDeInicio.MaxDate = DateAdd(DateInterval.Day, 15, Date.Today)

            dtpFechaDeFin.MinDate = Date.Today
            dtpFechaDeFin.MaxDate = DateAdd(DateInterval.Day, 15, Date.Today)

            blnRetorno = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
            blnRetorno = False
        End If
        ' Runs even when creation is refused, so the catalogs are loaded in both cases.
        EnlazarControles()


    End Sub

    ''' <summary>
    ''' After validation, a document in elaboration is created, and a pre-assigned one or one with
    ''' mail sent to the supervisor is updated. Both leave the state pre-assigned on success. Other
    ''' states send nothing. In every case the document is then reread and the toolbar refreshed.
    ''' </summary>
    Private Sub Guardar()


        Dim strValidacion As String = ""

        Me.Cursor = Cursors.WaitCursor

        If validaDatos() Then

            If gEstadoDocumentoActual = enumEstadoDeDocumento.estadoElaboracion Then

                If CrearDocumento() Then

                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.estadoPreAsignado
                    gEstadoDocumentoActual = enumEstadoDeDocumento.estadoPreAsignado

                    MsgBox("Documento creado con éxito, No olvide Firmar")

                    gblnHuboCambios = True

                Else
                    ' A failed creation sets only the document's nidestado_documento;
                    ' gEstadoDocumentoActual stays in elaboration, so the next save tries creating
                    ' again.
                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.estadoNoiniciado
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")

                End If

            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.estadoPreAsignado Or gEstadoDocumentoActual = enumEstadoDeDocumento.estadoCorreoEnviadoAlSupervisor Then

                If actualizacionDeDocumento() Then

                    gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.estadoPreAsignado
                    gEstadoDocumentoActual = enumEstadoDeDocumento.estadoPreAsignado

                    gblnHuboCambios = True

                    MsgBox("Documento actualizado, No olvide Firmar")

                Else
                    MsgBox("Problemas al Actualizar el Documento")
                End If

            End If

            ' Rereading replaces what was typed with the server copy, also after a failed save.
            obtenerDocumento(gobjEJBDocumento.nid)

            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Else
            MsgBox("Debe llenar todos los campos " & strValidacion)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The new-document button starts a fresh document in this same window.
    ''' </summary>
    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Nuevo()
    End Sub

    Private Function ArchivosActualizaLista() As Boolean

        Dim i As Integer = 0

        Try

            Dim intContador, intSubcontador As Integer
            intContador = gobjEJBDocumento.relacion_Archivos.Length

            For intSubcontador = 0 To (intContador - 1)

            Next

        Catch ex As Exception
        End Try


    End Function

    ''' <summary>
    ''' Fills the header, obtains a document code and auto-assigns. The aduana part is built and
    ''' sent with option "I" only when gobjEJBDocumento.nid is non-empty afterwards. The reply goes
    ''' through CBool: a numeric reply such as "57" is True and is then stored as the first
    ''' container's nid. "0" returns False, and an unconvertible reply raises, which the Catch turns
    ''' into False.
    ''' </summary>
    Private Function CrearDocumento() As Boolean
        Dim blnCreado As Boolean = Nothing
        Dim pstrNumerosEconomicos As String = ""
        Dim intContador As Integer = 0
        Dim intSubContador As Integer = 0
        Dim i As Integer
        Try

            ' gTipoDocumento comes from Init, so the created document has the type the window was
            ' opened with.
            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa

            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario

            gobjEJBDocumento.fechacreacion = Format(dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.descripcion = txtComentariosSolicitante.Text

            'Obtención del Código del Documento'
            obtenerCodigoDeDocumento("9")

            'Autoasignando el Docuemnto'
            Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)

            If gobjEJBDocumento.nid <> "" Then

                'Definicion del Objeto de Documento de la Aduana'
                ReDim gobjEJBDocumento.documentoAduanaMultiple(0)

                gobjEJBDocumento.documentoAduanaMultiple(0) = New ClsAduanaMultiple()
                gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
                gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = cmbRecintos.Value
                ' The movement type is sent only here; actualizacionDeDocumento does not send it
                ' again.
                gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = cmbTipoMovimiento.Value
                gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
                gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text

                gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text

                ' On creation the hidden id from the search goes out. On update,
                ' actualizacionDeDocumento sends "0" for type 1 and the same id otherwise.
                If txtNidDocEntrada.Text = "" Then
                    ' An empty hidden id sends 0; otherwise the id chosen in
                    ' btnBuscarDocumento_Click is sent.
                    gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = 0
                Else
                    gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = txtNidDocEntrada.Text
                End If


                'Definicion de los Contenedores Vacios'
                Dim vacios(gridVacios.Rows.Count() - 1) As ClsAduanaMultipleVacios
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios = vacios

                For i = 0 To gridVacios.Rows.Count() - 1
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i) = New ClsAduanaMultipleVacios
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).numerocontenedor = Me.gridVacios.Rows(i).Cells("Num").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).nidtipocontenedor = Me.gridVacios.Rows(i).Cells("tipo").Value.ToString
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(i).descripcion_de_tipo_contenedor = Me.gridVacios.Rows(i).Cells("tipo").Text
                Next

                ' State and code boxes are refreshed from the document before the service call,
                ' and Guardar rereads them afterwards.
                txtEstado.Text = gobjEJBDocumento.estado_documento
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
                Dim WSnidVisita As String = ""
                'Declaración de variables de la conexión a WS'
                Dim strWSMensajeError As String = ""
                Dim credenciales As New ClsValidaUsuario
                credenciales.nidusuario = PAR_ValidaUsuario.nidusuario
                credenciales.nidempresa = PAR_ValidaUsuario.nidempresa

                WSnidVisita = gobjEJBDocumento.nid.ToString
                objCifrado.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, WSnidVisita)

                ' The shared credentials are filled from the session user and passed to the
                ' service instead of the local credenciales object.
                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario

                strWSMensajeError = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "I", PAR_ClsValidaUsuario, objCifrado)
                If Not CBool(strWSMensajeError) Then Return False

                ' With an empty grid index 0 does not exist, so this raises after the service call
                ' and the method returns False.
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVacios(0).nid = strWSMensajeError

                ' No owner check is needed here: nidempresa was set to the session company at the
                ' start of this method.
                If UcArchivos1.Cuantos > 0 Then
                    intContador = 0
                    For intContador = 0 To UcArchivos1.Cuantos - 1
                        almacenarArchivo(UcArchivos1.Descripcion(intContador), "N", UcArchivos1.Descripcion(intContador))
                    Next

                End If


                'Graba registros de Archivo que relacionan y dan valor agregado al documento principal'

                ArchivosActualizaLista()

                blnCreado = True

            Else
                ' An empty nid leaves the document not started; Guardar then reports a problem
                ' with the creation.
                gEstadoDocumentoActual = enumEstadoDeDocumento.estadoNoiniciado

                blnCreado = False

            End If


            CrearDocumento = blnCreado

        Catch ex As Exception
            CrearDocumento = False
        End Try

    End Function

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Aprobar()
    End Sub

    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()
    End Sub

#End Region

#Region "Control de Eventos"

    ''' <summary>
    ''' Searches documents filtered by the current movement type. The result is a 1-based
    ''' Collection: item 1 is the id kept in the hidden box and item 2 is the code shown. A Nothing
    ''' result changes nothing, and an empty one shows the message.
    ''' </summary>
    Private Sub btnBuscarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarDocumento.Click
        Dim ColResultado As New Microsoft.VisualBasic.Collection
        ColResultado = mdlGenerales.busquedaEnCatalogo("EJBDocumentos", "WS", gTipoDocumento, cmbTipoMovimiento.Value, "DS_EDICONTROL", "B", "", Nothing, True, Nothing)

        If ColResultado IsNot Nothing Then
            If ColResultado.Count > 0 Then
                Me.txtNidDocEntrada.Text = ColResultado(1)
                Me.txtCodigoDocumentoEntrada.Text = ColResultado(2)
            Else
                MsgBox("No existen Documentos de Entrada")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the entry document in another instance of this form, passing the hidden id to Init's
    ''' Integer parameter. estadoRechazado sends it to the read-only branch, and a nonzero id makes
    ''' Init only fetch it.
    ''' </summary>
    Private Sub txtCodigoDocumentoEntrada_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigoDocumentoEntrada.DoubleClick
        If txtCodigoDocumentoEntrada.Text.Trim.Length > 0 Then
            Dim clDocumento As New clDocumento1
            Dim Documento As New DocumentoAduanaContVacios

            Documento.MdiParent = FPrincipal
            Documento.Init(enumEstadoDeDocumento.estadoRechazado, enumTipoDocumento.AduanaContSalidaSencillo, enumRolesUsuario.TRA, txtNidDocEntrada.Text, , enumAccionesDeDocumento.acionNinguna)

            Documento.Show()
            Documento.TopMost = True

        End If

    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click
        Guardar()
    End Sub

    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        imprimirDocumento()
    End Sub

    ''' <summary>
    ''' Does the same as the double-click handler, so a single click is enough to open the entry
    ''' document.
    ''' </summary>
    Private Sub txtCodigoDocumentoEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCodigoDocumentoEntrada.Click
        If txtCodigoDocumentoEntrada.Text.Trim.Length > 0 Then

            Dim clDocumento As New clDocumento1
            Dim Documento As New DocumentoAduanaContVacios

            Documento.MdiParent = FPrincipal
            Documento.Init(enumEstadoDeDocumento.estadoRechazado, enumTipoDocumento.AduanaContSalidaSencillo, enumRolesUsuario.TRA, txtNidDocEntrada.Text, , enumAccionesDeDocumento.acionNinguna)

            Documento.Show()
            Documento.TopMost = True

        End If

    End Sub

    ''' <summary>
    ''' The end date follows the start date. Moving the start to day 12 sets the end to day 12 and
    ''' forbids any earlier end.
    ''' </summary>
    Private Sub dtpFechaDeInicio_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpFechaDeInicio.ValueChanged
        dtpFechaDeFin.MinDate = dtpFechaDeInicio.Value
        dtpFechaDeFin.Value = dtpFechaDeInicio.Value
    End Sub

    ''' <summary>
    ''' When a parent object was passed to Init, closing calls its Ejecutarconsulta.
    ''' </summary>
    Private Sub DocumentoAduanaContVacios_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If obj IsNot Nothing Then
            obj.Ejecutarconsulta()
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Typed as Object, so Ejecutarconsulta is resolved at run time on whatever parent Init
    ''' received.
    ''' </summary>
    Private obj As Object



End Class
