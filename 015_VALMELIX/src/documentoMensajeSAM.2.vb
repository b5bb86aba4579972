' Validates the capture form for a SamM3 document and drives its lifecycle through the clDocumento
' and clSamM3 objects held in gobjDocumento and gobjSamM3Documento. Generation creates one
' document per company row in gridEmpresasSeleccionada and records it as a tagged text item in
' lstCodigos. When gblnFueNuevo is set, update, sign and reject rebuild a document object from
' each of those items and act on it; otherwise they act on the single current document.
' gEstadoDocumentoActual both steers validation and is set to ErrorEnDocumento when a server call
' fails. The per-item paths therefore depend on generation having filled lstCodigos first.
Partial Public Class documentoMensajeSAM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks run in a fixed order, and only the first failing one gets an ErrorProvider message,
    ''' so the user sees one problem per attempt. The result stays False unless every check passes.
    ''' The trip is looked up on the web service before the file is examined, and a successful
    ''' lookup also fills txtBuque and txtIdBuque.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim lblnResultado As Boolean = False

        limpiarMensajeroDeError()
        If txtViaje.Text <> "" Then
            If validaExistenciaDeViaje() Then
                If txtArchivo.Text <> "" Then
                    ' For a new document the path in txtArchivo must exist on disk; in other
                    ' states the path is not checked. Because And does not short-circuit,
                    ' existeArchivo is still called in every state and only its result is ignored.
                    If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar And Not mdlGenerales.existeArchivo(txtArchivo.Text) Then
                        errorProviderSAMM3.SetError(txtArchivo, "Ubique su Archivo M3, Archivo M3 no existe")
                    Else
                        ' The extension check uses txtArchivo.Tag rather than the path in Text.
                        If validarExtensionArchivo(txtArchivo.Tag) Then
                            If txtComentarios.Text <> "" Then
                                ' A new document needs at least one selected company row; any
                                ' other state skips that requirement.
                                If (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar And Me.gridEmpresasSeleccionada.Rows.Count > 0) Then
                                    lblnResultado = True
                                ElseIf gEstadoDocumentoActual <> mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar Then
                                    lblnResultado = True
                                Else
                                    lblnResultado = False
                                    errorProviderSAMM3.SetError(Me.gridEmpresasSeleccionada, "Seleccione Maniobrista")
                                End If
                            Else
                                errorProviderSAMM3.SetError(txtComentarios, "Faltan Comentarios")
                            End If
                        Else
                            errorProviderSAMM3.SetError(txtArchivo, "Error de Extension de Archivo, verifique o cambie por : [cualquier prefijo]mppppnnn.ddd")
                        End If
                    End If
                Else
                    errorProviderSAMM3.SetError(txtArchivo, "Ubique su Archivo M3")
                End If
            Else
                errorProviderSAMM3.SetError(txtViaje, "El viaje capturado es incorrecto, verifiquelo en las consultas de programación o histórico de buques")
            End If
        Else
            errorProviderSAMM3.SetError(txtViaje, "Debe capturar Viaje Lorvotix")
        End If

        Return lblnResultado
    End Function
    ''' <summary>
    ''' Counts the dots in the name one character at a time with Mid and rejects only names with two
    ''' or more. For example, "abc.001" has one dot and passes, "a.b.001" has two and fails, and a
    ''' name with no dot passes. An empty or Nothing name gives length 0, so the loop does not run
    ''' and the result is True.
    ''' </summary>
    Function validarExtensionArchivo(ByVal pstrNombre As String) As Boolean
        validarExtensionArchivo = True
        Dim i As Integer
        Dim lstrNombre As String
        Dim lintExtension As Integer
        lstrNombre = ""
        i = 0
        lintExtension = 0
        Dim s As Integer = 1
        Dim lintLongitud As Integer = Len(pstrNombre)
        For i = s To lintLongitud
            lstrNombre = Mid(pstrNombre, i, 1)
            If lstrNombre = "." Then
                lintExtension = lintExtension + 1
            End If
        Next
        If lintExtension > 1 Then
            validarExtensionArchivo = False
        End If
    End Function
    ''' <summary>
    ''' Clears the messages on all four validated controls so that only the error found by the
    ''' current validaDatos run is shown; an empty string removes the icon.
    ''' </summary>
    Private Sub limpiarMensajeroDeError()
        errorProviderSAMM3.SetError(txtViaje, "")
        errorProviderSAMM3.SetError(txtArchivo, "")
        errorProviderSAMM3.SetError(Me.gridEmpresasSeleccionada, "")
        errorProviderSAMM3.SetError(txtComentarios, "")
    End Sub
    ''' <summary>
    ''' Asks the catalog service for programmed vessels matching the trip, with filter "V". Any
    ''' non-Nothing array counts as found, and its first entry fills the vessel name and id boxes. A
    ''' failed first call is repeated once, and an exception from the repeat reaches the caller.
    ''' </summary>
    Private Function validaExistenciaDeViaje() As Boolean
        Dim lobjArrayDeProgramas() As WSEDIV2Catalogos.Programados
        Dim lblnExiste As Boolean = False
        Try
            lobjArrayDeProgramas = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(txtViaje.Value.ToString, "V")
        Catch
            lobjArrayDeProgramas = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(txtViaje.Value.ToString, "V")
        End Try

        If Not (lobjArrayDeProgramas Is Nothing) Then
            txtBuque.Value = lobjArrayDeProgramas(0).nombuque
            txtIdBuque.Value = lobjArrayDeProgramas(0).buque
            lblnExiste = True
        End If
        validaExistenciaDeViaje = lblnExiste
    End Function
    ''' <summary>
    ''' Returns True only when gobjDocumento.consultar succeeds and the assignment fits the mode. By
    ''' default the document must already be assigned to the current user, with ids compared as
    ''' text. With pstrEsAutoasignacion set, nidautoasignado must be empty. A consultar failure
    ''' gives False.
    ''' </summary>
    Private Function validaAutoAsignacion(Optional ByVal pstrEsAutoasignacion As Boolean = False) As Boolean
        Dim lblnResultado As Boolean = True
        If gobjDocumento.consultar Then
            If Not pstrEsAutoasignacion Then
                If gobjDocumento.nidautoasignado <> PAR_DatosUsuario.nidusuario.ToString Then
                    lblnResultado = False
                End If
            Else
                If gobjDocumento.nidautoasignado <> "" Then
                    lblnResultado = False
                End If
            End If
        Else
            lblnResultado = False
        End If
        Return lblnResultado
    End Function

    ''' <summary>
    ''' Saves changes with action "U" and reports success only when the saves return numeric values.
    ''' For a new batch it walks lstCodigos; with an empty list the loop never runs and the result
    ''' is False. Any exception is swallowed and also yields False.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean
        Dim lblnresultado As Boolean = False
        Dim i As Integer
        Dim lstrValorRetorno As String
        Dim strCodigo As String
        lstrValorRetorno = ""
        strCodigo = ""
        Try
            '--> Nuevo
            If gblnFueNuevo Then
                For i = 0 To lstCodigos.Items.Count - 1
                    strCodigo = lstCodigos.Items(i).Text
                    '--> Instancia documento            
                    gobjDocumento = New clDocumento
                    gobjDocumento.tipodocumento = mdlGenerales.enumTipoDeDocumento.samm3
                    ' Session company and user are set first and then replaced by the values
                    ' parsed from the item a few lines below.
                    gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                    gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                    gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
                    gobjDocumento.descripcion = "Documento SamM3"
                    gobjDocumento.asunto = "Documento SamM3"
                    ' Each field is cut out of the tagged item written by generacionDeDocumento:
                    ' the start is just past the opening marker, and the length runs up to the
                    ' closing marker. For "cod[AB1]cod|nid[7]nid…", InStr of "cod[" is 1, so the
                    ' start is 5; "]cod" is at 8, so the length is 8 − 5 = 3, giving "AB1". The
                    ' first occurrence of each marker is used.
                    gobjDocumento.codigo = Mid(strCodigo, InStr(strCodigo, "cod[") + 4, InStr(strCodigo, "]cod") - (InStr(strCodigo, "cod[") + 4))
                    gobjDocumento.nid = Mid(strCodigo, InStr(strCodigo, "nid[") + 4, InStr(strCodigo, "]nid") - (InStr(strCodigo, "nid[") + 4))
                    gobjDocumento.nidempresa = Mid(strCodigo, InStr(strCodigo, "emp[") + 4, InStr(strCodigo, "]emp") - (InStr(strCodigo, "emp[") + 4))
                    gobjDocumento.nidusuario = Mid(strCodigo, InStr(strCodigo, "usu[") + 4, InStr(strCodigo, "]usu") - (InStr(strCodigo, "usu[") + 4))
                    gobjDocumento.nidempresadestino = Mid(strCodigo, InStr(strCodigo, "ede[") + 4, InStr(strCodigo, "]ede") - (InStr(strCodigo, "ede[") + 4))
                    '--> Instancia datos del documento auxiliar SAM M3
                    gobjSamM3Documento = New clSamM3
                    ' The stored auxiliary record is reloaded and then overwritten with the
                    ' current form values, so the form wins over what was saved.
                    gobjSamM3Documento = gobjDocumento.obtenerDocumento()
                    gobjSamM3Documento.comentario = txtComentarios.Text
                    gobjSamM3Documento.buque = txtBuque.Value.ToString
                    gobjSamM3Documento.nidbuque = txtIdBuque.Value.ToString
                    gobjSamM3Documento.nidviaje = txtViaje.Text
                    gobjSamM3Documento.nombrearchivo = txtArchivo.Tag
                    ' filetype is everything after the first dot of the Tag name. For "abc.001",
                    ' InStr gives 4, so Mid starts at 5 and returns "001". With no dot, InStr
                    ' returns 0 and the whole name is kept.
                    gobjSamM3Documento.filetype = Mid(txtArchivo.Tag, InStr(txtArchivo.Tag, ".") + 1, Len(txtArchivo.Tag))
                    gobjSamM3Documento.nidempresadestino = gobjDocumento.nidempresadestino
                    gobjSamM3Documento.empresadestino = Mid(strCodigo, InStr(strCodigo, "nmp[") + 4, InStr(strCodigo, "]nmp") - (InStr(strCodigo, "nmp[") + 4))
                    gobjSamM3Documento.nid = Mid(strCodigo, InStr(strCodigo, "doc[") + 4, InStr(strCodigo, "]doc") - (InStr(strCodigo, "doc[") + 4))
                    gobjSamM3Documento.niddocumento = gobjDocumento.nid
                    '--> Si se actualiza el documento
                    lstrValorRetorno = gobjDocumento.actualizarDocumento(gobjSamM3Documento, "U")
                    ' A numeric return marks a successful save, and only then is the local file
                    ' sent with almacenarArchivo. Any other return flags the document state as an
                    ' error and stops the loop, leaving later items unsaved.
                    If IsNumeric(lstrValorRetorno) Then
                        '--> Carga de arhivo
                        gobjDocumento.almacenarArchivo(txtArchivo.Text, PAR_ControlMensajes.ArchivosLeerRutaLocal, "")
                    Else
                        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
                        lblnresultado = False
                        Exit For
                    End If
                    ' Set after each successful item, so once the loop ends normally the result is
                    ' True.
                    lblnresultado = True
                Next
                '--> Actualizacion sin cambios
            Else
                ' Non-new path: saves the current pair of objects, then reloads the auxiliary
                ' record so nidarchivo reflects what the server holds.
                lstrValorRetorno = gobjDocumento.actualizarDocumento(gobjSamM3Documento, "U")
                If IsNumeric(lstrValorRetorno) Then
                    gobjSamM3Documento = gobjDocumento.obtenerDocumento()
                    If txtArchivo.Text <> "" Then
                        txtArchivo.Tag = gobjSamM3Documento.nidarchivo
                        ' Tag now holds the reloaded nidarchivo instead of the file name. The
                        ' upload runs only when that value is not numeric, so a record that
                        ' already carries a numeric file id is not uploaded again.
                        If Not IsNumeric(txtArchivo.Tag) Then
                            '--> Carga de arhivo
                            gobjDocumento.almacenarArchivo(txtArchivo.Text, PAR_ControlMensajes.ArchivosLeerRutaLocal, "")
                        End If
                    End If
                    lblnresultado = True
                Else
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
                    lblnresultado = False
                End If
            End If
            '--> regresa resultado en caso de actualizacion exitosa 
            actualizacionDeDocumento = lblnresultado
        Catch ex As Exception
            actualizacionDeDocumento = False
        End Try
    End Function
    ''' <summary>
    ''' Returns False only when the main document has an id but its auxiliary record does not; both
    ''' empty or both filled pass.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        Dim lblnResultado As Boolean = True
        If gobjDocumento.nid <> "" And gobjSamM3Documento.nid = "" Then
            lblnResultado = False
        End If
        Return lblnResultado
    End Function
    ''' <summary>
    ''' Creates one document per selected company row and records each one in lstCodigos, which is
    ''' cleared first so it holds only this run. Success requires as many lstCodigos items as grid
    ''' rows, so any early stop leaves the result False. With zero rows, 0 equals 0 and the result
    ''' is True. Exceptions give False.
    ''' </summary>
    Private Function generacionDeDocumento() As Boolean
        Dim lblnresultado As Boolean = False
        Dim lobjArrayDeProgramas() As WSEDIV2Catalogos.Programados
        Dim i As Integer
        Dim lstrValorRetorno As String
        Dim strCodigo As String
        lstrValorRetorno = ""
        strCodigo = ""
        lstCodigos.Clear()
        Try
            For i = 0 To Me.gridEmpresasSeleccionada.Rows.Count - 1
                '--> Instancia documento            
                gobjDocumento = New clDocumento
                gobjDocumento.tipodocumento = mdlGenerales.enumTipoDeDocumento.samm3
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
                gobjDocumento.descripcion = "Documento SamM3"
                gobjDocumento.asunto = "Documento SamM3"
                gobjDocumento.nidempresadestino = CStr(Me.gridEmpresasSeleccionada.Rows(i).Cells("NID").Value)
                ' obtenerCodigoDeDocumento is called before the id check below, and the row
                ' continues only when gobjDocumento.nid is non-empty afterwards.
                strCodigo = gobjDocumento.obtenerCodigoDeDocumento
                '--> Instancia datos del documento auxiliar SAM M3

                If gobjDocumento.nid <> "" Then
                    gobjSamM3Documento = New clSamM3
                    gobjSamM3Documento.comentario = txtComentarios.Text
                    ' When the vessel box is empty the trip is looked up again. A Nothing reply
                    ' aborts the whole run with False, and any items already added to lstCodigos
                    ' are kept.
                    If txtBuque.Value Is Nothing Then
                        lobjArrayDeProgramas = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(txtViaje.Value.ToString, "V")
                        If Not (lobjArrayDeProgramas Is Nothing) Then
                            gobjSamM3Documento.buque = lobjArrayDeProgramas(0).nombuque
                            gobjSamM3Documento.nidbuque = lobjArrayDeProgramas(0).buque
                            txtBuque.Value = lobjArrayDeProgramas(0).nombuque
                            txtIdBuque.Value = lobjArrayDeProgramas(0).buque
                        Else
                            Return False
                        End If
                    Else
                        gobjSamM3Documento.buque = txtBuque.Value.ToString
                        gobjSamM3Documento.nidbuque = txtIdBuque.Value.ToString
                    End If
                    gobjSamM3Documento.nidviaje = txtViaje.Text
                    gobjSamM3Documento.nombrearchivo = txtArchivo.Tag
                    gobjSamM3Documento.nidarchivo = ""
                    gobjSamM3Documento.filetype = Mid(txtArchivo.Tag, InStr(txtArchivo.Tag, ".") + 1, Len(txtArchivo.Tag))
                    gobjSamM3Documento.nidempresadestino = gobjDocumento.nidempresadestino
                    gobjSamM3Documento.empresadestino = CStr(Me.gridEmpresasSeleccionada.Rows(i).Cells("NOMBRE").Value)

                    ' The auxiliary id starts empty; the numeric value returned by
                    ' generarDocumento becomes its id below.
                    gobjSamM3Documento.nid = ""
                    gobjSamM3Documento.niddocumento = gobjDocumento.nid
                    '--> Si se genera documento
                    lstrValorRetorno = gobjDocumento.generarDocumento(gobjSamM3Documento)
                    If IsNumeric(lstrValorRetorno) Then
                        txtEstado.Text = gobjDocumento.nombre_estadodoc
                        txtCodigo.Text = strCodigo
                        gobjSamM3Documento.nid = lstrValorRetorno
                        ' Packs the ids into one tagged text item. Update, sign and reject parse
                        ' these same markers back out, so the marker names here and there must
                        ' stay in step.
                        lstCodigos.Items.Add("cod[" & strCodigo & "]cod|nid[" & gobjDocumento.nid & "]nid|doc[" & gobjSamM3Documento.nid & _
                            "]doc|emp[" & gobjDocumento.nidempresa & "]emp|usu[" & gobjDocumento.nidusuario & "]usu|ede[" & gobjDocumento.nidempresadestino & "]ede|nmp[" & gobjSamM3Documento.empresadestino & "]nmp")
                        ' Assignment, file upload and reload all follow a successful generation
                        ' for this company, before the loop moves to the next row.
                        autoasignarDocumento()
                        '--> Carga de arhivo
                        gobjDocumento.almacenarArchivo(txtArchivo.Text, PAR_ControlMensajes.ArchivosLeerRutaLocal, "")
                        gobjSamM3Documento = gobjDocumento.obtenerDocumento()
                    Else
                        ' A failure on any row flags the error state and stops the loop; rows
                        ' already generated keep their lstCodigos items.
                        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
                        Exit For
                    End If
                Else
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ErrorEnDocumento
                    Exit For
                End If
            Next
            ' Each successful row adds exactly one item, so equal counts mean no row stopped the
            ' loop.
            If (lstCodigos.Items.Count = Me.gridEmpresasSeleccionada.Rows.Count) Then
                lblnresultado = True
            End If
            Return lblnresultado
        Catch ex As Exception
            Return False
        End Try
    End Function
    Private Function generacionDeDocumentoDetalle() As Boolean

    End Function

    ''' <summary>
    ''' Signs each document recorded in lstCodigos or, for a non-new document, the current
    ''' gobjDocumento. In the batch path the emitter name from txtEmisor is set before signing. The
    ''' first failure shows a message and ends the loop, and items before it are not revisited. An
    ''' empty lstCodigos returns False.
    ''' </summary>
    Private Function firmarDocumento() As Boolean
        Dim lblnresultado As Boolean = False
        Dim i As Integer
        Dim lstrValorRetorno As String
        Dim strCodigo As String
        lstrValorRetorno = ""
        strCodigo = ""
        '--> Nuevo
        If gblnFueNuevo Then
            For i = 0 To lstCodigos.Items.Count - 1
                strCodigo = lstCodigos.Items(i).Text
                '--> Instancia documento            
                gobjDocumento = New clDocumento
                gobjDocumento.tipodocumento = mdlGenerales.enumTipoDeDocumento.samm3
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
                gobjDocumento.nombre_usuario = Me.txtEmisor.Text
                gobjDocumento.descripcion = "Documento SamM3"
                gobjDocumento.asunto = "Documento SamM3"
                ' Same marker parsing as in actualizacionDeDocumento, applied to the same
                ' lstCodigos items.
                gobjDocumento.codigo = Mid(strCodigo, InStr(strCodigo, "cod[") + 4, InStr(strCodigo, "]cod") - (InStr(strCodigo, "cod[") + 4))
                gobjDocumento.nid = Mid(strCodigo, InStr(strCodigo, "nid[") + 4, InStr(strCodigo, "]nid") - (InStr(strCodigo, "nid[") + 4))
                gobjDocumento.nidempresa = Mid(strCodigo, InStr(strCodigo, "emp[") + 4, InStr(strCodigo, "]emp") - (InStr(strCodigo, "emp[") + 4))
                gobjDocumento.nidusuario = Mid(strCodigo, InStr(strCodigo, "usu[") + 4, InStr(strCodigo, "]usu") - (InStr(strCodigo, "usu[") + 4))
                gobjDocumento.nidempresadestino = Mid(strCodigo, InStr(strCodigo, "ede[") + 4, InStr(strCodigo, "]ede") - (InStr(strCodigo, "ede[") + 4))
                If Not gobjDocumento.firmar("", "") Then
                    MsgBox("Error al firmar los documentos")
                    lblnresultado = False
                    Exit For
                End If
                lblnresultado = True
            Next
            '--> Actualizacion sin cambios
        Else
            ' The non-new path signs only the current document and shows no message on failure.
            lblnresultado = gobjDocumento.firmar("", "")
        End If
        firmarDocumento = lblnresultado
    End Function
    ''' <summary>
    ''' Rejects with the same batch-or-single split as firmarDocumento, passing pstrMotivo unchanged
    ''' to every document. The first failed rejection shows a message and stops the loop, and an
    ''' empty lstCodigos gives False.
    ''' </summary>
    Private Function rechazarDocumento(ByVal pstrMotivo As String) As Boolean
        Dim lblnresultado As Boolean = False
        Dim i As Integer
        Dim lstrValorRetorno As String
        Dim strCodigo As String
        lstrValorRetorno = ""
        strCodigo = ""
        '--> Nuevo
        If gblnFueNuevo Then
            For i = 0 To lstCodigos.Items.Count - 1
                strCodigo = lstCodigos.Items(i).Text
                '--> Instancia documento            
                gobjDocumento = New clDocumento
                gobjDocumento.tipodocumento = mdlGenerales.enumTipoDeDocumento.samm3
                gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
                gobjDocumento.nombre_usuario = Me.txtEmisor.Text
                gobjDocumento.descripcion = "Documento SamM3"
                gobjDocumento.asunto = "Documento SamM3"
                gobjDocumento.codigo = Mid(strCodigo, InStr(strCodigo, "cod[") + 4, InStr(strCodigo, "]cod") - (InStr(strCodigo, "cod[") + 4))
                gobjDocumento.nid = Mid(strCodigo, InStr(strCodigo, "nid[") + 4, InStr(strCodigo, "]nid") - (InStr(strCodigo, "nid[") + 4))
                gobjDocumento.nidempresa = Mid(strCodigo, InStr(strCodigo, "emp[") + 4, InStr(strCodigo, "]emp") - (InStr(strCodigo, "emp[") + 4))
                gobjDocumento.nidusuario = Mid(strCodigo, InStr(strCodigo, "usu[") + 4, InStr(strCodigo, "]usu") - (InStr(strCodigo, "usu[") + 4))
                gobjDocumento.nidempresadestino = Mid(strCodigo, InStr(strCodigo, "ede[") + 4, InStr(strCodigo, "]ede") - (InStr(strCodigo, "ede[") + 4))
                If Not gobjDocumento.rechazar(pstrMotivo) Then
                    MsgBox("Error al rechazar los documentos")
                    lblnresultado = False
                    Exit For
                End If
                lblnresultado = True
            Next
            '--> Actualizacion sin cambios
        Else
            lblnresultado = gobjDocumento.rechazar(pstrMotivo)
        End If
        rechazarDocumento = lblnresultado
    End Function
    ''' <summary>
    ''' Queries incidents for the document currently in gobjDocumento, using its company, user and
    ''' id; after a batch loop, that is the last document processed.
    ''' </summary>
    Public Function consultarIncidencias() As VALMELIX.DS_AuxDoctoSamM3
        '--> Instancia objeto incidencias
        Dim lobjArrIncidencias() As WSEDIV2Control.Incidencias = Nothing
        Dim lDST_Retorno As New VALMELIX.DS_AuxDoctoSamM3
        Dim i As Integer
        ' A single attempt. An exception is passed on to the caller.
        For i = 1 To 1
            Try
                lobjArrIncidencias = WS_WSEDIV2Control.IncidenciasConsulta(gobjDocumento.nidempresa, gobjDocumento.nidusuario, gobjDocumento.nid)
                If Not lobjArrIncidencias Is Nothing Then
                    Exit For
                End If
            Catch ex As Exception
                Throw
            End Try
        Next
        '--> carga de dataset
        lDST_Retorno.INCIDENCIAS.Clear()
        If Not lobjArrIncidencias Is Nothing Then
            For i = 0 To lobjArrIncidencias.Length - 1
                ' Adds one table row per incident, passing emission date, user, description and
                ' emitter in that order.
                lDST_Retorno.INCIDENCIAS.AddINCIDENCIASRow(lobjArrIncidencias(i).FEMISION, lobjArrIncidencias(i).NUSUARIO, lobjArrIncidencias(i).DESCINC, lobjArrIncidencias(i).EMISOR)
            Next
        Else
            ' Shown when the query returned no incidents. An empty array
            ' shows nothing and returns an empty table.
            MsgBox("No existen incidencias para este documento")
        End If
        ' AcceptChanges marks the loaded rows as unchanged, so the caller sees no pending inserts.
        lDST_Retorno.AcceptChanges()
        Return lDST_Retorno
    End Function

End Class
