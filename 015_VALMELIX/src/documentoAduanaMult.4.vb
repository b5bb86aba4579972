' Edits, creates, signs, rejects, lists and prints a multi-company customs document from the
' form's controls. Saving fills a header clDocumento and a ClsAduanaMultiple detail with its
' ClsAduanaMultipleEmpresas rows taken from gridEmpresasSeleccionada, then sends them through the
' header object. After a save succeeds, the rows of gridArchivos are uploaded, gobjDocumentoAduana
' is reloaded and the file list is rebuilt from it. generacionDeDocumento records each new
' document as a tagged string in lstCodigos; firmarDocumento and rechazarDocumento parse those
' strings back when gblnFueNuevo is set, and otherwise act on the current gobjDocumento. Printing
' fills a DS_Auxiliar from the shared incidence, signature and file arrays and hands it to a
' report shown in a dialog.
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports VALMELIX.WSEDIV2ControlEJB

Partial Public Class documentoAduanaMult
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Updates an existing document, so gobjDocumentoAduana must already be loaded. Returns True
    ''' only when the service answers with a numeric string. Any exception returns False without
    ''' setting gEstadoDocumentoActual.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean
        Dim lblnResultado As Boolean = False
        Dim lintI As Integer, lintIndice As Integer
        Dim lstrCodigos As String
        Dim lstrCodigosAnexos As String = "", lstrCodigosAnexosAutorizados As String = ""
        Try
            gobjDocumento = New clDocumento
            gobjDocumento.tipodocumento = gTipoDocumento
            ' When no customs document is loaded, the owner falls back to the logged-in user's
            ' company and user.
            If gobjDocumentoAduana Is Nothing Then
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
            Else
                gobjDocumento.nidempresa = gobjDocumentoAduana.nidempresa
                gobjDocumento.nidusuario = gobjDocumentoAduana.nidusuario
            End If
            gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
            gobjDocumento.descripcion = txtDescripcion.Text
            gobjDocumento.asunto = cmbTipoMovimiento.Value

            gobjDocumento.codigo = gobjDocumentoAduana.codigo_de_documento
            gobjDocumento.nid = gobjDocumentoAduana.nid

            ' Owner company and user are set from the loaded document again here, whatever branch
            ' ran above.
            gobjDocumento.nidempresa = gobjDocumentoAduana.nidempresa
            gobjDocumento.nidusuario = gobjDocumentoAduana.nidusuario
            gobjDocumento.nidempresadestino = 9

            gobjAduanaDocumento = New WSEDIV2ControlEJB.ClsAduanaMultiple
            gobjAduanaDocumento.ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")
            gobjAduanaDocumento.finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
            gobjAduanaDocumento.referenciaAduana = txtReferenciaAduana.Text
            gobjAduanaDocumento.tipomovimiento = CLng(cmbTipoMovimiento.Value)
            ' Only movement type 2 carries the entry-document code from TxtCodigoEntrada; every
            ' other type sends 0.
            If CLng(cmbTipoMovimiento.Value) = 2 Then
                gobjAduanaDocumento.niddocumentoEntrada = TxtCodigoEntrada.Text
            Else
                gobjAduanaDocumento.niddocumentoEntrada = 0
            End If
            gobjAduanaDocumento.referencia = txtReferencia.Text
            gobjAduanaDocumento.comentarios = txtDescripcion.Text
            gobjAduanaDocumento.nidempresadestino = gobjDocumento.nidempresadestino
            ' The detail keeps the nid of the first element of documentoAduanaMultiple, so the
            ' update targets that existing detail record.
            gobjAduanaDocumento.nid = gobjDocumentoAduana.documentoAduanaMultiple(0).nid
            gobjAduanaDocumento.niddocumento = gobjDocumento.nid
            gobjAduanaDocumento.observacionessupervisor = txtobservacionessupervisor.Text
            ' The company array is rebuilt from scratch on each save, one element per selected
            ' grid row. With no rows, aduanaMultipleEmpresas is left unset on the new detail
            ' object.
            If gridEmpresasSeleccionada.Rows.Count > 0 Then
                ReDim gobjEmpresas(gridEmpresasSeleccionada.Rows.Count - 1)
                lintIndice = 0

                For lintI = 0 To gridEmpresasSeleccionada.Rows.Count - 1
                    gobjEmpresas(lintI) = New WSEDIV2ControlEJB.ClsAduanaMultipleEmpresas
                    gobjEmpresas(lintI).niddocumento = gobjAduanaDocumento.niddocumento
                    ' The NID cell goes through ToString and CLng, so a blank or non-numeric cell
                    ' raises an exception and the method returns False.
                    gobjEmpresas(lintI).nidempresa = CLng(gridEmpresasSeleccionada.Rows(lintI).Cells("NID").Value.ToString)
                Next
                gobjAduanaDocumento.aduanaMultipleEmpresas = gobjEmpresas
            End If

            ' "U" is the operation flag passed with the detail. A numeric reply is taken as
            ' success; any other text marks the document state as erroneous.
            lstrCodigos = gobjDocumento.actualizarDocumento(gobjAduanaDocumento, "U")

            If IsNumeric(lstrCodigos) Then
                ' Attached files are uploaded only when the logged-in user's company matches the
                ' document's owner company.
                If PAR_DatosUsuario.nidempresa.Equals(gobjDocumento.nidempresa) Then
                    lintIndice = 0
                    If Me.gridArchivos.Rows.Count > 0 Then
                        For lintI = 0 To Me.gridArchivos.Rows.Count - 1
                            ' The DESCRIPCION cell is passed both as the first and the third
                            ' argument, together with the flag "N" used for new files.
                            gobjDocumento.almacenarArchivo(Me.gridArchivos.Rows(lintI).Cells("DESCRIPCION").Value.ToString, "N", Me.gridArchivos.Rows(lintI).Cells("DESCRIPCION").Value.ToString)
                        Next
                    End If
                End If
                ' Reloads the stored document so that relacion_Archivos reflects the files just
                ' uploaded before the list is refreshed.
                gobjDocumentoAduana = CType(gobjDocumento.obtenerDocumento, ClsDocumento)

                Call ArchivosActualizaLista()
                lblnResultado = True
            Else
                gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                lblnResultado = False
            End If
            Return lblnResultado
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the ARCHIVOS table of DS_Auxiliar from the files stored on gobjDocumentoAduana,
    ''' tagging each with "R". Errors are swallowed. If relacion_Archivos is Nothing, the table
    ''' stays cleared.
    ''' </summary>
    Private Function ArchivosActualizaLista() As Boolean
        Dim lintI As Integer = 0
        Try
            Me.DS_Auxiliar.ARCHIVOS.Clear()
            For lintI = 0 To gobjDocumentoAduana.relacion_Archivos.Length - 1
                agregarArchivos(gobjDocumentoAduana.relacion_Archivos(lintI).nid, gobjDocumentoAduana.relacion_Archivos(lintI).descripcion, gobjDocumentoAduana.relacion_Archivos(lintI).descripcion, "R")
            Next
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Returns False only when the header has a nid but the customs detail has none. Both empty or
    ''' both filled give True.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        Dim lblnResultado As Boolean = True

        If gobjDocumento.nid <> "" And gobjAduanaDocumento.nid = "" Then
            lblnResultado = False
        End If
        Return lblnResultado
    End Function

    ''' <summary>
    ''' Creates a new header and customs detail and registers the result in lstCodigos. Clearing
    ''' lstCodigos first means signing and rejecting later see only the documents from this run.
    ''' </summary>
    Private Function generacionDeDocumento() As Boolean
        Dim lblnResultado As Boolean = False
        Dim lstrCodigos As String, lintI As Integer, lintC As Integer
        Dim lstrCodigosAnexos As String = "", lstrCodigosAnexosAutorizados As String = ""
        Dim lintCantidadDeRepetir As Integer
        lstrCodigos = ""
        lintI = 0
        lintC = 0
        lstCodigos.Clear()
        Try

            ' With a repeat count of 1, the loop body runs exactly once. Exit For on any failure
            ' leaves lblnResultado False.
            lintCantidadDeRepetir = 1
            For lintI = 0 To lintCantidadDeRepetir - 1
                gobjDocumento = New clDocumento
                gobjDocumento.tipodocumento = gTipoDocumento
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
                gobjDocumento.asunto = cmbTipoMovimiento.Value
                gobjDocumento.descripcion = txtDescripcion.Text
                gobjDocumento.nidempresadestino = 9
                If gridEmpresasSeleccionada.Rows.Count > 0 Then
                    lintC = 0
                    ' Each pass overwrites nidempresadestino, so after the loop the header holds
                    ' the Nid of the last selected row. The detail at 144 still uses 9.
                    For lintC = 0 To gridEmpresasSeleccionada.Rows.Count - 1
                        gobjDocumento.nidempresadestino = gridEmpresasSeleccionada.Rows(lintC).Cells("Nid").Value.ToString
                    Next
                End If
                ' Fetching the code is also what gives gobjDocumento its nid. An empty nid
                ' afterwards is treated as a failed creation.
                lstrCodigos = gobjDocumento.obtenerCodigoDeDocumento()

                If gobjDocumento.nid <> "" Then
                    gobjAduanaDocumento = New WSEDIV2ControlEJB.ClsAduanaMultiple
                    gobjAduanaDocumento.ffinOperacion = Format(dtpFechaDeFin.Value, "yyyy-MM-dd HH:mm:ss")
                    gobjAduanaDocumento.finicioOperacion = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd HH:mm:ss")
                    gobjAduanaDocumento.referenciaAduana = txtReferenciaAduana.Text
                    gobjAduanaDocumento.tipomovimiento = CLng(cmbTipoMovimiento.Value)
                    gobjAduanaDocumento.observacionessupervisor = txtobservacionessupervisor.Text
                    gobjAduanaDocumento.nidempresadestino = 9
                    gobjAduanaDocumento.referencia = txtReferencia.Text
                    gobjAduanaDocumento.comentarios = txtDescripcion.Text
                    If CLng(cmbTipoMovimiento.Value) = 2 Then
                        gobjAduanaDocumento.niddocumentoEntrada = TxtCodigoEntrada.Text
                    Else
                        gobjAduanaDocumento.niddocumentoEntrada = 0
                    End If

                    ' A nid of 0 asks for a new detail record; the real id comes back from
                    ' generarDocumento and is stored at 172.
                    gobjAduanaDocumento.nid = 0
                    gobjAduanaDocumento.niddocumento = gobjDocumento.nid

                    If gridEmpresasSeleccionada.Rows.Count > 0 Then
                        ReDim gobjEmpresas(gridEmpresasSeleccionada.Rows.Count - 1)
                        lintC = 0

                        For lintC = 0 To gridEmpresasSeleccionada.Rows.Count - 1
                            gobjEmpresas(lintC) = New WSEDIV2ControlEJB.ClsAduanaMultipleEmpresas
                            gobjEmpresas(lintC).niddocumento = gobjAduanaDocumento.niddocumento
                            gobjEmpresas(lintC).nidempresa = gridEmpresasSeleccionada.Rows(lintC).Cells("Nid").Value.ToString
                        Next
                        gobjAduanaDocumento.aduanaMultipleEmpresas = gobjEmpresas
                    End If

                    ' The reply is the new detail id. A numeric reply means success; anything else
                    ' marks the document as erroneous and stops the loop.
                    lstrCodigosAnexos = gobjDocumento.generarDocumento(gobjAduanaDocumento)
                    If IsNumeric(lstrCodigosAnexos) Then
                        txtEstado.Text = gobjDocumento.nombre_estadodoc
                        txtCodigo.Text = lstrCodigos
                        gobjAduanaDocumento.nid = lstrCodigosAnexos


                        ' Each value sits between an opening and a closing tag, such as
                        ' cod[123]cod or nid[45]nid. firmarDocumento and rechazarDocumento cut the
                        ' fields out again by these markers, so the tags must stay in step with
                        ' that parsing.
                        lstCodigos.Items.Add("cod[" & lstrCodigos & "]cod|nid[" & gobjDocumento.nid & "]nid|doc[" &
                            gobjAduanaDocumento.nid.ToString & "]doc|emp[" & gobjDocumento.nidempresa & "]emp|usu[" &
                            gobjDocumento.nidusuario & "]usu|ede[" & gobjDocumento.nidempresadestino & "]ede")

                        ' Runs after the detail id is known and before files are uploaded and the
                        ' document is reloaded.
                        Call autoasignarDocumento()

                        If Me.gridArchivos.Rows.Count > 0 Then
                            lintC = 0

                            For lintC = 0 To Me.gridArchivos.Rows.Count - 1
                                gobjDocumento.almacenarArchivo(Me.gridArchivos.Rows(lintC).Cells("DESCRIPCION").Value.ToString, "N", Me.gridArchivos.Rows(lintC).Cells("DESCRIPCION").Value.ToString)
                            Next
                        End If

                        gobjDocumentoAduana = CType(gobjDocumento.obtenerDocumento, ClsDocumento)
                        ArchivosActualizaLista()
                        lblnResultado = True
                    Else
                        gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                        Exit For
                    End If
                Else
                    gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
                    Exit For
                End If
            Next
            Return lblnResultado
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function generacionDeDocumentoDetalle() As Boolean
        Dim lblnResultado As Boolean, lintI As Integer, lstrCodigos As String
    End Function

    ''' <summary>
    ''' Signs either every document recorded in lstCodigos, when gblnFueNuevo is set, or only the
    ''' current gobjDocumento. With an empty list the result is False.
    ''' </summary>
    Private Function firmarDocumento() As Boolean
        Dim lblnResultado As Boolean = False
        Dim lintI As Integer
        Dim lstrCodigos As String, lstrEstado As String = ""
        lstrCodigos = ""
        If gblnFueNuevo Then

            For lintI = 0 To lstCodigos.Items.Count - 1
                lstrCodigos = lstCodigos.Items(lintI).Text
                gobjDocumento = New clDocumento
                ' Each recorded document is rebuilt as type 4, and its code, nid, company and user
                ' are taken from the tagged string.
                gobjDocumento.tipodocumento = 4
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
                gobjDocumento.asunto = Me.Text
                ' Mid takes the text between the markers. For "cod[123]cod|...", InStr finds
                ' "cod[" at 1, so the start is 5; "]cod" is at 8, so the length is 8 - 5 = 3,
                ' giving "123".
                gobjDocumento.codigo = Mid(lstrCodigos, InStr(lstrCodigos, "cod[") + 4, InStr(lstrCodigos, "]cod") - (InStr(lstrCodigos, "cod[") + 4))
                gobjDocumento.nid = Mid(lstrCodigos, InStr(lstrCodigos, "nid[") + 4, InStr(lstrCodigos, "]nid") - (InStr(lstrCodigos, "nid[") + 4))
                gobjDocumento.nidempresa = Mid(lstrCodigos, InStr(lstrCodigos, "emp[") + 4, InStr(lstrCodigos, "]emp") - (InStr(lstrCodigos, "emp[") + 4))
                gobjDocumento.nidusuario = Mid(lstrCodigos, InStr(lstrCodigos, "usu[") + 4, InStr(lstrCodigos, "]usu") - (InStr(lstrCodigos, "usu[") + 4))
                gobjDocumento.nidempresadestino = 9
                ' The first failed signature shows a message and returns False at once, leaving
                ' the later entries unsigned.
                If Not gobjDocumento.firmar("", "") Then
                    MsgBox("Error al firmar los documentos")
                    Return False
                End If
                lblnResultado = True
            Next
        Else
            lblnResultado = gobjDocumento.firmar("", "")
        End If
        Return lblnResultado
    End Function

    ''' <summary>
    ''' Rejects with the given reason, following the same two paths as firmarDocumento. Here the
    ''' destination company is read from the ede field instead of being set to 9.
    ''' </summary>
    Private Function rechazarDocumento(ByVal pstrMotivo As String) As Boolean
        Dim lblnResultado As Boolean = False
        Dim lintI As Integer
        Dim lstrCodigos As String, lstrEstado As String = ""

        lstrCodigos = ""


        If gblnFueNuevo Then

            For lintI = 0 To lstCodigos.Items.Count - 1
                lstrCodigos = lstCodigos.Items(lintI).Text
                gobjDocumento = New clDocumento
                gobjDocumento.tipodocumento = 4
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
                gobjDocumento.descripcion = "Documento SamM3"
                gobjDocumento.asunto = "Documento SamM3"
                gobjDocumento.codigo = Mid(lstrCodigos, InStr(lstrCodigos, "cod[") + 4, InStr(lstrCodigos, "]cod") - (InStr(lstrCodigos, "cod[") + 4))
                gobjDocumento.nid = Mid(lstrCodigos, InStr(lstrCodigos, "nid[") + 4, InStr(lstrCodigos, "]nid") - (InStr(lstrCodigos, "nid[") + 4))
                gobjDocumento.nidempresa = Mid(lstrCodigos, InStr(lstrCodigos, "emp[") + 4, InStr(lstrCodigos, "]emp") - (InStr(lstrCodigos, "emp[") + 4))
                gobjDocumento.nidusuario = Mid(lstrCodigos, InStr(lstrCodigos, "usu[") + 4, InStr(lstrCodigos, "]usu") - (InStr(lstrCodigos, "usu[") + 4))
                gobjDocumento.nidempresadestino = Mid(lstrCodigos, InStr(lstrCodigos, "ede[") + 4, InStr(lstrCodigos, "]ede") - (InStr(lstrCodigos, "ede[") + 4))
                ' A failure shows a message and leaves the loop; lblnResultado keeps the value
                ' from the entries processed before it.
                If Not gobjDocumento.rechazar(pstrMotivo) Then
                    MsgBox("Error al rechazar los documentos")
                    Exit For
                End If
                lblnResultado = True
            Next
        Else
            lblnResultado = gobjDocumento.rechazar(pstrMotivo)
        End If
        Return lblnResultado

    End Function

    Private Sub tlbarBtnIncidencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIncidencias.Click
        mostrarIncidencias(gobjDocumento)
    End Sub

    Private Sub tlbarBtnImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnImpresion.Click
        ' Shows the wait cursor while the report is built. The dialog opens without blocking, so
        ' the default cursor returns right after it is shown.
        Me.Cursor = Cursors.WaitCursor
        imprimirDocumento()
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Fetches the incidences of the current document from the web service into a new DS_Auxiliar.
    ''' The single-pass loop lets Exit For end the attempt once data arrives. A service exception is
    ''' turned into Nothing and reported as "no incidences".
    ''' </summary>
    Public Function consultarIncidencias() As DS_Auxiliar
        Dim lobjDatos As New DS_Auxiliar
        Dim larrIncidencias() As WSEDIV2Control.Incidencias
        Dim lintI As Integer = 0
        For lintI = 1 To 1
            Try
                larrIncidencias = WS_WSEDIV2Control.IncidenciasConsulta(gobjDocumento.nidempresa, gobjDocumento.nidusuario, gobjDocumento.nid)
                If Not larrIncidencias Is Nothing Then Exit For
            Catch ex As System.Exception
                larrIncidencias = Nothing
            End Try
        Next
        lobjDatos.INCIDENCIAS.Clear()
        If Not larrIncidencias Is Nothing Then
            For lintI = 0 To larrIncidencias.Length - 1
                ' Each row is built from the service fields in this order: emission date, user,
                ' description and issuer.
                lobjDatos.INCIDENCIAS.AddINCIDENCIASRow(larrIncidencias(lintI).FEMISION, larrIncidencias(lintI).NUSUARIO, larrIncidencias(lintI).DESCINC, larrIncidencias(lintI).EMISOR)
            Next
        Else
            MsgBox("No existen incidencias para este documento")
        End If
        lobjDatos.AcceptChanges()
        Return lobjDatos
    End Function

    ''' <summary>
    ''' Builds the print dataset from gobjIncidencias, gobjFirmaExpediente, gobjArchivos and the
    ''' form fields, then shows it in the CrAduanaMultiple report. Any exception ends in a single
    ''' generic message box.
    ''' </summary>
    Private Sub imprimirDocumento()
        Dim lrptReporte As New CrAduanaMultiple
        Dim lblnEvento As Boolean, lobjDatos As DS_Auxiliar, lintI As Integer, lstrObservaciones As String
        Dim lstrArchivoXML As String = gobjDocumento.codigo & ".xml"
        Dim lstrFiltroXML As String = "f" & gobjDocumento.codigo & ".xml"
        lobjDatos = New DS_Auxiliar
        Dim lstrFirma As String = ""
        lblnEvento = False
        lintI = 0
        Dim lstrStyle As String = ""
        Dim strTipoMovimiento As String
        strTipoMovimiento = "No Aplica"
        Dim tmp As String
        Try

            If Not gobjIncidencias Is Nothing Then
                For lintI = 0 To gobjIncidencias.Length - 1
                    lobjDatos.INCIDENCIAS.AddINCIDENCIASRow(gobjIncidencias(lintI).fechaemision, gobjIncidencias(lintI).nombre_usuario, gobjIncidencias(lintI).descripcion, gobjIncidencias(lintI).nombre_empresa)
                Next
            End If

            lintI = 0
            If Not gobjFirmaExpediente Is Nothing Then

                For lintI = 0 To gobjFirmaExpediente.Length - 1
                    ' Every signature becomes one line of company, responsible user, record nid
                    ' and hash. The lines are joined into the single text passed to the print row.
                    lstrFirma = lstrFirma & "Empresa: " & gobjFirmaExpediente(lintI).nombre_empresa & " Responsable: " & gobjFirmaExpediente(lintI).nombre_usuario & "  Expediente: " & gobjFirmaExpediente(lintI).nid.ToString & " Sello Digital:" & gobjFirmaExpediente(lintI).hash & vbNewLine
                Next
            End If


            lintI = 0
            If Not gobjArchivos Is Nothing Then
                For lintI = 0 To gobjArchivos.Length - 1
                    ' The file name fills both the second and the third column; the trailing
                    ' numeric columns are zero and the last one is empty.
                    lobjDatos.ARCHIVOS.AddARCHIVOSRow(gobjArchivos(lintI).nid.ToString, gobjArchivos(lintI).nombre, gobjArchivos(lintI).nombre, gobjArchivos(lintI).descripcion, _
                              0, 0, 0, 0, "")
                Next
            End If
            ' Only document types 11, 12 and 16 print the selected movement text; every other type
            ' prints "No Aplica".
            If gTipoDocumento = 11 Or gTipoDocumento = 12 Or gTipoDocumento = 16 Then
                strTipoMovimiento = Me.cmbTipoMovimiento.Text
            End If
            tmp = "No Aplica"
            If Me.gridEmpresasSeleccionada.Rows.Count > 0 Then
                ' Only the first selected company's NOMBRE is printed, even when several companies
                ' are selected.
                tmp = Me.gridEmpresasSeleccionada.Rows(0).Cells("NOMBRE").Value
            End If
            lobjDatos.ADUANAMULTIPLE_IMPRESION.AddADUANAMULTIPLE_IMPRESIONRow(txtCodigo.Text, dtpFechaDeCreacion.Value, txtEmisor.Text, strTipoMovimiento, txtReferencia.Text, txtReferenciaAduana.Text, Me.txtDocEntrada.Text, tmp, dtpFechaDeInicio.Value, dtpFechaDeFin.Value, lstrFirma, Me.Text.ToUpper, txtDescripcion.Text, gTipoDocumento, Nothing)

            Dim w As New DialogImpresion
            lrptReporte.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperLetter
            lrptReporte.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait

            ' The main report and its first subreport both read from the same dataset, so the
            ' incidence and file tables reach the subreport as well.
            lrptReporte.SetDataSource(lobjDatos)
            lrptReporte.Subreports(0).SetDataSource(lobjDatos)

            w.CrystalReportViewer1.ReportSource = lrptReporte
            w.Show()

        Catch ex As System.Exception
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try

    End Sub

End Class
