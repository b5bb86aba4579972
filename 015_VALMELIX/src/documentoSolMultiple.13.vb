' Fills and edits a multiple-request document on the form from stored data. A template load reads
' an XML file into a typed DataSet. It copies the first header row into the header controls and
' rebuilds the cargo table, showing the vehicle or container tab according to packing codes. The
' grid double-click handlers call editarMercancia with a mode string, but only when the document
' is new or is a pending document owned by the current company and user. A frequent-requests
' dialog copies its chosen row into the header and cargo, origin and destination recintos are
' checked on every change, and two buttons export the vehicle grids to XLS.
Imports Infragistics.Win.UltraWinGrid
Imports System.Math

Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the header fields and the auxiliary child tables with the contents of the XML
    ''' template at pstrPlantilla; only the cargo table gets rows back, and the vehicle, container,
    ''' warehouse and rectification tables are left empty.
    ''' </summary>
    Private Sub cargarPlantillaDeDocumento(ByVal pstrPlantilla As String)
        Dim DS_Fuente As New DS_doctoSolicitudMultiple

        Dim objRowEncabezado As DataRow = Nothing
        Dim objRowEncabezados As DataRow() = Nothing

        Dim objRowCarga As DataRow = Nothing
        Dim objRowCargas As DataRow() = Nothing

        ' ReadXml loads the template into the typed dataset, so the file is expected to contain
        ' the SOLMULTIPLE and MERCANCIAS tables that are read below.
        DS_Fuente.ReadXml(pstrPlantilla)

        If DS_Fuente IsNot Nothing Then
            objRowEncabezados = DS_Fuente.Tables("SOLMULTIPLE").Select()
            If objRowEncabezados IsNot Nothing Then
                For Each objRowEncabezado In objRowEncabezados
                    ' Called with the template's maneuver type and article before any control is
                    ' filled, so the form options match the template first; CInt throws if
                    ' Articulo is not numeric text.
                    configuraOpcionesDeForma(objRowEncabezado.Item("TipoManiobra").ToString, CInt(objRowEncabezado.Item("Articulo").ToString), "", "")
                    cmbTipoDeManiobra.Value = objRowEncabezado.Item("TipoManiobra").ToString
                    txtTipoDeArticulo.Value = objRowEncabezado.Item("Articulo").ToString
                    cmbRegimen.Value = objRowEncabezado.Item("Regimen")
                    lblNombreTipoDeArticulo.Text = obtenerNombrePorNid("TIPOS_ARTICULOS", objRowEncabezado.Item("Articulo").ToString)
                    txtIdBuque.Text = objRowEncabezado.Item("Buque")
                    lblNombreDelBuque.Text = objRowEncabezado.Item("NombreBuque")
                    dtpFechaEstimadaArribo.Value = objRowEncabezado.Item("FEta")
                    ' The request date is not taken from the template; it is always set to the
                    ' moment of loading.
                    dtpFechaSolicitud.Value = Format(Now, "yyyy-MM-dd HH:mm:ss")
                    txtPuertoDescarga.Text = objRowEncabezado.Item("PuertoDescarga")
                    txtPuertoDestino.Text = objRowEncabezado.Item("PuertoDestino")
                    lblNombrePuertoDescarga.Text = objRowEncabezado.Item("NombrePuertoDescarga")
                    lblNombrePuertoDestino.Text = objRowEncabezado.Item("NombrePuertoDestino")

                    txtRegistro.Text = objRowEncabezado.Item("Registro")
                    txtBooking.Text = objRowEncabezado.Item("Booking")
                    txtRfcCliente.Text = objRowEncabezado.Item("Rfc")
                    txtNombreCliente.Text = objRowEncabezado.Item("Cliente")
                    txtCiudad.Text = objRowEncabezado.Item("Ciudad")
                    txtCp.Text = objRowEncabezado.Item("Cp")
                    txtDireccion.Text = objRowEncabezado.Item("Direccion")
                    txtPatente.Text = objRowEncabezado.Item("Patente")
                    txtPedimento.Text = objRowEncabezado.Item("Pedimento")
                    txtViaje.Text = objRowEncabezado.Item("Vid")
                    txtConocimiento.Text = objRowEncabezado.Item("Conocimiento")

                    cmbRecintoOrigen.Value = objRowEncabezado.Item("RecintoOrigen")
                    cmbRecintoDestino.Value = objRowEncabezado.Item("RecintoDestino")
                    txtNombreChofer.Text = objRowEncabezado.Item("Chofer")
                    txtLineaTransportista.Text = objRowEncabezado.Item("LineaTransportista")
                    txtNumeroEconomico.Text = objRowEncabezado.Item("NoEconomico")
                    txtPlacas.Text = objRowEncabezado.Item("Placas")
                    txtNumeroLicencia.Text = objRowEncabezado.Item("NoLicencia")

                    txtDCEmpAduanal.Text = objRowEncabezado.Item("DCEmpAduanal")
                    txtNombreEmpAduanal.Text = objRowEncabezado.Item("NombreEmpAduanal")
                    txtRFCResponsable.Text = objRowEncabezado.Item("RFCResponsable")
                    txtNombreResponsable.Text = objRowEncabezado.Item("NombreResponsable")
                    txtRepresentanteResponsable.Text = objRowEncabezado.Item("Representante")

                    ' Each auxiliary table is cleared and then committed so the removed rows leave
                    ' no pending deletions behind before the template rows are added.
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()

                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Clear()
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()

                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Clear()
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()


                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.Clear()
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AcceptChanges()

                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.Clear()
                    Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.AcceptChanges()

                    ' Every MERCANCIAS row becomes one cargo row whose first column is empty;
                    ' values are passed through ToString, so null cells arrive as empty strings.
                    objRowCargas = DS_Fuente.Tables("MERCANCIAS").Select()
                    If objRowCargas.Length > 0 Then
                        For Each objRowCarga In objRowCargas
                            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AddSOLMULTIPLECARGARow("", objRowCarga.Item("Ptda").ToString, objRowCarga.Item("Embalaje").ToString, objRowCarga.Item("DescEmbalaje").ToString, objRowCarga.Item("Marcas").ToString, objRowCarga.Item("DescMercancia").ToString, objRowCarga.Item("Cantidad").ToString, objRowCarga.Item("Peso").ToString, objRowCarga.Item("Imo").ToString, objRowCarga.Item("Voluminoso").ToString, objRowCarga.Item("Un").ToString, objRowCarga.Item("FolioDeposito").ToString)
                            ' Committing after each add leaves the new row in the Unchanged state
                            ' rather than Added.
                            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                            ' Packing codes 16, 133, 101 and 109 reveal the vehicles tab and code
                            ' 1 reveals the containers tab; tabs are only ever made visible here,
                            ' never hidden, so a mix of codes can show both.
                            If objRowCarga.Item("Embalaje").ToString = "16" Or objRowCarga.Item("Embalaje").ToString = "133" Or objRowCarga.Item("Embalaje").ToString = "101" Or objRowCarga.Item("Embalaje").ToString = "109" Then
                                utabVehiculos.Tab.Visible = True
                            ElseIf objRowCarga.Item("Embalaje").ToString = "1" Then
                                utabContenedores.Tab.Visible = True
                            End If
                        Next
                    End If
                    ' Leaves the loop after the first header row, so any further SOLMULTIPLE rows
                    ' in the template are ignored.
                    Exit For
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Acts as a one-shot button: checking it loads the fixed template from the ORIGINAL folder
    ''' under the startup path.
    ''' </summary>
    Private Sub chkAbrirPlantilla_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkAbrirPlantilla.CheckedChanged
        If chkAbrirPlantilla.Checked Then
            ' Same edit permission used by the grid handlers: the document is new, is about to be
            ' saved as new, or is pending approval with the processing company, owning company and
            ' user all matching the logged-in user.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Or _
                (gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion And _
                gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And _
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And _
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario) Then
                If existeArchivo(Application.StartupPath & "\ORIGINAL\PlantillaSolicitudMultiple.xml") Then
                    cargarPlantillaDeDocumento(Application.StartupPath & "\ORIGINAL\PlantillaSolicitudMultiple.xml")
                    ' Unchecking raises CheckedChanged again, but the Checked test makes that
                    ' second call do nothing; if the file is missing the box stays checked.
                    chkAbrirPlantilla.Checked = False
                End If
            End If
        End If
    End Sub
    Private Sub gridCarga_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridCarga.DoubleClickRow
        ' Editing is allowed only under the shared permission rule; otherwise the double-click is
        ' ignored.
        If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or _
           gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Or _
           (gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion And _
                                gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And _
                                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And _
                                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario) Then
            ' Prefixing "0" makes an empty text parse as 0 instead of failing, while "3" becomes
            ' "03", which is 3, so articles 3, 4 and 5 open the by-folio cargo editor.
            If CInt("0" + txtTipoDeArticulo.Text) = 3 Or CInt("0" + txtTipoDeArticulo.Text) = 4 Or CInt("0" + txtTipoDeArticulo.Text) = 5 Then
                editarMercancia("CargaPorFolio")
            Else
                editarMercancia("Carga")
            End If
            ' Runs after the edit so the vehicle or container grid reflects the cargo that may
            ' have just changed.
            muestraGridAutosOContenedores()
        End If
    End Sub
    Private Sub gridContenedores_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridContenedores.DoubleClickRow
        If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Or _
            (gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion And _
                                 gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And _
                                 gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And _
                                 gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario) Then
            editarMercancia("Contenedor")
        End If
    End Sub
    Private Sub gridVehiculos_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridVehiculos.DoubleClickRow
        If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Or _
            (gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion And _
                                 gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And _
                                 gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And _
                                 gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario) Then
            editarMercancia("Vehiculo")
        End If

    End Sub
    ''' <summary>
    ''' Warehouse movements use a narrower rule: only a pending document whose processing company is
    ''' the user's company, with no check on owning company or user.
    ''' </summary>
    Private Sub gridMovAlmacenes_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridMovAlmacenes.DoubleClickRow
        If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa Then
            editarMercancia("Almacen")
        End If
    End Sub
    Private Sub btnBuscarRepresentanteAduanal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarRepresentanteAduanal.Click
        Dim cColeccion As New Collection
        ' The catalog search returns a 1-based Collection; items 1, 2 and 7 are copied into the
        ' responsible RFC, name and representative fields.
        cColeccion = busquedaEnCatalogo("CLIENTES", "DS", "", "", "CLIENTES", "", "", Nothing, True, Nothing)
        If Not cColeccion Is Nothing Then
            If cColeccion.Count > 0 Then
                txtRFCResponsable.Text = cColeccion.Item(1)
                txtNombreResponsable.Text = cColeccion.Item(2)
                txtRepresentanteResponsable.Text = cColeccion.Item(7)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets a matching error on both recinto combos when they hold the same nonzero value; for
    ''' example origin 5 and destination 5 give a sum of 10 and equal values, so both are flagged,
    ''' while two empty combos sum to 0 and are left alone.
    ''' </summary>
    Private Sub validarRecinto()
        ' Validación de recintos
        errorProviderDocumento.SetError(cmbRecintoOrigen, "")
        ' Both errors are cleared first so that a previous warning disappears once the values
        ' differ again.
        errorProviderDocumento.SetError(cmbRecintoDestino, "")
        If (CInt("0" & cmbRecintoOrigen.Value) + CInt("0" & cmbRecintoDestino.Value)) > 0 Then
            If CInt("0" & cmbRecintoOrigen.Value) = CInt("0" & cmbRecintoDestino.Value) Then
                errorProviderDocumento.SetError(cmbRecintoOrigen, "Recinto Origen/Destino no debe ser el mismo")
                errorProviderDocumento.SetError(cmbRecintoDestino, "Recinto Origen/Destino no debe ser el mismo")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Both combos revalidate on every change, so the check covers whichever side was edited last.
    ''' </summary>
    Private Sub cmbRecintoDestino_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRecintoDestino.ValueChanged
        validarRecinto()
    End Sub

    Private Sub cmbRecintoOrigen_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRecintoOrigen.ValueChanged
        validarRecinto()
    End Sub

    Private Sub btnSolicitudesFrecuentes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSolicitudesFrecuentes.Click
        ' Frequent requests can only be applied to a document that has not yet been saved.
        If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then

            ' The maneuver type and article are needed because they are passed, along with the
            ' user's patente, to filter the frequent requests.
            If cmbTipoDeManiobra.Value <> "" And txtTipoDeArticulo.Value <> "" Then
                consultarSolicitudesFrencuentes(PAR_DatosUsuario.patente, txtTipoDeArticulo.Value, cmbTipoDeManiobra.Value)
            Else
                MsgBox("Debe especificar Tipo de Maniobra y Articulo", MsgBoxStyle.Information)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the frequent-requests form modally, and after it closes copies its active row, if any,
    ''' into the header fields and cargo.
    ''' </summary>
    Private Sub consultarSolicitudesFrencuentes(ByVal pstrPatente As String, ByVal pstrArticulo As String, ByVal pstrTipoManiobra As String)
        Dim fdocMultipleFrecuents As documentoSolMultipleFrecuente = Nothing
        fdocMultipleFrecuents = Nothing
        fdocMultipleFrecuents = New documentoSolMultipleFrecuente
        fdocMultipleFrecuents.Init(pstrPatente, pstrArticulo, pstrTipoManiobra)
        ' ShowDialog blocks until the dialog closes; the form is still readable afterwards, which
        ' is why Dispose is left until the values have been copied.
        fdocMultipleFrecuents.ShowDialog()
        ' Seteamos datos de servicio
        If fdocMultipleFrecuents.gridSolicitudesFrencuentes.ActiveRow IsNot Nothing Then
            With fdocMultipleFrecuents.gridSolicitudesFrencuentes.ActiveRow
                txtPuertoDestino.Text = .Cells("PuertoDestino").Value
                lblNombrePuertoDestino.Text = .Cells("NombrePuertoDestino").Value

                txtPuertoDescarga.Text = .Cells("PuertoDescarga").Value
                lblNombrePuertoDescarga.Text = .Cells("NombrePuertoDescarga").Value

                txtPatente.Text = .Cells("Patente").Value
                txtNombreCliente.Text = .Cells("Cliente").Value
                txtRfcCliente.Text = .Cells("Rfc").Value
                txtDireccion.Text = .Cells("Direccion").Value
                txtCiudad.Text = .Cells("Ciudad").Value
                txtCp.Text = .Cells("CP").Value

                cmbRecintoOrigen.Value = .Cells("RecintoOrigen").Value
                cmbRecintoDestino.Value = .Cells("RecintoDestino").Value

                txtLineaTransportista.Text = .Cells("LineaTransportista").Value
                txtNombreChofer.Text = .Cells("Chofer").Value
                txtPlacas.Text = .Cells("Placas").Value
                txtNumeroEconomico.Text = .Cells("NoEconomico").Value
                txtNumeroLicencia.Text = .Cells("NoLicencia").Value

                txtDCEmpAduanal.Text = .Cells("DCEmpAduanal").Value
                txtNombreEmpAduanal.Text = .Cells("NombreEmpAduanal").Value

                ' Existing cargo is replaced by one row built from the chosen request, with empty
                ' partida and deposit folio; unlike the template load, the other auxiliary tables
                ' are not cleared.
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AddSOLMULTIPLECARGARow("", "", .Cells("Embalaje").Value, .Cells("DescEmbalaje").Value, .Cells("Marcas").Value, .Cells("DescMercancia").Value, .Cells("Cantidad").Value, .Cells("Peso").Value, .Cells("Imo").Value, .Cells("Voluminoso").Value, .Cells("Un").Value, "")
                Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()

                ' Refreshes the vehicle or container grid so it matches the new single cargo row.
                muestraGridAutosOContenedores()
            End With
        End If
        ' Disposed whether or not a row was chosen, since it was shown with ShowDialog and is not
        ' disposed automatically.
        fdocMultipleFrecuents.Dispose()
    End Sub

    ''' <summary>
    ''' Each export button resets the shared save dialog's name, extension, filter and folder, so
    ''' neither depends on settings left by the other; the default name carries the document code.
    ''' </summary>
    Private Sub btnXlsVehiculos_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnXlsVehiculos.Click
        ofdSaveFile.FileName = "Vehiculos " & txtCodigo.Text
        ofdSaveFile.DefaultExt = "xls"
        ofdSaveFile.Filter = "XLS files (*.xls)|*.xls"
        ofdSaveFile.InitialDirectory = Application.StartupPath
        If ofdSaveFile.ShowDialog() = DialogResult.OK Then
            ' The grid is exported as displayed to the chosen file, and the confirmation is only
            ' shown when the dialog returns OK.
            ugridExcelExporter.Export(Me.gridVehiculos, ofdSaveFile.FileName)
            MsgBox("Lista de vehiculos exportada")
        End If
    End Sub

    ''' <summary>
    ''' Same export flow as the vehicle list, applied to the duplicate-vehicles grid with its own
    ''' default file name.
    ''' </summary>
    Private Sub btnXlsVehiculosDuplicados_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnXlsVehiculosDuplicados.Click
        ofdSaveFile.FileName = "Vehiculos Duplicados " & txtCodigo.Text
        ofdSaveFile.DefaultExt = "xls"
        ofdSaveFile.Filter = "XLS files (*.xls)|*.xls"
        ofdSaveFile.InitialDirectory = Application.StartupPath
        If ofdSaveFile.ShowDialog() = DialogResult.OK Then
            ugridExcelExporter.Export(Me.gridVehiculosDuplicados, ofdSaveFile.FileName)
            MsgBox("Lista de vehiculos exportada")
        End If
    End Sub
End Class
