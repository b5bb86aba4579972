' Implements two parts of the multiple-request form: loading a request into its controls and
' grids, and starting or saving a document. Nuevo checks creation permission, clears the form,
' puts default emitter and responsible-party data in place and creates empty document objects.
' Guardar validates the form, then creates the document, adds detail, or updates it, depending on
' gEstadoDocumentoActual. After every successful save it rereads the request from gobjDocumento
' and calls mostrarDatos to refresh the screen. All three methods share the form-level gobj*
' objects, the gblnSeModifico* flags and the tables of DS_AuxDoctoSolicitudMultiple.
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinChart
Imports System.Drawing
Imports Infragistics.Win
Imports System.Math
Imports Infragistics.Win.UltraWinExplorerBar
Imports System.Data.SqlClient

Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

#Region "Funciones y Procedimientos Privados"

    ''' <summary>
    ''' Copies gobjDocumento and gobjSolicitudMultiple into the controls and rebuilds the six
    ''' auxiliary grid tables from the request's arrays. Passing False keeps the header block (code,
    ''' creation date, emitter, state) as it is and refreshes only the request data. If
    ''' gobjSolicitudMultiple is Nothing, only the header can change.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim intCont As Integer = 0
        If blnInicializaBloqueEncabezado Then
            ' The header values come from gobjDocumento, not from the request, so they are filled
            ' even when no request is loaded.
            txtCodigo.Text = gobjDocumento.codigo
            dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
            txtEmisor.Text = gobjDocumento.nombre_usuario
            txtEstado.Text = gobjDocumento.nombre_estadodoc
        End If

        If Not gobjSolicitudMultiple Is Nothing Then
            ' A freshly loaded request counts as unmodified, so every change flag starts False;
            ' the duplicate-vehicle flag is set again further down if that array exists.
            gblnSeModificoCarga = False
            gblnSeModificoContenedores = False
            gblnSeModificoVehiculos = False
            gblnSeModificoMovimientos = False
            gblnSeModificoRectificaciones = False
            gblnExistenVehiculosDuplicados = False
            ' Form options are set before any value is assigned. Articulo must convert to an
            ' integer through CInt, or this call throws before any control is filled.
            configuraOpcionesDeForma(gobjSolicitudMultiple.Tipo_Maniobra.ToString, CInt(gobjSolicitudMultiple.Articulo.ToString), gobjSolicitudMultiple.IdRecinto_Hasta.ToString, gobjSolicitudMultiple.Folio_Entrada.ToString)
            cmbTipoDeManiobra.Value = gobjSolicitudMultiple.Tipo_Maniobra.ToString
            txtTipoDeArticulo.Value = gobjSolicitudMultiple.Articulo.ToString
            cmbRegimen.Value = gobjSolicitudMultiple.Regimen
            ' The article label shows the name that obtenerNombrePorNid returns for the article
            ' code in the TIPOS_ARTICULOS catalog.
            lblNombreTipoDeArticulo.Text = obtenerNombrePorNid("TIPOS_ARTICULOS", gobjSolicitudMultiple.Articulo.ToString)
            dtpFechaEstimadaArribo.Value = gobjSolicitudMultiple.FEta
            dtpFechaFolio.Value = gobjSolicitudMultiple.Fecha_Entrada
            dtpFechaSolicitud.Value = gobjSolicitudMultiple.Fecha_Solicitud
            dtpFechaRectificacion.Value = gobjSolicitudMultiple.Fecha_Rectificacion
            ' The checkbox is cleared first, so a request whose Rectificado is anything other than
            ' "S" always appears unchecked.
            chkRectificado.Checked = False
            If gobjSolicitudMultiple.Rectificado.ToString = "S" Then
                chkRectificado.Checked = True
                dtpFechaRectificacion.Value = gobjSolicitudMultiple.Fecha_Rectificacion
            End If

            dtpFechaProgramacion.Value = gobjSolicitudMultiple.Fecha_Programacion
            txtFolioProgramacion.Text = gobjSolicitudMultiple.Folio_Programacion
            ' String concatenation with +, so the update date ends up as text after the fixed
            ' prefix.
            lblUltimaActualizacion.Text = "Ultima Act: " + gobjSolicitudMultiple.Fecha_actualizacion
            lblNombreDelBuque.Text = gobjSolicitudMultiple.Nombre_Buque
            lblNombrePuertoDescarga.Text = gobjSolicitudMultiple.Nombre_Puerto_Descarga
            lblNombrePuertoDestino.Text = gobjSolicitudMultiple.Nombre_Puerto_Destino
            txtBooking.Text = gobjSolicitudMultiple.Booking
            txtCiudad.Text = gobjSolicitudMultiple.Ciudad
            txtCp.Text = gobjSolicitudMultiple.Cp
            txtDireccion.Text = gobjSolicitudMultiple.Direccion
            txtFolioEntrada.Text = gobjSolicitudMultiple.Folio_Entrada
            txtIdBuque.Text = gobjSolicitudMultiple.Buque
            txtNombreCliente.Text = gobjSolicitudMultiple.Cliente
            txtPatente.Text = gobjSolicitudMultiple.Patente
            txtPedimento.Text = gobjSolicitudMultiple.Pedimento
            txtPuertoDescarga.Text = gobjSolicitudMultiple.Puerto_Descarga
            txtPuertoDestino.Text = gobjSolicitudMultiple.Puerto_Destino
            txtRegistro.Text = gobjSolicitudMultiple.Registro
            txtRfcCliente.Text = gobjSolicitudMultiple.Rfc
            txtViaje.Text = gobjSolicitudMultiple.Vid
            txtConocimiento.Text = gobjSolicitudMultiple.Id_mcia
            cmbRecintoOrigen.Value = gobjSolicitudMultiple.IdRecinto_Desde
            cmbRecintoDestino.Value = gobjSolicitudMultiple.IdRecinto_Hasta

            'Informacion Transportista
            txtNombreChofer.Text = gobjSolicitudMultiple.Chofer
            txtLineaTransportista.Text = gobjSolicitudMultiple.Linea_Trans
            txtNumeroEconomico.Text = gobjSolicitudMultiple.No_Economico
            txtPlacas.Text = gobjSolicitudMultiple.Placas
            txtNumeroLicencia.Text = gobjSolicitudMultiple.No_Licencia

            'Informacion Empresa Aduanal
            txtDCEmpAduanal.Text = gobjSolicitudMultiple.DC_emp_aduanal
            txtNombreEmpAduanal.Text = gobjSolicitudMultiple.Emp_aduanal

            'Informacion Responsable
            txtRFCResponsable.Text = gobjSolicitudMultiple.Rfc_Responsable
            txtNombreResponsable.Text = gobjSolicitudMultiple.Nombre_Responsable
            txtRepresentanteResponsable.Text = gobjSolicitudMultiple.Representante
            ' Copies the request's child arrays into the form-level references that the grid loops
            ' below and other form code read; Nothing here means that section has no data.
            gobjSMContenedores = gobjSolicitudMultiple.Contenedores
            gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
            gobjSMVehiculosDuplicados = gobjSolicitudMultiple.VehiculosDuplicados
            gobjSMMercancias = gobjSolicitudMultiple.Mercancias
            gobjSMRectificaciones = gobjSolicitudMultiple.Rectificaciones
            gobjSMMovAlmacenes = gobjSolicitudMultiple.MovAlmacenes

            'Poner Estado de Solicitud por Folio
            lblEstadoDeSolicitud.Text = ""
            ' Only the codes D, L and F produce a label; any other Estado leaves the label blank
            ' because it was cleared just above.
            If gobjSolicitudMultiple.Estado = "D" Then
                lblEstadoDeSolicitud.Text = "SOLICITUD DEPOSITADA"
            ElseIf gobjSolicitudMultiple.Estado = "L" Then
                lblEstadoDeSolicitud.Text = "SOLICITUD LIBERADA"
            ElseIf gobjSolicitudMultiple.Estado = "F" Then
                lblEstadoDeSolicitud.Text = "SOLICITUD FACTURADA"
            End If

            ' Or evaluates both sides, and the transfer tab appears when either warehouse combo
            ' has a value. This method only ever makes tabs visible, so a tab shown for an earlier
            ' request stays visible.
            If cmbRecintoOrigen.Value IsNot Nothing Or cmbRecintoDestino.Value IsNot Nothing Then
                Me.utabTransferencia.Tab.Visible = True
            End If
            ' Each table is cleared and accepted before it is refilled, so rows from a previous
            ' request are dropped without leaving pending deletions behind.
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
            'siempre se debe cargar la solicitud
            If Not gobjSMMercancias Is Nothing Then
                ' Null entries in the array are skipped, so the grid can have fewer rows than the
                ' array length.
                For intCont = 0 To gobjSMMercancias.Length - 1
                    If Not gobjSMMercancias(intCont) Is Nothing Then
                        ' The packaging description column is filled with what buscarEmbalaje
                        ' returns for the row's Embalaje code from FPrincipal.DS_CATALOGOS.
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AddSOLMULTIPLECARGARow(gobjSMMercancias(intCont).NidPadre, gobjSMMercancias(intCont).Ptda, gobjSMMercancias(intCont).Embalaje, buscarEmbalaje(FPrincipal.DS_CATALOGOS, gobjSMMercancias(intCont).Embalaje), gobjSMMercancias(intCont).Marcas, gobjSMMercancias(intCont).DescMercancia, gobjSMMercancias(intCont).Cantidad, gobjSMMercancias(intCont).Peso, gobjSMMercancias(intCont).Imo, gobjSMMercancias(intCont).Voluminoso, gobjSMMercancias(intCont).Un, gobjSMMercancias(intCont).FolioDeposito)
                        ' Accepting after each add marks loaded rows as Unchanged, so only rows
                        ' the user edits later show up as changes.
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
                        ' The packaging code decides which detail tab opens: codes 16, 133, 101
                        ' and 109 show the vehicles tab, and code 1 shows the containers tab. For
                        ' example, cargo rows with codes 16 and 1 together show both tabs.
                        If gobjSMMercancias(intCont).Embalaje = "16" Or gobjSMMercancias(intCont).Embalaje = "133" Or gobjSMMercancias(intCont).Embalaje = "101" Or gobjSMMercancias(intCont).Embalaje = "109" Then
                            utabVehiculos.Tab.Visible = True
                        ElseIf gobjSMMercancias(intCont).Embalaje = "1" Then
                            utabContenedores.Tab.Visible = True
                        End If
                    End If
                Next
            End If
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Clear()
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
            ' Any non-Nothing array shows the containers tab, even one of length zero.
            If Not gobjSMContenedores Is Nothing Then
                utabContenedores.Tab.Visible = True
                For intCont = 0 To gobjSMContenedores.Length - 1
                    'buscar Contenedores
                    If Not gobjSMContenedores(intCont) Is Nothing Then
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AddSOLMULTIPLECONTENEDORRow(gobjSMContenedores(intCont).NidPadre, gobjSMContenedores(intCont).Ptda, gobjSMContenedores(intCont).NumCont, gobjSMContenedores(intCont).Trafico, gobjSMContenedores(intCont).Sello, gobjSMContenedores(intCont).Tara, gobjSMContenedores(intCont).Capacidad, gobjSMContenedores(intCont).Estado, gobjSMContenedores(intCont).TipoM3, gobjSMContenedores(intCont).Peso)
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
                    End If
                Next
            End If
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Clear()
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
            ' Like containers, the vehicles tab depends only on the array being non-Nothing, not
            ' on it having rows.
            If Not gobjSMVehiculos Is Nothing Then
                utabVehiculos.Tab.Visible = True
                For intCont = 0 To gobjSMVehiculos.Length - 1
                    'buscar Vehiculos
                    If Not gobjSMVehiculos(intCont) Is Nothing Then
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AddSOLMULTIPLEVEHICULORow(gobjSMVehiculos(intCont).NidPadre, gobjSMVehiculos(intCont).Ptda, gobjSMVehiculos(intCont).Vin, gobjSMVehiculos(intCont).Marca, gobjSMVehiculos(intCont).Modelo, gobjSMVehiculos(intCont).Peso)
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
                    End If
                Next
            End If
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO_DUP.Clear()
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO_DUP.AcceptChanges()
            If Not gobjSMVehiculosDuplicados Is Nothing Then
                utabVehiculosDuplicados.Tab.Visible = True
                ' The duplicates flag turns True whenever the array exists. For example, an empty
                ' array still sets it and shows the tab even though the grid stays empty.
                gblnExistenVehiculosDuplicados = True
                For intCont = 0 To gobjSMVehiculosDuplicados.Length - 1
                    'buscar Vehiculos Duplicados
                    If Not gobjSMVehiculosDuplicados(intCont) Is Nothing Then
                        ' Duplicate rows also carry FolioDeposito and Buque, alongside the same
                        ' VIN, brand, model and weight columns as the vehicles table.
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO_DUP.AddSOLMULTIPLEVEHICULO_DUPRow(gobjSMVehiculosDuplicados(intCont).NidPadre, gobjSMVehiculosDuplicados(intCont).Ptda, gobjSMVehiculosDuplicados(intCont).FolioDeposito, gobjSMVehiculosDuplicados(intCont).Buque, gobjSMVehiculosDuplicados(intCont).Vin, gobjSMVehiculosDuplicados(intCont).Marca, gobjSMVehiculosDuplicados(intCont).Modelo, gobjSMVehiculosDuplicados(intCont).Peso)
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO_DUP.AcceptChanges()
                    End If
                Next
            End If
            'buscar Almacen
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.Clear()
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AcceptChanges()
            If Not gobjSMMovAlmacenes Is Nothing Then
                utabAlmacen.Tab.Visible = True
                For intCont = 0 To gobjSMMovAlmacenes.Length - 1
                    If Not gobjSMMovAlmacenes(intCont) Is Nothing Then
                        ' Each movement row holds the codes of warehouse, area, dock and handler
                        ' together with their display names, plus the Procesado value, all taken
                        ' straight from the object.
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AddSOLMULTIPLEALMACENRow(gobjSMMovAlmacenes(intCont).NidPadre, gobjSMMovAlmacenes(intCont).Ptda, gobjSMMovAlmacenes(intCont).Tipo_Mov, gobjSMMovAlmacenes(intCont).Cve_Concepto, gobjSMMovAlmacenes(intCont).Numero_Mov, gobjSMMovAlmacenes(intCont).Cantidad, gobjSMMovAlmacenes(intCont).Peso, gobjSMMovAlmacenes(intCont).Almacen, gobjSMMovAlmacenes(intCont).Area, gobjSMMovAlmacenes(intCont).Muelle, gobjSMMovAlmacenes(intCont).Maniobrista, gobjSMMovAlmacenes(intCont).Nombre_Almacen, gobjSMMovAlmacenes(intCont).Nombre_Area, gobjSMMovAlmacenes(intCont).Nombre_Muelle, gobjSMMovAlmacenes(intCont).Nombre_Maniobrista, gobjSMMovAlmacenes(intCont).Procesado)
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AcceptChanges()
                    End If
                Next
            End If
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.Clear()
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.AcceptChanges()
            ' Rectification rows keep the date, the observations and Info_original for each item.
            If Not gobjSMRectificaciones Is Nothing Then
                utabRectificaciones.Tab.Visible = True
                For intCont = 0 To gobjSMRectificaciones.Length - 1
                    If Not gobjSMRectificaciones(intCont) Is Nothing Then
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.AddSOLMULTIPLERECTIFICARow(gobjSMRectificaciones(intCont).NidPadre, gobjSMRectificaciones(intCont).Ptda, gobjSMRectificaciones(intCont).Fecha_rec, gobjSMRectificaciones(intCont).Observaciones, gobjSMRectificaciones(intCont).Info_original)
                        Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.AcceptChanges()
                    End If
                Next
            End If
        End If
    End Sub

#End Region

#Region "Funciones y Procedimientos Públicos"

    ''' <summary>
    ''' Starts a new document. It returns False only when validaPermisoDeCreacion rejects the
    ''' SolicitudMultiple type, after showing a message; otherwise it returns True.
    ''' </summary>
    Private Function Nuevo() As Boolean
        Dim objDrAA As DataRow = Nothing
        Dim bolResultado As Boolean = True

        If validaPermisoDeCreacion(enumTipoDocumento.SolicitudMultiple) Then
            ' Controls are enabled first and the fields the system fills in are then locked, so
            ' the user cannot edit code, emitter, creation date or state.
            habilitaDeshabilitaControles(Me, True)
            Me.txtCodigo.Enabled = False
            Me.txtEmisor.Enabled = False
            Me.dtpFechaDeCreacion.Enabled = False
            Me.txtEstado.Enabled = False
            gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar
            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            habilitaBotones(gEstadoDocumentoActual)
            ' limpiarControles runs after the state and buttons are set but before the defaults
            ' below, so the defaults are not wiped out.
            limpiarControles(Me)
            txtEmisor.Text = PAR_DatosUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            lblEstadoDeSolicitud.Text = ""
            'Buscar a Agente Aduanal
            objDrAA = buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, PAR_DatosUsuario.patente)
            txtPatente.Text = PAR_DatosUsuario.patente
            txtNombreResponsable.Text = PAR_DatosUsuario.NEmpresa
            txtRFCResponsable.Text = ""
            txtRepresentanteResponsable.Text = ""

            If Not objDrAA Is Nothing Then
                ' CStr requires these catalog columns to hold values that convert to text.
                txtNombreResponsable.Text = CStr(objDrAA("NOM_AGENTE"))
                txtRFCResponsable.Text = CStr(objDrAA("RFC"))
                txtRepresentanteResponsable.Text = CStr(objDrAA("REPRESENTANTE"))
            End If
            gobjDocumento = New clDocumento
            gobjSolicitudMultiple = New clSolMultiple
            ' The cargo, container and vehicle arrays start as empty arrays rather than Nothing,
            ' so loops over Length run zero times.
            gobjSMMercancias = New clSolMultipleCarga() {}
            gobjSMContenedores = New clSolMultipleContenedor() {}
            gobjSMVehiculos = New clSolMultipleVehiculo() {}
            gblnSeModificoCarga = False
            gblnSeModificoContenedores = False
            gblnSeModificoVehiculos = False
            gblnSeModificoMovimientos = False
            gblnSeModificoRectificaciones = False
            gblnExistenVehiculosDuplicados = False
            ' The new gobjDocumento mirrors the placeholder header text just written, and the
            ' creation date is kept as the string form of the current time.
            gobjDocumento.nombre_estadodoc = txtEstado.Text
            gobjDocumento.codigo = txtCodigo.Text
            gobjDocumento.nombre_usuario = txtEmisor.Text
            gobjDocumento.fechacreacion = CStr(Now())
            ' The template checkbox is shown and enabled only when PlantillaSolicitudMultiple.xml
            ' exists in the ORIGINAL folder under the application startup path.
            chkAbrirPlantilla.Visible = False
            If existeArchivo(Application.StartupPath & "\ORIGINAL\" + "PlantillaSolicitudMultiple.xml") = True Then
                chkAbrirPlantilla.Visible = True
                chkAbrirPlantilla.Enabled = True
            End If
            bolResultado = True
            ' Grid data sources are prepared before form options are set with fixed arguments
            ' (maniobra "E", article 1, empty warehouse and folio).
            inicializaDataSources()
            configuraOpcionesDeForma("E", 1, "", "")
        Else
            ' Without creation permission nothing on the form is changed.
            MsgBox("El Documento de Solicitud Multiple no debe ser creado por miembros de API")
            Return False
        End If
        Return bolResultado
    End Function

    ''' <summary>
    ''' Saves the form. The validation text collected by validaDatos is shown when validation fails,
    ''' and no save branch runs in that case.
    ''' </summary>
    Private Sub Guardar()
        Dim strMsgValidador As String = ""
        ' The wait cursor is set here and put back to Default at the end of every path through the
        ' method.
        Me.Cursor = Cursors.WaitCursor
        If validaDatos(strMsgValidador) Then
            ' A document in the NuevoAGuardar state is created from scratch; the pending and
            ' update states go through the reassignment check instead.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
                'mandar los datos a un documento 
                If generacionDeDocumento() Then
                    ' After a successful creation the state becomes PendienteDeAprobacion, so the
                    ' next save takes the update branch.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                    ' Local client, customs-firm and carrier data and the template are saved only
                    ' after the document itself was created.
                    guardarClienteLocal()
                    guardarEmpAALocal()
                    guardarTransportistaLocal()
                    guardarPlantilla()
                    ' The request is rebuilt from the saved document, so the screen shows the
                    ' saved values rather than what was typed. mostrarDatos with its default True
                    ' also refreshes the header.
                    gobjSolicitudMultiple = CType(gobjDocumento.obtenerDocumento(), clSolMultiple)
                    gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                    gobjSMContenedores = gobjSolicitudMultiple.Contenedores
                    gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
                    gobjSMVehiculosDuplicados = gobjSolicitudMultiple.VehiculosDuplicados
                    mostrarDatos()
                Else
                    ' On failure the state becomes ErrorEnDocumento, which neither save branch
                    ' handles, and habilitaBotones below receives that state.
                    gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                    MsgBox("Error en creación de documento, verifique su conexción de Internet")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Or _
                   gEstadoDocumentoActual = enumEstadoDeDocumento.EnEstadoDeActualizacion Then
                'validaAutoAsignacion ordena que si es necesario se tome el documento sobre escribiendo a la persona que lo tenía antes de guardar
                If validaAutoAsignacion(False) = True Then
                    ' When validaExistenciaDeDocumento returns False, only detail is generated
                    ' through generacionDeDocumentoDetalle; otherwise the whole document is
                    ' updated with "U".
                    If validaExistenciaDeDocumento() = False Then
                        ' This path saves the template but not the local client, customs-firm and
                        ' carrier data, unlike the full-update path below.
                        If generacionDeDocumentoDetalle() Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            guardarPlantilla()
                            gobjSolicitudMultiple = CType(gobjDocumento.obtenerDocumento(), clSolMultiple)
                            gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                            gobjSMContenedores = gobjSolicitudMultiple.Contenedores
                            gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
                            gobjSMVehiculosDuplicados = gobjSolicitudMultiple.VehiculosDuplicados
                            mostrarDatos()
                            MsgBox("Documento actualizado, No olvide Firmar")
                        Else
                            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                            ' The failure text comes from gobjDocumento.mensajes rather than a
                            ' fixed message.
                            MsgBox(gobjDocumento.mensajes)
                        End If
                    Else
                        ' A successful full update resets the state to PendienteDeAprobacion,
                        ' saves local data and template, and reloads the request just like
                        ' creation does.
                        If actualizacionDeDocumento("U") Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            guardarClienteLocal()
                            guardarEmpAALocal()
                            guardarTransportistaLocal()
                            guardarPlantilla()
                            gobjSolicitudMultiple = CType(gobjDocumento.obtenerDocumento(), clSolMultiple)
                            gobjSMMercancias = gobjSolicitudMultiple.Mercancias
                            gobjSMContenedores = gobjSolicitudMultiple.Contenedores
                            gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
                            gobjSMVehiculosDuplicados = gobjSolicitudMultiple.VehiculosDuplicados
                            mostrarDatos()
                            MsgBox("Documento actualizado, No olvide Firmar")

                        Else
                            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                            MsgBox(gobjDocumento.mensajes)
                        End If
                    End If
                Else
                    ' If validaAutoAsignacion returns False, nothing is saved and the state stays
                    ' as it was.
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            End If
            ' Buttons are refreshed for whatever state results, including error states and states
            ' that neither branch handles.
            habilitaBotones(gEstadoDocumentoActual)
        Else
            MsgBox("Verifique" + ControlChars.NewLine + strMsgValidador)
        End If
        Me.Cursor = Cursors.Default
    End Sub

#End Region

End Class
