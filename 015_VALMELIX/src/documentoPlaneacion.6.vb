' Creates the planning document's detail record, decides which controls a user may edit from the
' document state and the user's company or role, and connects the grid binding sources to their
' data. Init is the entry point: it binds the catalog, clears the form, loads an existing document
' when one is passed, applies the capture rules, then runs an optional first action. The form
' fields gobjDocumento, gobjPlaneacion, strNid_planeacion and gEstadoDocumentoActual are shared:
' Init fills them, and generacionDeDocumentoDetalle reads and updates them. HabilitaGrids and
' HabilitaBotonesParaGrids are bulk switches that the other methods call after first disabling
' every control.
#Region "Imports"

Imports System.Windows.Forms
Imports System.Net.Mail
Imports VALMELIX.WSEDIConfig2ControlEJB
Imports System.Web.Services.Protocols
Imports VALMELIX.WSEDIControlEJB
Imports VALMELIX.WSEDIV2ControlEJB
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid

#End Region

Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

#Region "General"

    ''' <summary>
    ''' Returns True whenever crearDocumentoPlaneacion succeeds, whether or not a new code was
    ''' generated; it returns False if that call fails or if the header has no nid.
    ''' </summary>
    Private Function generacionDeDocumentoDetalle() As Boolean
        Dim blnResultado As Boolean = False
        Dim objResultado

        Dim strCodigoDoc As String = ""

        Dim intContador As Integer = 0
        objResultado = 0
        ' An empty nid means there is no document header, so the state becomes ErrorEnDocumento
        ' and nothing is created.
        If gobjDocumento.nid <> "" Then


            If crearDocumentoPlaneacion() Then
                ' Only a NuevoAGuardar document generates a new code. For any other state the
                ' planning object reuses the stored nid, and strCodigoDoc stays "", so the block
                ' below is skipped.
                If gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
                    strCodigoDoc = gobjDocumento.generarDocumento(gobjPlaneacion)

                    ' Keeps the generated code so that a later save from this form takes the
                    ' update branch with the same nid.
                    strNid_planeacion = strCodigoDoc

                Else 'solo actualizar solicitud
                    gobjPlaneacion.nid = strNid_planeacion

                End If

                blnResultado = True
                ' The screen fields, the planning link, auto-assignment and the grids are
                ' refreshed only when generarDocumento returned a numeric code. A code like "125"
                ' passes; the "" left by the update path does not.
                If IsNumeric(strCodigoDoc) Then
                    txtEstado.Text = gobjDocumento.nombre_estadodoc
                    txtCodigo.Text = gobjDocumento.codigo
                    gobjPlaneacion.niddocumento = strCodigoDoc
                    autoasignarDocumento()
                    HabilitaGrids(True)
                    blnResultado = True
                End If
            End If
        Else
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
        End If

        Return blnResultado

    End Function

    ''' <summary>
    ''' Disables every control on the form first, then enables groups in turn. The blocks run in
    ''' order, so later ones win: for an Aprobado document, HabilitaBotonesParaGrids(False) at the
    ''' end turns off the equipment add and delete buttons that the sip_maniobrista block enabled.
    ''' </summary>
    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As enumEstadoDeDocumento)
        habilitaDeshabilitaControles(Me, False)

        'Habilitar detalles
        If penEstadoDeDocto = enumEstadoDeDocumento.Nuevo _
            Or penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar _
            Or (penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion _
            And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa _
            And gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario) Then


            btnEditarCargaImpo.Enabled = True
            btnEditarCargaExpo.Enabled = True
            btnEditarContenedorImpo.Enabled = True
            btnEditarContenedorExpo.Enabled = True
            btnEditarManiobristaImpo.Enabled = True
            btnEditarManiobristaExpo.Enabled = True
            btnEditarNavieraImpo.Enabled = True
            btnEditarNavieraExpo.Enabled = True
            btnEditarRecintoImpo.Enabled = True
            btnEditarRecintoExpo.Enabled = True
            btnEditarEquipoImpo.Enabled = True
            btnEditarEquipoExpo.Enabled = True
            btnEditarVehiculoImpo.Enabled = True
            btnEditarVehiculoExpo.Enabled = True
            btnEditarAAImpo.Enabled = True
            btnEditarAAExpo.Enabled = True


            btnBuscarViaje.Enabled = True
            dtpFechaDeIniOperacionExpo.Enabled = True
            dtpFechaFinOperacionExpo.Enabled = True
            dtpFechaDeAtraquePosible.Enabled = True
            txtNumericPTCCamionesExpo.Enabled = True
            txtNumericPTCFFCCExpo.Enabled = True
            Observaciones.Enabled = True
            txtNumericGanchosTotalesExpo.Enabled = True
            txtNumericPctAlmacenExpo.Enabled = True
            txtnumericCantidadCamionesExpo.Enabled = True
            txtNumericCantidadFFCCExpo.Enabled = True
            cmbTerminoCargaExpo.Enabled = True
            cmbTerminoCargaIMPO.Enabled = True
            dtpFechaDeIniOperacionImpo.Enabled = True
            dtpFechaFinOperacionImpo.Enabled = True
            txtNumericPTCCamionesImpo.Enabled = True
            txtNumericPTCFFCCImpo.Enabled = True
            txtObservacionesImpo.Enabled = True
            txtNumericGanchosTotalesImpo.Enabled = True
            txtNumericpctalmacenImpo.Enabled = True
            txtnumericCantidadCamionesImpo.Enabled = True
            txtNumericCantidadFFCCImpo.Enabled = True
            txtNumericCantidadPasajeros.Enabled = True
            txtObservacionesTuristicas.Enabled = True

            HabilitaGrids(True)
            HabilitaBotonesParaGrids(True)
            btnBuscarViaje.Enabled = True
            ' The customs-agent add and delete buttons are not covered by
            ' HabilitaBotonesParaGrids, so they are enabled here one by one.
            btnBorrarAgAduanal.Enabled = True
            btnAgregarAgAduanal.Enabled = True
            btnBorrarAgAduanalImpo.Enabled = True
            btnAgregarAgAduanalImpo.Enabled = True


            ' The ship name and id can be edited only before the first save, not when the document
            ' is Nuevo or pending approval.
            If penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar Then
                txtNombre_Buque.Enabled = True
                txtIdBuque.Enabled = True
                btnBuscarViaje.Enabled = True
            End If

        End If

        ' Applies to processing-company users with a non-empty sip_maniobrista, whatever the
        ' document state. The property is read with .Length directly, so it must not be Nothing
        ' here.
        If gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And PAR_DatosUsuario.sip_maniobrista.Length > 0 Then

            btnAgregarEquiposExpo.Enabled = True
            btnAgregarEquiposImpo.Enabled = True
            btnBorrarEquiposExpo.Enabled = True
            btnBorrarEquiposImpo.Enabled = True
            txtObservacionesImpo.Enabled = True
            Observaciones.Enabled = True

            'período extraordinario, ya que por defecto siempre se habilitan los botones con el estado Nuevo hasta que el documento sea revisado y enviado al cliente
            habilitaBotonesPorEstado(Me, enumEstadoDeDocumento.NuevoAGuardar, pTipoRolDocumento, 7, gobjDocumento)
        End If


        ' Role type 7 in the processing company gets the same observations and button handling as
        ' the block above, but not the equipment buttons.
        If pTipoRolDocumento = 7 And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa Then

            txtObservacionesImpo.Enabled = True
            Observaciones.Enabled = True

            'período extraordinario, ya que por defecto siempre se habilitan los botones con el estado Nuevo hasta que el documento sea revisado y enviado al cliente
            habilitaBotonesPorEstado(Me, enumEstadoDeDocumento.NuevoAGuardar, pTipoRolDocumento, 7, gobjDocumento)
        End If

        ' For decided or finished documents the grids stay enabled, but every add and delete
        ' button tied to a grid is turned off.
        If penEstadoDeDocto = enumEstadoDeDocumento.Aprobado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador _
            Or penEstadoDeDocto = enumEstadoDeDocumento.Terminado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Then

            HabilitaGrids(True)
            HabilitaBotonesParaGrids(False)


        End If

    End Sub

    ''' <summary>
    ''' Covers 32 grids: eight categories, each in the Expo, Impo, CEnt and CSal variants.
    ''' </summary>
    Private Sub HabilitaGrids(ByVal pValor As Boolean)
        GridCargaSuExpo.Enabled = pValor
        GridCargaSuImpo.Enabled = pValor
        GridCargaSuCEnt.Enabled = pValor
        GridCargaSuCSal.Enabled = pValor
        GridContenedoresExpo.Enabled = pValor
        GridContenedoresImpo.Enabled = pValor
        GridContenedoresCEnt.Enabled = pValor
        GridContenedoresCSal.Enabled = pValor
        GridEquiposExpo.Enabled = pValor
        GridEquiposImpo.Enabled = pValor
        GridEquiposCEnt.Enabled = pValor
        GridEquiposCSal.Enabled = pValor
        GridNavierasExpo.Enabled = pValor
        GridNavierasImpo.Enabled = pValor
        GridNavierasCEnt.Enabled = pValor
        GridNavierasCSal.Enabled = pValor
        GridVehiculosExpo.Enabled = pValor
        GridVehiculosImpo.Enabled = pValor
        GridVehiculosCEnt.Enabled = pValor
        GridVehiculosCSal.Enabled = pValor
        GridManiobristasExpo.Enabled = pValor
        GridManiobristasImpo.Enabled = pValor
        GridManiobristasCEnt.Enabled = pValor
        GridManiobristasCSal.Enabled = pValor
        GridAgAduanalExpo.Enabled = pValor
        GridAgAduanalImpo.Enabled = pValor
        GridAgAduanalCEnt.Enabled = pValor
        GridAgAduanalCSal.Enabled = pValor
        GridRecintosImpo.Enabled = pValor
        GridRecintosExpo.Enabled = pValor
        GridRecintosCEnt.Enabled = pValor
        GridRecintosCSal.Enabled = pValor

    End Sub

    ''' <summary>
    ''' Covers add and delete buttons for seven categories in four variants, 56 in all. The
    ''' customs-agent buttons are handled separately in habilitarDeshabilitarCaptura.
    ''' </summary>
    Private Sub HabilitaBotonesParaGrids(ByVal pValor As Boolean)

        btnAgregarCargaSuImpo.Enabled = pValor
        btnAgregarCargaSuExpo.Enabled = pValor
        btnAgregarCargaSuCEnt.Enabled = pValor
        btnAgregarCargaSuCSal.Enabled = pValor

        btnAgregarContenedoresExpo.Enabled = pValor
        btnAgregarContenedoresImpo.Enabled = pValor
        btnAgregarContenedoresCEnt.Enabled = pValor
        btnAgregarContenedoresCSal.Enabled = pValor

        btnAgregarEquiposExpo.Enabled = pValor
        btnAgregarEquiposImpo.Enabled = pValor
        btnAgregarEquiposCEnt.Enabled = pValor
        btnAgregarEquiposCSal.Enabled = pValor

        btnAgregarNavieraExpo.Enabled = pValor
        btnAgregarNavieraImpo.Enabled = pValor
        btnAgregarNavieraCEnt.Enabled = pValor
        btnAgregarNavieraCSal.Enabled = pValor

        btnAgregarVehiculosExpo.Enabled = pValor
        btnAgregarVehiculosImpo.Enabled = pValor
        btnAgregarVehiculosCEnt.Enabled = pValor
        btnAgregarVehiculosCSal.Enabled = pValor

        btnAgregarManiobristaExpo.Enabled = pValor
        BtnAgregarManiobristaImpo.Enabled = pValor
        btnAgregarManiobristaCEnt.Enabled = pValor
        btnAgregarManiobristaCSal.Enabled = pValor

        btnAgregarRecintosExpo.Enabled = pValor
        btnAgregarRecintosImpo.Enabled = pValor
        btnAgregarRecintosCEnt.Enabled = pValor
        btnAgregarRecintosCSal.Enabled = pValor

        btnBorrarCargaSuExpo.Enabled = pValor
        btnBorrarCargaSuImpo.Enabled = pValor
        btnBorrarCargaSuCEnt.Enabled = pValor
        btnBorrarCargaSuCSal.Enabled = pValor

        btnBorrarContenedoresExpo.Enabled = pValor
        btnBorrarContenedoresImpo.Enabled = pValor
        btnBorrarContenedoresCEnt.Enabled = pValor
        btnBorrarContenedoresCSal.Enabled = pValor

        btnBorrarEquiposExpo.Enabled = pValor
        btnBorrarEquiposImpo.Enabled = pValor
        btnBorrarEquiposCEnt.Enabled = pValor
        btnBorrarEquiposCSal.Enabled = pValor

        btnBorrarNavieraImpo.Enabled = pValor
        btnBorrrarNavieraExpo.Enabled = pValor
        btnBorrrarNavieraCEnt.Enabled = pValor
        btnBorrrarNavieraCSal.Enabled = pValor

        btnBorrarVehiculosExpo.Enabled = pValor
        btnBorrarVehiculosImpo.Enabled = pValor
        btnBorrarVehiculosCEnt.Enabled = pValor
        btnBorrarVehiculosCSal.Enabled = pValor

        btnBorrarManiobristaExpo.Enabled = pValor
        btnBorrarManiobristaImpo.Enabled = pValor
        btnBorrarManiobristaCEnt.Enabled = pValor
        btnBorrarManiobristaCSal.Enabled = pValor

        btnBorrarRecintosExpo.Enabled = pValor
        btnBorrarRecintosImpo.Enabled = pValor
        btnBorrarRecintosCEnt.Enabled = pValor
        btnBorrarRecintosCSal.Enabled = pValor

    End Sub

