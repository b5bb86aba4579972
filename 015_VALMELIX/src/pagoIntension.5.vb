' Drives approval, printing, client lookup and attachment viewing on a form whose document data
' sits in the shared gobjDocumento and gobjIntensionDePago objects. Aprobar checks the data and
' the assignment, then signs in two steps and moves gEstadoDocumentoActual to Aprobado, after
' which captures and buttons are refreshed from that state. crearDocumentoParaFirma turns
' gobjIntensionDePago into a typed DataSet with header, merchandise and attachment rows, writes it
' under the ORIGINAL folder, and feeds both the printed report and the digital signature. Catalog
' and web-service searches fill text boxes from 1-based result collections, and
' guardarClienteLocal keeps the captured client in clients.xml keyed by RFC. gblnHuboCambios is
' raised whenever approval or assignment succeeds.
Imports Microsoft.VisualBasic
Imports System
Imports System.Xml
Imports System.IO
Imports System.Math
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinStatusBar
Imports Infragistics.Win.UltraWinTabControl
Imports System.Runtime.InteropServices
Partial Public Class pagoIntension
    Inherits System.Windows.Forms.Form

#Region "Botones "
    ''' <summary>
    ''' Approval needs both signing steps to succeed, first firmarDocumentoDigitalmente and then
    ''' firmarDocumento; only then does the state become Aprobado and the text read "Firmado". If
    ''' the state is neither pending kind, nothing is signed, but the capture and button refresh
    ''' still runs.
    ''' </summary>
    Private Sub Aprobar()
        Dim pMensajeAdvertencia As String = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            'se validó información del documento
            If validaAutoAsignacion(False) Then
                'El usuario que está operando es el que asignó
                If gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacion Then
                    ' In the plain pending state no assignment id is checked here;
                    ' validaAutoAsignacion(False) passing is the only ownership condition.
                    If firmarDocumentoDigitalmente() Then
                        If firmarDocumento() Then
                            gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                            txtEstado.Text = "Firmado"
                            gblnHuboCambios = True
                            MsgBox(gobjDocumento.mensajes)
                        Else
                            MsgBox("Error al firmar documento " + gobjDocumento.mensajes)
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                ElseIf gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable Then
                    ' The non-modifiable pending state also needs a non-empty nidautoasignado;
                    ' without one the user is told to assign the document first and no signing
                    ' starts.
                    If gobjDocumento.nidautoasignado <> "" Then
                        If firmarDocumentoDigitalmente() Then
                            If firmarDocumento() Then
                                MsgBox(gobjDocumento.mensajes)
                                gEstadoDocumentoActual = enumEstadoDeDocumento.Aprobado
                                txtEstado.Text = "Firmado"
                                gblnHuboCambios = True
                            Else
                                MsgBox("Error al firmar documento " + gobjDocumento.mensajes)
                            End If
                        Else
                            MsgBox("Error al firmar digitalmente el documento")
                        End If
                    Else
                        MsgBox("Debe primero asignarse el documento")
                    End If
                End If
                ' These calls run after either pending branch, whether signing worked or not, so
                ' the controls always match the current gEstadoDocumentoActual.
                habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
                habilitaBotones(gEstadoDocumentoActual)
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" + pMensajeAdvertencia)
        End If
        Me.Cursor = Cursors.Default

    End Sub
    ''' <summary>
    ''' Printing rebuilds the DataSet through crearDocumentoParaFirma, which also rewrites
    ''' ORIGINAL\&lt;codigo&gt;.xml, and binds it to a letter-size portrait CrIntensionDePago report
    ''' shown in a DialogImpresion. Nothing is signed here. When the build returns Nothing, that
    ''' method has already shown its error and no dialog opens.
    ''' </summary>
    Private Sub imprimirDocumento()
        Dim lstrArchivoOriginalParaFirma As String
        Dim lstrArchivoParaFirmar As String
        Dim blnfirmado As Boolean
        Dim lobjDocumentoParaFirma As DataSet
        Dim lobjArchivoXML() As Byte
        Dim lCrystalReport As CrIntensionDePago = New CrIntensionDePago
        lstrArchivoOriginalParaFirma = gobjDocumento.codigo + ".xml"
        lstrArchivoParaFirmar = "f" + gobjDocumento.codigo + ".xml"
        Dim pstrRutaArchivo As String = ""
        blnfirmado = False
        Me.Cursor = Cursors.WaitCursor

        Try
            lobjDocumentoParaFirma = crearDocumentoParaFirma(lstrArchivoOriginalParaFirma)
            If Not lobjDocumentoParaFirma Is Nothing Then
                Dim lDialogoImpresion As DialogImpresion = New DialogImpresion
                lCrystalReport.PrintOptions.PaperSize = PaperSize.PaperLetter
                lCrystalReport.PrintOptions.PaperOrientation = PaperOrientation.Portrait
                lCrystalReport.SetDataSource(lobjDocumentoParaFirma)
                lDialogoImpresion.CrystalReportViewer1.ReportSource = lCrystalReport
                ' Show is modeless, so this method returns and resets the cursor while the preview
                ' stays open.
                lDialogoImpresion.Show()

            End If
        Catch ex As Exception
            ' Any exception while setting up or binding the report ends here with a fixed message;
            ' the form state is not changed.
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
        Me.Cursor = Cursors.Default
    End Sub
