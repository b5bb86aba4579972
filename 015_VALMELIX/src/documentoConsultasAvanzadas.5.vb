' Implements an advanced document query window. A search runs the query into gridConsulta, then
' AjustaGrid shows or hides the ship, voyage and customs-movement columns according to the user's
' permissions. Catalog lookup buttons fill the company, ship and voyage filter boxes from
' busquedaEnCatalogo results. A mouse press on the grid reads the selected document and enables
' the copy or generate-exit context items from its customs flow, movement type, company and state.
' Those items then open the document through mostrarDocumento. Grid results can be exported to an
' Excel file or printed.
Partial Public Class documentoConsultasAvanzadas
    Inherits System.Windows.Forms.Form

#Region "Metodos y eventos propios de control de datos"
    Private Sub llamarFormaAduanaMultiple(ByVal pObjeto As Object _
                                        , ByVal pTipodocumento As String _
                                        , ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento)
        ' Any earlier reference in the shared gfrmAduanaMultiple is dropped and a new form is
        ' built, so each call opens a fresh window. pObjeto is late-bound and must expose
        ' nidestado_proceso, tipodocumento and nidrolusuario. Those values go to Init together
        ' with the object itself, this form and the initial action.
        If gfrmAduanaMultiple Is Nothing Then
            gfrmAduanaMultiple = New documentoAduanaMult
        Else
            gfrmAduanaMultiple = Nothing
            gfrmAduanaMultiple = New documentoAduanaMult
        End If
        ' The MDI parent is set before Init and Show so the child opens inside the main window.
        ' Setting TopMost after Show keeps it in front.
        gfrmAduanaMultiple.MdiParent = Mod_valmelix.FPrincipal
        gfrmAduanaMultiple.Init(pObjeto.nidestado_proceso _
                                    , pObjeto.tipodocumento _
                                    , pObjeto.nidrolusuario _
                                    , pObjeto _
                                    , Me _
                                    , penumAccionInicialDeDocumento)
        gfrmAduanaMultiple.Show()
        gfrmAduanaMultiple.TopMost = True
    End Sub
    ''' <summary>
    ''' Exports the grid rows to an .xls file the user picks. If the dialog is not accepted, the
    ''' method returns with the status left at the selecting message and no file written.
    ''' </summary>
    Private Sub imprimirXLS()
        statusbar.Text = "Seleccionando Archivo"
        SaveFileDialog1.FileName = "Reporte_Consulta"
        SaveFileDialog1.DefaultExt = "xls"
        SaveFileDialog1.Filter = "XLS files (*.xls)|*.xls"
        ' The dialog suggests Reporte_Consulta.xls in the application's start-up folder.
        SaveFileDialog1.InitialDirectory() = Application.StartupPath
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        statusbar.Text = "Generando Archivo de Excel"
        UltraGridExcelExporter1.Export(gridConsulta, SaveFileDialog1.FileName)
        statusbar.Text = "Archivo Generado en " + SaveFileDialog1.FileName
    End Sub

    ''' <summary>
    ''' Prints gridConsulta through the grid print document, naming the print job "Reporte
    ''' Consultas".
    ''' </summary>
    Private Sub imprimirDS()
        statusbar.Text = "Generando Reporte"
        UltraGridPrintDocument1.Grid = gridConsulta
        UltraGridPrintDocument1.DocumentName = "Reporte Consultas"
        UltraGridPrintDocument1.Print()
        statusbar.Text = "Archivo enviado a Impresion"
    End Sub
#End Region

#Region "Funciones para buscar solicitudes y obtener informacion"

    ''' <summary>
    ''' AjustaGrid runs after ejecutarConsulta because it looks up band 0 columns by key in the
    ''' refreshed grid layout.
    ''' </summary>
    Private Sub buscarDocumentos()
        statusbar.Text = "Ejecutando Consulta..."
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        ejecutarConsulta()

        AjustaGrid()

        statusbar.Text = "Proceso Terminado..."
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

