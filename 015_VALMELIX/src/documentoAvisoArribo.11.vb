' Fills the arrival-notice form from an XML template and supplies small field and attachment
' behaviours. The template checkbox handler checks the document state and owner, then passes a
' fixed path under the startup folder to cargarPlantillaDeDocumento. That method copies one header
' row into the text boxes and rebuilds the operation, maniobrista and naviera lists in
' DS_AuxDoctoAvisoArribo. GotFocus handlers select the whole text, and LostFocus handlers clear a
' paired ID box when its name box is emptied, so an ID never outlives its visible name. Catalog
' buttons fill ID/name pairs, and the attachment grid deletes rows or opens a file.
Option Explicit On

Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Drawing.Color

Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the template into a new typed dataset and loads the form from it. Select with no
    ''' filter returns every row of a table, or an empty array when it has none, so an empty
    ''' AVISOARRIBO table leaves the form untouched.
    ''' </summary>
    Private Sub cargarPlantillaDeDocumento(ByVal pstrPlantilla As String)
        Dim dtsData_AviDTemp As New DS_doctoAvisoArribo
        Dim drwData_AviDArr() As DataRow = Nothing
        Dim drwData_AviDArr_Op() As DataRow = Nothing
        Dim drwDataTemp As System.Data.DataRow = Nothing

        'cargar XML
        Dim drwData_AviD As System.Data.DataRow = Nothing

        ' Exceptions from a missing or malformed file propagate to the caller, which checks that
        ' the file exists before calling.
        dtsData_AviDTemp.ReadXml(pstrPlantilla)
        If dtsData_AviDTemp Is Nothing = False Then
            drwData_AviDArr = dtsData_AviDTemp.Tables("AVISOARRIBO").Select
            If drwData_AviDArr Is Nothing = False Then
                For Each drwData_AviD In drwData_AviDArr
                    'preasignar los datos que vengan de la plantilla
                    Me.txtViaje.Text = ""

                    ' ToString turns a DBNull field into an empty string, so a blank template
                    ' column clears the matching box instead of leaving its old text.
                    Me.txtNombre_Buque.Text = drwData_AviD.Item("BUQUE").ToString
                    Me.txtIdBuque.Text = drwData_AviD.Item("IDBUQUE").ToString
                    Me.txtBandera.Text = drwData_AviD.Item("BANDERA").ToString
                    Me.txtTrb.Text = drwData_AviD.Item("TRB").ToString
                    Me.txtLetraDeLlamada.Text = drwData_AviD.Item("LETRADELLAMADA").ToString
                    Me.txtManga.Text = drwData_AviD.Item("MANGA").ToString
                    Me.txtEslora.Text = drwData_AviD.Item("ESLORA").ToString
                    Me.txtCalado.Text = drwData_AviD.Item("CALADO").ToString
                    Me.txtTrn.Text = drwData_AviD.Item("TRN").ToString
                    ' Both dates arrive as text, so the XML must hold them in a form the control's
                    ' Value accepts.
                    Me.dtpFechaEstimadaArribo.Value = drwData_AviD.Item("F_ETA").ToString
                    Me.dtpFechaEstimadaPartida.Value = drwData_AviD.Item("F_ETF").ToString

                    Me.txtMMSI.Text = drwData_AviD.Item("MMSI").ToString
                    Me.txtIdPais_Origen.Text = drwData_AviD.Item("IDPAISORIGEN").ToString
                    Me.txtPais_Origen.Text = drwData_AviD.Item("PAISORIGEN").ToString
                    Me.txtIdPais_Destino.Text = drwData_AviD.Item("IDPAISDESTINO").ToString
                    Me.txtPais_Destino.Text = drwData_AviD.Item("PAISDESTINO").ToString
                    Me.txtPuerto_Origen.Text = drwData_AviD.Item("PUERTOORIGEN").ToString
                    Me.txtIdPuerto_Origen.Text = drwData_AviD.Item("IDPUERTOORIGEN").ToString
                    Me.txtPuerto_Destino.Text = drwData_AviD.Item("PUERTODESTINO").ToString
                    Me.txtIdPuerto_Destino.Text = drwData_AviD.Item("IDPUERTODESTINO").ToString
                    Me.txtFacturar_A.Text = drwData_AviD.Item("CTEAFACTURAR").ToString

                    Me.txtIDTipo_Carga_Impo.Text = drwData_AviD.Item("IDTIPOCARGAIMPO").ToString
                    Me.txtTipo_Carga_Impo.Text = drwData_AviD.Item("TIPOCARGAIMPO").ToString
                    Me.txtDescrip_CargaImpo.Text = drwData_AviD.Item("DESCRIPCARGAIMPO").ToString

                    Me.txtIDTipo_Carga_Expo.Text = drwData_AviD.Item("IDTIPOCARGAEXPO").ToString
                    Me.txtTipo_Carga_Expo.Text = drwData_AviD.Item("TIPOCARGAEXPO").ToString
                    Me.txtDescrip_CargaExpo.Text = drwData_AviD.Item("DESCRIPCARGAEXPO").ToString

                    Me.txtTonelaje_Estimado_Impo.Text = drwData_AviD.Item("TONESTIMADAIMPO").ToString
                    Me.txtDescarga_Prevista_Impo.Text = drwData_AviD.Item("DESGPREVIMPO").ToString
                    Me.txtTonelaje_Estimado_Expo.Text = drwData_AviD.Item("TONESTIMADAEXPO").ToString
                    Me.txtCarga_Prevista_Expo.Text = drwData_AviD.Item("CARGPREVEXPO").ToString

                    Me.txtIDTipo_Carga_Cab_En.Text = drwData_AviD.Item("IDTIPOCARGACABENT").ToString
                    Me.txtTipo_Carga_Cab_En.Text = drwData_AviD.Item("TIPOCARGACABENT").ToString
                    Me.txtDescrip_Carga_Cab_En.Text = drwData_AviD.Item("DESCRIPCARGACABENT").ToString
                    Me.txtTonelaje_Estimado_Cab_En.Text = drwData_AviD.Item("TONESTIMADACABENT").ToString
                    Me.txtDescarga_Prevista_Cab_En.Text = drwData_AviD.Item("DESGPREVCABENT").ToString

                    Me.txtIDTipo_Carga_CabSal.Text = drwData_AviD.Item("IDTIPOCARGACABSAL").ToString
                    Me.txtTipo_Carga_Cab_Sal.Text = drwData_AviD.Item("TIPOCARGACABSAL").ToString
                    Me.txtDescrip_Carga_Cab_Sal.Text = drwData_AviD.Item("DESCRIPCARGACABSAL").ToString
                    Me.txtTonelaje_Estimado_Cab_Sal.Text = drwData_AviD.Item("TONESTIMADACABSAL").ToString
                    Me.txtDescarga_Prevista_Cab_Sal.Text = drwData_AviD.Item("CARGPREVCABSAL").ToString

                    'preasignar informacion de maniobra y agencia 
                    Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.Clear()
                    ' Clearing, then accepting, makes the load replace the lists rather than
                    ' append to them, and leaves no pending deletions behind.
                    Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.AcceptChanges()

                    Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.Clear()
                    Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.AcceptChanges()

                    Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.Clear()
                    Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.AcceptChanges()

                    'cargar las operaciones
                    drwData_AviDArr_Op = dtsData_AviDTemp.Tables("AVISOARRIBO_OP_BUQUE").Select
                    If drwData_AviDArr_Op.Length > 0 Then
                        For Each drwDataTemp In drwData_AviDArr_Op

                            ' Only the ID and name come from the template; the last two columns
                            ' are filled with empty strings. AcceptChanges after each add leaves
                            ' every loaded row unchanged, as if it had been stored.
                            Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.AddBUQUEOPERACION_SELECTRow(drwDataTemp.Item("IDOPERACION").ToString, drwDataTemp.Item("OPERACION").ToString, "", "")
                            Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.AcceptChanges()

                        Next
                    End If

                    'cargar los maniobristas
                    drwData_AviDArr_Op = dtsData_AviDTemp.Tables("AVISOARRIBO_MANIOBRISTA").Select
                    If drwData_AviDArr_Op.Length > 0 Then
                        For Each drwDataTemp In drwData_AviDArr_Op

                            ' Same pattern with one trailing empty column. The child tables are
                            ' read whole and are not filtered by the header row.
                            Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.AddMAN_SELECTRow(drwDataTemp.Item("IDMANIOBRISTA").ToString, drwDataTemp.Item("MANIOBRISTA").ToString, "")
                            Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.AcceptChanges()

                        Next
                    End If

                    'cargar las navieras
                    drwData_AviDArr_Op = dtsData_AviDTemp.Tables("AVISOARRIBO_NAVIERA").Select
                    If drwData_AviDArr_Op.Length > 0 Then
                        For Each drwDataTemp In drwData_AviDArr_Op
                            ' Navieras follow the same replace-then-fill pattern as the two lists
                            ' above.
                            Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.AddNAVIERAS_SELECTRow(drwDataTemp.Item("IDNAVIERA").ToString, drwDataTemp.Item("NAVIERA").ToString, "")
                            Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.AcceptChanges()

                        Next
                    End If

                    ' Only the first AVISOARRIBO row is used; any further header rows in the
                    ' template are ignored.
                    Exit For
                Next

            End If

        End If

    End Sub

  
    ''' <summary>
    ''' Acts as a one-shot button. Loading is allowed for a new document, or for one pending
    ''' approval whose processing company, company and user all match the logged-in user.
    ''' </summary>
    Private Sub chkAbrirPlantilla_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAbrirPlantilla.CheckedChanged
        If Me.chkAbrirPlantilla.Checked = True Then
            'validar que el documento este en Guardar, pend de Aprob
            If Me.gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or Me.gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Or _
               (Me.gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And _
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario) Then
                'ver si existe la plantilla
                If existeArchivo(Application.StartupPath & "\ORIGINAL\PlantillaAvisoDeArribo.xml") = True Then
                    ' The path is fixed, so there is exactly one template per installation, in the
                    ' ORIGINAL folder under the executable.
                    Me.cargarPlantillaDeDocumento(Application.StartupPath & "\ORIGINAL\PlantillaAvisoDeArribo.xml")
                    ' Unchecking re-raises this event, which then does nothing because Checked is
                    ' False. If the state is not allowed or the file is missing, the box stays
                    ' checked, and the next click only unchecks it.
                    Me.chkAbrirPlantilla.Checked = False
                End If
            End If

        End If

    End Sub


    ''' <summary>
    ''' Selecting everything on focus lets typing replace the value instead of appending to it.
    ''' </summary>
    Private Sub txtTipo_Carga_Cab_En_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTipo_Carga_Cab_En.GotFocus
        Me.txtTipo_Carga_Cab_En.SelectAll()
    End Sub

    ''' <summary>
    ''' Emptying the description also drops its ID, so a blank cargo type is not saved with a
    ''' leftover code.
    ''' </summary>
    Private Sub txtTipo_Carga_Cab_En_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTipo_Carga_Cab_En.LostFocus
        If Me.txtTipo_Carga_Cab_En.Text = "" Then
            Me.txtIDTipo_Carga_Cab_En.Text = ""
        End If
    End Sub

    Private Sub txtTipo_Carga_Cab_Sal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTipo_Carga_Cab_Sal.GotFocus
        Me.txtTipo_Carga_Cab_Sal.SelectAll()
    End Sub

    Private Sub txtTipo_Carga_Cab_Sal_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTipo_Carga_Cab_Sal.LostFocus
        ' Same pairing for outgoing cargo; the ID box here is named txtIDTipo_Carga_CabSal,
        ' without the underscore.
        If Me.txtTipo_Carga_Cab_Sal.Text = "" Then
            Me.txtIDTipo_Carga_CabSal.Text = ""

        End If
    End Sub

    Private Sub txtDescrip_Carga_Cab_En_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescrip_Carga_Cab_En.GotFocus
        Me.txtDescrip_Carga_Cab_En.SelectAll()
    End Sub

    Private Sub txtDescrip_Carga_Cab_Sal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescrip_Carga_Cab_Sal.GotFocus
        Me.txtDescrip_Carga_Cab_Sal.SelectAll()
    End Sub

    Private Sub txtTonelaje_Estimado_Cab_En_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTonelaje_Estimado_Cab_En.GotFocus
        Me.txtTonelaje_Estimado_Cab_En.SelectAll()
    End Sub

    Private Sub txtTonelaje_Estimado_Cab_Sal_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTonelaje_Estimado_Cab_Sal.GotFocus
        Me.txtTonelaje_Estimado_Cab_Sal.SelectAll()
    End Sub

    Private Sub txtDescarga_Prevista_Cab_En_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescarga_Prevista_Cab_En.GotFocus
        Me.txtDescarga_Prevista_Cab_En.SelectAll()
    End Sub

    ''' <summary>
    ''' Despite its name, the Handles clause binds this to txtDescarga_Prevista_Cab_Sal.
    ''' </summary>
    Private Sub txtDescarga_Prevista_Cab_Sal_En_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDescarga_Prevista_Cab_Sal.GotFocus
        Me.txtDescarga_Prevista_Cab_Sal.SelectAll()
    End Sub

    Private Sub txtMMSI_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMMSI.GotFocus
        Me.txtMMSI.SelectAll()
    End Sub


    ''' <summary>
    ''' Passing False deletes the selected rows without a confirmation prompt. The flag is set even
    ''' when nothing was selected, marking the attachment list as changed for later processing.
    ''' </summary>
    Private Sub btnBorrarArchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarArchivo.Click
        Me.gridArchivos.DeleteSelectedRows(False)
        Me.gblnSeModificaronArchivos = True
    End Sub

    ''' <summary>
    ''' Rows with an empty NID are skipped, and only users of company "1" may open the file.
    ''' </summary>
    Private Sub gridArchivos_DoubleClickCell(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickCellEventArgs) Handles gridArchivos.DoubleClickCell
        Dim strRuta As String = ""
        ' Passed unchanged to mostrarContenidoDeArchivo as the content type.
        Dim strTipoContenido As String = "L"
        '---------------------------------------------
        '-- PERMITIR VER EL ARCHIVO SOLO SI EXISTE  --
        '-- EN LA COMPAÑÍA 1 AL HACER DOBLE CLICK   --
        '---------------------------------------------

        If Me.gridArchivos.ActiveRow.Cells("NID").Value.Equals("") = False Then
            If PAR_DatosUsuario.nidempresa = "1" Then
                ' The file is fetched by its NID and name, and the returned path is handed to the
                ' viewer along with the document and NID.
                strRuta = obtenerDocumentoDeWs(Me.gridArchivos.ActiveRow.Cells("NID").Value, Me.gridArchivos.ActiveRow.Cells("NOMBRE").Value)
                mostrarContenidoDeArchivo(Me, Me.gobjDocumento, strRuta, "Contenido de Archivo", False, strTipoContenido, Me.gridArchivos.ActiveRow.Cells("NID").Value)
            End If
        End If
    End Sub


    ''' <summary>
    ''' busquedaEnCatalogo returns a 1-based Collection in which item 1 is the ID and item 2 is the
    ''' name. A Nothing or empty result leaves both boxes as they were. The Collection created by
    ''' New is replaced by the returned value.
    ''' </summary>
    Private Sub btnBuscarRemolcadores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarRemolcadores.Click
        Dim objData As New Collection

        objData = busquedaEnCatalogo("EMP_REMOLCADORES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not objData Is Nothing Then
            If objData.Count > 0 Then
                Me.txtIdRemolcador.Text = CStr(objData.Item(1))
                Me.txtNombreRemolcador.Text = CStr(objData.Item(2))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same lookup against the pilots catalog, filling the pilot ID and name pair.
    ''' </summary>
    Private Sub btnBuscarPilotos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPilotos.Click
        Dim objData As New Collection

        objData = busquedaEnCatalogo("EMP_PILOTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not objData Is Nothing Then
            If objData.Count > 0 Then
                Me.txtIdPiloto.Text = CStr(objData.Item(1))
                Me.txtNombrePilotos.Text = CStr(objData.Item(2))
            End If
        End If
    End Sub

    Private Sub txtNombreRemolcador_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombreRemolcador.GotFocus
        Me.txtNombreRemolcador.SelectAll()
    End Sub

    ''' <summary>
    ''' Clearing the tugboat name also clears its ID, keeping the pair consistent.
    ''' </summary>
    Private Sub txtNombreRemolcador_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombreRemolcador.LostFocus
        If Me.txtNombreRemolcador.Text = "" Then
            Me.txtIdRemolcador.Text = ""
        End If
    End Sub

    Private Sub txtNombrePilotos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombrePilotos.GotFocus
        Me.txtNombrePilotos.SelectAll()
    End Sub

    ''' <summary>
    ''' Clearing the pilot name also clears its ID, keeping the pair consistent.
    ''' </summary>
    Private Sub txtNombrePilotos_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNombrePilotos.LostFocus
        If Me.txtNombrePilotos.Text = "" Then
            Me.txtIdPiloto.Text = ""
        End If
    End Sub


End Class