#End Region


    ''' <summary>
    ''' Queries the incidents of gobjDocumento.nid for its company and user, then copies each
    ''' returned item into an INCIDENCIAS row (emission date, user, description, issuer) of a new
    ''' DS_Auxiliar.
    ''' </summary>
    Function consultarIncidencias() As DS_Auxiliar
        Dim ws_Incidencias() As VALMELIX.WSEDIV2Control.Incidencias = Nothing
        Dim lobjIncidencias As New DS_Auxiliar
        Dim lblnErrorConsulta As Boolean = False
        ' Runs exactly once. The Exit For only matters if the upper bound is raised to retry the
        ' web service call. Any exception counts as no result and is reported as a failed query.
        For i = 1 To 1 Step 1
            Try

                ws_Incidencias = Mod_valmelix.WS_WSEDIV2Control.IncidenciasConsulta(gobjDocumento.nidempresa, _
                                                                     gobjDocumento.nidusuario, gobjDocumento.nid)
                If Not ws_Incidencias Is Nothing Then
                    Exit For
                End If
            Catch ex As Exception
                ws_Incidencias = Nothing
                lblnErrorConsulta = True
            End Try
        Next

        lobjIncidencias.INCIDENCIAS.Clear()
        ' A non-null empty array skips the message and returns an empty INCIDENCIAS table. Only a
        ' null result shows the "no incidents" message; a failed call shows an error message.
        If Not ws_Incidencias Is Nothing Then
            For i = 0 To ws_Incidencias.Length - 1 Step 1
                lobjIncidencias.INCIDENCIAS.AddINCIDENCIASRow(ws_Incidencias(i).FEMISION, ws_Incidencias(i).NUSUARIO, _
                                                      ws_Incidencias(i).DESCINC, ws_Incidencias(i).EMISOR)
            Next
        ElseIf lblnErrorConsulta Then
            MsgBox("Error al consultar las incidencias del documento, intente nuevamente")
        Else
            MsgBox("No existen incidencias para este documento")
        End If
        ' Accepting changes leaves the returned rows in the Unchanged state, so a caller asking
        ' for changes sees none.
        lobjIncidencias.AcceptChanges()
        consultarIncidencias = lobjIncidencias

    End Function

#Region "Firma Digital"
    ''' <summary>
    ''' Close goes through the normal form closing, so any closing events of the form still run.
    ''' </summary>
    Private Sub Salir()
        Me.Close()
    End Sub

