' Gathers the form's header controls and five detail grids into the shared gobjSolicitudMultiple
' object, passes it to gobjDocumento.actualizarDocumento, and on a numeric result reloads the
' saved document into the shared globals. validaDatos runs a fixed chain of checks that stops at
' the first failure. It reports a message through its ByRef argument and marks the failing control
' with errorProviderDocumento, after clearing old markers and stripping separators from the
' pedimento. Both paths rely on module-level state shared with the rest of the form: the
' gblnSeModifico flags, the gobjSM arrays and gEstadoDocumentoActual. The numeric checks accept
' empty text by putting a zero in front before testing.
Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the full request from the form and saves it. pstrTipoDeActualizacion is passed
    ''' unchanged to actualizarDocumento, and only the value "A" triggers the extra rectification
    ''' step below. Returns True only when the save call gives back a numeric folio.
    ''' </summary>
    Private Function actualizacionDeDocumento(Optional ByVal pstrTipoDeActualizacion As String = "U") As Boolean
        ' funcion de actualizacion especial ya que esto solo defina si es rectificacion 
        'si manda la Bandedarectiifcar = si entonces hace el siguiente campo que es el lafecha 
        'si esta null la pasa vacia, la siguiente bandera es la lista, baja la lista, apuntar al que secea, y manda todas las modificaciones 
        'despues trata los total los determinar igual, y para hacer lo mas rapido posible
        'no sera tan obsesiva con los datos , solo dejar sentados los ultimos modificados
        'no pregunta , como en orginal y final, el que esta ahysita presentado , ese se queda , 
        'si ya estaba modificado y se modifico , el valor del ultimo que se manda, si no esta , ese queda fin,
        'en otro campo menos inmediato la razon por la que es una rectificacion , es u 
        Dim blnRegreso As Boolean = False
        Dim intNumeroDeFilas As Integer
        Dim intIndice As Integer
        Dim strFolioDeDocumento As String = ""
        Dim strNumeroDeRectificacion As String
        Dim strDescripcion As String
        intNumeroDeFilas = 0
        intIndice = 0
        strNumeroDeRectificacion = ""
        strDescripcion = ""
        ' On "A", a new rectification row is recorded before any header field is read. That way
        ' the checkbox, the rectification date and gblnSeModificoRectificaciones set here flow
        ' into Rectificado, Fecha_Rectificacion and Modifico_rectificaciones further down.
        If pstrTipoDeActualizacion = "A" Then
            strNumeroDeRectificacion = crearDocumentoOrigen()
            ' The new row's sequence number is the current row count plus one, as text: with two
            ' rows already present the new row gets "3".
            intNumeroDeFilas = (Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.Rows.Count) + 1
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.AddSOLMULTIPLERECTIFICARow(gobjSolicitudMultiple.Nid, CStr(intNumeroDeFilas), Format(Now, "yyyy-MM-dd HH:mm:ss"), "Rectificacion", strNumeroDeRectificacion)
            ' AcceptChanges commits the added row in the dataset, so it is no longer flagged as a
            ' pending insert.
            Me.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.AcceptChanges()
            ' Setting the picker to the current time means the Fecha_Rectificacion branch below
            ' always finds a value on the "A" path.
            Me.dtpFechaRectificacion.Value = Format(Now, "yyyy-MM-dd HH:mm:ss")
            Me.chkRectificado.Checked = True
            gblnSeModificoRectificaciones = True
            Me.utabRectificaciones.Tab.Visible = True
            ' The counter is reset here, but each grid block below assigns it again before use.
            intNumeroDeFilas = 0
        End If


        ' Every timestamp and date in the request uses the same "yyyy-MM-dd HH:mm:ss" pattern with
        ' a 24-hour clock, so 2:05 PM is written as 14:05:00.
        gobjSolicitudMultiple.Fecha_actualizacion = Format(Now, "yyyy-MM-dd HH:mm:ss")
        gobjSolicitudMultiple.IdRecinto_Hasta = validaNulosDeControl(Me.cmbRecintoDestino)
        gobjSolicitudMultiple.IdRecinto_Desde = validaNulosDeControl(Me.cmbRecintoOrigen)
        gobjSolicitudMultiple.Regimen = validaNulosDeControl(Me.cmbRegimen)
        gobjSolicitudMultiple.Articulo = validaNulosDeControl(Me.txtTipoDeArticulo)
        gobjSolicitudMultiple.Folio_Programacion = validaNulosDeControl(Me.txtFolioProgramacion)

        ' Each optional date starts as the literal text "NULL" and is replaced only when its
        ' picker holds a value. The four dates after this one follow the same pattern.
        gobjSolicitudMultiple.FEta = "NULL"
        If (Not (Me.dtpFechaEstimadaArribo.Value Is Nothing)) Then
            gobjSolicitudMultiple.FEta = Format(Me.dtpFechaEstimadaArribo.Value, "yyyy-MM-dd HH:mm:ss")
        End If

        gobjSolicitudMultiple.Fecha_Solicitud = "NULL"
        If (Not (Me.dtpFechaSolicitud.Value Is Nothing)) Then
            gobjSolicitudMultiple.Fecha_Solicitud = Format(Me.dtpFechaSolicitud.Value, "yyyy-MM-dd HH:mm:ss")
        End If
        gobjSolicitudMultiple.Fecha_Entrada = "NULL"
        If (Not (Me.dtpFechaFolio.Value Is Nothing)) Then
            gobjSolicitudMultiple.Fecha_Entrada = Format(Me.dtpFechaFolio.Value, "yyyy-MM-dd HH:mm:ss")
        End If
        gobjSolicitudMultiple.Fecha_Rectificacion = "NULL"
        If (Not (Me.dtpFechaRectificacion.Value Is Nothing)) Then
            gobjSolicitudMultiple.Fecha_Rectificacion = Format(Me.dtpFechaRectificacion.Value, "yyyy-MM-dd HH:mm:ss")
        End If
        gobjSolicitudMultiple.Fecha_Programacion = "NULL"
        If (Not (Me.dtpFechaProgramacion.Value Is Nothing)) Then
            gobjSolicitudMultiple.Fecha_Programacion = Format(Me.dtpFechaProgramacion.Value, "yyyy-MM-dd HH:mm:ss")
        End If

        ' Ship and port names come from labels, while their ids come from the text boxes further
        ' down.
        gobjSolicitudMultiple.Nombre_Buque = validaNulosDeControl(Me.lblNombreDelBuque)
        gobjSolicitudMultiple.Nombre_Puerto_Descarga = validaNulosDeControl(Me.lblNombrePuertoDescarga)
        gobjSolicitudMultiple.Nombre_Puerto_Destino = validaNulosDeControl(Me.lblNombrePuertoDestino)
        gobjSolicitudMultiple.Tipo_Maniobra = validaNulosDeControl(Me.cmbTipoDeManiobra)

        ' Rectificado is "S" when the checkbox is ticked, which the "A" path above always forces;
        ' otherwise it is "N".
        gobjSolicitudMultiple.Rectificado = "N"
        If (Me.chkRectificado.Checked = True) Then
            gobjSolicitudMultiple.Rectificado = "S"
        End If
        gobjSolicitudMultiple.Booking = validaNulosDeControl(Me.txtBooking)
        gobjSolicitudMultiple.Ciudad = validaNulosDeControl(Me.txtCiudad)
        gobjSolicitudMultiple.Cp = validaNulosDeControl(Me.txtCp)
        gobjSolicitudMultiple.Direccion = validaNulosDeControl(Me.txtDireccion)
        gobjSolicitudMultiple.Folio_Entrada = validaNulosDeControl(Me.txtFolioEntrada)
        gobjSolicitudMultiple.Buque = validaNulosDeControl(Me.txtIdBuque)
        gobjSolicitudMultiple.Cliente = validaNulosDeControl(Me.txtNombreCliente)
        gobjSolicitudMultiple.Patente = validaNulosDeControl(Me.txtPatente)
        gobjSolicitudMultiple.Pedimento = validaNulosDeControl(Me.txtPedimento)
        gobjSolicitudMultiple.Puerto_Descarga = validaNulosDeControl(Me.txtPuertoDescarga)
        gobjSolicitudMultiple.Puerto_Destino = validaNulosDeControl(Me.txtPuertoDestino)
        gobjSolicitudMultiple.Registro = validaNulosDeControl(Me.txtRegistro)
        gobjSolicitudMultiple.Rfc = validaNulosDeControl(Me.txtRfcCliente)
        gobjSolicitudMultiple.Vid = validaNulosDeControl(Me.txtViaje)
        gobjSolicitudMultiple.Id_mcia = validaNulosDeControl(Me.txtConocimiento)
        gobjSolicitudMultiple.Chofer = validaNulosDeControl(Me.txtNombreChofer)
        gobjSolicitudMultiple.Linea_Trans = validaNulosDeControl(Me.txtLineaTransportista)
        gobjSolicitudMultiple.No_Economico = validaNulosDeControl(Me.txtNumeroEconomico)
        gobjSolicitudMultiple.Placas = validaNulosDeControl(Me.txtPlacas)
        gobjSolicitudMultiple.No_Licencia = validaNulosDeControl(Me.txtNumeroLicencia)


        ' Conso_desconso is derived only for Articulo "4" or "5": maniobra "I" gives "D" and "E"
        ' gives "C". For example, Articulo "5" with maniobra "E" yields "C". Articulo "3", or
        ' Articulo "4" with any other maniobra, keeps the literal "NULL".
        gobjSolicitudMultiple.Conso_desconso = "NULL"
        If (gobjSolicitudMultiple.Articulo = "4" Or gobjSolicitudMultiple.Articulo = "5") Then
            If (gobjSolicitudMultiple.Tipo_Maniobra = "I") Then
                gobjSolicitudMultiple.Conso_desconso = "D"
            ElseIf (gobjSolicitudMultiple.Tipo_Maniobra = "E") Then
                gobjSolicitudMultiple.Conso_desconso = "C"
            End If
        End If

        gobjSolicitudMultiple.DC_emp_aduanal = validaNulosDeControl(Me.txtDCEmpAduanal)
        gobjSolicitudMultiple.Emp_aduanal = validaNulosDeControl(Me.txtNombreEmpAduanal)
        gobjSolicitudMultiple.Rfc_Responsable = validaNulosDeControl(Me.txtRFCResponsable)
        gobjSolicitudMultiple.Nombre_Responsable = validaNulosDeControl(Me.txtNombreResponsable)
        gobjSolicitudMultiple.Representante = validaNulosDeControl(Me.txtRepresentanteResponsable)
        ' The five detail arrays are cleared first, so an empty grid sends Nothing rather than an
        ' array left from an earlier save. Each block below assigns its array only when its grid
        ' has rows.
        gobjSolicitudMultiple.Vehiculos = Nothing
        gobjSolicitudMultiple.Contenedores = Nothing
        gobjSolicitudMultiple.Mercancias = Nothing
        gobjSolicitudMultiple.MovAlmacenes = Nothing
        gobjSolicitudMultiple.Rectificaciones = Nothing

        ' Each shared modification flag is turned from a Boolean into "S" or "N" for the request.
        gobjSolicitudMultiple.Modifico_carga = IIf(gblnSeModificoCarga = True, "S", "N")
        gobjSolicitudMultiple.Modifico_contenedores = IIf(gblnSeModificoContenedores = True, "S", "N")
        gobjSolicitudMultiple.Modifico_vehiculos = IIf(gblnSeModificoVehiculos = True, "S", "N")
        gobjSolicitudMultiple.Modifico_movimientos = IIf(gblnSeModificoMovimientos = True, "S", "N")
        gobjSolicitudMultiple.Modifico_rectificaciones = IIf(gblnSeModificoRectificaciones = True, "S", "N")

        ' ReDim takes the upper bound, so Count - 1 yields exactly Count elements: three grid rows
        ' give ReDim(2) and indexes 0 to 2. Every cell read in these loops must hold a value,
        ' because calling ToString on a Value of Nothing throws.
        If (Me.gridCarga.Rows.Count > 0) Then
            ' crear el array del tamaño exacto 
            intNumeroDeFilas = Me.gridCarga.Rows.Count - 1
            ReDim gobjSMMercancias(intNumeroDeFilas)
            For intIndice = 0 To (Me.gridCarga.Rows.Count - 1)
                gobjSMMercancias(intIndice) = New clSolMultipleCarga
                ' NidPadre is sent empty for every child row of every grid.
                gobjSMMercancias(intIndice).NidPadre = ""
                ' Ptda is the one-based row position in the grid, so the grid's current order
                ' decides the item numbering. The other four grids number their rows the same way.
                gobjSMMercancias(intIndice).Ptda = (intIndice + 1).ToString
                gobjSMMercancias(intIndice).Cantidad = (Me.gridCarga.Rows(intIndice).Cells("cantidad").Value).ToString
                strDescripcion = (Me.gridCarga.Rows(intIndice).Cells("DescMercancia").Value).ToString
                ' CR-LF pairs are replaced before lone CRs, because swapping the two lines would
                ' turn each pair into a space followed by a leftover LF. A lone LF is left
                ' untouched.
                strDescripcion = Replace(strDescripcion, Chr(13) & Chr(10), " ")
                strDescripcion = Replace(strDescripcion, Chr(13), " ")
                gobjSMMercancias(intIndice).DescMercancia = strDescripcion
                gobjSMMercancias(intIndice).Embalaje = (Me.gridCarga.Rows(intIndice).Cells("embalaje").Value).ToString
                gobjSMMercancias(intIndice).Imo = (Me.gridCarga.Rows(intIndice).Cells("imo").Value).ToString
                ' An empty Imo is sent as "0", and Un below gets the same default. The other cargo
                ' fields go through as the cell text, empty or not.
                If gobjSMMercancias(intIndice).Imo = "" Then gobjSMMercancias(intIndice).Imo = "0"
                gobjSMMercancias(intIndice).Marcas = (Me.gridCarga.Rows(intIndice).Cells("marcas").Value).ToString
                gobjSMMercancias(intIndice).Peso = (Me.gridCarga.Rows(intIndice).Cells("peso").Value).ToString
                gobjSMMercancias(intIndice).Un = (Me.gridCarga.Rows(intIndice).Cells("un").Value).ToString
                If gobjSMMercancias(intIndice).Un = "" Then gobjSMMercancias(intIndice).Un = "0"
                gobjSMMercancias(intIndice).Voluminoso = (Me.gridCarga.Rows(intIndice).Cells("voluminoso").Value).ToString
                gobjSMMercancias(intIndice).FolioDeposito = (Me.gridCarga.Rows(intIndice).Cells("FolioDeposito").Value).ToString
            Next
            ' The request receives the same array that the shared gobjSMMercancias variable refers
            ' to.
            gobjSolicitudMultiple.Mercancias = gobjSMMercancias
        End If
        ' Containers use the same exact-size array build as the cargo block. The grid's column
        ' names map one to one onto the container fields.
        If (Me.gridContenedores.Rows.Count > 0) Then
            ' crear el array del tamaño exacto 
            intNumeroDeFilas = Me.gridContenedores.Rows.Count - 1
            ReDim gobjSMContenedores(intNumeroDeFilas)
            For intIndice = 0 To (Me.gridContenedores.Rows.Count - 1)
                gobjSMContenedores(intIndice) = New clSolMultipleContenedor
                gobjSMContenedores(intIndice).NidPadre = ""
                gobjSMContenedores(intIndice).NumCont = (Me.gridContenedores.Rows(intIndice).Cells("Num_Cont").Value).ToString
                gobjSMContenedores(intIndice).Capacidad = (Me.gridContenedores.Rows(intIndice).Cells("Capacidad").Value).ToString
                gobjSMContenedores(intIndice).Estado = (Me.gridContenedores.Rows(intIndice).Cells("Estado").Value).ToString
                gobjSMContenedores(intIndice).Ptda = (intIndice + 1).ToString
                gobjSMContenedores(intIndice).Sello = (Me.gridContenedores.Rows(intIndice).Cells("Sello").Value).ToString
                gobjSMContenedores(intIndice).Tara = (Me.gridContenedores.Rows(intIndice).Cells("Tara").Value).ToString
                gobjSMContenedores(intIndice).TipoM3 = (Me.gridContenedores.Rows(intIndice).Cells("TipoM3").Value).ToString
                gobjSMContenedores(intIndice).Trafico = (Me.gridContenedores.Rows(intIndice).Cells("Trafico").Value).ToString
                gobjSMContenedores(intIndice).Peso = (Me.gridContenedores.Rows(intIndice).Cells("Peso").Value).ToString
            Next
            gobjSolicitudMultiple.Contenedores = gobjSMContenedores
        End If
        ' Vehicles are built the same way, carrying brand, model, weight and VIN per row.
        If (Me.gridVehiculos.Rows.Count > 0) Then
            ' crear el array del tamaño exacto 
            intNumeroDeFilas = Me.gridVehiculos.Rows.Count - 1
            ReDim gobjSMVehiculos(intNumeroDeFilas)
            For intIndice = 0 To (Me.gridVehiculos.Rows.Count - 1)
                gobjSMVehiculos(intIndice) = New clSolMultipleVehiculo
                gobjSMVehiculos(intIndice).NidPadre = ""
                gobjSMVehiculos(intIndice).Marca = (Me.gridVehiculos.Rows(intIndice).Cells("Marca").Value).ToString
                gobjSMVehiculos(intIndice).Modelo = (Me.gridVehiculos.Rows(intIndice).Cells("Modelo").Value).ToString
                gobjSMVehiculos(intIndice).Peso = (Me.gridVehiculos.Rows(intIndice).Cells("Peso").Value).ToString
                gobjSMVehiculos(intIndice).Ptda = (intIndice + 1).ToString
                gobjSMVehiculos(intIndice).Vin = (Me.gridVehiculos.Rows(intIndice).Cells("Vin").Value).ToString
            Next
            gobjSolicitudMultiple.Vehiculos = gobjSMVehiculos
        End If

        ' Warehouse movements carry both the codes and their display names, plus the movement
        ' type, concept, number and processed flag of each row.
        If (Me.gridMovAlmacenes.Rows.Count > 0) Then
            ' crear el array del tamaño exacto 
            intNumeroDeFilas = Me.gridMovAlmacenes.Rows.Count - 1
            ReDim gobjSMMovAlmacenes(intNumeroDeFilas)
            For intIndice = 0 To (Me.gridMovAlmacenes.Rows.Count - 1)
                gobjSMMovAlmacenes(intIndice) = New clSolMultipleAlmacen
                gobjSMMovAlmacenes(intIndice).NidPadre = ""
                gobjSMMovAlmacenes(intIndice).Almacen = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Almacen").Value).ToString
                gobjSMMovAlmacenes(intIndice).Area = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Area").Value).ToString
                gobjSMMovAlmacenes(intIndice).Cantidad = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Cantidad").Value).ToString
                gobjSMMovAlmacenes(intIndice).Maniobrista = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Maniobrista").Value).ToString
                gobjSMMovAlmacenes(intIndice).Muelle = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Muelle").Value).ToString
                gobjSMMovAlmacenes(intIndice).Nombre_Almacen = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Nombre_Almacen").Value).ToString
                gobjSMMovAlmacenes(intIndice).Nombre_Area = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Nombre_Area").Value).ToString
                gobjSMMovAlmacenes(intIndice).Nombre_Maniobrista = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Nombre_Maniobrista").Value).ToString
                gobjSMMovAlmacenes(intIndice).Nombre_Muelle = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Nombre_Muelle").Value).ToString
                gobjSMMovAlmacenes(intIndice).Peso = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Peso").Value).ToString
                gobjSMMovAlmacenes(intIndice).Ptda = (intIndice + 1).ToString
                gobjSMMovAlmacenes(intIndice).Tipo_Mov = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Tipo_Mov").Value).ToString
                gobjSMMovAlmacenes(intIndice).Cve_Concepto = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Cve_Concepto").Value).ToString
                gobjSMMovAlmacenes(intIndice).Numero_Mov = (Me.gridMovAlmacenes.Rows(intIndice).Cells("Numero_Mov").Value).ToString
                gobjSMMovAlmacenes(intIndice).Procesado = (Me.gridMovAlmacenes.Rows(intIndice).Cells("procesado").Value).ToString
            Next
            gobjSolicitudMultiple.MovAlmacenes = gobjSMMovAlmacenes
        End If

        ' Rectifications are read row by row from gridRectificaciones, which supplies date,
        ' observations and original information.
        If (Me.gridRectificaciones.Rows.Count > 0) Then
            ' crear el array del tamaño exacto 
            intNumeroDeFilas = Me.gridRectificaciones.Rows.Count - 1
            ReDim gobjSMRectificaciones(intNumeroDeFilas)
            For intIndice = 0 To (Me.gridRectificaciones.Rows.Count - 1)
                gobjSMRectificaciones(intIndice) = New clSolMultipleRectificacion
                gobjSMRectificaciones(intIndice).NidPadre = ""
                gobjSMRectificaciones(intIndice).Fecha_rec = (Me.gridRectificaciones.Rows(intIndice).Cells("Fecha_rec").Value).ToString
                gobjSMRectificaciones(intIndice).Observaciones = (Me.gridRectificaciones.Rows(intIndice).Cells("Observaciones").Value).ToString
                gobjSMRectificaciones(intIndice).Ptda = (intIndice + 1).ToString
                gobjSMRectificaciones(intIndice).Info_original = (Me.gridRectificaciones.Rows(intIndice).Cells("Info_original").Value).ToString
            Next
            gobjSolicitudMultiple.Rectificaciones = gobjSMRectificaciones
        End If
        ' The request carries the id of gobjDocumento into the save call.
        gobjSolicitudMultiple.Niddocumento = gobjDocumento.nid
        strFolioDeDocumento = gobjDocumento.actualizarDocumento(gobjSolicitudMultiple, pstrTipoDeActualizacion)
        ' A numeric return is the success signal; any other text counts as failure.
        If IsNumeric(strFolioDeDocumento) Then
            ' On success, the saved document is reloaded. The shared cargo, container, vehicle and
            ' rectification arrays are pointed at the reloaded details, replacing those built
            ' above.
            gobjSolicitudMultiple = gobjDocumento.obtenerDocumento
            gobjSMMercancias = gobjSolicitudMultiple.Mercancias
            gobjSMContenedores = gobjSolicitudMultiple.Contenedores
            gobjSMVehiculos = gobjSolicitudMultiple.Vehiculos
            gobjSMRectificaciones = gobjSolicitudMultiple.Rectificaciones
            blnRegreso = True
            ' The recinto display names are taken from the combo text after the reload,
            ' overwriting whatever the reloaded object held.
            gobjSolicitudMultiple.Nombre_IdRecinto_Desde = Me.cmbRecintoOrigen.Text
            gobjSolicitudMultiple.Nombre_IdRecinto_Hasta = Me.cmbRecintoDestino.Text
        Else
            ' On failure, the shared document state becomes ErrorEnDocumento and the function
            ' returns False.
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
        End If

        Return blnRegreso
    End Function

    ''' <summary>
    ''' Runs the checks in a fixed order and stops at the first one that fails. pstrCampos comes
    ''' back holding the message for that failure, and the related control is marked in
    ''' errorProviderDocumento. Returns True only when every check passes.
    ''' </summary>
    Private Function validaDatos(ByRef pstrCampos As String) As Boolean
        Dim blnRegreso As Boolean
        blnRegreso = False
        ' Old markers are cleared and the pedimento is normalized before any check runs, so
        ' validaTipoDeDatos sees the cleaned text.
        limpiarMensajeroDeError()
        fixContenidoDeCampos()
        blnRegreso = validarVigenciaDeDocumento()
        If blnRegreso Then
            ' When validaContenidos fails, no message is assigned here, and pstrCampos keeps
            ' whatever that call left in it.
            blnRegreso = mdlGenerales.validaContenidos(Me, pstrCampos)
            If blnRegreso Then
                blnRegreso = validaFechas()
                If blnRegreso Then
                    blnRegreso = validaTipoDeDatos()
                    If blnRegreso Then
                        blnRegreso = validaExistenciaDeDatosDeTransportista()
                        If blnRegreso Then
                            blnRegreso = validaExistenciaDeMercancia()
                            If blnRegreso Then
                                blnRegreso = validaExistenciaDeContenedoresOAutosPorEmbalaje()
                                If blnRegreso Then
                                    'I-18-0064
                                    blnRegreso = existenVehiculosDuplicados()
                                    'F-18-0064
                                    If blnRegreso Then
                                        blnRegreso = validaExistenciaDeContenedoresPorArticulo()
                                        If blnRegreso Then
                                            blnRegreso = validaSiEsTransferencia()
                                            If blnRegreso Then
                                                blnRegreso = validaExistenciaDeAlmacen()
                                                If blnRegreso Then
                                                    ' Reaching this point means every check in the chain
                                                    ' returned True.
                                                    blnRegreso = True
                                                Else
                                                    ' The warehouse grid is the only control marked for
                                                    ' this failure; the text names the columns to
                                                    ' review.
                                                    pstrCampos = "Verifique datos en la Seccion de Almacen"
                                                    Me.errorProviderDocumento.SetError(Me.gridMovAlmacenes, "Maniobrista, Area, Almacen Muelle")
                                                End If

                                            Else
                                                ' A failed transfer check marks both recinto combos,
                                                ' since either origin or destination can be the
                                                ' cause.
                                                pstrCampos = "En una transferencia debe especificar origen/destino de la mercancia (o coloco origen=destino)" & Chr(13) & Chr(10) _
                                                & "(Cheque la pestaña de Transferencia)"
                                                Me.errorProviderDocumento.SetError(Me.cmbRecintoOrigen, "Especificar Origen")
                                                Me.errorProviderDocumento.SetError(Me.cmbRecintoDestino, "Especificar Destino")
                                            End If
                                        Else
                                            pstrCampos = "Detalle de Contenedores (Cheque la pestaña de Contenedores)"
                                            Me.errorProviderDocumento.SetError(Me.gridContenedores, "Verifique existencia y pesos correctos en contenedores")
                                        End If
                                    Else
                                        ' Reached when existenVehiculosDuplicados returns False.
                                        ' The marker goes on gridVehiculosDuplicados rather than
                                        ' on the vehicle grid.
                                        pstrCampos = "Verifique existen Vehiculos duplicados en otro Folio"
                                        Me.errorProviderDocumento.SetError(Me.gridVehiculosDuplicados, "Verifique que existen folios de deposito con Vins de esta nueva solicitud")
                                    End If
                                Else
                                    pstrCampos = "Detalle de Contenedores o Vehiculos (Cheque la pestaña correspondiente)"
                                    ' Both grids are marked because this check covers either
                                    ' containers or vehicles, depending on the packaging.
                                    Me.errorProviderDocumento.SetError(Me.gridContenedores, "Verifique existencia y pesos correctos en contenedores")
                                    Me.errorProviderDocumento.SetError(Me.gridVehiculos, "Verifique existencia y pesos correctos en vehiculos")

                                End If
                            Else
                                pstrCampos = "Descripcion de Mercancía ó alguno de estos elementos no esta capturado" & Chr(13) & Chr(10) _
                                & "(Cheque la pestaña de Carga)"
                                ' Missing cargo marks only gridCarga, even when the missing
                                ' element lies in another column.
                                Me.errorProviderDocumento.SetError(Me.gridCarga, "Verifique existencia de Carga")
                            End If

                        Else
                            pstrCampos = "Faltan datos de Transportista"
                            Me.errorProviderDocumento.SetError(Me.txtNombreChofer, "Debe capturar datos del Transportista")
                        End If
                    Else
                        ' A failed type check gets only this generic message; the specific field
                        ' was already marked inside validaTipoDeDatos.
                        pstrCampos = "Se esperaba un dato válido, verifique"
                    End If
                Else
                    ' validaFechas returns True unconditionally, so this branch is not reached by
                    ' the code shown.
                    pstrCampos = "Fecha Estimada de Arribo atrasada"
                    Me.errorProviderDocumento.SetError(Me.dtpFechaEstimadaArribo, "Verifique Fecha debe ser Mayor al dia de hoy")
                End If
            End If
        Else
            ' Reached only if validarVigenciaDeDocumento returns False, which the code below never
            ' does.
            pstrCampos = "La Vigencia del documento ya Caduco, notificar a Empresa emisora que su documento será cancelado"
            Me.errorProviderDocumento.SetError(Me.txtCodigo, "Documento caducado")
        End If
        Return blnRegreso
    End Function

    ''' <summary>
    ''' Clears the error text on every control the validations can mark, so markers from an earlier
    ''' run do not linger. A control marked by a new check should also be cleared here.
    ''' </summary>
    Private Sub limpiarMensajeroDeError()
        Me.errorProviderDocumento.SetError(Me.dtpFechaEstimadaArribo, "")
        Me.errorProviderDocumento.SetError(Me.txtFolioEntrada, "")
        Me.errorProviderDocumento.SetError(Me.gridCarga, "")
        Me.errorProviderDocumento.SetError(Me.gridContenedores, "")
        Me.errorProviderDocumento.SetError(Me.gridVehiculos, "")
        Me.errorProviderDocumento.SetError(Me.gridVehiculosDuplicados, "")
        Me.errorProviderDocumento.SetError(Me.gridMovAlmacenes, "")
        Me.errorProviderDocumento.SetError(Me.txtTipoDeArticulo, "")
        Me.errorProviderDocumento.SetError(Me.cmbRecintoOrigen, "")
        Me.errorProviderDocumento.SetError(Me.cmbRecintoDestino, "")
        Me.errorProviderDocumento.SetError(Me.txtCp, "")
        Me.errorProviderDocumento.SetError(Me.txtDCEmpAduanal, "")
        Me.errorProviderDocumento.SetError(Me.txtPatente, "")
        Me.errorProviderDocumento.SetError(Me.txtPedimento, "")
        Me.errorProviderDocumento.SetError(Me.txtNombreChofer, "")
        Me.errorProviderDocumento.SetError(Me.txtViaje, "")
    End Sub
    ''' <summary>
    ''' Returns True unconditionally, so validaDatos always goes on to the content checks.
    ''' </summary>
    Private Function validarVigenciaDeDocumento() As Boolean
        Dim blnRegreso As Boolean = True

        Return blnRegreso
    End Function
    ''' <summary>
    ''' Strips commas and periods from the pedimento text, so "1,234.5" becomes "12345" and then
    ''' passes the numeric check.
    ''' </summary>
    Private Sub fixContenidoDeCampos()
        Me.txtPedimento.Text = Replace(Replace(Me.txtPedimento.Text, ",", ""), ".", "")

    End Sub
    Private Function validaFechas() As Boolean
        Dim blnRegreso As Boolean = True
        Return blnRegreso
    End Function

    ''' <summary>
    ''' Checks viaje, CP, DC aduanal, patente and pedimento in that order, and stops at the first
    ''' non-numeric one, marking only that control. blnRegreso starts at the Boolean default False
    ''' and becomes True only in the innermost branch.
    ''' </summary>
    Private Function validaTipoDeDatos() As Boolean
        Dim blnRegreso As Boolean

        ' A leading "0" is added before each IsNumeric test so that an empty field counts as
        ' valid: "" becomes "0" and passes, while "12A" becomes "012A" and fails.
        If (IsNumeric("0" & Me.txtViaje.Text)) Then
            ' validar el CP
            If (IsNumeric("0" & Me.txtCp.Text)) Then

                '19072011 validar DC Aduanal
                If (IsNumeric("0" & Me.txtDCEmpAduanal.Text)) Then
                    ' validar la patente 
                    If (IsNumeric("0" & Me.txtPatente.Text)) Then

                        ' validar el pedimento 
                        If (IsNumeric("0" & Me.txtPedimento.Text)) Then
                            blnRegreso = True
                        Else
                            Me.errorProviderDocumento.SetError(Me.txtPedimento, "No. Pedimento no válido")
                        End If


                    Else
                        Me.errorProviderDocumento.SetError(Me.txtPatente, "No. Patente no válido")
                    End If

                Else
                    Me.errorProviderDocumento.SetError(Me.txtDCEmpAduanal, "DC aduanal no válido")
                End If


            Else
                Me.errorProviderDocumento.SetError(Me.txtCp, "Código Postal no válido")
            End If

        Else
            Me.errorProviderDocumento.SetError(Me.txtViaje, "Numero de viaje Lorvotix no válido (consecutivo de 5 digitos, pe.e. 91094")
        End If
        Return blnRegreso
    End Function


    ''' <summary>
    ''' Returns True unconditionally, so the transportista message in validaDatos is not reached by
    ''' this code.
    ''' </summary>
    Private Function validaExistenciaDeDatosDeTransportista() As Boolean
        Dim blnRegreso As Boolean = True
        Return blnRegreso
    End Function

End Class