#End Region

    Private Sub tlbarBtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnBuscar.Click
        buscarDocumentos()
    End Sub

    ''' <summary>
    ''' Only the Excel export is called from this button. The closing status text is written even
    ''' when the save dialog was cancelled.
    ''' </summary>
    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        statusbar.Text = "Generando Reportes a Excel e Impresora......"
        imprimirXLS()
        statusbar.Text = "Proceso de Impresión Terminado"
    End Sub

    Private Sub tlbarBtnSeguimiento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnSeguimiento.Click
        Dim lclDocumento As New clDocumento

        ' When obtenerDocumentoSeleccionado returns Nothing, no incident view is opened.
        lclDocumento = obtenerDocumentoSeleccionado()

        If Not lclDocumento Is Nothing Then
            mostrarIncidencias(lclDocumento)
        End If
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Close()
    End Sub

    Private Sub btnBuscarEmpresa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarEmpresa.Click
        Dim lcolStringResultado As New Collection
        ' The result Collection is 1-based. Item 1 is kept in Tag as the company key and item 2 is
        ' shown as the name. A Nothing or empty result leaves the box unchanged.
        lcolStringResultado = busquedaEnCatalogo("EMPRESAS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not lcolStringResultado Is Nothing Then
            If lcolStringResultado.Count > 0 Then
                txtEmpresa.Tag = lcolStringResultado.Item(1)
                txtEmpresa.Text = lcolStringResultado.Item(2)
            End If
        End If
    End Sub

    Private Sub txtEmpresa_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmpresa.LostFocus
        ' Clearing the text by hand also clears the stored key, so Tag and Text stay consistent.
        If txtEmpresa.Text = "" Then
            txtEmpresa.Tag = ""
        End If
    End Sub

    ''' <summary>
    ''' Resets the voyage and ship filters and the counter, then empties EJBDocumentos.
    ''' AcceptChanges afterwards leaves the table with no pending changes.
    ''' </summary>
    Private Sub btnLimpiarLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiarLista.Click
        lblContador.Text = ""
        txtViaje.Text = ""
        txtIdBuque.Text = ""
        txtNombre_Buque.Text = ""
        dsEdC.EJBDocumentos.Clear()
        dsEdC.EJBDocumentos.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Opens a BuquesDetalle window as an MDI child of the main form. If building or initialising
    ''' it throws, the handler creates another one and shows it without calling Init.
    ''' </summary>
    Private Sub prueba()
        Dim gfrmDetalle As BuquesDetalle
        Try

            If gfrmDetalle Is Nothing Then
                gfrmDetalle = New BuquesDetalle
                gfrmDetalle.Init()
                gfrmDetalle.MdiParent = Mod_valmelix.FPrincipal
                gfrmDetalle.Show()
                gfrmDetalle.TopMost = True
            Else
                gfrmDetalle.Show()
            End If
        Catch ex As Exception
            gfrmDetalle = Nothing
            gfrmDetalle = New BuquesDetalle
            gfrmDetalle.MdiParent = Mod_valmelix.FPrincipal
            gfrmDetalle.Show()
            gfrmDetalle.TopMost = True

        End Try

    End Sub

    Private Sub gridConsulta_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles gridConsulta.MouseDown
        Dim lclDocumento As clDocumento

        lclDocumento = obtenerDocumentoSeleccionado()

        ' Both menu items start disabled on every mouse press. They are enabled only for a
        ' selected document while the exit option is checked.
        mnuItemCopiar.Enabled = False
        mnuItemGeneraSalida.Enabled = False

        If Not lclDocumento Is Nothing Then
            If rbtnOpcionSal.Checked = True Then

                ' Customs documents, complex or simple flow, can only get Generate Exit. That
                ' requires a complex-flow "Entrada" whose flow company differs from the user's
                ' company and whose state is approved, in process, in review or completed. Any
                ' other type can be copied when approved, in review or completed, but not while in
                ' process.
                If validaSiesDocumentoAduanaFlujoComplejo(lclDocumento.tipodocumento) Or validaSiesDocumentoAduanaFlujoSencillo(lclDocumento.tipodocumento) Then
                    If validaSiesDocumentoAduanaFlujoComplejo(lclDocumento.tipodocumento) = True And gridConsulta.ActiveRow.Cells.Item("Aduanatipomovimiento").Value.Equals("Entrada") Then
                        ' Equals compares boxed values, so type and value must both match. A cell
                        ' holding a number does not equal a string with the same digits.
                        If gridConsulta.ActiveRow.Cells.Item("NID_EMPRESA_FLUJO").Value.Equals(PAR_DatosUsuario.nidempresa) = False Then
                            ' States are compared as the enum codes turned into text with CStr, so
                            ' estadodoc is expected to hold the numeric code as a string.
                            If lclDocumento.estadodoc = CStr(enumEstadoDocumento.Aprobado) _
                            Or lclDocumento.estadodoc = CStr(enumEstadoDocumento.EnProceso) _
                            Or lclDocumento.estadodoc = CStr(enumEstadoDocumento.EnRevision) _
                            Or lclDocumento.estadodoc = CStr(enumEstadoDocumento.Completado) Then
                                mnuItemGeneraSalida.Enabled = True
                            End If
                        End If
                    End If
                Else
                    If lclDocumento.estadodoc = CStr(enumEstadoDocumento.Aprobado) _
                        Or lclDocumento.estadodoc = CStr(enumEstadoDocumento.EnRevision) _
                        Or lclDocumento.estadodoc = CStr(enumEstadoDocumento.Completado) Then
                        mnuItemCopiar.Enabled = True

                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' This item is enabled only under the copy conditions checked in gridConsulta_MouseDown.
    ''' </summary>
    Private Sub mnuItemCopiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemCopiar.Click
        mostrarDocumento(enumAccionesDeDocumento.Copiar)
    End Sub

    Private Sub documentoConsultas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only users of company "1" get an automatic search on opening. It lists in-process
        ' documents from five days ago through today; opened on the 10th, the range runs from the
        ' 5th to the 10th.
        If PAR_DatosUsuario.nidempresa = "1" Then
            cmbEstadoDocumento.Value = enumEstadoDocumento.EnProceso
            dtpFechaDeInicio.Value = Date.Today.AddDays(-5)
            dtpFechaDeTermino.Value = Date.Today

            buscarDocumentos()
        End If
    End Sub

    Private Sub configuraForma(ByVal pblnModoAvanzado As Boolean)
        ' Advanced mode resets the type to "99", blanks the state and date filters, and gives the
        ' filter panel height 180 with results at y=226, height 261. Normal mode keeps the filter
        ' values and uses height 115 with results at y=167, height 320.
        If pblnModoAvanzado = True Then
            cmbTipoDeDocumento.Value = "99"
            cmbEstadoDocumento.Value = ""
            cmbEstadoDocumento.Text = ""
            dtpFechaDeInicio.Value = ""
            dtpFechaDeTermino.Value = ""
            ugpFiltros.Width = 884
            ugpFiltros.Height = 180
            ugpInformacion.Width = 884
            ugpInformacion.Height = 261
            ugpInformacion.Location = New System.Drawing.Point(12, 226)
        Else
            ugpFiltros.Width = 884
            ugpFiltros.Height = 115
            ugpInformacion.Width = 884
            ugpInformacion.Height = 320
            ugpInformacion.Location = New System.Drawing.Point(12, 167)
        End If
    End Sub

    ''' <summary>
    ''' Makes the entry folio, voyage id, ETA and ship name columns visible without hiding any
    ''' column.
    ''' </summary>
    Private Sub configurarGrid()
        gridConsulta.DisplayLayout.Bands(0).Columns.Item("Folio_Entrada").Hidden = False
        gridConsulta.DisplayLayout.Bands(0).Columns.Item("Vid").Hidden = False
        gridConsulta.DisplayLayout.Bands(0).Columns.Item("Eta").Hidden = False
        gridConsulta.DisplayLayout.Bands(0).Columns.Item("Nombre_Buque").Hidden = False
    End Sub

    Private Sub btnBuscarBuque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarBuque.Click
        Dim lcolStringResultado As New Collection
        lcolStringResultado = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not lcolStringResultado Is Nothing Then
            If lcolStringResultado.Count > 0 Then
                ' Item 1 is the ship key and item 2 its name. The voyage is cleared because an
                ' earlier voyage may belong to another ship.
                txtIdBuque.Text = lcolStringResultado.Item(1)
                txtNombre_Buque.Text = lcolStringResultado.Item(2)
                txtViaje.Text = ""
            End If
        End If
    End Sub

    Private Sub buscarTodosLosViajesWS()
        Dim lcolStringResultado As New Collection
        ' Uses source "WS" instead of "DS". The result carries voyage, ship key and ship name in
        ' items 1 to 3, so all three boxes are filled together.
        lcolStringResultado = busquedaEnCatalogo("BUQUESPROGRAMADOS_ATRACADOS", "WS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not lcolStringResultado Is Nothing Then
            If lcolStringResultado.Count > 0 Then
                txtViaje.Text = lcolStringResultado.Item(1)
                txtIdBuque.Text = lcolStringResultado.Item(2)
                txtNombre_Buque.Text = lcolStringResultado.Item(3)
            End If
        End If
    End Sub

    Private Sub btnBuscarViaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViaje.Click
        ' The wait cursor covers the catalog lookup and is restored once it returns.
        Me.Cursor = Cursors.WaitCursor
        buscarTodosLosViajesWS()
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub txtFolioSolicitudInicio_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFolioSolicitudInicio.LostFocus
        ' An empty end folio takes the start folio, turning one folio into a single-item range;
        ' start 1500 gives 1500 to 1500. An empty or "99" document type is then replaced by 10, so
        ' a folio search runs against type 10 rather than the advanced-mode value.
        If txtFolioSolicitudFin.Text = "" Then
            txtFolioSolicitudFin.Text = txtFolioSolicitudInicio.Text
            If cmbTipoDeDocumento.Value = "" Then
                cmbTipoDeDocumento.Value = 10
            ElseIf cmbTipoDeDocumento.Value = "99" Then
                cmbTipoDeDocumento.Value = 10
            End If
        End If
    End Sub

    ''' <summary>
    ''' All five optional columns are hidden first, then revealed per permission group. Any of eight
    ''' query permissions shows the customs movement column. The entry-voucher listing permission
    ''' shows entry folio and ship name. Berth and service permissions show voyage id, ETA and ship
    ''' name.
    ''' </summary>
    Private Sub AjustaGrid()

        ' re records whether any permission group matched. A user with only ConsultaEmbarcaciones
        ' sees the movement column while VID, ETA, FOLIO_ENTRADA and NOMBRE_BUQUE stay hidden.
        Dim re As Boolean = False

        gridConsulta.DisplayLayout.Bands(0).Columns.Item("ADUANATIPOMOVIMIENTO").Hidden = True
        gridConsulta.DisplayLayout.Bands(0).Columns.Item("VID").Hidden = True
        gridConsulta.DisplayLayout.Bands(0).Columns.Item("ETA").Hidden = True
        gridConsulta.DisplayLayout.Bands(0).Columns.Item("FOLIO_ENTRADA").Hidden = True
        gridConsulta.DisplayLayout.Bands(0).Columns.Item("NOMBRE_BUQUE").Hidden = True

        ' tieneElPermisoUsuario results are compared with "1", so only that exact text grants a
        ' group. Or, not OrElse, means every permission in the list is queried.
        If tieneElPermisoUsuario(permisoUsuario.ConsultalistadoBuquesProgramadosyAtracados).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.ConsultaEmbarcaciones).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.ConsultasdeSolicitudes).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.ConsultaSolicituddeServicios).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.ConsultadoSolicitudesdeAduana).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.ConsultadeMovimientos).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.ConsultadeJustificantesdeEntrada).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.ConsultaSolicitudAduanaConcentrador).Equals("1") Then
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("ADUANATIPOMOVIMIENTO").Hidden = False
            re = True
        End If
        If tieneElPermisoUsuario(permisoUsuario.ConsultalistadejustificantesdeEntrada).Equals("1") Then
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("FOLIO_ENTRADA").Hidden = False
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("NOMBRE_BUQUE").Hidden = False
            re = True
        End If
        If tieneElPermisoUsuario(permisoUsuario.ConsultaAtraquesAsignados).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.ConsultaAtraquesfinalizados).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.reporteDatosInicioFinOperaciones).Equals("1") Or tieneElPermisoUsuario(permisoUsuario.mantenimientoDeServicios).Equals("1") Then
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("VID").Hidden = False
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("ETA").Hidden = False
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("NOMBRE_BUQUE").Hidden = False
            re = True
        End If
        ' When no group matched, all five columns are shown.
        If re = False Then
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("ADUANATIPOMOVIMIENTO").Hidden = False
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("VID").Hidden = False
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("ETA").Hidden = False
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("FOLIO_ENTRADA").Hidden = False
            gridConsulta.DisplayLayout.Bands(0).Columns.Item("NOMBRE_BUQUE").Hidden = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected document with the generate-from-entry action. The item is enabled only
    ''' under the conditions in gridConsulta_MouseDown.
    ''' </summary>
    Private Sub mnuItemGeneraSalida_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuItemGeneraSalida.Click
        mostrarDocumento(enumAccionesDeDocumento.GenerardeEntrada)
    End Sub
End Class
