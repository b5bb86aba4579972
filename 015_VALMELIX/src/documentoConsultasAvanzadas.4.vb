' Opens the document selected in this query form inside the document form that matches its type.
' mostrarDocumento reads the selection through obtenerDocumentoSeleccionado and switches on its
' tipodocumento. For each handled type it creates a new form, makes it an MDI child of FPrincipal,
' calls Init and then Show, and in most branches sets TopMost. Several types keep their form in
' shared g-prefixed variables that are replaced on each call, while the rest use local variables.
' For five customs types, the document's creation date decides whether llamarFormaAduanaMultiple
' or the newer dedicated form is used.
Imports BuquesSolInfraestructura.documentoSolInfraestructura

Partial Public Class documentoConsultasAvanzadas
    Inherits System.Windows.Forms.Form

#Region " variables locales "
    '-- variables para manipular documentos

#End Region

#Region " Metodos privados "
    ''' <summary>
    ''' Opens the selected document and returns nothing; if no document is selected, no form opens.
    ''' penumAcInitDoc defaults to SinAccion and reaches only the forms held in shared variables
    ''' (except pagoIntension) and llamarFormaAduanaMultiple. Every other form is given
    ''' enumAccionesDeDocumento.VerDocumento no matter what the caller passes.
    ''' </summary>
    Private Sub mostrarDocumento(Optional ByVal penumAcInitDoc As enumAccionesDeDocumento = enumAccionesDeDocumento.SinAccion)
        Dim lenumTipoDeDocumento As enumTipoDocumento
        ' The instance made by New here is replaced at once by the result of
        ' obtenerDocumentoSeleccionado, so the selection, not this object, decides everything
        ' below.
        Dim lobjDocSeleccionado As New clDocumento
        'Variables para decidir si invocar forma Aduana Antigua o Nueva
        Dim lfecha As Date
        Dim lfechaAducNueva As Date

        ' May yield Nothing; the If below then skips the whole Select Case and the method ends
        ' without any visible effect.
        lobjDocSeleccionado = obtenerDocumentoSeleccionado()
        ' Both dates are built from an explicit year, month and day, so they do not depend on the
        ' current culture's date order.
        lfecha = New Date(2010, 7, 15)
        ' Cutoff for the date-based choice in the customs branches: a creation date on or before
        ' this value goes to llamarFormaAduanaMultiple, and a later one goes to the dedicated
        ' form. New Date(2010, 7, 17) is midnight, so if fechacreacion carries a time, 2010-07-16
        ' 14:00 takes the older path but 2010-07-17 09:00 is already later and takes the newer
        ' one.
        lfechaAducNueva = New Date(2010, 7, 17)

        '-- Si hay un documento seleccionado
        If Not lobjDocSeleccionado Is Nothing Then

            ' The document type alone selects the branch; the remaining fields of the selected
            ' document are only passed on to the chosen form's Init.
            lenumTipoDeDocumento = lobjDocSeleccionado.tipodocumento

            ' A type with no matching Case falls through and opens nothing, and no message is
            ' shown.
            Select Case lenumTipoDeDocumento
                ' These two types match a Case with an empty body, so selecting such a document
                ' opens no form.
                Case enumTipoDocumento.PrealtaDeAcceso, enumTipoDocumento.Transporte

                Case enumTipoDocumento.AvisoDeArribo
                    ' Both branches end with a fresh documentoAvisoArribo in the shared variable.
                    ' The previous instance, if any, is not closed or disposed here; only the
                    ' reference to it is dropped, so an earlier window may stay open beside the
                    ' new one.
                    If gfrmAvisoArribo Is Nothing Then
                        gfrmAvisoArribo = New documentoAvisoArribo
                    Else
                        gfrmAvisoArribo = Nothing
                        gfrmAvisoArribo = New documentoAvisoArribo
                    End If

                    ' MdiParent is set before Show so the form opens as a child window inside
                    ' FPrincipal instead of as a separate top-level window.
                    gfrmAvisoArribo.MdiParent = FPrincipal
                    ' Receives the process state id, the whole selected document, this form as
                    ' caller and the caller's action, unlike the local-variable branches, which
                    ' pass only ids.
                    gfrmAvisoArribo.Init(lobjDocSeleccionado.nidestado_proceso, lobjDocSeleccionado, Me, penumAcInitDoc)
                    gfrmAvisoArribo.Show()
                    ' Set after Show, it keeps the new child above the other windows.
                    gfrmAvisoArribo.TopMost = True

                ' Declared inside the Case block, so the variable lives only for this branch; the
                ' form stays open through its MdiParent link and Show, not through this variable.
                Case enumTipoDocumento.SolicitudInfraestructura
                    Dim lfrmSolInfraestructura As BuquesSolInfraestructura.documentoSolInfraestructura

                    lfrmSolInfraestructura = New BuquesSolInfraestructura.documentoSolInfraestructura

                    lfrmSolInfraestructura.MdiParent = FPrincipal
                    ' Init here takes estadodoc rather than nidestado_proceso, the fixed numeric
                    ' code 26, the user role id, the document id and this form. The action is
                    ' always VerDocumento, and this branch never sets TopMost.
                    lfrmSolInfraestructura.Init(lobjDocSeleccionado.estadodoc, 26, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolInfraestructura.Show()
                Case enumTipoDocumento.SamM3
                    ' Same replace-every-time pattern as above, with documentoMensajeSAM held in
                    ' gfrmMensajeSamm3.
                    If gfrmMensajeSamm3 Is Nothing Then
                        gfrmMensajeSamm3 = New documentoMensajeSAM
                    Else
                        gfrmMensajeSamm3 = Nothing
                        gfrmMensajeSamm3 = New documentoMensajeSAM
                    End If

                    gfrmMensajeSamm3.MdiParent = FPrincipal
                    gfrmMensajeSamm3.Init(lobjDocSeleccionado.nidestado_proceso, lobjDocSeleccionado, Me, penumAcInitDoc)
                    gfrmMensajeSamm3.Show()
                    gfrmMensajeSamm3.TopMost = True

                Case enumTipoDocumento.ModProgramacion
                    ' Same replace-every-time pattern, with documentoModProgramacion held in
                    ' gfrmModificacionProgramacion.
                    If gfrmModificacionProgramacion Is Nothing Then
                        gfrmModificacionProgramacion = New documentoModProgramacion
                    Else
                        gfrmModificacionProgramacion = Nothing
                        gfrmModificacionProgramacion = New documentoModProgramacion
                    End If

                    gfrmModificacionProgramacion.MdiParent = FPrincipal
                    gfrmModificacionProgramacion.Init(lobjDocSeleccionado.nidestado_proceso, lobjDocSeleccionado, Me, penumAcInitDoc)
                    gfrmModificacionProgramacion.Show()
                    gfrmModificacionProgramacion.TopMost = True

                Case enumTipoDocumento.PlaneacionDeBuques
                    ' Same replace-every-time pattern, with documentoPlaneacion held in
                    ' gfrmProgramacionBuques.
                    If gfrmProgramacionBuques Is Nothing Then
                        gfrmProgramacionBuques = New documentoPlaneacion
                    Else
                        gfrmProgramacionBuques = Nothing
                        gfrmProgramacionBuques = New documentoPlaneacion
                    End If

                    gfrmProgramacionBuques.MdiParent = FPrincipal
                    ' This Init differs from the other shared-variable forms by also taking the
                    ' user role id, which is placed before the document.
                    gfrmProgramacionBuques.Init(lobjDocSeleccionado.nidestado_proceso, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado, Me, penumAcInitDoc)
                    gfrmProgramacionBuques.Show()
                    gfrmProgramacionBuques.TopMost = True

                Case enumTipoDocumento.IntensionDePago
                    ' Same replace-every-time pattern, with pagoIntension held in
                    ' gfrmIntensionDePago.
                    If gfrmIntensionDePago Is Nothing Then
                        gfrmIntensionDePago = New pagoIntension
                    Else
                        gfrmIntensionDePago = Nothing
                        gfrmIntensionDePago = New pagoIntension
                    End If

                    gfrmIntensionDePago.MdiParent = FPrincipal
                    ' Passes enumTipoServicio.Aprovechamiento as the service type and Nothing in
                    ' two parameter positions. penumAcInitDoc is not passed, so the caller's
                    ' action has no effect on this form.
                    gfrmIntensionDePago.Init(lobjDocSeleccionado.nidestado_proceso, enumTipoServicio.Aprovechamiento, Nothing, lobjDocSeleccionado, Nothing, Me)
                    gfrmIntensionDePago.Show()
                    gfrmIntensionDePago.TopMost = True

                Case enumTipoDocumento.SolicitudMultiple
                    ' Same replace-every-time pattern, with documentoSolMultiple held in
                    ' gfrmSolicitudMultiple.
                    If gfrmSolicitudMultiple Is Nothing Then
                        gfrmSolicitudMultiple = New documentoSolMultiple
                    Else
                        gfrmSolicitudMultiple = Nothing
                        gfrmSolicitudMultiple = New documentoSolMultiple
                    End If

                    gfrmSolicitudMultiple.MdiParent = FPrincipal
                    gfrmSolicitudMultiple.Init(lobjDocSeleccionado.nidestado_proceso, lobjDocSeleccionado, Me, penumAcInitDoc)
                    gfrmSolicitudMultiple.Show()
                    gfrmSolicitudMultiple.TopMost = True

                Case enumTipoDocumento.FormatoUnicoDeAccesoAlPuerto
                    ' Same replace-every-time pattern, with documentoFormatoUnico held in
                    ' gfrmFormatoUnico.
                    If gfrmFormatoUnico Is Nothing Then
                        gfrmFormatoUnico = New documentoFormatoUnico
                    Else
                        gfrmFormatoUnico = Nothing
                        gfrmFormatoUnico = New documentoFormatoUnico
                    End If

                    gfrmFormatoUnico.MdiParent = FPrincipal
                    gfrmFormatoUnico.Init(lobjDocSeleccionado.nidestado_proceso, lobjDocSeleccionado, Me, penumAcInitDoc)
                    gfrmFormatoUnico.Show()
                    gfrmFormatoUnico.TopMost = True

                Case enumTipoDocumento.Etiquetados
                    Dim lfrmSolEtiquetados As AduanaEtiquetado.documentoAduanaMultEtiquetados
                    lfrmSolEtiquetados = New AduanaEtiquetado.documentoAduanaMultEtiquetados

                    ' lfecha is reassigned from the document in each date-checked branch before it
                    ' is compared, so the comparison always uses the selected document's creation
                    ' date.
                    lfecha = lobjDocSeleccionado.fechacreacion

                    ' Uses <=, so a document created exactly at the cutoff instant still goes to
                    ' the older multiple form.
                    If lfecha <= lfechaAducNueva Then
                        ' Opens the document through the shared multiple-customs form, passing
                        ' code 9 and the caller's action instead of VerDocumento.
                        llamarFormaAduanaMultiple(lobjDocSeleccionado, 9, penumAcInitDoc)
                    Else
                        lfrmSolEtiquetados.MdiParent = FPrincipal
                        ' Uses code 9 for this form, the same code given to
                        ' llamarFormaAduanaMultiple above, so both paths refer to the same code
                        ' for this document type.
                        lfrmSolEtiquetados.Init(lobjDocSeleccionado.estadodoc, 9, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                        lfrmSolEtiquetados.Show()
                        lfrmSolEtiquetados.TopMost = True
                    End If

                Case enumTipoDocumento.Avituallamiento
                    Dim lfrmAvituallamiento As AduanaAvituallamiento.DocumentoAvituallamiento

                    lfecha = lobjDocSeleccionado.fechacreacion

                    ' Same cutoff rule, here with code 14 on both paths; in this branch the
                    ' dedicated form is created only when the newer path is taken.
                    If lfecha <= lfechaAducNueva Then
                        llamarFormaAduanaMultiple(lobjDocSeleccionado, 14, penumAcInitDoc)
                    Else
                        lfrmAvituallamiento = New AduanaAvituallamiento.DocumentoAvituallamiento

                        lfrmAvituallamiento.MdiParent = FPrincipal
                        lfrmAvituallamiento.Init(lobjDocSeleccionado.estadodoc, 14, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                        lfrmAvituallamiento.Show()
                        lfrmAvituallamiento.TopMost = True
                    End If

                Case enumTipoDocumento.EntradaEquipoComputo
                    Dim lfrmSolComputo As AduanaComputo.documentoComputo
                    lfrmSolComputo = New AduanaComputo.documentoComputo

                    lfecha = lobjDocSeleccionado.fechacreacion

                    ' Same cutoff rule, with code 11 on both paths.
                    If lfecha <= lfechaAducNueva Then
                        llamarFormaAduanaMultiple(lobjDocSeleccionado, 11, penumAcInitDoc)
                    Else
                        lfrmSolComputo.MdiParent = FPrincipal
                        lfrmSolComputo.Init(lobjDocSeleccionado.estadodoc, 11, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                        lfrmSolComputo.Show()
                        lfrmSolComputo.TopMost = True
                    End If

                Case enumTipoDocumento.EntradaSalidaEquipo
                    Dim lfrmSolHerramientas As AduanaEntradaHerramienta.DocumentoHerramientas
                    lfrmSolHerramientas = New AduanaEntradaHerramienta.DocumentoHerramientas

                    lfecha = lobjDocSeleccionado.fechacreacion

                    ' Same cutoff rule, with code 12 on both paths.
                    If lfecha <= lfechaAducNueva Then
                        llamarFormaAduanaMultiple(lobjDocSeleccionado, 12, penumAcInitDoc)
                    Else
                        lfrmSolHerramientas.MdiParent = FPrincipal
                        lfrmSolHerramientas.Init(lobjDocSeleccionado.estadodoc, 12, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                        lfrmSolHerramientas.Show()
                        lfrmSolHerramientas.TopMost = True
                    End If

                Case enumTipoDocumento.RevisionEquipaje
                    ' No date check: equipment review documents always open through
                    ' llamarFormaAduanaMultiple with code 17 and the caller's action.
                    llamarFormaAduanaMultiple(lobjDocSeleccionado, 17, penumAcInitDoc)

                Case enumTipoDocumento.TomaMuestras
                    Dim lfrmSolTomaMuestras As AduanaTomaMuestras.DocumentoTomaMuestras
                    ' From here on, each customs and harbour-master type opens its dedicated form
                    ' directly, whatever the creation date, always with VerDocumento.
                    lfrmSolTomaMuestras = New AduanaTomaMuestras.DocumentoTomaMuestras

                    lfrmSolTomaMuestras.MdiParent = FPrincipal
                    ' Code 16, with the same Init argument order as the other local-variable
                    ' forms: estadodoc, code, role id, document id, caller, action.
                    lfrmSolTomaMuestras.Init(lobjDocSeleccionado.estadodoc, 16, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolTomaMuestras.Show()
                    lfrmSolTomaMuestras.TopMost = True

                Case enumTipoDocumento.Traspaleo
                    Dim lfrmSolTraspaleo As AduanaTraspaleo.documentoAduanaMultTraspaleo
                    lfrmSolTraspaleo = New AduanaTraspaleo.documentoAduanaMultTraspaleo

                    lfecha = lobjDocSeleccionado.fechacreacion

                    ' Same cutoff rule, with code 13 on both paths.
                    If lfecha <= lfechaAducNueva Then
                        llamarFormaAduanaMultiple(lobjDocSeleccionado, 13, penumAcInitDoc)
                    Else
                        lfrmSolTraspaleo.MdiParent = FPrincipal
                        lfrmSolTraspaleo.Init(lobjDocSeleccionado.estadodoc, 13, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                        lfrmSolTraspaleo.Show()
                        lfrmSolTraspaleo.TopMost = True
                    End If

                Case enumTipoDocumento.Sellos
                    Dim lfrmSolSellos As AduanaSellos.documentoAduanaSellos
                    lfrmSolSellos = New AduanaSellos.documentoAduanaSellos

                    lfrmSolSellos.MdiParent = FPrincipal
                    ' Code 24 for this form.
                    lfrmSolSellos.Init(lobjDocSeleccionado.estadodoc, 24, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolSellos.Show()
                    lfrmSolSellos.TopMost = True

                Case enumTipoDocumento.DespachoLugarDistinto
                    Dim lfrmSolDespachoXDistinto As AduanaDespachoXDistinto.DocumentoDespachoXDistinto
                    lfrmSolDespachoXDistinto = New AduanaDespachoXDistinto.DocumentoDespachoXDistinto

                    lfrmSolDespachoXDistinto.MdiParent = FPrincipal
                    ' Code 22 for this form.
                    lfrmSolDespachoXDistinto.Init(lobjDocSeleccionado.estadodoc, 22, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolDespachoXDistinto.Show()
                    lfrmSolDespachoXDistinto.TopMost = True

                Case enumTipoDocumento.MermasYDesperdicios
                    Dim lfrmSolMermas As AduanaMermasDesperdicios.DocumentoMermasDesperdicios
                    lfrmSolMermas = New AduanaMermasDesperdicios.DocumentoMermasDesperdicios

                    lfrmSolMermas.MdiParent = FPrincipal
                    ' Code 23 for this form.
                    lfrmSolMermas.Init(lobjDocSeleccionado.estadodoc, 23, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolMermas.Show()
                    lfrmSolMermas.TopMost = True

                Case enumTipoDocumento.ContenedoresVacios
                    Dim lfrmSolContVacios As AduanaContenedoresVacios.DocumentoAduanaContVacios
                    lfrmSolContVacios = New AduanaContenedoresVacios.DocumentoAduanaContVacios

                    lfrmSolContVacios.MdiParent = FPrincipal
                    ' Code 27 for this form.
                    lfrmSolContVacios.Init(lobjDocSeleccionado.estadodoc, 27, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolContVacios.Show()
                    lfrmSolContVacios.TopMost = True

                Case enumTipoDocumento.SuministroCombustible
                    Dim lfrmSolSuminComb As AduanaSuministroCombustible.documentoAduanaMultSuministro
                    lfrmSolSuminComb = New AduanaSuministroCombustible.documentoAduanaMultSuministro

                    lfrmSolSuminComb.MdiParent = FPrincipal
                    ' Code 25 for this form.
                    lfrmSolSuminComb.Init(lobjDocSeleccionado.estadodoc, 25, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolSuminComb.Show()
                    lfrmSolSuminComb.TopMost = True

                Case enumTipoDocumento.EmbarqueyDesembarque
                    Dim lfrmSolEmbDesemb As AduanaEmbarqueDesembarque.DocumentoEmbarqueDesembarque
                    lfrmSolEmbDesemb = New AduanaEmbarqueDesembarque.DocumentoEmbarqueDesembarque

                    lfrmSolEmbDesemb.MdiParent = FPrincipal
                    ' Code 18 for this form.
                    lfrmSolEmbDesemb.Init(lobjDocSeleccionado.estadodoc, 18, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolEmbDesemb.Show()
                    lfrmSolEmbDesemb.TopMost = True

                Case enumTipoDocumento.CambioConsiganacion
                    Dim lfrmSolCambioConsig As CambioConsignacion.cambioConsignacion
                    lfrmSolCambioConsig = New CambioConsignacion.cambioConsignacion

                    lfrmSolCambioConsig.MdiParent = FPrincipal
                    ' Code 15 for this form.
                    lfrmSolCambioConsig.Init(lobjDocSeleccionado.estadodoc, 15, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolCambioConsig.Show()
                    lfrmSolCambioConsig.TopMost = True

                Case enumTipoDocumento.capitaniaPermisoSalida
                    Dim lfrmSolCapSalida As CapitaniaPermisoSalida.capitaniaPermisoSalida
                    lfrmSolCapSalida = New CapitaniaPermisoSalida.capitaniaPermisoSalida

                    lfrmSolCapSalida.MdiParent = FPrincipal
                    ' Code 31 for this form.
                    lfrmSolCapSalida.Init(lobjDocSeleccionado.estadodoc, 31, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolCapSalida.Show()
                    lfrmSolCapSalida.TopMost = True
                Case enumTipoDocumento.capitaniaPermisoFondeo
                    Dim lfrmSolCapFondeo As CapitaniaPermisoFondeo.documentoCapitaniaPermisoFondeo
                    lfrmSolCapFondeo = New CapitaniaPermisoFondeo.documentoCapitaniaPermisoFondeo

                    lfrmSolCapFondeo.MdiParent = FPrincipal
                    ' Code 28 for this form.
                    lfrmSolCapFondeo.Init(lobjDocSeleccionado.estadodoc, 28, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolCapFondeo.Show()
                    lfrmSolCapFondeo.TopMost = True
                Case enumTipoDocumento.PermisoEntradaFondeoMovimiento
                    Dim lfrmSolCapMovimiento As CapitaniaPermisoMovimiento.documentoCapitaniaPermisoMovimiento
                    lfrmSolCapMovimiento = New CapitaniaPermisoMovimiento.documentoCapitaniaPermisoMovimiento

                    lfrmSolCapMovimiento.MdiParent = FPrincipal
                    ' Code 6 for this form.
                    lfrmSolCapMovimiento.Init(lobjDocSeleccionado.estadodoc, 6, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolCapMovimiento.Show()
                    lfrmSolCapMovimiento.TopMost = True
                ' Going by the code, this document type opens the CapitaniaPermisoEntrada form
                ' with code 30, not a form whose name matches the enum member.
                Case enumTipoDocumento.SolicitudAltaDeEmpresaUsuarios
                    Dim lfrmSolCapEntrada As CapitaniaPermisoEntrada.documentoCapitaniaPermisoEntrada
                    lfrmSolCapEntrada = New CapitaniaPermisoEntrada.documentoCapitaniaPermisoEntrada

                    lfrmSolCapEntrada.MdiParent = FPrincipal
                    lfrmSolCapEntrada.Init(lobjDocSeleccionado.estadodoc, 30, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolCapEntrada.Show()
                    lfrmSolCapEntrada.TopMost = True
                Case enumTipoDocumento.capitaniaCartanoAdeudo
                    Dim lfrmSolNoAdeudo As CapitaniaCartaNoAdeudo.documentoCapitaniaNoAdeudo
                    lfrmSolNoAdeudo = New CapitaniaCartaNoAdeudo.documentoCapitaniaNoAdeudo

                    lfrmSolNoAdeudo.MdiParent = FPrincipal
                    ' Code 29 for this form.
                    lfrmSolNoAdeudo.Init(lobjDocSeleccionado.estadodoc, 29, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolNoAdeudo.Show()
                    lfrmSolNoAdeudo.TopMost = True

                Case enumTipoDocumento.actaDeProgramacion
                    ' The name lfrmSolNoAdeudo is declared again here with a different type. This
                    ' compiles because each Case body is its own block scope, so this variable has
                    ' no link to the one in the previous branch.
                    Dim lfrmSolNoAdeudo As ActaProgramacion.actaProgramacion
                    lfrmSolNoAdeudo = New ActaProgramacion.actaProgramacion

                    lfrmSolNoAdeudo.MdiParent = FPrincipal
                    ' Code 33 for this form.
                    lfrmSolNoAdeudo.Init(lobjDocSeleccionado.estadodoc, 33, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolNoAdeudo.Show()
                    lfrmSolNoAdeudo.TopMost = True

                Case enumTipoDocumento.ordencompra

                    Dim lfrmSolOrdenCompra As OrdenCompra.ordencompra
                    lfrmSolOrdenCompra = New OrdenCompra.ordencompra

                    lfrmSolOrdenCompra.MdiParent = FPrincipal
                    ' Code 35, the last handled type; any type added later needs its own Case or
                    ' it will silently open nothing.
                    lfrmSolOrdenCompra.Init(lobjDocSeleccionado.estadodoc, 35, lobjDocSeleccionado.nidrolusuario, lobjDocSeleccionado.nid, Me, enumAccionesDeDocumento.VerDocumento)
                    lfrmSolOrdenCompra.Show()
                    lfrmSolOrdenCompra.TopMost = True


            End Select
        End If

    End Sub
#End Region

End Class
