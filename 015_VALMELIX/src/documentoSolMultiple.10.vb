' Builds an XML snapshot of the request as it was loaded, drives signing and self-assignment of
' the current document, and steps through the parent form's document list. It also routes toolbar
' buttons to the form's actions, fills capture fields from catalog and web-service lookups, and
' opens the goods editor dialog. The members share state through fields: gobjSolicitudMultiple
' holds the loaded request, gobjDocumento the document and DS_AuxDoctoSolicitudMultiple the
' captured goods. The gblnSeModifico flags are set by editarMercancia and read by
' crearDocumentoOrigen, so goods edits must happen before the snapshot is built. Navigation moves
' gintPosicion over gobjParent.glstDocumentos and reloads the form through Init.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports System.Data.OleDb
Imports System.Data.SqlClient

Imports VALMELIX.mdlGenerales
Imports VALMELIX.mdlGeneralesEX
Imports VALMELIX.documentoSolMultiple


Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

#Region "Declaraciones Locales"
#End Region


#Region "Crear XML Con Datos Del Documento"
    ''' <summary>
    ''' Returns the XML of a typed dataset holding one header row plus one cargo row per non-null
    ''' goods entry. On any exception it shows the message and returns an empty string, so callers
    ''' get "" rather than an exception and must test for it.
    ''' </summary>
    Private Function crearDocumentoOrigen() As String
        Dim dsDoctoOrigen As New DS_doctoSolicitudMultipleRECTI
        Dim drNuevoRow() As DataRow = Nothing

        Dim lstrXMLOrigen As String
        Dim lstrTipoArticulo As String = ""
        Dim lstrSeModificoAlgo As String = "N"
        Dim lintFila As Integer = 0
        Dim lintColumna As Integer = 0

        Try
            ' Both tables are emptied and accepted so the serialized XML carries only the rows
            ' added below.
            dsDoctoOrigen.SOLMULTIPLE_CARGA_ORIGEN.Clear()
            dsDoctoOrigen.SOLMULTIPLE_CARGA_ORIGEN.AcceptChanges()
            dsDoctoOrigen.SOLMULTIPLE_ORIGEN.Clear()
            dsDoctoOrigen.SOLMULTIPLE_ORIGEN.AcceptChanges()

            'Evaluar Si El Documento Se Modificó 
            If gobjSolicitudMultiple.Tipo_Maniobra.ToString = "E" Then
                ' For maniobra "E" only the destination port is compared; any maniobra other than
                ' "E" or "I" leaves the flag at "N". The comparison is between the stored value's
                ' ToString and the text box text, so a stored value whose text differs from what
                ' is typed (for example a number shown with different formatting) counts as a
                ' change.
                If gobjSolicitudMultiple.Puerto_Destino.ToString <> txtPuertoDestino.Text Then lstrSeModificoAlgo = "S"
            ElseIf gobjSolicitudMultiple.Tipo_Maniobra.ToString = "I" Then
                ' For maniobra "I" a change in destination port, voyage or bill of lading marks
                ' the document as modified. Or evaluates all three comparisons, which gives the
                ' same result as OrElse here.
                If gobjSolicitudMultiple.Puerto_Destino.ToString <> txtPuertoDestino.Text _
                    Or gobjSolicitudMultiple.Vid.ToString <> txtViaje.Text _
                    Or gobjSolicitudMultiple.Id_mcia.ToString <> txtConocimiento.Text Then
                    lstrSeModificoAlgo = "S"
                End If
            End If

            ' The header row stores the values as originally loaded, not the current text boxes.
            ' Only the flag columns reflect edits: the computed header flag, then the cargo,
            ' container and vehicle flags turned from Booleans into "S" or "N".
            dsDoctoOrigen.SOLMULTIPLE_ORIGEN.AddSOLMULTIPLE_ORIGENRow _
                (gobjSolicitudMultiple.Nid, _
                gobjDocumento.nid, _
                gobjSolicitudMultiple.Tipo_Maniobra, _
                gobjSolicitudMultiple.Estado, _
                gobjSolicitudMultiple.Articulo, _
                gobjSolicitudMultiple.Fecha_Solicitud, _
                gobjSolicitudMultiple.Puerto_Destino, _
                gobjSolicitudMultiple.Puerto_Descarga, _
                gobjSolicitudMultiple.Buque, _
                gobjSolicitudMultiple.Patente, _
                gobjSolicitudMultiple.Folio_Entrada, _
                gobjSolicitudMultiple.Fecha_Entrada, _
                gobjSolicitudMultiple.Fecha_Rectificacion, _
                gobjSolicitudMultiple.Folio_Programacion, _
                gobjSolicitudMultiple.Fecha_Programacion, _
                gobjSolicitudMultiple.Pedimento, _
                gobjSolicitudMultiple.Regimen, _
                gobjSolicitudMultiple.FEta, _
                gobjSolicitudMultiple.Booking, _
                gobjSolicitudMultiple.Vid, _
                gobjSolicitudMultiple.Id_mcia, _
                gobjSolicitudMultiple.Registro, _
                gobjSolicitudMultiple.Cliente, _
                gobjSolicitudMultiple.Rfc, _
                gobjSolicitudMultiple.Direccion, _
                gobjSolicitudMultiple.Ciudad, _
                gobjSolicitudMultiple.Cp, _
                gobjSolicitudMultiple.Linea_Trans, _
                gobjSolicitudMultiple.Chofer, _
                gobjSolicitudMultiple.Placas, _
                gobjSolicitudMultiple.No_Economico, _
                gobjSolicitudMultiple.No_Licencia, _
                gobjSolicitudMultiple.IdRecinto_Desde, _
                gobjSolicitudMultiple.IdRecinto_Hasta, _
                gobjSolicitudMultiple.Rfc_Responsable, _
                gobjSolicitudMultiple.Nombre_Responsable, _
                gobjSolicitudMultiple.Representante, _
                lstrSeModificoAlgo, _
                IIf(gblnSeModificoCarga = True, "S", "N"), _
                IIf(gblnSeModificoContenedores = True, "S", "N"), _
                IIf(gblnSeModificoVehiculos = True, "S", "N"))

            ' Accepting marks the new row as unchanged before it is read back as a parent.
            dsDoctoOrigen.SOLMULTIPLE_ORIGEN.AcceptChanges()

            ' Select with no filter returns every row, and the table holds only the row just
            ' added, so index 0 is the header used as parent for each cargo row.
            drNuevoRow = dsDoctoOrigen.SOLMULTIPLE_ORIGEN.Select
            'Cargar Las Cargas Originales
            If gobjSolicitudMultiple.Mercancias IsNot Nothing AndAlso _
                gobjSolicitudMultiple.Mercancias.Length > 0 Then
                ' gobjSMMercancias is pointed at the request's goods array and stays set after
                ' this method returns.
                gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                ' lintFila is the last index and lintColumna walks 0 to it. For example, three
                ' entries give indexes 0 to 2, and any Nothing entry is skipped without adding a
                ' row.
                lintFila = gobjSolicitudMultiple.Mercancias.Length - 1
                For lintColumna = 0 To lintFila
                    If gobjSMMercancias(lintColumna) IsNot Nothing Then
                        ' The packaging code is looked up in the main form's catalog dataset to
                        ' fill the article type column of the cargo row.
                        lstrTipoArticulo = buscarEmbalaje(FPrincipal.DS_CATALOGOS, gobjSMMercancias(lintColumna).Embalaje)

                        ' Passing drNuevoRow(0) as the first argument links each cargo row to the
                        ' header row through the dataset relation.
                        dsDoctoOrigen.SOLMULTIPLE_CARGA_ORIGEN.AddSOLMULTIPLE_CARGA_ORIGENRow _
                        (drNuevoRow(0), _
                        gobjSMMercancias(lintColumna).Ptda, _
                        gobjSMMercancias(lintColumna).Embalaje, _
                        lstrTipoArticulo, _
                        gobjSMMercancias(lintColumna).Marcas, _
                        gobjSMMercancias(lintColumna).DescMercancia, _
                        gobjSMMercancias(lintColumna).Cantidad, _
                        gobjSMMercancias(lintColumna).Peso, _
                        gobjSMMercancias(lintColumna).Imo, _
                        gobjSMMercancias(lintColumna).Voluminoso, _
                        gobjSMMercancias(lintColumna).Un, _
                        gobjSMMercancias(lintColumna).FolioDeposito)
                        dsDoctoOrigen.SOLMULTIPLE_CARGA_ORIGEN.AcceptChanges()
                    End If
                Next
            End If

            dsDoctoOrigen.AcceptChanges()
            ' Assigning to the function name sets the return value to the whole dataset serialized
            ' as XML.
            crearDocumentoOrigen = dsDoctoOrigen.GetXml

        Catch ex As Exception
            MsgBox(ex.Message)
            crearDocumentoOrigen = ""
        End Try

    End Function
#End Region

#Region "AUTOFIRMAR DOCUMENTO"
    ''' <summary>
    ''' Has no declared return type, so it returns an Object holding a Boolean. File names derive
    ''' from the document code: code "ABC" gives "ABC.xml" for the normalized document and
    ''' "fABC.xml" for the signed one.
    ''' </summary>
    Private Function firmarDocumentoDigitalmente()
        Dim lstrArchivoFirmado As String
        Dim lstrArchivoXML As String
        Dim lobjDocumento As New DS_doctoSolicitudMultiple
        Dim lblnDocumentoFirmado As Boolean

        lstrArchivoXML = gobjDocumento.codigo & ".xml"
        lstrArchivoFirmado = "f" & gobjDocumento.codigo & ".xml"
        lblnDocumentoFirmado = False

        'Crear El Documento Normalizado Con La Info Del Documento
        lobjDocumento = crearDocumentoParaFirma(lstrArchivoXML)

        ' When crearDocumentoParaFirma returns Nothing the signing dialog is skipped and False is
        ' returned.
        If lobjDocumento IsNot Nothing Then
            ' The result of the signing process is the only value returned as True.
            lblnDocumentoFirmado = mostrarProcesoDeFirma(lobjDocumento, lstrArchivoXML, lstrArchivoFirmado, Me, gobjDocumento.nid, Nothing, gobjDocumento.tipodocumento, True)
        End If

        Return lblnDocumentoFirmado
    End Function
