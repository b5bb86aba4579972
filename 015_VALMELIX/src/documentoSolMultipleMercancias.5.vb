' Part of a form that keeps a list of goods rows for one cargo type (container, vehicle, loose
' cargo, warehouse or cargo by folio) in a grid backed by dataset tables. The shared string
' gstrTipoDeCarga picks which table and which entry fields every handler works on, and
' gblSeModificoColeccion is set whenever a table's rows change. Double-clicking a row moves it
' back into the entry fields for editing. The delete-all button empties the current table. The
' folio search resolves the customs agent from the patent, then fills the loose-cargo fields from
' a catalog query. Closing the form runs the exit check unless it has already been done.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Partial Public Class documentoSolMultipleMercancias
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pulls the active grid row back into the entry fields for the current cargo type and takes it
    ''' out of its table. An exception, such as having no active row, is reported to the user and
    ''' leaves the row in its table.
    ''' </summary>
    Private Sub mostrarInformacion()
        Try
            If Me.gridMercancias.Rows.Count >= 0 Then


                ' Each branch reads only the cells and fields of its own cargo type, and an
                ' unmatched type leaves both the fields and the tables untouched.
                If gstrTipoDeCarga = "Contenedor" Then


                    ' In VB a string compared with Nothing is compared with the empty string, and
                    ' a DBNull cell's ToString is empty, so blank cells get the default instead
                    ' (an empty seal shows "S/S", an empty tare 0). IIf evaluates both arguments,
                    ' so each cell is read twice either way.
                    Me.txtNumCont.Text = IIf(Me.gridMercancias.ActiveRow.Cells("num_cont").Value.ToString = Nothing, "", Me.gridMercancias.ActiveRow.Cells("num_cont").Value.ToString)
                    Me.cmbTrafico.Value = IIf(Me.gridMercancias.ActiveRow.Cells("trafico").Value.ToString = Nothing, "H", Me.gridMercancias.ActiveRow.Cells("trafico").Value.ToString)
                    Me.txtSello.Text = IIf(Me.gridMercancias.ActiveRow.Cells("sello").Value.ToString = Nothing, "S/S", Me.gridMercancias.ActiveRow.Cells("sello").Value.ToString)
                    Me.txtTara.Value = IIf(Me.gridMercancias.ActiveRow.Cells("tara").Value.ToString = Nothing, "0", Me.gridMercancias.ActiveRow.Cells("tara").Value.ToString)
                    Me.txtCapacidad.Text = IIf(Me.gridMercancias.ActiveRow.Cells("capacidad").Value.ToString = Nothing, "0", Me.gridMercancias.ActiveRow.Cells("capacidad").Value.ToString)
                    Me.cmbEstado.Value = IIf(Me.gridMercancias.ActiveRow.Cells("estado").Value.ToString = Nothing, "L", Me.gridMercancias.ActiveRow.Cells("estado").Value.ToString)
                    Me.cmbTipoM3.Value = IIf(Me.gridMercancias.ActiveRow.Cells("tipom3").Value.ToString = Nothing, "1", Me.gridMercancias.ActiveRow.Cells("tipom3").Value.ToString)
                    Me.txtPesoCont.Text = IIf(Me.gridMercancias.ActiveRow.Cells("peso").Value.ToString = Nothing, "0", Me.gridMercancias.ActiveRow.Cells("peso").Value.ToString)
                    ' The grid row's Index is used as the position in the dataset table, which
                    ' assumes both list rows in the same order. The fields are read first because
                    ' removing the row takes the active row away.
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Rows.RemoveAt(Me.gridMercancias.ActiveRow.Index)
                    ' AcceptChanges leaves the table's remaining rows in the Unchanged state after
                    ' the removal.
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()

                    ' Reached only after the row has been read and removed, so an exception
                    ' earlier in the branch leaves the flag as it was.
                    gblSeModificoColeccion = True

                ElseIf gstrTipoDeCarga = "Vehiculo" Then
                    ' Vehicle cells are copied without defaults, so a blank cell gives an empty
                    ' field.
                    Me.txtVin.Text = Me.gridMercancias.ActiveRow.Cells("vin").Value.ToString
                    Me.txtMarca.Text = Me.gridMercancias.ActiveRow.Cells("marca").Value.ToString
                    Me.txtModelo.Text = Me.gridMercancias.ActiveRow.Cells("modelo").Value.ToString
                    Me.txtPeso.Text = Me.gridMercancias.ActiveRow.Cells("peso").Value.ToString
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Rows.RemoveAt(Me.gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
                    gblSeModificoColeccion = True
                ElseIf gstrTipoDeCarga = "Carga" Then
                    Me.cmbEmbalaje.Value = Me.gridMercancias.ActiveRow.Cells("embalaje").Value.ToString
                    Me.txtCS_Marca.Text = Me.gridMercancias.ActiveRow.Cells("marcas").Value.ToString
                    Me.txtDescripcionDeLaMercancia.Text = Me.gridMercancias.ActiveRow.Cells("DescMercancia").Value.ToString
                    ' Text is set before Value on the IMO combo, so the selection made by Value is
                    ' what remains.
                    Me.cmbCS_Imo.Text = Me.gridMercancias.ActiveRow.Cells("imo").Value.ToString
                    Me.cmbCS_Imo.Value = Me.gridMercancias.ActiveRow.Cells("imo").Value.ToString
                    Me.txtCS_Cantidad.Value = Me.gridMercancias.ActiveRow.Cells("cantidad").Value.ToString
                    Me.txtCS_Peso.Value = Me.gridMercancias.ActiveRow.Cells("peso").Value.ToString
                    Me.txtCS_Un.Value = Me.gridMercancias.ActiveRow.Cells("un").Value.ToString
                    Me.cmbCS_Voluminoso.Value = Me.gridMercancias.ActiveRow.Cells("voluminoso").Value.ToString
                    ' Loose cargo and cargo by folio share the SOLMULTIPLECARGA table. The folio
                    ' branch below differs only in also bringing back FolioDeposito.
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Rows.RemoveAt(Me.gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                    gblSeModificoColeccion = True
                ElseIf gstrTipoDeCarga = "Almacen" Then
                    ' Warehouse rows carry area, dock, handler, warehouse, quantity and weight,
                    ' and have no defaults for blank cells.
                    Me.txtArea.Value = Me.gridMercancias.ActiveRow.Cells("area").Value.ToString
                    Me.txtMuelle.Text = Me.gridMercancias.ActiveRow.Cells("muelle").Value.ToString
                    Me.txtManiobrista.Text = Me.gridMercancias.ActiveRow.Cells("maniobrista").Value.ToString
                    Me.txtAlmacen.Text = Me.gridMercancias.ActiveRow.Cells("almacen").Value.ToString
                    Me.txtCantidadAlm.Value = Me.gridMercancias.ActiveRow.Cells("cantidad").Value.ToString
                    Me.txtPesoAlm.Value = Me.gridMercancias.ActiveRow.Cells("peso").Value.ToString
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.Rows.RemoveAt(Me.gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AcceptChanges()
                    gblSeModificoColeccion = True

                ElseIf gstrTipoDeCarga = "CargaPorFolio" Then
                    Me.cmbEmbalaje.Value = Me.gridMercancias.ActiveRow.Cells("embalaje").Value.ToString
                    Me.txtCS_Marca.Text = Me.gridMercancias.ActiveRow.Cells("marcas").Value.ToString
                    Me.txtDescripcionDeLaMercancia.Text = Me.gridMercancias.ActiveRow.Cells("DescMercancia").Value.ToString
                    Me.cmbCS_Imo.Text = Me.gridMercancias.ActiveRow.Cells("imo").Value.ToString
                    Me.cmbCS_Imo.Value = Me.gridMercancias.ActiveRow.Cells("imo").Value.ToString
                    Me.txtCS_Cantidad.Value = Me.gridMercancias.ActiveRow.Cells("cantidad").Value.ToString
                    Me.txtCS_Peso.Value = Me.gridMercancias.ActiveRow.Cells("peso").Value.ToString
                    Me.txtCS_Un.Value = Me.gridMercancias.ActiveRow.Cells("un").Value.ToString
                    Me.cmbCS_Voluminoso.Value = Me.gridMercancias.ActiveRow.Cells("voluminoso").Value.ToString
                    Me.txtFolioDeposito.Text = Me.gridMercancias.ActiveRow.Cells("FolioDeposito").Value.ToString
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Rows.RemoveAt(Me.gridMercancias.ActiveRow.Index)
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                    gblSeModificoColeccion = True
                End If

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Double-click is the route for editing a row: it leaves the grid and goes back into the entry
    ''' fields until it is added again.
    ''' </summary>
    Private Sub gridMercancias_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridMercancias.DoubleClickRow
        mostrarInformacion()
    End Sub

    ''' <summary>
    ''' gblnYaValidoSalida keeps the exit steps from running a second time, and Salir is called only
    ''' when validarSalida returns True.
    ''' </summary>
    Private Sub documentoSolMultipleMercancias_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If gblnYaValidoSalida = False Then
            If validarSalida() Then
                Salir()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Passing an empty string to ErrorProvider.SetError removes the error icon, so this clears the
    ''' marks on the fields of every cargo type, whichever type is active.
    ''' </summary>
    Private Sub limpiarMensajeroDeError()
        Me.errorProviderCarga.SetError(Me.txtVin, "")
        Me.errorProviderCarga.SetError(Me.txtMarca, "")
        Me.errorProviderCarga.SetError(Me.txtPeso, "")
        Me.errorProviderCarga.SetError(Me.gridMercancias, "")
        Me.errorProviderCarga.SetError(Me.txtNumCont, "")
        Me.errorProviderCarga.SetError(Me.cmbTrafico, "")
        Me.errorProviderCarga.SetError(Me.txtSello, "")
        Me.errorProviderCarga.SetError(Me.txtTara, "")
        Me.errorProviderCarga.SetError(Me.cmbEstado, "")
        Me.errorProviderCarga.SetError(Me.cmbTipoM3, "")
        Me.errorProviderCarga.SetError(Me.txtCapacidad, "")
        Me.errorProviderCarga.SetError(Me.txtPesoCont, "")

        'Almacén
        Me.errorProviderCarga.SetError(Me.txtManiobrista, "")
        Me.errorProviderCarga.SetError(Me.txtMuelle, "")
        Me.errorProviderCarga.SetError(Me.txtAlmacen, "")
        Me.errorProviderCarga.SetError(Me.txtArea, "")

        'Carga Suelta
        Me.errorProviderCarga.SetError(Me.cmbEmbalaje, "")
        Me.errorProviderCarga.SetError(Me.txtDescripcionDeLaMercancia, "")
        Me.errorProviderCarga.SetError(Me.txtCS_Marca, "")
        Me.errorProviderCarga.SetError(Me.cmbCS_Imo, "")
        Me.errorProviderCarga.SetError(Me.cmbCS_Voluminoso, "")
        Me.errorProviderCarga.SetError(Me.txtCS_Un, "")
        Me.errorProviderCarga.SetError(Me.txtCS_Cantidad, "")
        Me.errorProviderCarga.SetError(Me.txtCS_Peso, "")
        Me.errorProviderCarga.SetError(Me.txtFolioDeposito, "")
    End Sub
    ''' <summary>
    ''' Builds a goods filter, queries the MERCANCIAS catalog through busquedaEnCatalogo, and copies
    ''' the first result into the loose-cargo fields.
    ''' </summary>
    Public Sub consultaMercancia(ByVal pstrVid As String, ByVal pstrTipoManiobra As String, ByVal pstrIDMcia As String, ByVal pstrAA As String)
        Dim MercanciaF As New MdlGeneralesEX.WSEDIV2Control.MercanciaFiltro
        Dim Mercancia As New Collection
        Dim vdtmFechaActual As Date
        Dim vdtmFechaAnterior As Date
        Dim iRowIndex As Integer = 0
        Dim blnSeleccionar As Boolean = False
        ' Every filter field starts blank, so any criterion not set below is sent empty rather
        ' than left unset.
        MercanciaF.ag_aduanal = ""
        MercanciaF.f_zarpe_ini = ""
        MercanciaF.f_zarpe_fin = ""
        MercanciaF.id_mcia = ""
        MercanciaF.naviera = ""
        MercanciaF.tipo_maniobra = ""
        MercanciaF.vid = ""
        MercanciaF.f_entrega_ini = ""
        MercanciaF.f_entrega_fin = ""

        MercanciaF.tipo_maniobra = pstrTipoManiobra
        MercanciaF.vid = pstrVid

        ' Only maneuver type "E" adds the customs agent and goods id to the filter, and only then
        ' is a date window applied.
        If pstrTipoManiobra = "E" Then
            MercanciaF.ag_aduanal = pstrAA
            MercanciaF.id_mcia = pstrIDMcia
            If pstrIDMcia = "" Then
                ' With no goods id, the search is limited by delivery date. AddDays(0.99) adds 23
                ' h 45 min 36 s, so a search made at 10:00 covers from 10:00 thirty days earlier
                ' to 09:45:36 the next day.
                vdtmFechaActual = Now
                vdtmFechaAnterior = vdtmFechaActual.AddDays(-30)
                vdtmFechaActual = vdtmFechaActual.AddDays(0.99)
                MercanciaF.f_entrega_ini = fechaAString(vdtmFechaAnterior, False)
                MercanciaF.f_entrega_fin = fechaAString(vdtmFechaActual, False)
            End If


        End If

        ' A Nothing result leaves the form as it is. An empty collection skips the field copy but
        ' still updates the delete button below.
        Mercancia = busquedaEnCatalogo("MERCANCIAS", "WS", "", "", "DS_edoCtaMercancia", "", "", MercanciaF, False, Nothing)

        If Not Mercancia Is Nothing Then
            If Mercancia.Count > 0 Then
                ' Collection indexes are 1-based positions in the returned record. The packaging
                ' combo takes its value from position 14 and its display text from 13.
                Me.txtFolioDeposito.Text = CStr(Mercancia(25))
                Me.cmbEmbalaje.Value = Mercancia(14)
                Me.cmbEmbalaje.Text = CStr(Mercancia(13))
                Me.txtCS_Marca.Text = CStr(Mercancia(16))
                Me.txtDescripcionDeLaMercancia.Text = CStr(Mercancia(15))
                Me.txtCS_Cantidad.Value = Mercancia(11)
                Me.txtCS_Peso.Value = Mercancia(10)
                ' IMO, bulky and UN are reset to "0", "N" and "0" whatever the found record holds.
                Me.cmbCS_Imo.Value = "0"
                Me.cmbCS_Voluminoso.Value = "N"
                Me.txtCS_Un.Value = "0"

            End If
            ' Delete is enabled only while the grid has rows, so an empty grid leaves it disabled.
            Me.btnEliminar.Enabled = False
            If Me.gridMercancias.Rows.Count > 0 Then
                Me.btnEliminar.Enabled = True
            End If

        End If
    End Sub
    ''' <summary>
    ''' Needs a patent, resolves it to a customs agent through the catalog dataset, then runs the
    ''' folio query as maneuver "E".
    ''' </summary>
    Private Sub btnBuscarFolio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarFolio.Click
        Dim drw As DataRow
        Dim strAG_ADUANAL As String = ""
        'PATENTE
        If Me.txtPatente.Text = "" Then
            MsgBox("Verifique su Patente")
        Else
            drw = buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, Me.txtPatente.Text)
            If Not drw Is Nothing Then
                ' strAG_ADUANAL stays empty when the patent has no catalog row, and that leads to
                ' the message below.
                strAG_ADUANAL = drw("AG_ADUANAL")
            End If
            If strAG_ADUANAL = "" Then
                MsgBox("Requerido Agente Aduanal (actualice catalogos, patente no encontrada en API)")
            Else

                ' The folio text is passed as the goods id, so an empty folio makes
                ' consultaMercancia search the 30-day delivery window instead.
                consultaMercancia(0, "E", Me.txtFolioDeposito.Text, strAG_ADUANAL)


            End If
        End If
    End Sub
    ''' <summary>
    ''' Zero IMO class forces the UN number to 0 when the combo loses focus.
    ''' </summary>
    Private Sub cmbCS_Imo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbCS_Imo.LostFocus
        If Me.cmbCS_Imo.Value = 0 Then
            Me.txtCS_Un.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' After a Yes answer, empties the dataset table for the current cargo type and re-enables the
    ''' add button.
    ''' </summary>
    Private Sub btnEliminarTodos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEliminarTodos.Click


        ' Any exception here is swallowed without a message, and the tables are left as far as the
        ' clear got.
        Try
            If Me.gridMercancias.Rows.Count > 0 Then
                If MsgBox("Estas seguro de eliminar todos los registros de mercancía", MsgBoxStyle.YesNo, "Valmelix") = MsgBoxResult.Yes Then

                    If gstrTipoDeCarga = "Contenedor" Then

                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Clear()
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
                        gblSeModificoColeccion = True

                    ElseIf gstrTipoDeCarga = "Vehiculo" Then
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Clear()
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
                        gblSeModificoColeccion = True

                    ElseIf gstrTipoDeCarga = "Carga" Then
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                        gblSeModificoColeccion = True

                    ElseIf gstrTipoDeCarga = "Almacen" Then
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.Clear()
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AcceptChanges()
                        gblSeModificoColeccion = True
                    ElseIf gstrTipoDeCarga = "CargaPorFolio" Then
                        ' Cargo by folio empties the same SOLMULTIPLECARGA table as loose cargo.
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()

                        gblSeModificoColeccion = True
                    End If
                    ' Runs after any Yes answer, even when the cargo type matched none of the
                    ' branches.
                    Me.btnAgregar.Enabled = True


                End If

            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
