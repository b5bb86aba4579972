' Drives the header and detail grids of a multiple-request form according to the manoeuvre type
' ("I" import, "E" export) and the selected article type. configuraOpcionesDeForma and
' validarTipoDeArticulo decide which fields and tabs are visible for that pair. consultaMercancia
' fetches one goods record through busquedaEnCatalogo and copies its fields into the header and
' the SOLMULTIPLECARGA table. When the record's cargo field is "1", it then loads the container
' breakdown into SOLMULTIPLECONTENEDOR. All these methods share the DS_AuxDoctoSolicitudMultiple
' dataset and the form-level state gEstadoDocumentoActual, gobjSolicitudMultiple and
' gblnSeRevisoTipoArticulo.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports VALMELIX.mdlGenerales
Imports Infragistics.Win.UltraWinTabControl
Imports VALMELIX.Mod_valmelix
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinDataSource
Imports Infragistics.Win.Misc

Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the header to a neutral state by hiding import and export fields and clearing voyage,
    ''' vessel and port values, then re-shows only what the manoeuvre and article type need. Because
    ''' of this reset, callers can invoke it repeatedly without leftover visibility from a previous
    ''' manoeuvre.
    ''' </summary>
    Private Sub configuraOpcionesDeForma(ByVal pstrTipoDeManiobra As String, ByVal pintTipoDeArticuloSeleccionado As Integer, Optional ByVal pRecintoDestino As String = "", Optional ByVal pFolioDeposito As String = "")
        btnBuscarPuertoDestino.Enabled = True



        lblConocimiento.Visible = False
        txtConocimiento.Visible = False
        btnBuscarConocimientos.Visible = False
        dtpFechaEstimadaArribo.Enabled = False
        lblFechaFolio.Visible = False
        txtFolioEntrada.Visible = False
        lblFolioEntrada.Visible = False
        dtpFechaFolio.Visible = False
        grpCuerpoInfo.Text = ""

        txtViaje.Text = ""
        txtConocimiento.Value = ""
        dtpFechaEstimadaArribo.Value = ""
        dtpFechaFolio.Value = ""
        txtFolioEntrada.Text = ""
        lblNombreDelBuque.Text = ""
        txtIdBuque.Text = ""
        txtPuertoDescarga.Text = ""
        txtPuertoDestino.Text = ""
        lblNombrePuertoDescarga.Text = ""
        lblNombrePuertoDestino.Text = ""

        ' On import, article type 1 is rejected and the article type fields are cleared, so the
        ' user must choose another type before continuing.
        If pstrTipoDeManiobra = "I" Then
            lblConocimiento.Visible = True
            txtConocimiento.Visible = True
            btnBuscarConocimientos.Visible = True

            grpCuerpoInfo.Text = "Importación"
            dtpFechaEstimadaArribo.Enabled = True
            If pintTipoDeArticuloSeleccionado = 1 Then
                MsgBox("Debe modificar el tipo de Articulo, el 23 no aplica para Importación")
                txtTipoDeArticulo.Text = ""
                txtTipoDeArticulo.Value = ""
                lblNombreTipoDeArticulo.Text = "No Seleccionado"
            End If
        ElseIf pstrTipoDeManiobra = "E" Then
            lblFolioEntrada.Visible = True
            txtFolioEntrada.Visible = True
            lblFechaFolio.Visible = True
            dtpFechaFolio.Visible = True

            grpCuerpoInfo.Text = "Exportación"
            dtpFechaEstimadaArribo.Enabled = True

            ' On export, article types 3, 4 and 5 show the transfer tab and hide the entry folio.
            ' Type 3 shows the folio again only when pRecintoDestino is "63" and pFolioDeposito is
            ' not empty. For example, type 4 with any recinto leaves the folio hidden.
            If pintTipoDeArticuloSeleccionado = 3 Or pintTipoDeArticuloSeleccionado = 4 Or pintTipoDeArticuloSeleccionado = 5 Then
                utabTransferencia.Tab.Visible = True

                lblFechaFolio.Visible = False
                txtFolioEntrada.Visible = False
                lblFolioEntrada.Visible = False
                dtpFechaFolio.Visible = False

                If pintTipoDeArticuloSeleccionado = 3 And pRecintoDestino = "63" And pFolioDeposito <> "" Then
                    lblFechaFolio.Visible = True
                    txtFolioEntrada.Visible = True
                    lblFolioEntrada.Visible = True
                    dtpFechaFolio.Visible = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the vessel, voyage, bill-of-lading and folio header values and empties the cargo
    ''' table.
    ''' </summary>
    Private Sub borrarContenidosPorCambioDeManiobra(ByVal pbolBorrarColCarga As Boolean)
        txtIdBuque.Text = ""
        lblNombreDelBuque.Text = ""
        txtViaje.Text = ""
        dtpFechaEstimadaArribo.Text = ""
        txtConocimiento.Text = ""
        txtFolioEntrada.Text = ""
        dtpFechaFolio.Text = ""
        dtpFechaFolio.Value = ""

        ' Borrado de Grids
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()
        ' AcceptChanges after Clear leaves the table with no pending row states, so the emptied
        ' grid is treated as the new baseline.
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
        ' Rebinds the grid to its binding source so it shows the emptied cargo table.
        gridCarga.DataSource = SOLMULTIPLECARGABindingSource
    End Sub

    Private Sub txtViaje_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        txtViaje.SelectAll()
    End Sub

    ''' <summary>
    ''' Only imports are looked up. A non-empty voyage is resolved through the programmed-vessels
    ''' service, and the first returned entry fills the vessel name, id and estimated arrival.
    ''' </summary>
    Private Sub txtViaje_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If txtViaje.Text <> "" Then
            If cmbTipoDeManiobra.Value = "I" Then
                Dim arrProgramados As WSEDIV2Catalogos.Programados() = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(txtViaje.Value.ToString, "")
                If Not arrProgramados Is Nothing Then
                    lblNombreDelBuque.Text = arrProgramados(0).nombuque
                    txtIdBuque.Value = arrProgramados(0).buque
                    dtpFechaEstimadaArribo.Value = arrProgramados(0).feta
                Else
                    ' A Nothing result is treated as an unknown voyage, and every field that
                    ' depends on the voyage is cleared.
                    MessageBox.Show("El viaje capturado es incorrecto, verifiquelo en las consultas " & vbLf & "de programación o histórico de buques", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtViaje.Text = ""
                    lblNombreDelBuque.Text = ""
                    txtIdBuque.Text = ""
                    dtpFechaEstimadaArribo.Value = ""
                End If
                ' The bill of lading is cleared whether or not the lookup succeeded, because any
                ' earlier value belonged to the previous voyage.
                txtConocimiento.Value = ""
                txtConocimiento.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a goods filter, runs the catalog search and loads the one selected record into the
    ''' form. The returned Collection is read by position, so the indexes used below depend on the
    ''' column order of the DS_edoCtaMercancia result.
    ''' </summary>
    Public Sub consultaMercancia(ByVal pstrVid As String, ByVal pstrTipoManiobra As String, ByVal pstrIDMcia As String, ByVal pstrAA As String)
        Dim objMcia As New MdlGeneralesEX.WSEDIV2Control.MercanciaFiltro
        Dim collAux As New Collection
        Dim datFechaNow As Date
        Dim datFechaNowMenos30 As Date

        ' Every filter field starts as an empty string, and only the fields set below narrow the
        ' search.
        objMcia.ag_aduanal = ""
        objMcia.f_zarpe_ini = ""
        objMcia.f_zarpe_fin = ""
        objMcia.id_mcia = ""
        objMcia.naviera = ""
        objMcia.tipo_maniobra = ""
        objMcia.vid = ""
        objMcia.f_entrega_ini = ""
        objMcia.f_entrega_fin = ""

        objMcia.tipo_maniobra = pstrTipoManiobra
        objMcia.vid = pstrVid

        If pstrTipoManiobra = "E" Then
            objMcia.ag_aduanal = pstrAA
            objMcia.id_mcia = pstrIDMcia


            ' An export search without a goods id is limited to a delivery window instead.
            ' Example: at 10:00 the window runs from 30 days earlier to 0.99 days later, which is
            ' about 09:45 on the next day.
            If pstrIDMcia = "" Then
                datFechaNow = Now()
                datFechaNowMenos30 = datFechaNow.AddDays(-30)
                datFechaNow = datFechaNow.AddDays(0.99)

                objMcia.f_entrega_ini = fechaAString(datFechaNowMenos30, False)
                objMcia.f_entrega_fin = fechaAString(datFechaNow, False)
            End If

        End If


        collAux = busquedaEnCatalogo("MERCANCIAS", "WS", "", "", "DS_edoCtaMercancia", "", "", objMcia, False, Nothing)
        If Not collAux Is Nothing Then
            If collAux.Count > 0 Then
                If pstrTipoManiobra = "E" Then
                    ' For export, the entry folio, folio date, vessel, voyage and arrival come
                    ' from the record. Both dates use the same field.
                    txtFolioEntrada.Text = collAux(25) 'Entrada ptda
                    dtpFechaFolio.Value = collAux(18)
                    txtPatente.Text = VALMELIX.Mod_valmelix.PAR_DatosUsuario.patente
                    lblNombreDelBuque.Text = collAux(28)
                    txtIdBuque.Text = collAux(29)
                    txtViaje.Text = collAux(30)
                    dtpFechaEstimadaArribo.Value = collAux(18)
                ElseIf pstrTipoManiobra = "I" Then
                    ' For import, the record only supplies the bill of lading, and the
                    ' destination-port search button is disabled because the port comes from the
                    ' record.
                    txtConocimiento.Text = collAux(25)
                    btnBuscarPuertoDestino.Enabled = False
                End If
                ' The cargo table is replaced by a single row built from the record. The remaining
                ' columns are filled with fixed "0" and "N" values.
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()

                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AddSOLMULTIPLECARGARow("", "", collAux(14), collAux(13), collAux(16), collAux(15), collAux(11), collAux(10), "0", "N", "0", "0")
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                txtPuertoDestino.Text = collAux(26)
                lblNombrePuertoDestino.Text = obtenerNombrePorNid("PUERTOS", txtPuertoDestino.Text)
                ' The discharge port is set equal to the destination port taken from the record.
                txtPuertoDescarga.Text = txtPuertoDestino.Text
                lblNombrePuertoDescarga.Text = lblNombrePuertoDestino.Text

                ' When field 14 equals "1", the container breakdown is loaded. The tab and the
                ' reminder are shown only if at least one container row came back.
                If collAux(14) = "1" Then
                    obtenerDesgloseContenedores(collAux(1), objMcia.tipo_maniobra, collAux(26), collAux(25), 1)

                    If DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Rows.Count > 0 Then
                        If utabContenedores.Tab.Visible = False Then
                            utabContenedores.Tab.Visible = True
                        End If
                        MsgBox("No olvide verificar sus marcas/numeros y pesos de contenedor", MsgBoxStyle.Information)
                    End If

                End If

                MsgBox("No olvide editar la descripcion de la carga, por seguridad actualmente solo se muestra el embalaje en general", MsgBoxStyle.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Calls OperacionObtieneContenedores once and rebuilds SOLMULTIPLECONTENEDOR from the result.
    ''' A service exception leaves the array as Nothing, so the table ends up empty and no error
    ''' reaches the caller.
    ''' </summary>
    Private Sub obtenerDesgloseContenedores(ByVal pVid As Long, ByVal pTipoManiobra As String, ByVal pPuerto As Long, ByVal pIdMcia As String, ByVal pPtda As Long)
        Dim arrDesgloseContenedores As WSEDIV2ControlEJB.ClsDesgloseContenedores() = Nothing
        Dim NumIntentosMax As Integer = 0
        Dim objExcepcion As System.Exception

        Try
            NumIntentosMax = 3
            For i As Integer = 1 To 1
                Try
                    arrDesgloseContenedores = WS_WSEDIV2ControlEJB.OperacionObtieneContenedores(pVid, pTipoManiobra, pPuerto, pIdMcia, pPtda)
                Catch ex As Exception
                    arrDesgloseContenedores = Nothing
                End Try

                If Not arrDesgloseContenedores Is Nothing Then
                    Exit For
                End If
            Next

            ' The container table is cleared before it is filled, so results from an earlier
            ' search never mix with the new ones.
            DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Clear()
            DS_AuxDoctoSolicitudMultiple.AcceptChanges()

            If Not arrDesgloseContenedores Is Nothing Then
                For i As Integer = 0 To arrDesgloseContenedores.Length - 1
                    ' VB treats an empty string as equal to Nothing, so each empty field gets a
                    ' default. For example, an empty seal becomes "S/S", an empty tare becomes
                    ' "0", an empty traffic becomes "H", an empty state becomes "L" and an empty
                    ' type becomes "1".
                    DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AddSOLMULTIPLECONTENEDORRow("", CStr(arrDesgloseContenedores(i).ptda_cont), arrDesgloseContenedores(i).num_cont, IIf(CStr(arrDesgloseContenedores(i).trafico.ToString) = Nothing, "H", CStr(arrDesgloseContenedores(i).trafico.ToString)), IIf(arrDesgloseContenedores(i).sello.ToString = Nothing, "S/S", arrDesgloseContenedores(i).sello.ToString), IIf(CStr(arrDesgloseContenedores(i).tara.ToString) = Nothing, "0", CStr(arrDesgloseContenedores(i).tara.ToString)), IIf(CStr(arrDesgloseContenedores(i).capacidad.ToString) = Nothing, "0", CStr(arrDesgloseContenedores(i).capacidad.ToString)), IIf(arrDesgloseContenedores(i).estado.ToString = Nothing, "L", arrDesgloseContenedores(i).estado.ToString), IIf(CStr(arrDesgloseContenedores(i).tipo_contm3.ToString) = Nothing, "1", CStr(arrDesgloseContenedores(i).tipo_contm3.ToString)), "0")
                Next
                DS_AuxDoctoSolicitudMultiple.AcceptChanges()
            End If
            DS_AuxDoctoSolicitudMultiple.AcceptChanges()
        Catch ex As Exception
            ' The outer catch keeps the exception only in a local variable, so any failure while
            ' filling the table is silent.
            objExcepcion = ex
        End Try
    End Sub

    ''' <summary>
    ''' An import lookup needs a manoeuvre type and a voyage. The current bill-of-lading text is
    ''' passed as the goods id.
    ''' </summary>
    Private Sub btnBuscarConocimientos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarConocimientos.Click
        If Not cmbTipoDeManiobra.Value Is Nothing Then
            If txtViaje.Text <> "" Then
                consultaMercancia(txtViaje.Text, "I", txtConocimiento.Text, "")
            Else
                MsgBox("Requerido ID Viaje Buque")
            End If
        Else
            MsgBox("Debe seleccionar tipo de Trafico")
        End If
    End Sub

    ''' <summary>
    ''' An export lookup first resolves the user's patente to an agent code in the catalog dataset.
    ''' A missing catalog row and an empty AG_ADUANAL both end in the same message.
    ''' </summary>
    Private Sub btnBuscarFolioEntrada_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim drwAux As DataRow
        Dim strAmAduanal As String = ""
        If Not cmbTipoDeManiobra.Value Is Nothing Then
            If txtPatente.Text = "" Then
                MsgBox("Verifique su Patente")
            Else
                drwAux = buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, txtPatente.Text)
                If Not drwAux Is Nothing Then
                    strAmAduanal = drwAux("AG_ADUANAL")
                End If

                If strAmAduanal = "" Then
                    MsgBox("Requerido Agente Aduanal (actualice catalogos, patente no encontrada en API)")
                Else
                    ' The integer 0 is passed as the voyage id and becomes the string "0" in the
                    ' filter.
                    consultaMercancia(0, "E", txtFolioEntrada.Text, strAmAduanal)
                End If
            End If
        Else
            MsgBox("Debe seleccionar tipo de Trafico")
        End If
    End Sub


    ''' <summary>
    ''' Validates the article type against the document state. CInt("0" &amp; text) turns empty text
    ''' into 0 and turns "5" into "05", which is 5. Non-numeric text throws.
    ''' </summary>
    Private Sub validarTipoDeArticulo()
        Dim intAux As Integer
        intAux = CInt("0" & txtTipoDeArticulo.Text)
        ' For a new document, tabs are derived from the type. Types 2 to 5 show the warehouse tab,
        ' 3 and above show containers, and 3 and 5 show transfer. For example, type 4 shows
        ' warehouse and containers but not transfer.
        If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
            utabTransferencia.Tab.Visible = False
            utabContenedores.Tab.Visible = False
            utabAlmacen.Tab.Visible = False

            If CInt("0" & txtTipoDeArticulo.Text) = 2 Or CInt("0" & txtTipoDeArticulo.Text) = 3 Or CInt("0" & txtTipoDeArticulo.Text) = 4 Or CInt("0" & txtTipoDeArticulo.Text) = 5 Then
                utabAlmacen.Tab.Visible = True
            End If
            If CInt("0" & txtTipoDeArticulo.Text) >= 3 Then
                utabContenedores.Tab.Visible = True
            End If
            If CInt("0" & txtTipoDeArticulo.Text) = 3 Or CInt("0" & txtTipoDeArticulo.Text) = 5 Then
                utabTransferencia.Tab.Visible = True
            End If

            If cmbTipoDeManiobra.Value = "I" Then
                If CInt("0" & txtTipoDeArticulo.Text) = 1 Then
                    MsgBox("Debe modificar el tipo de Articulo, el 23 no aplica para Importación")
                    Exit Sub
                End If
            ElseIf cmbTipoDeManiobra.Value = "E" Then
                ' On export, the folio fields are shown unless the type is 3 or 4. All cargo,
                ' container and vehicle rows are then discarded because they may not fit the new
                ' type.
                lblFechaFolio.Visible = True
                txtFolioEntrada.Visible = True
                lblFolioEntrada.Visible = True
                dtpFechaFolio.Visible = True

                If CInt("0" & txtTipoDeArticulo.Text) = 3 Or CInt("0" & txtTipoDeArticulo.Text) = 4 Then
                    lblFechaFolio.Visible = False
                    txtFolioEntrada.Visible = False
                    lblFolioEntrada.Visible = False
                    dtpFechaFolio.Visible = False
                End If

                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()

                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Clear()
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Clear()
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
            End If
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Then
            intAux = CInt("0" & txtTipoDeArticulo.Text)

            If gblnSeRevisoTipoArticulo = False Then
                If CInt(gobjSolicitudMultiple.Articulo) <> intAux Then
                    If Not ((CInt(gobjSolicitudMultiple.Articulo) = 1 Or CInt(gobjSolicitudMultiple.Articulo) = 2) And (intAux = 1 Or intAux = 2)) Then

                        If MsgBox("El tipo de Articulo cambio,¿ esta seguro de eliminar la información relacionada con el anterior articulo ?", MsgBoxStyle.YesNo, "ValmeLix Solicitud Múltiple") = MsgBoxResult.Yes Then
                            ' Once the user confirms, the flag skips the prompt on later calls,
                            ' which then only reconfigure the form.
                            gblnSeRevisoTipoArticulo = True
                            borrarContenidosPorCambioDeManiobra(False)
                            configuraOpcionesDeForma(cmbTipoDeManiobra.Value, intAux)

                            txtTipoDeArticulo.Value = intAux
                        Else
                            ' If the user declines, the stored article is restored in the field
                            ' and the flag stays false, so the next change prompts again.
                            txtTipoDeArticulo.Text = CInt(gobjSolicitudMultiple.Articulo)
                            gblnSeRevisoTipoArticulo = False
                            Exit Sub
                        End If


                    End If
                End If
            Else
                configuraOpcionesDeForma(cmbTipoDeManiobra.Value, intAux)
            End If
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado Then
            If cmbTipoDeManiobra.Value = "I" Then
                If CInt("0" & txtTipoDeArticulo.Text) = 1 Then
                    MsgBox("Debe modificar el tipo de Articulo, el 23 no aplica para Importación")
                    Exit Sub
                End If
                If (CInt(gobjSolicitudMultiple.Articulo) = 2 And intAux > 2) Then
                    MsgBox("Modificación de Articulo no válida, se deshacen cambios")
                    Deshacer()
                End If
            ElseIf cmbTipoDeManiobra.Value = "E" Then
                If CInt(gobjSolicitudMultiple.Articulo) <> intAux Then
                    If (CInt(gobjSolicitudMultiple.Articulo) = 1 Or CInt(gobjSolicitudMultiple.Articulo) = 2) And (intAux > 2) Then
                        MsgBox("Modificación de Articulo no válida, se deshacen cambios")
                        Deshacer()
                    End If
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the article-type catalog picker. Position 1 of the selection is the type id and
    ''' position 2 is its name.
    ''' </summary>
    Private Sub buscarTipoDeArticulo()

        Dim collAux As New Collection
        collAux = busquedaEnCatalogo("TIPOS_ARTICULOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not collAux Is Nothing Then
            If collAux.Count > 0 Then
                txtTipoDeArticulo.Text = collAux(1)
                lblNombreTipoDeArticulo.Text = collAux(2)

                'Se pone esta condición porque desde el inicio no esta disponible porque al principio solo se puede seleccionar el 23 (carga general)
                If cmbTipoDeManiobra.Value = "I" Then
                    If CInt(txtTipoDeArticulo.Text) = 1 Then
                        MsgBox("Debe modificar el tipo de Articulo, el 23 no aplica para Importación")
                        txtTipoDeArticulo.Text = ""
                        txtTipoDeArticulo.Value = ""
                        lblNombreTipoDeArticulo.Text = "No Seleccionado"
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The picker runs first so that validation sees the newly chosen type.
    ''' </summary>
    Private Sub btnBuscarArticulo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarArticulo.Click
        buscarTipoDeArticulo()
        validarTipoDeArticulo()
    End Sub

End Class
