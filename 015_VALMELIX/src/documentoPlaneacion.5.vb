' Fills the shared gobjPlaneacion object from this planning form so it matches what the user
' entered. It first copies the header values for four operation sections: expo, impo, and the cent
' and csal sets. It then rebuilds each child array from a pair of expo and impo grids, each one
' sized to the combined row count and filled expo rows first. The loose-cargo and container
' entries also get nested IMO arrays looked up in the DS_Aux tables. All work happens inside one
' Try, so any failing conversion or lookup ends the whole fill and shows a message.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Partial Public Class documentoPlaneacion
    Inherits Form

#Region "Metodos para documento"

    ''' <summary>
    ''' Copies the control values of each section, rounding where needed, then rebuilds the agent,
    ''' maniobrista, naviera, vehicle, loose-cargo, container, equipment and recinto arrays. The
    ''' result is PAR_ControlMensajes.RespuestaCorrecta converted to Boolean on both branches of the
    ''' access check. If any step throws, the Catch shows the message and the function reaches its
    ''' end without a Return, so VB gives the Boolean default, False.
    ''' </summary>
    Private Function crearDocumentoPlaneacion() As Boolean
        Dim respuesta As Boolean = False
        Dim indice As Integer
        Dim indice2 As Integer
        Dim indiceImo As Object
        Dim i As Integer
        Dim mensaje As String = ""
        Dim drImo As DataRow
        Dim drImos() As DataRow
        Dim NullInt As Nullable(Of Double)

        ' indice2 holds the combined row count of the current grid pair and is reset before each
        ' child collection. indiceImo is the write position inside the current IMO sub-array.
        indice2 = 0
        indiceImo = 0

        Try
            ' The planning object is filled only when the document's company equals the signed-in
            ' user's company, or when the user's sip_maniobrista text is not empty. Otherwise
            ' nothing on gobjPlaneacion is touched. VB's Or does not short-circuit, so both sides
            ' are evaluated on every call.
            If gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa Or PAR_DatosUsuario.sip_maniobrista.Length > 0 Then
                ' nidnaviera takes the document's company id, the same value tested in the check
                ' above.
                gobjPlaneacion.nidnaviera = gobjDocumento.nidempresa
                ' CLng rounds the numeric editor values to whole numbers, and halves go to the
                ' even number: 12.5 is stored as 12 and 13.5 as 14.
                gobjPlaneacion.pctCamiones = CLng(txtNumericPTCCamionesExpo.Value)
                gobjPlaneacion.pctFfcc = CLng(txtNumericPTCFFCCExpo.Value)
                gobjPlaneacion.pctAlmacen = CLng(txtNumericPctAlmacenExpo.Value)
                ' The general observations are written here first and may be replaced by the
                ' passenger check below, so this order decides which text is kept.
                gobjPlaneacion.observaciones = Observaciones.Text
                gobjPlaneacion.tonelastotales = txtNumericToneladasTotalExpo.Value
                gobjPlaneacion.ganchostotales = CDbl(txtNumericGanchosTotalesExpo.Value)
                ' The load-termination value is copied only when the combo has a value; otherwise
                ' expoterminocarga keeps whatever gobjPlaneacion already held.
                If cmbTerminoCargaExpo.Value <> Nothing Then
                    gobjPlaneacion.expoterminocarga = cmbTerminoCargaExpo.Value.ToString
                End If
                gobjPlaneacion.nidviaje = textViaje.Text
                ' Dates are sent as text, year first, on a 24-hour clock with seconds, so string
                ' order matches time order.
                gobjPlaneacion.fatraqueposible = Format(dtpFechaDeAtraquePosible.Value, "yyyy-MM-dd HH:mm:ss")
                gobjPlaneacion.nopasajeros = CLng(txtNumericCantidadPasajeros.Value)

                ' With one or more passengers, the tourist observations overwrite the general
                ' observations set above. With zero passengers the general text stays.
                If txtNumericCantidadPasajeros.Value > 0 Then
                    gobjPlaneacion.observaciones = txtObservacionesTuristicas.Text
                End If
                ' The end of operation is copied only together with the start. When the start
                ' picker has no value, both earlier values on gobjPlaneacion stay as they were,
                ' even if the end picker holds a date.
                If dtpFechaDeIniOperacionExpo.Value <> Nothing Then
                    gobjPlaneacion.finiciooperacion = Format(dtpFechaDeIniOperacionExpo.Value, "yyyy-MM-dd HH:mm:ss")
                    gobjPlaneacion.ffinoperacion = Format(dtpFechaFinOperacionExpo.Value, "yyyy-MM-dd HH:mm:ss")
                End If

                ' A document being saved for the first time gets nid and niddocumento of 0.
                ' niddocumento is overwritten again at the end from gobjDocumento.nid, so only the
                ' nid reset lasts.
                If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Then
                    gobjPlaneacion.nid = 0
                    gobjPlaneacion.niddocumento = 0
                End If

                gobjPlaneacion.cantidadcamiones = CLng(txtnumericCantidadCamionesExpo.Value)
                gobjPlaneacion.cantidadffcc = CLng(txtNumericCantidadFFCCExpo.Value)
                ' The dangerous-goods flag comes from validaExistenPeligrosos, which receives this
                ' whole form rather than a single grid.
                gobjPlaneacion.mciapeligrosa = validaExistenPeligrosos(Me)

                ' The impo header repeats the expo pattern with its own controls and impo-prefixed
                ' properties, including the CLng rounding and the rule that the end date follows
                ' the start date.
                gobjPlaneacion.impopctCamiones = CLng(txtNumericPTCCamionesImpo.Value)
                gobjPlaneacion.impopctFfcc = CLng(txtNumericPTCFFCCImpo.Value)
                gobjPlaneacion.impopctAlmacen = CLng(txtNumericpctalmacenImpo.Value)
                If cmbTerminoCargaIMPO.Value <> Nothing Then
                    gobjPlaneacion.impoterminocarga = cmbTerminoCargaIMPO.Value.ToString
                End If

                gobjPlaneacion.impoobservaciones = txtObservacionesImpo.Text
                gobjPlaneacion.impotonelastotales = txtnumerictoneladastotalimpo.Value
                gobjPlaneacion.impoganchostotales = CDbl(txtNumericGanchosTotalesImpo.Value)
                If dtpFechaDeIniOperacionImpo.Value <> Nothing Then
                    gobjPlaneacion.impofiniciooperacion = Format(dtpFechaDeIniOperacionImpo.Value, "yyyy-MM-dd HH:mm:ss")
                    gobjPlaneacion.impoffinoperacion = Format(dtpFechaFinOperacionImpo.Value, "yyyy-MM-dd HH:mm:ss")
                End If
                gobjPlaneacion.impocantidadcamiones = CLng(txtnumericCantidadCamionesImpo.Value)
                gobjPlaneacion.impocantidadffcc = CLng(txtNumericCantidadFFCCImpo.Value)

                ' The cent section follows the same pattern again with the cent-prefixed
                ' properties.
                gobjPlaneacion.centpctCamiones = CLng(txtNumericPTCCamionesCent.Value)
                gobjPlaneacion.centpctFfcc = CLng(txtNumericPTCFFCCCEnt.Value)
                gobjPlaneacion.centpctAlmacen = CLng(txtNumericPctAlmacenCEnt.Value)
                If cmbTerminoCargaCEnt.Value <> Nothing Then
                    gobjPlaneacion.centterminocarga = cmbTerminoCargaCEnt.Value.ToString
                End If

                gobjPlaneacion.centobservaciones = txtObservacionesCEnt.Text
                gobjPlaneacion.centtonelastotales = txtNumericToneladasTotalCEnt.Value
                gobjPlaneacion.centganchostotales = CDbl(txtNumericGanchosTotalesCEnt.Value)
                If dtpFechaDeIniOperacionCEnt.Value <> Nothing Then
                    gobjPlaneacion.centfiniciooperacion = Format(dtpFechaDeIniOperacionCEnt.Value, "yyyy-MM-dd HH:mm:ss")
                    gobjPlaneacion.centffinoperacion = Format(dtpFechaFinOperacionCEnt.Value, "yyyy-MM-dd HH:mm:ss")
                End If
                gobjPlaneacion.centcantidadcamiones = CLng(txtnumericCantidadCamionesCEnt.Value)
                gobjPlaneacion.centcantidadffcc = CLng(txtNumericCantidadFFCCCEnt.Value)

                ' The csal section is the last header set and follows the same pattern.
                gobjPlaneacion.csalpctCamiones = CLng(txtNumericPTCCamionesCSal.Value)
                gobjPlaneacion.csalpctFfcc = CLng(txtNumericPTCFFCCCSal.Value)
                gobjPlaneacion.csalpctAlmacen = CLng(txtNumericPctAlmacenCSal.Value)
                If cmbTerminoCargaCSal.Value <> Nothing Then
                    gobjPlaneacion.csalterminocarga = cmbTerminoCargaCSal.Value.ToString
                End If

                gobjPlaneacion.csalobservaciones = txtObservacionesCSal.Text
                gobjPlaneacion.csaltonelastotales = txtNumericToneladasTotalCSal.Value
                gobjPlaneacion.csalganchostotales = CDbl(txtNumericGanchosTotalesCSal.Value)
                If dtpFechaDeIniOperacionCSal.Value <> Nothing Then
                    gobjPlaneacion.csalfiniciooperacion = Format(dtpFechaDeIniOperacionCSal.Value, "yyyy-MM-dd HH:mm:ss")
                    gobjPlaneacion.csalffinoperacion = Format(dtpFechaFinOperacionCSal.Value, "yyyy-MM-dd HH:mm:ss")
                End If
                gobjPlaneacion.csalcantidadcamiones = CLng(txtnumericCantidadCamionesCSal.Value)
                gobjPlaneacion.csalcantidadffcc = CLng(txtNumericCantidadFFCCCSal.Value)

                ' Each child collection is cleared first, so a grid pair with no rows leaves the
                ' property as Nothing rather than holding an array from an earlier call.
                gobjPlaneacion.agenteAduanal = Nothing
                indice = 0
                indice2 = 0

                ' The combined array holds expo rows first and impo rows after them. For example,
                ' 3 expo and 2 impo agents give indices 0 to 2 tagged E and 3 to 4 tagged I.
                If GridAgAduanalExpo.Rows.Count > 0 Or GridAgAduanalImpo.Rows.Count > 0 Then
                    indice2 = GridAgAduanalExpo.Rows.Count + (GridAgAduanalImpo.Rows.Count)
                End If

                If indice2 > 0 Then
                    ' ReDim without Preserve allocates a fresh array of exactly indice2 slots, so
                    ' no element from a previous fill carries over.
                    ReDim gobjPlaneacionAgenteAduanal(indice2 - 1)
                End If
                If GridAgAduanalExpo.Rows.Count > 0 Then
                    ' After this For loop completes, VB leaves indice one past its last value,
                    ' which equals the expo row count. That is where the impo loop starts writing.
                    For indice = 0 To (GridAgAduanalExpo.Rows.Count - 1)
                        gobjPlaneacionAgenteAduanal(indice) = New WSEDIV2ControlEJB.ClsPlaneacionAgenteAduanal

                        gobjPlaneacionAgenteAduanal(indice).nid = 0
                        ' The agent id is read as text from the NIDAGADUANAL cell. A cell holding
                        ' Nothing would make ToString throw here and send control to the Catch.
                        gobjPlaneacionAgenteAduanal(indice).nidagAduanal = (GridAgAduanalExpo.Rows(indice).Cells("NIDAGADUANAL").Value).ToString
                        gobjPlaneacionAgenteAduanal(indice).tipomaniobra = "E"
                    Next
                    ' The property points at the module-level array itself, and the impo loop
                    ' below keeps writing into that same array.
                    gobjPlaneacion.agenteAduanal = gobjPlaneacionAgenteAduanal
                End If

                ' i walks the impo grid, while indice, the write position in the combined array,
                ' advances by one per row.
                If GridAgAduanalImpo.Rows.Count > 0 Then
                    For i = 0 To (GridAgAduanalImpo.Rows.Count - 1)
                        ' If the expo grid was empty, indice is still 0 here, so the impo rows
                        ' fill the array from its start.
                        gobjPlaneacionAgenteAduanal(indice) = New WSEDIV2ControlEJB.ClsPlaneacionAgenteAduanal

                        gobjPlaneacionAgenteAduanal(indice).nid = 0
                        gobjPlaneacionAgenteAduanal(indice).nidagAduanal = (GridAgAduanalImpo.Rows(i).Cells("NIDAGADUANAL").Value).ToString
                        gobjPlaneacionAgenteAduanal(indice).tipomaniobra = "I"
                        indice = indice + 1
                    Next
                    gobjPlaneacion.agenteAduanal = gobjPlaneacionAgenteAduanal
                End If

                ' Maniobristas use the same expo-then-impo layout as the agents, and the
                ' maniobrista id comes from each row's NID cell.
                gobjPlaneacion.maniobristas = Nothing
                indice = 0
                indice2 = 0

                If GridManiobristasExpo.Rows.Count > 0 Or GridManiobristasImpo.Rows.Count > 0 Then
                    indice2 = GridManiobristasExpo.Rows.Count + (GridManiobristasImpo.Rows.Count)
                End If

                If indice2 > 0 Then
                    ReDim gobjPlaneacionManiobristas(indice2 - 1)
                End If
                If GridManiobristasExpo.Rows.Count > 0 Then
                    ' As with the agents, indice ends equal to the expo count when this loop
                    ' finishes.
                    For indice = 0 To (GridManiobristasExpo.Rows.Count - 1)
                        gobjPlaneacionManiobristas(indice) = New WSEDIV2ControlEJB.ClsPlaneacionManiobristas

                        gobjPlaneacionManiobristas(indice).nid = 0
                        gobjPlaneacionManiobristas(indice).nidmaniobrista = (GridManiobristasExpo.Rows(indice).Cells("NID").Value).ToString
                        gobjPlaneacionManiobristas(indice).tipoManiobra = "E"
                    Next
                    gobjPlaneacion.maniobristas = gobjPlaneacionManiobristas
                End If

                ' The impo maniobristas are appended after the expo ones in the same array.
                If GridManiobristasImpo.Rows.Count > 0 Then
                    For i = 0 To (GridManiobristasImpo.Rows.Count - 1)
                        gobjPlaneacionManiobristas(indice) = New WSEDIV2ControlEJB.ClsPlaneacionManiobristas

                        gobjPlaneacionManiobristas(indice).nid = 0
                        gobjPlaneacionManiobristas(indice).nidmaniobrista = (GridManiobristasImpo.Rows(i).Cells("NID").Value).ToString
                        gobjPlaneacionManiobristas(indice).tipoManiobra = "I"
                        indice = indice + 1
                    Next
                    gobjPlaneacion.maniobristas = gobjPlaneacionManiobristas
                End If

                ' Here the expo and impo loops sit inside the indice2 > 0 check. The result
                ' matches the blocks above, because each loop only runs when its own grid has
                ' rows.
                gobjPlaneacion.navieras = Nothing
                indice = 0
                indice2 = 0
                If GridNavierasExpo.Rows.Count > 0 Or GridNavierasImpo.Rows.Count > 0 Then
                    indice2 = GridNavierasExpo.Rows.Count + (GridNavierasImpo.Rows.Count)
                End If
                If indice2 > 0 Then
                    ReDim gobjPlaneacionNavieras(indice2 - 1)
                    'agrega naviera de exportacion
                    If GridNavierasExpo.Rows.Count > 0 Then
                        For indice = 0 To (GridNavierasExpo.Rows.Count - 1)
                            gobjPlaneacionNavieras(indice) = New WSEDIV2ControlEJB.ClsPlaneacionNavieras

                            gobjPlaneacionNavieras(indice).nid = 0
                            ' The naviera id is taken from the NAVIERA column.
                            gobjPlaneacionNavieras(indice).nidnaviera = (GridNavierasExpo.Rows(indice).Cells("NAVIERA").Value).ToString
                            gobjPlaneacionNavieras(indice).tipoManiobra = "E"
                        Next
                        gobjPlaneacion.navieras = gobjPlaneacionNavieras
                    End If
                    'agrega naviera de importacion
                    If GridNavierasImpo.Rows.Count > 0 Then
                        ' The impo navieras are written from position indice onward, which is the
                        ' expo count or 0.
                        For i = 0 To (GridNavierasImpo.Rows.Count - 1)
                            gobjPlaneacionNavieras(indice) = New WSEDIV2ControlEJB.ClsPlaneacionNavieras

                            gobjPlaneacionNavieras(indice).nid = 0
                            gobjPlaneacionNavieras(indice).nidnaviera = (GridNavierasImpo.Rows(i).Cells("NAVIERA").Value).ToString
                            gobjPlaneacionNavieras(indice).tipoManiobra = "I"
                            indice = indice + 1
                        Next
                        gobjPlaneacion.navieras = gobjPlaneacionNavieras
                    End If
                End If
                gobjPlaneacion.vehiculos = Nothing
                indice = 0
                indice2 = 0
                If GridVehiculosExpo.Rows.Count > 0 Or GridVehiculosImpo.Rows.Count > 0 Then
                    indice2 = GridVehiculosExpo.Rows.Count + (GridVehiculosImpo.Rows.Count)
                End If

                If indice2 > 0 Then
                    ' The vehicle array is sized to the expo plus impo row count and is
                    ' reallocated on every call.
                    ReDim gobjPlaneacionVehiculos(indice2 - 1)
                    If GridVehiculosExpo.Rows.Count > 0 Then
                        For indice = 0 To (GridVehiculosExpo.Rows.Count - 1)
                            gobjPlaneacionVehiculos(indice) = New WSEDIV2ControlEJB.ClsPlaneacionVehiculos

                            gobjPlaneacionVehiculos(indice).nid = 0
                            gobjPlaneacionVehiculos(indice).cantidad = (GridVehiculosExpo.Rows(indice).Cells("CANTIDAD").Value).ToString
                            gobjPlaneacionVehiculos(indice).ganchos = (GridVehiculosExpo.Rows(indice).Cells("GANCHOS").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidarea = (GridVehiculosExpo.Rows(indice).Cells("NIDAREA").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidmarca = (GridVehiculosExpo.Rows(indice).Cells("NIDMARCA").Value).ToString
                            ' nidmodelo is fixed at 0 for every vehicle, whatever the grid row
                            ' shows.
                            gobjPlaneacionVehiculos(indice).nidmodelo = 0
                            gobjPlaneacionVehiculos(indice).nidproducto = (GridVehiculosExpo.Rows(indice).Cells("NIDPRODUCTO").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidpuerto = (GridVehiculosExpo.Rows(indice).Cells("NIDPUERTO").Value).ToString
                            gobjPlaneacionVehiculos(indice).peso = (GridVehiculosExpo.Rows(indice).Cells("PESO").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidempresa = (GridVehiculosExpo.Rows(indice).Cells("NIDEMPRESA").Value).ToString
                            gobjPlaneacionVehiculos(indice).tipoManiobra = "E"
                        Next
                        gobjPlaneacion.vehiculos = gobjPlaneacionVehiculos
                    End If

                    'cantidad de ordenes de servicio de vehiculos a ddenro del DTG en Importacion
                    If GridVehiculosImpo.Rows.Count > 0 Then
                        ' The impo vehicles continue in the same array after the expo ones. indice
                        ' moves only at the end of each iteration.
                        For i = 0 To (GridVehiculosImpo.Rows.Count - 1)
                            gobjPlaneacionVehiculos(indice) = New WSEDIV2ControlEJB.ClsPlaneacionVehiculos

                            gobjPlaneacionVehiculos(indice).nid = 0
                            gobjPlaneacionVehiculos(indice).cantidad = (GridVehiculosImpo.Rows(i).Cells("CANTIDAD").Value).ToString
                            gobjPlaneacionVehiculos(indice).ganchos = (GridVehiculosImpo.Rows(i).Cells("GANCHOS").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidarea = (GridVehiculosImpo.Rows(i).Cells("NIDAREA").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidmarca = (GridVehiculosImpo.Rows(i).Cells("NIDMARCA").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidmodelo = 0
                            gobjPlaneacionVehiculos(indice).nidproducto = (GridVehiculosImpo.Rows(i).Cells("NIDPRODUCTO").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidpuerto = (GridVehiculosImpo.Rows(i).Cells("NIDPUERTO").Value).ToString
                            gobjPlaneacionVehiculos(indice).peso = (GridVehiculosImpo.Rows(i).Cells("PESO").Value).ToString
                            gobjPlaneacionVehiculos(indice).nidempresa = (GridVehiculosImpo.Rows(i).Cells("NIDEMPRESA").Value).ToString
                            gobjPlaneacionVehiculos(indice).tipoManiobra = "I"
                            indice = indice + 1
                        Next
                        gobjPlaneacion.vehiculos = gobjPlaneacionVehiculos
                    End If

                End If
                ' Loose-cargo entries are the vehicle shape with packaging instead of brand and
                ' tons taken from the PESO column. They add a nested IMO list per row, looked up
                ' by cargo key in the DS_Aux tables rather than read from the grid.
                gobjPlaneacion.cargaSuelta = Nothing
                indice = 0
                indiceImo = 0
                indice2 = 0
                If GridCargaSuExpo.Rows.Count > 0 Or GridCargaSuImpo.Rows.Count > 0 Then
                    indice2 = GridCargaSuExpo.Rows.Count + (GridCargaSuImpo.Rows.Count)
                End If

                If indice2 > 0 Then
                    ' One slot is reserved per loose-cargo row of both grids. The IMO sub-arrays
                    ' hang off individual entries and are not counted here.
                    ReDim gobjPlaneacionCargaSuelta(indice2 - 1)

                    'Agrega la carga suelta de exportacion
                    If GridCargaSuExpo.Rows.Count > 0 Then
                        For indice = 0 To (GridCargaSuExpo.Rows.Count - 1)
                            gobjPlaneacionCargaSuelta(indice) = New WSEDIV2ControlEJB.ClsPlaneacionCargaSuelta

                            gobjPlaneacionCargaSuelta(indice).nid = 0
                            gobjPlaneacionCargaSuelta(indice).cantidad = (GridCargaSuExpo.Rows(indice).Cells("CANTIDAD").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).ganchos = (GridCargaSuExpo.Rows(indice).Cells("GANCHOS").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidarea = (GridCargaSuExpo.Rows(indice).Cells("NIDAREA").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidembalaje = (GridCargaSuExpo.Rows(indice).Cells("NIDEMBALAJE").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidproducto = (GridCargaSuExpo.Rows(indice).Cells("NIDPRODUCTO").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidpuerto = (GridCargaSuExpo.Rows(indice).Cells("NIDPUERTO").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).toneladas = (GridCargaSuExpo.Rows(indice).Cells("PESO").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidempresa = (GridCargaSuExpo.Rows(indice).Cells("NIDEMPRESA").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).tipoManiobra = "E"
                            ' DataTable.Select filters the expo IMO table with this row's NIDCARGA
                            ' value joined into the filter text. For example, NIDCARGA 15 gives
                            ' the filter NIDCARGA=15 and returns every IMO row linked to that
                            ' cargo. With no match the array is empty and this entry's imos stays
                            ' unset.
                            drImos = DS_Aux.CARGASUEXPOIMO.Select("NIDCARGA=" & (GridCargaSuExpo.Rows(indice).Cells("NIDCARGA").Value).ToString)
                            'si la carga es IMO
                            If drImos.Length > 0 Then
                                ' ReDim creates a new array each time, so the array already
                                ' attached to an earlier cargo's imos is not changed when the next
                                ' cargo fills its own.
                                ReDim gobjPlaneacionCargaSueltaImos(drImos.Length - 1)
                                indiceImo = 0
                                For Each drImo In drImos
                                    gobjPlaneacionCargaSueltaImos(indiceImo) = New WSEDIV2ControlEJB.ClsPlaneacionCargaSueltaImos
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nidimo = drImo("NIDIMO").ToString
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nidimodivision = drImo("NIDIMODIVISION").ToString
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nidpcargasuelta = 0
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nidplaneacion = 0
                                    ' The IMO nid is the 1-based position of its parent cargo in
                                    ' the combined array, linking the two while nidpcargasuelta
                                    ' and nidplaneacion are still 0. The third expo cargo, at
                                    ' index 2, gives its IMOs nid 3.
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nid = indice + 1
                                    indiceImo += 1
                                Next
                                ' The entry keeps a reference to the array just filled, and the
                                ' next ReDim does not disturb it.
                                gobjPlaneacionCargaSuelta(indice).imos = gobjPlaneacionCargaSueltaImos
                            End If
                        Next
                        gobjPlaneacion.cargaSuelta = gobjPlaneacionCargaSuelta
                    End If

                    'Agrega carga suelta De Importacion
                    If GridCargaSuImpo.Rows.Count > 0 Then
                        ' For impo rows indice starts at the expo count, so, for example, with 2
                        ' expo cargos the first impo cargo lands at index 2.
                        For i = 0 To (GridCargaSuImpo.Rows.Count - 1)
                            gobjPlaneacionCargaSuelta(indice) = New WSEDIV2ControlEJB.ClsPlaneacionCargaSuelta

                            gobjPlaneacionCargaSuelta(indice).nid = 0
                            gobjPlaneacionCargaSuelta(indice).cantidad = (GridCargaSuImpo.Rows(i).Cells("CANTIDAD").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).ganchos = (GridCargaSuImpo.Rows(i).Cells("GANCHOS").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidarea = (GridCargaSuImpo.Rows(i).Cells("NIDAREA").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidembalaje = (GridCargaSuImpo.Rows(i).Cells("NIDEMBALAJE").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidproducto = (GridCargaSuImpo.Rows(i).Cells("NIDPRODUCTO").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidpuerto = (GridCargaSuImpo.Rows(i).Cells("NIDPUERTO").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).toneladas = (GridCargaSuImpo.Rows(i).Cells("PESO").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).nidempresa = (GridCargaSuImpo.Rows(i).Cells("NIDEMPRESA").Value).ToString
                            gobjPlaneacionCargaSuelta(indice).tipoManiobra = "I"
                            ' The impo IMO rows come from the separate CARGASUIMPOIMO table, again
                            ' matched on NIDCARGA.
                            drImos = DS_Aux.CARGASUIMPOIMO.Select("NIDCARGA=" & (GridCargaSuImpo.Rows(i).Cells("NIDCARGA").Value).ToString)
                            'si la carga es IMO
                            If drImos.Length > 0 Then
                                ReDim gobjPlaneacionCargaSueltaImos(drImos.Length - 1)
                                indiceImo = 0
                                For Each drImo In drImos
                                    gobjPlaneacionCargaSueltaImos(indiceImo) = New WSEDIV2ControlEJB.ClsPlaneacionCargaSueltaImos
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nidimo = drImo("NIDIMO").ToString
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nidimodivision = drImo("NIDIMODIVISION").ToString
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nidpcargasuelta = 0
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nidplaneacion = 0
                                    ' indice + 1 still refers to the current impo cargo, because
                                    ' indice is advanced only after the IMO loop. With 2 expo
                                    ' rows, the first impo cargo's IMOs get nid 3.
                                    gobjPlaneacionCargaSueltaImos(indiceImo).nid = indice + 1
                                    indiceImo += 1
                                Next
                                gobjPlaneacionCargaSuelta(indice).imos = gobjPlaneacionCargaSueltaImos
                            End If
                            ' Advancing here, after the IMO array is attached, keeps the parent
                            ' slot and the IMO nid in step.
                            indice = indice + 1
                        Next
                        gobjPlaneacion.cargaSuelta = gobjPlaneacionCargaSuelta
                    End If

                End If

                'Agrega contenedores
                gobjPlaneacion.contenedores = Nothing
                ' Containers follow the loose-cargo pattern, adding capacity and state per row.
                ' Their IMO rows are matched on NIDCONTENEDOR in the container IMO tables.
                indice = 0
                indiceImo = 0
                indice2 = 0
                If GridContenedoresExpo.Rows.Count > 0 Or GridContenedoresImpo.Rows.Count > 0 Then
                    indice2 = GridContenedoresExpo.Rows.Count + (GridContenedoresImpo.Rows.Count)
                End If
                If indice2 > 0 Then
                    ' One container slot is reserved per grid row of both directions.
                    ReDim gobjPlaneacionContenedores(indice2 - 1)

                    'agrega contenedores de expo
                    If GridContenedoresExpo.Rows.Count > 0 Then
                        For indice = 0 To (GridContenedoresExpo.Rows.Count - 1)
                            gobjPlaneacionContenedores(indice) = New WSEDIV2ControlEJB.ClsPlaneacionContenedores
                            gobjPlaneacionContenedores(indice).nid = 0
                            gobjPlaneacionContenedores(indice).cantidad = (GridContenedoresExpo.Rows(indice).Cells("CANTIDAD").Value).ToString
                            gobjPlaneacionContenedores(indice).ganchos = (GridContenedoresExpo.Rows(indice).Cells("GANCHOS").Value).ToString
                            gobjPlaneacionContenedores(indice).nidarea = (GridContenedoresExpo.Rows(indice).Cells("NIDAREA").Value).ToString
                            gobjPlaneacionContenedores(indice).nidproducto = (GridContenedoresExpo.Rows(indice).Cells("NIDPRODUCTO").Value).ToString
                            gobjPlaneacionContenedores(indice).nidpuerto = (GridContenedoresExpo.Rows(indice).Cells("NIDPUERTO").Value).ToString
                            gobjPlaneacionContenedores(indice).capacidad = (GridContenedoresExpo.Rows(indice).Cells("CAPACIDAD").Value).ToString
                            gobjPlaneacionContenedores(indice).estado = (GridContenedoresExpo.Rows(indice).Cells("ESTADO").Value).ToString
                            gobjPlaneacionContenedores(indice).peso = (GridContenedoresExpo.Rows(indice).Cells("PESO").Value).ToString
                            gobjPlaneacionContenedores(indice).nidempresa = (GridContenedoresExpo.Rows(indice).Cells("NIDEMPRESA").Value).ToString
                            gobjPlaneacionContenedores(indice).tipoManiobra = "E"
                            ' The container IMO lookup uses the NIDCONTENEDOR cell, built into the
                            ' Select filter the same way NIDCARGA is for loose cargo.
                            drImos = DS_Aux.CONTENEDORESEXPOIMO.Select("NIDCONTENEDOR=" & (GridContenedoresExpo.Rows(indice).Cells("NIDCONTENEDOR").Value).ToString)
                            'si el contenedor es IMO
                            If drImos.Length > 0 Then
                                ' Each container with IMO rows gets its own freshly allocated
                                ' sub-array.
                                ReDim gobjPlaneacionContenedorImos(drImos.Length - 1)
                                indiceImo = 0
                                For Each drImo In drImos
                                    gobjPlaneacionContenedorImos(indiceImo) = New WSEDIV2ControlEJB.ClsPlaneacionContenedorImos
                                    gobjPlaneacionContenedorImos(indiceImo).nidimo = drImo("NIDIMO").ToString
                                    gobjPlaneacionContenedorImos(indiceImo).nidimodivision = drImo("NIDIMODIVISION").ToString
                                    gobjPlaneacionContenedorImos(indiceImo).nidpcontenedor = 0
                                    gobjPlaneacionContenedorImos(indiceImo).nidplaneacion = 0
                                    ' The first expo container gives its IMOs nid 1, the second
                                    ' nid 2, and so on.
                                    gobjPlaneacionContenedorImos(indiceImo).nid = indice + 1
                                    indiceImo += 1
                                Next
                                gobjPlaneacionContenedores(indice).imos = gobjPlaneacionContenedorImos
                            End If
                        Next
                        gobjPlaneacion.contenedores = gobjPlaneacionContenedores
                    End If

                    'agrega contenedores de impo
                    If GridContenedoresImpo.Rows.Count > 0 Then
                        ' The impo containers start at the expo count, or at 0 when the expo grid
                        ' is empty.
                        For i = 0 To (GridContenedoresImpo.Rows.Count - 1)
                            gobjPlaneacionContenedores(indice) = New WSEDIV2ControlEJB.ClsPlaneacionContenedores
                            gobjPlaneacionContenedores(indice).nid = 0
                            gobjPlaneacionContenedores(indice).cantidad = (GridContenedoresImpo.Rows(i).Cells("CANTIDAD").Value).ToString
                            gobjPlaneacionContenedores(indice).ganchos = (GridContenedoresImpo.Rows(i).Cells("GANCHOS").Value).ToString
                            gobjPlaneacionContenedores(indice).nidarea = (GridContenedoresImpo.Rows(i).Cells("NIDAREA").Value).ToString
                            gobjPlaneacionContenedores(indice).nidproducto = (GridContenedoresImpo.Rows(i).Cells("NIDPRODUCTO").Value).ToString
                            gobjPlaneacionContenedores(indice).nidpuerto = (GridContenedoresImpo.Rows(i).Cells("NIDPUERTO").Value).ToString
                            gobjPlaneacionContenedores(indice).capacidad = (GridContenedoresImpo.Rows(i).Cells("CAPACIDAD").Value).ToString
                            gobjPlaneacionContenedores(indice).estado = (GridContenedoresImpo.Rows(i).Cells("ESTADO").Value).ToString
                            gobjPlaneacionContenedores(indice).peso = (GridContenedoresImpo.Rows(i).Cells("PESO").Value).ToString
                            gobjPlaneacionContenedores(indice).nidempresa = (GridContenedoresImpo.Rows(i).Cells("NIDEMPRESA").Value).ToString
                            gobjPlaneacionContenedores(indice).tipoManiobra = "I"
                            drImos = DS_Aux.CONTENEDORESIMPOIMO.Select("NIDCONTENEDOR=" & (GridContenedoresImpo.Rows(i).Cells("NIDCONTENEDOR").Value).ToString)
                            'si el contenedor es IMO
                            If drImos.Length > 0 Then
                                ReDim gobjPlaneacionContenedorImos(drImos.Length - 1)
                                indiceImo = 0
                                For Each drImo In drImos
                                    gobjPlaneacionContenedorImos(indiceImo) = New WSEDIV2ControlEJB.ClsPlaneacionContenedorImos
                                    gobjPlaneacionContenedorImos(indiceImo).nidimo = drImo("NIDIMO").ToString
                                    gobjPlaneacionContenedorImos(indiceImo).nidimodivision = drImo("NIDIMODIVISION").ToString
                                    gobjPlaneacionContenedorImos(indiceImo).nidpcontenedor = 0
                                    gobjPlaneacionContenedorImos(indiceImo).nidplaneacion = 0
                                    gobjPlaneacionContenedorImos(indiceImo).nid = indice + 1
                                    indiceImo += 1
                                Next
                                gobjPlaneacionContenedores(indice).imos = gobjPlaneacionContenedorImos
                            End If
                            ' indice moves on only after the IMO nid has used the current
                            ' position.
                            indice = indice + 1
                        Next
                        gobjPlaneacion.contenedores = gobjPlaneacionContenedores
                    End If

                End If

                ' Equipment entries carry the equipment id, quantity and free-text observations
                ' per row, and have no IMO list.
                gobjPlaneacion.equipos = Nothing
                indice = 0
                indice2 = 0

                If GridEquiposExpo.Rows.Count > 0 Or GridEquiposImpo.Rows.Count > 0 Then
                    indice2 = GridEquiposExpo.Rows.Count + (GridEquiposImpo.Rows.Count)
                End If

                If indice2 > 0 Then
                    ' The equipment array is sized to both grids together, expo rows first.
                    ReDim gobjPlaneacionEquipos(indice2 - 1)
                    'agrega equipos de expo
                    If GridEquiposExpo.Rows.Count > 0 Then
                        For indice = 0 To (GridEquiposExpo.Rows.Count - 1)
                            gobjPlaneacionEquipos(indice) = New WSEDIV2ControlEJB.ClsPlaneacionEquipos

                            gobjPlaneacionEquipos(indice).nid = 0
                            gobjPlaneacionEquipos(indice).nidequipos = (GridEquiposExpo.Rows(indice).Cells("NIDEQUIPOS").Value).ToString
                            gobjPlaneacionEquipos(indice).cantidad = (GridEquiposExpo.Rows(indice).Cells("CANTIDAD").Value).ToString
                            gobjPlaneacionEquipos(indice).observaciones = (GridEquiposExpo.Rows(indice).Cells("OBSERVACIONES").Value).ToString
                            gobjPlaneacionEquipos(indice).tipoManiobra = "E"
                        Next
                        gobjPlaneacion.equipos = gobjPlaneacionEquipos
                    End If

                    'agrega equipos de impo
                    If GridEquiposImpo.Rows.Count > 0 Then
                        ' The impo equipment is appended from position indice, which the expo loop
                        ' left at its row count.
                        For i = 0 To (GridEquiposImpo.Rows.Count - 1)
                            gobjPlaneacionEquipos(indice) = New WSEDIV2ControlEJB.ClsPlaneacionEquipos

                            gobjPlaneacionEquipos(indice).nid = 0
                            gobjPlaneacionEquipos(indice).nidequipos = (GridEquiposImpo.Rows(i).Cells("NIDEQUIPOS").Value).ToString
                            gobjPlaneacionEquipos(indice).cantidad = (GridEquiposImpo.Rows(i).Cells("CANTIDAD").Value).ToString
                            gobjPlaneacionEquipos(indice).observaciones = (GridEquiposImpo.Rows(i).Cells("OBSERVACIONES").Value).ToString
                            gobjPlaneacionEquipos(indice).tipoManiobra = "I"
                            indice = indice + 1
                        Next
                        gobjPlaneacion.equipos = gobjPlaneacionEquipos
                    End If
                End If
                ' Recintos take their id from the NID cell, like the maniobristas, and use the
                ' same expo-then-impo layout.
                gobjPlaneacion.recintos = Nothing
                indice = 0
                indice2 = 0

                If GridRecintosExpo.Rows.Count > 0 Or GridRecintosImpo.Rows.Count > 0 Then
                    indice2 = GridRecintosExpo.Rows.Count + (GridRecintosImpo.Rows.Count)
                End If

                If indice2 > 0 Then
                    ReDim gobjPlaneacionRecintos(indice2 - 1)
                    If GridRecintosExpo.Rows.Count > 0 Then
                        For indice = 0 To (GridRecintosExpo.Rows.Count - 1)
                            gobjPlaneacionRecintos(indice) = New WSEDIV2ControlEJB.ClsPlaneacionRecintos
                            gobjPlaneacionRecintos(indice).nid = 0
                            gobjPlaneacionRecintos(indice).nidrecinto = (GridRecintosExpo.Rows(indice).Cells("NID").Value).ToString
                            gobjPlaneacionRecintos(indice).tipoManiobra = "E"
                        Next
                        gobjPlaneacion.recintos = gobjPlaneacionRecintos
                    End If

                    If GridRecintosImpo.Rows.Count > 0 Then
                        ' The impo recintos continue after the expo ones, and indice is advanced
                        ' per row.
                        For i = 0 To (GridRecintosImpo.Rows.Count - 1)
                            gobjPlaneacionRecintos(indice) = New WSEDIV2ControlEJB.ClsPlaneacionRecintos
                            gobjPlaneacionRecintos(indice).nid = 0
                            gobjPlaneacionRecintos(indice).nidrecinto = (GridRecintosImpo.Rows(i).Cells("NID").Value).ToString
                            gobjPlaneacionRecintos(indice).tipoManiobra = "I"
                            indice = indice + 1
                        Next
                        gobjPlaneacion.recintos = gobjPlaneacionRecintos
                    End If
                End If
                ' The document id is written last, after the new-document reset above, so on this
                ' branch niddocumento always ends as gobjDocumento.nid.
                gobjPlaneacion.niddocumento = gobjDocumento.nid
                ' RespuestaCorrecta is converted to Boolean through the Function's return type.
                Return PAR_ControlMensajes.RespuestaCorrecta
            Else
                ' This branch returns the same value without filling gobjPlaneacion, which keeps
                ' whatever it held before.
                Return PAR_ControlMensajes.RespuestaCorrecta
            End If
        Catch oEx As Exception
            ' Control then leaves the Try with no Return, so the result is False. gobjPlaneacion
            ' may be left partly filled, up to the step that threw.
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & vbLf & oEx.Message)
        End Try
    End Function

#End Region

End Class
