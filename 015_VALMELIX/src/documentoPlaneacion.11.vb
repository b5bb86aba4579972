' Handles the toolbar and grid buttons of the planning document form. Reject and self-assign both
' act on the shared gobjDocumento, then refresh the form state and button availability. The lookup
' routines take a catalog selection and add it as a row to an export or import table of DS_Aux,
' chosen by the maneuver type string. The delete handlers remove the active grid row, lower the
' matching tonnage total, and pass the removed row's company id on to
' EliminaAutomaticaDeManiobristas. The add-cargo buttons open a modal PlaneacionMercancias window,
' configured by cargo kind and direction, through the shared gobjGenerico field.
Imports VALMELIX.mdlGenerales

Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    Private Sub tlbarBtnRechazar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnRechazar.Click
        Rechazar()
    End Sub
    ''' <summary>
    ''' Checks run in order, and the first failure shows its message and stops: already rejected,
    ''' then the assignment check, then an empty reason. The wait cursor is set first and reset at
    ''' the end on every path, because no branch exits early.
    ''' </summary>
    Private Sub Rechazar()
        Dim pstrMotivo As String = ""
        Me.Cursor = Cursors.WaitCursor
        If gEstadoDocumentoActual <> enumEstadoDeDocumento.Rechazado Then
            ' False is passed here, while Autoasignar passes True, so the same check runs in its
            ' non-assigning mode before a rejection.
            If validaAutoAsignacion(False) Then
                ' An empty string means the user gave no reason, and the rejection is not
                ' attempted.
                pstrMotivo = obtenerMotivoRechazo(Me, gobjDocumento)
                If pstrMotivo <> "" Then
                    If rechazarDocumento(pstrMotivo) Then
                        MsgBox(gobjDocumento.mensajes)
                        ' The form state is taken from the document object, not set to Rechazado
                        ' directly, so it matches whatever state the rejection left behind.
                        gEstadoDocumentoActual = gobjDocumento.estadodoc
                        txtEstado.Text = "Rechazado"
                        ' Marks the form as changed so that other code reading this flag knows the
                        ' document was modified.
                        gblnHuboCambios = True
                    Else
                        MsgBox("Error al rechazar el documento " & gobjDocumento.mensajes)
                    End If
                    ' The buttons are refreshed after both success and failure, so they always
                    ' match gEstadoDocumentoActual after an attempt.
                    mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, _
                                                          pTipoRolDocumento, _
                                                          7, gobjDocumento)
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

    ''' <summary>
    ''' Wraps gobjDocumento.rechazar and returns its result. Any details for the user are read
    ''' afterwards from gobjDocumento.mensajes by Rechazar.
    ''' </summary>
    Private Function rechazarDocumento(ByVal pstrMotivo As String) As Boolean
        Dim blnregreso As Boolean = False
        Dim pstrMotivoRechazo As String = ""
        blnregreso = gobjDocumento.rechazar(pstrMotivo)
        Return blnregreso
    End Function

    Private Sub tlbarBtnIncidencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIncidencias.Click
        mostrarIncidencias(gobjDocumento)
    End Sub

    Private Sub tlbarBtnAutoasignar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAutoasignar.Click
        Autoasignar()
    End Sub
    ''' <summary>
    ''' The document's messages are shown whenever the assignment check passes, including when no
    ''' assignment was made, so the user still sees the document's reply.
    ''' </summary>
    Private Sub Autoasignar()
        Me.Cursor = Cursors.WaitCursor
        If validaAutoAsignacion(True) Then
            If autoasignarDocumento() Then
                ' When the document reports state 2 after assigning, the form moves to
                ' PendienteDeAprobacionNoModificable. Any other state leaves
                ' gEstadoDocumentoActual unchanged.
                If gobjDocumento.estadodoc = 2 Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable
                End If
                mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, _
                                                      pTipoRolDocumento, _
                                                      7, gobjDocumento)
                gblnHuboCambios = True
            End If
            MsgBox(gobjDocumento.mensajes)
        Else
            MsgBox("El documento esta siendo operado por otro usuario")
            ' The buttons are refreshed here too, so they reflect the current state even when
            ' another user holds the document.
            mdlGenerales.habilitaBotonesPorEstado(Me, gEstadoDocumentoActual, _
                                                  pTipoRolDocumento, _
                                                  7, gobjDocumento)
        End If
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Calls autoasignar only when nidautoasignado is empty. If an id is already set, the method
    ''' returns False without calling the document.
    ''' </summary>
    Private Function autoasignarDocumento() As Boolean
        Dim blnregreso As Boolean = False
        If gobjDocumento.nidautoasignado = "" Then
            blnregreso = gobjDocumento.autoasignar("", "")
        End If

        Return blnregreso
    End Function
#Region "BusquedasCatalogo"
    ''' <summary>
    ''' A Nothing result from the catalog search does nothing at all. An empty collection shows the
    ''' validation error. The Collection is 1-based, so Item(1) and Item(2) are the first two
    ''' returned values, stored as the new row's two columns.
    ''' </summary>
    Private Sub buscarManiobristas(ByVal pTipoManiobra As String)
        Dim res As New Collection

        res = busquedaEnCatalogo("EMP_MANIOBRISTAS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not res Is Nothing Then
            If res.Count > 0 Then
                ' A maneuver type that matches neither the export nor the import constant adds no
                ' row and shows no message.
                If pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionExportacion) Then
                    DS_Aux.MANIOBRISTASEXPO.AddMANIOBRISTASEXPORow(res.Item(1), res.Item(2))
                    ' AcceptChanges marks the new row as unchanged, so the table holds no pending
                    ' additions afterwards.
                    DS_Aux.MANIOBRISTASEXPO.AcceptChanges()
                    ' The binding source is pointed at DS_Aux and the table again on every add.
                    ' Repeating this is harmless.
                    MANIOBRISTASEXPOBindingSource.DataSource = DS_Aux
                    MANIOBRISTASEXPOBindingSource.DataMember = "MANIOBRISTASEXPO"
                ElseIf pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionImportacion) Then
                    DS_Aux.MANIOBRISTASIMPO.AddMANIOBRISTASIMPORow(res.Item(1), res.Item(2))
                    DS_Aux.MANIOBRISTASIMPO.AcceptChanges()
                    MANIOBRISTASIMPOBindingSource.DataSource = DS_Aux
                    MANIOBRISTASIMPOBindingSource.DataMember = "MANIOBRISTASIMPO"
                End If
            Else
                MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns the company id that the web service gives for the patent, or RespuestaInCorrecta
    ''' when the service returns that value or throws. Exceptions are caught here and never reach
    ''' the caller.
    ''' </summary>
    Private Function validaPatente(ByVal pPatente As String) As String
        Dim pstrEmpresa As String = PAR_ControlMensajes.RespuestaInCorrecta
        Dim pstrRespuesta As String = ""
        Try
            pstrEmpresa = Mod_valmelix.WS_WSEDIV2ControlEJB.ValidaEmpresaPorPatente(pPatente)

            If pstrEmpresa <> PAR_ControlMensajes.RespuestaInCorrecta Then
                pstrRespuesta = pstrEmpresa
            Else
                pstrRespuesta = PAR_ControlMensajes.RespuestaInCorrecta
            End If
        Catch ex As Exception
            pstrRespuesta = PAR_ControlMensajes.RespuestaInCorrecta
        End Try

        Return pstrRespuesta
    End Function

    ''' <summary>
    ''' The third returned value (the patent) is checked through validaPatente. The stored row takes
    ''' the company id from the service plus the catalog's second value, not the catalog's first
    ''' value.
    ''' </summary>
    Private Sub buscarAgenteAduanal(ByVal pTipoManiobra As String)
        Dim res As New Collection
        Dim IdEmpresa As String = "0"

        res = busquedaEnCatalogo("AGENTE_ADUANAL", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not res Is Nothing Then
            If res.Count > 0 Then
                IdEmpresa = validaPatente(res.Item(3))
                If IdEmpresa <> PAR_ControlMensajes.RespuestaInCorrecta Then
                    If pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionExportacion) Then
                        DS_Aux.AGADUANALEXPO.AddAGADUANALEXPORow(IdEmpresa, res.Item(2))
                        DS_Aux.AGADUANALEXPO.AcceptChanges()
                        AGADUANALEXPOBindingSource.DataSource = DS_Aux
                        AGADUANALEXPOBindingSource.DataMember = "AGADUANALEXPO"
                    ElseIf pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionImportacion) Then
                        DS_Aux.AGADUANALIMPO.AddAGADUANALIMPORow(IdEmpresa, res.Item(2))
                        DS_Aux.AGADUANALIMPO.AcceptChanges()
                        AGADUANALIMPOBindingSource.DataSource = DS_Aux
                        AGADUANALIMPOBindingSource.DataMember = "AGADUANALIMPO"
                    End If
                Else
                    ' Shown when the patent maps to no registered company; no row is added in that
                    ' case.
                    MessageBox.Show("El agente Aduanal no se ha Registrado para uso de VALMELIX," & vbCrLf & "debe comunicarse a la LORVOTIX para su registro", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as buscarManiobristas, storing Item(1) and Item(2). This routine has no Try of its
    ''' own, and its caller does not wrap it either.
    ''' </summary>
    Private Sub buscarNavieras(ByVal pTipoManiobra As String)
        Dim res As New Collection

        res = busquedaEnCatalogo("NAVIERAS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not res Is Nothing Then
            If res.Count > 0 Then
                If pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionExportacion) Then
                    DS_Aux.NAVIERAEXPO.AddNAVIERAEXPORow(res.Item(1), res.Item(2))
                    DS_Aux.NAVIERAEXPO.AcceptChanges()
                    NAVIERAEXPOBindingSource.DataSource = DS_Aux
                    NAVIERAEXPOBindingSource.DataMember = "NAVIERAEXPO"

                ElseIf pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionImportacion) Then
                    DS_Aux.NAVIERAIMPO.AddNAVIERAIMPORow(res.Item(1), res.Item(2))
                    DS_Aux.NAVIERAIMPO.AcceptChanges()
                    NAVIERAIMPOBindingSource.DataSource = DS_Aux
                    NAVIERAIMPOBindingSource.DataMember = "NAVIERAIMPO"
                End If
            Else
                MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other lookups, this stores the third returned value as the row's first column,
    ''' followed by the second value.
    ''' </summary>
    Private Sub buscarRecintos(ByVal pTipoManiobra As String)
        Dim res As New Collection

        res = busquedaEnCatalogo("RECINTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not res Is Nothing Then
            If res.Count > 0 Then
                If pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionExportacion) Then
                    DS_Aux.RECINTOSEXPO.AddRECINTOSEXPORow(res.Item(3), res.Item(2))
                    DS_Aux.RECINTOSEXPO.AcceptChanges()
                    RECINTOSEXPOBindingSource.DataSource = DS_Aux
                    RECINTOSEXPOBindingSource.DataMember = "RECINTOSEXPO"
                ElseIf pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionImportacion) Then
                    DS_Aux.RECINTOSIMPO.AddRECINTOSIMPORow(res.Item(3), res.Item(2))
                    DS_Aux.RECINTOSIMPO.AcceptChanges()
                    RECINTOSIMPOBindingSource.DataSource = DS_Aux
                    RECINTOSIMPOBindingSource.DataMember = "RECINTOSIMPO"
                End If
            Else
                MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion)
            End If
        End If
    End Sub