#Region "Bindings"

    ''' <summary>
    ''' Entry point that a caller uses to open the form in a given state. pObjDocumento is used only
    ''' when the state is not Nuevo, and penumAccionInicialDeDocumento picks an action to run once
    ''' setup is done.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As enumEstadoDeDocumento, _
                    ByVal pTipoRolDocumento As Decimal, _
                    Optional ByVal pObjDocumento As clDocumento = Nothing, _
                    Optional ByVal pParent As Object = Nothing, _
                    Optional ByVal penumAccionInicialDeDocumento As enumAccionesDeDocumento = enumAccionesDeDocumento.SinAccion)
        Try

            asignarBindings()
            ' The parameter has the same name as the field, so Me. is needed to store it.
            ' habilitarDeshabilitarCaptura and habilitaBotonesPorEstado read the field later.
            Me.pTipoRolDocumento = pTipoRolDocumento

            ' Controls are cleared before any data is loaded, so values from a previous document
            ' do not carry over.
            limpiarControles(Me)
            gEstadoDocumentoActual = penumEstadoDoc

            gobjParent = pParent

            ' A Nuevo document loads no data and leaves gobjDocumento as it was. Any other state
            ' with pObjDocumento Nothing also loads nothing and only gets the button rules at the
            ' end.
            If penumEstadoDoc = enumEstadoDeDocumento.Nuevo Then
                'Bloqueo Controles
                habilitaDeshabilitaControles(Me, False)
            Else
                If Not pObjDocumento Is Nothing Then
                    gobjDocumento = pObjDocumento
                    ' The header is refreshed by consultar before obtenerDocumento builds the
                    ' planning object from it.
                    gobjDocumento.consultar()

                    Me.gobjPlaneacion = Me.gobjDocumento.obtenerDocumento

                    'Se esta asignando esta propiedad, para no repetir el llenado en el grid del Expediente

                    Me.gobjPlaneacionExpediente = Me.gobjPlaneacion.expediente

                    ' Seeds strNid_planeacion so that a later generacionDeDocumentoDetalle call
                    ' takes the update branch with this nid.
                    strNid_planeacion = Me.gobjPlaneacion.nid



                    Me.mostrarDatos()

                    ' The capture rules are applied after mostrarDatos. Afterwards
                    ' HabilitaGrids(True) enables the grids for every loaded document, whatever
                    ' its state.
                    habilitarDeshabilitarCaptura(gEstadoDocumentoActual)

                    Me.HabilitaGrids(True)

                End If
            End If

            ' Runs on every path, including Nuevo, and runs after the capture rules, so the
            ' buttons for each state and role come from here.
            habilitaBotonesPorEstado(Me, penumEstadoDoc, Me.pTipoRolDocumento, 7, gobjDocumento)

            ' The first action runs only after the form is fully set up. SinAccion matches no case
            ' and does nothing.
            Select Case penumAccionInicialDeDocumento
                Case enumAccionesDeDocumento.Nuevo
                    Nuevo()
                Case enumAccionesDeDocumento.Guardar
                    Guardar()
                Case enumAccionesDeDocumento.Imprimir
                    imprimirDocumento()
                Case enumAccionesDeDocumento.Aprobar
                    Aprobar()
                Case enumAccionesDeDocumento.Rechazar
                    Rechazar()
                Case enumAccionesDeDocumento.Terminar
                    mdlGenerales.mostrarIncidencias(gobjDocumento)
                Case enumAccionesDeDocumento.Autoasignar
                    Autoasignar()
                Case enumAccionesDeDocumento.Copiar
                    Copiar()

            End Select

        Catch
            ' Any exception from the steps above ends up here and is reported with the current
            ' document code.
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjDocumento.codigo)

        End Try

    End Sub

    ''' <summary>
    ''' The cargo-terms combos are bound to the shared catalog table in FPrincipal.DS_CATALOGOS.
    ''' </summary>
    Private Sub asignarBindings()

        Me.TERMINOCARGABindingSource.DataSource = FPrincipal.DS_CATALOGOS.TERMINO_CARGA

    End Sub

    ''' <summary>
    ''' DS_Aux must already be assigned. Most Expo sources bind to the whole dataset, while
    ''' RECINTOSEXPO and all Impo sources bind to specific tables.
    ''' </summary>
    Public Sub asignaDataAGridBinginSources()

        Me.CONTENEDORESEXPOBindingSource.DataSource = DS_Aux
        Me.CARGASUBindingSource.DataSource = DS_Aux
        Me.VEHICULOSEXPOBindingSource.DataSource = DS_Aux
        Me.AGADUANALEXPOBindingSource.DataSource = DS_Aux
        Me.EQUIPOSEXPOBindingSource.DataSource = DS_Aux
        Me.NAVIERAEXPOBindingSource.DataSource = DS_Aux
        Me.MANIOBRISTASEXPOBindingSource.DataSource = DS_Aux
        Me.RECINTOSEXPOBindingSource.DataSource = DS_Aux.RECINTOSEXPO

        Me.CONTENEDORESIMPOBindingSource.DataSource = DS_Aux.CONTENEDORESIMPO
        Me.CARGASUIMPOBindingSource.DataSource = DS_Aux.CARGASUIMPO
        Me.VEHICULOSIMPOBindingSource.DataSource = DS_Aux.VEHICULOSIMPO
        Me.AGADUANALIMPOBindingSource.DataSource = DS_Aux.AGADUANALIMPO
        Me.EQUIPOSIMPOBindingSource.DataSource = DS_Aux.EQUIPOSIMPO
        Me.NAVIERAIMPOBindingSource.DataSource = DS_Aux.NAVIERAIMPO
        Me.MANIOBRISTASIMPOBindingSource.DataSource = DS_Aux.MANIOBRISTASIMPO
        Me.RECINTOSIMPOBindingSource.DataSource = DS_Aux.RECINTOSIMPO


    End Sub

#End Region

#End Region

End Class