#End Region

#Region "AUTOASIGNACIÓN DEL DOCUMENTO"
    Private Function autoasignarDocumento() As Boolean
        Dim lblnDocumentoAutoAsignado As Boolean = False
        ' Self-assignment is attempted only while the document has no assignee id. A False result
        ' therefore means either it was already assigned, or autoasignar reported failure.
        If gobjDocumento.nidautoasignado = "" Then
            lblnDocumentoAutoAsignado = gobjDocumento.autoasignar("", "")
        End If

        Return lblnDocumentoAutoAsignado
    End Function
#End Region

#Region "MOVERSE ENTRE DOCUMENTOS DEL GLSTDOCUMENTOS"
    ''' <summary>
    ''' Moves to the next document, clamped at the last index. For example, with 5 documents and
    ''' gintPosicion 2 it loads index 3. At index 4 it disables the right button, stays at 4 and
    ''' reloads that same document.
    ''' </summary>
    Private Sub unDocumentoAdelante()
        Dim lintMaxPosicion As Integer
        Dim lobjDocto As clDocumento = Nothing
        lintMaxPosicion = 0

        ' The first forward step out of the initial list enables the left button so the user can
        ' return.
        If gblnesListaInicial = True Then
            gblnesListaInicial = False
            tlbarBtnIzq.Enabled = True
        End If

        ' With no document list nothing changes, including the position.
        If gobjParent.glstDocumentos IsNot Nothing Then
            lintMaxPosicion = (gobjParent.glstDocumentos.Length) - 1
            If gintPosicion >= lintMaxPosicion Then
                tlbarBtnDer.Enabled = False
                gintPosicion = lintMaxPosicion
            Else
                gintPosicion = gintPosicion + 1
            End If
            lobjDocto = gobjParent.glstDocumentos(gintPosicion)
            ' Reloading through Init with SinAccion shows the selected document using its own
            ' process state, without running any document action.
            Init(lobjDocto.nidestado_proceso, lobjDocto, gobjParent, enumAccionesDeDocumento.SinAccion)
        End If
    End Sub
    ''' <summary>
    ''' Mirror of unDocumentoAdelante: at index 0 or below it disables the left button, pins the
    ''' position to 0 and reloads the first document; otherwise it steps back one.
    ''' </summary>
    Private Sub unDocumentoAtras()
        Dim lintMaxPosicion As Integer
        Dim lobjDocto As clDocumento = Nothing
        lintMaxPosicion = 0

        If gobjParent.glstDocumentos IsNot Nothing Then
            lintMaxPosicion = (gobjParent.glstDocumentos.Length) - 1
            If gintPosicion <= 0 Then
                tlbarBtnIzq.Enabled = False
                gintPosicion = 0
            Else
                gintPosicion = gintPosicion - 1
            End If
            lobjDocto = gobjParent.glstDocumentos(gintPosicion)
            Init(lobjDocto.nidestado_proceso, lobjDocto, gobjParent, enumAccionesDeDocumento.SinAccion)
        End If

    End Sub
#End Region

#Region "BOTONES DEL FORMA DE SOLICITUD MULTIPLEO"
    ''' <summary>
    ''' Toolbar handlers hold no logic of their own; each one forwards to a single form action.
    ''' </summary>
    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Salir()
    End Sub
    Private Sub tlbarBtnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnNuevo.Click
        Nuevo()
    End Sub
    Private Sub tlbarBtnGrabar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabar.Click
        Guardar()
    End Sub
    Private Sub tlbarBtnAprobar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAprobar.Click
        Aprobar()
    End Sub
    Private Sub tlbarBtnAutoasignar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnAutoasignar.Click
        AutoAsignar()
    End Sub
    Private Sub tlbarBtnRechazar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnRechazar.Click
        Rechazar()
    End Sub
    Private Sub tlbarBtnCopiarDocumento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCopiarDocumento.Click
        Copiar()
    End Sub
    Private Sub tlbarBtnDesHacer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnDesHacer.Click
        Deshacer()
    End Sub
    Private Sub tlbarBtnIncidencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIncidencias.Click
        ' Opens the incidences of the current document through the general module.
        mdlGenerales.mostrarIncidencias(gobjDocumento)
    End Sub
    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        imprimirDocumento()
    End Sub
    Private Sub tlbarBtnIzq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIzq.Click
        unDocumentoAtras()
    End Sub
    Private Sub tlbarBtnDer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnDer.Click
        unDocumentoAdelante()
    End Sub
    Private Sub tlbarBtnRectificar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnRectificar.Click
        habilitarCapturaEnRectificaciones()
    End Sub
