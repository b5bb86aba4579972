' Decides which parts of the arrival notice form a user may edit, and which toolbar commands they
' may run, from one document state value (enumEstadoDeDocumento). habilitarDeshabilitarCaptura
' first locks every input and then reopens only what the state allows, and it also sets the
' previous and next buttons for the list of documents held by gobjParent. habilitaBotones follows
' the same pattern for the toolbar: it turns off every command except Cerrar and then turns on the
' ones that fit the state. Both read gobjDocumento and PAR_DatosUsuario, and some states also read
' gobjAvisoDeArribo and gobjAnexos, so these objects need to be loaded before either method is
' called with a saved document's state.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports AduanaContenedoresVacios.rptImpoContenedoresVacios
Imports AduanaEntradaHerramienta.rptExpoEntradaHerramienta
Imports AduanaEntradaHerramienta.rptImpoEntradaHerramienta
Imports AduanaEtiquetado.rptExpoSaidaGaveta
Imports AduanaEtiquetado.rptImpoIngresoContenedores
Imports AduanaMermasDesperdicios.rptExpoSaidaMermas
Imports AduanaSellos.rptExpoSello
Imports AduanaSellos.rptImpoSello
Imports AduanaTraspaleo.rptExpoSaidaTraspaleo
Imports AduanaTraspaleo.rptImpoEntradaTraspaleo
Imports BuquesSolInfraestructura.rptSolicitudInfraestructura
Imports ValmeLixSeguridad
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinExplorerBar
Imports Infragistics.Win.UltraWinMaskedEdit
Imports Infragistics.Win.Misc
Imports Infragistics.Win
Imports EncriptaWincrypto
Imports System.Math
Imports System.Net.Mail

' *********************************************************************
'Nombre:		documentoAvisoArribo.vb
'Descripción:	Forma que se usa para dar de alta y autorizar un aviso de arribo
'*********************************************************************
Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

