' Fills the shared request object gobjSolicitudMultiple from the form's header controls and five
' grids (cargo, containers, vehicles, warehouse movements and rectifications), then passes it to
' gobjDocumento.generarDocumento so the parent document is saved. Each grid that has rows is
' copied into a newly sized shared array. Every item in it is numbered by its row position and
' given an empty NidPadre, and that grid's Modifico_ flag is set to "S". A numeric result from
' generarDocumento is taken as the new id: the form's status and code boxes are refreshed and
' autoasignarDocumento runs. Any other result, or a document without a nid, sets the shared
' document state to ErrorEnDocumento.
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

#Region "Declaracion de Objetos a usar en el documento"
    ' ----------------------------------------------------------------------
    '                      DECLARACION DE OBJETOS USADOS
    ' ----------------------------------------------------------------------


    'estado del documento

#End Region


#Region "Generacion del Objeto Hijo Documento"
    ''' <summary>
    ''' Returns True only when gobjDocumento.nid is not empty and generarDocumento returns numeric
    ''' text. In every other case it returns False and the global document state is left at
    ''' ErrorEnDocumento.
    ''' </summary>
    Private Function generacionDeDocumentoDetalle() As Boolean
        Dim generacionValida As Boolean = False
        Dim ind As Integer
        Dim resultadoGeneracion As String = ""
        '
        '******** DEFINICION DE OBJETOS DEL DOCUMENTO DETALLE **********
        '
        Dim total As Integer = 0
        ' Holds one cargo description while its line breaks are flattened, before it is stored.
        Dim renglon As String = ""

        ' Precondition: the parent document must already have a nid. If it does not, no field is
        ' copied, nothing is saved, and only the error state is set.
        If gobjDocumento.nid <> "" Then

            ' asignarle el nid del documento padre a la solicitud
            gobjSolicitudMultiple.Nid = "0"
            ' Nid stays "0" until the parent save returns a real id. Niddocumento ties the request
            ' to the parent document.
            gobjSolicitudMultiple.Niddocumento = gobjDocumento.nid

            ' *********obtenemos el id registro de los catalogos para recuperar o asignar el id para la insercion del documento*****
            gobjSolicitudMultiple.IdRecinto_Hasta = validaNulosDeControl(cmbRecintoDestino)
            gobjSolicitudMultiple.IdRecinto_Desde = validaNulosDeControl(cmbRecintoOrigen)
            gobjSolicitudMultiple.Nombre_IdRecinto_Desde = cmbRecintoOrigen.Text
            gobjSolicitudMultiple.Nombre_IdRecinto_Hasta = cmbRecintoDestino.Text

            gobjSolicitudMultiple.Regimen = validaNulosDeControl(cmbRegimen)
            gobjSolicitudMultiple.Articulo = validaNulosDeControl(txtTipoDeArticulo)
            ' Dates are stored as text in the form "yyyy-MM-dd HH:mm:ss", for example 2024-03-05
            ' 14:07:00. The HH specifier gives a 24-hour clock.
            gobjSolicitudMultiple.FEta = Format(dtpFechaEstimadaArribo.Value, "yyyy-MM-dd HH:mm:ss")

            gobjSolicitudMultiple.Fecha_actualizacion = Format(Now(), "yyyy-MM-dd HH:mm:ss")
            gobjSolicitudMultiple.Fecha_Solicitud = Format(Now(), "yyyy-MM-dd HH:mm:ss")
            ' Dates with no value yet carry the literal text "NULL" instead of a formatted date.
            gobjSolicitudMultiple.Fecha_Rectificacion = "NULL"


            gobjSolicitudMultiple.Rectificado = "N"
            gobjSolicitudMultiple.Fecha_Entrada = "NULL"
            ' Fecha_Entrada is overwritten only when the folio date picker holds a value;
            ' otherwise it keeps the "NULL" text set just above.
            If dtpFechaFolio.Value IsNot Nothing Then
                gobjSolicitudMultiple.Fecha_Entrada = Format(dtpFechaFolio.Value, "yyyy-MM-dd HH:mm:ss")
            End If
            gobjSolicitudMultiple.Fecha_Programacion = "NULL"

            gobjSolicitudMultiple.Folio_Entrada = validaNulosDeControl(txtFolioEntrada)
            gobjSolicitudMultiple.Folio_Programacion = validaNulosDeControl(txtFolioProgramacion)

            gobjSolicitudMultiple.Nombre_Buque = lblNombreDelBuque.Text
            gobjSolicitudMultiple.Nombre_Puerto_Descarga = lblNombrePuertoDescarga.Text
            gobjSolicitudMultiple.Nombre_Puerto_Destino = lblNombrePuertoDestino.Text
            gobjSolicitudMultiple.Tipo_Maniobra = validaNulosDeControl(cmbTipoDeManiobra)

            gobjSolicitudMultiple.Booking = validaNulosDeControl(txtBooking)
            gobjSolicitudMultiple.Ciudad = validaNulosDeControl(txtCiudad)
            gobjSolicitudMultiple.Cp = validaNulosDeControl(txtCp)
            gobjSolicitudMultiple.Estado = "N"
            gobjSolicitudMultiple.Direccion = validaNulosDeControl(txtDireccion)
            gobjSolicitudMultiple.Buque = validaNulosDeControl(txtIdBuque)
            gobjSolicitudMultiple.Cliente = validaNulosDeControl(txtNombreCliente)
            gobjSolicitudMultiple.Patente = validaNulosDeControl(txtPatente)
            gobjSolicitudMultiple.Pedimento = validaNulosDeControl(txtPedimento)
            gobjSolicitudMultiple.Puerto_Descarga = validaNulosDeControl(txtPuertoDescarga)
            gobjSolicitudMultiple.Puerto_Destino = validaNulosDeControl(txtPuertoDestino)

            gobjSolicitudMultiple.Registro = validaNulosDeControl(txtRegistro)
            gobjSolicitudMultiple.Rfc = validaNulosDeControl(txtRfcCliente)
            gobjSolicitudMultiple.Vid = validaNulosDeControl(txtViaje)
            gobjSolicitudMultiple.Id_mcia = validaNulosDeControl(txtConocimiento)

            gobjSolicitudMultiple.Chofer = validaNulosDeControl(txtNombreChofer)
            gobjSolicitudMultiple.Linea_Trans = validaNulosDeControl(txtLineaTransportista)

            gobjSolicitudMultiple.No_Economico = validaNulosDeControl(txtNumeroEconomico)
            gobjSolicitudMultiple.Placas = validaNulosDeControl(txtPlacas)
            gobjSolicitudMultiple.No_Licencia = validaNulosDeControl(txtNumeroLicencia)

            gobjSolicitudMultiple.Conso_desconso = "NULL"
            ' Conso_desconso follows from article and maneuver. For article "4" or "5", maneuver
            ' "I" gives "D" and maneuver "E" gives "C". Any other article, or any other maneuver,
            ' leaves it as "NULL".
            If gobjSolicitudMultiple.Articulo = "4" Or gobjSolicitudMultiple.Articulo = "5" Then
                If gobjSolicitudMultiple.Tipo_Maniobra = "I" Then
                    gobjSolicitudMultiple.Conso_desconso = "D"
                ElseIf gobjSolicitudMultiple.Tipo_Maniobra = "E" Then
                    gobjSolicitudMultiple.Conso_desconso = "C"
                End If
            End If


            gobjSolicitudMultiple.DC_emp_aduanal = validaNulosDeControl(txtDCEmpAduanal)
            gobjSolicitudMultiple.Emp_aduanal = validaNulosDeControl(txtNombreEmpAduanal)

            gobjSolicitudMultiple.Rfc_Responsable = validaNulosDeControl(txtRFCResponsable)
            gobjSolicitudMultiple.Nombre_Responsable = validaNulosDeControl(txtNombreResponsable)
            gobjSolicitudMultiple.Representante = validaNulosDeControl(txtRepresentanteResponsable)

            ' These three collections start as Nothing, so a grid with no rows sends no array for
            ' that collection.
            gobjSolicitudMultiple.Vehiculos = Nothing
            gobjSolicitudMultiple.Mercancias = Nothing
            gobjSolicitudMultiple.Contenedores = Nothing

            'se inicializan los registros de los arreglos para determinar que se tienen que actualizar
            gobjSolicitudMultiple.Modifico_carga = "N"
            ' Every change flag starts at "N". A flag becomes "S" only when its grid has at least
            ' one row.
            gobjSolicitudMultiple.Modifico_contenedores = "N"
            gobjSolicitudMultiple.Modifico_vehiculos = "N"
            gobjSolicitudMultiple.Modifico_movimientos = "N"
            gobjSolicitudMultiple.Modifico_rectificaciones = "N"

            'obtenemos los objetos hijos de la solicitud
            'CARGA DE MERCANCIAS
            If gridCarga.Rows.Count > 0 Then
                ' total is the upper bound, not the count. With 3 rows, total is 2 and ReDim
                ' creates indexes 0 to 2. Because ReDim has no Preserve, whatever the shared array
                ' held before is discarded.
                total = gridCarga.Rows.Count - 1
                ReDim gobjSMMercancias(total)

                For ind = 0 To gridCarga.Rows.Count - 1
                    gobjSMMercancias(ind) = New clSolMultipleCarga

                    ' NidPadre is left empty because the parent id does not exist until
                    ' generarDocumento returns.
                    gobjSMMercancias(ind).NidPadre = ""
                    ' Ptda is the 1-based row position. Grid row 0 becomes item "1", so the
                    ' numbering follows the grid's current row order.
                    gobjSMMercancias(ind).Ptda = (ind + 1).ToString

                    ' Every cell is read through Value.ToString, so each named column must exist
                    ' in the grid and hold a non-null value.
                    gobjSMMercancias(ind).Cantidad = gridCarga.Rows(ind).Cells("cantidad").Value.ToString
                    renglon = gridCarga.Rows(ind).Cells("DescMercancia").Value.ToString
                    ' The CR+LF pair is replaced before a lone CR, so a Windows line break becomes
                    ' one space rather than two. For example, "CAJA" CR LF "ROJA" becomes "CAJA
                    ' ROJA".
                    renglon = Replace(renglon, Chr(13) + Chr(10), " ")
                    renglon = Replace(renglon, Chr(13), " ")
                    gobjSMMercancias(ind).DescMercancia = renglon
                    gobjSMMercancias(ind).Embalaje = gridCarga.Rows(ind).Cells("embalaje").Value.ToString
                    gobjSMMercancias(ind).Imo = gridCarga.Rows(ind).Cells("imo").Value.ToString
                    gobjSMMercancias(ind).Marcas = gridCarga.Rows(ind).Cells("marcas").Value.ToString
                    gobjSMMercancias(ind).Peso = gridCarga.Rows(ind).Cells("peso").Value.ToString
                    gobjSMMercancias(ind).Un = gridCarga.Rows(ind).Cells("un").Value.ToString
                    gobjSMMercancias(ind).Voluminoso = gridCarga.Rows(ind).Cells("voluminoso").Value.ToString
                    gobjSMMercancias(ind).FolioDeposito = gridCarga.Rows(ind).Cells("FolioDeposito").Value.ToString

                Next

                ' The request keeps a reference to the shared array gobjSMMercancias, not a
                ' separate list.
                gobjSolicitudMultiple.Mercancias = gobjSMMercancias

                gobjSolicitudMultiple.Modifico_carga = "S"
            End If

            'CARGA DE CONTENEDORES
            If gridContenedores.Rows.Count > 0 Then

                total = gridContenedores.Rows.Count - 1
                ' Sized to the grid's row count in the same way as the cargo array. Container
                ' fields are copied as text, column by column.
                ReDim gobjSMContenedores(total)

                For ind = 0 To gridContenedores.Rows.Count - 1
                    gobjSMContenedores(ind) = New clSolMultipleContenedor
                    gobjSMContenedores(ind).NidPadre = ""
                    gobjSMContenedores(ind).NumCont = gridContenedores.Rows(ind).Cells("Num_Cont").Value.ToString
                    gobjSMContenedores(ind).Capacidad = gridContenedores.Rows(ind).Cells("Capacidad").Value.ToString
                    gobjSMContenedores(ind).Estado = gridContenedores.Rows(ind).Cells("Estado").Value.ToString

                    ' Container items are numbered from 1 by row position, like cargo items.
                    gobjSMContenedores(ind).Ptda = (ind + 1).ToString

                    gobjSMContenedores(ind).Sello = gridContenedores.Rows(ind).Cells("Sello").Value.ToString
                    gobjSMContenedores(ind).Tara = gridContenedores.Rows(ind).Cells("Tara").Value.ToString
                    gobjSMContenedores(ind).TipoM3 = gridContenedores.Rows(ind).Cells("TipoM3").Value.ToString
                    gobjSMContenedores(ind).Trafico = gridContenedores.Rows(ind).Cells("Trafico").Value.ToString
                    gobjSMContenedores(ind).Peso = gridContenedores.Rows(ind).Cells("Peso").Value.ToString


                Next

                gobjSolicitudMultiple.Contenedores = gobjSMContenedores

                gobjSolicitudMultiple.Modifico_contenedores = "S"

            End If

            'CARGA DE VEHICULOS
            If gridVehiculos.Rows.Count > 0 Then

                total = gridVehiculos.Rows.Count - 1
                ' Vehicle rows are copied into a freshly sized shared array, one item per grid
                ' row.
                ReDim gobjSMVehiculos(total)

                For ind = 0 To gridVehiculos.Rows.Count - 1
                    gobjSMVehiculos(ind) = New clSolMultipleVehiculo

                    gobjSMVehiculos(ind).NidPadre = ""
                    gobjSMVehiculos(ind).Marca = gridVehiculos.Rows(ind).Cells("Marca").Value.ToString
                    gobjSMVehiculos(ind).Modelo = gridVehiculos.Rows(ind).Cells("Modelo").Value.ToString
                    gobjSMVehiculos(ind).Peso = gridVehiculos.Rows(ind).Cells("Peso").Value.ToString

                    ' Vehicle numbering also starts at 1 for the first grid row.
                    gobjSMVehiculos(ind).Ptda = (ind + 1).ToString

                    gobjSMVehiculos(ind).Vin = gridVehiculos.Rows(ind).Cells("Vin").Value.ToString

                Next

                gobjSolicitudMultiple.Vehiculos = gobjSMVehiculos

                gobjSolicitudMultiple.Modifico_vehiculos = "S"

            End If

            'CARGA DE MOVIMIENTOS DE ALMACEN
            If gridMovAlmacenes.Rows.Count > 0 Then
                total = gridMovAlmacenes.Rows.Count - 1
                ' Movement rows are copied with both the ids and the display names of the
                ' warehouse, area, handler and dock columns.
                ReDim gobjSMMovAlmacenes(total)

                For ind = 0 To gridMovAlmacenes.Rows.Count - 1
                    gobjSMMovAlmacenes(ind) = New clSolMultipleAlmacen

                    gobjSMMovAlmacenes(ind).NidPadre = ""
                    gobjSMMovAlmacenes(ind).Almacen = gridMovAlmacenes.Rows(ind).Cells("Almacen").Value.ToString
                    gobjSMMovAlmacenes(ind).Area = gridMovAlmacenes.Rows(ind).Cells("Area").Value.ToString
                    gobjSMMovAlmacenes(ind).Cantidad = gridMovAlmacenes.Rows(ind).Cells("Cantidad").Value.ToString

                    gobjSMMovAlmacenes(ind).Maniobrista = gridMovAlmacenes.Rows(ind).Cells("Maniobrista").Value.ToString
                    gobjSMMovAlmacenes(ind).Muelle = gridMovAlmacenes.Rows(ind).Cells("Muelle").Value.ToString
                    gobjSMMovAlmacenes(ind).Nombre_Almacen = gridMovAlmacenes.Rows(ind).Cells("Nombre_Almacen").Value.ToString
                    gobjSMMovAlmacenes(ind).Nombre_Area = gridMovAlmacenes.Rows(ind).Cells("Nombre_Area").Value.ToString
                    gobjSMMovAlmacenes(ind).Nombre_Maniobrista = gridMovAlmacenes.Rows(ind).Cells("Nombre_Maniobrista").Value.ToString
                    gobjSMMovAlmacenes(ind).Nombre_Muelle = gridMovAlmacenes.Rows(ind).Cells("Nombre_Muelle").Value.ToString


                    gobjSMMovAlmacenes(ind).Peso = gridMovAlmacenes.Rows(ind).Cells("Peso").Value.ToString
                    ' Movement items are numbered from 1 by row position.
                    gobjSMMovAlmacenes(ind).Ptda = (ind + 1).ToString
                    gobjSMMovAlmacenes(ind).Tipo_Mov = gridMovAlmacenes.Rows(ind).Cells("Tipo_Mov").Value.ToString
                    gobjSMMovAlmacenes(ind).Cve_Concepto = gridMovAlmacenes.Rows(ind).Cells("Cve_Concepto").Value.ToString

                    gobjSMMovAlmacenes(ind).Numero_Mov = gridMovAlmacenes.Rows(ind).Cells("Numero_Mov").Value.ToString
                    gobjSMMovAlmacenes(ind).Procesado = gridMovAlmacenes.Rows(ind).Cells("procesado").Value.ToString


                Next

                gobjSolicitudMultiple.MovAlmacenes = gobjSMMovAlmacenes

                gobjSolicitudMultiple.Modifico_movimientos = "S"

            End If

            'CARGA DE RECTIFICACIONES
            If gridRectificaciones.Rows.Count > 0 Then

                total = gridRectificaciones.Rows.Count - 1
                ' Rectification rows carry the original information, the date and the
                ' observations, all as text.
                ReDim gobjSMRectificaciones(total)

                For ind = 0 To gridRectificaciones.Rows.Count - 1
                    gobjSMRectificaciones(ind) = New clSolMultipleRectificacion

                    gobjSMRectificaciones(ind).NidPadre = ""
                    gobjSMRectificaciones(ind).Info_original = gridRectificaciones.Rows(ind).Cells("Info_original").Value.ToString
                    gobjSMRectificaciones(ind).Fecha_rec = gridRectificaciones.Rows(ind).Cells("Fecha_rec").Value.ToString
                    gobjSMRectificaciones(ind).Observaciones = gridRectificaciones.Rows(ind).Cells("Observaciones").Value.ToString
                    ' Rectification items are numbered from 1 by grid row.
                    gobjSMRectificaciones(ind).Ptda = (ind + 1).ToString

                Next

                gobjSolicitudMultiple.Rectificaciones = gobjSMRectificaciones

                gobjSolicitudMultiple.Modifico_rectificaciones = "S"

            End If

            'sin el guardar el padre, no es posiblele insertar sus objetos hijos.
            'el nid del padre es usado como llave padre para el nid de la solicitud
            'por lo que se llama a la insercion del padre primero
            resultadoGeneracion = gobjDocumento.generarDocumento(gobjSolicitudMultiple)


            'si el objeto padre fue generado correctamente empezamos a crear los objetos hijos
            'de la solicitud
            If IsNumeric(resultadoGeneracion) Then
                ' Numeric text from generarDocumento, such as "1523", counts as a successful save.
                ' The status and code boxes are then refreshed from gobjDocumento.
                txtEstado.Text = gobjDocumento.nombre_estadodoc
                txtCodigo.Text = gobjDocumento.codigo
                ' The returned id replaces the "0" placeholder before autoasignarDocumento runs,
                ' so that step sees the saved id.
                gobjSolicitudMultiple.Nid = resultadoGeneracion
                'realizamos el proceso de generar objetos hijos
                autoasignarDocumento()
                ' Success is flagged only after autoasignarDocumento returns.
                generacionValida = True
            Else
                ' A non-numeric result marks the document as in error. The children already built
                ' stay in the shared arrays, but nothing further is created.
                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
            End If

        Else
            ' Reached when the parent document has no nid.
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
        End If
        ' generacionValida keeps its initial False on every path except the numeric-result branch.
        Return generacionValida

    End Function


#End Region


End Class