#Region "OUTLOOK"
    ''' <summary>
    ''' Builds one INCPAGO header row, one INCPAGO_MCIA row for each non-null merchandise item and
    ''' one INCPAGO_ANEXO row for each attachment whose downloaded file exists, all linked to the
    ''' header. Writes the DataSet to StartupPath\ORIGINAL\ plus the given name and returns it; on
    ''' any exception it shows the message and returns Nothing, which its callers check.
    ''' </summary>
    Private Function crearDocumentoParaFirma(ByVal pArchivoOriginal) As DataSet
        Dim lobjDocumentoParaFirma As New DS_doctoIntensionPago
        Dim lobjArchivoXML() As Byte
        Dim limite As Integer = 0
        Dim Y As Integer = 0
        Dim lobjAnexo As String
        Dim lstrIdDocumento As String = ""
        Dim lRowDoctoIntensionPago() As DataRow
        Try
            'Generar Intension de Pago
            lstrIdDocumento = gobjIntensionDePago.nid
            lobjDocumentoParaFirma.INCPAGO.Clear()
            lobjDocumentoParaFirma.INCPAGO.AcceptChanges()
            lobjDocumentoParaFirma.INCPAGO_MCIA.Clear()
            lobjDocumentoParaFirma.INCPAGO_MCIA.AcceptChanges()
            ' The combo values are taken from their displayed Text. Each amount passes through
            ' CDbl and the mask "$###,###,##0.00", so with a "." decimal separator a neto of
            ' "1234.5" becomes "$1,234.50". An amount that CDbl cannot convert throws and the
            ' whole build returns Nothing.
            lobjDocumentoParaFirma.INCPAGO.AddINCPAGORow(gobjDocumento.codigo, gobjIntensionDePago.nid, _
                                                         gobjDocumento.fechacreacion, gobjDocumento.nombre_usuario, Me.cmbTipoDeServicio.Text, _
                                                         Me.cmbFormaDePago.Text, Me.cmbRecintoFiscal.Text, _
                                                         gobjIntensionDePago.naviera, gobjIntensionDePago.ag_aduanal, _
                                                         gobjIntensionDePago.nombre_cliente, gobjIntensionDePago.rfc_cliente, _
                                                          gobjIntensionDePago.fecha_vigencia, gobjIntensionDePago.ref_bancaria, _
                                                        gobjIntensionDePago.estado, Format(CDbl(gobjIntensionDePago.neto), "$###,###,##0.00"), _
                                                          Format(CDbl(gobjIntensionDePago.descuento), "$###,###,##0.00"), Format(CDbl(gobjIntensionDePago.interes), "$###,###,##0.00"), _
                                                          Format(CDbl(gobjIntensionDePago.subtotal), "$###,###,##0.00"), Format(CDbl(gobjIntensionDePago.iva), "$###,###,##0.00"), _
                                                          Format(CDbl(gobjIntensionDePago.total), "$###,###,##0.00"), _
                                                           gobjIntensionDePago.comentarios, lstrIdDocumento)
            lobjDocumentoParaFirma.INCPAGO.AcceptChanges()
            ' Select with no filter returns every row; only one header row exists, so element 0 is
            ' the parent used by all child rows below.
            lRowDoctoIntensionPago = lobjDocumentoParaFirma.INCPAGO.Select()
            If Not gobjIntensionDePago.IncidenciaPagoMercancias Is Nothing Then
                If gobjIntensionDePago.IncidenciaPagoMercancias.Length > 0 Then
                    'si tiene incidentes
                    gobjIntensionDePagoMercancia = gobjIntensionDePago.IncidenciaPagoMercancias
                    limite = gobjIntensionDePago.IncidenciaPagoMercancias.Length - 1
                    For Y = 0 To limite Step 1
                        ' Null entries are skipped, so there can be fewer child rows than array
                        ' elements: three items with one Nothing give two rows.
                        If Not gobjIntensionDePagoMercancia(Y) Is Nothing Then
                            lobjDocumentoParaFirma.INCPAGO_MCIA.AddINCPAGO_MCIARow(lRowDoctoIntensionPago(0), _
                                gobjIntensionDePagoMercancia(Y).vid, gobjIntensionDePagoMercancia(Y).tipo_maniobra, _
                                gobjIntensionDePagoMercancia(Y).puerto, gobjIntensionDePagoMercancia(Y).id_mcia, _
                            gobjIntensionDePagoMercancia(Y).ptda_mcia, gobjIntensionDePagoMercancia(Y).cantidad, gobjIntensionDePagoMercancia(Y).peso, _
                            gobjIntensionDePagoMercancia(Y).buque, gobjIntensionDePagoMercancia(Y).desc_buque, _
                            gobjIntensionDePagoMercancia(Y).descuento, gobjIntensionDePagoMercancia(Y).interes, _
                            gobjIntensionDePagoMercancia(Y).neto, gobjIntensionDePagoMercancia(Y).subtotal, gobjIntensionDePagoMercancia(Y).iva, _
                            gobjIntensionDePagoMercancia(Y).total, gobjIntensionDePagoMercancia(Y).estado, gobjIntensionDePagoMercancia(Y).factura _
                            )
                            lobjDocumentoParaFirma.INCPAGO_MCIA.AcceptChanges()
                        End If
                    Next
                End If
            End If
            If Not gobjIntensionDePago.Anexos Is Nothing Then
                If gobjIntensionDePago.Anexos.Length > 0 Then
                    ' btnLocalizarArchivo_Click reads gobjAnexos(0), and this assignment fills
                    ' gobjAnexos whenever the document has attachments.
                    gobjAnexos = gobjIntensionDePago.Anexos
                    limite = gobjIntensionDePago.Anexos.Length - 1
                    For Y = 0 To limite Step 1
                        If Not gobjAnexos(Y) Is Nothing Then
                            ' The returned string is used as a file path. An empty string or a
                            ' path that does not exist drops that attachment without any message.
                            lobjAnexo = obtenerDocumentoDeWs(gobjAnexos(Y).nidarchivo, gobjAnexos(Y).nombrearchivo)

                            If lobjAnexo <> "" Then
                                If System.IO.File.Exists(lobjAnexo) Then
                                    ' The whole file is read into memory and stored in the row, so
                                    ' its bytes are written into the XML together with the rest of
                                    ' the DataSet.
                                    lobjArchivoXML = File.ReadAllBytes(lobjAnexo)
                                    lobjDocumentoParaFirma.INCPAGO_ANEXO.AddINCPAGO_ANEXORow(lRowDoctoIntensionPago(0), gobjAnexos(Y).nidarchivo, _
                                                                                             gobjAnexos(Y).nombrearchivo, gobjAnexos(Y).descripcion, _
                                                                                             lobjArchivoXML)

                                    lobjDocumentoParaFirma.INCPAGO_ANEXO.AcceptChanges()
                                End If
                            End If
                        End If
                    Next
                End If
            End If
            lobjDocumentoParaFirma.AcceptChanges()
            ' The ORIGINAL folder must already exist under the startup path, or WriteXml throws
            ' and the method returns Nothing. An older file with the same name is overwritten.
            lobjDocumentoParaFirma.WriteXml(Application.StartupPath + "\ORIGINAL\" & pArchivoOriginal)
            crearDocumentoParaFirma = lobjDocumentoParaFirma
        Catch ex As Exception
            MsgBox(ex.Message)
            crearDocumentoParaFirma = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Signs in two files named from the document code: for code "A12" the original is "A12.xml"
    ''' and the signed one is "fA12.xml". If the DataSet cannot be built, mostrarProcesoDeFirma is
    ''' not called and the result is False. Otherwise the Boolean from mostrarProcesoDeFirma is
    ''' returned as the function's untyped result, and Aprobar tests it in an If.
    ''' </summary>
    Private Function firmarDocumentoDigitalmente()
        Dim lstrArchivoOriginalParaFirma As String
        Dim lstrArchivoParaFirmar As String
        Dim blnfirmado As Boolean
        Dim lobjDocumentoParaFirma As DS_doctoIntensionPago
        lstrArchivoOriginalParaFirma = gobjDocumento.codigo + ".xml"
        lstrArchivoParaFirmar = "f" + gobjDocumento.codigo + ".xml"
        lobjDocumentoParaFirma = New DS_doctoIntensionPago
        blnfirmado = False
        lobjDocumentoParaFirma = crearDocumentoParaFirma(lstrArchivoOriginalParaFirma)
        If Not lobjDocumentoParaFirma Is Nothing Then
            blnfirmado = mostrarProcesoDeFirma(lobjDocumentoParaFirma, lstrArchivoOriginalParaFirma, _
                                                   lstrArchivoParaFirmar, Me, gobjDocumento.nid, Nothing, _
                                                   gobjDocumento.tipodocumento, gobjDocumento.tipodocumento)
        End If
        firmarDocumentoDigitalmente = blnfirmado
    End Function
#End Region

#End Region

#Region " Metodos asociador "
    ''' <summary>
    ''' autoasignar is called, with two empty strings, only when nobody holds the document
    ''' (nidautoasignado is empty). A document that is already assigned returns False without any
    ''' call.
    ''' </summary>
    Private Function autoasignarDocumento() As Boolean
        Dim lblnAutoAsignado As Boolean
        'se pone en falso ya que no contamos con usuario nombre
        lblnAutoAsignado = False
        If gobjDocumento.nidautoasignado = "" Then
            lblnAutoAsignado = gobjDocumento.autoasignar("", "")
        End If
        autoasignarDocumento = lblnAutoAsignado
    End Function

#End Region

    ''' <summary>
    ''' Once the ownership check passes and the assignment succeeds, estadodoc 2 moves the form to
    ''' the non-modifiable pending state, where Aprobar needs an assignment id. Other estadodoc
    ''' values keep the current state but still refresh the buttons and flag changes.
    ''' gobjDocumento.mensajes is shown whether or not the assignment succeeded.
    ''' </summary>
    Private Sub AutoAsignar()
        Me.Cursor = Cursors.WaitCursor
        If validaAutoAsignacion(True) Then
            'indica que el documento no esta siendo operado por otro y estaba pendiente
            If autoasignarDocumento() Then
                If gobjDocumento.estadodoc = 2 Then
                    gEstadoDocumentoActual = enumEstadoDeDocumento.PendienteDeAprobacionNoModificable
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
    ''' Selecting all text on focus lets typing replace the whole comment at once.
    ''' </summary>
    Private Sub txtComentarios_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComentarios.GotFocus
        Me.txtComentarios.SelectAll()
    End Sub
    ''' <summary>
    ''' Selects the whole bank reference on focus, the same way the comments box does.
    ''' </summary>
    Private Sub cmbReferenciaBancaria_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.cmbReferenciaBancaria.SelectAll()
    End Sub
    ''' <summary>
    ''' The search returns a 1-based Collection: item 1 goes to the shipping-line id box and item 2
    ''' to its name label. A Nothing or empty result leaves both as they were.
    ''' </summary>
    Private Sub btnBuscarNaviera_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscarNaviera.Click
        Dim lcolResultadoBusqueda As New Collection

        lcolResultadoBusqueda = busquedaEnCatalogo("NAVIERAS", "DS", "", "", _
                                                    "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not lcolResultadoBusqueda Is Nothing Then
            If lcolResultadoBusqueda.Count > 0 Then
                Me.txtIdNaviera.Text = lcolResultadoBusqueda(1)
                Me.lblNombreNaviera.Text = lcolResultadoBusqueda(2)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same lookup pattern for the AGENTE_ADUANAL catalog: item 1 fills the agent id and item 2 the
    ''' agent name, and an empty result changes nothing.
    ''' </summary>
    Private Sub btnBuscarAduanal_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lcolResultadoBusqueda As New Collection

        lcolResultadoBusqueda = busquedaEnCatalogo("AGENTE_ADUANAL", "DS", "", "", _
                                                    "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not lcolResultadoBusqueda Is Nothing Then
            If lcolResultadoBusqueda.Count > 0 Then
                Me.txtIdAgenteAduanal.Text = lcolResultadoBusqueda(1)
                Me.lblNombreAgenteAduanal.Text = lcolResultadoBusqueda(2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Collects the distinct merchandise and client combinations from the grid and passes them to a
    ''' pagoRelacionCliente dialog. When the dialog closes, its selections are written back into the
    ''' grid's client and RFC cells.
    ''' </summary>
    Private Sub btnAsignarCliente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAsignarCliente.Click
        Dim lfrmRelacionCliente As pagoRelacionCliente = New pagoRelacionCliente
        Dim lcolClientes As New Collection
        Dim lblnEncontrado As Boolean = False
        Dim lstrLlave As String
        Dim lobjDsRetorno As DS_Auxiliar = Nothing
        Dim X, Y As Integer
        Try
            For X = 0 To gridMercancia.Rows.Count - 1
                lblnEncontrado = False
                ' The key joins five cells with "|", for example "7|CARGA|15|CLIENTE
                ' A|XAXX010101000". Two rows with the same five values give one key.
                lstrLlave = gridMercancia.Rows(X).Cells("vid").Value.ToString() & "|" & _
                            gridMercancia.Rows(X).Cells("tipo_maniobra").Value.ToString() & "|" & _
                            gridMercancia.Rows(X).Cells("id_mcia").Value.ToString() & "|" & _
                            gridMercancia.Rows(X).Cells("cliente_facturar").Value.ToString() & "|" & _
                            gridMercancia.Rows(X).Cells("rfc_cliente").Value.ToString()

                For Y = 1 To lcolClientes.Count Step 1
                    If lstrLlave = (lcolClientes.Item(Y)).ToString() Then
                        lblnEncontrado = True
                        Exit For
                    End If
                Next
                If Not lblnEncontrado Then
                    ' Each key is stored under "k" plus the first row index that produced it; row
                    ' indexes are unique, so Add never meets a duplicate key.
                    lcolClientes.Add(lstrLlave, "k" & X.ToString())
                End If
            Next
            lfrmRelacionCliente = New pagoRelacionCliente
            lfrmRelacionCliente.Init(gobjDocumento, lcolClientes)
            lfrmRelacionCliente.ShowDialog()
            ' The result is read from the dialog's gdsValorDeRetorno after ShowDialog returns.
            ' Nothing leaves the grid untouched.
            lobjDsRetorno = CType(lfrmRelacionCliente.gdsValorDeRetorno, DS_Auxiliar)
            lfrmRelacionCliente.Dispose()
            If Not lobjDsRetorno Is Nothing Then
                ' Matching uses only vid, id_mcia and tipo_maniobra. A selection therefore
                ' overwrites client and RFC on every grid row with those three values, even rows
                ' that had different clients before.
                For X = 0 To lobjDsRetorno.MCIA_CLIENTE_SEL.Count - 1
                    For Y = 0 To gridMercancia.Rows.Count - 1
                        If lobjDsRetorno.MCIA_CLIENTE_SEL.Rows(X).Item("vid").ToString() = gridMercancia.Rows(Y).Cells("vid").Value.ToString() And _
                           lobjDsRetorno.MCIA_CLIENTE_SEL.Rows(X).Item("id_mcia").ToString() = gridMercancia.Rows(Y).Cells("id_mcia").Value.ToString() And _
                          lobjDsRetorno.MCIA_CLIENTE_SEL.Rows(X).Item("tipo_maniobra").ToString() = gridMercancia.Rows(Y).Cells("tipo_maniobra").Value.ToString() Then
                            gridMercancia.Rows(Y).Cells("cliente_facturar").Value = lobjDsRetorno.MCIA_CLIENTE_SEL.Rows(X).Item("cliente_facturar").ToString()
                            gridMercancia.Rows(Y).Cells("rfc_cliente").Value = lobjDsRetorno.MCIA_CLIENTE_SEL.Rows(X).Item("rfc_cliente").ToString()
                        End If
                    Next
                Next
                lobjDsRetorno = Nothing
            End If
        Catch objError As Exception
            lfrmRelacionCliente = Nothing
            ' Any exception ends here with a fixed message; grid cells already updated keep their
            ' new values.
            MessageBox.Show("Error(ABRIR VENTANA CARGA SUELTA")
        End Try
    End Sub

    ''' <summary>
    ''' Recalculating goes through a yes/no prompt that names the current service type, so a stray
    ''' click does not run calcularServicio.
    ''' </summary>
    Private Sub tlbarBtnCalcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCalcular.Click
        If MsgBox("Desea calcular nuevamente el servicio de " & Me.cmbTipoDeServicio.Text, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            calcularServicio()
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the payment form value is numeric. It first hides the bank reference box, its
    ''' label and the tab at index 1, and shows them again for value 3. For any other value, an
    ''' existing reference makes the user choose: Yes clears it, No sets the value back to 3. Either
    ''' way, once this returns, a non-empty reference only remains together with payment form 3.
    ''' </summary>
    Private Sub validaFormaDePago()
        Dim lultratabs As UltraTabsCollection = Nothing
        Dim lultratab As UltraTab
        If IsNumeric(Me.cmbFormaDePago.Value) Then
            Me.cmbReferenciaBancaria.Visible = False
            Me.lblReferenciaDePago.Visible = False
            ' The tab collection is reached through the control that owns tabBloque's tab; index 1
            ' is the tab tied to the bank reference.
            lultratabs = Me.tabBloque.Tab.TabControl.Tabs
            lultratabs.Item(1).Visible = False
            If Me.cmbFormaDePago.Value = 3 Then
                Me.cmbReferenciaBancaria.Visible = True
                Me.lblReferenciaDePago.Visible = True
                lultratabs = Me.tabBloque.Tab.TabControl.Tabs
                lultratabs.Item(1).Visible = True
            Else
                If Me.cmbReferenciaBancaria.Text <> "" Then
                    If MsgBox("Cambia la forma de pago, pero cuenta con una referencia bancaria " & Me.cmbReferenciaBancaria.Text & ", desea  borrarla ? ", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Me.cmbReferenciaBancaria.Text = ""
                    Else
                        ' Setting the value back to 3 restores the earlier choice and shows the
                        ' reference controls again, so the reference stays valid.
                        Me.cmbFormaDePago.Value = 3
                        Me.cmbReferenciaBancaria.Visible = True
                        Me.lblReferenciaDePago.Visible = True
                        lultratabs = Me.tabBloque.Tab.TabControl.Tabs
                        lultratabs.Item(1).Visible = True

                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on Validated, after focus leaves the combo, rather than on every value change.
    ''' </summary>
    Private Sub cmbFormaDePago_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFormaDePago.Validated
        validaFormaDePago()
    End Sub


    Private Sub cmbFormaDePago_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbFormaDePago.ValueChanged

    End Sub

    ''' <summary>
    ''' The criteria are positional: two empty strings and then gcolInfo(1) as the third. Result
    ''' items 1 to 5 map to client id, RFC, name, state and postal code. The state goes into
    ''' txtCiudad and the address is always cleared.
    ''' </summary>
    Private Sub btnBuscarCliente_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBuscarCliente.Click

        Dim lcolResultadoBusqueda As New Collection

        Dim lcolCriterioBusqueda As New Collection
        Dim blnEncontro As Boolean = False
        Dim lstrIdCliente As String = ""
        Dim lstrRfDCliente As String = ""
        Dim lstrNombreCliente As String = ""
        Dim lstrDireccionCliente As String = ""
        Dim lstrEstadoCliente As String = ""
        Dim lstrCPCliente As String = ""
        lcolCriterioBusqueda.Add("", Nothing)
        lcolCriterioBusqueda.Add("", Nothing)
        lcolCriterioBusqueda.Add(gcolInfo(1), Nothing)
        lcolResultadoBusqueda = busquedaEnCatalogo("ClienteFacturacion", "WS", "", "", _
                                                    "DS_CatalogosEJB", "", "", _
                                                    lcolCriterioBusqueda, False, Nothing)
        If Not lcolResultadoBusqueda Is Nothing Then
            If lcolResultadoBusqueda.Count > 0 Then
                blnEncontro = True
                lstrIdCliente = lcolResultadoBusqueda(1)
                lstrRfDCliente = lcolResultadoBusqueda(2)
                lstrNombreCliente = lcolResultadoBusqueda(3)
                lstrDireccionCliente = ""
                lstrEstadoCliente = lcolResultadoBusqueda(4)
                lstrCPCliente = lcolResultadoBusqueda(5)
            End If
        End If
        If blnEncontro Then

            Me.txtCliente.Text = lstrIdCliente
            Me.txtRfcCliente.Text = lstrRfDCliente
            Me.txtNombreCliente.Text = lstrNombreCliente
            Me.txtDireccion.Text = lstrDireccionCliente
            Me.txtCiudad.Text = lstrEstadoCliente
            Me.txtCp.Text = lstrCPCliente
        Else
            ' With no match, nothing on the form is changed and the user is asked to type RFC and
            ' name by hand.
            MsgBox("No existen clientes pre-almacenados, capture RFC y Nombre y en Caja se validará información!")
        End If
    End Sub

    ''' <summary>
    ''' Saves the client on screen into StartupPath\clientes.xml, keyed by RFC, and only when an RFC
    ''' has been typed. A missing file is first created from the empty DataSet so that the following
    ''' ReadXml has something to load. Any exception is swallowed, so the form goes on without a
    ''' message.
    ''' </summary>
    Private Sub guardarClienteLocal()
        Dim lblnEstaActualizando As Boolean = False
        Dim lobjDsClientes As New DS_ClientesLocales
        Dim drCliente As DataRow
        Dim lstrRfc, lstrNombre As String
        lstrRfc = ""
        lstrNombre = ""
        drCliente = Nothing
        Try
            If Me.txtRfcCliente.Text <> "" Then
                If existeArchivo(Application.StartupPath + "\clientes.xml") Then
                    lobjDsClientes.ReadXml(Application.StartupPath + "\clientes.xml", XmlReadMode.IgnoreSchema)
                Else
                    lobjDsClientes.WriteXml(Application.StartupPath + "\clientes.xml", XmlWriteMode.DiffGram)
                End If
                lobjDsClientes.ReadXml(Application.StartupPath + "\clientes.xml", XmlReadMode.IgnoreSchema)
                lstrRfc = Me.txtRfcCliente.Text
                lstrNombre = Me.txtNombreCliente.Text
                ' Rows.Find looks up by the CLIENTES primary key using the RFC text. A new RFC
                ' adds a row with an empty last column; a known RFC has its fields overwritten in
                ' place.
                drCliente = lobjDsClientes.Tables("CLIENTES").Rows.Find(lstrRfc)
                If drCliente Is Nothing Then
                    lobjDsClientes.CLIENTES.AddCLIENTESRow(lstrRfc, lstrNombre, _
                                                            Me.txtCiudad.Text, Me.txtDireccion.Text, _
                                                            Me.txtCp.Text, Me.txtCliente.Text, "")
                Else
                    drCliente("RFC") = lstrRfc
                    drCliente("CLIENTE") = lstrNombre
                    drCliente("CIUDAD") = Me.txtCiudad.Text
                    drCliente("DIRECCION") = Me.txtDireccion.Text
                    drCliente("CP") = Me.txtCp.Text
                    drCliente("NumCliente") = Me.txtCliente.Text
                End If

                ' Accepting changes before the DiffGram write stores every row as a current value,
                ' with no before-images.
                lobjDsClientes.CLIENTES.AcceptChanges()
                lobjDsClientes.WriteXml(Application.StartupPath + "\clientes.xml", XmlWriteMode.DiffGram)
                lobjDsClientes = Nothing
            End If
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Filters the NAVIERAS catalog on NAVIERA and returns the NOM_NAVIERA of the last matching
    ''' row, or "" when none match. With two matching rows, the second row's name is returned.
    ''' </summary>
    Private Function buscarNaviero(ByVal pstrID As String) As String
        Dim lstrNombre As String = ""
        Dim drNaviera As DataRow
        Dim lrowsNaviera As DataRow()

        lrowsNaviera = Mod_valmelix.FPrincipal.DS_CATALOGOS.NAVIERAS.Select("NAVIERA = '" & pstrID & "'")

        If Not lrowsNaviera Is Nothing Then
            If lrowsNaviera.Length > 0 Then
                For Each drNaviera In lrowsNaviera
                    lstrNombre = drNaviera("NOM_NAVIERA")
                Next
            End If
        End If
        buscarNaviero = lstrNombre
    End Function


    Private Sub btnBuscarAduanal_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarAduanal.Click

    End Sub

    Private Sub grpCuerpo2_SelectedTabChanged(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinTabControl.SelectedTabChangedEventArgs) Handles grpCuerpo2.SelectedTabChanged

    End Sub

    ''' <summary>
    ''' The button's caption picks the action. With "Ver Archivo" the first attachment,
    ''' gobjAnexos(0), is fetched and shown; with any other caption abrirArchivoDeTransferencia is
    ''' called. If gobjAnexos is Nothing, the "Ver Archivo" click does nothing, and an empty fetch
    ''' result shows the unreadable-file message.
    ''' </summary>
    Private Sub btnLocalizarArchivo_Click(sender As Object, e As EventArgs) Handles btnLocalizarArchivo.Click
        If Me.btnLocalizarArchivo.Text = "Ver Archivo" Then
            If Not gobjAnexos Is Nothing Then
                Dim pstrContenido As String = obtenerDocumentoDeWs(gobjAnexos(0).nidarchivo, gobjAnexos(0).nombrearchivo)
                If pstrContenido <> "" Then
                    mostrarContenidoDeArchivo(Me, gobjDocumento, pstrContenido, "Contenido documento de Transferencia", False, "L", "")
                Else
                    MsgBox("El archivo no es legible, verifique")
                End If
            End If
        Else
            abrirArchivoDeTransferencia()
        End If

    End Sub

End Class