#Region "----------Habilita y deshabilita la forma------------"
    ' **********************************************************************
    'Descripción:   Habilita o deshabilita los controles según el estado del documento
    'Parámetros:    penEstadoDeDocto (Estado del documento)
    'Devuelve:      Nada
    ' **********************************************************************
    Private Sub habilitarDeshabilitarCaptura(ByVal penEstadoDeDocto As enumEstadoDeDocumento)
        'Primero deshabilita todos los controles
        habilitaDeshabilitaControles(Me, False)
        'CONTRATANTE
        txtNombre_Buque.Enabled = False
        ' Each control that a later branch may turn back on is also set to False by name here, so
        ' every state starts from a locked form and only the matching branch below reopens
        ' controls.
        txtIdBuque.Enabled = False
        txtBandera.Enabled = False
        btnBuscarBuque.Enabled = False

        txtTrb.Enabled = False
        txtLetraDeLlamada.Enabled = False
        txtManga.Enabled = False
        txtEslora.Enabled = False
        txtCalado.Enabled = False
        txtTrn.Enabled = False
        txtMMSI.Enabled = False

        gridOperacionesBuque.Enabled = False
        gridSeleccion_Operaciones_Buque.Enabled = False
        gridManiobrista.Enabled = False
        gridSeleccion_Maniobrista.Enabled = False
        gridNaviera.Enabled = False
        gridSeleccion_Naviera.Enabled = False

        dtpFechaEstimadaArribo.Enabled = False
        dtpFechaEstimadaPartida.Enabled = False
        txtPais_Origen.Enabled = False
        txtPais_Destino.Enabled = False
        txtPuerto_Origen.Enabled = False
        txtPuerto_Destino.Enabled = False
        btnBuscarPaisOrigen.Enabled = False
        btnBuscarPaisDestino.Enabled = False
        btnBuscarPuertoOrigen.Enabled = False
        btnBuscarPuertoDestino.Enabled = False

        txtFacturar_A.Enabled = False

        txtTipo_Carga_Impo.Enabled = False
        txtDescrip_CargaImpo.Enabled = False
        txtTonelaje_Estimado_Impo.Enabled = False
        txtDescarga_Prevista_Impo.Enabled = False
        btnBuscarTipoCargaImportacion.Enabled = False

        txtCarga_Prevista_Expo.Enabled = False
        txtTonelaje_Estimado_Expo.Enabled = False
        txtDescrip_CargaExpo.Enabled = False
        txtTipo_Carga_Expo.Enabled = False
        btnBuscarTipoCargaExportacion.Enabled = False

        txtTipo_Carga_Cab_En.Enabled = False
        txtDescrip_Carga_Cab_En.Enabled = False
        txtTonelaje_Estimado_Cab_En.Enabled = False
        txtDescarga_Prevista_Cab_En.Enabled = False
        btnBuscarTipoCargaCabEn.Enabled = False

        txtTipo_Carga_Cab_Sal.Enabled = False
        txtDescrip_Carga_Cab_Sal.Enabled = False
        txtTonelaje_Estimado_Cab_Sal.Enabled = False
        txtDescarga_Prevista_Cab_Sal.Enabled = False
        btnBuscarTipoCargaCabSal.Enabled = False

        txtObservaciones.Enabled = False

        txtNombrePilotos.Enabled = False
        txtNombreRemolcador.Enabled = False
        btnBuscarRemolcadores.Enabled = False
        btnBuscarPilotos.Enabled = False

        btnNavDerecha.Enabled = False
        btnNavIzquierda.Enabled = False
        btnOperDerecha.Enabled = False
        btnOperIzquierda.Enabled = False
        btnManDerecha.Enabled = False
        btnManIzquierda.Enabled = False
        btnLocalizarArchivoCertificado.Enabled = False
        btnLocalizarArchivoShipParticulars.Enabled = False
        btnLocalizarArchivoSamm3.Enabled = False
        btnBorrarArchivo.Enabled = False
        gridArchivos.Enabled = False

        tlbarBtnIzq.Enabled = False
        tlbarBtnDer.Enabled = False

        ' The checkbox is hidden as well as disabled, so it only appears in the capture branch
        ' below.
        chkGuardarPlantilla.Enabled = False
        chkGuardarPlantilla.Visible = False

        'Nuevo o pendiente de aprobación por el creador: habilita la captura
        If penEstadoDeDocto = enumEstadoDeDocumento.Nuevo _
           Or penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar _
        Or penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa And gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa And gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario Then
            ' VB applies And before Or, so this branch runs for Nuevo, for NuevoAGuardar, or for
            ' PendienteDeAprobacion when the user's company matches both company fields and the
            ' user is the document's creator. Or and And do not short-circuit, so gobjDocumento
            ' and PAR_DatosUsuario are read for every state, including Nuevo.
            chkGuardarPlantilla.Enabled = True
            chkGuardarPlantilla.Visible = True

            'CONTRATANTE
            txtNombre_Buque.Enabled = True
            txtIdBuque.Enabled = True
            txtBandera.Enabled = True
            btnBuscarBuque.Enabled = True

            txtTrb.Enabled = True
            txtLetraDeLlamada.Enabled = True
            txtManga.Enabled = True
            txtEslora.Enabled = True
            txtCalado.Enabled = True
            txtTrn.Enabled = True
            txtMMSI.Enabled = True

            gridOperacionesBuque.Enabled = True
            gridSeleccion_Operaciones_Buque.Enabled = True
            gridManiobrista.Enabled = True
            gridSeleccion_Maniobrista.Enabled = True
            gridNaviera.Enabled = True
            gridSeleccion_Naviera.Enabled = True

            dtpFechaEstimadaArribo.Enabled = True
            dtpFechaEstimadaPartida.Enabled = True
            txtPais_Origen.Enabled = True
            txtPais_Destino.Enabled = True
            txtPuerto_Origen.Enabled = True
            txtPuerto_Destino.Enabled = True
            btnBuscarPaisOrigen.Enabled = True
            btnBuscarPaisDestino.Enabled = True
            btnBuscarPuertoOrigen.Enabled = True
            btnBuscarPuertoDestino.Enabled = True
            btnBuscarCliente.Enabled = True

            txtFacturar_A.Enabled = True

            txtTipo_Carga_Impo.Enabled = True
            btnBuscarTipoCargaImportacion.Enabled = True
            txtDescrip_CargaImpo.Enabled = True
            txtTonelaje_Estimado_Impo.Enabled = True
            txtDescarga_Prevista_Impo.Enabled = True
            txtCarga_Prevista_Expo.Enabled = True
            txtTonelaje_Estimado_Expo.Enabled = True
            txtDescrip_CargaExpo.Enabled = True
            txtTipo_Carga_Expo.Enabled = True
            btnBuscarTipoCargaExportacion.Enabled = True

            txtTipo_Carga_Cab_En.Enabled = True
            txtDescrip_Carga_Cab_En.Enabled = True
            txtTonelaje_Estimado_Cab_En.Enabled = True
            txtDescarga_Prevista_Cab_En.Enabled = True
            btnBuscarTipoCargaCabEn.Enabled = True

            txtTipo_Carga_Cab_Sal.Enabled = True
            txtDescrip_Carga_Cab_Sal.Enabled = True
            txtTonelaje_Estimado_Cab_Sal.Enabled = True
            txtDescarga_Prevista_Cab_Sal.Enabled = True
            btnBuscarTipoCargaCabSal.Enabled = True

            txtObservaciones.Enabled = True

            txtNombrePilotos.Enabled = True
            txtNombreRemolcador.Enabled = True
            btnBuscarRemolcadores.Enabled = True
            btnBuscarPilotos.Enabled = True

            btnNavDerecha.Enabled = True
            btnNavIzquierda.Enabled = True
            btnOperDerecha.Enabled = True
            btnOperIzquierda.Enabled = True
            btnManDerecha.Enabled = True
            btnManIzquierda.Enabled = True


            btnBorrarArchivo.Enabled = True
            gridArchivos.Enabled = True
            btnLocalizarArchivoShipParticulars.Enabled = True
            btnLocalizarArchivoSamm3.Enabled = True
            btnLocalizarArchivoCertificado.Enabled = True
            ' The cancellation reason box is opened in capture mode, although it is not in the
            ' named list that was disabled above.
            txtMotivoDeCancelacion.Enabled = True


            'Si es el creador y requiere autorización (por si se había rechazado o devuelto)
            If penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion _
                And gobjDocumento.nidempresa_proceso = PAR_DatosUsuario.nidempresa _
                And gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa _
                And gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario _
                And Not gobjAnexos Is Nothing Then
                ' A creator who reopens a pending notice with attachments loaded can still use the
                ' grids, but the paired Derecha/Izquierda buttons and the file locate and delete
                ' buttons are switched off again. The existing selections and attachments can be
                ' viewed but not changed. Because And does not short-circuit, gobjDocumento is
                ' read again even when gobjAnexos is Nothing.
                gridArchivos.Enabled = True
                gridSeleccion_Naviera.Enabled = True
                gridNaviera.Enabled = True
                gridSeleccion_Maniobrista.Enabled = True
                gridManiobrista.Enabled = True
                gridOperacionesBuque.Enabled = True
                gridSeleccion_Operaciones_Buque.Enabled = True
                btnNavDerecha.Enabled = False
                btnNavIzquierda.Enabled = False
                btnOperDerecha.Enabled = False
                btnOperIzquierda.Enabled = False
                btnManDerecha.Enabled = False
                btnManIzquierda.Enabled = False
                btnLocalizarArchivoCertificado.Enabled = False
                btnLocalizarArchivoShipParticulars.Enabled = False
                btnLocalizarArchivoSamm3.Enabled = False
                btnBorrarArchivo.Enabled = False
            End If
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.Terminado _
        Or penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador _
        Or penEstadoDeDocto = enumEstadoDeDocumento.Aprobado _
         Or penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion _
         Or penEstadoDeDocto = enumEstadoDeDocumento.SinAutoasignacion _
         Or penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable _
         Or penEstadoDeDocto = enumEstadoDeDocumento.Rechazado _
         Then
            ' Read-only states get this branch. PendienteDeAprobacion lands here only when the
            ' creator test above failed, for example for a user from another company. The
            ' attachments grid opens only when gobjAnexos is loaded.
            If Not gobjAnexos Is Nothing Then gridArchivos.Enabled = True
            ' All three tests are evaluated, so gobjAvisoDeArribo.nidbuque is read for every state
            ' that reaches this If, even Aprobado, and gobjAvisoDeArribo must be set. When the
            ' notice is pending, the process company is "1" and no vessel id is stored, only the
            ' vessel name, id and search button reopen.
            If penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion _
                 And gobjDocumento.nidempresa_proceso = "1" _
                 And gobjAvisoDeArribo.nidbuque = "" Then
                txtNombre_Buque.Enabled = True
                txtIdBuque.Enabled = True
                btnBuscarBuque.Enabled = True
            End If

        End If

        ' The list navigation buttons are only set for saved documents. For new ones they stay
        ' disabled from the top of the method.
        If Not penEstadoDeDocto = enumEstadoDeDocumento.Nuevo And
            Not penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar Then
            'Si está activado el control de documentos y si ya he hecho la primera busqueda
            If Not gobjParent Is Nothing AndAlso gobjParent.glstDocumentos IsNot Nothing Then
                ' With a single document in the list there is no neighbour in either direction, so
                ' both arrows stay off.
                If gobjParent.glstDocumentos.Length = 1 Then
                    tlbarBtnIzq.Enabled = False
                    tlbarBtnDer.Enabled = False
                Else
                    ' This is the default for a longer list. While gblnesListaInicial is True,
                    ' only the forward arrow is offered, whatever gintPosicion holds.
                    tlbarBtnIzq.Enabled = False
                    tlbarBtnDer.Enabled = True
                    If Not gblnesListaInicial Then
                        'Alimenta a los botones
                        tlbarBtnIzq.Enabled = True
                        ' The edge checks work on a zero-based position. For example, with 4
                        ' documents, position 0 disables the left arrow, position 3 disables the
                        ' right arrow, and positions 1 and 2 keep both arrows on.
                        tlbarBtnDer.Enabled = True
                        'Está en el límite izquierdo
                        If gintPosicion = 0 Then
                            tlbarBtnIzq.Enabled = False
                            'Está en el límite derecho
                        ElseIf gintPosicion = gobjParent.glstDocumentos.Length - 1 Then
                            tlbarBtnDer.Enabled = False
                        End If
                    End If
                End If
            End If
        End If

    End Sub
