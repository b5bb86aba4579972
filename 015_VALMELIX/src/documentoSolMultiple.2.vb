' Partial form for a multiple request document: Init prepares the form for a given document state
' and optionally runs a first action. It clears the controls, stores the state and parent, binds
' the catalog lists and empties the auxiliary detail tables. Then it either sets up capture for a
' new document or loads and shows the passed document. Last, it sets the buttons for the state and
' dispatches the requested initial action.
Partial Public Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    Public Sub Init(ByVal penumEstadoDoc As enumEstadoDeDocumento, _
                    Optional ByVal pObjDocumento As clDocumento = Nothing, _
                    Optional ByVal pParent As Object = Nothing, _
                    Optional ByVal penumAccionInicalDeDocumento As enumAccionesDeDocumento = enumAccionesDeDocumento.SinAccion)

        '*********************
        'INICIALIZAR DOCUMENTO
        '*********************

        limpiarControles(Me)

        gEstadoDocumentoActual = penumEstadoDoc
        gobjParent = pParent

        ' Runs before any document is loaded, so a reused form starts with empty detail tables in
        ' either branch.
        inicializaDataSources()

        grpCuerpoMercancia.SelectedTab = utabMercancia.Tab
        ' A new document ignores pObjDocumento; if the state is not new and pObjDocumento is
        ' Nothing, neither branch runs and gobjDocumento keeps its previous value.
        If penumEstadoDoc = enumEstadoDeDocumento.Nuevo Then
            'En modo captura
            habilitaDeshabilitaControles(Me, False)
            tlbarBtnIzq.Visible = False
            tlbarBtnDer.Visible = False
        ElseIf pObjDocumento IsNot Nothing Then
            'Traer los datos de la solicitud y los detalles
            gobjDocumento = pObjDocumento
            gobjDocumento.consultar()
            ' consultar must run first. CType throws InvalidCastException if obtenerDocumento
            ' returns something other than a clSolMultiple.
            gobjSolicitudMultiple = CType(gobjDocumento.obtenerDocumento(), clSolMultiple)

            mostrarDatos(True)

            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
        End If

        habilitaBotones(penumEstadoDoc)


        ' Runs after the data and buttons are set up, so each action sees the loaded form;
        ' MostrarIncidencias gets whatever gobjDocumento currently holds.
        Select Case penumAccionInicalDeDocumento
            Case enumAccionesDeDocumento.Aprobar
                Aprobar()
            Case enumAccionesDeDocumento.Autoasignar
                AutoAsignar()
            Case enumAccionesDeDocumento.Copiar
                Copiar()
            Case enumAccionesDeDocumento.Guardar
                Guardar()
            Case enumAccionesDeDocumento.Imprimir
                imprimirDocumento()
            Case enumAccionesDeDocumento.MostrarIncidencias
                mostrarIncidencias(gobjDocumento)
            Case enumAccionesDeDocumento.Nuevo
                Nuevo()
            Case enumAccionesDeDocumento.Rechazar
                Rechazar()
            Case enumAccionesDeDocumento.SinAccion
                'No hacer nada
        End Select


    End Sub

    Private Sub inicializaDataSources()
        ' Both catalog lists read from the shared FPrincipal.DS_CATALOGOS dataset, not the form's
        ' auxiliary dataset.
        REGIMENESBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        REGIMENESBindingSource.DataMember = "REGIMENES"

        RECINTOSBindingSource.DataSource = FPrincipal.DS_CATALOGOS
        RECINTOSBindingSource.DataMember = "RECINTOS"


        'Limpiar los grid de Varios
        gridContenedores.DataSource = SOLMULTIPLECONTENEDORBindingSource
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.Clear()
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECONTENEDOR.AcceptChanges()
        gridVehiculos.DataSource = SOLMULTIPLEVEHICULOBindingSource
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.Clear()
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AcceptChanges()
        gridVehiculosDuplicados.DataSource = SOLMULTIPLEVEHICULODUPBindingSource
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO_DUP.Clear()
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO_DUP.AcceptChanges()
        gridCarga.DataSource = SOLMULTIPLECARGABindingSource
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Clear()
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AcceptChanges()
        gridMovAlmacenes.DataSource = SOLMULTIPLEALMACENBindingSource
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.Clear()
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEALMACEN.AcceptChanges()
        gridRectificaciones.DataSource = SOLMULTIPLERECTIFICABindingSource
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.Clear()
        DS_AuxDoctoSolicitudMultiple.SOLMULTIPLERECTIFICA.AcceptChanges()

    End Sub

End Class
