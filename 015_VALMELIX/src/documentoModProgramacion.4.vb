' Edits a programming-modification document for a vessel call. It copies the form's fields into
' the shared gobjModProgDocumento object and sends them to the update service, and it validates
' the input one field at a time. From that same object it builds two datasets: one for signing,
' which is written as XML under ORIGINAL, and one for printing, which also carries incidents
' fetched from a web service. Signing, rejecting and self-assignment are delegated to
' gobjDocumento, and gobjOperaciones is a shared array overwritten by the update and by both
' dataset builders. The signing and printing datasets read gobjModProgDocumento, not the controls,
' so they show whatever that object last received, such as from actualizacionDeDocumento.
Partial Public Class documentoModProgramacion
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Returns True only when the update service answers with a numeric string; any other answer is
    ''' treated as an error text, marks the current document state as an error and is shown together
    ''' with gobjDocumento.mensajes.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean

        Dim blnResultado As Boolean = False
        Dim lngRegistro As Integer

        Dim mensajeRegreso As String = ""

        Dim cuantosRegistros = 0

        lngRegistro = 0
        cuantosRegistros = 0


        ' The draft is stored as the text of the control's value, and both dates are stored as
        ' "dd/MM/yyyy HH:mm" strings, so seconds are dropped before sending.
        gobjModProgDocumento.calado = txtCalado.Value.ToString

        gobjModProgDocumento.comentarios = txtComentarios.Text

        gobjModProgDocumento.fechaeta = Format(dtpFechaEstimadaArribo.Value, "dd/MM/yyyy HH:mm")
        gobjModProgDocumento.fechaetf = Format(dtpFechaEstimadaPartida.Value, "dd/MM/yyyy HH:mm")

        ' The dock is only overwritten when an id is present; with an empty id the object keeps
        ' whatever dock it already held.
        If txtIdMuelle.Text Is Nothing = False And txtIdMuelle.Text.Length > 0 Then
            gobjModProgDocumento.nidmuelle = txtIdMuelle.Text
            gobjModProgDocumento.muelle = txtMuelle.Text
        End If

        gobjModProgDocumento.nidpilotos = Me.txtIdPiloto.Text
        gobjModProgDocumento.pilotos = Me.txtPilotos.Text

        gobjModProgDocumento.nidremolcador = Me.txtIdRemolcador.Text
        gobjModProgDocumento.remolcador = Me.txtRemolcadores.Text

        gobjModProgDocumento.nidviaje = Me.txtViaje.Text

        gobjModProgDocumento.tipo_operacion = cmbTipoDeOperacion.Value
        gobjModProgDocumento.nombretipo_operacion = cmbTipoDeOperacion.Text

        gobjModProgDocumento.nidbuque = Me.txtIdBuque.Text
        gobjModProgDocumento.buque = Me.txtBuque.Text


        ' Reset first so that an empty selection grid leaves Operaciones as Nothing, which both
        ' dataset builders treat as having no lines.
        gobjModProgDocumento.Operaciones = Nothing

        If gridTipoOperacionSeleccionada.Rows.Count > 0 Then

            ' The array is sized from the grid's row count: for example, 3 rows give an upper
            ' bound of 2 and indexes 0 to 2. ReDim drops the previous contents of gobjOperaciones.
            cuantosRegistros = gridTipoOperacionSeleccionada.Rows.Count - 1
            ReDim gobjOperaciones(0 To cuantosRegistros)

            For lngRegistro = 0 To gridTipoOperacionSeleccionada.Rows.Count - 1

                gobjOperaciones(lngRegistro) = New clModProgramacionOperacion

                ' Only the grid's NID and DESCRIPCION columns are carried into each operation; the
                ' programming id is left empty for every entry.
                gobjOperaciones(lngRegistro).nidmodprogramacion = ""
                gobjOperaciones(lngRegistro).nidbuqueoperacion = gridTipoOperacionSeleccionada.Rows(lngRegistro).Cells("NID").Value.ToString
                gobjOperaciones(lngRegistro).nombre_operacion = gridTipoOperacionSeleccionada.Rows(lngRegistro).Cells("DESCRIPCION").Value.ToString

            Next

            gobjModProgDocumento.Operaciones = gobjOperaciones

        End If

        mensajeRegreso = gobjDocumento.actualizarDocumento(gobjModProgDocumento, "U")

        If IsNumeric(mensajeRegreso) Then
            blnResultado = True
        Else
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
            MsgBox("Error al actualizar el documento " & mensajeRegreso & vbNewLine & gobjDocumento.mensajes)
        End If


        Return blnResultado

    End Function


    ''' <summary>
    ''' Checks the fields in a fixed order: operation type, vessel, trip, draft, dates, tugs,
    ''' pilots, comments, then at least one selected operation. It stops at the first failure, puts
    ''' that message in pstrCampos and flags that single control, so the user sees one problem at a
    ''' time; returns True only when all checks pass.
    ''' </summary>
    Private Function validaDatos(ByRef pstrCampos As String) As Boolean
        Dim resultado As Boolean = False

        ' Removes the icons from the previous run so that only the current first failure is shown.
        Call limpiarMensajeroDeError()

        ' An unselected or non-numeric combo value fails here before anything else is checked.
        If IsNumeric(cmbTipoDeOperacion.Value) Then

            If txtIdBuque.Text <> "" And txtBuque.Text <> "" Then

                If txtViaje.Text <> "" Then

                    ' A draft of zero counts as missing; any other value, including a negative
                    ' one, passes this check.
                    If txtCalado.Value <> 0 Then

                        If validaFechas() Then
                            If txtIdRemolcador.Text <> "" And txtRemolcadores.Text <> "" Then

                                If txtIdPiloto.Text <> "" And txtPilotos.Text <> "" Then

                                    If txtComentarios.Text <> "" Then

                                        If Me.gridTipoOperacionSeleccionada.Rows.Count > 0 Then

                                            resultado = True

                                        Else

                                            pstrCampos = "Asigne Operaciones al Buque"
                                            errorProviderModProg.SetError(Me.gridTipoOperacionSeleccionada, "Asigne Operaciones al Buque")

                                        End If

                                    Else

                                        pstrCampos = "Asigne Comentarios"
                                        errorProviderModProg.SetError(Me.txtComentarios, "Asigne Comentarios")


                                    End If

                                Else

                                    pstrCampos = "Verifique empresa Pilotos"
                                    errorProviderModProg.SetError(Me.txtPilotos, "Verifique empresa Pilotos")

                                End If


                            Else
                                pstrCampos = "Verifique empresa Remolcadores"
                                errorProviderModProg.SetError(Me.txtRemolcadores, "Verifique empresa Remolcadores")
                            End If
                        Else

                            ' The same message goes on both pickers because validaFechas reports
                            ' only pass or fail, not which of its two rules failed.
                            pstrCampos = "Fecha de Partida Menor a Fecha de Arribo (o capturó fecha atrasada"
                            errorProviderModProg.SetError(Me.dtpFechaEstimadaArribo, "Fecha de Partida Menor a Fecha de Arribo (o capturó fecha atrasada")
                            errorProviderModProg.SetError(Me.dtpFechaEstimadaPartida, "Fecha de Partida Menor a Fecha de Arribo (o capturó fecha atrasada")

                        End If

                    Else

                        pstrCampos = "Verifique Calado"
                        errorProviderModProg.SetError(Me.txtCalado, "Verifique Calado")


                    End If

                Else

                    pstrCampos = "Seleccione Viaje Lorvotix"
                    errorProviderModProg.SetError(Me.txtViaje, "Seleccione Viaje Lorvotix")

                End If

            Else

                pstrCampos = "Seleccione Buque Lorvotix"
                errorProviderModProg.SetError(Me.txtBuque, "Seleccione Buque Lorvotix")

            End If


        Else

            pstrCampos = "Seleccione Tipo de Operacion"
            errorProviderModProg.SetError(Me.cmbTipoDeOperacion, "Seleccione Tipo de Operacion")

        End If


        Return resultado


    End Function


    ''' <summary>
    ''' Resets every control that validaDatos can flag; a control added to validaDatos needs a
    ''' matching line here, or its icon stays after it is corrected.
    ''' </summary>
    Private Sub limpiarMensajeroDeError()


        Me.errorProviderModProg.SetError(Me.dtpFechaEstimadaPartida, "")
        Me.errorProviderModProg.SetError(Me.dtpFechaEstimadaArribo, "")
        Me.errorProviderModProg.SetError(Me.txtViaje, "")
        Me.errorProviderModProg.SetError(Me.txtBuque, "")
        Me.errorProviderModProg.SetError(Me.txtCalado, "")
        Me.errorProviderModProg.SetError(Me.cmbTipoDeOperacion, "")
        Me.errorProviderModProg.SetError(Me.txtPilotos, "")
        Me.errorProviderModProg.SetError(Me.txtRemolcadores, "")
        Me.errorProviderModProg.SetError(Me.txtComentarios, "")
        Me.errorProviderModProg.SetError(Me.gridTipoOperacionSeleccionada, "")

    End Sub


    ''' <summary>
    ''' Arrival must not be earlier than the current moment, and departure must not be earlier than
    ''' arrival; equal arrival and departure pass. For example, an arrival at 10:00 fails at 11:00
    ''' whatever the departure is, and an arrival set to the current minute can already fail because
    ''' Now includes seconds.
    ''' </summary>
    Private Function validaFechas() As Boolean

        Dim resultado As Boolean = True

        If Me.dtpFechaEstimadaArribo.Value < Now() Then
            resultado = False
        ElseIf Me.dtpFechaEstimadaPartida.Value < Me.dtpFechaEstimadaArribo.Value Then
            resultado = False
        End If

        Return resultado

    End Function


    ''' <summary>
    ''' Refreshes gobjDocumento through consultar, and returns False when that fails. With the
    ''' default False argument it passes only when the document is assigned to the current user;
    ''' with True it passes only when nobody is assigned, which is checked as an empty
    ''' nidautoasignado.
    ''' </summary>
    Private Function validaAutoAsignacion(Optional ByVal pstrEsAutoasignacion As Boolean = False) As Boolean

        Dim resultadoValidacion As Boolean = True

        If gobjDocumento.consultar Then

            If pstrEsAutoasignacion = False Then

                If gobjDocumento.nidautoasignado <> PAR_DatosUsuario.nidusuario.ToString Then
                    resultadoValidacion = False
                End If

            Else

                If gobjDocumento.nidautoasignado <> "" Then
                    resultadoValidacion = False
                End If

            End If

        Else

            resultadoValidacion = False

        End If

        Return resultadoValidacion

    End Function


    ''' <summary>
    ''' Returns the result of gobjDocumento.firmar unchanged.
    ''' </summary>
    Private Function firmarDocumento() As Boolean

        Dim blnResultadoFirma As Boolean = False

        Dim strMensajeDeError As String = ""

        blnResultadoFirma = gobjDocumento.firmar()

        Return blnResultadoFirma

    End Function


    ''' <summary>
    ''' Sends the reason to gobjDocumento.rechazar and returns its result unchanged.
    ''' </summary>
    Private Function rechazarDocumento(ByVal pstrMotivo As String) As Boolean
        Dim blnResultado As Boolean = False

        Dim strMensajeDeError As String = ""


        blnResultado = gobjDocumento.rechazar(pstrMotivo)

        Return blnResultado

    End Function


    ''' <summary>
    ''' Printing first rewrites ORIGINAL\&lt;codigo&gt;.xml from the current form data, then reads
    ''' the hash of FIRMADO\f&lt;codigo&gt;.zip, the signed file the signing window keeps. Both paths are under Application.StartupPath, so
    ''' the hash exists only on the machine that signed. The first dataset is discarded and only
    ''' serves to build and write that file.
    ''' </summary>
    Private Sub imprimirDocumento()

        Dim blnObtenerResumenDeArchivoFirmado As Boolean
        Dim dtsImpresion As DataSet
        Dim frmImpresion As DialogImpresion

        Dim crModProg As New CrModProgramacion
        ' Shows whether the report was handed to the viewer; the Finally closes and disposes the
        ' report only when it was not, so a displayed report stays usable by the open viewer.
        Dim blnMostrado As Boolean = False

        Dim strArchivoOriginal As String
        Dim strArchivoFirmado As String
        Dim strHash As String

        ' The signing window zips f<codigo>.xml into f<codigo>.zip and deletes the .xml, so the
        ' signed file is the zip. For example, codigo 1234 gives "1234.xml" and "f1234.zip".
        strArchivoOriginal = gobjDocumento.codigo & ".xml"
        strArchivoFirmado = "f" & gobjDocumento.codigo & ".zip"
        strHash = ""

        blnObtenerResumenDeArchivoFirmado = False

        Try
            dtsImpresion = crearDocumentoParaFirma(strArchivoOriginal)
            If dtsImpresion Is Nothing = False Then
                ' A missing signed file or a failed hash does not stop printing; the signature
                ' field carries a notice text instead.
                Try
                    strHash = getFileSHA256(Application.StartupPath & "\FIRMADO\" & strArchivoFirmado)
                Catch ex As Exception
                    strHash = "Archivo Original Firmado no fue emitido en este equipo de Computo no se puede obtener la firma."
                End Try

                ' This second dataset replaces the signing one and adds the incidents; a Nothing
                ' result means the builder already showed its error.
                dtsImpresion = crearDocumentoParaImpresion(strHash)
                If dtsImpresion Is Nothing = False Then

                    frmImpresion = New DialogImpresion
                    crModProg.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperLetter
                    crModProg.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
                    crModProg.SetDataSource(dtsImpresion)
                    frmImpresion.CrystalReportViewer1.ReportSource = crModProg
                    frmImpresion.Show()
                    blnMostrado = True

                End If
            End If

        Catch ex As Exception

            ' Reached by errors in report setup or in showing the viewer; both dataset builders
            ' catch their own errors and return Nothing instead.
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")

        Finally

            If Not blnMostrado Then
                crModProg.Close()
                crModProg.Dispose()
            End If

        End Try

    End Sub

    ''' <summary>
    ''' The loop runs exactly once, so the service is called a single time. An exception from the
    ''' call is passed on to the caller. An empty array is not Nothing: it gives no rows and no
    ''' message. When this returns, a dataset is returned, never Nothing.
    ''' </summary>
    Public Function consultarIncidencias() As DS_AuxDoctoModProg
        Dim dtsRegreso As DS_AuxDoctoModProg
        dtsRegreso = New DS_AuxDoctoModProg

        Dim aIncidencias() As VALMELIX.WSEDIV2Control.Incidencias = Nothing
        Dim intContador As Integer

        For intContador = 1 To 1
            Try
                aIncidencias = WS_WSEDIV2Control.IncidenciasConsulta(gobjDocumento.nidempresa, gobjDocumento.nidusuario, gobjDocumento.nid)
                If Not aIncidencias Is Nothing Then Exit For
            Catch ex As Exception
                aIncidencias = Nothing
                Throw
            End Try
        Next

        ' The dataset is new, so clearing only makes sure the incidents table starts empty.
        dtsRegreso.INCIDENCIAS.Clear()
        If Not aIncidencias Is Nothing Then
            For intContador = 0 To aIncidencias.Length - 1
                dtsRegreso.INCIDENCIAS.AddINCIDENCIASRow(aIncidencias(intContador).FEMISION, aIncidencias(intContador).NUSUARIO, aIncidencias(intContador).DESCINC, aIncidencias(intContador).EMISOR)
            Next
        Else
            ' When the service returns Nothing, only a message is shown: an empty dataset is still
            ' returned, so printing goes on without incidents.
            MsgBox("No existen incidencias para este documento")
        End If
        dtsRegreso.AcceptChanges()
        Return dtsRegreso
    End Function


    ''' <summary>
    ''' Builds the print dataset on top of the incidents dataset. It adds one header row made from
    ''' gobjDocumento and gobjModProgDocumento, with pstrFirma as the last column, then one line row
    ''' for each non-null operation, linked to that header. On any exception, including one raised
    ''' by the incidents service, it shows the message and returns Nothing.
    ''' </summary>
    Private Function crearDocumentoParaImpresion(ByVal pstrFirma As String) As DataSet

        Dim ds As New DS_AuxDoctoModProg
        Dim drClBas As DataRow()
        Dim intTotalElementos As Integer = 0
        Dim i As Integer = 0

        Try

            ' Replaces the dataset created in the declaration, so the incidents rows fetched from
            ' the service are part of what is printed.
            ds = Me.consultarIncidencias()

            ' The header table is emptied so that the row added next is its only row.
            ds.MODPROG_IMPRESION.Clear()
            ds.MODPROG_IMPRESION.AcceptChanges()

            ds.MODPROG_IMPRESION.Clear()
            ds.MODPROG_IMPRESION.AcceptChanges()

            ds.MODPROG_IMPRESION.AddMODPROG_IMPRESIONRow(gobjDocumento.codigo, _
                                                      gobjDocumento.fechacreacion, _
                                                       gobjDocumento.nombre_usuario, _
                                                       gobjModProgDocumento.nombretipo_operacion, _
                                                       gobjModProgDocumento.nidviaje, _
                                                       gobjModProgDocumento.nidbuque, _
                                                       gobjModProgDocumento.buque, _
                                                       gobjModProgDocumento.calado, _
                                                       gobjModProgDocumento.fechaeta, _
                                                       gobjModProgDocumento.fechaetf, _
                                                       gobjModProgDocumento.muelle, _
                                                       gobjModProgDocumento.remolcador, _
                                                       gobjModProgDocumento.pilotos, _
                                                       Me.gobjModProgDocumento.comentarios, _
                                                       pstrFirma)
            ds.MODPROG_IMPRESION.AcceptChanges()


            ' Select with no filter returns every row; because the table was emptied, drClBas(0)
            ' is the header just added, and it is used as the parent of every line row.
            drClBas = ds.MODPROG_IMPRESION.Select

            'LINEAS
            If Not gobjModProgDocumento.Operaciones Is Nothing Then

                If gobjModProgDocumento.Operaciones.Length > 0 Then

                    ' Overwrites the shared gobjOperaciones with the document's operations.
                    gobjOperaciones = gobjModProgDocumento.Operaciones

                    intTotalElementos = gobjModProgDocumento.Operaciones.Length - 1

                    For i = 0 To intTotalElementos

                        ' Null entries in the array are skipped, so they produce no line rows.
                        If Not gobjOperaciones(i) Is Nothing Then

                            ds.MODPROG_OP_BUQUE_IMPRESION.AddMODPROG_OP_BUQUE_IMPRESIONRow(drClBas(0), gobjOperaciones(i).nidbuqueoperacion, gobjOperaciones(i).nombre_operacion)
                            ds.MODPROG_OP_BUQUE_IMPRESION.AcceptChanges()

                        End If

                    Next

                End If

            End If

            ds.AcceptChanges()
            Return ds

        Catch ex As Exception

            MsgBox(ex.Message)
            Return Nothing

        End Try


    End Function


    ''' <summary>
    ''' Asks the parent to rerun its query only when a parent exists and gblnHuboCambios is set,
    ''' then closes the form.
    ''' </summary>
    Private Sub Salir()

        If gobjParent Is Nothing = False And gblnHuboCambios = True Then
            gobjParent.ejecutarConsulta()
        End If

        Me.Close()

    End Sub


    ''' <summary>
    ''' Builds the dataset to be signed. It holds the same header data as the print dataset, but
    ''' with the ids of the operation type, tugs and pilots and without a signature, plus one line
    ''' per non-null operation. It writes this dataset as XML under
    ''' Application.StartupPath\ORIGINAL. Any error, including a failed write, is shown and gives
    ''' Nothing.
    ''' </summary>
    Private Function crearDocumentoParaFirma(ByVal pArchivoOriginal) As DataSet

        Dim ds As New DS_doctoModProg
        Dim drClBas As DataRow()
        Dim intTotalElementos As Integer = 0
        Dim i As Integer = 0

        Try

            ' Both tables are emptied so that the header added next is the only row, and
            ' drClBas(0) below is that header.
            ds.MODPROG.Clear()
            ds.MODPROG.AcceptChanges()

            ds.MODPROG_OP_BUQUE.Clear()
            ds.MODPROG_OP_BUQUE.AcceptChanges()

            ds.MODPROG.AddMODPROGRow(gobjDocumento.codigo, _
                                                      gobjDocumento.fechacreacion, _
                                                       gobjDocumento.nombre_usuario, _
                                                       gobjModProgDocumento.tipo_operacion, _
                                                       gobjModProgDocumento.nombretipo_operacion, _
                                                       gobjModProgDocumento.nidviaje, _
                                                       gobjModProgDocumento.nidbuque, _
                                                       gobjModProgDocumento.buque, _
                                                       gobjModProgDocumento.calado, _
                                                       gobjModProgDocumento.fechaeta, _
                                                       gobjModProgDocumento.fechaetf, _
                                                       gobjModProgDocumento.muelle, _
                                                       gobjModProgDocumento.nidremolcador, _
                                                       gobjModProgDocumento.remolcador, _
                                                       gobjModProgDocumento.nidpilotos, _
                                                       gobjModProgDocumento.pilotos, _
                                                       Me.gobjModProgDocumento.comentarios)

            ds.MODPROG.AcceptChanges()


            drClBas = ds.MODPROG.Select

            'LINEAS
            If Not gobjModProgDocumento.Operaciones Is Nothing Then

                If gobjModProgDocumento.Operaciones.Length > 0 Then

                    gobjOperaciones = gobjModProgDocumento.Operaciones

                    intTotalElementos = gobjModProgDocumento.Operaciones.Length - 1

                    For i = 0 To intTotalElementos

                        If Not gobjOperaciones(i) Is Nothing Then

                            ds.MODPROG_OP_BUQUE.AddMODPROG_OP_BUQUERow(drClBas(0), gobjOperaciones(i).nidbuqueoperacion, gobjOperaciones(i).nombre_operacion)
                            ds.MODPROG_OP_BUQUE.AcceptChanges()

                        End If

                    Next

                End If

            End If

            ds.AcceptChanges()
            'guarda el archivo original en ORIGINAL
            ds.WriteXml(Application.StartupPath & "\" & "ORIGINAL" & "\" & pArchivoOriginal)


            Return ds

        Catch ex As Exception

            MsgBox(ex.Message)
            Return Nothing

        End Try


    End Function

    ''' <summary>
    ''' Builds and saves the original XML first, and opens the signing process only when that
    ''' succeeded. For codigo 1234 it passes "1234.xml" and "f1234.xml". Returns False when the
    ''' dataset could not be built.
    ''' </summary>
    Private Function firmarDocumentoDigitalmente()

        Dim blnResultado As Boolean = False
        Dim ds As New DS_doctoModProg
        Dim strArchivoOriginal As String
        Dim strArchivoFirmado As String

        strArchivoOriginal = gobjDocumento.codigo & ".xml"
        strArchivoFirmado = "f" & gobjDocumento.codigo & ".xml"

        ds = Me.crearDocumentoParaFirma(strArchivoOriginal)
        If Not ds Is Nothing Then

            blnResultado = mostrarProcesoDeFirma(ds, strArchivoOriginal, strArchivoFirmado, Me, gobjDocumento.nid, Nothing, gobjDocumento.tipodocumento, True)

        End If

        Return blnResultado

    End Function

    ''' <summary>
    ''' Calls autoasignar only when nobody is assigned yet; otherwise it returns False without
    ''' calling the document object.
    ''' </summary>
    Private Function autoasignarDocumento() As Boolean

        Dim blnResultadoAutoasignacion As Boolean = False

        If gobjDocumento.nidautoasignado = "" Then

            blnResultadoAutoasignacion = gobjDocumento.autoasignar()

        End If

        Return blnResultadoAutoasignacion

    End Function

    ''' <summary>
    ''' Removes the active row from the selected-operations grid; nothing happens when the grid is
    ''' empty or no row is active.
    ''' </summary>
    Private Sub btnOperIzquierda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOperIzquierda.Click
        If Me.gridTipoOperacionSeleccionada.Rows.Count > 0 Then
            If Not Me.gridTipoOperacionSeleccionada.ActiveRow Is Nothing Then
                Me.gridTipoOperacionSeleccionada.ActiveRow.Delete(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the active row of the available-operations grid to BUQUEOPERACION_SELECT, copying its
    ''' NID, description, CBAJA and maneuver flag. If no row is active, the Nothing ActiveRow
    ''' throws, and the message is shown by the Catch.
    ''' </summary>
    Private Sub btnOperDerecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOperDerecha.Click
        Dim lngRegistro As Integer
        Dim strValorNID As String = ""
        Dim strValorDESCRIPCION As String = ""
        Dim strValorCBAJA As String = ""
        Dim strValorRequiereManiobrista As String = ""
        Dim blnExisteRegistro As Boolean = False

        Try

            strValorNID = Me.gridTipoOperacion.ActiveRow.Cells("NID").Value.ToString
            strValorDESCRIPCION = Me.gridTipoOperacion.ActiveRow.Cells("DESCRIPCION").Value.ToString
            strValorCBAJA = Me.gridTipoOperacion.ActiveRow.Cells("CBAJA").Value.ToString
            strValorRequiereManiobrista = Me.gridTipoOperacion.ActiveRow.Cells("REQUIERE_MANIOBRISTA").Value.ToString

            ' Duplicate check: if the NID is already in the selected grid, nothing is added. For
            ' example, adding NID "7" a second time leaves the table unchanged.
            For lngRegistro = 0 To gridTipoOperacionSeleccionada.Rows.Count - 1

                If strValorNID = gridTipoOperacionSeleccionada.Rows(lngRegistro).Cells("NID").Value Then

                    blnExisteRegistro = True

                    Exit For

                End If

            Next

            If blnExisteRegistro = False Then

                Me.DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.AddBUQUEOPERACION_SELECTRow(strValorNID, strValorDESCRIPCION, strValorCBAJA, strValorRequiereManiobrista)
                Me.DS_AuxDoctoModProg.AcceptChanges()

            End If

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Selecting all the text on focus lets typing replace the current value; the other GotFocus
    ''' handlers below do the same.
    ''' </summary>
    Private Sub txtBuque_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBuque.GotFocus
        Me.txtBuque.SelectAll()
    End Sub

    ''' <summary>
    ''' Clearing the name also clears its id, so validaDatos' id-and-name check fails instead of
    ''' keeping a stale id; the dock, pilot and tug handlers below do the same.
    ''' </summary>
    Private Sub txtBuque_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBuque.LostFocus
        If txtBuque.Text = "" Then
            txtIdBuque.Text = ""
        End If
    End Sub

    Private Sub txtViaje_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtViaje.GotFocus
        Me.txtViaje.SelectAll()
    End Sub

    Private Sub txtCalado_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCalado.GotFocus
        Me.txtCalado.SelectAll()
    End Sub

    Private Sub txtMuelle_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMuelle.GotFocus
        Me.txtMuelle.SelectAll()
    End Sub

    Private Sub txtMuelle_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMuelle.LostFocus
        If txtMuelle.Text = "" Then
            txtIdMuelle.Text = ""
        End If
    End Sub

    Private Sub txtRemolcadores_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRemolcadores.GotFocus
        Me.txtRemolcadores.SelectAll()
    End Sub

    Private Sub txtRemolcadores_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRemolcadores.LostFocus
        If txtRemolcadores.Text = "" Then
            txtIdRemolcador.Text = ""
        End If
    End Sub

    Private Sub txtPilotos_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPilotos.GotFocus
        Me.txtPilotos.SelectAll()
    End Sub

    Private Sub txtPilotos_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPilotos.LostFocus
        If txtPilotos.Text = "" Then
            txtIdPiloto.Text = ""
        End If
    End Sub

    Private Sub txtComentarios_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtComentarios.GotFocus
        Me.txtComentarios.SelectAll()
    End Sub

    ''' <summary>
    ''' Moves one position back in the parent's document list and reloads the form with Init and no
    ''' action. At position 0 it stays at 0 and disables the left button. That button is disabled
    ''' only on a press made while already at 0, so stepping from 1 to 0 leaves it enabled.
    ''' </summary>
    Private Sub unDocumentoAtras()
        Dim lobjDocumento As clDocumento = Nothing
        Dim intTotal As Integer = 0

        intTotal = 0
        If gobjParent.glstDocumentos Is Nothing = False Then
            intTotal = gobjParent.glstDocumentos.Length() - 1
            If gintPosicion <= 0 Then
                Me.tlbarBtnIzq.Enabled = False
                gintPosicion = 0
            Else
                gintPosicion = gintPosicion - 1
            End If

            lobjDocumento = gobjParent.glstDocumentos(gintPosicion)
            Init(lobjDocumento.nidestado_proceso, lobjDocumento, gobjParent, enumAccionesDeDocumento.SinAccion)
        End If

    End Sub

    ''' <summary>
    ''' The first forward press after the initial list enables the left button. The position moves
    ''' up by one, capped at the last index: with 5 documents the cap is 4, and a press at 4 stays
    ''' at 4 and disables the right button. Init then reloads that document, and nothing happens
    ''' when the parent has no list.
    ''' </summary>
    Private Sub unDocumentoAdelante()

        Dim lobjDocumento As clDocumento = Nothing
        Dim intTotal As Integer = 0


        intTotal = 0
        If gblnesListaInicial = True Then
            gblnesListaInicial = False
            Me.tlbarBtnIzq.Enabled = True
        End If

        If gobjParent.glstDocumentos Is Nothing = False Then
            intTotal = gobjParent.glstDocumentos.Length() - 1

            If gintPosicion >= intTotal Then
                Me.tlbarBtnDer.Enabled = False
                gintPosicion = intTotal
            Else
                gintPosicion = gintPosicion + 1
            End If

            lobjDocumento = gobjParent.glstDocumentos(gintPosicion)
            Init(lobjDocumento.nidestado_proceso, lobjDocumento, gobjParent, enumAccionesDeDocumento.SinAccion)

        End If
    End Sub



End Class