#End Region

#Region "FUNCION PARA EXTRAER VIAJE DEL WS"
    ''' <summary>
    ''' Queries the web-service catalog of scheduled voyages, filtered by the ship id in txtIdBuque.
    ''' A Nothing response leaves every field untouched.
    ''' </summary>
    Private Sub buscarViajesPorBuque()
        Dim lcolRespuesta As New Collection
        lcolRespuesta = busquedaEnCatalogo("BUQUESPROGRAMADOSPORID", "WS", txtIdBuque.Text, "", "CATALOGOS", "B", "", Nothing, True, Nothing)
        If lcolRespuesta IsNot Nothing Then
            If lcolRespuesta.Count > 0 Then
                ' Item 1 of the selected result is the voyage.
                txtViaje.Text = lcolRespuesta.Item(1)
                ' Items 5 and 6 are joined with a space and assigned to the picker's Value, so
                ' together they must read as a date and time.
                dtpFechaEstimadaArribo.Value = lcolRespuesta.Item(5) & " " & lcolRespuesta.Item(6)
            Else
                ' With no voyages the user is told, the voyage is cleared, and for maniobra "E" it
                ' is set to "0" instead of left empty.
                MsgBox("No existen viajes programados para este buque")
                txtViaje.Text = ""
                If cmbTipoDeManiobra.Value = "E" Then
                    txtViaje.Text = "0"
                End If
            End If
        End If
    End Sub
