''' <summary>
''' Lets a user query goods from a web service by import or export criteria, list them in a grid,
''' and send the unpaid ones they tick to a pagoIntension form to start a payment. The flow is:
''' ejecutarConsulta builds a filter from the active operation's controls, calls ObtieneMercancia
''' once, and loads the results into dsEdC.MERCANCIAS, which the grid shows through
''' DSedoCtaMercanciaBindingSource. The same query also fills gcolInfo with the keys "aduanal" and
''' "naviera", which the statement button later passes on with the selected goods.
''' obtenerMercanciasSeleccionada turns ticked grid rows into clMercancia objects and skips invoiced
''' ones. The radio buttons show or hide controls by matching each control's name against the radio
''' button's Tag, and the "any date" checkbox turns the export date pickers on and off.
''' </summary>
Public Class pagoConsultas
    ''' <summary>
    ''' Working dataset that holds the query results; the grid reads its MERCANCIAS table through
    ''' the binding source once a query has run.
    ''' </summary>
    Dim dsEdC As New DS_edoCtaMercancia
    ''' <summary>
    ''' Holds the most recently opened payment form; each statement request replaces it with a new
    ''' instance.
    ''' </summary>
    Dim gfrmpagoEstadoDeCuentas As pagoIntension
    ''' <summary>
    ''' Header data for the payment form, keyed "aduanal" and "naviera". It is rebuilt by each query
    ''' and stays Nothing until the first query runs.
    ''' </summary>
    Dim gcolInfo As Collection
    ''' <summary>
    ''' Resets the controls and selects import, which shows the import controls through its
    ''' CheckedChanged handler. It also sets service type 4 so the statement button's null check
    ''' passes by default.
    ''' </summary>
    Sub Init()
        Call limpiarControles(Me)
        rbtnOpcionImportacion.Checked = True
        cmbTipoDeServicio.Value = CStr(4)
        gridConsulta.DataSource = DSedoCtaMercanciaBindingSource
        Me.DS_edoCtaMercancia.MERCANCIAS.Clear()
    End Sub

    ''' <summary>
    ''' Runs one query with either import or export criteria and fills dsEdC.MERCANCIAS. Missing
    ''' required input shows a message and returns before the service is called. Any exception not
    ''' caught around the service call shows a generic filter error message.
    ''' </summary>
    Sub ejecutarConsulta()

        Dim objMercanciaFiltro As New WSEDIV2Control.MercanciaFiltro
        Dim objMercancia() As WSEDIV2Control.Mercancia = Nothing
        Dim objValidacion As New WSEDIV2Control.ValidaUsuario
        Dim i As Integer = 0
        Dim dblSaldoPeso As Double = 0
        Dim dblSaldoCant As Double = 0

        ' Every filter field starts as an empty string, so any criterion the chosen branch does
        ' not set is sent empty.
        objMercanciaFiltro.ag_aduanal = ""
        objMercanciaFiltro.f_zarpe_ini = ""
        objMercanciaFiltro.f_zarpe_fin = ""
        objMercanciaFiltro.id_mcia = ""
        objMercanciaFiltro.naviera = ""
        objMercanciaFiltro.tipo_maniobra = ""
        objMercanciaFiltro.vid = ""
        objMercanciaFiltro.f_entrega_ini = ""
        objMercanciaFiltro.f_entrega_fin = ""
        ' Unticking this fires chkTodos_CheckedChanged, which clears the selection on the rows
        ' still in the grid before the new results arrive.
        chkTodos.Checked = False

        ' A fresh collection for each query keeps the "aduanal" and "naviera" keys unique when Add
        ' is called below.
        gcolInfo = New Collection

        Try
            objValidacion = PAR_DatosUsuario

            ' For import, the voyage ID and bill of lading are required. The customs agent is
            ' looked up only to record it in gcolInfo and is not added to the filter.
            If rbtnOpcionImportacion.Checked Then
                objMercanciaFiltro.tipo_maniobra = "I"
                If txtVIDBuque_Impo.Text <> "" Then
                    objMercanciaFiltro.vid = txtVIDBuque_Impo.Text
                Else
                    MsgBox("Requerido ID Viaje Buque")
                    Exit Sub
                End If
                If txtConocimiento_Impo.Text <> "" Then
                    objMercanciaFiltro.id_mcia = txtConocimiento_Impo.Text
                Else
                    MsgBox("Requerido Conocimiento")
                    Exit Sub
                End If

                'aduanal
                Dim drAA As DataRow
                drAA = buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, PAR_DatosUsuario.patente)
                If Not drAA Is Nothing Then
                    gcolInfo.Add(drAA.Item("AG_ADUANAL"), "aduanal")
                Else
                    gcolInfo.Add("", "aduanal")
                End If
                'naviera
                gcolInfo.Add(objMercanciaFiltro.naviera, "naviera")
            ElseIf rbtnOpcionExportacion.Checked Then
                objMercanciaFiltro.tipo_maniobra = "E"
                'aduanal
                Dim drAA As DataRow
                drAA = buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, PAR_DatosUsuario.patente)
                If Not drAA Is Nothing Then
                    gcolInfo.Add(drAA.Item("AG_ADUANAL"), "aduanal")
                    objMercanciaFiltro.ag_aduanal = drAA.Item("AG_ADUANAL")
                Else
                    gcolInfo.Add("", "aduanal")
                End If
                ' This check also stops the query when no agent row was found, because ag_aduanal
                ' then keeps its initial empty string.
                If objMercanciaFiltro.ag_aduanal.Trim = "" Then
                    MsgBox("Requerido Agente Aduanal")
                    Exit Sub
                End If

                If Not Me.chkCualquierFecha_Expo.Checked Then
                    ' The date range is applied only when both combos have text and neither of
                    ' them is "(none)". Equal start and end dates are accepted.
                    If (Not dtpFechaDeEntradaIni_Expo.Text = "" And Not dtpFechaDeEntradaFin_Expo.Text = "") AndAlso (Not dtpFechaDeEntradaIni_Expo.Text = "(none)" And Not dtpFechaDeEntradaFin_Expo.Text = "(none)") Then
                        ' A start date later than the end date rejects the query. Equal dates pass
                        ' to the else branch, as the comment above states.
                        If dtpFechaDeEntradaIni_Expo.Value > dtpFechaDeEntradaFin_Expo.Value Then
                            MsgBox("Verifique el rango de fechas, la fecha final debe ser mayor que la inicial")
                            Exit Sub
                        Else
                            objMercanciaFiltro.f_entrega_ini = fechaAString(dtpFechaDeEntradaIni_Expo.Value, False)
                            objMercanciaFiltro.f_entrega_fin = fechaAString(dtpFechaDeEntradaFin_Expo.Value, False)
                        End If
                    End If
                End If
                ' When this is left blank, id_mcia stays empty, so the query is not narrowed by
                ' document.
                If txtSolicitudEntrada_Expo.Text <> "" Then
                    objMercanciaFiltro.id_mcia = txtSolicitudEntrada_Expo.Text
                End If
                gcolInfo.Add("", "naviera")
            End If

            ' The condition is checked after i becomes 2, so the service is called exactly once.
            ' An exception from the call is shown and ends the query.
            i = 1
            Do
                Try
                    objMercancia = WS_WSEDIV2Control.ObtieneMercancia(objValidacion, objMercanciaFiltro)
                Catch ex As Exception
                    objMercancia = Nothing
                    MessageBox.Show(ex.Message)
                    Exit Sub
                End Try
                If Not objMercancia Is Nothing Then
                    Exit Do
                End If
                i = i + 1
            Loop While (i <= 1)

            ' With accumulate off, earlier results are dropped. With it on, new rows are appended
            ' to the ones already listed.
            If Not chkAcumularConsulta.Checked Then
                dsEdC.MERCANCIAS.Clear()
                dsEdC.AcceptChanges()
            End If

            ' A null or empty service result leaves the table as it is (cleared or accumulated)
            ' and shows the "no goods" message.
            If Not objMercancia Is Nothing AndAlso objMercancia.Length > 0 Then
                ' Maximum is Length - 1 while the loop steps Length times, so the last step
                ' reaches or stays at the maximum. For example, 5 items give Maximum 4.
                pbarProgreso.Maximum = objMercancia.Length - 1
                pbarProgreso.Value = 0
                pbarProgreso.Step = 1
                For i = 0 To (objMercancia.Length - 1)
                    ' Prefixing "0" lets an empty quantity parse as 0 instead of failing. For
                    ' example, "" becomes "0" and "12" becomes "012", which is 12. The balance is
                    ' the received amount minus the invoiced amount.
                    dblSaldoCant = CDbl("0" & objMercancia(i).cantidad) - CDbl("0" & objMercancia(i).cantidad_fact)
                    dblSaldoPeso = CDbl("0" & objMercancia(i).peso) - CDbl("0" & objMercancia(i).peso_fact)

                    Dim strEstadoFact As String = "Pendiente de Pago"
                    ' A row counts as invoiced only when both balances are zero or below. For
                    ' example, cantidad 10 with cantidad_fact 10 gives 0, but peso 500 with an
                    ' empty peso_fact gives 500, so the row stays "Pendiente de Pago".
                    If dblSaldoCant <= 0 And dblSaldoPeso <= 0 Then
                        strEstadoFact = "Facturada"
                    End If

                    ' Unpaid rows are always listed. Invoiced rows are listed only when
                    ' chkFacturadas is ticked.
                    If strEstadoFact = "Pendiente de Pago" Or chkFacturadas.Checked Then
                        ' The first value, False, is the initial state of the "seleccion" checkbox
                        ' column that obtenerMercanciasSeleccionada reads later.
                        dsEdC.MERCANCIAS.AddMERCANCIASRow(False, objMercancia(i).vid, objMercancia(i).vid_exportacion, objMercancia(i).buque, _
                                                          objMercancia(i).nombre_buque, objMercancia(i).tipo_maniobra, _
                                                          objMercancia(i).id_mcia, objMercancia(i).puerto, objMercancia(i).naviera, _
                                                          objMercancia(i).ag_aduanal, objMercancia(i).cliente_facturar, objMercancia(i).rfc_cliente, objMercancia(i).f_zarpe, _
                                                          objMercancia(i).h_zarpe, objMercancia(i).f_entrega, objMercancia(i).h_entrega, _
                                                          objMercancia(i).embalaje, objMercancia(i).desc_embalaje, objMercancia(i).marca, _
                                                          objMercancia(i).desc_mcia, objMercancia(i).ptda_mcia, objMercancia(i).cantidad, _
                                                          objMercancia(i).peso, objMercancia(i).ptda_cont, objMercancia(i).num_cont, _
                                                          objMercancia(i).sello, objMercancia(i).estado, objMercancia(i).capacidad, objMercancia(i).cantidad_fact, objMercancia(i).peso_fact, strEstadoFact)
                    End If
                    pbarProgreso.PerformStep()
                Next
                ' AcceptChanges marks the added rows as unchanged, so the table carries no pending
                ' row states.
                dsEdC.AcceptChanges()
            Else
                MsgBox("No existen mercancia bajo este criterio")
            End If

            dsEdC.AcceptChanges()
            ' Pointing the binding source at dsEdC.MERCANCIAS is what shows the results in the
            ' grid that Init bound to that source.
            DSedoCtaMercanciaBindingSource.DataSource = dsEdC.MERCANCIAS
        Catch ex As Exception
            MessageBox.Show("Error al momento de colocar los filtros, verifique!")
        End Try

    End Sub

    ''' <summary>
    ''' Applies the visibility rule to every top-level control. The work and the recursion happen in
    ''' oculta.
    ''' </summary>
    Private Sub ocultarControles(ByVal pstrTipo As String)
        Dim ctlControles As Control
        For Each ctlControles In Me.Controls
            oculta(ctlControles, pstrTipo)
        Next
    End Sub

    ''' <summary>
    ''' Walks a container's children recursively. A listed input, label or button type becomes
    ''' visible when its name contains the operation text. It is hidden when its name has an
    ''' underscore but no match, and left alone when it has no underscore. For example, with an
    ''' operation text of Expo, txtSolicitudEntrada_Expo is shown, txtVIDBuque_Impo is hidden, and
    ''' chkTodos is not touched.
    ''' </summary>
    Private Sub oculta(ByVal pobjControls As Control, ByVal pTipoDeOperacion As String)
        Dim objControl As Control
        For Each objControl In pobjControls.Controls
            If TypeOf (objControl) Is TextBox Or _
                  TypeOf (objControl) Is Infragistics.Win.UltraWinEditors.UltraTextEditor Or _
                   TypeOf (objControl) Is ComboBox Or _
                TypeOf (objControl) Is Infragistics.Win.UltraWinEditors.UltraComboEditor Or _
                TypeOf (objControl) Is Infragistics.Win.UltraWinEditors.UltraNumericEditor Or _
                   TypeOf (objControl) Is System.Windows.Forms.DateTimePicker Or _
                   TypeOf (objControl) Is Infragistics.Win.UltraWinSchedule.UltraCalendarCombo Or _
                   TypeOf (objControl) Is Infragistics.Win.Misc.UltraLabel Or _
                   TypeOf (objControl) Is Infragistics.Win.Misc.UltraButton Or _
                    TypeOf (objControl) Is Infragistics.Win.UltraWinEditors.UltraDateTimeEditor Or _
                   TypeOf (objControl) Is CheckBox Then

                If InStr(objControl.Name, pTipoDeOperacion) > 0 Then
                    objControl.Visible = True
                ElseIf InStr(objControl.Name, "_") > 0 Then
                    objControl.Visible = False
                End If
            Else
                ' A control of any type not in the list is treated as a possible container and
                ' searched, so inputs inside panels or group boxes are reached.
                If objControl.Controls.Count > 0 Then
                    oculta(objControl, pTipoDeOperacion)
                End If
            End If
        Next
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Also fires when import is unchecked, using the import radio's Tag. The export handler then
    ''' fires and applies its own Tag.
    ''' </summary>
    Private Sub rbtnOpcionImportacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnOpcionImportacion.CheckedChanged
        ocultarControles(rbtnOpcionImportacion.Tag)
    End Sub

    ''' <summary>
    ''' Shows the customs agent found for the user's patente in the export label. Its Tag is set to
    ''' the agent key and patente joined by "|". When no row is found, the label is left unchanged.
    ''' </summary>
    Private Sub consultarAgenteAduanal()
        Dim drAA As DataRow
        drAA = buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, PAR_DatosUsuario.patente)
        If Not drAA Is Nothing Then
            lblNombreAgenteAduanal_Expo.Text = drAA.Item("NOM_AGENTE")
            lblNombreAgenteAduanal_Expo.Tag = drAA.Item("AG_ADUANAL") & "|" & drAA.Item("PATENTE")
        End If
    End Sub

    ''' <summary>
    ''' Switching to export also refreshes the agent label, since export queries depend on the
    ''' agent.
    ''' </summary>
    Private Sub rbtnOpcionExportacion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbtnOpcionExportacion.CheckedChanged
        ocultarControles(rbtnOpcionExportacion.Tag)
        consultarAgenteAduanal()
    End Sub

    ''' <summary>
    ''' Opens a new payment form for the ticked unpaid goods. It needs a service type, a one-ship
    ''' check that passes, and at least one non-invoiced ticked row, and shows a message for each
    ''' unmet condition.
    ''' </summary>
    Private Sub tlbarBtnEstadoDeCuenta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnEstadoDeCuenta.Click
        Dim objMercancia() As clMercancia = New clMercancia() {}

        If Not cmbTipoDeServicio.Value Is Nothing Then
            If validaEsMismoBuque() Then
                objMercancia = obtenerMercanciasSeleccionada()
                If Not objMercancia Is Nothing Then
                    ' Both branches end with a new pagoIntension. The earlier form is only
                    ' dereferenced here, not closed.
                    If gfrmpagoEstadoDeCuentas Is Nothing Then
                        gfrmpagoEstadoDeCuentas = New pagoIntension
                    Else
                        gfrmpagoEstadoDeCuentas = Nothing
                        gfrmpagoEstadoDeCuentas = New pagoIntension
                    End If
                    gfrmpagoEstadoDeCuentas.MdiParent = FPrincipal
                    ' Passes the new-document state, the chosen service type, the selected goods,
                    ' the gcolInfo header from the last query, and this form as the caller.
                    gfrmpagoEstadoDeCuentas.Init(enumEstadoDeDocumento.Nuevo, cmbTipoDeServicio.Value, objMercancia, Nothing, gcolInfo, Me)
                    gfrmpagoEstadoDeCuentas.Show()
                    gfrmpagoEstadoDeCuentas.TopMost = True
                Else
                    MsgBox("Debe seleccionar al menos un registro de mercancia o verique que su conocimiento/folio no este facturado")
                End If
            Else
                MsgBox("La mercancía debe ser de un mismo buque")
            End If
        Else
            MsgBox("Debe especificar un tipo de Servicio")
        End If
    End Sub

    ''' <summary>
    ''' Returns True for any grid contents, so the "same ship" message in the statement button never
    ''' appears.
    ''' </summary>
    Private Function validaEsMismoBuque() As Boolean
        Dim blValida As Boolean = True
        Dim intCantidadRegistros As Integer = 0
        Dim col As Integer = 1
        Dim col2 As New Collection

        Return blValida
    End Function

    ''' <summary>
    ''' Shows a busy status and cursor around the query. ejecutarConsulta handles its own errors, so
    ''' the status and cursor are reset even when a query fails with a message.
    ''' </summary>
    Private Sub tlbarBtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnBuscar.Click
        Me.statusbar.Text = "Ejecutando Consulta..."
        Me.Cursor = Cursors.WaitCursor
        ejecutarConsulta()
        Me.statusbar.Text = "Proceso Terminado..."
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Returns an array of clMercancia for the ticked rows that are not invoiced. It returns
    ''' Nothing when nothing usable is ticked or when reading a cell throws.
    ''' </summary>
    Private Function obtenerMercanciasSeleccionada() As clMercancia()
        Dim i As Integer = 0
        Dim objMercancia() As clMercancia = New clMercancia() {}
        Dim cantidadSeleccionados As Integer = 0
        Dim ObjSC As Object = Nothing
        objMercancia = Nothing

        Try
            ' The first pass only counts the ticked rows, so the array can be sized before it is
            ' filled.
            For i = 0 To gridConsulta.Rows.Count - 1
                If gridConsulta.Rows(i).Cells("seleccion").Value = True Then
                    cantidadSeleccionados = cantidadSeleccionados + 1
                End If
            Next

            If (cantidadSeleccionados > 0) Then
                ' ReDim takes an upper bound, so the count is reduced by one. For example, 3
                ' ticked rows give ReDim objMercancia(2), which is 3 slots.
                cantidadSeleccionados = cantidadSeleccionados - 1
                objMercancia = New clMercancia() {}
                ReDim objMercancia(cantidadSeleccionados)
                cantidadSeleccionados = 0
                For i = 0 To gridConsulta.Rows.Count - 1
                    If gridConsulta.Rows(i).Cells("seleccion").Value = True Then
                        ' An invoiced row only triggers a message naming its document; its slot
                        ' stays Nothing.
                        If gridConsulta.Rows(i).Cells("estado_fact").Value = "Facturada" Then
                            MsgBox("El conocimiento/Folio " & gridConsulta.Rows(i).Cells("id_mcia").Value.ToString & " ya esta facturado")
                        Else
                            objMercancia(cantidadSeleccionados) = New clMercancia()
                            objMercancia(cantidadSeleccionados).ag_aduanal = gridConsulta.Rows(i).Cells("ag_aduanal").Value.ToString
                            objMercancia(cantidadSeleccionados).buque = gridConsulta.Rows(i).Cells("buque").Value.ToString
                            objMercancia(cantidadSeleccionados).cantidad = gridConsulta.Rows(i).Cells("cantidad").Value.ToString
                            objMercancia(cantidadSeleccionados).capacidad = gridConsulta.Rows(i).Cells("capacidad").Value.ToString
                            objMercancia(cantidadSeleccionados).cliente_facturar = gridConsulta.Rows(i).Cells("cliente_facturar").Value.ToString
                            objMercancia(cantidadSeleccionados).rfc_cliente = gridConsulta.Rows(i).Cells("rfc_cliente").Value.ToString
                            objMercancia(cantidadSeleccionados).desc_mcia = gridConsulta.Rows(i).Cells("desc_mcia").Value.ToString
                            objMercancia(cantidadSeleccionados).embalaje = gridConsulta.Rows(i).Cells("embalaje").Value.ToString
                            objMercancia(cantidadSeleccionados).estado = gridConsulta.Rows(i).Cells("estado").Value.ToString
                            objMercancia(cantidadSeleccionados).f_entrega = gridConsulta.Rows(i).Cells("f_entrega").Value.ToString
                            objMercancia(cantidadSeleccionados).h_entrega = gridConsulta.Rows(i).Cells("h_entrega").Value.ToString
                            objMercancia(cantidadSeleccionados).f_zarpe = gridConsulta.Rows(i).Cells("f_zarpe").Value.ToString
                            objMercancia(cantidadSeleccionados).h_zarpe = gridConsulta.Rows(i).Cells("h_zarpe").Value.ToString
                            objMercancia(cantidadSeleccionados).id_mcia = gridConsulta.Rows(i).Cells("id_mcia").Value.ToString
                            objMercancia(cantidadSeleccionados).marca = gridConsulta.Rows(i).Cells("marca").Value.ToString
                            objMercancia(cantidadSeleccionados).naviera = gridConsulta.Rows(i).Cells("naviera").Value.ToString
                            objMercancia(cantidadSeleccionados).nombre_buque = gridConsulta.Rows(i).Cells("nombre_buque").Value.ToString
                            objMercancia(cantidadSeleccionados).num_cont = gridConsulta.Rows(i).Cells("num_cont").Value.ToString
                            objMercancia(cantidadSeleccionados).peso = gridConsulta.Rows(i).Cells("peso").Value.ToString
                            objMercancia(cantidadSeleccionados).ptda_cont = gridConsulta.Rows(i).Cells("ptda_cont").Value.ToString
                            ' The item number is always set to "1" rather than copied from the
                            ' grid.
                            objMercancia(cantidadSeleccionados).ptda_mcia = "1"
                            objMercancia(cantidadSeleccionados).puerto = gridConsulta.Rows(i).Cells("puerto").Value.ToString
                            objMercancia(cantidadSeleccionados).sello = gridConsulta.Rows(i).Cells("sello").Value.ToString
                            objMercancia(cantidadSeleccionados).tipo_maniobra = gridConsulta.Rows(i).Cells("tipo_maniobra").Value.ToString
                            objMercancia(cantidadSeleccionados).vid = gridConsulta.Rows(i).Cells("vid").Value.ToString
                            objMercancia(cantidadSeleccionados).vid_exportacion = gridConsulta.Rows(i).Cells("vid_exportacion").Value.ToString
                        End If
                        ' The index advances for invoiced rows too, which leaves gaps. For
                        ' example, ticking rows A, B and C with B invoiced fills slots 0 and 2,
                        ' and the filter below returns two items.
                        cantidadSeleccionados = cantidadSeleccionados + 1
                    End If
                Next
            End If

            ' The slots of invoiced rows are dropped, and the whole array is discarded when every
            ' selected row was invoiced. The caller then shows its "select at least one" message.
            If Not objMercancia Is Nothing Then

                If objMercancia.Length > 0 Then
                    objMercancia = Array.FindAll(objMercancia, Function(objItem) objItem IsNot Nothing)
                    If objMercancia.Length = 0 Then
                        objMercancia = Nothing
                    End If
                End If
            End If

        Catch ex As Exception
            objMercancia = Nothing
        End Try

        Return objMercancia
    End Function

    ''' <summary>
    ''' Fetches scheduled voyages for the ship whose key is in lblNombreBuque_Impo.Tag. It puts the
    ''' first collection value in the voyage box as the voyage ID and the third value in the label
    ''' as the ship name.
    ''' </summary>
    Private Sub buscarViajesPorBuque()
        Dim colDatos As New Collection
        colDatos = busquedaEnCatalogo("BUQUESPROGRAMADOSPORID", "WS", CType(lblNombreBuque_Impo.Tag, String), "", "CATALOGOS", "B", "", Nothing, True, Nothing)
        If Not colDatos Is Nothing Then
            If colDatos.Count > 0 Then
                Try
                    txtVIDBuque_Impo.Tag = colDatos(1)
                    txtVIDBuque_Impo.Text = colDatos(1)
                    lblNombreBuque_Impo.Text = colDatos(3)
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Else
                MsgBox("No existen viajes programados para este buque")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks a typed voyage ID with the catalog service when the box loses focus. A match fills
    ''' the ship name and ship key from the first result. No match clears the box, its Tag and the
    ''' label, so the import query then stops with "Requerido ID Viaje Buque".
    ''' </summary>
    Private Sub txtVIDBuque_Impo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIDBuque_Impo.LostFocus
        If txtVIDBuque_Impo.Text = "" Then
            txtVIDBuque_Impo.Tag = ""
            lblNombreBuque_Impo.Text = ""
        Else
            Dim objProgramado() As WSEDIV2Catalogos.Programados = Nothing
            Try
                ' A service error shows its message and leaves the box and label as they were.
                objProgramado = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(txtVIDBuque_Impo.Value.ToString, "")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Exit Sub
            End Try
            If Not objProgramado Is Nothing AndAlso objProgramado.Length > 0 Then
                lblNombreBuque_Impo.Text = objProgramado(0).nombuque
                lblNombreBuque_Impo.Tag = objProgramado(0).buque
            Else
                MessageBox.Show("El viaje capturado es incorrecto, verifiquelo en las consultas " & vbLf & _
                                             "de programación o histórico de buques", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtVIDBuque_Impo.Text = ""
                txtVIDBuque_Impo.Tag = ""
                lblNombreBuque_Impo.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lets the user pick a ship from the local catalog. It stores the ship key in the label Tag,
    ''' because buscarViajesPorBuque reads the key from there to find the voyage.
    ''' </summary>
    Private Sub btnBuscarViaje_Impo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViaje_Impo.Click
        Dim colDatos As New Collection
        colDatos = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not colDatos Is Nothing Then
            If colDatos.Count > 0 Then
                lblNombreBuque_Impo.Tag = colDatos(1)
                lblNombreBuque_Impo.Text = colDatos(2)
                buscarViajesPorBuque()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Writes the same checkbox value to the "seleccion" cell of every grid row.
    ''' </summary>
    Private Sub seleccionarTodos(ByVal pblnValor As Boolean)
        Dim i As Integer = 0

        For i = 0 To Me.gridConsulta.Rows.Count - 1
            gridConsulta.Rows(i).Cells("seleccion").Value = pblnValor
        Next
    End Sub

    ''' <summary>
    ''' Only acts when the grid has rows, so unticking during a query on an empty grid does nothing.
    ''' </summary>
    Private Sub chkTodos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTodos.CheckedChanged
        If gridConsulta.Rows.Count > 0 Then
            seleccionarTodos(IIf(chkTodos.Checked, True, False))
        End If
    End Sub

    ''' <summary>
    ''' Empties both the designer dataset table and the working dataset, then unticks "all" so the
    ''' checkbox matches an empty grid.
    ''' </summary>
    Private Sub btnLimpiarLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiarLista.Click
        gridConsulta.DataSource = DSedoCtaMercanciaBindingSource
        Me.DS_edoCtaMercancia.MERCANCIAS.Clear()
        dsEdC.MERCANCIAS.Clear()
        dsEdC.AcceptChanges()
        chkTodos.Checked = False
    End Sub

    ''' <summary>
    ''' Fills the export agent label from the catalog pick. The Tag is the first and third
    ''' collection values joined by "|", matching the key-and-patente format used by
    ''' consultarAgenteAduanal.
    ''' </summary>
    Private Sub btnBuscarAA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim colDatos As New Collection
        colDatos = busquedaEnCatalogo("AGENTE_ADUANAL", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not colDatos Is Nothing Then
            If colDatos.Count > 0 Then
                lblAgenteAduanal_Expo.Text = colDatos(2)
                lblAgenteAduanal_Expo.Tag = colDatos(1) & "|" & colDatos(3)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Selecting the whole voyage ID on focus lets a new value overwrite the old one as it is
    ''' typed.
    ''' </summary>
    Private Sub txtVIDBuque_Impo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVIDBuque_Impo.GotFocus
        txtVIDBuque_Impo.SelectAll()
    End Sub

    Private Sub dtpFechaDeEntradaFin_Expo_BeforeDropDown(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpFechaDeEntradaFin_Expo.BeforeDropDown

    End Sub

    ''' <summary>
    ''' The parameter means "any date", so true disables both pickers. This matches
    ''' ejecutarConsulta, which skips the date range while that checkbox is ticked.
    ''' </summary>
    Private Sub habilidarDeshabilitarFechas(ByVal pblnValue As Boolean)
        dtpFechaDeEntradaIni_Expo.Enabled = Not pblnValue
        dtpFechaDeEntradaFin_Expo.Enabled = Not pblnValue

    End Sub

    Private Sub chkCualquierFecha_Expo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCualquierFecha_Expo.CheckedChanged
        habilidarDeshabilitarFechas(chkCualquierFecha_Expo.Checked)
    End Sub


End Class
