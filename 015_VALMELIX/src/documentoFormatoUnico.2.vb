' Prepares the access-request form for a given document state. Init resets the form and binds its
' grids and catalog lists, loads and shows a passed document when the state is not new, and then
' sets which capture controls and toolbar buttons are active. Last, it can run one initial toolbar
' action. The steps share form-level state: gEstadoDocumentoActual, gobjParent, gobjDocumento,
' gobjFormatoUnico, gintPosicion and gblnesListaInicial. Order matters: data sources are bound
' before data is shown, and capture rules run after the grids are filled because they check row
' counts.
Imports System.Data.SqlClient

Partial Public Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Entry point for showing a document. pObjDocumento is only used when the state is not Nuevo,
    ''' and pParent drives the previous/next navigation buttons. If the state is not Nuevo and no
    ''' document is passed, nothing is loaded and capture rules are not applied; only the toolbar
    ''' buttons are set.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento _
                    , Optional ByVal pObjDocumento As VALMELIX.clDocumento = Nothing _
                    , Optional ByVal pParent As Object = Nothing _
                    , Optional ByVal penumAccionInicialDeDocumento As mdlGenerales.enumAccionesDeDocumento = mdlGenerales.enumAccionesDeDocumento.SinAccion)

        ' Runs first so every later step starts from the form's reset controls rather than values
        ' left over from a previous document.
        Call mdlGenerales.limpiarControles(Me)
        gEstadoDocumentoActual = penumEstadoDoc
        ' Kept so habilitarDeshabilitarCaptura can read the parent's document list for navigation.
        gobjParent = pParent

        ' Must precede mostrarDatos so the grids are bound to their binding sources and start with
        ' empty tables before the loaded document's rows are shown.
        Call inicializaDataSources()

        ' A new document loads nothing: every control is disabled through the general helper and
        ' the navigation arrows are hidden, leaving the Nuevo button as the way forward.
        If penumEstadoDoc = mdlGenerales.enumEstadoDeDocumento.Nuevo Then
            Call mdlGenerales.habilitaDeshabilitaControles(Me, False)
            tlbarBtnIzq.Visible = False
            tlbarBtnDer.Visible = False
        ElseIf Not pObjDocumento Is Nothing Then
            ' consultar is called before obtenerDocumento so the formato-unico object is taken
            ' from the freshly queried document.
            gobjDocumento = pObjDocumento
            gobjDocumento.consultar()
            gobjFormatoUnico = gobjDocumento.obtenerDocumento()
            ' Fills the controls and grids first, because the capture rules that follow depend on
            ' the grid row counts and the document's company and user fields.
            Call mostrarDatos(True)
            Call habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
        End If
        'Se manda llamar a la funcion enable todos los Botones,ya sea activado,oculto,deshabilitado
        Call habilitaBotones(penumEstadoDoc)

        ' The initial action runs only after buttons and capture state are set, so it sees the
        ' final form state. MostrarIncidencias passes gobjDocumento, which Init only sets when a
        ' document was given; SinAccion leaves the form as is.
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
                'No se hace nada
        End Select
    End Sub
    ''' <summary>
    ''' Empties the link tables and collection tables of the auxiliary dataset and binds the grids.
    ''' It also points the catalog binding sources at the catalog dataset held by
    ''' Mod_valmelix.FPrincipal, so lookups read those shared tables rather than a local copy.
    ''' </summary>
    Private Sub inicializaDataSources()

        DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Clear()
        ' AcceptChanges after Clear leaves the table with no pending row changes, so a later save
        ' does not see leftovers from a previous document.
        DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.AcceptChanges()

        DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Clear()
        DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.AcceptChanges()

        ' Each grid is bound to its binding source before its table is cleared, so the grid
        ' reflects the emptied table.
        gridColeccionPersonal.DataSource = FORMATOUNICOPERSONALBindingSource
        DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.Clear()
        DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()

        gridColeccionVehiculos.DataSource = FORMATOUNICOVEHICULOSBindingSource
        DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.Clear()
        DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()

        gridArchivos.DataSource = ARCHIVOSBindingSource
        DS_AuxDoctoFormatoUnico.ARCHIVOS.Clear()
        DS_AuxDoctoFormatoUnico.ARCHIVOS.AcceptChanges()

        ' Each DataMember is a table name looked up as text in DS_CATALOGOS, so it must match a
        ' table in that dataset exactly.
        AREAACCESOBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        AREAACCESOBindingSource.DataMember = "AREA_ACCESO"

        TIPOSOLICITUDACCESOBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        TIPOSOLICITUDACCESOBindingSource.DataMember = "TIPOSOLICITUD_ACCESO"

        TIPOEMPRESAACCESOBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        TIPOEMPRESAACCESOBindingSource.DataMember = "TIPOEMPRESA_ACCESO"

        TIPOPERSONALACCESOBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        TIPOPERSONALACCESOBindingSource.DataMember = "TIPOPERSONAL_ACCESO"

        TIPOACCESOPERSONALBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        TIPOACCESOPERSONALBindingSource.DataMember = "TIPOACCESO_PERSONAL"

        TIPOARCHIVOACCESOBindingSource.DataSource = Mod_valmelix.FPrincipal.DS_CATALOGOS
        TIPOARCHIVOACCESOBindingSource.DataMember = "TIPOARCHIVO_ACCESO"
    End Sub
    ''' <summary>
    ''' Disables every capture control, then enables a set chosen by state. It has three outcomes:
    ''' full editing, a browse-only view of grids, files and exports, or all controls left disabled
    ''' for any state in neither list, such as Elaboracion or EnEstadoDeActualizacion. Last, it sets
    ''' the previous/next arrows from the parent's document list.
    ''' </summary>
    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento)
        Call mdlGenerales.habilitaDeshabilitaControles(Me, False)

        ' Each control is reset explicitly beyond the general helper so the branches below start
        ' from a known disabled state. The Excel load buttons and the template checkbox are also
        ' hidden.
        cmbAreaQueVisita.Enabled = False
        cmbTipo_De_Empresa.Enabled = False
        cmbTipo_De_Solicitud.Enabled = False
        txtAgente_Aduanal.Enabled = False
        txtNombreAreaEspecifica.Enabled = False
        txtCantidadEntregada.Enabled = False
        txtEmpresaProveedora.Enabled = False
        txtNidEmpresa.Enabled = False
        txtRazon_Social_Solicitante.Enabled = False
        txtMotivoActividad.Enabled = False
        txtObservacionesGenerales.Enabled = False
        txtNombreQuienRecibe.Enabled = False
        txtIDCredencialAcuseRecibo.Enabled = False
        txtNombre_Responsable.Enabled = False
        txtPatente.Enabled = False
        txtRepresentante_Legal.Enabled = False
        optTipo_De_Tramite.Enabled = False
        dtpFechaInicioVigencia.Enabled = False
        dtpFechaFinVigencia.Enabled = False
        dtpfechaEntrega.Enabled = False
        btnNumeroMenos.Enabled = False
        btnNumeroMas.Enabled = False
        gridColeccionPersonal.Enabled = False
        gridColeccionVehiculos.Enabled = False
        gridArchivos.Enabled = False
        chkGuardarPlantilla.Enabled = False
        chkGuardarPlantilla.Visible = False
        chkEntregaCredencial.Enabled = False
        btnAddPersonal.Enabled = False
        btnAddVehiculo.Enabled = False
        btnDelPesonal.Enabled = False
        btnDelVehiculo.Enabled = False
        btnLocalizarArchivo.Enabled = False
        btnBorrarArchivos.Enabled = False
        btnAddFilePersonal.Enabled = False
        btnDelFilePersonal.Enabled = False
        btnAddFileVehiculo.Enabled = False
        btnDelFileVehiculo.Enabled = False
        tlbarBtnIzq.Enabled = False
        tlbarBtnDer.Enabled = False
        btnXlsExpPersonal.Enabled = False
        btnXlsExpVehiculo.Enabled = False
        btnXlsLoadPersonal.Visible = False
        btnXlsLoadPersonal.Enabled = False
        btnXlsLoadVehiculo.Visible = False
        btnXlsLoadVehiculo.Enabled = False

        ' A pending document is editable only when its process company and its own company both
        ' equal the user's company and its creator is the current user. A pending document owned
        ' by someone else falls to the next branch and is only browsable.
        If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar _
            Or (penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario) Then
            cmbAreaQueVisita.Enabled = True
            cmbTipo_De_Empresa.Enabled = True
            cmbTipo_De_Solicitud.Enabled = True
            txtAgente_Aduanal.Enabled = True
            txtNombreAreaEspecifica.Enabled = True
            txtCantidadEntregada.Enabled = True
            txtEmpresaProveedora.Enabled = True
            txtNidEmpresa.Enabled = True
            txtRazon_Social_Solicitante.Enabled = True
            txtMotivoActividad.Enabled = True
            txtObservacionesGenerales.Enabled = True
            txtNombreQuienRecibe.Enabled = True
            txtIDCredencialAcuseRecibo.Enabled = True
            txtNombre_Responsable.Enabled = True
            txtPatente.Enabled = True
            txtRepresentante_Legal.Enabled = True
            optTipo_De_Tramite.Enabled = True
            dtpFechaInicioVigencia.Enabled = True
            dtpFechaFinVigencia.Enabled = True
            dtpfechaEntrega.Enabled = True
            btnNumeroMenos.Enabled = True
            btnNumeroMas.Enabled = True
            gridColeccionPersonal.Enabled = True
            gridColeccionVehiculos.Enabled = True
            chkGuardarPlantilla.Enabled = True
            chkGuardarPlantilla.Visible = True
            chkEntregaCredencial.Enabled = True
            btnAddPersonal.Enabled = True
            btnAddVehiculo.Enabled = True
            btnDelPesonal.Enabled = True
            btnDelVehiculo.Enabled = True
            btnAddFilePersonal.Enabled = True
            btnDelFilePersonal.Enabled = True
            btnAddFileVehiculo.Enabled = True
            btnDelFileVehiculo.Enabled = True
            btnXlsLoadVehiculo.Visible = True
            btnXlsLoadVehiculo.Enabled = True
            btnXlsLoadPersonal.Visible = True
            btnXlsLoadPersonal.Enabled = True
            If gridColeccionPersonal.Rows.Count > 0 Then
                gridColeccionPersonal.Enabled = True
                btnAddFilePersonal.Enabled = True
                btnDelFilePersonal.Enabled = True
            End If
            If gridColeccionVehiculos.Rows.Count > 0 Then
                gridColeccionVehiculos.Enabled = True
                btnAddFileVehiculo.Enabled = True
            End If
            btnLocalizarArchivo.Enabled = True
            btnBorrarArchivos.Enabled = True
            gridArchivos.Enabled = True
            btnXlsExpPersonal.Enabled = True
            btnXlsExpVehiculo.Enabled = True
        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Terminado _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.TerminadoPorCreador _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Aprobado _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.SinAutoasignacion _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacionNoModificable _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Rechazado Then

            ' Closed or pending states allow browsing the grids, editing general observations,
            ' managing files and exporting to Excel, but not changing the request data.
            gridColeccionPersonal.Enabled = True
            gridColeccionVehiculos.Enabled = True
            gridArchivos.Enabled = True
            txtObservacionesGenerales.Enabled = True

            ' The Archivos tab is made visible only when the loaded document has files, which is
            ' why mostrarDatos must run before this method.
            If gridArchivos.Rows.Count > 0 Then
                grpCuerpoDeColecciones.Tabs.Item("Archivos").Visible = True
            End If
            btnLocalizarArchivo.Enabled = True
            btnBorrarArchivos.Enabled = True
            btnXlsExpPersonal.Enabled = True
            btnXlsExpVehiculo.Enabled = True
        End If

        ' Navigation applies only to saved documents. gobjParent is typed Object, so
        ' glstDocumentos is resolved late at run time. With one document both arrows stay off.
        ' With several and gblnesListaInicial True, only the right arrow is on. Otherwise, with
        ' three documents, position 0 turns left off, position 2 turns right off and position 1
        ' leaves both on.
        If Not (penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar) Then
            If Not (gobjParent Is Nothing) Then
                If Not (gobjParent.glstDocumentos Is Nothing) Then
                    If gobjParent.glstDocumentos.Length = 1 Then
                        tlbarBtnIzq.Enabled = False
                        tlbarBtnDer.Enabled = False
                    Else
                        tlbarBtnIzq.Enabled = False
                        tlbarBtnDer.Enabled = True
                        If Not gblnesListaInicial Then
                            tlbarBtnIzq.Enabled = True
                            tlbarBtnDer.Enabled = True
                            'para botón izquierdo
                            If gintPosicion = 0 Then
                                tlbarBtnIzq.Enabled = False

                            ElseIf gintPosicion = gobjParent.glstDocumentos.Length - 1 Then
                                tlbarBtnDer.Enabled = False
                            End If
                        End If
                    End If

                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Disables every toolbar action except Cerrar, then enables a set per state. Nuevo gets only
    ''' Nuevo, and save states get Grabar. Closed states get Nuevo, print and incidencias, and
    ''' Elaboracion gets reject and incidencias. The two pending states get approve, reject, print
    ''' and incidencias, with Grabar only in the modifiable one. Any other state leaves only Cerrar.
    ''' </summary>
    Private Sub habilitaBotones(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento)
        tlbarBtnNuevo.Enabled = False
        tlbarBtnGrabar.Enabled = False
        tlbarBtnImpresion.Enabled = False
        tlbarBtnAprobar.Enabled = False
        tlbarBtnRechazar.Enabled = False
        tlbarBtnIncidencias.Enabled = False
        tlbarBtnAutoasignar.Enabled = False
        tlbarBtnCopiarDocumento.Enabled = False
        tlbarBtnCerrar.Enabled = True

        If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Nuevo Then
            tlbarBtnNuevo.Enabled = True

        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.EnEstadoDeActualizacion Then
            tlbarBtnGrabar.Enabled = True

        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Aprobado _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Rechazado _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Terminado _
            Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.TerminadoPorCreador Then
            tlbarBtnNuevo.Enabled = True
            tlbarBtnImpresion.Enabled = True
            tlbarBtnIncidencias.Enabled = True

            ' Copying a closed document is offered only when the user may create documents of this
            ' type.
            If mdlGenerales.validaPermisoDeCreacion(mdlGenerales.enumTipoDocumento.FormatoUnicoDeAccesoAlPuerto) Then
                tlbarBtnCopiarDocumento.Enabled = True
            End If

        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion Then
            ' An empty nidautoasignado means no one has taken the document yet, so self-assignment
            ' is offered only then.
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If
            tlbarBtnGrabar.Enabled = True
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Elaboracion Then
                tlbarBtnRechazar.Enabled = True
                tlbarBtnIncidencias.Enabled = True

        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
            ' Same rule as the modifiable pending state, but without Grabar, so the document can
            ' be acted on and not changed.
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True

        ElseIf penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.SinAutoasignacion Then
            tlbarBtnIncidencias.Enabled = True
            tlbarBtnAutoasignar.Enabled = True
            tlbarBtnImpresion.Enabled = True
        End If

    End Sub

End Class
