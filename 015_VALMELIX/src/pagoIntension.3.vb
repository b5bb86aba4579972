' Code for the payment-intention form that loads a saved document into its controls, prepares a
' new one, and keeps the DS_edoCtaCobro.MERCANCIA_EDOCTA table that gridMercancia shows. It shares
' state through globals: gobjDocumento and gobjIntensionDePago for an opened document,
' gobjMercancias for the merchandise of a new one, and gTipoServicio for the service type. A new
' document flows through Nuevo to mostrarMercancia, which adds rows with no amounts, then
' mostrarImportes, then calcularServicio. calcularServicio sends the grid rows to
' ObtieneEstadoDeCuenta, rebuilds the table with the returned amounts, and sums them again. Each
' added row is accepted at once, so the table never holds pending changes.
Imports VALMELIX.MdlGenerales
Imports VALMELIX.WSEDIV2Control
Imports VALMELIX.mdlEncriptado
Partial Public Class pagoIntension
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the header, the payment fields, the merchandise table and the attachment box of an
    ''' already saved document from gobjDocumento and gobjIntensionDePago. The stored totals are
    ''' shown as they were saved rather than recomputed from the rows.
    ''' </summary>
    Private Sub mostrarDatos()
        Dim lngCounter As Integer = 0
        Dim otabs As Infragistics.Win.UltraWinTabControl.UltraTabsCollection = Nothing
        ' An exception at any step ends the method with no message, so the controls after that
        ' step keep their earlier contents.
        Try
            txtCodigo.Text = gobjDocumento.codigo
            dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
            txtEmisor.Text = gobjDocumento.nombre_usuario
            txtEstado.Text = gobjDocumento.nombre_estadodoc

            ' The bank reference combo and label start hidden and are shown again only by the
            ' payment-method check below.
            cmbReferenciaBancaria.Visible = False
            lblReferenciaDePago.Visible = False
            If Not gobjIntensionDePago Is Nothing Then
                ' gTipoServicio is updated from the stored document, so later rows built by
                ' calcularServicio carry this document's service type.
                gTipoServicio = gobjIntensionDePago.tiposervicio.ToString
                cmbTipoDeServicio.Value = CInt(gTipoServicio)
                cmbRecintoFiscal.Value = CInt(gobjIntensionDePago.recinto.ToString)
                cmbFormaDePago.Value = CInt(gobjIntensionDePago.formapago.ToString)

                ' When the payment method value is 3, the bank reference combo and label are
                ' shown, the second tab is made visible, and the first tab is made active and
                ' selected.
                If cmbFormaDePago.Value = 3 Then
                    cmbReferenciaBancaria.Visible = True
                    lblReferenciaDePago.Visible = True

                    otabs = Me.tabBloque.Tab.TabControl.Tabs
                    otabs(1).Visible = True
                    otabs(0).Active = True
                    otabs(0).Selected = True
                End If

                txtIdNaviera.Text = gobjIntensionDePago.naviera
                ' The stored naviera is an id; the label gets its looked-up name, and that name is
                ' later copied into each merchandise row.
                lblNombreNaviera.Text = buscarNaviero(gobjIntensionDePago.naviera)

                txtIdAgenteAduanal.Text = gobjIntensionDePago.ag_aduanal
                ' Looks up the agent's name by its id under the "AGENTE_ADUANAL" key. The same
                ' call is used when a new document is created.
                lblNombreAgenteAduanal.Text = obtenerNombrePorNid("AGENTE_ADUANAL", gobjIntensionDePago.ag_aduanal)

                txtCliente.Text = gobjIntensionDePago.cliente
                txtRfcCliente.Text = gobjIntensionDePago.rfc_cliente
                txtNombreCliente.Text = gobjIntensionDePago.nombre_cliente
                dtpFechaVigencia.Value = gobjIntensionDePago.fecha_vigencia
                cmbReferenciaBancaria.Value = gobjIntensionDePago.ref_bancaria

                txtNeto.Text = gobjIntensionDePago.neto
                txtDescuento.Text = gobjIntensionDePago.descuento
                txtInteres.Text = gobjIntensionDePago.interes
                txtSubtotal.Text = gobjIntensionDePago.subtotal
                txtIva.Text = gobjIntensionDePago.iva
                txtTotal.Text = gobjIntensionDePago.total


                txtComentarios.Text = gobjIntensionDePago.comentarios

                ' Makes the global attachment and merchandise arrays point at the arrays of the
                ' opened document.
                gobjAnexos = gobjIntensionDePago.Anexos

                gobjIntensionDePagoMercancia = gobjIntensionDePago.IncidenciaPagoMercancias

                ' The table is emptied even when the document has no merchandise, so rows from a
                ' previous document never stay on screen.
                Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.Clear()
                Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.AcceptChanges()
                If Not gobjIntensionDePago.IncidenciaPagoMercancias Is Nothing Then


                    ' The neto, subtotal, iva and total columns are hidden only when merchandise
                    ' exists. The per-row amounts are still stored in the table.
                    gridMercancia.DisplayLayout.Bands(0).Columns("neto").Hidden = True
                    gridMercancia.DisplayLayout.Bands(0).Columns("subtotal").Hidden = True
                    gridMercancia.DisplayLayout.Bands(0).Columns("iva").Hidden = True
                    gridMercancia.DisplayLayout.Bands(0).Columns("total").Hidden = True

                    ' A Nothing entry is skipped, so the row indexes given as the first value can
                    ' have gaps. The naviera and agent columns get the display names from the
                    ' labels, whereas mostrarMercancia stores the ids. The factura value takes the
                    ' position that holds capacidad in the other builders, and the final two
                    ' arguments repeat cantidad and peso as the cap values.
                    For lngCounter = 0 To gobjIntensionDePago.IncidenciaPagoMercancias.Length - 1
                        If Not gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter) Is Nothing Then
                            'TIPO_SERVICIO;VID_EXPORTACION;DESC_BUQUE;NAVIERA;AG_ADUANAL;CLIENTE_FACTURAR;RFC_CLIENTE
                            'F_ZARPE;H_ZARPE;F_ENTREGA;H_ENTREGA;MARCA;DESC_MCIA;EMBALAJE;PTDA_CONT;NUM_CONT;SELLO;ESTADO
                            Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.AddMERCANCIA_EDOCTARow(lngCounter, gobjIntensionDePago.tiposervicio, "" _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).neto, gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).subtotal _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).iva, gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).total _
                            , "", "" _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).interes, gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).descuento _
                            , "", "" _
                            , "", "", " ", "", "" _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).fecha_tarifa _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).vid _
                            , "" _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).buque _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).desc_buque _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).tipo_maniobra _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).puerto _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).id_mcia _
                            , lblNombreNaviera.Text _
                            , lblNombreAgenteAduanal.Text, txtCliente.Text, txtRfcCliente.Text, "" _
                            , "", "", "", "", "", "", gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).ptda_mcia _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).cantidad _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).peso _
                            , "", "", "" _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).estado _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).factura _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).cantidad _
                            , gobjIntensionDePago.IncidenciaPagoMercancias(lngCounter).peso)
                            ' Accepting after each add leaves every row unchanged, so the dataset
                            ' reports no pending edits for the loaded data.
                            Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.AcceptChanges()
                        End If
                    Next
                End If


                If Not gobjIntensionDePago.Anexos Is Nothing Then

                    ' Only one file box exists, so when several attachments are present the last
                    ' non-Nothing one wins its name (Text) and id (Tag).
                    For lngCounter = 0 To gobjIntensionDePago.Anexos.Length - 1
                        If Not gobjIntensionDePago.Anexos(lngCounter) Is Nothing Then
                            txtArchivo.Text = gobjIntensionDePago.Anexos(lngCounter).nombrearchivo
                            txtArchivo.Tag = gobjIntensionDePago.Anexos(lngCounter).nidarchivo
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the form for a new document when the user has creation permission. It resets the
    ''' globals, fills defaults, loads the merchandise from gobjMercancias and requests the amounts.
    ''' No value is assigned to the function result.
    ''' </summary>
    Private Function Nuevo() As Boolean
        Dim obj As Object = Nothing
        If validaPermisoDeCreacion(enumTipoDocumento.IntensionDePago) = True Then
            ' The whole form is enabled first, and then the header fields that the system fills
            ' are disabled again.
            habilitaDeshabilitaControles(Me, True)
            'INICIALIZA OL OBJETO
            txtCodigo.Enabled = False
            txtEmisor.Enabled = False
            dtpFechaDeCreacion.Enabled = False
            txtEstado.Enabled = False
            ' Fresh objects and empty arrays replace whatever an earlier document left in the
            ' globals.
            gobjDocumento = New clDocumento
            gobjIntensionDePago = New clIntensionPago
            gobjIntensionDePagoMercancia = New clIntensionPagoMercancia() {}
            gobjAnexos = New clDocumentoAnexo() {}

            ' The state is set before the capture and button helpers are called, because both read
            ' it.
            gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar
            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            habilitaBotones(gEstadoDocumentoActual)

            ' Clearing happens after the setup above and before the defaults below, so it would
            ' not wipe the values written next.
            limpiarControles(Me)
            txtEmisor.Text = PAR_DatosUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            ' gTipoServicio must already hold a numeric string set elsewhere, or CInt throws.
            cmbTipoDeServicio.Value = CInt(gTipoServicio)
            ' The first item of the customs-precinct combo is the default, read late-bound through
            ' datavalue. With an empty list this index would throw.
            obj = cmbRecintoFiscal.Items(0)
            cmbRecintoFiscal.Value = obj.datavalue.ToString
            ' Yields text like the uppercased service name followed by " CON FECHA " and the
            ' current date and time.
            txtComentarios.Text = cmbTipoDeServicio.Text.ToUpper & " CON FECHA " & Now

            dtpFechaCalculo.Value = Now
            ' The validity date defaults to one day after the calculation date.
            dtpFechaVigencia.Value = Now.AddDays(1)

            gobjDocumento.nombre_estadodoc = txtEstado.Text
            gobjDocumento.codigo = txtCodigo.Text
            gobjDocumento.nombre_usuario = txtEmisor.Text
            gobjDocumento.fechacreacion = Now
            ' The agent id is taken from the second entry of gcolInfo, and its name is then looked
            ' up for the label.
            txtIdAgenteAduanal.Text = gcolInfo(1).ToString()
            lblNombreAgenteAduanal.Text = obtenerNombrePorNid("AGENTE_ADUANAL", txtIdAgenteAduanal.Text)
            ' Rows are added before the binding source is pointed at the table. The later binding
            ' then picks up the already filled table.
            mostrarMercancia()

            MERCANCIAEDOCTABindingSource.DataSource = Me.DS_edoCtaCobro
            MERCANCIAEDOCTABindingSource.DataMember = "MERCANCIA_EDOCTA"

            ' The payment method is fixed to value 2 for a new document and cannot be changed, so
            ' the bank-reference branch of mostrarDatos does not apply.
            cmbFormaDePago.Value = 2
            cmbFormaDePago.Enabled = False

            ' At this point every amount cell is an empty string, so these totals come out as 0.
            ' calcularServicio recomputes them once the service returns.
            mostrarImportes()
            calcularServicio()

        Else
            ' Without creation permission nothing on the form changes apart from this message.
            MsgBox("El Documento de Intensión de Pago no debe ser creado por miembros de API")
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the table from gobjMercancias, with one row per item and all amount, interest,
    ''' discount, tariff and date-of-calculation positions left empty. If gobjMercancias is Nothing,
    ''' the table is not touched and earlier rows remain.
    ''' </summary>
    Private Sub mostrarMercancia()
        Dim lngCounter As Integer = 0
        If Not gobjMercancias Is Nothing Then
            Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.Clear()
            Me.DS_edoCtaCobro.AcceptChanges()
            ' Unlike mostrarDatos, the naviera and agent columns receive ids here. The final two
            ' arguments repeat cantidad and peso as the caps that calcularServicio later reads
            ' from cantidad_real and peso_real.
            For lngCounter = 0 To gobjMercancias.Length - 1
                'EST_CUENTA_FIELDS;OBSERVA_FIELD
                Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.AddMERCANCIA_EDOCTARow(lngCounter, gTipoServicio, "" _
                , "", "", "", "", "", "", "" _
                , "", "", "", "", "", "", "" _
                , "", "" _
                , gobjMercancias(lngCounter).vid _
                , gobjMercancias(lngCounter).vid_exportacion _
                , gobjMercancias(lngCounter).buque _
                , gobjMercancias(lngCounter).nombre_buque _
                , gobjMercancias(lngCounter).tipo_maniobra _
                , gobjMercancias(lngCounter).puerto _
                , gobjMercancias(lngCounter).id_mcia _
                , gobjMercancias(lngCounter).naviera _
                , gobjMercancias(lngCounter).ag_aduanal _
                , gobjMercancias(lngCounter).cliente_facturar _
                , gobjMercancias(lngCounter).rfc_cliente _
                , gobjMercancias(lngCounter).f_zarpe _
                , gobjMercancias(lngCounter).h_zarpe _
                , gobjMercancias(lngCounter).f_entrega _
                , gobjMercancias(lngCounter).h_entrega _
                , gobjMercancias(lngCounter).marca _
                , gobjMercancias(lngCounter).desc_mcia _
                , gobjMercancias(lngCounter).embalaje _
                , gobjMercancias(lngCounter).ptda_mcia _
                , gobjMercancias(lngCounter).cantidad _
                , gobjMercancias(lngCounter).peso _
                , gobjMercancias(lngCounter).ptda_cont _
                , gobjMercancias(lngCounter).num_cont _
                , gobjMercancias(lngCounter).sello _
                , gobjMercancias(lngCounter).estado _
                , gobjMercancias(lngCounter).capacidad _
                , gobjMercancias(lngCounter).cantidad _
                , gobjMercancias(lngCounter).peso)
                ' This accepts the whole dataset rather than only this table, which has the same
                ' effect here since only this table is changed.
                Me.DS_edoCtaCobro.AcceptChanges()
            Next
        End If
    End Sub

    ''' <summary>
    ''' Sums six amount columns over every grid row and writes them into the total boxes. An empty
    ''' grid gives zero for all six.
    ''' </summary>
    Private Sub mostrarImportes()
        Dim lngRow As Integer = 0
        Dim vnetoTotal As Double = 0
        Dim vsubTotal As Double = 0
        Dim vInteresTotal As Double = 0
        Dim vdescuentoTotal As Double = 0
        Dim viva As Double = 0
        Dim vtotalGeneral As Double = 0

        If gridMercancia.Rows.Count > 0 Then
            For lngRow = 0 To gridMercancia.Rows.Count - 1
                ' Prefixing "0" makes an empty or DBNull cell read as "0" before the implicit
                ' conversion to Double. For example, "" becomes "0" (0) and "125.5" becomes
                ' "0125.5" (125.5). Interest is taken from Interes_3 and discount from descuento_2
                ' only.
                vnetoTotal += 0 & gridMercancia.Rows(lngRow).Cells("neto").Value.ToString.Trim
                vsubTotal += 0 & gridMercancia.Rows(lngRow).Cells("subtotal").Value.ToString.Trim
                vInteresTotal += 0 & gridMercancia.Rows(lngRow).Cells("Interes_3").Value.ToString.Trim
                vdescuentoTotal += 0 & gridMercancia.Rows(lngRow).Cells("descuento_2").Value.ToString.Trim
                viva += 0 & gridMercancia.Rows(lngRow).Cells("iva").Value.ToString.Trim
                vtotalGeneral += 0 & gridMercancia.Rows(lngRow).Cells("total").Value.ToString.Trim
            Next

        End If
        txtNeto.Value = vnetoTotal
        txtSubtotal.Value = vsubTotal
        txtInteres.Value = vInteresTotal
        txtDescuento.Value = vdescuentoTotal
        txtIva.Value = viva
        txtTotal.Value = vtotalGeneral
    End Sub

    ''' <summary>
    ''' Sends the grid's merchandise to the ObtieneEstadoDeCuenta service and rebuilds the table
    ''' from its answer. First it checks each row's requested cantidad and peso against the row's
    ''' cantidad_real and peso_real caps.
    ''' </summary>
    Private Sub calcularServicio()
        Dim lngCounter As Integer = 0
        Dim objEdoCta As WSEDIV2Control.EstadoDeCuenta() = Nothing
        Dim objMercanciaFiltro As WSEDIV2Control.MercanciaFiltro = New WSEDIV2Control.MercanciaFiltro
        Dim objMercancia As WSEDIV2Control.Mercancia() = New WSEDIV2Control.Mercancia() {}
        Dim objUsuario As WSEDIV2Control.ValidaUsuario = New WSEDIV2Control.ValidaUsuario()
        Dim counter As Integer = 0
        Dim mercaniaDataSource As clIntensionPagoMercancia() = New clIntensionPagoMercancia() {}

        Try
            objUsuario = PAR_DatosUsuario
            ' counter is the last row index. With an empty grid it is -1, so both arrays are
            ' created empty and the loop does not run.
            counter = gridMercancia.Rows.Count - 1

            ' Both arrays use the same index as the grid rows, which the rebuild below depends on
            ' when it pairs them with the service result.
            objMercancia = New WSEDIV2Control.Mercancia(counter) {}

            mercaniaDataSource = New clIntensionPagoMercancia(counter) {}


            For lngCounter = 0 To counter
                objMercancia(lngCounter) = New WSEDIV2Control.Mercancia

                ' Commas are stripped before the "0" prefix and CDbl, so "1,200" becomes "01200",
                ' which is 1200. If that is the cantidad and cantidad_real is 1000, then 1200 >
                ' 1000 and the row is rejected.
                If CDbl(0 & gridMercancia.Rows(lngCounter).Cells("cantidad").Value.ToString.Replace(",", "")) > CDbl(0 & gridMercancia.Rows(lngCounter).Cells("cantidad_real").Value.ToString.Replace(",", "")) _
                    Or CDbl(0 & gridMercancia.Rows(lngCounter).Cells("peso").Value.ToString.Replace(",", "")) > CDbl(0 & gridMercancia.Rows(lngCounter).Cells("peso_real").Value.ToString.Replace(",", "")) Then
                    MsgBox("El Peso y/o Cantidad solicitada sobrepasa la suma del Peso total del Conocimiento o Solicitud de Deposito")
                    ' The offending row is reset to its caps, which lets the user recalculate from
                    ' a valid state.
                    gridMercancia.Rows(lngCounter).Cells("cantidad").Value = gridMercancia.Rows(lngCounter).Cells("cantidad_real").Value
                    gridMercancia.Rows(lngCounter).Cells("peso").Value = gridMercancia.Rows(lngCounter).Cells("peso_real").Value
                    ' Leaving here means the service is not called, and the table and totals stay
                    ' as they were, including rows already checked.
                    Exit Sub
                End If

                'obtenemos la mercancia para pasarsela al estado de cuenta

                objMercancia(lngCounter).ag_aduanal = gridMercancia.Rows(lngCounter).Cells("ag_aduanal").Value.ToString
                objMercancia(lngCounter).buque = gridMercancia.Rows(lngCounter).Cells("buque").Value.ToString
                objMercancia(lngCounter).cantidad = gridMercancia.Rows(lngCounter).Cells("cantidad").Value.ToString
                objMercancia(lngCounter).capacidad = gridMercancia.Rows(lngCounter).Cells("capacidad").Value.ToString
                ' An empty client box is sent as "0", and rows read from the grid keep their
                ' client as the text box value.
                objMercancia(lngCounter).cliente_facturar = IIf(txtCliente.Text = "", "0", txtCliente.Text)
                objMercancia(lngCounter).rfc_cliente = gridMercancia.Rows(lngCounter).Cells("rfc_cliente").Value.ToString
                objMercancia(lngCounter).desc_mcia = gridMercancia.Rows(lngCounter).Cells("desc_mcia").Value.ToString
                objMercancia(lngCounter).embalaje = gridMercancia.Rows(lngCounter).Cells("embalaje").Value.ToString
                objMercancia(lngCounter).estado = gridMercancia.Rows(lngCounter).Cells("estado").Value.ToString
                objMercancia(lngCounter).f_entrega = gridMercancia.Rows(lngCounter).Cells("f_entrega").Value.ToString
                objMercancia(lngCounter).h_entrega = gridMercancia.Rows(lngCounter).Cells("h_entrega").Value.ToString
                objMercancia(lngCounter).f_zarpe = gridMercancia.Rows(lngCounter).Cells("f_zarpe").Value.ToString
                objMercancia(lngCounter).h_zarpe = gridMercancia.Rows(lngCounter).Cells("h_zarpe").Value.ToString
                objMercancia(lngCounter).id_mcia = gridMercancia.Rows(lngCounter).Cells("id_mcia").Value.ToString
                objMercancia(lngCounter).marca = gridMercancia.Rows(lngCounter).Cells("marca").Value.ToString
                objMercancia(lngCounter).naviera = gridMercancia.Rows(lngCounter).Cells("naviera").Value.ToString
                objMercancia(lngCounter).nombre_buque = gridMercancia.Rows(lngCounter).Cells("nombre_buque").Value.ToString
                objMercancia(lngCounter).num_cont = gridMercancia.Rows(lngCounter).Cells("num_cont").Value.ToString
                objMercancia(lngCounter).peso = gridMercancia.Rows(lngCounter).Cells("peso").Value.ToString
                objMercancia(lngCounter).ptda_cont = gridMercancia.Rows(lngCounter).Cells("ptda_cont").Value.ToString
                objMercancia(lngCounter).ptda_mcia = gridMercancia.Rows(lngCounter).Cells("ptda_mcia").Value.ToString
                objMercancia(lngCounter).puerto = gridMercancia.Rows(lngCounter).Cells("puerto").Value.ToString
                objMercancia(lngCounter).sello = gridMercancia.Rows(lngCounter).Cells("sello").Value.ToString
                objMercancia(lngCounter).tipo_maniobra = gridMercancia.Rows(lngCounter).Cells("tipo_maniobra").Value.ToString
                objMercancia(lngCounter).vid = gridMercancia.Rows(lngCounter).Cells("vid").Value.ToString
                objMercancia(lngCounter).vid_exportacion = gridMercancia.Rows(lngCounter).Cells("vid_exportacion").Value.ToString

                'Guardando datos en la mercancia que se envio a WS para obtener el Estado de Cuenta
                mercaniaDataSource(lngCounter) = New clIntensionPagoMercancia
                mercaniaDataSource(lngCounter).buque = gridMercancia.Rows(lngCounter).Cells("buque").Value.ToString
                ' This copy keeps the real quantity and weight rather than the requested ones, so
                ' the caps can be written back into the rebuilt rows and survive the table being
                ' cleared.
                mercaniaDataSource(lngCounter).cantidad = gridMercancia.Rows(lngCounter).Cells("cantidad_real").Value.ToString
                mercaniaDataSource(lngCounter).estado = gridMercancia.Rows(lngCounter).Cells("estado").Value.ToString
                mercaniaDataSource(lngCounter).id_mcia = gridMercancia.Rows(lngCounter).Cells("id_mcia").Value.ToString
                mercaniaDataSource(lngCounter).peso = gridMercancia.Rows(lngCounter).Cells("peso_real").Value.ToString
                mercaniaDataSource(lngCounter).ptda_mcia = gridMercancia.Rows(lngCounter).Cells("ptda_mcia").Value.ToString
                mercaniaDataSource(lngCounter).puerto = gridMercancia.Rows(lngCounter).Cells("puerto").Value.ToString
                mercaniaDataSource(lngCounter).tipo_maniobra = gridMercancia.Rows(lngCounter).Cells("tipo_maniobra").Value.ToString
                mercaniaDataSource(lngCounter).vid = gridMercancia.Rows(lngCounter).Cells("vid").Value.ToString

            Next

            ' This loop runs exactly once. An exception from the service goes on to the outer
            ' Catch, which shows it while the grid and the totals keep their previous values.
            For lngCounter = 1 To 1
                Try
                    ' The third argument passes the service type combo's value as it stands.
                    objEdoCta = WS_WSEDIV2Control.ObtieneEstadoDeCuenta(objUsuario, objMercancia, cmbTipoDeServicio.Value)
                Catch ex As Exception
                    objEdoCta = Nothing
                    ' Throw rethrows the same exception to the outer Catch after objEdoCta has
                    ' been set to Nothing.
                    Throw

                End Try
                If Not objEdoCta Is Nothing Then Exit For
            Next

            ' The table is cleared only after the service has returned. If it returns Nothing, the
            ' grid is left empty and the totals keep their old values, since mostrarImportes runs
            ' only inside the If below.
            Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.Clear()
            Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.AcceptChanges()
            If Not objEdoCta Is Nothing Then
                ' Each returned entry is paired with the request item of the same index, so the
                ' service result is expected in request order with no more entries than were sent.
                ' The amount positions are filled from the result, and the last two take the caps
                ' from mercaniaDataSource.
                For lngCounter = 0 To objEdoCta.Length - 1
                    'EST_CUENTA_FIELDS;OBSERVA_FIELD
                    Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.AddMERCANCIA_EDOCTARow(lngCounter, gTipoServicio _
                                            , objEdoCta(lngCounter).observaciones, objEdoCta(lngCounter).neto _
                                            , objEdoCta(lngCounter).subtotal, objEdoCta(lngCounter).iva _
                                            , objEdoCta(lngCounter).total, objEdoCta(lngCounter).interes_1 _
                                            , objEdoCta(lngCounter).interes_2, objEdoCta(lngCounter).interes_3 _
                                            , objEdoCta(lngCounter).descuento_1, objEdoCta(lngCounter).descuento_2 _
                                            , objEdoCta(lngCounter).descuento_3, objEdoCta(lngCounter).importe_1 _
                                            , objEdoCta(lngCounter).importe_2, objEdoCta(lngCounter).importe_3 _
                                            , objEdoCta(lngCounter).tarifa, objEdoCta(lngCounter).fecha_calculo _
                                            , objEdoCta(lngCounter).fecha_tarifa, objMercancia(lngCounter).vid _
                                            , objMercancia(lngCounter).vid_exportacion _
                                            , objMercancia(lngCounter).buque _
                                            , objMercancia(lngCounter).nombre_buque _
                                            , objMercancia(lngCounter).tipo_maniobra _
                                            , objMercancia(lngCounter).puerto _
                                            , objMercancia(lngCounter).id_mcia _
                                            , objMercancia(lngCounter).naviera _
                                            , objMercancia(lngCounter).ag_aduanal _
                                            , objMercancia(lngCounter).cliente_facturar _
                                            , objMercancia(lngCounter).rfc_cliente _
                                            , objMercancia(lngCounter).f_zarpe _
                                            , objMercancia(lngCounter).h_zarpe _
                                            , objMercancia(lngCounter).f_entrega _
                                            , objMercancia(lngCounter).h_entrega _
                                            , objMercancia(lngCounter).marca _
                                            , objMercancia(lngCounter).desc_mcia _
                                            , objMercancia(lngCounter).embalaje _
                                            , objMercancia(lngCounter).ptda_mcia _
                                            , objMercancia(lngCounter).cantidad _
                                            , objMercancia(lngCounter).peso _
                                            , objMercancia(lngCounter).ptda_cont _
                                            , objMercancia(lngCounter).num_cont _
                                            , objMercancia(lngCounter).sello _
                                            , objMercancia(lngCounter).estado _
                                            , objMercancia(lngCounter).capacidad _
                                            , mercaniaDataSource(lngCounter).cantidad _
                                            , mercaniaDataSource(lngCounter).peso)
                    Me.DS_edoCtaCobro.MERCANCIA_EDOCTA.AcceptChanges()
                Next
                ' The totals are recomputed only after the table has been refilled with amounts.
                mostrarImportes()

            End If

            ' This check runs after the rebuild and looks at the global merchandise list rather
            ' than the grid; an empty list gets a message.
            If gobjMercancias.Length - 1 < 0 Then
                MsgBox("Error al generar el estado de cuenta")
                Exit Sub
            End If

        Catch ex As Exception
            ' Any failure in the method, including the rethrown service exception, ends up here as
            ' a message box with the exception text.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
