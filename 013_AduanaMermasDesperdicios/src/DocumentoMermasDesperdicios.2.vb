' Runs the customs waste-and-scrap document screen. Init records the role, type, parent and state,
' then either starts a blank document entity or loads an existing one. It then sets which controls
' can be edited and which toolbar buttons are shown, and runs an optional first action.
' actualizacionDeDocumento copies the screen into the entity's first customs record, its first
' waste record and a rebuilt vehicle array. It sends that record to the web service as an update
' and then reloads the document. habilitarDeshabilitarCaptura and actualizacionDeDocumento both
' read the form fields gobjEJBDocumento, gEstadoDocumentoActual and pTipoRolDocumento, which Init
' fills.
Imports MdlGeneralesEX.mdlGenerales
Imports CrystalDecisions.Shared
Imports MdlGeneralesEX


Partial Public Class DocumentoMermasDesperdicios
    Inherits DefaultForm
    Implements IPantallaDeDocumento

    ''' <summary>
    ''' Inicializa el objeto documento para que pueda ser consumido desde otra Forma
    ''' </summary>
    ''' <param name="penumEstadoDoc"></param>
    ''' <param name="pTipoDocumento"></param>
    ''' <param name="ppTipoRolDocumento"></param>
    ''' <param name="pObjDocumento"></param>
    ''' <param name="pParent">Objeto padre que invoca esta forma</param>
    ''' <param name="penumAccionInicialDeDocumento">Define la accion inicial con la que se inicializara el documento</param>
    ''' <remarks> </remarks>
    Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, _
    ByVal pTipoDocumento As mdlGenerales.enumTipoDocumento, _
    ByVal ppTipoRolDocumento As mdlGenerales.enumRolesUsuario, Optional ByVal pObjDocumento As Integer = 0, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.NULO)


        ' Role and type go into form fields first because habilitarDeshabilitarCaptura and
        ' habilitaBotonesPorEstado read them from there, not from these parameters.
        pTipoRolDocumento = ppTipoRolDocumento
        gTipoDocumento = pTipoDocumento
        ' The new instance is replaced by what ActualizaControlMensajes returns. The role checks
        ' compare against its RespuestaCorrecta, and the document id is encrypted with its
        ' CifradoDocumento.
        PAR_ControlMensajes = New clControlMensajes
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes

        Me.Text = "Aduana Mermas y Desperdicio"
        Try

            ' Clears every control before any state is applied, so values from an earlier document
            ' do not stay on screen.
            Call limpiarControles(Me)
            'obtiene o establese el estado del documento

            gEstadoDocumentoActual = penumEstadoDoc
            ' The same caller object is kept in two fields, gobjParent and pobjParent.
            gobjParent = pParent
            pobjParent = pParent
            ' identifica si es un documento nuevo
            If pObjDocumento = 0 Then
                'Inica la entidad del objeto para una nueva captura del docuemnto actual

                gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento
                ' A new document always starts in Nuevo, which replaces the penumEstadoDoc value
                ' assigned just above.
                gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Nuevo


                Call habilitarDeshabilitarCaptura()
                Call habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            Else
                'Carga la entidad del objeto del docuemnto actual

                Call obtenerDocumento(pObjDocumento)
                ' The type is read back from the entity once obtenerDocumento has run, so it
                ' replaces pTipoDocumento.
                gTipoDocumento = gobjEJBDocumento.tipodocumento

                Call habilitarDeshabilitarCaptura()
                ' Buttons are set after the capture rules, using the loaded state, role, type and
                ' entity.
                Call habilitaBotonesPorEstado(Me.gEstadoDocumentoActual, pTipoRolDocumento, Me.gTipoDocumento, Me.gobjEJBDocumento)
            End If


            'Ejecuta la accion inicial con la que se inicializa el documento
            Select Case penumAccionInicialDeDocumento

                ' The first action runs only after the document is loaded and the controls are
                ' configured, so it works on the prepared screen.
                Case mdlGenerales.enumAccionesDeDocumento.Aprobar
                    Call Aprobar()

                Case mdlGenerales.enumAccionesDeDocumento.Autoasignar
                    ' Empty company and user ids are passed here, whereas actualizacionDeDocumento
                    ' passes the logged-in user's ids.
                    Call Autoasignar("", "")

                Case mdlGenerales.enumAccionesDeDocumento.Copiar
                    Call Copiar()

                Case mdlGenerales.enumAccionesDeDocumento.Guardar
                    Call Guardar()

                Case mdlGenerales.enumAccionesDeDocumento.Imprimir
                    Call imprimirDocumento()

                Case mdlGenerales.enumAccionesDeDocumento.IncidenciasRegistrar
                    Call mostrarIncidencias(gobjEJBDocumento)

                Case mdlGenerales.enumAccionesDeDocumento.Nuevo
                    Call Nuevo()

                Case mdlGenerales.enumAccionesDeDocumento.Rechazar
                    Call Rechazar()

                Case mdlGenerales.enumAccionesDeDocumento.NULO
                    'No realiza ninguna accion on action

                Case mdlGenerales.enumAccionesDeDocumento.Ninguna
                    'No realiza ninguna accion on action

            End Select
        Catch ex As Exception
            ' Errors from loading or from the first action end up here and are reported with the
            ' document code. The form keeps whatever state it had reached.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)

        End Try

    End Sub


    ''' <summary>
    ''' Returns the service's answer converted from String to Boolean. If the call failed, the
    ''' answer stays empty, the conversion throws, and the outer Catch returns False.
    ''' </summary>
    Function actualizacionDeDocumento() As Boolean

        Dim a As Boolean = False
        Dim pValor As Integer
        Dim poCertificadoOri As String = ""
        Dim xRuta As String = ""


        Try
            ' When nobody holds the document yet, it is auto-assigned to the logged-in user. The
            ' user id is written only if Autoasignar reports success.
            If gobjEJBDocumento.nidAutoasignadoActual Is Nothing Then
                If Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) = True Then
                    gobjEJBDocumento.nidAutoasignadoActual = PAR_ValidaUsuario.nidusuario
                End If
            End If
            ' Only element 0 of documentoAduanaMultiple, and element 0 of its aduanaMultipleMerma,
            ' is written. Both must already exist on the loaded entity.
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumento = gobjEJBDocumento.nid
            gobjEJBDocumento.documentoAduanaMultiple(0).nidempresadestino = cmbRecintos.Value
            ' Dates are sent as text in year-month-day order with a 24-hour clock and seconds.
            gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.documentoAduanaMultiple(0).comentarios = txtComentariosSolicitante.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).referenciaAduana = txtReferenciaAduana.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).observacionessupervisor = txtobservacionessupervisor.Text
            ' The entry document id comes from txtNidDocEntrada, or 0 when none is selected.
            gobjEJBDocumento.documentoAduanaMultiple(0).niddocumentoEntrada = If(txtNidDocEntrada.Text = "", "0", txtNidDocEntrada.Text)
            gobjEJBDocumento.documentoAduanaMultiple(0).tipomovimiento = cmbTipoMovimiento.Value


            ' The waste record is filled from the address, quantity, percentage and customs fields
            ' on the screen.
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).nidempresa = cmbRecintos.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).calle = txtCalle.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad = txtCantidad.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).ciudad = txtCiudad.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).codigo_Postal = txtCP.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).colonia = txtColonia.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).descripcion = txtdescripcion.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).proceso_destruccion = txtProceso.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).empresa_Destino = txtRazonsocial.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).estado = txtEntidadFederativa.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).nidempresa = cmbRecintos.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Exterior = txtNoExterior.Value
            ' When the interior number box is empty, nothing is assigned, so any value already on
            ' the entity is kept.
            If txtNoInterior.TextLength <> 0 Then
                gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).numero_Interior = txtNoInterior.Text
            End If
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).porcentaje_del_total = txtPorcentaje.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).recinto = cmbRecintos.Text
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad_Declarada_En_BL = cantidadDeclarada.Value
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).pedimento = txtPedimento.Value

            ' The array is sized from the grid's row count. With 3 rows the upper bound is 2. With
            ' 0 rows the bound is -1, which gives an empty array, so removed vehicles are not sent
            ' again.
            Dim regVehiculos(UcVehiculos1.Cuantos - 1) As WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos
            gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos = regVehiculos
            ' Each grid row pValor becomes a new vehicle object holding its plate, make, model and
            ' heavy-load value.
            If UcVehiculos1.Cuantos > 0 Then
                For pValor = 0 To UcVehiculos1.Cuantos - 1
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(pValor) = New WSEDIV2ControlEJB.ClsAduanaMultipleVehiculos
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(pValor).placa_de_Vehiculo = UcVehiculos1.Placa(pValor)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(pValor).marca_de_Vehiculo = UcVehiculos1.Marca(pValor)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(pValor).modelo_de_Vehiculo = UcVehiculos1.Modelo(pValor)
                    gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleVehiculos(pValor).vehiculos_de_cargaPesada = UcVehiculos1.toneladas(pValor)
                Next pValor
            End If

            ' The request credentials carry the logged-in user's company and user ids.
            Dim pValidausuario As New WSEDIV2ControlEJB.ClsValidaUsuario
            Dim re As String = ""
            Dim pCifrado As New WSEDIV2ControlEJB.ClsCifrado
            Dim cadenaCifrado As String = ""


            Try

                pValidausuario.nidempresa = PAR_ValidaUsuario.nidempresa
                pValidausuario.nidusuario = PAR_ValidaUsuario.nidusuario

                If Not pValidausuario Is Nothing Then
                    Try
                        ' The document nid is turned into a string and encrypted with the
                        ' CifradoDocumento setting. The result goes with the request as pCifrado.
                        cadenaCifrado = gobjEJBDocumento.nid
                        pCifrado.PCifrado = Encriptado(MdlGeneralesEX.Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, cadenaCifrado)

                        ' The waste record is linked to its parent customs record's nid before
                        ' sending.
                        gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleMerma(0).nidaduanamultiple = gobjEJBDocumento.documentoAduanaMultiple(0).nid

                        ' "U" marks this call as an update of the first customs record.
                        re = WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(gobjEJBDocumento.documentoAduanaMultiple(0), "U", pValidausuario, pCifrado)

                        ' The attachment list is refreshed only when the service call did not
                        ' throw.
                        ArchivosActualizaLista()

                    Catch objetoException As Exception
                        ' On failure, re stays empty, and that makes the function return False.
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & "Código:clDocumento(2)")
                    End Try
                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbNewLine & "Código:clDocumento(2)")
                End If
            Catch ex As Exception
                MsgBox("Error en conversion de objetos" & vbNewLine & "Código:clDocumento(2)")
            End Try

            ' Whether the update succeeded or not, the capture rules are applied again and the
            ' document is reloaded from its nid, so the screen shows what the server holds.
            Call habilitarDeshabilitarCaptura()
            Call obtenerDocumento(gobjEJBDocumento.nid)

            a = re
        Catch ex As Exception
            a = False
        End Try

        Return a


    End Function

    ''' <summary>
    ''' Llena los datos enlazados a los controles de captura directa
    ''' </summary>
    Public Sub EnlazarControles()

        ' The RECINTOS table is cleared before ReadXml so rows are not added twice on repeat
        ' calls. The catalog file is read from the catalogos folder under the startup path.
        DS_Auxiliar1.RECINTOS.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\RECINTOS.xml")
        ' The binding source is reset and pointed at RECINTOS before the combo is bound, so
        ' cmbRecintos shows the rows just read.
        BindingSource1.ResetBindings(False)
        BindingSource1.DataMember = "RECINTOS"
        cmbRecintos.DataSource = BindingSource1
        cmbRecintos.DataBind()
    End Sub


    ''' <summary>
    ''' Decides editability from three things: the current state, whether the user has the
    ''' document's role, and whether the user's company owns the document. Fields that are always
    ''' fixed are locked at the end, whatever branch ran.
    ''' </summary>
    Protected Sub habilitarDeshabilitarCaptura() Implements IPantallaDeDocumento.habilitarDeshabilitarCaptura

        ' Starting point: the text boxes are writable and the patent field is disabled. The
        ' branches below then narrow this down.
        txtpatente.Enabled = False
        txtComentariosSolicitante.ReadOnly = False
        txtReferenciaAduana.ReadOnly = False
        txtobservacionessupervisor.ReadOnly = False
        txtProceso.ReadOnly = False
        txtdescripcion.ReadOnly = False

        ' Editing is possible only in these states, a new document's included, and only when the
        ' user holds the document role.
        If (gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Terminado_por_el_usuario_de_solicitud Or gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Capturado_por_la_aduana Or gEstadoDocumentoActual = enumEstadoDeDocumento.EnElaboracion) And tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then


            ' The owning company can edit everything except the customs reference and the
            ' supervisor observations. Those two stay disabled for the owner.
            If (gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa) Then
                'Habilita Proveedor
                habilitaDeshabilitaControles(Me, True)
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtReferenciaAduana")
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtobservacionessupervisor")
                UcVehiculos1.paraEditar()
                UcArchivos1.paraEditar()

                btnBuscarDocumento.Enabled = True
                ' Only movement type 2 allows searching for an entry document. Any other type
                ' clears the entry code and id, so actualizacionDeDocumento then sends 0 as the
                ' entry document.
                If cmbTipoMovimiento.Value = 2 Then
                    btnBuscarDocumento.Enabled = True
                    txtCodigoDocumentoEntrada.Enabled = True
                Else
                    btnBuscarDocumento.Enabled = False
                    txtCodigoDocumentoEntrada.Enabled = False
                    txtCodigoDocumentoEntrada.Text = ""
                    txtNidDocEntrada.Text = ""

                End If

            Else
                'visibilidad para el cliente
                txtComentariosSolicitante.Enabled = True
                txtComentariosSolicitante.ReadOnly = True
                ' Users from other companies can read but not edit these fields. Enabled is kept
                ' True so the text stays readable.
                txtReferenciaAduana.Enabled = True
                txtReferenciaAduana.ReadOnly = True
                txtobservacionessupervisor.Enabled = True
                txtobservacionessupervisor.ReadOnly = True
                txtProceso.Enabled = True
                txtProceso.ReadOnly = True
                txtdescripcion.Enabled = True
                txtdescripcion.ReadOnly = True

                ' A user with role 5 may still edit the supervisor observations. Here the role
                ' result is used directly as the condition, not compared with RespuestaCorrecta.
                If tieneElRolUsuario(5) Then
                    txtobservacionessupervisor.Enabled = True
                    txtobservacionessupervisor.ReadOnly = False
                End If

                ' A user with role 4 may still edit the customs reference.
                If tieneElRolUsuario(4) Then
                    txtReferenciaAduana.Enabled = True
                    txtReferenciaAduana.ReadOnly = False
                End If

                UcArchivos1.paraVisualizar()
                UcVehiculos1.paraVisualizar()
                ' The left and right toolbar buttons are turned off for users who do not own the
                ' document.
                BarraSuperior1.tlbarBtnIzq.Enabled = False
                BarraSuperior1.tlbarBtnDer.Enabled = False
            End If


        ElseIf (gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Prevalidado Or _
            gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Terminada_por_la_aduana Or _
            gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Aprobado_por_el_supervisor_de_solicitud Or _
            gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.visto_bueno_de_la_aduana Or _
            gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.En_captura_por_el_ejecutivo_de_cliente Or _
            gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Nuevo Or _
            gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Rechazada_por_el_sistema) Then
            ' In these states everyone sees attachments, vehicles and the free-text fields, all
            ' read-only.
            UcArchivos1.Enabled = True
            UcArchivos1.paraVisualizar()
            UcVehiculos1.paraVisualizar()
            txtComentariosSolicitante.Enabled = True
            txtComentariosSolicitante.ReadOnly = True
            txtReferenciaAduana.Enabled = True
            txtReferenciaAduana.ReadOnly = True
            txtobservacionessupervisor.Enabled = True
            txtobservacionessupervisor.ReadOnly = True
            txtdescripcion.Enabled = True
            txtdescripcion.ReadOnly = True
            txtProceso.Enabled = True
            txtProceso.ReadOnly = True


        ElseIf (gEstadoDocumentoActual = DocumentosEX.Documento.enumEstadoDeDocumento.Prevalidado And tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta)) Then


            ' Shows attachments and vehicles read-only.
            UcArchivos1.paraVisualizar()
            UcVehiculos1.paraVisualizar()

        End If

        ' In every state the code, issuer, status and creation date are locked. So are the patent,
        ' percentage and movement type.
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False

        txtpatente.Enabled = False
        txtPorcentaje.Enabled = False
        cmbTipoMovimiento.Enabled = False
        ' The entry-document code box and its search button always end hidden, whatever the
        ' branches above set.
        txtCodigoDocumentoEntrada.Visible = False
        btnBuscarDocumento.Visible = False

    End Sub

End Class
