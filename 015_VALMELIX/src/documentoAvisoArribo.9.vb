' Validates and outputs a vessel arrival notice held in the form's shared objects `gobjDocumento`
' and `gobjAvisoDeArribo`. The validation functions check the operations grid, the cargo text
' boxes, the maniobrista grid, the vessel lookup and the assignment permissions, and each returns
' a Boolean for its caller to act on. For printing, `crearDocumentoParaImpresion` first gets the
' incidents dataset from `consultarIncidencias`, then adds the header, maniobrista, operation and
' attachment rows, and `imprimirDocumento` hands the result to a Crystal Reports viewer. For
' signing, `crearDocumentoParaFirma` must write the XML file before `firmarDocumentoDigitalmente`
' starts the signing process. Focus handlers select field text and clear a hidden id when its
' visible text is emptied.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinStatusBar
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
Imports System.Runtime.InteropServices
Imports Chilkat
Imports Infragistics.Win.UltraWinToolbars


Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Metodo para validar si todas las operaciones del buque, 
    ''' tienen el recurso correspondiente selecionado.
    ''' </summary>
    ''' <returns>Regresa un boolean si la validacion fue exitosa o no</returns>
    Private Function validaCarga() As Boolean
        ' Holds every operation description, uppercased and joined with no separator, so the
        ' substring searches below only tell whether any operation mentions a word, not which one.
        Dim strOperacionesConcatenadas As String = ""
        Dim i As Integer = 0
        Dim blnEsCompleto As Boolean = True
        Dim blnTieneCargaOCab As Boolean = False
        Dim blnTieneCargaImpo As Boolean = False
        Dim blnTieneCabotaje As Boolean = False

        ' With no operation rows nothing is checked, and the method returns True.
        If gridSeleccion_Operaciones_Buque.Rows.Count > 0 Then
            For i = 0 To gridSeleccion_Operaciones_Buque.Rows.Count - 1
                strOperacionesConcatenadas = strOperacionesConcatenadas + gridSeleccion_Operaciones_Buque.Rows(i).Cells("DESCRIPCION").Value.ToString.ToUpper

            Next
            ' Because "DESCARGA" itself contains "CARGA", this condition is true exactly when some
            ' operation mentions "CARGA"; the coastal checks in the Else branch run only when no
            ' operation does.
            If InStr(strOperacionesConcatenadas, "DESCARGA", CompareMethod.Text) > 0 Or InStr(strOperacionesConcatenadas, "CARGA", CompareMethod.Text) > 0 Then
                ' When some operation contains "DESCARGA", the import fields are checked. The
                ' export fields are checked when some "CARGA" remains outside every "DESCARGA".
                If InStr(strOperacionesConcatenadas, "DESCARGA", CompareMethod.Text) > 0 Then
                    ' This flag and `blnTieneCargaOCab` are set but do not decide the result,
                    ' which depends only on the empty-field checks and `blnTieneCabotaje`.
                    blnTieneCargaImpo = True
                    ' All four import fields must be non-empty; `Or` evaluates every comparison,
                    ' and one empty field is enough to fail.
                    If txtIDTipo_Carga_Impo.Text = "" Or txtDescrip_CargaImpo.Text = "" Or txtTonelaje_Estimado_Impo.Text = "" Or txtDescarga_Prevista_Impo.Text = "" Then
                        blnEsCompleto = False
                    End If
                End If
                ' Example: descriptions "DESCARGA GRANEL" and "CARGA GENERAL" join into "DESCARGA
                ' GRANELCARGA GENERAL"; removing "DESCARGA" leaves " GRANELCARGA GENERAL", which
                ' still contains "CARGA", so the export fields are checked as well. A lone
                ' "DESCARGA" leaves nothing to match and skips them.
                If InStr(Replace(strOperacionesConcatenadas, "DESCARGA", ""), "CARGA", CompareMethod.Text) > 0 Then
                    blnTieneCargaOCab = True
                    If txtIDTipo_Carga_Expo.Text = "" Or txtDescrip_CargaExpo.Text = "" Or txtTonelaje_Estimado_Expo.Text = "" Or txtCarga_Prevista_Expo.Text = "" Then
                        blnEsCompleto = False
                    End If
                End If


            Else
                ' Example: a single operation "CABOTAJE DE ENTRADA" has no "CARGA", so it reaches
                ' this branch and only the four incoming coastal fields must be filled.
                If InStr(strOperacionesConcatenadas, "CABOTAJE DE ENTRADA", CompareMethod.Text) > 0 Then
                    blnTieneCabotaje = True
                    If txtIDTipo_Carga_Cab_En.Text = "" Or txtDescrip_Carga_Cab_En.Text = "" Or txtTonelaje_Estimado_Cab_En.Text = "" Or txtDescarga_Prevista_Cab_En.Text = "" Then
                        blnEsCompleto = False
                    End If
                End If
                ' Incoming and outgoing coastal checks are independent; when both phrases appear,
                ' both groups of fields must be filled.
                If InStr(strOperacionesConcatenadas, "CABOTAJE DE SALIDA", CompareMethod.Text) > 0 Then
                    blnTieneCabotaje = True
                    If txtIDTipo_Carga_CabSal.Text = "" Or txtDescrip_Carga_Cab_Sal.Text = "" Or txtTonelaje_Estimado_Cab_Sal.Text = "" Or txtDescarga_Prevista_Cab_Sal.Text = "" Then
                        blnEsCompleto = False
                    End If

                End If


            End If
        End If

        ' This last step can only turn a passing result into a failure; it never makes an
        ' incomplete form pass.
        If blnEsCompleto Then
            If (blnTieneCargaImpo = True Or blnTieneCargaImpo = True) And blnTieneCabotaje = True Then
                blnEsCompleto = False
            End If
        End If
        Return blnEsCompleto
    End Function

    ''' <summary>
    ''' Metodo para validar si todas las operaciones que necesitan soporte, 
    ''' tienen su maniobrista correspondiente.
    ''' </summary>
    ''' <returns>Regresa un boolean si la validacion es exitosa</returns>
    Private Function validaManiobrista() As Boolean
        ' Counts how many operation rows ask for a maniobrista, summing the flag column as
        ' integers.
        Dim intTotalOperacionesConManiobrista As Integer = 0
        Dim i As Integer = 0
        Dim strValor As String
        Dim blnEsCompleto As Boolean = True


        If gridSeleccion_Operaciones_Buque.Rows.Count > 0 Then
            For i = 0 To gridSeleccion_Operaciones_Buque.Rows.Count - 1
                ' Prefixing "0" lets an empty or Nothing cell convert to 0 instead of failing in
                ' `CInt`; for example "1" becomes "01", which converts to 1.
                strValor = "0" & gridSeleccion_Operaciones_Buque.Rows(i).Cells("REQUIERE_MANIOBRISTA").Value
                intTotalOperacionesConManiobrista = intTotalOperacionesConManiobrista + CInt(strValor)
            Next

            ' Fails only when at least one operation needs a maniobrista and none has been
            ' selected; how many are selected does not matter once there is one.
            If intTotalOperacionesConManiobrista > 0 And gridSeleccion_Maniobrista.Rows.Count = 0 Then
                blnEsCompleto = False
            End If

        End If

        Return blnEsCompleto
    End Function

    ''' <summary>
    ''' Metodo para validar si el buque con el que esta trabajando
    ''' todavia existe en la base de datos.
    ''' </summary>
    ''' <returns>Regresa un boolean si la validacion fue exitosa o no</returns>
    Private Function validaBuque() As Boolean
        ' Documents processed by any other company skip the check and pass.
        Dim blnEsCompleto As Boolean = True
        Dim strRespuesta As String = ""
        Const EMPRESA_PRINCIPAL As String = "1"
        'solo compara si el documento esta asignado a la empresa principal. 
        'razon: de momento solo esa empresa tiene acceso a la tabla de buques.
        If (gobjDocumento.nidempresa_proceso = EMPRESA_PRINCIPAL) Then
            ' Both the vessel id and the vessel name must be present; either one empty fails
            ' without a lookup.
            If (gobjAvisoDeArribo.nidbuque = "" Or gobjAvisoDeArribo.nombre_buque = "") Then
                blnEsCompleto = False
            Else
                If (gobjAvisoDeArribo.nidbuque <> "") Then
                    ' Looks up the current name for the stored id in the BUQUES table; an empty
                    ' answer means the id was not found.
                    strRespuesta = mdlGenerales.obtenerNombrePorNid("BUQUES", gobjAvisoDeArribo.nidbuque)
                    ' The stored name must match the looked-up name exactly, so a vessel renamed
                    ' after the notice was filled also fails.
                    If strRespuesta = "" Or strRespuesta <> gobjAvisoDeArribo.nombre_buque Then blnEsCompleto = False
                End If
            End If
        End If
        Return blnEsCompleto
    End Function

    ''' <summary>
    ''' Valida si el documento si se encuentra correctamente auto-asignado
    ''' al usuario correcto
    ''' </summary>
    ''' <returns> un valor boolean con el resultado de la validacion</returns>
    Private Function validaAutoAsignacion(Optional ByVal pstrEsAutoasignacion As Boolean = False) As Boolean
        ' When `gblnSeHabilitaParaRectificar` is set, none of the checks below run and the result
        ' is True.
        Dim blnEsCorrecto As Boolean = True
        'validar si no se violenta los permisos del usario lector/consultor
        If Not gblnSeHabilitaParaRectificar Then
            ' A document the user may not consult fails no matter which mode was requested.
            If gobjDocumento.consultar Then
                ' In the normal mode the document must already be assigned to the logged-in user,
                ' compared as strings against the user id.
                If pstrEsAutoasignacion = False Then
                    If gobjDocumento.nidautoasignado <> PAR_DatosUsuario.nidusuario.ToString Then
                        blnEsCorrecto = False
                    End If
                Else
                    ' In self-assignment mode the check is reversed: the document must not be
                    ' assigned to anyone yet.
                    If gobjDocumento.nidautoasignado <> "" Then
                        'si se quiere autoasignar el documento es porque debe de estar libre ( no asignado)
                        blnEsCorrecto = False
                    End If
                End If
            Else
                blnEsCorrecto = False
            End If
        End If
        Return blnEsCorrecto
    End Function

    ''' <summary>
    ''' Metodo generico para firmar un documento.
    ''' </summary>
    ''' <returns>Regresa un boolean si se logro firmar el documento o no</returns>
    Private Function firmarDocumento() As Boolean
        Dim blnFirma As Boolean = False
        ' Returns the document object's own result unchanged; no validation is done here, so
        ' callers run the validation functions first.
        blnFirma = gobjDocumento.firmar("", "")
        Return blnFirma
    End Function

    ''' <summary>
    ''' Metodo generico para rechazar un documento
    ''' </summary>
    ''' <param name="pstrMotivo">Recibe como parametro un string con el motivo
    ''' por el cual se rechaza el documento</param>
    ''' <returns>Regresa un boolean si se logro rechazar el documento o no</returns>
    Private Function rechazarDocumento(pstrMotivo As String) As Boolean
        Dim blnFirma As Boolean = False
        ' Passes the reason through unchanged and returns whatever `rechazar` reports.
        blnFirma = gobjDocumento.rechazar(pstrMotivo)
        Return blnFirma
    End Function

    ''' <summary>
    ''' Metodo para imprimir el documento
    ''' </summary>
    Private Sub imprimirDocumento()
        Dim myReportDocument As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim dsImpresion As System.Data.DataSet
        Dim objDialogo As DialogImpresion
        Dim strNombreDoc As String
        Dim strNombredocF As String
        ' The report is created before the data is built so it can be closed and disposed in both
        ' failure paths below.
        myReportDocument = New CrAvisoArribo()
        Dim strRuta As String = ""
        Dim blnFirmaElectronica As Boolean = False


        strNombreDoc = gobjDocumento.codigo & ".xml"
        strNombredocF = "f" & gobjDocumento.codigo & ".xml"

        ' The wait cursor covers building the dataset, which includes service calls and attachment
        ' downloads, and is restored after the Try whatever the outcome.
        Cursor = Cursors.WaitCursor
        Try
            ' Returns Nothing when building failed; in that case the builder has already shown the
            ' error message.
            dsImpresion = crearDocumentoParaImpresion()
            If dsImpresion IsNot Nothing Then
                objDialogo = New DialogImpresion
                myReportDocument.PrintOptions.PaperSize = PaperSize.PaperLetter
                myReportDocument.PrintOptions.PaperOrientation = PaperOrientation.Portrait
                myReportDocument.SetDataSource(dsImpresion)
                objDialogo.CrystalReportViewer1.ReportSource = myReportDocument
                ' `Show` opens the viewer without blocking, so the report is not disposed on the
                ' success path; it stays bound to the viewer.
                objDialogo.Show()
            Else
                ' The report is released here because no viewer will use it.
                myReportDocument.Close()
                myReportDocument.Dispose()
            End If

        Catch ex As Exception
            ' Any exception while loading the data source or opening the viewer frees the report
            ' and shows a generic message instead of the exception text.
            myReportDocument.Close()
            myReportDocument.Dispose()
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Metodo para consultar las incidencias registradas del documento.
    ''' </summary>
    ''' <returns>Regresa un dataset con las incidencias del documento</returns>
    Public Function consultarIncidencias() As DS_AuxDoctoAvisoArribo
        Dim dsIncidencias As DS_AuxDoctoAvisoArribo
        Dim intIntento As Integer
        Dim arrIncidencias As WSEDIV2Control.Incidencias() = Nothing
        dsIncidencias = New DS_AuxDoctoAvisoArribo

        ' The loop makes exactly one attempt. A service exception is passed on to the caller.
        For intIntento = 1 To 1
            Try
                ' Asks the service for the incidents of this document, identified by company, user
                ' and document id.
                arrIncidencias = WS_WSEDIV2Control.IncidenciasConsulta(gobjDocumento.nidempresa, gobjDocumento.nidusuario, gobjDocumento.nid)
                If arrIncidencias IsNot Nothing Then
                    Exit For
                End If
            Catch ex As Exception
                Throw
            End Try
        Next

        ' The dataset is newly created, so clearing only ensures the incidents table starts empty.
        dsIncidencias.INCIDENCIAS.Clear()
        If arrIncidencias IsNot Nothing Then
            For intIntento = 0 To arrIncidencias.Length - 1
                ' Each incident becomes one row with emission date, user name, description and
                ' issuer, in the service's array order.
                dsIncidencias.INCIDENCIAS.AddINCIDENCIASRow(arrIncidencias(intIntento).FEMISION, arrIncidencias(intIntento).NUSUARIO, arrIncidencias(intIntento).DESCINC, arrIncidencias(intIntento).EMISOR)
            Next
        Else
            ' This message appears whenever the service returned Nothing, including
            ' during printing. An empty array adds no rows and shows no message.
            MsgBox("No existen incidencias para este documento")
        End If
        ' Marks the rows as unchanged so later callers see them as loaded data rather than pending
        ' inserts.
        dsIncidencias.AcceptChanges()
        Return dsIncidencias
    End Function

    ''' <summary>
    ''' Metodo para armar el dataset que se envia a la impresion del documento.
    ''' </summary>
    ''' <returns>Regresa el dataset para impresion, o Nothing si hubo un error</returns>
    Private Function crearDocumentoParaImpresion() As DataSet
        Dim bytArchivo As Byte()
        Dim avisoArriboImpresionRow As DataRow()
        ' This new dataset is replaced at once by the one from `consultarIncidencias`, so printing
        ' builds on top of the incidents table.
        Dim dsImpresion As DS_AuxDoctoAvisoArribo = New DS_AuxDoctoAvisoArribo
        Dim intUltimo As Integer = 0
        Dim i As Integer = 0
        Dim strRutaArchivo As String
        Try
            ' An exception from the incidents service lands in this method's Catch, so printing
            ' stops and `imprimirDocumento` receives Nothing.
            dsImpresion = consultarIncidencias()

            'Limpiar documento
            dsImpresion.AVISOARRIBO_IMPRESION.Clear()
            dsImpresion.AVISOARRIBO_IMPRESION.AcceptChanges()
            dsImpresion.AVISOARRIBO_MAN_IMPRESION.Clear()
            dsImpresion.AVISOARRIBO_MAN_IMPRESION.AcceptChanges()
            dsImpresion.AVISOARRIBO_OP_BUQUE_IMPRESION.Clear()
            dsImpresion.AVISOARRIBO_OP_BUQUE_IMPRESION.AcceptChanges()
            dsImpresion.AVISOARRIBO_ANEXO_IMPRESION.Clear()
            dsImpresion.AVISOARRIBO_ANEXO_IMPRESION.AcceptChanges()
            dsImpresion.AVISOARRIBO_IMPRESION.AcceptChanges()

            'Recuperar informacion del documento
            dsImpresion.AVISOARRIBO_IMPRESION.AddAVISOARRIBO_IMPRESIONRow(gobjDocumento.codigo,
                                                                         gobjDocumento.fechacreacion,
                                                                         gobjDocumento.nombre_usuario,
                                                                         gobjAvisoDeArribo.nidviaje,
                                                                         gobjAvisoDeArribo.nidbuque,
                                                                         gobjAvisoDeArribo.nombre_buque,
                                                                         gobjAvisoDeArribo.bandera,
                                                                         gobjAvisoDeArribo.trb,
                                                                         gobjAvisoDeArribo.trn,
                                                                         gobjAvisoDeArribo.eslora,
                                                                         gobjAvisoDeArribo.calado,
                                                                         gobjAvisoDeArribo.letrallamada,
                                                                         gobjAvisoDeArribo.manga,
                                                                         gobjAvisoDeArribo.fechaeta,
                                                                         gobjAvisoDeArribo.fechaetf,
                                                                         gobjAvisoDeArribo.pais_origen,
                                                                         gobjAvisoDeArribo.pais_destino,
                                                                         gobjAvisoDeArribo.puerto_origen,
                                                                         gobjAvisoDeArribo.puerto_destino,
                                                                         gobjAvisoDeArribo.facturar,
                                                                         gobjAvisoDeArribo.cargaimpo,
                                                                         gobjAvisoDeArribo.cargaexpo,
                                                                         gobjAvisoDeArribo.desccargaimpo,
                                                                         gobjAvisoDeArribo.desccargaexpo,
                                                                         gobjAvisoDeArribo.tonelaje_impo,
                                                                         gobjAvisoDeArribo.tonelaje_expo,
                                                                         gobjAvisoDeArribo.descargaxdia,
                                                                         gobjAvisoDeArribo.cargaxdia,
                                                                         gobjAvisoDeArribo.mmsi,
                                                                         gobjAvisoDeArribo.nombreRemolcador,
                                                                         gobjAvisoDeArribo.nombrePilotos,
                                                                         gobjAvisoDeArribo.cargaCabEnt,
                                                                         gobjAvisoDeArribo.cargaCabSal,
                                                                         gobjAvisoDeArribo.descCargaCabEnt,
                                                                         gobjAvisoDeArribo.descCargaCabSal,
                                                                         gobjAvisoDeArribo.tonelajeCabEnt,
                                                                         gobjAvisoDeArribo.tonelajeCabsal,
                                                                         gobjAvisoDeArribo.descargaxDiaCabEnt,
                                                                         gobjAvisoDeArribo.cargaxDiaCabSal,
                                                                         gobjAvisoDeArribo.observaciones,
                                                                         gobjAvisoDeArribo.FirmaElectronica)

            dsImpresion.AVISOARRIBO_IMPRESION.AcceptChanges()
            ' A `Select` with no filter returns every header row; since the table was cleared and
            ' one row added, element 0 is this document's header, used below as the parent of
            ' every child row.
            avisoArriboImpresionRow = dsImpresion.AVISOARRIBO_IMPRESION.Select

            ' AGREGAR MANIOBRISTAS AL DATASET
            If gobjAvisoDeArribo.Maniobristas IsNot Nothing AndAlso gobjAvisoDeArribo.Maniobristas.Length > 0 Then
                ' Also replaces the form-level maniobrista array with the document's array as a
                ' side effect of printing.
                gobjManiobristas = gobjAvisoDeArribo.Maniobristas
                intUltimo = gobjAvisoDeArribo.Maniobristas.Length - 1
                For i = 0 To intUltimo
                    ' Nothing entries in the array are skipped, so the printed list can be shorter
                    ' than the array.
                    If gobjManiobristas(i) IsNot Nothing Then
                        dsImpresion.AVISOARRIBO_MAN_IMPRESION.AddAVISOARRIBO_MAN_IMPRESIONRow(avisoArriboImpresionRow(0), gobjManiobristas(i).nidempresa, gobjManiobristas(i).nombre_maniobrista)
                        dsImpresion.AVISOARRIBO_MAN_IMPRESION.AcceptChanges()
                    End If
                Next
            End If

            ' AGREGAR OPERACIONES AL DATASET
            If gobjAvisoDeArribo.Operaciones IsNot Nothing AndAlso gobjAvisoDeArribo.Operaciones.Length > 0 Then
                ' As with maniobristas, the form-level operations array is overwritten with the
                ' document's array.
                gobjOperaciones = gobjAvisoDeArribo.Operaciones
                intUltimo = gobjAvisoDeArribo.Operaciones.Length - 1
                For i = 0 To intUltimo
                    If gobjOperaciones(i) IsNot Nothing Then
                        dsImpresion.AVISOARRIBO_OP_BUQUE_IMPRESION.AddAVISOARRIBO_OP_BUQUE_IMPRESIONRow(avisoArriboImpresionRow(0), gobjOperaciones(i).nidbuqueoperacion, gobjOperaciones(i).nombre_operacion)
                        dsImpresion.AVISOARRIBO_OP_BUQUE_IMPRESION.AcceptChanges()
                    End If
                Next
            End If

            ' AGREGAR ANEXOS AL DATASET
            If gobjAvisoDeArribo.Anexos IsNot Nothing AndAlso gobjAvisoDeArribo.Anexos.Length > 0 Then
                gobjAnexos = gobjAvisoDeArribo.Anexos
                intUltimo = gobjAvisoDeArribo.Anexos.Length - 1
                For i = 0 To intUltimo
                    If gobjAnexos(i) IsNot Nothing Then
                        ' Each attachment is fetched by id and name into a local file; the
                        ' returned path is read back so the file contents are embedded in the
                        ' dataset.
                        strRutaArchivo = mdlGenerales.obtenerDocumentoDeWs(gobjAnexos(i).nidarchivo, gobjAnexos(i).nombrearchivo)
                        ' An attachment whose download gives an empty path or a missing file is
                        ' left out without any message.
                        If strRutaArchivo <> "" AndAlso File.Exists(strRutaArchivo) Then
                            bytArchivo = File.ReadAllBytes(strRutaArchivo)
                            dsImpresion.AVISOARRIBO_ANEXO_IMPRESION.AddAVISOARRIBO_ANEXO_IMPRESIONRow(avisoArriboImpresionRow(0), gobjAnexos(i).nidarchivo, gobjAnexos(i).nombrearchivo, gobjAnexos(i).descripcion, bytArchivo)
                            dsImpresion.AVISOARRIBO_ANEXO_IMPRESION.AcceptChanges()
                        End If
                    End If
                Next
            End If

            dsImpresion.AcceptChanges()
            crearDocumentoParaImpresion = dsImpresion

        Catch ex As Exception
            ' Any failure, including a service error from the incidents query, shows the exception
            ' text and makes the method return Nothing.
            MsgBox(ex.Message)
            crearDocumentoParaImpresion = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Metodo para manejar el evento Click de botón salir. 
    ''' ejecuta un refresh de la lista principal, para actualizar su estado
    ''' </summary>
    Private Sub Salir()
        ' The parent list is refreshed only when there is a parent form and something was changed,
        ' avoiding a query on a plain close.
        If gobjParent IsNot Nothing And gblnHuboCambios Then
            gobjParent.ejecutarConsulta()
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' Builds the dataset that is signed, with ids alongside names, and saves it as XML under the
    ''' ORIGINAL folder of the application's startup path; no attachment rows are added, although
    ''' the attachment table is cleared.
    ''' </summary>
    Private Function crearDocumentoParaFirma(ByVal pArchivoOriginal As Object) As DataSet
        Dim dsImpresion As DS_doctoAvisoArribo = New DS_doctoAvisoArribo
        Dim avisoArriboImpresionRow As DataRow() = Nothing
        Dim i As Integer = 0
        Dim int_Maniobrista As Integer = 0
        Try
            'Limpiar documento
            dsImpresion.AVISOARRIBO.Clear()
            dsImpresion.AVISOARRIBO.AcceptChanges()
            dsImpresion.AVISOARRIBO_MANIOBRISTA.Clear()
            dsImpresion.AVISOARRIBO_MANIOBRISTA.AcceptChanges()
            dsImpresion.AVISOARRIBO_OP_BUQUE.Clear()
            dsImpresion.AVISOARRIBO_OP_BUQUE.AcceptChanges()
            dsImpresion.AVISOARRIBO_ANEXO.Clear()
            dsImpresion.AVISOARRIBO_ANEXO.AcceptChanges()
            dsImpresion.AVISOARRIBO.AcceptChanges()

            'Recuperar informacion del documento
            dsImpresion.AVISOARRIBO.AddAVISOARRIBORow(gobjDocumento.codigo,
                                                     gobjDocumento.fechacreacion,
                                                     gobjDocumento.nombre_usuario,
                                                     gobjAvisoDeArribo.nidviaje,
                                                      gobjAvisoDeArribo.nidbuque,
                                                     gobjAvisoDeArribo.nombre_buque,
                                                     gobjAvisoDeArribo.bandera,
                                                     gobjAvisoDeArribo.trb,
                                                     gobjAvisoDeArribo.trn,
                                                     gobjAvisoDeArribo.eslora,
                                                     gobjAvisoDeArribo.calado,
                                                     gobjAvisoDeArribo.letrallamada,
                                                     gobjAvisoDeArribo.manga,
                                                     gobjAvisoDeArribo.fechaeta,
                                                     gobjAvisoDeArribo.fechaetf,
                                                      gobjAvisoDeArribo.nidpais_origen,
                                                     gobjAvisoDeArribo.pais_origen,
                                                      gobjAvisoDeArribo.nidpais_destino,
                                                     gobjAvisoDeArribo.pais_destino,
                                                      gobjAvisoDeArribo.nidpuerto_origen,
                                                     gobjAvisoDeArribo.puerto_origen,
                                                     gobjAvisoDeArribo.nidpuerto_destino,
                                                     gobjAvisoDeArribo.puerto_destino,
                                                     gobjAvisoDeArribo.facturar,
                                                      gobjAvisoDeArribo.nidcargaimpo,
                                                      gobjAvisoDeArribo.nidcargaexpo,
                                                     gobjAvisoDeArribo.cargaimpo,
                                                     gobjAvisoDeArribo.cargaexpo,
                                                     gobjAvisoDeArribo.desccargaimpo,
                                                     gobjAvisoDeArribo.desccargaexpo,
                                                     gobjAvisoDeArribo.tonelaje_impo,
                                                     gobjAvisoDeArribo.tonelaje_expo,
                                                     gobjAvisoDeArribo.descargaxdia,
                                                     gobjAvisoDeArribo.cargaxdia,
                                                     gobjAvisoDeArribo.mmsi,
                                                      gobjAvisoDeArribo.nidempRemolcador,
                                                      gobjAvisoDeArribo.nidempPilotos,
                                                     gobjAvisoDeArribo.nombreRemolcador,
                                                     gobjAvisoDeArribo.nombrePilotos,
                                                     gobjAvisoDeArribo.nidCargaCabEnt,
                                                     gobjAvisoDeArribo.nidCargaCabSal,
                                                     gobjAvisoDeArribo.cargaCabEnt,
                                                     gobjAvisoDeArribo.cargaCabSal,
                                                     gobjAvisoDeArribo.descCargaCabEnt,
                                                     gobjAvisoDeArribo.descCargaCabSal,
                                                     gobjAvisoDeArribo.tonelajeCabEnt,
                                                     gobjAvisoDeArribo.tonelajeCabsal,
                                                     gobjAvisoDeArribo.descargaxDiaCabEnt,
                                                     gobjAvisoDeArribo.cargaxDiaCabSal,
                                                     gobjAvisoDeArribo.observaciones)

            dsImpresion.AVISOARRIBO.AcceptChanges()
            ' The unfiltered `Select` again gives the single header row at index 0, the parent for
            ' the child rows.
            avisoArriboImpresionRow = dsImpresion.AVISOARRIBO.Select

            ' AGREGAR MANIOBRISTAS AL DATASET
            If gobjAvisoDeArribo.Maniobristas IsNot Nothing Then
                If gobjAvisoDeArribo.Maniobristas.Length > 0 Then
                    gobjManiobristas = gobjAvisoDeArribo.Maniobristas
                    int_Maniobrista = gobjAvisoDeArribo.Maniobristas.Length - 1
                    For i = 0 To int_Maniobrista
                        If gobjManiobristas(i) IsNot Nothing Then
                            dsImpresion.AVISOARRIBO_MANIOBRISTA.AddAVISOARRIBO_MANIOBRISTARow(avisoArriboImpresionRow(0), gobjManiobristas(i).nidempresa, gobjManiobristas(i).nombre_maniobrista)
                            dsImpresion.AVISOARRIBO_MANIOBRISTA.AcceptChanges()
                        End If
                    Next
                End If
            End If

            ' AGREGAR OPERACIONES AL DATASET
            If gobjAvisoDeArribo.Operaciones IsNot Nothing Then
                If gobjAvisoDeArribo.Operaciones.Length > 0 Then
                    gobjOperaciones = gobjAvisoDeArribo.Operaciones
                    ' The maniobrista counter variable is reused here as the last index of the
                    ' operations array.
                    int_Maniobrista = gobjAvisoDeArribo.Operaciones.Length - 1
                    For i = 0 To int_Maniobrista
                        If gobjOperaciones(i) IsNot Nothing Then
                            dsImpresion.AVISOARRIBO_OP_BUQUE.AddAVISOARRIBO_OP_BUQUERow(avisoArriboImpresionRow(0), gobjOperaciones(i).nidbuqueoperacion, gobjOperaciones(i).nombre_operacion)
                            dsImpresion.AVISOARRIBO_OP_BUQUE.AcceptChanges()
                        End If
                    Next
                End If
            End If

            dsImpresion.AcceptChanges()
            ' The file name comes from the caller; the ORIGINAL folder must exist, otherwise the
            ' write throws and the method returns Nothing.
            dsImpresion.WriteXml(Application.StartupPath & "\ORIGINAL\" & pArchivoOriginal)

            crearDocumentoParaFirma = dsImpresion

        Catch ex As Exception
            ' A failure here shows the exception text. The caller sees Nothing and reports the
            ' signing as not done.
            MsgBox(ex.Message)
            crearDocumentoParaFirma = Nothing
        End Try
    End Function
    ''' <summary>
    ''' No return type is declared, so the Boolean result is returned as Object.
    ''' </summary>
    Private Function firmarDocumentoDigitalmente()

        Dim strNameOriginal As String
        Dim strNameF As String
        Dim dsTmp As DS_doctoAvisoArribo
        Dim blnEstado As Boolean
        ' The unsigned XML is named after the document code, and the signed name adds an "f"
        ' prefix to the same code.
        strNameOriginal = gobjDocumento.codigo & ".xml"
        strNameF = "f" & gobjDocumento.codigo & ".xml"
        dsTmp = New DS_doctoAvisoArribo
        blnEstado = False


        ' This call writes the XML file that the signing process reads, so it must succeed before
        ' signing starts.
        dsTmp = crearDocumentoParaFirma(strNameOriginal)
        If dsTmp IsNot Nothing Then
            ' The result of `mostrarProcesoDeFirma` becomes the method's result; when the dataset
            ' could not be built the method returns False without starting it.
            blnEstado = mostrarProcesoDeFirma(dsTmp, strNameOriginal, strNameF, Me, gobjDocumento.nid, Nothing, gobjDocumento.tipodocumento, True)

        End If

        Return blnEstado
    End Function

    ''' <summary>
    ''' Metodo para autoasignarse el documento.
    ''' </summary>
    ''' <returns>Regresa un boolean si se logró el auto-asignar el documento o no</returns>
    Private Function autoasignarDocumento() As Boolean
        Dim blnEsAutoasignado As Boolean = False
        ' The request is made only for an unassigned document; an already assigned one returns
        ' False without calling `autoasignar`.
        If gobjDocumento.nidautoasignado = "" Then
            blnEsAutoasignado = gobjDocumento.autoasignar("", "")
        End If
        Return blnEsAutoasignado
    End Function

#Region "eventos got focus"
    Private Sub txtBandera_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtBandera.GotFocus
        ' Selecting all text on focus lets typing replace the current value instead of inserting
        ' into it.
        txtBandera.SelectAll()
    End Sub

    Private Sub txtTrb_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtTrb.GotFocus
        txtTrb.SelectAll()
    End Sub

    Private Sub txtLetraDeLlamada_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtLetraDeLlamada.GotFocus
        txtLetraDeLlamada.SelectAll()
    End Sub

    Private Sub txtManga_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtManga.GotFocus
        txtManga.SelectAll()
    End Sub

    Private Sub txtEslora_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtEslora.GotFocus
        txtEslora.SelectAll()
    End Sub

    Private Sub txtCalado_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtCalado.GotFocus
        txtCalado.SelectAll()
    End Sub

    Private Sub txtTrn_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtTrn.GotFocus
        txtTrn.SelectAll()
    End Sub

    Private Sub dtpFechaEstimadaArribo_GotFocus(sender As System.Object, e As System.EventArgs) Handles dtpFechaEstimadaArribo.GotFocus
        dtpFechaEstimadaArribo.SelectAll()
    End Sub

    Private Sub dtpFechaEstimadaPartida_GotFocus(sender As System.Object, e As System.EventArgs) Handles dtpFechaEstimadaPartida.GotFocus
        dtpFechaEstimadaPartida.SelectAll()
    End Sub

    Private Sub txtPaisOrigen_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtPais_Origen.GotFocus
        txtPais_Origen.SelectAll()
    End Sub

    Private Sub txtPais_Origen_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtPais_Origen.LostFocus
        ' Emptying the visible country name also clears its hidden id, so a stale id is not kept
        ' with a blank name.
        If txtPais_Origen.Text = "" Then txtIdPais_Origen.Text = ""
    End Sub

    Private Sub txtPaisDestino_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtPais_Destino.GotFocus
        txtPais_Destino.SelectAll()
    End Sub

    Private Sub txtPaisDestino_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtPais_Destino.LostFocus
        ' Same pairing for the destination country: a blank name clears its id.
        If txtPais_Destino.Text = "" Then txtIdPais_Destino.Text = ""
    End Sub

    Private Sub txtPuertoOrigen_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtPuerto_Origen.GotFocus
        txtPuerto_Origen.SelectAll()
    End Sub

    Private Sub txtPuertoDestino_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtPuerto_Destino.GotFocus
        txtPuerto_Destino.SelectAll()
    End Sub

    Private Sub txtFacturarA_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtFacturar_A.GotFocus
        txtFacturar_A.SelectAll()
    End Sub

    Private Sub txtTipo_Carga_Impo_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtTipo_Carga_Impo.GotFocus
        txtTipo_Carga_Impo.SelectAll()
    End Sub

    Private Sub txtTipo_Carga_Impo_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtTipo_Carga_Impo.LostFocus
        ' Clearing the hidden import cargo id makes `validaCarga` fail for documents with an
        ' unloading operation until a cargo type is chosen again.
        If txtTipo_Carga_Impo.Text = "" Then txtIDTipo_Carga_Impo.Text = ""
    End Sub

    Private Sub txtTipoCargaExportacion_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtTipo_Carga_Expo.GotFocus
        txtTipo_Carga_Expo.SelectAll()
    End Sub

    Private Sub txtTipo_Carga_Expo_LostFocus(sender As System.Object, e As System.EventArgs) Handles txtTipo_Carga_Expo.LostFocus
        ' Clearing the hidden export cargo id likewise makes `validaCarga` fail when a loading
        ' operation is present.
        If txtTipo_Carga_Expo.Text = "" Then txtIDTipo_Carga_Expo.Text = ""
    End Sub

    Private Sub txtDescrip_CargaImpo_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtDescrip_CargaImpo.GotFocus
        txtDescrip_CargaImpo.SelectAll()
    End Sub


    Private Sub txtDescrip_CargaExpo_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtDescrip_CargaExpo.GotFocus
        txtDescrip_CargaExpo.SelectAll()
    End Sub

    Private Sub txtTonEstimadoImportacion_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtTonelaje_Estimado_Impo.GotFocus
        ' Selects the whole estimated import tonnage on focus, one of the four import fields
        ' `validaCarga` requires.
        txtTonelaje_Estimado_Impo.SelectAll()
    End Sub

#End Region


End Class
