' Creates, updates and rejects a payment-intention document from the form's fields, working
' through the shared objects gobjDocumento, gobjIntensionDePago and gEstadoDocumentoActual.
' Guardar validates the inputs and then branches on the current state. A new document gets its
' header filled and then its detail built. A pending or updating document needs the current user
' to hold the assignment; it then gets either its missing detail created or its existing detail
' updated. Both detail paths copy form fields and grid rows into the shared objects, attach the
' optional file and submit. They treat a numeric result as success and reload the document.
' Rechazar checks the state and the assignment before asking for a reason and rejecting.
Partial Public Class pagoIntension
    Inherits System.Windows.Forms.Form

    Private intAuxiliar As Integer

    ''' <summary>
    ''' Runs the save flow and shows its outcome in message boxes. Each branch that reaches the end
    ''' leaves gEstadoDocumentoActual set, and the capture controls and buttons are then re-enabled
    ''' to match that state.
    ''' </summary>
    Private Sub Guardar()
        Dim strDatos As String = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            ' A new document goes through header plus detail creation. Success moves it to pending
            ' approval and saves the client locally. Failure marks it as an error.
            If gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
                If generacionDeDocumento() Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                    guardarClienteLocal()
                Else
                    gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                    MsgBox("Error en creación de documento, verifique su conexción de Internet")
                End If
            ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Or _
                gEstadoDocumentoActual = enumEstadoDeDocumento.EnEstadoDeActualizacion Then
                ' Edits are allowed only when the document is assigned to the current user;
                ' validaAutoAsignacion is called in its default mode.
                If validaAutoAsignacion() Then
                    ' False means the header exists but no payment-intention detail has been saved
                    ' yet, so the detail is created instead of updated.
                    If validaExistenciaDeDocumento() = False Then
                        If generacionDeDocumentoDetalle() = False Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                            MsgBox(gobjDocumento.mensajes)
                        Else
                            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            MsgBox("Documento actualizado, No olvide Firmar")
                        End If
                    Else
                        ' A failed update leaves the state and the change flag untouched here;
                        ' actualizacionDeDocumento itself sets the error state.
                        If actualizacionDeDocumento() Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion
                            gblnHuboCambios = True
                            MsgBox("Documento actualizado, No olvide Firmar")
                        End If

                    End If
                Else
                    MsgBox("El documento esta siendo operado por otro usuario")
                End If
            End If
            ' These calls run after every branch above, including failures, so the controls always
            ' reflect the state just set.
            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            habilitaBotones(gEstadoDocumentoActual)
        Else
            MsgBox("Debe llenar todos los campos" & strDatos)
        End If
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Returns False only when the header has an id and the detail has none. For example, header
    ''' nid "15" with detail nid "" gives False, while "15" with "7" gives True. An empty header id
    ''' also gives True.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        Dim bRes As Boolean = True
        If gobjDocumento.nid <> "" And gobjIntensionDePago.nid = "" Then
            bRes = False
        End If
        Return bRes
    End Function
    ''' <summary>
    ''' Fills the header with the fixed type, company, user, creation date, text and destination
    ''' company "1", then asks for a document code. The result is whatever the detail step returns.
    ''' </summary>
    Private Function generacionDeDocumento() As Boolean
        Dim bRes As Boolean = False
        Dim strMsgResul As String = ""
        Dim strCodigo As String = ""
        gobjDocumento.tipodocumento = enumTipoDocumento.IntensionDePago
        gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
        gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
        gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
        gobjDocumento.descripcion = "Intension de Pago"
        gobjDocumento.asunto = "Intension de Pago"
        gobjDocumento.nidempresadestino = "1"
        strCodigo = gobjDocumento.obtenerCodigoDeDocumento()
        ' The detail step needs gobjDocumento.nid to be non-empty; otherwise it sets the error
        ' state and returns False.
        bRes = generacionDeDocumentoDetalle()

        Return bRes
    End Function
    ''' <summary>
    ''' Builds the payment-intention detail from the form and submits it with generarDocumento.
    ''' Returns True only when the returned value is numeric. It also updates the estado and codigo
    ''' text boxes, auto-assigns the document and stores any attached file.
    ''' </summary>
    Private Function generacionDeDocumentoDetalle() As Boolean
        Dim bRes As Boolean = False
        Dim strRes As String = ""
        Dim i As Integer
        Dim intTopeItems As Integer = 0

        ''''''''''''''''''''''''''''''''''''''''''
        '''         Captura de Encabezado
        ''''''''''''''''''''''''''''''''''''''''''
        If gobjDocumento.nid <> "" Then
            ' The detail id is cleared so the record is submitted as new and linked to the current
            ' header id.
            With gobjIntensionDePago
                .nid = ""
                .niddocumento = gobjDocumento.nid
                .tiposervicio = gTipoServicio
                ' CInt raises if the combo value cannot be converted.
                .formapago = CInt(cmbFormaDePago.Value)
                .naviera = "" & txtIdNaviera.Text
                .ag_aduanal = "" & gcolInfo(1)
                .recinto = CInt(cmbRecintoFiscal.Value)
                ' Prefixing "0" keeps the value non-empty: a blank box gives "0" and "123" gives
                ' "0123".
                .cliente = "0" & txtCliente.Text
                .rfc_cliente = "" & txtRfcCliente.Text
                .nombre_cliente = "" & txtNombreCliente.Text
                ' The expiry date is sent as text in day/month/year hour:minute form, e.g. 5 March
                ' 2024 at 14:30 becomes "05/03/2024 14:30".
                .fecha_vigencia = Format(dtpFechaVigencia.Value, "dd/MM/yyyy HH:mm")
                .ref_bancaria = "" & cmbReferenciaBancaria.Value
                .neto = txtNeto.Value.ToString
                .descuento = txtDescuento.Value.ToString
                .interes = txtInteres.Value.ToString
                .subtotal = txtSubtotal.Value.ToString
                .iva = txtIva.Value.ToString
                .total = txtTotal.Value.ToString
                .comentarios = "" & txtComentarios.Text
                .estado = "0"
            End With
            ' Cleared first so an empty grid sends no items instead of leftovers from an earlier
            ' save.
            gobjIntensionDePago.IncidenciaPagoMercancias = Nothing
            If gridMercancia.Rows.Count > 0 Then
                intTopeItems = gridMercancia.Rows.Count - 1
                ' The array is sized to the last row index, so three grid rows give slots 0 to 2.
                ReDim gobjIntensionDePagoMercancia(intTopeItems)
                For i = 0 To gridMercancia.Rows.Count - 1
                    gobjIntensionDePagoMercancia(i) = New clIntensionPagoMercancia
                    ' Every named cell must hold a value, because ToString on a Nothing value
                    ' raises an exception.
                    gobjIntensionDePagoMercancia(i).buque = "" & gridMercancia.Rows(i).Cells("buque").Value.ToString
                    gobjIntensionDePagoMercancia(i).desc_buque = "" & gridMercancia.Rows(i).Cells("nombre_buque").Value.ToString
                    gobjIntensionDePagoMercancia(i).cantidad = "" & gridMercancia.Rows(i).Cells("cantidad").Value.ToString
                    gobjIntensionDePagoMercancia(i).id_mcia = "" & gridMercancia.Rows(i).Cells("id_mcia").Value.ToString
                    gobjIntensionDePagoMercancia(i).nidincidenciapago = ""
                    gobjIntensionDePagoMercancia(i).nidptdamercancia = ""
                    gobjIntensionDePagoMercancia(i).peso = "" & gridMercancia.Rows(i).Cells("peso").Value.ToString
                    gobjIntensionDePagoMercancia(i).ptda_mcia = "" & gridMercancia.Rows(i).Cells("ptda_mcia").Value.ToString
                    gobjIntensionDePagoMercancia(i).puerto = "" & gridMercancia.Rows(i).Cells("puerto").Value.ToString
                    gobjIntensionDePagoMercancia(i).tipo_maniobra = "" & gridMercancia.Rows(i).Cells("tipo_maniobra").Value.ToString
                    gobjIntensionDePagoMercancia(i).vid = "" & gridMercancia.Rows(i).Cells("vid").Value.ToString
                    ' Thousands separators and spaces are removed and "0" is prefixed, so
                    ' "1,234.50" becomes "01234.50" and a blank cell becomes "0".
                    gobjIntensionDePagoMercancia(i).interes = "0" & Trim(gridMercancia.Rows(i).Cells("Interes_3").Value.ToString.Replace(",", ""))
                    gobjIntensionDePagoMercancia(i).descuento = "0" & Trim(gridMercancia.Rows(i).Cells("descuento_2").Value.ToString.Replace(",", ""))
                    gobjIntensionDePagoMercancia(i).neto = "0" & Trim(gridMercancia.Rows(i).Cells("neto").Value.ToString.Replace(",", ""))
                    gobjIntensionDePagoMercancia(i).subtotal = "0" & Trim(gridMercancia.Rows(i).Cells("subtotal").Value.ToString.Replace(",", ""))
                    gobjIntensionDePagoMercancia(i).iva = "0" & Trim(gridMercancia.Rows(i).Cells("iva").Value.ToString.Replace(",", ""))
                    gobjIntensionDePagoMercancia(i).total = "0" & Trim(gridMercancia.Rows(i).Cells("total").Value.ToString.Replace(",", ""))
                    gobjIntensionDePagoMercancia(i).estado = "0"
                    gobjIntensionDePagoMercancia(i).factura = ""
                Next
                gobjIntensionDePago.IncidenciaPagoMercancias = gobjIntensionDePagoMercancia
            End If

            If txtArchivo.Text <> "" Then
                i = 0
                ' Only one attachment is sent; its file name comes from the text box Tag.
                ReDim gobjAnexos(i)
                gobjAnexos(i) = New clDocumentoAnexo
                gobjAnexos(i).nidarchivo = ""
                gobjAnexos(i).nombrearchivo = txtArchivo.Tag
                gobjAnexos(i).descripcion = "Documento de Transferencia"
                gobjIntensionDePago.Anexos = gobjAnexos
            End If

            With gobjIntensionDePago
                .nid = ""
                .niddocumento = gobjDocumento.nid
            End With

            ' A numeric result is taken as the new detail id; any other text counts as failure.
            strRes = gobjDocumento.generarDocumento(gobjIntensionDePago)
            If IsNumeric(strRes) Then
                txtEstado.Text = gobjDocumento.nombre_estadodoc
                txtCodigo.Text = gobjDocumento.codigo
                gobjIntensionDePago.nid = strRes

                ' Assigning the new document to the user lets later saves pass
                ' validaAutoAsignacion.
                autoasignarDocumento()

                If txtArchivo.Text <> "" Then
                    ' The file is stored only after the document exists, and the document is then
                    ' reloaded so the attachment list reflects what was saved.
                    gobjDocumento.almacenarArchivo(txtArchivo.Text, PAR_ControlMensajes.ArchivosLeerRutaLocal, "")

                    gobjIntensionDePago = gobjDocumento.obtenerDocumento
                    gobjAnexos = gobjIntensionDePago.Anexos
                End If

                bRes = True
            Else
                gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
            End If
        Else
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
        End If
        Return bRes
    End Function
    ''' <summary>
    ''' Rewrites the existing detail from the form and submits it with the "U" action. Unlike
    ''' creation, the service type and customs agent come from controls, and each row's estado is
    ''' read from the grid.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean
        Dim bRes As Boolean = False
        Dim strRes As String = ""
        Dim i As Integer
        Dim intTopeItems As Integer = 0

        i = 0
        intTopeItems = 0

        ''''''''''''''''''''''''''''''''''''''''''
        '''         Captura de Encabezado
        ''''''''''''''''''''''''''''''''''''''''''

        With gobjIntensionDePago
            .tiposervicio = CInt(cmbTipoDeServicio.Value)
            .formapago = CInt(cmbFormaDePago.Value)
            .naviera = txtIdNaviera.Text
            .ag_aduanal = "" & txtIdAgenteAduanal.Text
            .recinto = CInt(cmbRecintoFiscal.Value)
            .fecha_vigencia = Format(dtpFechaVigencia.Value, "dd/MM/yyyy HH:mm")
            .ref_bancaria = cmbReferenciaBancaria.Value
            .neto = txtNeto.Value.ToString
            .descuento = txtDescuento.Value.ToString
            .interes = txtInteres.Value.ToString
            .subtotal = txtSubtotal.Value.ToString
            .iva = txtIva.Value.ToString
            .total = txtTotal.Value.ToString
            .comentarios = txtComentarios.Text
        End With

        ' Cleared so an empty grid sends no items rather than the previous list.
        gobjIntensionDePago.IncidenciaPagoMercancias = Nothing
        If gridMercancia.Rows.Count > 0 Then
            intTopeItems = gridMercancia.Rows.Count - 1
            ReDim gobjIntensionDePagoMercancia(intTopeItems)
            For i = 0 To gridMercancia.Rows.Count - 1
                gobjIntensionDePagoMercancia(i) = New clIntensionPagoMercancia
                gobjIntensionDePagoMercancia(i).buque = gridMercancia.Rows(i).Cells("buque").Value.ToString
                gobjIntensionDePagoMercancia(i).cantidad = gridMercancia.Rows(i).Cells("cantidad").Value.ToString
                ' Per-row amounts are not copied here; only identity, quantity, weight and the row
                ' state are sent.
                gobjIntensionDePagoMercancia(i).estado = gridMercancia.Rows(i).Cells("estado").Value.ToString
                gobjIntensionDePagoMercancia(i).id_mcia = gridMercancia.Rows(i).Cells("id_mcia").Value.ToString
                gobjIntensionDePagoMercancia(i).nidincidenciapago = ""
                gobjIntensionDePagoMercancia(i).nidptdamercancia = ""
                gobjIntensionDePagoMercancia(i).peso = gridMercancia.Rows(i).Cells("peso").Value.ToString
                gobjIntensionDePagoMercancia(i).ptda_mcia = gridMercancia.Rows(i).Cells("ptda_mcia").Value.ToString
                gobjIntensionDePagoMercancia(i).puerto = gridMercancia.Rows(i).Cells("puerto").Value.ToString
                gobjIntensionDePagoMercancia(i).tipo_maniobra = gridMercancia.Rows(i).Cells("tipo_maniobra").Value.ToString
                gobjIntensionDePagoMercancia(i).vid = gridMercancia.Rows(i).Cells("vid").Value.ToString
            Next
            gobjIntensionDePago.IncidenciaPagoMercancias = gobjIntensionDePagoMercancia
        End If

        ' Here the Tag carries the stored file id and the Text carries the file name, the reverse
        ' of the creation path.
        If txtArchivo.Text <> "" Then
            intTopeItems = 0
            ReDim gobjAnexos(intTopeItems)
            gobjAnexos(intTopeItems) = New clDocumentoAnexo
            gobjAnexos(intTopeItems).nidarchivo = txtArchivo.Tag
            gobjAnexos(intTopeItems).nombrearchivo = txtArchivo.Text
            gobjAnexos(intTopeItems).descripcion = "ShipParticular"
            gobjIntensionDePago.Anexos = gobjAnexos
        End If

        With gobjIntensionDePago
            .niddocumento = gobjDocumento.nid
        End With
        strRes = gobjDocumento.actualizarDocumento(gobjIntensionDePago, "U")
        If IsNumeric(strRes) Then
            ' After a successful update the shared objects are replaced with the reloaded
            ' document, attachments and goods rows.
            gobjIntensionDePago = gobjDocumento.obtenerDocumento
            gobjAnexos = gobjIntensionDePago.Anexos
            gobjIntensionDePagoMercancia = gobjIntensionDePago.IncidenciaPagoMercancias
            If txtArchivo.Text <> "" Then
                If gobjAnexos IsNot Nothing Then
                    ' The Tag takes the stored attachment id. If that id is not numeric, the file
                    ' has not been stored yet, so it is uploaded now.
                    txtArchivo.Tag = gobjAnexos(0).nidarchivo
                End If
                If Not IsNumeric(txtArchivo.Tag) Then
                    gobjDocumento.almacenarArchivo(txtArchivo.Text, PAR_ControlMensajes.ArchivosLeerRutaLocal, "")
                End If
            End If
            bRes = True
        Else
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
        End If
        Return bRes
    End Function
    ''' <summary>
    ''' Clears earlier error marks, then checks in order: dates, shipping line, client, payment
    ''' type, bank reference with attachment, and comments. Only the first failing check is flagged,
    ''' and True is returned only when all pass.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim bRes As Boolean = False
        limpiarMensajeroDeError()
        If validaFechas() Then
            If txtIdNaviera.Text <> "" Then
                If validarCliente() = True Then
                    If IsNumeric(cmbFormaDePago.Value) Then
                        ' Payment type 3 needs both a bank reference and an attached file; either
                        ' being blank fails validation.
                        If cmbFormaDePago.Value = 3 And (cmbReferenciaBancaria.Text = "" Or txtArchivo.Text = "") Then
                            errorProviderPI.SetError(cmbReferenciaBancaria, "Debe confirmar su Referencia Bancaria y anexar su ficha")
                            errorProviderPI.SetError(txtArchivo, "Anexar documento")
                        Else
                            If txtComentarios.Text <> "" Then
                                bRes = True
                            Else
                                errorProviderPI.SetError(txtComentarios, "Especifique Comentarios")
                            End If
                        End If
                    Else
                        errorProviderPI.SetError(cmbFormaDePago, "Seleccione un Tipo de Pago")
                    End If
                Else
                    errorProviderPI.SetError(txtNombreCliente, "Falta Asignación de Cliente de Facturación")
                End If
            Else
                errorProviderPI.SetError(lblNombreNaviera, "Naviera")
            End If
        End If

        Return bRes
    End Function
    Private Function validarCliente() As Boolean
        Dim bRes As Boolean = True

        ' The client check fails only when both the name and the RFC are blank; either one alone
        ' is enough.
        If "" & txtNombreCliente.Text.Trim = "" And "" & txtRfcCliente.Text.Trim = "" Then
            bRes = False
        End If
        Return bRes
    End Function

    ''' <summary>
    ''' Clears the error mark on every control that validaDatos may flag, so stale marks do not
    ''' linger between attempts.
    ''' </summary>
    Private Sub limpiarMensajeroDeError()
        errorProviderPI.SetError(dtpFechaVigencia, "")
        errorProviderPI.SetError(lblNombreNaviera, "")
        errorProviderPI.SetError(cmbFormaDePago, "")
        errorProviderPI.SetError(cmbReferenciaBancaria, "")
        errorProviderPI.SetError(txtArchivo, "")
        errorProviderPI.SetError(txtNombreCliente, "")
        errorProviderPI.SetError(txtComentarios, "")
    End Sub

    Private Function validaFechas() As Boolean
        Dim bRes As Boolean = True
        ' An expiry date earlier than the calculation date fails; equal dates pass.
        If dtpFechaVigencia.Value < dtpFechaCalculo.Value Then
            bRes = False
            errorProviderPI.SetError(dtpFechaVigencia, "Fecha de Vigencia menor a fecha de cálculo")
        End If

        Return bRes
    End Function

    ''' <summary>
    ''' Re-reads the document first, and a failed read returns False. In the default mode it needs
    ''' the document to be assigned to the current user. With True it needs the document to be
    ''' unassigned, e.g. nidautoasignado "" passes and "42" fails.
    ''' </summary>
    Private Function validaAutoAsignacion(Optional ByVal pstrEsAutoasignacion As Boolean = False) As Boolean
        Dim bRes As Boolean = True

        If gobjDocumento.consultar() = True Then
            If pstrEsAutoasignacion = False Then
                If gobjDocumento.nidautoasignado <> PAR_DatosUsuario.nidusuario.ToString Then
                    bRes = False
                End If
            Else
                If gobjDocumento.nidautoasignado <> "" Then
                    bRes = False
                End If
            End If
        Else
            bRes = False
        End If
        Return bRes
    End Function

    Private Function firmarDocumento() As Boolean
        Dim bRes As Boolean = False

        Dim strCertificado As String = ""

        ' Signing is delegated with two empty arguments, and its result is returned as is.
        bRes = gobjDocumento.firmar("", "")
        Return bRes
    End Function

    Private Function rechazarDocumento(ByVal pstrMotivo As String) As Boolean
        Dim bRes As Boolean
        bRes = gobjDocumento.rechazar(pstrMotivo)

        Return bRes
    End Function

    ''' <summary>
    ''' Rejects only when the document is not already rejected and is assigned to the current user,
    ''' and a non-empty reason was given.
    ''' </summary>
    Private Sub Rechazar()
        Dim strMotivo As String = ""
        Me.Cursor = Cursors.WaitCursor
        If gEstadoDocumentoActual <> enumEstadoDeDocumento.Rechazado Then
            If validaAutoAsignacion() Then
                strMotivo = obtenerMotivoRechazo(Me, gobjDocumento)
                If strMotivo <> "" Then
                    If rechazarDocumento(strMotivo) Then
                        MsgBox(gobjDocumento.mensajes)
                        ' The new state is taken from the document's estadodoc after rejection.
                        gEstadoDocumentoActual = CInt(gobjDocumento.estadodoc)
                        txtEstado.Text = "Rechazado"
                        gblnHuboCambios = True
                    Else
                        MsgBox("Error al rechazar el documento " & gobjDocumento.mensajes)
                    End If
                    ' The buttons are refreshed after either outcome of the rejection attempt, but
                    ' not when the reason is missing.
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

End Class
