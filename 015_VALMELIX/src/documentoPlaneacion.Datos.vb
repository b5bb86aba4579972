Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows gobjDocumento's header and gobjPlaneacion on the form: the reverse of
    ''' crearDocumentoPlaneacion. Each detail array is split by tipoManiobra ("E" export, "I" import)
    ''' into the DS_Aux tables the grids show, with the columns crearDocumentoPlaneacion reads back;
    ''' loose cargo and containers are numbered 1, 2, ... per table (NIDCARGA, NIDCONTENEDOR) and
    ''' their hazardous classes go to the matching *IMO table. The voyage's ship and dates are then
    ''' looked up with validaExistenciaDeViaje.
    ''' </summary>
    Private Sub mostrarDatos()
        Dim i As Integer
        Dim j As Integer
        Dim blnExpo As Boolean
        Dim rowCargaExpo As DS_Auxiliar.CARGASUEXPORow
        Dim rowCargaImpo As DS_Auxiliar.CARGASUIMPORow
        Dim rowContenedorExpo As DS_Auxiliar.CONTENEDORESEXPORow
        Dim rowContenedorImpo As DS_Auxiliar.CONTENEDORESIMPORow

        txtCodigo.Text = gobjDocumento.codigo
        dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
        txtEmisor.Text = gobjDocumento.nombre_usuario
        txtEstado.Text = gobjDocumento.nombre_estadodoc

        DS_Aux.Clear()
        If gobjPlaneacion Is Nothing Then Exit Sub

        ' A manifest pre-fill may come without a voyage or berthing date: the ones the voyage search set stay.
        If gobjPlaneacion.nidviaje.HasValue Then textViaje.Text = gobjPlaneacion.nidviaje & ""
        If gobjPlaneacion.nbuque <> "" Then txtBuque.Text = gobjPlaneacion.nbuque
        If gobjPlaneacion.fatraqueposible <> "" Then dtpFechaDeAtraquePosible.Value = fechaDePlaneacion(gobjPlaneacion.fatraqueposible)
        txtNumericCantidadPasajeros.Value = gobjPlaneacion.nopasajeros.GetValueOrDefault
        ' With passengers the remarks were taken from the tourist box (crearDocumentoPlaneacion).
        If gobjPlaneacion.nopasajeros.GetValueOrDefault > 0 Then
            txtObservacionesTuristicas.Text = gobjPlaneacion.observaciones
        Else
            Observaciones.Text = gobjPlaneacion.observaciones
        End If

        'exportacion
        txtNumericPTCCamionesExpo.Value = gobjPlaneacion.pctCamiones.GetValueOrDefault
        txtNumericPTCFFCCExpo.Value = gobjPlaneacion.pctFfcc.GetValueOrDefault
        txtNumericPctAlmacenExpo.Value = gobjPlaneacion.pctAlmacen.GetValueOrDefault
        txtNumericToneladasTotalExpo.Value = gobjPlaneacion.tonelastotales.GetValueOrDefault
        txtNumericGanchosTotalesExpo.Value = gobjPlaneacion.ganchostotales.GetValueOrDefault
        cmbTerminoCargaExpo.Value = gobjPlaneacion.expoterminocarga
        dtpFechaDeIniOperacionExpo.Value = fechaDePlaneacion(gobjPlaneacion.finiciooperacion)
        dtpFechaFinOperacionExpo.Value = fechaDePlaneacion(gobjPlaneacion.ffinoperacion)
        txtnumericCantidadCamionesExpo.Value = gobjPlaneacion.cantidadcamiones.GetValueOrDefault
        txtNumericCantidadFFCCExpo.Value = gobjPlaneacion.cantidadffcc.GetValueOrDefault

        'importacion
        txtNumericPTCCamionesImpo.Value = gobjPlaneacion.impopctCamiones.GetValueOrDefault
        txtNumericPTCFFCCImpo.Value = gobjPlaneacion.impopctFfcc.GetValueOrDefault
        txtNumericpctalmacenImpo.Value = gobjPlaneacion.impopctAlmacen.GetValueOrDefault
        cmbTerminoCargaIMPO.Value = gobjPlaneacion.impoterminocarga
        txtObservacionesImpo.Text = gobjPlaneacion.impoobservaciones
        txtnumerictoneladastotalimpo.Value = gobjPlaneacion.impotonelastotales.GetValueOrDefault
        txtNumericGanchosTotalesImpo.Value = gobjPlaneacion.impoganchostotales.GetValueOrDefault
        dtpFechaDeIniOperacionImpo.Value = fechaDePlaneacion(gobjPlaneacion.impofiniciooperacion)
        dtpFechaFinOperacionImpo.Value = fechaDePlaneacion(gobjPlaneacion.impoffinoperacion)
        txtnumericCantidadCamionesImpo.Value = gobjPlaneacion.impocantidadcamiones.GetValueOrDefault
        txtNumericCantidadFFCCImpo.Value = gobjPlaneacion.impocantidadffcc.GetValueOrDefault

        'cabotaje de entrada y de salida
        txtNumericPTCCamionesCent.Value = gobjPlaneacion.centpctCamiones.GetValueOrDefault
        txtNumericPTCFFCCCEnt.Value = gobjPlaneacion.centpctFfcc.GetValueOrDefault
        txtNumericPctAlmacenCEnt.Value = gobjPlaneacion.centpctAlmacen.GetValueOrDefault
        cmbTerminoCargaCEnt.Value = gobjPlaneacion.centterminocarga
        txtObservacionesCEnt.Text = gobjPlaneacion.centobservaciones
        txtNumericToneladasTotalCEnt.Value = gobjPlaneacion.centtonelastotales.GetValueOrDefault
        txtNumericGanchosTotalesCEnt.Value = gobjPlaneacion.centganchostotales.GetValueOrDefault
        dtpFechaDeIniOperacionCEnt.Value = fechaDePlaneacion(gobjPlaneacion.centfiniciooperacion)
        dtpFechaFinOperacionCEnt.Value = fechaDePlaneacion(gobjPlaneacion.centffinoperacion)
        txtnumericCantidadCamionesCEnt.Value = gobjPlaneacion.centcantidadcamiones.GetValueOrDefault
        txtNumericCantidadFFCCCEnt.Value = gobjPlaneacion.centcantidadffcc.GetValueOrDefault
        txtNumericPTCCamionesCSal.Value = gobjPlaneacion.csalpctCamiones.GetValueOrDefault
        txtNumericPTCFFCCCSal.Value = gobjPlaneacion.csalpctFfcc.GetValueOrDefault
        txtNumericPctAlmacenCSal.Value = gobjPlaneacion.csalpctAlmacen.GetValueOrDefault
        cmbTerminoCargaCSal.Value = gobjPlaneacion.csalterminocarga
        txtObservacionesCSal.Text = gobjPlaneacion.csalobservaciones
        txtNumericToneladasTotalCSal.Value = gobjPlaneacion.csaltonelastotales.GetValueOrDefault
        txtNumericGanchosTotalesCSal.Value = gobjPlaneacion.csalganchostotales.GetValueOrDefault
        dtpFechaDeIniOperacionCSal.Value = fechaDePlaneacion(gobjPlaneacion.csalfiniciooperacion)
        dtpFechaFinOperacionCSal.Value = fechaDePlaneacion(gobjPlaneacion.csalffinoperacion)
        txtnumericCantidadCamionesCSal.Value = gobjPlaneacion.csalcantidadcamiones.GetValueOrDefault
        txtNumericCantidadFFCCCSal.Value = gobjPlaneacion.csalcantidadffcc.GetValueOrDefault

        If Not gobjPlaneacion.agenteAduanal Is Nothing Then
            For Each objAgente As WSEDIV2ControlEJB.ClsPlaneacionAgenteAduanal In gobjPlaneacion.agenteAduanal
                If objAgente Is Nothing Then Continue For
                If objAgente.tipomaniobra = PAR_ControlMensajes.PlaneacionExportacion Then
                    DS_Aux.AGADUANALEXPO.AddAGADUANALEXPORow(objAgente.nidagAduanal & "", objAgente.nagente)
                Else
                    DS_Aux.AGADUANALIMPO.AddAGADUANALIMPORow(objAgente.nidagAduanal & "", objAgente.nagente)
                End If
            Next
        End If

        If Not gobjPlaneacion.maniobristas Is Nothing Then
            For Each objManiobrista As WSEDIV2ControlEJB.ClsPlaneacionManiobristas In gobjPlaneacion.maniobristas
                If objManiobrista Is Nothing Then Continue For
                If objManiobrista.tipoManiobra = PAR_ControlMensajes.PlaneacionExportacion Then
                    DS_Aux.MANIOBRISTASEXPO.AddMANIOBRISTASEXPORow(objManiobrista.nidmaniobrista & "", objManiobrista.nmaniobrista)
                Else
                    DS_Aux.MANIOBRISTASIMPO.AddMANIOBRISTASIMPORow(objManiobrista.nidmaniobrista & "", objManiobrista.nmaniobrista)
                End If
            Next
        End If

        If Not gobjPlaneacion.navieras Is Nothing Then
            For Each objNaviera As WSEDIV2ControlEJB.ClsPlaneacionNavieras In gobjPlaneacion.navieras
                If objNaviera Is Nothing Then Continue For
                If objNaviera.tipoManiobra = PAR_ControlMensajes.PlaneacionExportacion Then
                    DS_Aux.NAVIERAEXPO.AddNAVIERAEXPORow(objNaviera.nidnaviera & "", objNaviera.nnaviera)
                Else
                    DS_Aux.NAVIERAIMPO.AddNAVIERAIMPORow(objNaviera.nidnaviera & "", objNaviera.nnaviera)
                End If
            Next
        End If

        If Not gobjPlaneacion.vehiculos Is Nothing Then
            For Each objVehiculo As WSEDIV2ControlEJB.ClsPlaneacionVehiculos In gobjPlaneacion.vehiculos
                If objVehiculo Is Nothing Then Continue For
                With objVehiculo
                    If .tipoManiobra = PAR_ControlMensajes.PlaneacionExportacion Then
                        DS_Aux.VEHICULOSEXPO.AddVEHICULOSEXPORow(.cantidad & "", .ganchos & "", .nidarea & "", .nidmarca & "", .nidmodelo & "", .nidproducto & "", .nidpuerto & "", .peso & "", _
                                                                 .narea, .nmarca, .nmodelo, .nproducto, .npuerto, .nidempresa.GetValueOrDefault, .nempresa)
                    Else
                        DS_Aux.VEHICULOSIMPO.AddVEHICULOSIMPORow(.cantidad & "", .ganchos & "", .nidarea & "", .nidmarca & "", .nidmodelo & "", .nidproducto & "", .nidpuerto & "", .peso & "", _
                                                                 .narea, .nmarca, .nmodelo, .nproducto, .npuerto, .nidempresa.GetValueOrDefault, .nempresa)
                    End If
                End With
            Next
        End If

        If Not gobjPlaneacion.cargaSuelta Is Nothing Then
            For Each objCarga As WSEDIV2ControlEJB.ClsPlaneacionCargaSuelta In gobjPlaneacion.cargaSuelta
                If objCarga Is Nothing Then Continue For
                With objCarga
                    blnExpo = (.tipoManiobra = PAR_ControlMensajes.PlaneacionExportacion)
                    If blnExpo Then
                        rowCargaExpo = DS_Aux.CARGASUEXPO.AddCARGASUEXPORow(.nidarea & "", .nidembalaje & "", .nidproducto & "", .nidpuerto & "", .cantidad & "", .ganchos & "", .toneladas & "", _
                                                                            .narea, .nembalaje, .nproducto, .npuerto, "", DS_Aux.CARGASUEXPO.Count + 1, .nidempresa.GetValueOrDefault, .nempresa)
                    Else
                        rowCargaImpo = DS_Aux.CARGASUIMPO.AddCARGASUIMPORow(.nidarea & "", .nidembalaje & "", .nidproducto & "", .nidpuerto & "", .cantidad & "", .ganchos & "", .toneladas & "", _
                                                                            .narea, .nembalaje, .nproducto, .npuerto, "", DS_Aux.CARGASUIMPO.Count + 1, .nidempresa.GetValueOrDefault, .nempresa)
                    End If
                    If Not .imos Is Nothing Then
                        For j = 0 To .imos.Length - 1
                            If blnExpo Then
                                DS_Aux.CARGASUEXPOIMO.AddCARGASUEXPOIMORow(.imos(j).nidimo.GetValueOrDefault, .imos(j).nidimodivision.GetValueOrDefault, .imos(j).ndescripcion, .imos(j).nid & "", rowCargaExpo)
                            Else
                                DS_Aux.CARGASUIMPOIMO.AddCARGASUIMPOIMORow(.imos(j).nidimo.GetValueOrDefault, .imos(j).nidimodivision.GetValueOrDefault, .imos(j).ndescripcion, .imos(j).nid & "", rowCargaImpo)
                            End If
                        Next
                    End If
                End With
            Next
        End If

        If Not gobjPlaneacion.contenedores Is Nothing Then
            For Each objContenedor As WSEDIV2ControlEJB.ClsPlaneacionContenedores In gobjPlaneacion.contenedores
                If objContenedor Is Nothing Then Continue For
                With objContenedor
                    blnExpo = (.tipoManiobra = PAR_ControlMensajes.PlaneacionExportacion)
                    If blnExpo Then
                        rowContenedorExpo = DS_Aux.CONTENEDORESEXPO.AddCONTENEDORESEXPORow(.nidarea, .nidproducto & "", .nidpuerto & "", .peso & "", .capacidad & "", .ganchos & "", .estado, .cantidad & "", _
                                                                                           .narea, .nproducto, .npuerto, "", DS_Aux.CONTENEDORESEXPO.Count + 1, .nidempresa.GetValueOrDefault, .nempresa)
                    Else
                        rowContenedorImpo = DS_Aux.CONTENEDORESIMPO.AddCONTENEDORESIMPORow(.nidarea, .nidproducto & "", .nidpuerto & "", .peso & "", .capacidad & "", .ganchos & "", .estado, .cantidad & "", _
                                                                                           .narea, .nproducto, .npuerto, "", DS_Aux.CONTENEDORESIMPO.Count + 1, .nidempresa.GetValueOrDefault, .nempresa)
                    End If
                    If Not .imos Is Nothing Then
                        For j = 0 To .imos.Length - 1
                            If blnExpo Then
                                DS_Aux.CONTENEDORESEXPOIMO.AddCONTENEDORESEXPOIMORow(.imos(j).nidimo.GetValueOrDefault, .imos(j).nidimodivision.GetValueOrDefault, .imos(j).ndescripcion, .imos(j).nid & "", rowContenedorExpo)
                            Else
                                DS_Aux.CONTENEDORESIMPOIMO.AddCONTENEDORESIMPOIMORow(.imos(j).nidimo.GetValueOrDefault, .imos(j).nidimodivision.GetValueOrDefault, .imos(j).ndescripcion, .imos(j).nid & "", rowContenedorImpo)
                            End If
                        Next
                    End If
                End With
            Next
        End If

        If Not gobjPlaneacion.equipos Is Nothing Then
            For Each objEquipo As WSEDIV2ControlEJB.ClsPlaneacionEquipos In gobjPlaneacion.equipos
                If objEquipo Is Nothing Then Continue For
                If objEquipo.tipoManiobra = PAR_ControlMensajes.PlaneacionExportacion Then
                    DS_Aux.EQUIPOSEXPO.AddEQUIPOSEXPORow(objEquipo.cantidad & "", objEquipo.nidequipos & "", objEquipo.observaciones, objEquipo.nequipos)
                Else
                    DS_Aux.EQUIPOSIMPO.AddEQUIPOSIMPORow(objEquipo.cantidad & "", objEquipo.nidequipos & "", objEquipo.observaciones, objEquipo.nequipos)
                End If
            Next
        End If

        If Not gobjPlaneacion.recintos Is Nothing Then
            For Each objRecinto As WSEDIV2ControlEJB.ClsPlaneacionRecintos In gobjPlaneacion.recintos
                If objRecinto Is Nothing Then Continue For
                If objRecinto.tipoManiobra = PAR_ControlMensajes.PlaneacionExportacion Then
                    DS_Aux.RECINTOSEXPO.AddRECINTOSEXPORow(objRecinto.nidrecinto & "", objRecinto.nrecinto)
                Else
                    DS_Aux.RECINTOSIMPO.AddRECINTOSIMPORow(objRecinto.nidrecinto & "", objRecinto.nrecinto)
                End If
            Next
        End If

        DS_Aux.AcceptChanges()
        asignaDataAGridBinginSources()
        activaPeligrosos(GridCargaSuExpo, "CARGASUEXPOIMO")
        activaPeligrosos(GridCargaSuImpo, "CARGASUIMPOIMO")
        activaPeligrosos(GridContenedoresExpo, "CONTENEDORESEXPOIMO")
        activaPeligrosos(GridContenedoresImpo, "CONTENEDORESIMPOIMO")

        ' The ship and its arrival and departure come from the voyage schedule.
        If textViaje.Text <> "" Then
            Try
                validaExistenciaDeViaje()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The plan keeps dates as "yyyy-MM-dd HH:mm:ss" text (see crearDocumentoPlaneacion); an empty
    ''' one leaves the editor empty.
    ''' </summary>
    Private Function fechaDePlaneacion(ByVal pFecha As String) As Object
        If pFecha Is Nothing OrElse pFecha.Trim = "" Then Return Nothing
        Return CDate(pFecha)
    End Function

End Class
