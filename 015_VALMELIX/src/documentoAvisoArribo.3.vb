' Prepares the arrival-notice form for use and drives a scrolling warning banner on it. Init
' clears the controls, records the document state and parent, shows the six operation, stevedore
' and shipping-line grids, and rebinds their data sources. For a new document it disables capture
' and hides the toolbar buttons. Otherwise it loads the given document from the database and
' displays it. It then sets the buttons for the state and runs the requested initial action.
' inicializaDataSources binds the catalog lists to the shared catalog dataset and empties the
' local selection tables.
Imports System.Windows.Forms
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl

Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

#Region " Declaramos variables"

#End Region


    ''' <summary>
    ''' With pStart True a new marquee filter is built, attached to the warning label and started.
    ''' With False the filter already on the label is stopped and removed, and the label is hidden.
    ''' </summary>
    Private Sub InitBasicDrawFilterLabel(Optional ByVal pStart As Boolean = True)
        Dim ldfLabel As clScrollingMarqueeLabelDrawFilter

        If (pStart) Then

            Me.lblWarningMessage.Visible = True

            ldfLabel = New clScrollingMarqueeLabelDrawFilter(Me.lblWarningMessage)
            ldfLabel.ScrollLeft = True
            ldfLabel.PauseTime = 200
            Me.lblWarningMessage.DrawFilter = ldfLabel

            ldfLabel.StartScrolling()
        Else

            ' The stop branch expects the label's DrawFilter to be the marquee filter installed by
            ' an earlier call with pStart True.
            ldfLabel = CType(Me.lblWarningMessage.DrawFilter, clScrollingMarqueeLabelDrawFilter)
            ldfLabel.StopScrolling()

            Me.lblWarningMessage.DrawFilter = Nothing
            Me.lblWarningMessage.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Steps must stay in this order: the data sources are rebound and emptied before mostrarDatos
    ''' shows a loaded document, buttons are set after loading, and the initial action runs last on
    ''' the fully prepared form.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, Optional ByVal pObjDocumento As clDocumento = Nothing, Optional ByVal pParent As Object = Nothing, Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.SinAccion)

        '-- Limpiamos los datos de los controles ------------------
        mdlGenerales.limpiarControles(Me)

        ' Reset on every call so a value left by a previously shown document does not carry over.
        gblnSeHabilitaParaRectificar = False

        gEstadoDocumentoActual = penumEstadoDoc
        gobjParent = pParent

        Me.gridOperacionesBuque.Visible = True
        Me.gridSeleccion_Operaciones_Buque.Visible = True
        Me.gridManiobrista.Visible = True
        Me.gridSeleccion_Maniobrista.Visible = True
        Me.gridNaviera.Visible = True
        Me.gridSeleccion_Naviera.Visible = True

        inicializaDataSources()

        ' A new document starts fully disabled, with toolbar buttons hidden, until an action such
        ' as Nuevo is requested.
        If penumEstadoDoc = mdlGenerales.enumEstadoDeDocumento.Nuevo Then
            '-- Deshabilitamos los controles del documento y los botones ------
            mdlGenerales.habilitaDeshabilitaControles(Me, False)
            Me.tlbarBtnIzq.Visible = False
            Me.tlbarBtnDer.Visible = False

        Else
            ' In a non-new state without a document, nothing is loaded, but buttons and the
            ' initial action are still processed.
            If pObjDocumento IsNot Nothing Then
                gobjDocumento = pObjDocumento
                ' consultar must run before obtenerDocumento so the arrival-notice object is
                ' filled from the database.
                gobjDocumento.consultar() 'Traemos todos los objetos y valores de la BD
                gobjAvisoDeArribo = CType(gobjDocumento.obtenerDocumento(), clAvisoDeArribo)
                mostrarDatos(True)


                habilitarDeshabilitarCaptura(gEstadoDocumentoActual)

            End If
        End If

        habilitaBotones(penumEstadoDoc)

        Select Case penumAccionInicialDeDocumento
            Case mdlGenerales.enumAccionesDeDocumento.Aprobar
                Aprobar()
            Case mdlGenerales.enumAccionesDeDocumento.Autoasignar
                AutoAsignar()
            Case mdlGenerales.enumAccionesDeDocumento.Copiar
                Copiar()
            Case mdlGenerales.enumAccionesDeDocumento.Guardar
                Guardar()
            Case mdlGenerales.enumAccionesDeDocumento.Imprimir
                imprimirDocumento()
            Case mdlGenerales.enumAccionesDeDocumento.MostrarIncidencias
                mdlGenerales.mostrarIncidencias(gobjDocumento)
            Case mdlGenerales.enumAccionesDeDocumento.Nuevo
                Nuevo()
            Case mdlGenerales.enumAccionesDeDocumento.Rechazar
                Rechazar()
            Case mdlGenerales.enumAccionesDeDocumento.SinAccion
                Exit Select
        End Select

    End Sub

    Private Sub inicializaDataSources()

        ' Catalog lists read the shared DS_CATALOGOS of the main form, while each selection grid
        ' binds to a table of the local auxiliary dataset that is emptied here.
        Me.BUQUESOPERACIONBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        Me.BUQUESOPERACIONBindingSource.DataMember = "BUQUESOPERACION"

        'Nuevo Codigo agregado el 29/12/2010 *****************
        Me.gridSeleccion_Operaciones_Buque.DataSource = Me.BUQUEOPERACIONSELECTBindingSource
        Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.Clear()

        ' Codigo nuevo
        Me.EMPMANIOBRISTASBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        Me.EMPMANIOBRISTASBindingSource.DataMember = "EMP_MANIOBRISTAS"
        Me.gridSeleccion_Maniobrista.DataSource = Me.MANSELECTBindingSource
        Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.Clear()


        'NAVIERAS 
        Me.NAVIERASBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        Me.NAVIERASBindingSource.DataMember = "NAVIERAS"
        Me.gridSeleccion_Naviera.DataSource = Me.NAVIERASSELECTBindingSource
        Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.Clear()
        ' Commits the cleared table so it reports no pending changes.
        Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.AcceptChanges()

        ' The files grid gets its binding source configured here with a DataMember, unlike the
        ' other selection grids, which are handed prebuilt binding sources.
        Me.ARCHIVOSSELECTBindingSource.DataSource = Me.DS_AuxDoctoAvisoArribo
        ARCHIVOSSELECTBindingSource.DataMember = "ARCHIVOS_SELECT"
        gridArchivos.DataSource = ARCHIVOSSELECTBindingSource
        Me.DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.Clear()


    End Sub

End Class