#End Region

#Region "-------Habilita controles----------------"
    ' **********************************************************************
    'Descripción:   Habilita los Commands según el estado del documento
    'Parámetros:    penEstadoDeDocto (Estado del documento)
    'Devuelve:      Nada
    ' **********************************************************************
    Private Sub habilitaBotones(ByVal penEstadoDeDocto As enumEstadoDeDocumento)
        ' Every command starts off and only Cerrar is forced on. A state that no branch below
        ' matches ends with Cerrar as the only active command.
        tlbarBtnNuevo.Enabled = False
        tlbarBtnGrabar.Enabled = False
        tlbarBtnImpresion.Enabled = False
        tlbarBtnAprobar.Enabled = False
        tlbarBtnRechazar.Enabled = False
        tlbarBtnIncidencias.Enabled = False
        tlbarBtnAutoasignar.Enabled = False
        tlbarBtnCopiarDocumento.Enabled = False
        tlbarBtnDesHacer.Enabled = False
        tlbarBtnRectificar.Enabled = False
        tlbarBtnCancelar.Enabled = False

        tlbarBtnCerrar.Enabled = True

        ' A new, unsaved document offers only Nuevo. NuevoAGuardar and EnEstadoDeActualizacion
        ' offer only Grabar, so a document cannot be printed or approved in the middle of an edit.
        If penEstadoDeDocto = enumEstadoDeDocumento.Nuevo Then
            'Está en estado de inserción el botón de "Agregar" se habilita
            tlbarBtnNuevo.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.NuevoAGuardar Or
                        penEstadoDeDocto = enumEstadoDeDocumento.EnEstadoDeActualizacion Then
            'Está en estado de actualización el botón de "Grabar" se habilita
            tlbarBtnGrabar.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.Aprobado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.Rechazado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.Terminado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador Then
            'Si ya se registró y no está siendo modificado, puede agregar uno nuevo o imprimir
            tlbarBtnNuevo.Enabled = True
            ' Finished or decided documents can be printed, can have incidents logged, and allow
            ' starting a new notice. They cannot be saved, approved or rejected again.
            tlbarBtnImpresion.Enabled = True
            tlbarBtnIncidencias.Enabled = True
            'Se habilita el botón Copiar Documento
            If penEstadoDeDocto = enumEstadoDeDocumento.Aprobado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador _
            Or penEstadoDeDocto = enumEstadoDeDocumento.Terminado _
            Or penEstadoDeDocto = enumEstadoDeDocumento.Rechazado _
            Then
                'Activa el botón copiar
                If validaPermisoDeCreacion(enumTipoDocumento.AvisoDeArribo) = True Then
                    ' The inner check lists the same four states as the outer one, so copying
                    ' depends only on validaPermisoDeCreacion for AvisoDeArribo.
                    tlbarBtnCopiarDocumento.Enabled = True
                End If
                'Activa los botones de cancelar y rectificar
                If penEstadoDeDocto <> enumEstadoDeDocumento.Rechazado Then
                    ' Rechazado never gets Cancelar or Rectificar. For the other three states,
                    ' both commands are enabled together, and only when sePuedeRectificar returns
                    ' True. For example, Aprobado with sePuedeRectificar False leaves Nuevo,
                    ' Impresion, Incidencias and possibly Copiar.
                    tlbarBtnCancelar.Enabled = False
                    'Evalúa si se puede rectificar el documento
                    If sePuedeRectificar() Then
                        'Activa el botón de rectificar
                        tlbarBtnRectificar.Enabled = True
                        tlbarBtnCancelar.Enabled = True
                    End If
                End If
            End If
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacion Then
            'Si ya se registró y requiere autorización por parte del autorizador
            If gobjDocumento.nidautoasignado = "" Then
                ' Autoasignar is offered only while gobjDocumento.nidautoasignado is an empty
                ' string, and this is checked before gobjAvisoDeArribo is inspected.
                tlbarBtnAutoasignar.Enabled = True
            End If
            ' If gobjAvisoDeArribo is Nothing, a pending document gets at most Autoasignar and
            ' Cerrar.
            If Not (gobjAvisoDeArribo Is Nothing) Then
                If gobjAvisoDeArribo.motivoCancelacion = "" Then
                    ' With no cancellation reason, the approver gets the full set, including
                    ' Grabar and Incidencias.
                    tlbarBtnGrabar.Enabled = True
                    tlbarBtnImpresion.Enabled = True
                    tlbarBtnAprobar.Enabled = True
                    tlbarBtnRechazar.Enabled = True
                    tlbarBtnIncidencias.Enabled = True
                Else
                    ' When a cancellation reason is present, the approver can only approve, reject
                    ' or print. Grabar and Incidencias stay off so the request cannot be edited.
                    tlbarBtnAprobar.Enabled = True
                    tlbarBtnImpresion.Enabled = True
                    tlbarBtnRechazar.Enabled = True
                End If
            End If
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.Elaboracion Then
            'Al terminar de editar el documento, se puede rechazar o continuar
            'con la edición
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then

            ' This state mirrors PendienteDeAprobacion but never enables Grabar and does not read
            ' gobjAvisoDeArribo, so it works even when that object is Nothing.
            If gobjDocumento.nidautoasignado = "" Then
                tlbarBtnAutoasignar.Enabled = True
            End If
            tlbarBtnImpresion.Enabled = True
            tlbarBtnAprobar.Enabled = True
            tlbarBtnRechazar.Enabled = True
            tlbarBtnIncidencias.Enabled = True
        ElseIf penEstadoDeDocto = enumEstadoDeDocumento.SinAutoasignacion Then
            ' Documents that no one has taken yet can be self-assigned, printed again, or have
            ' incidents logged, but approval stays off until they are assigned.
            tlbarBtnIncidencias.Enabled = True
            tlbarBtnAutoasignar.Enabled = True
            'Para reimpresión de documentos
            tlbarBtnImpresion.Enabled = True
        End If
    End Sub
#End Region

End Class
