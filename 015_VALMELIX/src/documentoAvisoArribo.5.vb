' Drives the arrival notice form through three modes: starting a blank document, loading an
' existing one into the controls, and reopening a finished one for rectification. All three share
' form-level state: gobjDocumento, gobjAvisoDeArribo, its child arrays, gEstadoDocumentoActual and
' several gbln flags. mostrarDatos copies the shared objects into text boxes and rebuilds four
' selection tables in DS_AuxDoctoAvisoArribo from the child arrays, writing looked-up names back
' into gobjAvisoDeArribo as it goes. habilitarCapturaEnRectificaciones relies on
' gEstadoDocumentoActual already being set and on sePuedeRectificar before re-enabling a chosen
' subset of controls. Nuevo replaces the shared objects, clears the flags and sets the state to
' NuevoAGuardar before calling the enable and button helpers that read it.
Option Strict Off
Option Explicit On
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports System.Web.Mail
Imports Infragistics.Win.UltraWinExplorerBar
Imports Infragistics.Win.UltraWinStatusBar
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Documents.Excel
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.UltraChart.Resources.Appearance
Imports Infragistics.UltraChart.Shared.Styles
Imports Infragistics.UltraChart.Core.Layers
Imports Infragistics.UltraChart.Core.Primitives
Imports Infragistics.UltraChart.Data
Imports Infragistics.UltraChart.Data.Series
Imports Infragistics.UltraChart.Resources
Imports System.IO.Path
Imports Infragistics.Win.UltraWinTabbedMdi


Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Users without creation permission for arrival notices only get the message at the end. For
    ''' everyone else, every control is first disabled. A subset is re-enabled only when all of
    ''' these hold: the state is Terminado, TerminadoPorCreador or Aprobado; the user's company is
    ''' not "1"; and sePuedeRectificar returns True. If any condition fails, the form stays fully
    ''' read-only.
    ''' </summary>
    Private Sub habilitarCapturaEnRectificaciones()
        If validaPermisoDeCreacion(enumTipoDocumento.AvisoDeArribo) Then
            habilitaDeshabilitaControles(Me, False)
            ' Or is used rather than OrElse, so all three state comparisons are evaluated; the
            ' result is the same either way.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Terminado Or gEstadoDocumentoActual = enumEstadoDeDocumento.TerminadoPorCreador Or gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado Then
                ' The company id is compared as the string "1"; users of that company never reach
                ' the rectification controls, even when they pass the permission check.
                If PAR_DatosUsuario.nidempresa <> "1" Then
                    If sePuedeRectificar() Then
                        habilitaDeshabilitaControles(Me, False) 'Nothing is enbaled
                        ' Marks the form as being in rectification mode; Nuevo clears this flag
                        ' again.
                        gblnSeHabilitaParaRectificar = True
                        tlbarBtnNuevo.Enabled = True
                        ' Of the toolbar, only New, Print, Approve, Incidents, Close and Undo are
                        ' enabled in this mode; Save, Reject, Cancel and Copy stay off.
                        tlbarBtnGrabar.Enabled = False
                        tlbarBtnImpresion.Enabled = True
                        tlbarBtnAprobar.Enabled = True
                        tlbarBtnRechazar.Enabled = False
                        tlbarBtnCancelar.Enabled = False
                        tlbarBtnIncidencias.Enabled = True
                        tlbarBtnCopiarDocumento.Enabled = False
                        tlbarBtnCerrar.Enabled = True
                        tlbarBtnDesHacer.Enabled = True
                        ' Botones de Busqueda
                        btnBuscarBuque.Enabled = False
                        ' The vessel search stays disabled while every other search button is
                        ' enabled, so the vessel itself cannot be replaced, although its
                        ' particulars further down (flag, dimensions, MMSI) become editable.
                        btnBuscarCliente.Enabled = True
                        btnBuscarPuertoOrigen.Enabled = True
                        btnBuscarPuertoDestino.Enabled = True
                        btnBuscarPaisOrigen.Enabled = True
                        btnBuscarPaisDestino.Enabled = True
                        btnBuscarRemolcadores.Enabled = True
                        btnBuscarPilotos.Enabled = True
                        btnBuscarTipoCargaImportacion.Enabled = True
                        btnBuscarTipoCargaExportacion.Enabled = True
                        btnBuscarTipoCargaCabEn.Enabled = True
                        btnBuscarTipoCargaCabSal.Enabled = True
                        'End Of Botones de Busqueda
                        'Botones de navegacion
                        btnNavDerecha.Enabled = True
                        btnNavIzquierda.Enabled = True
                        btnOperDerecha.Enabled = True
                        btnOperIzquierda.Enabled = True
                        btnManDerecha.Enabled = True
                        btnManIzquierda.Enabled = True
                        'EndOf Botones de navegacion 
                        gridOperacionesBuque.Enabled = True
                        gridSeleccion_Operaciones_Buque.Enabled = True
                        gridManiobrista.Enabled = True
                        gridSeleccion_Maniobrista.Enabled = True
                        gridNaviera.Enabled = True
                        gridSeleccion_Naviera.Enabled = True
                        gridArchivos.Enabled = True
                        txtNombreRemolcador.Enabled = True
                        txtNombrePilotos.Enabled = True
                        txtObservaciones.Enabled = True
                        txtBandera.Enabled = True
                        txtTrb.Enabled = True
                        txtLetraDeLlamada.Enabled = True
                        txtManga.Enabled = True
                        txtMMSI.Enabled = True
                        txtEslora.Enabled = True
                        txtCalado.Enabled = True
                        txtTrn.Enabled = True
                        dtpFechaEstimadaArribo.Enabled = True
                        dtpFechaEstimadaPartida.Enabled = True
                        txtPais_Origen.Enabled = True
                        txtPuerto_Origen.Enabled = True
                        txtPais_Destino.Enabled = True
                        txtPuerto_Destino.Enabled = True
                        txtFacturar_A.Enabled = True
                        'Seccion de Carga
                        txtTipo_Carga_Impo.Enabled = True
                        txtDescrip_CargaImpo.Enabled = True
                        txtTonelaje_Estimado_Impo.Enabled = True
                        txtDescarga_Prevista_Impo.Enabled = True
                        txtTipo_Carga_Expo.Enabled = True
                        txtDescrip_CargaExpo.Enabled = True
                        txtTonelaje_Estimado_Expo.Enabled = True
                        txtCarga_Prevista_Expo.Enabled = True
                        txtTipo_Carga_Cab_En.Enabled = True
                        txtDescrip_Carga_Cab_En.Enabled = True
                        txtTonelaje_Estimado_Cab_En.Enabled = True
                        txtDescarga_Prevista_Cab_En.Enabled = True
                        txtTipo_Carga_Cab_Sal.Enabled = True
                        txtDescrip_Carga_Cab_Sal.Enabled = True
                        txtTonelaje_Estimado_Cab_Sal.Enabled = True
                        txtDescarga_Prevista_Cab_Sal.Enabled = True
                        btnBorrarArchivo.Enabled = True
                        gridArchivos.Enabled = True
                        btnLocalizarArchivoShipParticulars.Enabled = True
                        btnLocalizarArchivoSamm3.Enabled = True
                        btnLocalizarArchivoCertificado.Enabled = True
                    End If
                End If
            End If
        Else
            MsgBox("El Documento de Aviso de Arribo no puede ser rectificado por miembros de API")
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when all of these hold: gobjAvisoDeArribo exists; the document's company
    ''' equals the user's; no cancellation reason is stored; the vessel state is neither "A" nor
    ''' "X"; and nidviaje is a positive number. Each failed check leaves the default False.
    ''' </summary>
    Private Function sePuedeRectificar() As Boolean
        Dim blnsePuederRectificar As Boolean = False
        If Not gobjAvisoDeArribo Is Nothing Then
            With gobjAvisoDeArribo
                ' Prefixing "" turns a Nothing motivoCancelacion into "", so a missing reason
                ' counts as empty. Only the first test short-circuits; the And terms are all
                ' evaluated.
                If gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa AndAlso "" & gobjAvisoDeArribo.motivoCancelacion = "" And (.estadoDelBuque <> "A" And .estadoDelBuque <> "X") Then
                    ' Prefixing "0" lets an empty or Nothing nidviaje parse as 0. For example, ""
                    ' becomes "0", which gives 0 and returns False; "125" becomes "0125", which
                    ' gives 125 and returns True; "12a" fails IsNumeric and returns False. A
                    ' numeric string beyond the Integer range makes CInt throw an
                    ' OverflowException.
                    If IsNumeric("0" & gobjAvisoDeArribo.nidviaje) Then
                        If CInt("0" & gobjAvisoDeArribo.nidviaje) > 0 Then
                            blnsePuederRectificar = True
                        End If
                    End If
                End If
            End With
        End If
        Return blnsePuederRectificar
    End Function

    ''' <summary>
    ''' With blnInicializaBloqueEncabezado False, the header controls (code, creation date, issuer,
    ''' state) keep whatever they already show, and only the body is refreshed from the shared
    ''' objects.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        If blnInicializaBloqueEncabezado Then
            Me.txtCodigo.Text = gobjDocumento.codigo
            Me.dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
            Me.txtEmisor.Text = gobjDocumento.nombre_usuario
            Me.txtEstado.Text = gobjDocumento.nombre_estadodoc
        End If
        ' When gobjAvisoDeArribo is Nothing, only the optional header is filled and the
        ' damaged-document message is shown.
        If Not gobjAvisoDeArribo Is Nothing Then
            lblViaje.Visible = False
            txtViaje.Visible = False
            ' VB treats a Nothing string as equal to "", so the trip label and box stay hidden
            ' both for an empty trip id and for a missing one.
            If gobjAvisoDeArribo.nidviaje <> "" Then
                lblViaje.Visible = True
                txtViaje.Visible = True
            End If
            Me.txtViaje.Text = gobjAvisoDeArribo.nidviaje
            Me.txtNombre_Buque.Text = gobjAvisoDeArribo.nombre_buque
            Me.txtIdBuque.Text = gobjAvisoDeArribo.nidbuque
            Me.txtBandera.Text = gobjAvisoDeArribo.bandera
            Me.txtTrb.Text = gobjAvisoDeArribo.trb
            Me.txtLetraDeLlamada.Text = gobjAvisoDeArribo.letrallamada
            Me.txtManga.Text = gobjAvisoDeArribo.manga
            Me.txtEslora.Text = gobjAvisoDeArribo.eslora
            Me.txtCalado.Text = gobjAvisoDeArribo.calado
            Me.txtTrn.Text = gobjAvisoDeArribo.trn
            Me.txtMMSI.Text = gobjAvisoDeArribo.mmsi
            Me.dtpFechaEstimadaArribo.Value = gobjAvisoDeArribo.fechaeta
            Me.dtpFechaEstimadaPartida.Value = gobjAvisoDeArribo.fechaetf
            ' Country, port and cargo names are resolved from their ids through
            ' obtenerNombrePorNid and written back into gobjAvisoDeArribo, so after display the
            ' object's name fields hold the lookup result rather than what was loaded.
            Me.txtPais_Origen.Text = obtenerNombrePorNid("PAISES", gobjAvisoDeArribo.nidpais_origen)
            gobjAvisoDeArribo.pais_origen = Me.txtPais_Origen.Text
            Me.txtPais_Destino.Text = obtenerNombrePorNid("PAISES", gobjAvisoDeArribo.nidpais_destino)
            gobjAvisoDeArribo.pais_destino = Me.txtPais_Destino.Text
            Me.txtPuerto_Origen.Text = obtenerNombrePorNid("PUERTOS", gobjAvisoDeArribo.nidpuerto_origen)
            gobjAvisoDeArribo.puerto_origen = Me.txtPuerto_Origen.Text
            Me.txtPuerto_Destino.Text = obtenerNombrePorNid("PUERTOS", gobjAvisoDeArribo.nidpuerto_destino)
            gobjAvisoDeArribo.puerto_destino = Me.txtPuerto_Destino.Text
            Me.txtIdPais_Origen.Text = gobjAvisoDeArribo.nidpais_origen
            Me.txtIdPais_Destino.Text = gobjAvisoDeArribo.nidpais_destino
            Me.txtIdPuerto_Origen.Text = gobjAvisoDeArribo.nidpuerto_origen
            Me.txtIdPuerto_Destino.Text = gobjAvisoDeArribo.nidpuerto_destino

            Me.txtFacturar_A.Text = gobjAvisoDeArribo.facturar
            Me.txtIDTipo_Carga_Impo.Text = gobjAvisoDeArribo.nidcargaimpo
            Me.txtTipo_Carga_Impo.Text = obtenerNombrePorNid("TIPOS_CARGA", gobjAvisoDeArribo.nidcargaimpo)
            gobjAvisoDeArribo.cargaimpo = Me.txtTipo_Carga_Impo.Text
            Me.txtDescrip_CargaImpo.Text = gobjAvisoDeArribo.desccargaimpo
            Me.txtTonelaje_Estimado_Impo.Text = gobjAvisoDeArribo.tonelaje_impo
            Me.txtDescarga_Prevista_Impo.Text = gobjAvisoDeArribo.descargaxdia
            Me.txtIDTipo_Carga_Expo.Text = gobjAvisoDeArribo.nidcargaexpo
            Me.txtTipo_Carga_Expo.Text = obtenerNombrePorNid("TIPOS_CARGA", gobjAvisoDeArribo.nidcargaexpo)
            gobjAvisoDeArribo.cargaexpo = Me.txtTipo_Carga_Expo.Text
            Me.txtCarga_Prevista_Expo.Text = gobjAvisoDeArribo.cargaxdia
            Me.txtTonelaje_Estimado_Expo.Text = gobjAvisoDeArribo.tonelaje_expo
            Me.txtDescrip_CargaExpo.Text = gobjAvisoDeArribo.desccargaexpo
            Me.txtIDTipo_Carga_Cab_En.Text = gobjAvisoDeArribo.nidCargaCabEnt
            ' Unlike the import and export cargo types, the cabotage cargo names are taken
            ' straight from the object without a lookup.
            Me.txtTipo_Carga_Cab_En.Text = gobjAvisoDeArribo.cargaCabEnt
            Me.txtDescrip_Carga_Cab_En.Text = gobjAvisoDeArribo.descCargaCabEnt
            ' The "0" prefix makes an empty value display as "0", but a stored "12" displays as
            ' "012".
            Me.txtTonelaje_Estimado_Cab_En.Text = "0" & gobjAvisoDeArribo.tonelajeCabEnt
            Me.txtDescarga_Prevista_Cab_En.Text = "0" & gobjAvisoDeArribo.descargaxDiaCabEnt
            Me.txtIDTipo_Carga_CabSal.Text = gobjAvisoDeArribo.nidCargaCabSal
            Me.txtTipo_Carga_Cab_Sal.Text = gobjAvisoDeArribo.cargaCabSal
            Me.txtDescrip_Carga_Cab_Sal.Text = gobjAvisoDeArribo.descCargaCabSal
            Me.txtTonelaje_Estimado_Cab_Sal.Text = "0" & gobjAvisoDeArribo.tonelajeCabsal
            Me.txtDescarga_Prevista_Cab_Sal.Text = "0" & gobjAvisoDeArribo.cargaxDiaCabSal
            Me.txtMMSI.Text = gobjAvisoDeArribo.mmsi
            Me.txtObservaciones.Text = gobjAvisoDeArribo.observaciones
            Me.txtNombreRemolcador.Text = gobjAvisoDeArribo.nombreRemolcador
            Me.txtIdRemolcador.Text = gobjAvisoDeArribo.nidempRemolcador
            Me.txtNombrePilotos.Text = gobjAvisoDeArribo.nombrePilotos
            Me.txtIdPiloto.Text = gobjAvisoDeArribo.nidempPilotos
            'Mostrar los anexos
            gobjAnexos = gobjAvisoDeArribo.Anexos
            'Mostrar los maniobristas
            gobjManiobristas = gobjAvisoDeArribo.Maniobristas
            'Mostrar las operaciones
            gobjOperaciones = gobjAvisoDeArribo.Operaciones
            'Mostrar las navieras
            gobjNavieras = gobjAvisoDeArribo.Navieras
            ''limpiar la tabla NAVIERAS_SELECT
            Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.Clear()
            ''accept changes
            Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.AcceptChanges()
            ' Each selection table is cleared, and AcceptChanges is called after every added row,
            ' so the rebuilt rows sit in the Unchanged state rather than Added. Nothing entries in
            ' the source arrays are skipped.
            Dim inti As Integer
            If Not gobjAvisoDeArribo.Navieras Is Nothing Then
                For inti = 0 To gobjAvisoDeArribo.Navieras.Length - 1
                    If Not gobjAvisoDeArribo.Navieras(inti) Is Nothing Then
                        Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.AddNAVIERAS_SELECTRow(gobjAvisoDeArribo.Navieras(inti).nidempresa, gobjAvisoDeArribo.Navieras(inti).nombre_naviera, "0")
                        Me.DS_AuxDoctoAvisoArribo.NAVIERAS_SELECT.AcceptChanges()
                    End If
                Next
            End If
            ''limpiar la tabla MAN_SELECT
            Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.Clear()
            ''accept changes
            Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.AcceptChanges()
            If Not gobjAvisoDeArribo.Maniobristas Is Nothing Then
                For inti = 0 To gobjAvisoDeArribo.Maniobristas.Length - 1
                    If Not gobjAvisoDeArribo.Maniobristas(inti) Is Nothing Then
                        Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.AddMAN_SELECTRow(gobjAvisoDeArribo.Maniobristas(inti).nidempresa, gobjAvisoDeArribo.Maniobristas(inti).nombre_maniobrista, "")
                        Me.DS_AuxDoctoAvisoArribo.MAN_SELECT.AcceptChanges()
                    End If
                Next
            End If
            ''limpiar la tabla BUQUEOPERACION_SELECT
            Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.Clear()
            ''accept changes
            Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.AcceptChanges()
            If Not gobjAvisoDeArribo.Operaciones Is Nothing Then
                For inti = 0 To gobjAvisoDeArribo.Operaciones.Length - 1
                    If Not gobjAvisoDeArribo.Operaciones(inti) Is Nothing Then
                        Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.AddBUQUEOPERACION_SELECTRow(gobjAvisoDeArribo.Operaciones(inti).nidbuqueoperacion, gobjAvisoDeArribo.Operaciones(inti).nombre_operacion, "", "")
                        Me.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.AcceptChanges()
                    End If
                Next
            End If
            ' Attachment rows are rebuilt from gobjAnexos, which was just set from
            ' gobjAvisoDeArribo.Anexos. Unlike the other three tables, these rows are not accepted
            ' after adding, so they remain in the Added state.
            Me.DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.Clear()
            Me.DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AcceptChanges()
            If Not gobjAnexos Is Nothing Then
                For inti = 0 To gobjAnexos.Length - 1
                    If Not gobjAnexos(inti) Is Nothing Then
                        Me.DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AddARCHIVOS_SELECTRow(gobjAnexos(inti).nidarchivo, gobjAnexos(inti).nombrearchivo, gobjAnexos(inti).nidtipodearchivo, gobjAnexos(inti).descripcion, gobjAnexos(inti).archivo)
                    End If
                Next
            End If

            ' The cancellation-request view is reset to hidden and off before it is decided
            ' whether this document needs it.
            lblWarningMessage.Visible = False
            tabPageMotivoCancelacion.Tab.Visible = False
            gblnesSolicitudDeCancelacion = False
            InitBasicDrawFilterLabel(True)
            InitBasicDrawFilterLabel(False)
            txtMotivoDeCancelacion.Text = "" & gobjAvisoDeArribo.motivoCancelacion
            ' The reason box is enabled whenever both a cancellation reason and a trip are shown.
            ' The request view is turned on only when, in addition, the document is pending
            ' approval, its processing company equals the user's company, and that company is "1".
            If Not (Me.txtMotivoDeCancelacion.Text = "") And Not (Me.txtViaje.Text = "") Then
                txtMotivoDeCancelacion.Enabled = True
                If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And PAR_DatosUsuario.nidempresa = "1" Then

                    gblnesSolicitudDeCancelacion = True
                    Me.errorProviderAvisoArribo.SetError(Me.lblWarningMessage, "Verifique el Motivo y decida si cancelar o aceptar!")
                    Me.lblWarningMessage.Text = "Documento Solicitado para su cancelación verifique el Motivo y decida si cancelar o aceptar!  ... "
                    lblWarningMessage.Visible = True
                    InitBasicDrawFilterLabel(True)
                    tabPageMotivoCancelacion.Tab.Visible = True
                End If
            End If
            lblBuqueCancelado.Visible = False
            ' A vessel state of "X" shows the cancelled label here and also makes
            ' sePuedeRectificar return False.
            If gobjAvisoDeArribo.estadoDelBuque = "X" Then
                lblBuqueCancelado.Visible = True
            End If
        Else
            MsgBox("Documento dañado, intente generar de nuevo!", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when the creation permission check fails; in that case nothing on the
    ''' form is changed.
    ''' </summary>
    Private Function Nuevo() As Boolean
        Dim blnResultado As Boolean
        blnResultado = True
        If validaPermisoDeCreacion(enumTipoDocumento.AvisoDeArribo) Then
            ' Everything is enabled first, then the header fields are locked again because they
            ' are filled by code below rather than typed.
            habilitaDeshabilitaControles(Me, True)
            txtCodigo.Enabled = False
            txtEmisor.Enabled = False
            dtpFechaDeCreacion.Enabled = False
            txtEstado.Enabled = False
            ' The state must be set before habilitarDeshabilitarCaptura and habilitaBotones, which
            ' both receive it.
            gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar
            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            habilitaBotones(gEstadoDocumentoActual)
            ' Clearing runs after the enable helpers and before the header texts are written, so
            ' the issuer, state and code assigned next survive the clear.
            limpiarControles(Me)
            Me.txtEmisor.Text = PAR_DatosUsuario.NUsuario
            Me.txtEstado.Text = "Nuevo"
            Me.txtCodigo.Text = "En Elaboración"
            ' Fresh objects replace whatever document was shown before. Operations, maneuver crews
            ' and attachments start as zero-length arrays rather than Nothing, so loops over
            ' Length run zero times.
            gobjDocumento = New clDocumento
            gobjAvisoDeArribo = New clAvisoDeArribo
            gobjOperaciones = New clAvisoArriboOperacion() {}
            gobjManiobristas = New clAvisoArriboManiobrista() {}
            gobjAnexos = New clDocumentoAnexo() {}
            gobjDocumento.nombre_estadodoc = Me.txtEstado.Text
            gobjDocumento.codigo = Me.txtCodigo.Text
            gobjDocumento.nombre_usuario = Me.txtEmisor.Text
            gobjDocumento.fechacreacion = Now()
            ' The pilot id and name are filled into the text boxes only; gobjAvisoDeArribo is not
            ' given these values here.
            txtIdPiloto.Text = "49" 'SNPPV
            txtNombrePilotos.Text = "SINDICATO NACIONAL DE PILOTOS DE PUERTO DELEGACION VERACRUZ"
            ' These flags are cleared so that modification, rectification and cancellation state
            ' from a previously shown document does not carry over to the new one.
            gblnSeModificaronArchivos = False
            gblnSeModificaronNavieras = False
            gblnSeModificaronManiobristas = False
            gblnSeModificaronOperaciones = False
            gblnSeHabilitaParaRectificar = False
            gblnesSolicitudDeCancelacion = False
            gblnseApruebaCancelacion = False
            lblBuqueCancelado.Visible = False
            inicializaDataSources()
            ' The template checkbox is shown and enabled only when the template file exists in the
            ' ORIGINAL folder under the application's startup path.
            chkAbrirPlantilla.Visible = False '' Agrega plantilla
            If existeArchivo(Application.StartupPath & "\ORIGINAL\PlantillaAvisoDeArribo.xml") Then '' Agrega plantilla
                chkAbrirPlantilla.Visible = True '' Agrega plantilla
                chkAbrirPlantilla.Enabled = True
            End If '' Agrega plantilla
            blnResultado = True
        Else
            MsgBox("El Documento de Aviso de Arribo no debe ser creado por miembros de API")
            blnResultado = False
        End If
        Return blnResultado
    End Function
End Class
