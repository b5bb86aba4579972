' Drives a customs labeling document form through creation, copying, saving, approval, rejection
' and printing, with fields and toolbar buttons switched by the document state and the user's
' roles. gEstadoDocumentoActual and gobjEJBDocumento hold the current document and its state, and
' every action reads or changes them. After a change, habilitaBotonesPorEstado refreshes the
' toolbar. Nuevo, Copiar, and successful Aprobar and Rechazar also re-run
' habilitarDeshabilitarCaptura so field editability follows the new state. Printing builds a
' Crystal Reports report from a dataset plus values of the loaded document and form, and the
' toolbar handlers at the end route each click to one of these actions.
Imports MdlGeneralesEX
Imports MdlGeneralesEX.Mod_valmelix
Imports MdlGeneralesEX.mdlGenerales


Partial Public Class documentoAduanaMultEtiquetados : Inherits DefaultForm
    Implements IPantallaDeDocumento

#Region "Funciones para Habilitar Rol y Deshabilitar"

    ''' <summary>
    ''' Sets which text fields can be edited for the current state and role, then the print button
    ''' and the fixed header fields. The four boxes are first made writable, so a state outside both
    ''' branch lists below (for example Rechazado or En_Negociacion) keeps them writable with
    ''' Enabled left as it was. Later blocks override earlier ones, so their order matters.
    ''' </summary>
    Protected Sub habilitarDeshabilitarCaptura() Implements IPantallaDeDocumento.habilitarDeshabilitarCaptura
        'Estado del control segun estado del documento
        'Segun el Estado del documento se Habilita o deshabilita la captura 
        '------------------------------------------------------------------------

        'Controles de Captura
        '--------------------------------
        txtComentariosSolicitante.ReadOnly = False
        txtReferenciaAduana.ReadOnly = False
        txtobservacionessupervisor.ReadOnly = False
        txtDescMerc.ReadOnly = False

        ' Editing needs both an early state and the document's role. A user in En_Elaboracion
        ' without that role falls through to the read-only branch below, which lists that state
        ' too.
        If (gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.En_Elaboracion) And _
            tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then

            ' Only the document's own company gets full editing. Enabling everything first and
            ' then locking the two fields by name leaves the customs reference and supervisor
            ' notes to the role checks.
            If gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa Then
                habilitaDeshabilitaControles(Me, True)
                MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtReferenciaAduana")
                habilitaDeshabilitaControlesPorNombre(Me, False, "txtobservacionessupervisor")
            Else
                'Habilita Deshabilita Todos los componentes 
                txtComentariosSolicitante.Enabled = True
                ' Users of another company see all four boxes enabled but read-only, so the text
                ' stays readable and selectable. The role checks below reopen single fields.
                txtComentariosSolicitante.ReadOnly = True
                txtReferenciaAduana.Enabled = True
                txtReferenciaAduana.ReadOnly = True
                txtobservacionessupervisor.Enabled = True
                txtobservacionessupervisor.ReadOnly = True
                txtDescMerc.Enabled = True
                txtDescMerc.ReadOnly = True

                'Comportamiento por Roles 
                If tieneElRolUsuario(11) Then 'Estatus de Asignación
                    txtobservacionessupervisor.Enabled = True
                    txtobservacionessupervisor.ReadOnly = False
                End If


                If tieneElRolUsuario(4) Then 'Analista hace notificaciones
                    txtReferenciaAduana.Enabled = True
                    txtReferenciaAduana.ReadOnly = False
                End If
            End If
        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Autorizado Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.En_Auditoria Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.En_Descarga Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.En_Elaboracion Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.Asignado Or _
            gEstadoDocumentoActual = enumEstadoDeDocumento.Cerrado Then

            ' Later states show the attachments in view mode and lock all four boxes as read-only.
            UcArchivos1.Enabled = True
            UcArchivos1.paraVisualizar()

            'Habilita Deshabilita Todos los componentes 
            txtComentariosSolicitante.Enabled = True
            txtComentariosSolicitante.ReadOnly = True
            txtReferenciaAduana.Enabled = True
            txtReferenciaAduana.ReadOnly = True
            txtobservacionessupervisor.Enabled = True
            txtobservacionessupervisor.ReadOnly = True
            txtDescMerc.Enabled = True
            txtDescMerc.ReadOnly = True

        ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.Cerrado And _
            tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then
            UcArchivos1.paraVisualizar()
        End If

        ' This runs after the branches so it can override them. With role 18 in En_Elaboracion,
        ' the customs reference becomes writable again, even after the same-company path locked it
        ' by name.
        If gEstadoDocumentoActual = enumEstadoDeDocumento.En_Elaboracion And _
                       pTipoRolDocumento = 18 And _
                       tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then

            txtReferenciaAduana.Enabled = True
            txtReferenciaAduana.ReadOnly = False

        End If

        habilitaImprimir()

        'Habilita Deshabilita Controles cuando no cumples con los otros Roles
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False
        txtPatente.Enabled = False
    End Sub

    ''' <summary>
    ''' The print button is touched only when the state is none of Asignado, Nuevo or
    ''' En_Negociacion, and either the role is Aduana_Administracion or the state is Autorizado.
    ''' Otherwise the button keeps whatever state it already had.
    ''' </summary>
    Public Sub habilitaImprimir()
        Try

            If Not gEstadoDocumentoActual = enumEstadoDeDocumento.Asignado Then
                If Not gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Then
                    If Not gEstadoDocumentoActual = enumEstadoDeDocumento.En_Negociacion Then

                        If pTipoRolDocumento = enumRoles.Aduana_Administracion Or _
                        gEstadoDocumentoActual = enumEstadoDeDocumento.Autorizado Then

                            ' Formatting as yyyy-MM-dd and parsing back drops the time of day, so
                            ' only calendar days are compared. An end date later today, at any
                            ' hour, still enables printing; from the next day on, printing is
                            ' disabled.
                            Dim date1 As Date = CDate(Format(Date.Now, "yyyy-MM-dd"))
                            Dim date2 As Date = CDate(Format(fechaFin.Value, "yyyy-MM-dd"))
                            If date1 <= date2 Then
                                BarraSuperior1.tlbarBtnImpresion.Enabled = True
                            Else
                                BarraSuperior1.tlbarBtnImpresion.Enabled = False
                            End If

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Any error here only shows a message, and the button keeps its previous state.
            MessageBox.Show("Problemas al habilitar el boton de imprimir")
        End Try

    End Sub

#End Region


    ''' <summary>
    ''' Builds a fresh, empty document object in memory. Nothing is sent to the service until
    ''' Guardar calls generacionDeDocumento.
    ''' </summary>
    Public Sub Nuevo()
        ' The current document is replaced only once the permission check passes.
        Dim resultadoDeCreacion As Boolean = True

        If validaPermisoDeCreacion(enumTipoDocumento.DocumentoAduanaMultiple) Then
            gobjEJBDocumento = New WSEDIV2ControlEJB.ClsDocumento

            gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
            ' The company must be set before habilitarDeshabilitarCaptura runs, since the company
            ' comparison there decides whether the new document is fully editable.
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.tipodocumento = enumTipoDocumento.DocumentoAduanaMultiple
            limpiarControles(Me)
            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"

            ' The navigation arrows are hidden while the document is new; Copiar hides them the
            ' same way.
            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False

            habilitarDeshabilitarCaptura()
            ' Setting MinDate to today keeps both pickers from choosing a past date.
            fechaInicio.MinDate = Date.Today
            fechaFin.MinDate = Date.Today
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            If Not PAR_ValidaUsuario.patente.Equals("") Then
                txtPatente.Text = PAR_ValidaUsuario.patente
            End If
            resultadoDeCreacion = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
            resultadoDeCreacion = False
        End If
        ' EnlazarControles runs in both outcomes, including when creation was refused and the
        ' previous document stays loaded.
        EnlazarControles()

    End Sub

    ''' <summary>
    ''' Runs five steps in order: data check, self-assignment check, update, digital signature and
    ''' flow change. Each runs only after the previous one succeeds, and the first failure shows its
    ''' own message and stops.
    ''' </summary>
    Public Sub Aprobar()
        Dim log As String = ""
        Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If validaAutoAsignacion(False) Then
                If actualizacionDeDocumento() Then
                    If firmarDocumentoDigitalmente() Then
                        If ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                            ' The state switches to Aprobado only here, after all five steps
                            ' succeed. Controls are disabled first, then
                            ' habilitarDeshabilitarCaptura reopens what the new state allows.
                            gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.Aprobado
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                            habilitaDeshabilitaControles(Me, False)
                            habilitarDeshabilitarCaptura()
                            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Problemas de Actualización")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & log)
        End If
        ' The cursor reset and button refresh run on every path, so a failed approval still leaves
        ' the toolbar matching the unchanged state.
        Cursor = Cursors.Default
        MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

    End Sub

    ''' <summary>
    ''' Creates the document on the service when it is Nuevo, or updates it when it is in
    ''' En_Elaboracion or En_Negociacion. A successful save in either case leaves it in
    ''' En_Elaboracion, so saving a negotiated document returns it to elaboration. Documents in any
    ''' other state are not written.
    ''' </summary>
    Private Sub Guardar()
        Dim log As String = ""
        Cursor = Cursors.WaitCursor
        If validaDatos() Then

            ' A failed creation keeps the state in Nuevo, so the data can be saved again.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo Then
                If generacionDeDocumento() Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.En_Elaboracion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    ' gblnHuboCambios is set only on a successful create or update.
                    gblnHuboCambios = True
                Else
                    gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
                    MsgBox("Problemas al Crear el Documento")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.En_Elaboracion Or
            gEstadoDocumentoActual = enumEstadoDeDocumento.En_Negociacion Then
                If actualizacionDeDocumento() Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.En_Elaboracion
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar")
                Else
                    MsgBox("Problemas al Actualizar el Documento")
                End If
            End If
            ' The document is reloaded from the service after any save attempt on an existing
            ' document, even when nothing was written.
            If gEstadoDocumentoActual <> enumEstadoDeDocumento.Nuevo Then
                obtenerDocumento(gobjEJBDocumento.nid)
            End If
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Else
            MsgBox("Debe llenar todos los campos " & log)
        End If
        Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Turns the loaded document into a new one in place. The same gobjEJBDocumento object and the
    ''' filled controls are kept; only the state, company, type, header labels and a few fields are
    ''' reset. The next Guardar therefore sees Nuevo and creates a new document from the copied
    ''' data.
    ''' </summary>
    Public Sub Copiar()

        Try
            EnlazarControles()
            Dim resultadoDeCreacion As Boolean = True

            ' The role is forced to EmpresaForwarder before the permission check, so that check
            ' and the role tests in habilitarDeshabilitarCaptura and habilitaBotonesPorEstado use
            ' it.
            pTipoRolDocumento = enumRoles.EmpresaForwarder
            If validaPermisoDeCreacion(enumTipoDocumento.DocumentoAduanaMultiple) Then

                gEstadoDocumentoActual = enumEstadoDeDocumento.Nuevo
                gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
                gobjEJBDocumento.tipodocumento = enumTipoDocumento.DocumentoAduanaMultiple
                txtEmisor.Text = PAR_ValidaUsuario.NUsuario
                txtEstado.Text = "Nuevo"
                txtCodigo.Text = "En Elaboración"

                BarraSuperior1.tlbarBtnIzq.Visible = False
                BarraSuperior1.tlbarBtnDer.Visible = False

                habilitarDeshabilitarCaptura()
                ' Only the start date is reset to today; the end date keeps the copied value.
                fechaInicio.Value = Date.Today
                fechaInicio.MinDate = Date.Today
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

                If Not PAR_ValidaUsuario.patente.Equals("") Then
                    txtPatente.Text = PAR_ValidaUsuario.patente
                End If


                ' The customs reference and supervisor notes are emptied so the copy starts
                ' without them.
                txtReferenciaAduana.Clear()
                txtobservacionessupervisor.Clear()

                resultadoDeCreacion = True
            Else
                MsgBox("El Documento no debe ser creado por miembros de API")
                resultadoDeCreacion = False
            End If


        Catch ex As Exception
            ' Any exception during the copy is shown with its message, and changes made before it
            ' stay in place.
            MessageBox.Show("COMUNICAR MENSAJE A ADMINISTRADOR:" & ex.Message, "Aviso", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End Try


    End Sub

    ''' <summary>
    ''' Builds the labeling report and shows it in a separate print form that then owns it.
    ''' </summary>
    Public Sub imprimirDocumento()
        Dim objforma As FormaDeImpresion = Nothing
        Dim mostrado As Boolean = False
        Dim objReporte As New CrEtiquetado
        Dim mensaje As String = ""
        Dim detenerImpresion As Boolean = False
        Dim PDF As Byte() = Nothing

        Cursor = Cursors.WaitCursor

        Try
            ' Printing is allowed for an Autorizado document, or in any state when the user's
            ' company id is "1".
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Autorizado Or
            PAR_DatosUsuario.nidempresa = "1" Then

                ' PAR_DIRECTORIOROOT is set to the application folder before generarCodigoBarras
                ' fills DS_Auxiliar, which is then bound as the report's data source.
                PAR_DIRECTORIOROOT = Application.StartupPath
                generarCodigoBarras(DS_Auxiliar)
                objReporte.SetDataSource(DS_Auxiliar)


                ' Document values come from the first entry of documentoAduanaMultiple and its
                ' first aduanaMultipleEtiquetado. An empty list throws, and the Catch below turns
                ' that into a message.
                objReporte.SetParameterValue("RecintoFiscalizado", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).nombre_de_agenciaaduanal)
                objReporte.SetParameterValue("FechaDeSolicitud", Me.dtpFechaDeCreacion.Value.ToString())
                objReporte.SetParameterValue("EmpresaSolicitante", gobjEJBDocumento.empresa_Solicitante.razon_Social)
                objReporte.SetParameterValue("Patente", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).patente)
                objReporte.SetParameterValue("Mercancia", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).descripcion_mercancia)
                objReporte.SetParameterValue("Cantidad", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).cantidad)
                objReporte.SetParameterValue("NumeroContenedor", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).contenedor)
                objReporte.SetParameterValue("SelloCandado", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).sello)
                objReporte.SetParameterValue("TipoEtiquetado", gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0).tipo_de_etiquetas)
                objReporte.SetParameterValue("RetencionPAMA", txtRetencion.Text)
                objReporte.SetParameterValue("Norma", txtNorma.Text) 'Norma
                objReporte.SetParameterValue("FechaProgramada", Me.fechaInicio.Value.ToString()) 'FechaProgramada
                objReporte.SetParameterValue("fechaFin", Me.fechaFin.Value)
                objReporte.SetParameterValue("uMedida", cmbUnidades.Text) 'umedida
                objReporte.SetParameterValue("ExpedienteFirma", firmaReportes()) 'firmadig
                objReporte.SetParameterValue("CampoNorma", txtNormaCampo.Text) 'CampoNorma
                objReporte.SetParameterValue("codigoDocumento", gobjEJBDocumento.codigo_de_documento)
                ' The id is wrapped in asterisks, so id 57 is passed as *57*.
                objReporte.SetParameterValue("idDocumento", "*" & gobjEJBDocumento.nid & "*")
                objReporte.SetParameterValue("comentario1", txtComentariosSolicitante.Text)
                objReporte.SetParameterValue("comentario2", txtReferenciaAduana.Text)
                objReporte.SetParameterValue("comentario3", txtobservacionessupervisor.Text)

                objforma = New FormaDeImpresion
                objforma.CrystalReportViewer1.ReportSource = objReporte

                objReporte.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperLetter
                objReporte.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait

                ' Once shown, the print form owns the report: closing the form closes and disposes
                ' it.
                AddHandler objforma.FormClosed, Sub(s As Object, ev As FormClosedEventArgs)
                                                    objReporte.Close()
                                                    objReporte.Dispose()
                                                End Sub
                objforma.Show()
                ' mostrado marks that hand-over, so the cleanup after the Try does not dispose a
                ' report still on screen.
                mostrado = True
            Else
                MsgBox("Verifique que el documento no se encuentra Aprobado aun por la Administración Portuaria")
            End If

        Catch ex As Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
        ' When the report was never shown, because printing was refused or failed, the form and
        ' report are released here.
        If Not mostrado Then
            If objforma IsNot Nothing Then objforma.Dispose()
            objReporte.Close()
            objReporte.Dispose()
        End If
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' accionRechazar is set to 1 before anything else. The form's data is saved first, and
    ''' RechazarDocumento is called only if that update succeeds.
    ''' </summary>
    Public Sub Rechazar()
        accionRechazar = 1
        If actualizacionDeDocumento() Then
            RechazarDocumento()

            ' The form is refreshed only when the rejection leaves the document in Rechazado. Other
            ' outcomes keep the previous fields and buttons.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.Rechazado Then
                habilitarDeshabilitarCaptura()
                MyBase.habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                txtEstado.Text = "Rechazado"
            End If
        Else
            MessageBox.Show("Error el documento no puede ser actualizado")
        End If

    End Sub

#Region "Botones de la barra superior y eventos"


    ''' <summary>
    ''' Toolbar events map one to one onto the actions above; the navigation arrows call
    ''' undocumentoadelante and undocumentoatraz.
    ''' </summary>
    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Aprobar()
    End Sub

    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click

    End Sub

    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()
    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click
        Copiar()
    End Sub

    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click
        undocumentoadelante()
    End Sub

    Private Sub BarraSuperior1_ApiDesHacer_Click() Handles BarraSuperior1.ApiDesHacer_Click

    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click
        Guardar()
    End Sub

    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        imprimirDocumento()
    End Sub

    Private Sub BarraSuperior1_ApiIzq_Click() Handles BarraSuperior1.ApiIzq_Click
        undocumentoatraz()
    End Sub

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Nuevo()
    End Sub

#End Region

End Class