#End Region

    Private Sub btnAgregarManiobristaExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarManiobristaExpo.Click
        Try
            ' Any exception from the lookup is shown together with its message instead of escaping
            ' the click handler.
            buscarManiobristas(PAR_ControlMensajes.PlaneacionExportacion)
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & vbLf & ex.Message)
        End Try

    End Sub

    Private Sub btnBorrarManiobristaExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarManiobristaExpo.Click

        ' An empty grid and no active row give different messages. Only a grid with an active row
        ' reaches the removal.
        If GridManiobristasExpo.Rows.Count > 0 Then
            If GridManiobristasExpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            Quitar_Detalle()
        Else
            MessageBox.Show("No tienes Registro")
        End If

    End Sub
    ''' <summary>
    ''' Removes the table row whose index equals the active grid row's index, so it relies on the
    ''' grid showing rows in the same order as DS_Aux.MANIOBRISTASEXPO.
    ''' </summary>
    Private Sub Quitar_Detalle()

        ' The caller has made sure a row is active.
        DS_Aux.MANIOBRISTASEXPO.Rows.RemoveAt(GridManiobristasExpo.ActiveRow.Index)
        DS_Aux.MANIOBRISTASEXPO.AcceptChanges()

    End Sub

    Private Sub BtnAgregarManiobristaImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAgregarManiobristaImpo.Click
        Try
            buscarManiobristas(PAR_ControlMensajes.PlaneacionImportacion)
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & vbLf & ex.Message)
        End Try

    End Sub

    Private Sub btnBorrarManiobristaImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarManiobristaImpo.Click
        If GridManiobristasImpo.Rows.Count > 0 Then
            If GridManiobristasImpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            ' Same index-based removal as Quitar_Detalle, done inline for the import table.
            DS_Aux.MANIOBRISTASIMPO.Rows.RemoveAt(GridManiobristasImpo.ActiveRow.Index)
            DS_Aux.MANIOBRISTASIMPO.AcceptChanges()
        Else
            MessageBox.Show("No tienes Registro")
        End If

    End Sub

    Private Sub btnAgregarNavieraExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarNavieraExpo.Click

        ' Not wrapped in Try, so an exception during the lookup propagates out of the click
        ' handler.
        buscarNavieras(PAR_ControlMensajes.PlaneacionExportacion)

    End Sub

    Private Sub btnBorrrarNavieraExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrrarNavieraExpo.Click

        If GridNavierasExpo.Rows.Count > 0 Then
            If GridNavierasExpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            ' Removes by the grid row's index, so the grid order must match the order of
            ' DS_Aux.NAVIERAEXPO.
            DS_Aux.NAVIERAEXPO.Rows.RemoveAt(GridNavierasExpo.ActiveRow.Index)
            DS_Aux.NAVIERAEXPO.AcceptChanges()
        Else
            MessageBox.Show("No tienes Registro")
        End If

    End Sub

    Private Sub btnAgregarNavieraImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarNavieraImpo.Click
        buscarNavieras(PAR_ControlMensajes.PlaneacionImportacion)
    End Sub

    Private Sub btnBorrarNavieraImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarNavieraImpo.Click

        If GridNavierasImpo.Rows.Count > 0 Then
            If GridNavierasImpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            ' Same index-based removal for the import shipping-line table.
            DS_Aux.NAVIERAIMPO.Rows.RemoveAt(GridNavierasImpo.ActiveRow.Index)
            DS_Aux.NAVIERAIMPO.AcceptChanges()
        Else
            MessageBox.Show("No tienes Registro")
        End If

    End Sub

    Private Sub btnAgregarVehiculosExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarVehiculosExpo.Click
        ' A new dialog is created on each click and stored in the shared gobjGenerico field,
        ' replacing the previous one. Me is passed so the dialog can refer back to this form.
        gobjGenerico = New PlaneacionMercancias
        gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, PAR_ControlMensajes.PlaneacionCargaVehiculos, PAR_ControlMensajes.PlaneacionExportacion)
        ' ShowDialog is modal, so this handler does not return until the dialog closes.
        gobjGenerico.ShowDialog()

    End Sub

    Private Sub btnAgregarVehiculosImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarVehiculosImpo.Click
        gobjGenerico = New PlaneacionMercancias
        ' Same as the export button, but with the import direction constant.
        gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, PAR_ControlMensajes.PlaneacionCargaVehiculos, PAR_ControlMensajes.PlaneacionImportacion)
        gobjGenerico.ShowDialog()

    End Sub

    Private Sub btnBorrarVehiculosExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarVehiculosExpo.Click

        Dim pStrIdEmpresaRow As String = ""
        Try
            ' With no active row, reading ActiveRow throws, and the Catch below shows the
            ' selection message instead.
            If VEHICULOSEXPOBindingSource.Count > 0 Then
                ' The weight is subtracted only while the total is positive. For example, a total
                ' of 30 with a row PESO of 12 leaves 18, and a total of 0 is left as it is.
                If txtNumericToneladasTotalExpo.Value > 0 Then
                    txtNumericToneladasTotalExpo.Value -= GridVehiculosExpo.ActiveRow.Cells("PESO").Value
                End If
                ' The company id is read before RemoveAt, because the active row changes once the
                ' row is removed.
                pStrIdEmpresaRow = GridVehiculosExpo.ActiveRow.Cells("NIDEMPRESA").Value

                ' The row is removed through the binding source, and AcceptChanges then commits
                ' the deletion in DS_Aux.VEHICULOSEXPO.
                VEHICULOSEXPOBindingSource.RemoveAt(GridVehiculosExpo.ActiveRow.Index)
                DS_Aux.VEHICULOSEXPO.AcceptChanges()
                ' The removed row's company id and the export direction are passed on only after
                ' the row is gone.
                EliminaAutomaticaDeManiobristas(PAR_ControlMensajes.PlaneacionExportacion, pStrIdEmpresaRow)
            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If
        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglón de la Carga a borrar")
        End Try

    End Sub

    Private Sub btnBorrarVehiculosImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarVehiculosImpo.Click

        Dim pStrIdEmpresaRow As String = ""
        Try
            If VEHICULOSIMPOBindingSource.Count > 0 Then
                ' Same weight guard for the import total. A total of 10 with a row PESO of 4
                ' leaves 6.
                If txtnumerictoneladastotalimpo.Value > 0 Then
                    txtnumerictoneladastotalimpo.Value -= GridVehiculosImpo.ActiveRow.Cells("PESO").Value
                End If
                ' Read before removal, for the same reason as in the export vehicle handler.
                pStrIdEmpresaRow = GridVehiculosImpo.ActiveRow.Cells("NIDEMPRESA").Value

                VEHICULOSIMPOBindingSource.RemoveAt(GridVehiculosImpo.ActiveRow.Index)
                DS_Aux.VEHICULOSIMPO.AcceptChanges()
                EliminaAutomaticaDeManiobristas(PAR_ControlMensajes.PlaneacionImportacion, pStrIdEmpresaRow)
            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If
        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglón de la Carga a borrar")
        End Try

    End Sub


    Private Sub btnAgregarCargaSuExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarCargaSuExpo.Click
        ' A failure while creating or showing the dialog shows a fixed error message instead of
        ' the exception text.
        Try
            'ABRIR VENTANA
            gobjGenerico = New PlaneacionMercancias
            gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, PAR_ControlMensajes.PlaneacionCargaSuelta, PAR_ControlMensajes.PlaneacionExportacion)
            gobjGenerico.ShowDialog()
        Catch ex As Exception
            MessageBox.Show("Error(ABRIR VENTANA CARGA SUELTA")
        End Try
    End Sub

    Private Sub btnAgregarEquiposImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarEquiposImpo.Click
        'ABRIR VENTANA
        gobjGenerico = New PlaneacionMercancias
        ' The equipment kind is opened only for import from this form.
        gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, PAR_ControlMensajes.PlaneacionEquipos, PAR_ControlMensajes.PlaneacionImportacion)
        gobjGenerico.ShowDialog()

    End Sub

    Private Sub btnAgregarCargaSuImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarCargaSuImpo.Click
        'ABRIR VENTANA
        gobjGenerico = New PlaneacionMercancias
        ' Same modal flow as the export loose-cargo button, with the import direction.
        gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, PAR_ControlMensajes.PlaneacionCargaSuelta, PAR_ControlMensajes.PlaneacionImportacion)
        gobjGenerico.ShowDialog()

    End Sub

    Private Sub btnBorrarCargaSuImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarCargaSuImpo.Click

        Dim pStrIdEmpresaCargaSu As String = ""
        Try
            ' Child rows in CARGASUIMPOIMO are removed first. They are found by NIDCARGA, so an
            ' active row with NIDCARGA 15 gives the filter NIDCARGA=15.
            If CARGASUIMPOBindingSource.Count > 0 Then
                ' The value is added to the filter text without quotes, so this works for numeric
                ' ids. If no row is active, this line throws and the Catch handles it.
                Dim rowArray() As DataRow = DS_Aux.CARGASUIMPOIMO.Select("NIDCARGA=" & GridCargaSuImpo.ActiveRow.Cells("NIDCARGA").Value.ToString)

                For Each RowActual As DataRow In rowArray
                    DS_Aux.CARGASUIMPOIMO.RemoveCARGASUIMPOIMORow(RowActual)
                    ' AcceptChanges runs after each child removal, so every deletion is committed
                    ' at once rather than left pending.
                    DS_Aux.CARGASUIMPOIMO.AcceptChanges()
                Next

                ' The tonnage is lowered only after the child rows are gone, and only while the
                ' import total is positive.
                If txtnumerictoneladastotalimpo.Value > 0 Then
                    txtnumerictoneladastotalimpo.Value -= GridCargaSuImpo.ActiveRow.Cells("PESO").Value
                End If
                ' The company id is taken before the parent row is removed, because the active row
                ' moves after RemoveAt.
                pStrIdEmpresaCargaSu = GridCargaSuImpo.ActiveRow.Cells("NIDEMPRESA").Value

                CARGASUIMPOBindingSource.RemoveAt(GridCargaSuImpo.ActiveRow.Index)
                DS_Aux.CARGASUIMPO.AcceptChanges()
                ' The removed cargo's company id and the import direction are passed on after the
                ' row is deleted.
                EliminaAutomaticaDeManiobristas(PAR_ControlMensajes.PlaneacionImportacion, pStrIdEmpresaCargaSu)
            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If
        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglón de la carga a borrar")
        End Try

    End Sub

    ''' <summary>
    ''' Opens the container kind for export, modally, through the shared gobjGenerico field.
    ''' </summary>
    Private Sub btnAgregarContenedoresExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarContenedoresExpo.Click
        'ABRIR VENTANA
        gobjGenerico = New PlaneacionMercancias
        gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, PAR_ControlMensajes.PlaneacionCargaContenedor, PAR_ControlMensajes.PlaneacionExportacion)
        gobjGenerico.ShowDialog()
    End Sub

    Private Sub btnAgregarContenedoresImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarContenedoresImpo.Click
        'ABRIR VENTANA
        gobjGenerico = New PlaneacionMercancias
        ' Same container dialog, with the import direction.
        gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, PAR_ControlMensajes.PlaneacionCargaContenedor, PAR_ControlMensajes.PlaneacionImportacion)
        gobjGenerico.ShowDialog()

    End Sub

    Private Sub btnBorrarContenedoresExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarContenedoresExpo.Click

        Dim pStrIdEmpresaContenedor As String = ""
        Try
            ' Follows the loose-cargo delete order: child CONTENEDORESEXPOIMO rows matched by
            ' NIDCONTENEDOR are removed, then the weight is subtracted, the company id is read,
            ' the parent row is removed, and the id is passed on.
            If CONTENEDORESEXPOBindingSource.Count > 0 Then
                ' The filter is built from the unquoted container id, so an id of 7 gives
                ' NIDCONTENEDOR=7. A missing active row throws here, and the Catch reports it.
                Dim rowArray() As DataRow = DS_Aux.CONTENEDORESEXPOIMO.Select("NIDCONTENEDOR=" & GridContenedoresExpo.ActiveRow.Cells("NIDCONTENEDOR").Value.ToString)

                For Each RowActual As DataRow In rowArray
                    DS_Aux.CONTENEDORESEXPOIMO.RemoveCONTENEDORESEXPOIMORow(RowActual)
                    DS_Aux.CONTENEDORESEXPOIMO.AcceptChanges()
                Next

                ' The weight is subtracted only while the export total is positive. A total of 25
                ' with PESO 5 leaves 20.
                If txtNumericToneladasTotalExpo.Value > 0 Then
                    txtNumericToneladasTotalExpo.Value -= GridContenedoresExpo.ActiveRow.Cells("PESO").Value
                End If
                pStrIdEmpresaContenedor = GridContenedoresExpo.ActiveRow.Cells("NIDEMPRESA").Value

                ' The parent row is removed through the binding source after the child rows, and
                ' the deletion is then committed in DS_Aux.CONTENEDORESEXPO.
                CONTENEDORESEXPOBindingSource.RemoveAt(GridContenedoresExpo.ActiveRow.Index)
                DS_Aux.CONTENEDORESEXPO.AcceptChanges()
                EliminaAutomaticaDeManiobristas(PAR_ControlMensajes.PlaneacionExportacion, pStrIdEmpresaContenedor)
            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If
        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglón de la Carga a borrar")
        End Try

    End Sub
End Class