#End Region

#Region "FUNCION PARA EXTRAER VIAJE DEL WS"
    ''' <summary>
    ''' Lists all scheduled and berthed voyages without a ship filter, then fills the voyage, ship
    ''' id, ship name and arrival date from items 1, 2, 3, 5 and 6. An empty result leaves every
    ''' field as it was and shows no message.
    ''' </summary>
    Private Sub buscarTodosLosViajesWS()
        Dim lcolRespuesta As New Collection
        lcolRespuesta = busquedaEnCatalogo("BUQUESPROGRAMADOS_ATRACADOS", "WS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If lcolRespuesta IsNot Nothing Then
            If lcolRespuesta.Count > 0 Then
                txtViaje.Text = lcolRespuesta.Item(1)
                txtIdBuque.Text = lcolRespuesta.Item(2)
                lblNombreDelBuque.Text = lcolRespuesta.Item(3)
                dtpFechaEstimadaArribo.Value = lcolRespuesta.Item(5) & " " & lcolRespuesta.Item(6)
            End If
        End If
    End Sub
#End Region

#Region "FUNCIONES DEL FORMA DE MERCANCIA"
    ''' <summary>
    ''' Opens the goods editor modally over the form's goods dataset, passing the goods type,
    ''' maniobra, patente and document. After the dialog closes, it takes back the dialog's dataset
    ''' and its modified flag.
    ''' </summary>
    Private Sub editarMercancia(ByVal pTipoDeMercancia As String)

        Dim lfrmMercancia As documentoSolMultipleMercancias = Nothing

        If lfrmMercancia Is Nothing Then
            lfrmMercancia = New documentoSolMultipleMercancias
            lfrmMercancia.Init(DS_AuxDoctoSolicitudMultiple, pTipoDeMercancia, cmbTipoDeManiobra.Value, txtPatente.Text, gobjDocumento)
            lfrmMercancia.ShowDialog()
            ' The form's dataset is replaced by whatever the dialog exposes, so edits made in the
            ' dialog become the form's data.
            DS_AuxDoctoSolicitudMultiple = lfrmMercancia.gdsInformacion

            ' "Carga" and "CargaPorFolio" set the same cargo flag, which crearDocumentoOrigen
            ' writes into the snapshot. A type not listed changes no flag.
            Select Case pTipoDeMercancia
                Case "Contenedor"
                    gblnSeModificoContenedores = lfrmMercancia.gblSeModificoColeccion
                Case "Vehiculo"
                    gblnSeModificoVehiculos = lfrmMercancia.gblSeModificoColeccion
                Case "Carga", "CargaPorFolio"
                    gblnSeModificoCarga = lfrmMercancia.gblSeModificoColeccion
                Case "Almacen"
                    gblnSeModificoMovimientos = lfrmMercancia.gblSeModificoColeccion
            End Select

        Else
            lfrmMercancia = Nothing
            lfrmMercancia = New documentoSolMultipleMercancias
            lfrmMercancia.Init(DS_AuxDoctoSolicitudMultiple, pTipoDeMercancia, cmbTipoDeManiobra.Value, txtPatente.Text, gobjDocumento)
            lfrmMercancia.ShowDialog()
            DS_AuxDoctoSolicitudMultiple = lfrmMercancia.gdsInformacion

            Select Case pTipoDeMercancia
                Case "Contenedor"
                    gblnSeModificoContenedores = lfrmMercancia.gblSeModificoColeccion
                Case "Vehiculo"
                    gblnSeModificoVehiculos = lfrmMercancia.gblSeModificoColeccion
                Case "Carga", "CargaPorFolio"
                    gblnSeModificoCarga = lfrmMercancia.gblSeModificoColeccion
                Case "Almacen"
                    gblnSeModificoMovimientos = lfrmMercancia.gblSeModificoColeccion
            End Select
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here once
        ' its data has been read.
        lfrmMercancia.Dispose()

    End Sub

    ''' <summary>
    ''' Shows the vehicles or the containers tab from the packaging codes in the cargo grid. The
    ''' loop stops once both tabs are shown, so a row of either group shows its tab whatever the
    ''' order of the rows, and it never hides a tab.
    ''' </summary>
    Private Sub muestraGridAutosOContenedores()
        Dim li As Integer = 0
        If gridCarga.Rows.Count > 0 Then
            For li = 0 To gridCarga.Rows.Count - 1
                If gridCarga.Rows(li).Cells("embalaje").Value.ToString = "16" Or _
                    gridCarga.Rows(li).Cells("embalaje").Value.ToString = "133" Or _
                    gridCarga.Rows(li).Cells("embalaje").Value.ToString = "101" Or _
                    gridCarga.Rows(li).Cells("embalaje").Value.ToString = "109" Then
                    utabVehiculos.Tab.Visible = True
                    If utabContenedores.Tab.Visible Then Exit For
                ElseIf gridCarga.Rows(li).Cells("embalaje").Value.ToString = "1" Then
                    utabContenedores.Tab.Visible = True
                    If utabVehiculos.Tab.Visible Then Exit For
                End If
            Next
        End If
        ' Prefixing "0" lets empty text convert to 0 and keeps digits intact: "" gives 0 and "2"
        ' gives "02", which is 2. Text that is not numeric makes CInt throw.
        If (CInt("0" & txtTipoDeArticulo.Text) = 1) Or (CInt("0" & txtTipoDeArticulo.Text) = 2) Then
            ' Only for article types 1 and 2, captured containers or vehicles whose tab stayed
            ' hidden are dropped from the dataset after a warning. The packaging no longer calls
            ' for them.
            If gridContenedores.Rows.Count > 0 And utabContenedores.Tab.Visible = False Then
                MsgBox("Cambio el tipo de embalaje, los contenedores capturados serán eliminados")
                ' Clearing and accepting removes the rows without leaving them pending as
                ' deletions.
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Clear()
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
                utabContenedores.Tab.Visible = False
            End If
            If gridVehiculos.Rows.Count > 0 And utabVehiculos.Tab.Visible = False Then
                MsgBox("Cambio el tipo de embalaje, los vehiculos capturados serán eliminados")
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Clear()
                DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
                utabVehiculos.Tab.Visible = False
            End If
        End If
    End Sub
    Private Sub btnEditarCarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarCarga.Click
        ' Article types 3, 4 and 5 edit cargo by deposit folio; any other value, including empty,
        ' uses plain cargo.
        If (CInt("0" & txtTipoDeArticulo.Text) = 3) Or (CInt("0" & txtTipoDeArticulo.Text) = 4) Or (CInt("0" & txtTipoDeArticulo.Text) = 5) Then
            editarMercancia("CargaPorFolio")
        Else
            editarMercancia("Carga")
        End If
        ' Tabs are re-evaluated right after editing, so a changed packaging code shows or removes
        ' container and vehicle capture at once.
        muestraGridAutosOContenedores()
    End Sub
    Private Sub btnEditarContenedor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarContenedor.Click
        editarMercancia("Contenedor")
    End Sub
    Private Sub btnEditarVehiculo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarVehiculo.Click
        editarMercancia("Vehiculo")
        ' Once the vehicles are edited, weight and vehicle count are validated against the new
        ' list.
        validarPesoYCantidadDeAutos()
    End Sub
    Private Sub btnEditarAlmacen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarAlmacen.Click
        editarMercancia("Almacen")
    End Sub
#End Region

#Region "CAMBIOS DE INFORMACION DE LOS CONTROLES DE CAPTURA"
    Private Sub cmbTipoDeManiobra_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTipoDeManiobra.ValueChanged
        ' Each change of maniobra type re-runs the traffic-type validation.
        validarTipoDeTrafico()
    End Sub
#End Region

#Region "FUNCIONES DE BUSQUEDA DE INFORMACION AL DAR CLIC EN BOTONES"
    ''' <summary>
    ''' Item 1 of the ship catalog result becomes the ship id and item 2 its name. The id must be
    ''' written before buscarViajesPorBuque runs, because that lookup filters by txtIdBuque.
    ''' </summary>
    Private Sub btnBuscarBuque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarBuque.Click
        Dim lcolResultado As New Collection
        lcolResultado = busquedaEnCatalogo("BUQUES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If lcolResultado IsNot Nothing Then
            If lcolResultado.Count > 0 Then
                txtIdBuque.Text = lcolResultado.Item(1)
                lblNombreDelBuque.Text = lcolResultado.Item(2)
                buscarViajesPorBuque()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Items 1 to 5 of the client result fill, in order, RFC, name, address, city and postal code.
    ''' </summary>
    Private Sub btnBuscarCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarCliente.Click
        Dim lcolResultado As New Collection
        lcolResultado = busquedaEnCatalogo("CLIENTES", "DS", "", "", "CLIENTES", "", "", Nothing, True, Nothing)

        If lcolResultado IsNot Nothing Then
            If lcolResultado.Count > 0 Then
                txtRfcCliente.Text = lcolResultado.Item(1)
                txtNombreCliente.Text = lcolResultado.Item(2)
                txtDireccion.Text = lcolResultado.Item(3)
                txtCiudad.Text = lcolResultado.Item(4)
                txtCp.Text = lcolResultado.Item(5)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the destination port, which crearDocumentoOrigen compares against the stored value to
    ''' flag a change.
    ''' </summary>
    Private Sub btnBuscarPuertoDestino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPuertoDestino.Click
        Dim lcolResultado As New Collection
        lcolResultado = busquedaEnCatalogo("PUERTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If lcolResultado IsNot Nothing Then
            If lcolResultado.Count > 0 Then
                txtPuertoDestino.Text = lcolResultado.Item(1)
                lblNombrePuertoDestino.Text = lcolResultado.Item(2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Uses the same port catalog as the destination search but fills the discharge port fields.
    ''' </summary>
    Private Sub btnBuscarPuertoDescarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPuertoDescarga.Click
        Dim lcolResultado As New Collection
        lcolResultado = busquedaEnCatalogo("PUERTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If lcolResultado IsNot Nothing Then
            If lcolResultado.Count > 0 Then
                txtPuertoDescarga.Text = lcolResultado.Item(1)
                lblNombrePuertoDescarga.Text = lcolResultado.Item(2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Searches all voyages, not only those of the ship already chosen, and can overwrite the ship
    ''' fields.
    ''' </summary>
    Private Sub btnBuscarViajePorBuque_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarViajePorBuque.Click
        buscarTodosLosViajesWS()
    End Sub
#End Region
End Class
