' Loads one unique-format access document (its header, people, vehicles and attached files) into
' the form's controls and the auxiliary DS_AuxDoctoFormatoUnico tables, and moves it through its
' lifecycle: new, save, approve (sign), self-assign, reject, copy, undo and exit. The methods
' share form-level state: gobjDocumento holds the header, gobjFormatoUnico holds the detail,
' gEstadoDocumentoActual holds the current state and gblnHuboCambios records whether anything was
' saved. Nuevo must set the state to NuevoAGuardar before Guardar can create a document. Updates
' and signatures first have to pass validaAutoAsignacion. After each action, habilitaBotones is
' called with the new state so the toolbar matches it.
Imports System.Xml
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports System.Security.Cryptography
Imports VALMELIX.DocuSign
Imports Chilkat

Partial Public Class documentoFormatoUnico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies gobjDocumento and gobjFormatoUnico into the controls and rebuilds the child grid
    ''' tables from the object arrays. Pass False to keep the header fields that are already on
    ''' screen; Copiar does this so the "Nuevo" header written by Nuevo survives.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)
        Dim row As DataRow = Nothing
        Dim rowsHijo() As DataRow = Nothing
        Dim rowHijo As DataRow = Nothing
        Dim i As Integer = 0
        Dim j As Integer = 0

        If blnInicializaBloqueEncabezado Then
            txtCodigo.Text = gobjDocumento.codigo
            dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
            txtEmisor.Text = gobjDocumento.nombre_usuario
            txtEstado.Text = gobjDocumento.nombre_estadodoc
        End If
        ' When there is no detail object, nothing below runs and only the damaged-document message
        ' is shown.
        If Not gobjFormatoUnico Is Nothing Then


            txtCantidadEntregada.Text = gobjFormatoUnico.CantidadEntregada.ToString
            txtEmpresaProveedora.Text = gobjFormatoUnico.EmpresaProveedora.ToString
            dtpfechaEntrega.Value = gobjFormatoUnico.FechaEntrega.ToString
            dtpFechaInicioVigencia.Value = gobjFormatoUnico.FechaInicioVigencia.ToString
            dtpFechaFinVigencia.Value = gobjFormatoUnico.FechaFinVigencia.ToString
            txtIDCredencialAcuseRecibo.Text = gobjFormatoUnico.IDCredencialAcuseRecibo.ToString
            txtMotivoActividad.Text = gobjFormatoUnico.MotivoActividad.ToString
            cmbAreaQueVisita.Value = gobjFormatoUnico.NidAreaTrabajo.ToString
            txtNidEmpresa.Text = gobjFormatoUnico.NidEmpresa.ToString
            txtNombreAreaEspecifica.Text = gobjFormatoUnico.NombreAreaEspecifica.ToString
            txtNombre_Responsable.Text = gobjFormatoUnico.NombreResponsable.ToString
            txtObservacionesGenerales.Text = gobjFormatoUnico.Observaciones.ToString
            txtPatente.Text = gobjFormatoUnico.Patente.ToString
            txtRazon_Social_Solicitante.Text = gobjFormatoUnico.RazonSocialSolicitante.ToString
            txtRepresentante_Legal.Text = gobjFormatoUnico.RepresentanteLegal.ToString
            txtNombreQuienRecibe.Text = gobjFormatoUnico.NombreAcuseRecibo.ToString

            'PARA PODER ACTUALIZAR EL FORMATOUN EN EL DS
            txtAgente_Aduanal.Text = ""
            ' The agent name is blanked on both the textbox and the object before the lookup. An
            ' empty patente or a failed lookup then cannot leave an earlier document's name
            ' behind.
            gobjFormatoUnico.NombreAgenteAduanal = ""

            ''para validar si no tiene agente aduanal asociado, carga los datos de OBSOLETO
            If txtPatente.Text <> "" Then
                ' Any exception from the catalogue lookup is swallowed, and the agent name is left
                ' empty.
                Try
                    'La patente y el Nombre se leen de la tabla de inicio y se vacian a las clases que manejan la informacion de cada documento 02/10/2014
                    row = mdlGenerales.buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, txtPatente.Text)
                    If Not row Is Nothing Then
                        txtAgente_Aduanal.Text = row("NOM_AGENTE")
                        gobjFormatoUnico.NombreAgenteAduanal = txtAgente_Aduanal.Text
                    End If

                Catch ex As Exception
                    txtAgente_Aduanal.Text = ""
                    gobjFormatoUnico.NombreAgenteAduanal = ""
                End Try

            End If
            ' An empty name here means no agent was found. Both agent and legal representative
            ' then show "N/A", which overwrites the representative loaded from the object a few
            ' lines above.
            If txtAgente_Aduanal.Text = "" Then
                txtAgente_Aduanal.Text = "N/A"
                txtRepresentante_Legal.Text = "N/A"
            End If

            ''cargo el tipo de empresa y la solicitud
            cmbTipo_De_Empresa.Value = gobjFormatoUnico.TipoEmpresaAcceso.ToString
            cmbTipo_De_Solicitud.Value = gobjFormatoUnico.TipoSolicitudAcceso.ToString
            optTipo_De_Tramite.Value = gobjFormatoUnico.TipoTramite.ToString ''SACAR SOBRE STRING

            ' Only the exact value "S" checks the box; any other value, including an empty one,
            ' leaves it unchecked.
            chkEntregaCredencial.Checked = IIf(gobjFormatoUnico.entregaCredencial = "S", True, False)

            'Personal
            gobjPersonalDeFormatoUnico = gobjFormatoUnico.Personal
            gobVehiculosDeFormatoUnico = gobjFormatoUnico.Vehiculos
            gobjArchivos = gobjFormatoUnico.Archivos
            ' The child archive tables are cleared before their parent tables, so no child row is
            ' left pointing at a removed parent. AcceptChanges then leaves the parent tables with
            ' no pending changes before they are refilled.
            DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.Clear()
            DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.Clear()
            DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()

            DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.Clear()
            DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.Clear()
            DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()

            If Not gobjPersonalDeFormatoUnico Is Nothing Then
                For j = 0 To gobjPersonalDeFormatoUnico.Length - 1
                    If Not gobjPersonalDeFormatoUnico(j) Is Nothing Then
                        ' Adds one grid row per non-Nothing person, with Nid as the first value.
                        ' Nothing entries are skipped, so the grid can hold fewer rows than the
                        ' array.
                        DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AddFORMATOUNICOPERSONALRow( _
                        gobjPersonalDeFormatoUnico(j).Nid, _
                        gobjPersonalDeFormatoUnico(j).TipoPersonal, _
                        gobjPersonalDeFormatoUnico(j).NombreTipoPersonal, _
                        gobjPersonalDeFormatoUnico(j).TipoAcceso, _
                        gobjPersonalDeFormatoUnico(j).NombreTipoAcceso, _
                        gobjPersonalDeFormatoUnico(j).Nombre, _
                        gobjPersonalDeFormatoUnico(j).ApellidoPat, _
                        gobjPersonalDeFormatoUnico(j).ApellidoMat, _
                        gobjPersonalDeFormatoUnico(j).Rfc, _
                        gobjPersonalDeFormatoUnico(j).Curp, _
                        gobjPersonalDeFormatoUnico(j).Nss, _
                        gobjPersonalDeFormatoUnico(j).FechaNacimiento, _
                        gobjPersonalDeFormatoUnico(j).Folio, _
                        gobjPersonalDeFormatoUnico(j).Credencial)
                        ' The added row is committed and then fetched again by filtering Ptda
                        ' against the Nid just inserted. The lookup therefore relies on that Nid
                        ' landing in the Ptda column, and index 0 takes the first row found for
                        ' that value.
                        DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()
                        rowsHijo = DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.Select("Ptda='" & gobjPersonalDeFormatoUnico(j).Nid & "'")
                        rowHijo = rowsHijo(0)

                        ' The holder is reset for every person so one person's files are never
                        ' attached to the next.
                        gobjArchivosPersonal = Nothing
                        If (Not gobjPersonalDeFormatoUnico(j).Archivos Is Nothing AndAlso gobjPersonalDeFormatoUnico(j).Archivos.Length > 0) Then

                            gobjArchivosPersonal = gobjPersonalDeFormatoUnico(j).Archivos
                            For i = 0 To gobjPersonalDeFormatoUnico(j).Archivos.Length - 1
                                If Not gobjArchivosPersonal(i) Is Nothing Then
                                    ' Each file row is linked to the person row found above. The
                                    ' two empty strings fill the same fixed positions for every
                                    ' file.
                                    DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL_ARCHIVO.AddFORMATOUNICOPERSONAL_ARCHIVORow( _
                                    rowHijo, _
                                    gobjArchivosPersonal(i).Nid, _
                                    gobjArchivosPersonal(i).Nombre, _
                                    gobjArchivosPersonal(i).TipoArchivo, _
                                    "", _
                                    gobjArchivosPersonal(i).Archivo, _
                                    "")
                                End If
                            Next
                        End If

                    End If
                    ' This AcceptChanges also runs when the array entry was Nothing, so the table
                    ' has no pending changes after every pass.
                    DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AcceptChanges()
                Next
            End If

            If Not gobVehiculosDeFormatoUnico Is Nothing Then
                For j = 0 To gobVehiculosDeFormatoUnico.Length - 1
                    If Not gobVehiculosDeFormatoUnico(j) Is Nothing Then
                        ' Vehicles follow the same pattern as people: add the row, commit it,
                        ' fetch it back by Nid, then attach its files.
                        DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AddFORMATOUNICOVEHICULOSRow( _
                            gobVehiculosDeFormatoUnico(j).Nid, _
                        gobVehiculosDeFormatoUnico(j).NombreMarca, _
                        gobVehiculosDeFormatoUnico(j).NombreModelo, _
                        gobVehiculosDeFormatoUnico(j).Vin, _
                            gobVehiculosDeFormatoUnico(j).Folio, _
                        gobVehiculosDeFormatoUnico(j).FechaVigenciaPoliza, _
                        gobVehiculosDeFormatoUnico(j).Poliza, _
                        gobVehiculosDeFormatoUnico(j).Placa, _
                        gobVehiculosDeFormatoUnico(j).Color, _
                        gobVehiculosDeFormatoUnico(j).Observaciones)
                        DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()
                        ' The filter relies on the vehicle Nid being stored in the Ptda column.
                        ' The first row returned becomes the parent of this vehicle's files.
                        rowsHijo = DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.Select("Ptda='" & gobVehiculosDeFormatoUnico(j).Nid & "'")

                        rowHijo = rowsHijo(0)
                        ' The holder is cleared for every vehicle so a vehicle without files does
                        ' not reuse the previous vehicle's list.
                        gobjArchivosVehiculo = Nothing
                        If (Not gobVehiculosDeFormatoUnico(j).Archivos Is Nothing AndAlso gobVehiculosDeFormatoUnico(j).Archivos.Length > 0) Then

                            gobjArchivosVehiculo = gobVehiculosDeFormatoUnico(j).Archivos
                            For i = 0 To gobVehiculosDeFormatoUnico(j).Archivos.Length - 1
                                If Not gobjArchivosVehiculo(i) Is Nothing Then
                                    DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULO_ARCHIVO.AddFORMATOUNICOVEHICULO_ARCHIVORow( _
                                    rowHijo, gobjArchivosVehiculo(i).Nid, _
                                    gobjArchivosVehiculo(i).Nombre, _
                                    gobjArchivosVehiculo(i).TipoArchivo, _
                                    "", gobjArchivosVehiculo(i).Archivo, "")
                                End If
                            Next
                        End If
                    End If
                    ' The commit runs on every iteration, including skipped Nothing entries.
                    DS_AuxDoctoFormatoUnico.FORMATOUNICOVEHICULOS.AcceptChanges()
                Next
            End If

            ' DOCUMENTOS

            pbarProgreso.Value = 0

            ' The ARCHIVOS table is not cleared in this method, so these rows are added to
            ' whatever it already holds. The second column is always passed as Nothing.
            If Not gobjArchivos Is Nothing Then
                For j = 0 To gobjArchivos.Length - 1
                    If Not gobjArchivos(j) Is Nothing Then
                        DS_AuxDoctoFormatoUnico.ARCHIVOS.AddARCHIVOSRow( _
                            gobjArchivos(j).nidarchivo, _
                            Nothing, _
                            gobjArchivos(j).nombrearchivo, _
                            gobjArchivos(j).descripcion, _
                            gobjArchivos(j).longitud)
                    End If
                Next
                ' All document rows are committed together, once, after the loop.
                DS_AuxDoctoFormatoUnico.ARCHIVOS.AcceptChanges()
            End If


        Else
            MsgBox("Documento dañado, intente generar de nuevo!", MsgBoxStyle.Exclamation)
        End If

    End Sub

    ''' <summary>
    ''' Puts the form into the new-document state. It enables the controls, locks the four header
    ''' fields, sets the state to NuevoAGuardar, clears the controls, then fills the header and the
    ''' applicant fields from the logged-in user. It also replaces gobjDocumento and
    ''' gobjFormatoUnico with fresh objects. It returns True on every path.
    ''' </summary>
    Private Function Nuevo() As Boolean
        Dim row As DataRow = Nothing
        Nuevo = True

        mdlGenerales.habilitaDeshabilitaControles(Me, True)

        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        dtpFechaDeCreacion.Enabled = False
        txtEstado.Enabled = False

        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar
        habilitarDeshabilitarCaptura(gEstadoDocumentoActual)

        habilitaBotones(gEstadoDocumentoActual)
        ' Clearing runs before the header and user fields are written, so those values are not
        ' wiped.
        mdlGenerales.limpiarControles(Me)

        txtEmisor.Text = PAR_DatosUsuario.NUsuario
        txtEstado.Text = "Nuevo"
        txtCodigo.Text = "En Elaboración"

        gobjDocumento = New clDocumento
        gobjFormatoUnico = New clFormatoUnico

        gobjDocumento.nombre_estadodoc = txtEstado.Text
        gobjDocumento.codigo = txtCodigo.Text
        gobjDocumento.nombre_usuario = txtEmisor.Text
        gobjDocumento.fechacreacion = Now

        ' A patente that is empty or "N/D" skips the catalogue lookup, and agent and
        ' representative are shown as "N/A". With "N/D", for example, the textbox still shows
        ' "N/D".
        If PAR_DatosUsuario.patente = "" Or PAR_DatosUsuario.patente = "N/D" Then
            txtPatente.Text = PAR_DatosUsuario.patente
            txtAgente_Aduanal.Text = "N/A"
            txtRepresentante_Legal.Text = "N/A"

        Else
            txtPatente.Text = PAR_DatosUsuario.patente
            'buscamos la descripcion de la patente
            Try
                ' A failed lookup blanks agent and representative. A lookup that simply returns no
                ' row leaves them as limpiarControles left them.
                row = mdlGenerales.buscarAgenteAduanal(FPrincipal.DS_CATALOGOS, txtPatente.Text)
                If Not row Is Nothing Then
                    txtAgente_Aduanal.Text = row("NOM_AGENTE")
                    txtRepresentante_Legal.Text = row("REPRESENTANTE")
                End If

            Catch ex As Exception
                txtAgente_Aduanal.Text = ""
                txtRepresentante_Legal.Text = ""
            End Try
            ' The company type is preset only when the user has a real patente.
            cmbTipo_De_Empresa.Value = "2" 'S.A./C.V.
            txtRazon_Social_Solicitante.Text = PAR_DatosUsuario.NEmpresa

        End If
        ' The company name is set again here whatever branch ran, so the assignment inside the
        ' Else branch has no lasting effect of its own.
        txtRazon_Social_Solicitante.Text = PAR_DatosUsuario.NEmpresa
        txtNombre_Responsable.Text = PAR_DatosUsuario.NUsuario
        txtNidEmpresa.Text = PAR_DatosUsuario.sip_controlaccesos
        chkAbrirPlantilla.Visible = False
        ' The template checkbox is shown only when the template file exists under
        ' PAR_DIRECTORIOROOT\ORIGINAL.
        If mdlGenerales.existeArchivo(PAR_DIRECTORIOROOT & "\ORIGINAL\PlantillaFormatoUnico.xml") Then
            chkAbrirPlantilla.Visible = True
            chkAbrirPlantilla.Enabled = True
        End If
        ''Cargamos los DS
        inicializaDataSources()
        Return True

    End Function

    ''' <summary>
    ''' Saves according to the current state. A new document is created through
    ''' generacionDeDocumento. A pending or updating document first needs
    ''' validaAutoAsignacion(False), then is either given its missing detail
    ''' (generacionDeDocumentoDetalle) or updated (actualizacionDeDocumento). In any other state
    ''' nothing is saved, but the buttons are still refreshed.
    ''' </summary>
    Private Sub Guardar()
        Dim resultadoValidacion As String = ""
        Me.Cursor = Cursors.WaitCursor

        If validaDatos(resultadoValidacion) Then

            ' After a successful creation the state becomes PendienteDeAprobacion. The template is
            ' saved, and the personal and vehicle modified flags are reset.
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Then
                If generacionDeDocumento() Then
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                    guardarPlantilla()

                    gblnSeModificoPersonal = False
                    gblnSeModificoVehiculos = False

                Else
                    ' A failed creation puts the document into ErrorEnDocumento, which
                    ' habilitaBotones below receives.
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
                    MsgBox("Error en creación de documento, verifique su conexción de Internet")
                End If
            ElseIf (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion) Or (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.EnEstadoDeActualizacion) Then

                If validaAutoAsignacion(False) Then
                    ' validaExistenciaDeDocumento returns False when the header exists but the
                    ' detail has no Nid. In that case the detail is generated instead of updated.
                    If Not validaExistenciaDeDocumento() Then
                        If Not generacionDeDocumentoDetalle() Then
                            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
                            MsgBox(gobjDocumento.mensajes)
                        Else
                            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            guardarPlantilla()

                            MsgBox("Documento actualizado, No olvide Firmar")

                        End If
                    Else
                        ' When the update fails there is no message and the state is left
                        ' unchanged.
                        If actualizacionDeDocumento() Then
                            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            guardarPlantilla()

                            MsgBox("Documento actualizado, No olvide Firmar")
                        End If
                    End If
                Else
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            End If

            habilitaBotones(gEstadoDocumentoActual)

        Else
            ' The text that validaDatos left in resultadoValidacion is shown after a carriage
            ' return and line feed.
            MsgBox("Debe llenar todos los campos" & Chr(13) + Chr(10) & resultadoValidacion)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Signs the document only after validation and the assignment check. A PendienteDeAprobacion
    ''' document is updated first, so the signed content matches the form. It is then signed
    ''' digitally and then by firmarDocumento, and the first step that fails stops the chain. A
    ''' PendienteDeAprobacionNoModificable document skips the update but must already have a
    ''' nidautoasignado. Capture and buttons are refreshed whatever the outcome.
    ''' </summary>
    Private Sub Aprobar()
        Dim resultadoValidacion As String = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos(resultadoValidacion) Then
            If validaAutoAsignacion(False) Then
                'si la guarda y aprueba lo debe de guardar y actualizar
                If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacion Then
                    If actualizacionDeDocumento() Then
                        If firmarDocumentoDigitalmente() Then
                            If firmarDocumento() Then
                                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Aprobado
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True
                                MsgBox(gobjDocumento.mensajes)
                            Else
                                MsgBox("Error al firmar documento " & gobjDocumento.mensajes)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento")
                        End If
                    Else
                        MsgBox("Error al actualizar el documento " & gobjDocumento.mensajes)
                    End If
                ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
                    ' An empty nidautoasignado blocks signing of a non-modifiable document until
                    ' someone assigns it.
                    If gobjDocumento.nidautoasignado <> "" Then
                        If firmarDocumentoDigitalmente() Then
                            If firmarDocumento() Then
                                MsgBox(gobjDocumento.mensajes)
                                gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.Aprobado
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True
                            Else
                                MsgBox("Error al firmar documento " & gobjDocumento.mensajes)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento")
                        End If
                    Else
                        MsgBox("Debe primero asignarse el documento")
                    End If

                End If
                habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                habilitaBotones(gEstadoDocumentoActual)
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos " & Chr(13) + Chr(10) & resultadoValidacion)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Claims the document for the current user. validaAutoAsignacion is called with True here,
    ''' unlike the False used by the other actions. The state becomes
    ''' PendienteDeAprobacionNoModificable only when the returned header has estadodoc 2. The server
    ''' message is shown whether or not the assignment succeeded.
    ''' </summary>
    Private Sub AutoAsignar()
        Me.Cursor = Cursors.WaitCursor
        If validaAutoAsignacion(True) Then
            If autoasignarDocumento() Then
                If gobjDocumento.estadodoc = 2 Then
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.PendienteDeAprobacionNoModificable
                End If
                habilitaBotones(gEstadoDocumentoActual)
                gblnHuboCambios = True
            End If
            MsgBox(gobjDocumento.mensajes)
        Else
            MsgBox("El documento esta siendo operado por otro usuario")
            habilitaBotones(gEstadoDocumentoActual)
        End If

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rejects a document that is not already rejected. An empty reason returned by
    ''' obtenerMotivoRechazo cancels the rejection. On success the state is taken from
    ''' gobjDocumento.estadodoc rather than set to a fixed value.
    ''' </summary>
    Private Sub Rechazar()
        Dim motivo As String = ""
        Me.Cursor = Cursors.WaitCursor
        If (gEstadoDocumentoActual <> mdlGenerales.enumEstadoDeDocumento.Rechazado) Then
            If validaAutoAsignacion(False) Then
                motivo = mdlGenerales.obtenerMotivoRechazo(Me, gobjDocumento)
                If motivo <> "" Then
                    If rechazarDocumento(motivo) Then
                        MsgBox(gobjDocumento.mensajes)
                        gEstadoDocumentoActual = gobjDocumento.estadodoc
                        txtEstado.Text = "Rechazado"
                        gblnHuboCambios = True
                    Else

                        MsgBox("Error al rechazar el documento " & gobjDocumento.mensajes)
                    End If
                    habilitaBotones(gEstadoDocumentoActual)
                Else
                    MsgBox("El documento debe contener un motivo de rechazo")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento ya se encuentra rechazado")
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Starts a new document from the current detail. The references are kept before Nuevo replaces
    ''' gobjFormatoUnico, and the kept object is put back afterwards. Its identifiers and the
    ''' people's and vehicles' parent links are blanked, and their files are dropped.
    ''' mostrarDatos(False) then shows the copy under Nuevo's header.
    ''' </summary>
    Private Sub Copiar()
        Dim objDocumento As New clDocumento
        Dim objFormatoUnicoCopia As Object = New Object
        Dim i As Integer = 0
        Dim blnPasoVehiculo As Boolean = False


        Me.Cursor = Cursors.WaitCursor

        objDocumento = gobjDocumento
        objFormatoUnicoCopia = gobjFormatoUnico

        If Nuevo() Then

            ' This is the same object instance the previous document used, so the blanking below
            ' changes that object and does not work on a separate duplicate.
            gobjFormatoUnico = objFormatoUnicoCopia
            gobjFormatoUnico.Nid = ""
            gobjFormatoUnico.NidDocumento = ""

            gobjPersonalDeFormatoUnico = gobjFormatoUnico.Personal
            If Not gobjPersonalDeFormatoUnico Is Nothing Then
                For i = 0 To gobjPersonalDeFormatoUnico.Length - 1
                    If Not gobjPersonalDeFormatoUnico(i) Is Nothing Then

                        gobjPersonalDeFormatoUnico(i).NidPadre = ""
                        ' Only the per-person and per-vehicle file arrays are set to Nothing. The
                        ' top-level gobjFormatoUnico.Archivos is kept, so mostrarDatos still lists
                        ' those files.
                        gobjPersonalDeFormatoUnico(i).Archivos = Nothing
                    End If
                Next
            End If


            gobVehiculosDeFormatoUnico = gobjFormatoUnico.Vehiculos
            If Not gobVehiculosDeFormatoUnico Is Nothing Then

                For i = 0 To gobVehiculosDeFormatoUnico.Length - 1
                    If Not gobVehiculosDeFormatoUnico(i) Is Nothing Then

                        gobVehiculosDeFormatoUnico(i).NidPadre = ""
                        gobVehiculosDeFormatoUnico(i).Archivos = Nothing
                    End If
                Next

            End If

            ' False keeps the "Nuevo" / "En Elaboración" header that Nuevo wrote.
            mostrarDatos(False)
        End If

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Deshacer()
        ' Reloads the form with the current state, document and parent, using SinAccion, which
        ' discards the unsaved edits on screen.
        Init(gEstadoDocumentoActual, gobjDocumento, gobjParent, mdlGenerales.enumAccionesDeDocumento.SinAccion)
    End Sub

    Private Sub Salir()
        ' The parent's query is rerun only when a parent exists and some action in this form set
        ' gblnHuboCambios.
        If (Not gobjParent Is Nothing And gblnHuboCambios) Then
            gobjParent.ejecutarConsulta()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns False only when the header already has a nid but the detail has none. For example,
    ''' nid "123" with detail Nid "" gives False, and Guardar then generates the detail. Every other
    ''' combination gives True.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean

        validaExistenciaDeDocumento = True
        If gobjDocumento.nid <> "" And gobjFormatoUnico.Nid = "" Then
            validaExistenciaDeDocumento = False
        End If

    End Function

End Class
