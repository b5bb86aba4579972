' Runs the form's advanced document search and builds document objects from its results.
' ejecutarConsulta turns the filter controls into a ClsDocumentoConsultaFiltro and queries only
' when at least one narrowing filter is set. It calls ObtieneDocumentos, decrypts each returned
' field with DesEncriptado, adds a row to dsEdC.EJBDocumentos and stores a clDocumento in
' glstDocumentos. castClassToclDocumento builds a clDocumento from a service record and
' obtenerDocumentoSeleccionado builds one from the active grid row. Both apply the same state-2
' adjustment, which uses validaTipoDocumentos and the signed-in user's PAR_DatosUsuario;
' double-clicking a row hands off to mostrarDocumento.
Imports System.Array
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win

Partial Public Class documentoConsultasAvanzadas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the advanced search. It builds the filter, calls the service, decrypts each record into
    ''' the EJBDocumentos table, fills glstDocumentos and binds the grid. Any exception raised
    ''' inside the Try is caught and reported in the status bar and a message box.
    ''' </summary>
    Public Sub ejecutarConsulta()
        Dim lclsFiltro As New WSEDIV2ControlEJB.ClsDocumentoConsultaFiltro
        Dim ldocumentos() As WSEDIV2ControlEJB.ClsDocumentoConsulta = Nothing
        Dim lvalida As WSEDIV2ControlEJB.ClsValidaUsuario() = Nothing
        Dim li As Integer = 0
        Dim varchivo As String = ""
        Dim lcontador As Integer = 0
        Dim lflagFiltro As Boolean = False
        Dim var As String = ""
        Dim Eta, Buque, Articulo, Contenedores, Folios_Deposito, Nombre_Buque, Nid_Especifico, Folio_Entrada, Viaje, nid_Autoasignado, descripcion, asunto, nombre_Autoaignado, nombre_Cliente, rfc_Cliente As String

        statusbar.Text = "Consultando..."

        ' Every filter field starts blank, with administrador "0" and evento "C", so any control
        ' the user leaves empty does not constrain the service on that field.
        lclsFiltro.administrador = "0"
        lclsFiltro.buque = ""
        lclsFiltro.codigo = ""
        lclsFiltro.creacionInicio = ""
        lclsFiltro.creacionFin = ""
        lclsFiltro.empresaEmisora = ""
        lclsFiltro.empresaConsulta = ""
        lclsFiltro.estado = ""
        lclsFiltro.etaFin = ""
        lclsFiltro.etaInicio = ""
        lclsFiltro.evento = "C"
        lclsFiltro.filtroAvanzado = "0"
        lclsFiltro.folioEntradaFin = ""
        lclsFiltro.folioEntradaInicio = ""
        lclsFiltro.nombreBuque = ""
        lclsFiltro.tipoDocumento = ""
        lclsFiltro.viaje = ""
        lclsFiltro.rfcCliente_solicitud = ""
        lclsFiltro.foliosDeposito_solicitud = ""
        lclsFiltro.contendores_solicitud = ""
        lclsFiltro.tipomovimiento = ""

        Try
            lblContador.Text = ""
            ' The user's own company is the default company for the query; a company picked in
            ' txtEmpresa replaces it further down.
            lclsFiltro.empresaConsulta = PAR_DatosUsuario.nidempresa

            ' The date filter applies only when both pickers have text and at least one is not
            ' "(none)"; a reversed range shows a message and leaves before any query is made.
            If dtpFechaDeInicio.Text <> "" And dtpFechaDeTermino.Text <> "" AndAlso (dtpFechaDeInicio.Text <> "(none)" Or dtpFechaDeTermino.Text <> "(none)") Then
                If dtpFechaDeInicio.Value > dtpFechaDeTermino.Value Then
                    MsgBox("Verifique el rango de fechas, la fecha final debe ser mayor que la inicial")
                    Exit Sub
                End If
                lclsFiltro.creacionInicio = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
                ' The end bound is moved one day past the picked end value, so documents created
                ' during the end day fall inside the range; if both pickers hold the same midnight
                ' value, the window covers that whole day.
                lclsFiltro.creacionFin = Format(CDate(dtpFechaDeTermino.Value).AddDays(+1), "yyyy-MM-dd HH:mm:ss")
                lflagFiltro = True
            End If


            ' The entry option asks for event "R". The exit option keeps "C" and also limits the
            ' emitter to the user's company. With neither checked, "C" stays without an emitter
            ' limit.
            If rbtnOpcionEnt.Checked = True Then
                lclsFiltro.evento = "R"
            ElseIf rbtnOpcionSal.Checked = True Then
                lclsFiltro.evento = "C"
                lclsFiltro.empresaEmisora = PAR_DatosUsuario.nidempresa

            End If
            If txtCodigo.Text <> "" Then
                lclsFiltro.codigo = txtCodigo.Text
                lflagFiltro = True

            End If

            ' The Tag carries the company id and overrides both company fields, including the
            ' emitter set by the exit option; it does not set lflagFiltro, so a company alone
            ' cannot start a query.
            If txtEmpresa.Tag <> "" And txtEmpresa.Tag <> Nothing Then
                lclsFiltro.empresaEmisora = txtEmpresa.Tag
                lclsFiltro.empresaConsulta = txtEmpresa.Tag
            End If

            If cmbEstadoDocumento.Value <> "" Then
                lclsFiltro.estado = cmbEstadoDocumento.Value.ToString
                lflagFiltro = True
            End If

            ' A type value of "99" is treated the same as no type selected and adds no filter.
            If cmbTipoDeDocumento.Value <> "" AndAlso cmbTipoDeDocumento.Value <> "99" Then
                lclsFiltro.tipoDocumento = cmbTipoDeDocumento.Value.ToString
                lflagFiltro = True
            End If

            ' Viewing as administrator and the advanced flag never count as narrowing filters, so
            ' they cannot start a query by themselves.
            If chkVerComoAdministrador.Checked = True Then
                lclsFiltro.administrador = "1"
            End If
            lclsFiltro.filtroAvanzado = "1"

            ' Vessel name and vessel id are exclusive; because the id is checked second, a filled
            ' id clears any name set here.
            If txtNombre_Buque.Text <> "" Then
                lclsFiltro.buque = ""
                lclsFiltro.nombreBuque = txtNombre_Buque.Text
                lflagFiltro = True
            End If


            If txtIdBuque.Text <> "" Then
                lclsFiltro.buque = txtIdBuque.Text
                lclsFiltro.nombreBuque = ""
                lflagFiltro = True
            End If
            If txtViaje.Text <> "" Then
                lclsFiltro.viaje = txtViaje.Text
                lflagFiltro = True

            End If
            ' The folio range is used only when both ends are filled; a single end on its own is
            ' ignored and does not count as a filter.
            If txtFolioSolicitudInicio.Text <> "" And txtFolioSolicitudFin.Text <> "" Then
                lclsFiltro.folioEntradaFin = txtFolioSolicitudFin.Text
                lclsFiltro.folioEntradaInicio = txtFolioSolicitudInicio.Text
                lflagFiltro = True
            End If

            ' lflagFiltro becomes true only from the date range, code, state, document type,
            ' vessel name or id, voyage or folio range; otherwise no call is made.
            If lflagFiltro = True Then
                ' The loop body runs once. A service exception is turned into Nothing, so a failed
                ' call ends as "no documents" instead of reaching the outer error handler.
                For li = 1 To 1
                    Try
                        ldocumentos = WS_WSEDIV2ControlEJB.ObtieneDocumentos(lclsFiltro, PAR_ClsValidaUsuario, "")
                    Catch ex As Exception
                        ldocumentos = Nothing
                    End Try
                    If Not ldocumentos Is Nothing Then
                        Exit For
                    End If
                Next
                ' The table is cleared before results are checked, so earlier results disappear
                ' even when this query returns nothing.
                dsEdC.EJBDocumentos.Clear()
                If ldocumentos Is Nothing = False Then
                    ' lcontador is the last index. For example, 5 documents give lcontador 4, a
                    ' progress maximum of 4 and glstDocumentos indices 0 to 4, one slot per
                    ' returned record.
                    lcontador = ldocumentos.Length - 1
                    pbarProgreso.Maximum = lcontador
                    pbarProgreso.Value = 0
                    pbarProgreso.Step = 1
                    ReDim glstDocumentos(lcontador)
                    lblContador.Text = "Documentos: " & ldocumentos.Length.ToString
                    For li = 0 To ldocumentos.Length - 1
                        ' Records whose nid is Nothing are skipped entirely: no table row, no
                        ' progress step, and their glstDocumentos slot stays Nothing.
                        If ldocumentos(li).nid IsNot Nothing Then
                            ' Optional fields that are null or empty become "" without calling
                            ' DesEncriptado; the same pattern repeats for the fields below.
                            If ldocumentos(li).asunto Is Nothing OrElse ldocumentos(li).asunto.ToString.Length = 0 Then
                                asunto = ""
                            Else
                                asunto = DesEncriptado(ldocumentos(li).asunto, "")
                            End If
                            If ldocumentos(li).buque Is Nothing OrElse ldocumentos(li).buque.ToString.Length = 0 Then
                                Buque = ""
                            Else
                                Buque = DesEncriptado(ldocumentos(li).buque, "")
                            End If

                            If ldocumentos(li).descripcion Is Nothing OrElse ldocumentos(li).descripcion.ToString.Length = 0 Then
                                descripcion = ""
                            Else
                                descripcion = DesEncriptado(ldocumentos(li).descripcion, "")
                            End If
                            ' Eta holds the decrypted text, while var holds what goes into the
                            ' grid row.
                            If ldocumentos(li).eta Is Nothing OrElse ldocumentos(li).eta.ToString.Length = 0 Then
                                Eta = ""
                                var = ""
                            Else
                                Eta = DesEncriptado(ldocumentos(li).eta, "")
                                var = ""
                                If ldocumentos(li).eta <> "" Then
                                    ' Date.Parse uses the current culture, and the result is
                                    ' assigned back to the string var. NoCurrentDateDefault means
                                    ' a time-only value takes the minimum DateTime date instead of
                                    ' today's.
                                    var = Date.Parse(Eta, System.Globalization.CultureInfo.CurrentCulture, System.Globalization.DateTimeStyles.NoCurrentDateDefault)
                                End If
                            End If

                            If ldocumentos(li).folio_Entrada Is Nothing OrElse ldocumentos(li).folio_Entrada.ToString.Length = 0 Then
                                Folio_Entrada = ""
                            Else
                                Folio_Entrada = DesEncriptado(ldocumentos(li).folio_Entrada, "")
                            End If


                            If ldocumentos(li).vid Is Nothing OrElse ldocumentos(li).vid.ToString.Length = 0 Then
                                Viaje = ""
                            Else
                                Viaje = DesEncriptado(ldocumentos(li).vid, "")
                            End If

                            If ldocumentos(li).nid_Especifico Is Nothing OrElse ldocumentos(li).nid_Especifico.ToString.Length = 0 Then
                                Nid_Especifico = ""
                            Else
                                Nid_Especifico = DesEncriptado(ldocumentos(li).nid_Especifico, "")
                            End If

                            If ldocumentos(li).nid_Autoasignado Is Nothing OrElse ldocumentos(li).nid_Autoasignado.ToString.Length = 0 Then
                                nid_Autoasignado = ""
                            Else
                                nid_Autoasignado = DesEncriptado(ldocumentos(li).nid_Autoasignado, "")
                            End If

                            If ldocumentos(li).nombre_Autoasignado Is Nothing OrElse ldocumentos(li).nombre_Autoasignado.ToString.Length = 0 Then
                                nombre_Autoaignado = ""
                            Else
                                nombre_Autoaignado = DesEncriptado(ldocumentos(li).nombre_Autoasignado, "")
                            End If

                            If ldocumentos(li).nombre_Buque Is Nothing OrElse ldocumentos(li).nombre_Buque.ToString.Length = 0 Then
                                Nombre_Buque = ""
                            Else
                                Nombre_Buque = DesEncriptado(ldocumentos(li).nombre_Buque, "")
                            End If
                            ' These five fields are checked only for Nothing, so an empty string
                            ' is still passed to DesEncriptado.
                            If ldocumentos(li).folios_Deposito Is Nothing Then
                                Folios_Deposito = ""
                            Else
                                Folios_Deposito = DesEncriptado(ldocumentos(li).folios_Deposito, "")
                            End If
                            If ldocumentos(li).contenedores Is Nothing Then
                                Contenedores = ""
                            Else
                                Contenedores = DesEncriptado(ldocumentos(li).contenedores, "")
                            End If
                            If ldocumentos(li).articulo Is Nothing Then
                                Articulo = ""
                            Else

                                Articulo = DesEncriptado(ldocumentos(li).articulo, "")
                            End If

                            If ldocumentos(li).rfc_Cliente Is Nothing Then
                                rfc_Cliente = ""
                            Else
                                rfc_Cliente = DesEncriptado(ldocumentos(li).rfc_Cliente, "")
                            End If

                            If ldocumentos(li).nombre_Cliente Is Nothing Then
                                nombre_Cliente = ""
                            Else
                                nombre_Cliente = DesEncriptado(ldocumentos(li).nombre_Cliente, "")
                            End If

                            If ldocumentos(li).folio_Entrada IsNot Nothing Then
                                If ldocumentos(li).folio_Entrada.Length = 0 Then
                                    Folio_Entrada = ""
                                Else
                                    Folio_Entrada = DesEncriptado(ldocumentos(li).folio_Entrada, "")
                                End If

                            End If
                            ' The arguments must follow the column order of the generated
                            ' AddEJBDocumentosRow. The state column is composed as "state por
                            ' company Rol role". usuario and password are copied as received,
                            ' without DesEncriptado.
                            dsEdC.EJBDocumentos.AddEJBDocumentosRow(DesEncriptado(ldocumentos(li).secuencia, ""), Buque, Nombre_Buque, var, Viaje, Folio_Entrada, asunto, DesEncriptado(ldocumentos(li).codigo, ""), descripcion, DesEncriptado(ldocumentos(li).fecha_Creacion, ""), DesEncriptado(ldocumentos(li).nid, ""), DesEncriptado(ldocumentos(li).nidempresa, ""), DesEncriptado(ldocumentos(li).nidusuario, ""), DesEncriptado(ldocumentos(li).tipodocumento, ""), DesEncriptado(ldocumentos(li).nombre_Tipo_Documento, ""), DesEncriptado(ldocumentos(li).nombre_Empresa, ""), DesEncriptado(ldocumentos(li).nombre_Usuario, ""), ldocumentos(li).usuario, ldocumentos(li).password, DesEncriptado(ldocumentos(li).nid_Estado_Proceso, ""), _
                                                                            DesEncriptado(ldocumentos(li).nombre_Estado_Doc, "") & " por " & DesEncriptado(ldocumentos(li).nombre_Empresa_Estado, "") & " Rol " & DesEncriptado(ldocumentos(li).nombre_Rolflujo, ""), DesEncriptado(ldocumentos(li).nid_Empresa_Flujo, ""), DesEncriptado(ldocumentos(li).nombre_Empresa_Estado, ""), nid_Autoasignado, nombre_Autoaignado, DesEncriptado(ldocumentos(li).nid_Rolflujo, ""), DesEncriptado(ldocumentos(li).nombre_Rolflujo, ""), Nid_Especifico, DesEncriptado(ldocumentos(li).aduanaTipoMovimiento, ""))
                            ' The slot index is the service index li, not the table row index, so
                            ' the two differ once any record has been skipped.
                            glstDocumentos(li) = castClassToclDocumento(ldocumentos(li))
                            pbarProgreso.PerformStep()
                        End If
                    Next
                    ' Accepting changes leaves the new rows in the Unchanged state, so the grid
                    ' does not treat them as pending edits.
                    dsEdC.EJBDocumentos.AcceptChanges()
                    ' The per-document list is kept only when a document type filter was used;
                    ' without one, glstDocumentos becomes Nothing after it was filled.
                    If lclsFiltro.tipoDocumento = "" Then
                        glstDocumentos = Nothing
                    End If
                    ' configurarGrid runs only after the table is filled, and only when the
                    ' service returned an array.
                    configurarGrid()
                Else
                    statusbar.Text = "No existen documentos bajo este criterio"
                End If
                dsEdC.AcceptChanges()
                ' The binding is reassigned on every successful query, including an empty one, so
                ' the grid shows the cleared table.
                EJBDocumentosBindingSource.DataSource = dsEdC.EJBDocumentos
            Else
                MessageBox.Show("Debe colocar los filtros, verifique!")
            End If
        Catch ex As Exception
            ' Exceptions outside the inner service Try end up here, such as failures in the date
            ' conversions, DesEncriptado or the table insert.
            statusbar.Text = "Error al consultar documentos"
            MessageBox.Show("Error al consultar documentos: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The parameter is Object, so every member access is late-bound and resolved by name at run
    ''' time. Any failure, including a missing member, makes the function return Nothing instead of
    ''' a partly filled document.
    ''' </summary>
    Private Function castClassToclDocumento(ByVal pobjClase As Object) As clDocumento
        Dim lclsDocumento As New clDocumento

        Try

            lclsDocumento.codigo = DesEncriptado(pobjClase.codigo, "")
            ' estadodoc and nidestado_proceso both come from the same process-state field; only
            ' nidestado_proceso is changed by the adjustment below.
            lclsDocumento.estadodoc = DesEncriptado(pobjClase.nid_estado_proceso, "")
            lclsDocumento.fechacreacion = DesEncriptado(pobjClase.fecha_creacion, "")
            lclsDocumento.nid = DesEncriptado(pobjClase.nid, "")
            lclsDocumento.nombre_autoasignado = DesEncriptado(pobjClase.nombre_Autoasignado, "")
            lclsDocumento.nidautoasignado = DesEncriptado(pobjClase.nid_autoasignado, "")
            lclsDocumento.nidempresa = DesEncriptado(pobjClase.nidempresa, "")
            lclsDocumento.nidempresa_proceso = DesEncriptado(pobjClase.nid_empresa_flujo, "")
            lclsDocumento.nidestado_proceso = DesEncriptado(pobjClase.nid_estado_proceso, "")
            lclsDocumento.nidusuario = DesEncriptado(pobjClase.nidusuario, "")
            lclsDocumento.nombre_empresa = DesEncriptado(pobjClase.nombre_empresa, "")
            lclsDocumento.nombre_empresa_estado = DesEncriptado(pobjClase.nombre_empresa_estado, "")
            lclsDocumento.nombre_estadodoc = DesEncriptado(pobjClase.nombre_estado_doc, "")
            lclsDocumento.nombre_tipodocumento = DesEncriptado(pobjClase.nombre_tipo_documento, "")
            lclsDocumento.nombre_usuario = DesEncriptado(pobjClase.nombre_usuario, "")

            lclsDocumento.tipodocumento = DesEncriptado(pobjClase.tipodocumento, "")

            'Cambio de estados cuando el estatus de la linea esta pendiente por validareo
            Dim lstbuEmpresa As String = pobjClase.nid_empresa_flujo
            ' estadodoc is a string compared with the number 2, so it is converted at run time; a
            ' non-numeric value throws and the Catch returns Nothing.
            If lclsDocumento.estadodoc = 2 Then
                ' In state 2, when the flow belongs to the user's company, the document is
                ' reassigned to the current company and user unless its type is excluded by
                ' validaTipoDocumentos. Its process state becomes 104 when nobody is
                ' self-assigned.
                If lstbuEmpresa = PAR_DatosUsuario.nidempresa Then
                    If validaTipoDocumentos(lclsDocumento) Then
                        lclsDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                        lclsDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                    End If

                    If lclsDocumento.nidautoasignado = "" Then
                        lclsDocumento.nidestado_proceso = 104
                    End If


                ElseIf lstbuEmpresa <> PAR_DatosUsuario.nidempresa Then
                    ' When the flow belongs to another company, the process state becomes 102 and
                    ' the state name is replaced, while estadodoc keeps the original value 2.
                    lclsDocumento.nidestado_proceso = 102
                    lclsDocumento.nombre_estadodoc = "En proceso siguiente"
                End If
            End If


        Catch ex As Exception
            lclsDocumento = Nothing
        End Try
        Return lclsDocumento
    End Function

    ''' <summary>
    ''' Returns True for every type code except the ten listed here; for example "7" gives False and
    ''' "8" gives True. The comparison is on the string code, so an empty code also gives True.
    ''' </summary>
    Private Function validaTipoDocumentos(ByVal pobjDocumento As clDocumento) As Boolean
        Dim lsblResp As Boolean
        Try
            If pobjDocumento.tipodocumento <> "7" And
                pobjDocumento.tipodocumento <> "11" And
                pobjDocumento.tipodocumento <> "14" And
                pobjDocumento.tipodocumento <> "15" And
                pobjDocumento.tipodocumento <> "18" And
                pobjDocumento.tipodocumento <> "12" And
                pobjDocumento.tipodocumento <> "9" And
                pobjDocumento.tipodocumento <> "17" And
                pobjDocumento.tipodocumento <> "16" And
                pobjDocumento.tipodocumento <> "13" Then
                lsblResp = True
            Else
                lsblResp = False
            End If
        Catch ex As Exception
            ' On an exception a message is shown and the default False is returned, which callers
            ' treat as an excluded type.
            MessageBox.Show("ERROR FUNCION validaTipoDocumentos - " & Me.Text)
        End Try
        Return lsblResp
    End Function


    ''' <summary>
    ''' Builds the document from the active grid row by column key. Unlike castClassToclDocumento it
    ''' also fills the role fields, and the values are already the decrypted ones stored in the
    ''' table.
    ''' </summary>
    Private Function obtenerDocumentoSeleccionado() As clDocumento
        Dim lclsDocumento As New clDocumento

        Try

            ' With no active row, ActiveRow is Nothing and the first access throws; the Catch then
            ' returns Nothing, so callers must handle a Nothing result.
            lclsDocumento.codigo = gridConsulta.ActiveRow.Cells("Codigo").Value.ToString
            ' Values assigned without ToString keep the cell's type, so a DBNull in those cells
            ' raises an exception and leads to Nothing being returned.
            lclsDocumento.estadodoc = gridConsulta.ActiveRow.Cells("Nid_Estado_Proceso").Value
            lclsDocumento.fechacreacion = gridConsulta.ActiveRow.Cells("Fecha_Creacion").Value
            lclsDocumento.nid = gridConsulta.ActiveRow.Cells("NID").Value
            lclsDocumento.nombre_autoasignado = gridConsulta.ActiveRow.Cells("NOMBRE_AUTOASIGNADO").Value.ToString
            lclsDocumento.nidautoasignado = gridConsulta.ActiveRow.Cells("NID_AUTOASIGNADO").Value.ToString
            lclsDocumento.nidempresa = gridConsulta.ActiveRow.Cells("NID_EMPRESA").Value
            lclsDocumento.nidempresa_proceso = gridConsulta.ActiveRow.Cells("NID_EMPRESA_FLUJO").Value
            lclsDocumento.nidestado_proceso = gridConsulta.ActiveRow.Cells("NID_ESTADO_PROCESO").Value
            lclsDocumento.nidusuario = gridConsulta.ActiveRow.Cells("NID_USUARIO").Value
            lclsDocumento.nombre_empresa = gridConsulta.ActiveRow.Cells("NOMBRE_EMPRESA").Value.ToString
            lclsDocumento.nombre_empresa_estado = gridConsulta.ActiveRow.Cells("NOMBRE_EMPRESA_ESTADO").Value.ToString
            lclsDocumento.nombre_estadodoc = gridConsulta.ActiveRow.Cells("NOMBRE_ESTADO_DOC").Value.ToString
            lclsDocumento.nombre_tipodocumento = gridConsulta.ActiveRow.Cells("NOMBRE_TIPO_DOCUMENTO").Value.ToString
            lclsDocumento.nombre_usuario = gridConsulta.ActiveRow.Cells("NOMBRE_USUARIO").Value.ToString
            lclsDocumento.nidrolusuario = gridConsulta.ActiveRow.Cells("NID_ROLFLUJO").Value.ToString
            lclsDocumento.nombre_rol_usuario = gridConsulta.ActiveRow.Cells("NOMBRE_ROLFLUJO").Value.ToString
            lclsDocumento.tipodocumento = gridConsulta.ActiveRow.Cells("TIPODOCUMENTO").Value.ToString


            'Cambio de estados cuando el estatus de la linea esta pendiente por validareo
            Dim lstbuEmpresa As String = gridConsulta.ActiveRow.Cells("NID_EMPRESA_FLUJO").Value.ToString
            ' The state-2 rules are the same as in castClassToclDocumento, so a change to one
            ' should be mirrored in the other to keep grid selections and glstDocumentos
            ' consistent.
            If lclsDocumento.estadodoc = 2 Then
                If lstbuEmpresa = PAR_DatosUsuario.nidempresa Then
                    If validaTipoDocumentos(lclsDocumento) Then
                        lclsDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                        lclsDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                    End If
                    If lclsDocumento.nidautoasignado = "" Then
                        lclsDocumento.nidestado_proceso = 104
                    End If
                ElseIf lstbuEmpresa <> PAR_DatosUsuario.nidempresa Then
                    lclsDocumento.nidestado_proceso = 102
                    lclsDocumento.nombre_estadodoc = "En proceso siguiente"
                End If
            End If


        Catch ex As Exception
            lclsDocumento = Nothing
        End Try
        Return lclsDocumento
    End Function

    Private Sub gridConsulta_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridConsulta.DoubleClickRow
        ' A double-click passes SinAccion, so the document is opened without requesting any action
        ' on it.
        mostrarDocumento(mdlGenerales.enumAccionesDeDocumento.SinAccion)
    End Sub

End Class
