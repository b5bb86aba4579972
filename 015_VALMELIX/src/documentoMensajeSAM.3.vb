' Builds the views and data sets for one SamM3 document in a form. For printing, it fetches the
' stored file through obtenerDocumentoDeWs, adds its text to the incident data set and shows a
' Crystal report. For signing, it reads the same file as bytes into one DS_doctoSamM3 per listed
' code, or one for an existing document, writes each copy under ORIGINAL and hands the last one to
' mostrarProcesoDeFirma. The methods share state through form-level fields: gobjDocumento,
' gobjSamM3Documento, gobjParent, gintPosicion and the flags. crearDocumentoParaFirma replaces
' both document fields, so callers read them again after it returns. Other handlers fill the
' voyage and vessel boxes from catalog lookups, move companies into a selection grid and step
' through the parent's document list.
Imports Infragistics.Win.UltraWinGrid
Imports CrystalDecisions.Shared
Partial Public Class documentoMensajeSAM
    Inherits System.Windows.Forms.Form

#Region "FUNCIONES Y SUBRUTINAS AGREGADAS"

    ''' <summary>
    ''' 'imprime un docuento xml de samm3
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub imprimirDocumento()
        ' The report is created before the Try so that both the Else branch and the Catch can
        ' close and dispose of it.
        Dim lrptReporte As New CrSamM3
        Dim mobjDialogoImpresion As DialogImpresion
        Dim lstrArchivoXML As String = gobjDocumento.codigo + ".xml"
        Dim lstrArchivoXMLFirmado As String = "f" + gobjDocumento.codigo + ".xml"
        Dim lblnExito As Boolean = False
        Dim ldstDoctoSamM3 As DataSet

        Try

            ' A Nothing result means crearDocumentoParaImpresion has already shown its own
            ' message, so this method only releases the report.
            ldstDoctoSamM3 = crearDocumentoParaImpresion()

            If Not ldstDoctoSamM3 Is Nothing Then
                ' The dialog opens with Show, not ShowDialog, so this method returns while the
                ' viewer stays open and still uses the report, which is why the report is not
                ' disposed on this path.
                mobjDialogoImpresion = New DialogImpresion
                lrptReporte.PrintOptions.PaperSize = PaperSize.PaperLetter
                lrptReporte.PrintOptions.PaperOrientation = PaperOrientation.Portrait
                lrptReporte.SetDataSource(ldstDoctoSamM3)
                mobjDialogoImpresion.CrystalReportViewer1.ReportSource = lrptReporte
                mobjDialogoImpresion.Show()
            Else
                lrptReporte.Close()
                lrptReporte.Dispose()
            End If
        Catch ex As Exception
            lrptReporte.Close()
            lrptReporte.Dispose()
            ' Any failure while setting up the report ends here after the report is released, so
            ' no viewer is left half built.
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar")
        End Try


    End Sub
    ''' <summary>
    ''' Builds the print data set by fetching the file path for nidarchivo and nombrearchivo,
    ''' reading the whole file as text and adding one SAMM3_IMPRESION row. That row holds the
    ''' document header fields, the file text and FirmaElectronica. It returns Nothing after showing
    ''' a message in three cases: an empty path, a path that is not on disk, or any exception.
    ''' </summary>
    Private Function crearDocumentoParaImpresion() As DataSet
        Dim ldstDoctoSamM3 As New DS_AuxDoctoSamM3
        Dim lstrArchivoXML As String = ""
        Dim lstrArchivoXMLFirmado As String = ""

        Dim lbytData As Object
        Try
            lstrArchivoXML = obtenerDocumentoDeWs(gobjSamM3Documento.nidarchivo, _
                                                  gobjSamM3Documento.nombrearchivo)

            ' An empty string stands for a download that gave no path, which is a different case
            ' from a path whose file is missing.
            If Not lstrArchivoXML = "" Then
                If System.IO.File.Exists(lstrArchivoXML) Then
                    ' The file is read as one string here, while the signing path reads the same
                    ' file as a byte array.
                    lbytData = System.IO.File.ReadAllText(lstrArchivoXML)


                    ' This replaces the instance created at the declaration, so rows from
                    ' consultarIncidencias stay, and only the print table is reset below.
                    ldstDoctoSamM3 = consultarIncidencias()

                    ' Clear followed by AcceptChanges leaves the print table empty with no pending
                    ' deletions, so it holds exactly one row after the Add.
                    ldstDoctoSamM3.SAMM3_IMPRESION.Clear()
                    ldstDoctoSamM3.SAMM3_IMPRESION.AcceptChanges()

                    ldstDoctoSamM3.SAMM3_IMPRESION.AddSAMM3_IMPRESIONRow(gobjDocumento.codigo, gobjDocumento.fechacreacion, gobjDocumento.nombre_usuario, _
                                               gobjSamM3Documento.nidviaje, gobjSamM3Documento.nidbuque, gobjSamM3Documento.buque, gobjSamM3Documento.nombrearchivo, _
                                               gobjSamM3Documento.comentario, gobjSamM3Documento.empresadestino, lbytData, gobjSamM3Documento.FirmaElectronica)

                    ' AcceptChanges marks the new row as unchanged before the data set is bound to
                    ' the report.
                    ldstDoctoSamM3.AcceptChanges()

                    Return ldstDoctoSamM3


                Else
                    MsgBox("El archivo no se encuentra, verifique")
                    Return Nothing
                End If
            Else
                MsgBox("El archivo no es legible, verifique")
                Return Nothing
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try


    End Function
    ''' <summary>
    ''' Removes the active row of the selected-companies grid; the False argument tells the grid not
    ''' to ask for confirmation.
    ''' </summary>
    Private Sub btnIzquierda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIzquierda.Click
        If Me.gridEmpresasSeleccionada.Rows.Count > 0 Then
            If Not Me.gridEmpresasSeleccionada.ActiveRow Is Nothing Then
                Me.gridEmpresasSeleccionada.ActiveRow.Delete(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Copies NID, RAZONSOCIAL and CLAVE of the active company into MAN_SELECT unless that NID is
    ''' already in the selected grid. With no active row, reading Cells raises an exception and the
    ''' Catch shows its message.
    ''' </summary>
    Private Sub btnDerecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDerecha.Click
        Dim lstrNidEmpresa As String
        Dim lstrNombreEmpresa As String
        Dim lstrClaveEmpresa As String
        Dim lblnExiste As Boolean = False

        Try
            lstrNidEmpresa = Me.gridEmpresas.ActiveRow.Cells("NID").Value.ToString
            lstrNombreEmpresa = Me.gridEmpresas.ActiveRow.Cells("RAZONSOCIAL").Value.ToString
            lstrClaveEmpresa = Me.gridEmpresas.ActiveRow.Cells("CLAVE").Value.ToString

            'Buscar si el registro ya existe en la tabla de pdt
            For X As Integer = 0 To Me.gridEmpresasSeleccionada.Rows.Count - 1
                ' This is a linear scan that stops at the first match. For example, if NID "15" is
                ' already listed, lblnExiste becomes True and nothing is added.
                If lstrNidEmpresa = Me.gridEmpresasSeleccionada.Rows(X).Cells("NID").Value Then
                    lblnExiste = True
                    Exit For
                End If
            Next

            If Not lblnExiste Then
                ' AcceptChanges right after the Add marks the new row as unchanged.
                Me.DS_AuxDoctoSamM3.MAN_SELECT.AddMAN_SELECTRow(lstrNidEmpresa, lstrNombreEmpresa, lstrClaveEmpresa)
                Me.DS_AuxDoctoSamM3.AcceptChanges()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Sets up the file dialog so that its default extension is the Julian day number from
    ''' obtenerDiaJuliano. If that returns 45, the first filter entry is "*.45", followed by text
    ''' files and all files.
    ''' </summary>
    Private Sub abrirArchivoSamM3()
        Try
            With Me.odlgTextFile
                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = mdlGenerales.obtenerDiaJuliano.ToString
                .DereferenceLinks = True
                .Filter = "SamM3 files (*." + .DefaultExt + ")|*." + .DefaultExt + "|Text files (*.txt)|*.txt|All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .ShowHelp = True
                .ShowReadOnly = False
                .ReadOnlyChecked = False
                .Title = "Selecione su archivo M3 ..."
                .ValidateNames = True


                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' Files that fail esTamañoDeArchivoValido are rejected before their content is
                    ' shown or stored.
                    If esTamañoDeArchivoValido(.FileName) Then
                        mdlGenerales.mostrarContenidoDeArchivo(Me, gobjDocumento, .FileName, "Contenido Archivo M3", True, "L", "")

                        ' Text keeps the full path while Tag keeps only the name from
                        ' obtenerNombreDeArchivo, and txtArchivo_LostFocus clears Tag whenever
                        ' Text is emptied, which keeps the two in step.
                        Me.txtArchivo.Text = .FileName
                        Me.txtArchivo.Tag = obtenerNombreDeArchivo(.FileName)
                    Else
                        MsgBox("El tamaño del archivo excede el permitido (max 1.5mb), verifique !")
                    End If

                End If

            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' The button caption sets the mode: with "Ver Archivo" it shows the stored file fetched from
    ''' the service, and with any other caption it opens the file picker.
    ''' </summary>
    Private Sub btnLocalizarArchivo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLocalizarArchivo.Click

        If Me.btnLocalizarArchivo.Text = "Ver Archivo" Then
            Dim lstrCadena As String = obtenerDocumentoDeWs(gobjSamM3Documento.nidarchivo, _
                                                            gobjSamM3Documento.nombrearchivo)


            If Not lstrCadena = "" Then
                mostrarContenidoDeArchivo(Me, gobjDocumento, lstrCadena, "Contenido Archivo M3", True, "L", "")
            Else
                MsgBox("El archivo no es legible, verifique")
            End If

        Else
            abrirArchivoSamM3()
        End If
    End Sub
    Private Sub Salir()
        ' The parent list is re-queried only when a parent exists and a change was recorded, so
        ' closing without changes skips the refresh.
        If Not gobjParent Is Nothing And gblnHuboCambios Then
            gobjParent.ejecutarConsulta()
        End If
        Me.Close()
    End Sub
    ''' <summary>
    ''' In the new-document path it returns one data set per item in lstCodigos, and otherwise a
    ''' single-element array. Each data set is also written as XML under StartupPath\ORIGINAL. If
    ''' any step fails it returns Nothing after a message, and files already written in earlier loop
    ''' passes stay on disk.
    ''' </summary>
    Private Function crearDocumentoParaFirma(ByVal pArchivoOriginal As String) As DataSet()
        Dim ldstDoctoSamM3 As New DS_doctoSamM3
        Dim lstrCadena As String = ""
        Dim lbytData As Object
        Dim larrTablas() As DataSet

        Dim lstrcadenaItem As String = ""

        Try
            If gblnFueNuevo Then
                ' With an empty list this gives a zero-length array, the loop is skipped and an
                ' empty array is returned.
                ReDim larrTablas(Me.lstCodigos.Items.Count - 1)
                For x As Integer = 0 To Me.lstCodigos.Items.Count - 1
                    lstrcadenaItem = Me.lstCodigos.Items(x).Text
                    gobjDocumento = New clDocumento
                    gobjDocumento.tipodocumento = enumTipoDocumento.SamM3

                    ' These values from PAR_DatosUsuario are set first and then overwritten by the
                    ' emp and usu fields parsed from the item text below.
                    gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
                    gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
                    gobjDocumento.fechacreacion = Me.dtpFechaDeCreacion.Value.ToString
                    gobjDocumento.nombre_usuario = Me.txtEmisor.Text
                    gobjDocumento.descripcion = "Documento SamM3"
                    gobjDocumento.asunto = "Documento SamM3"

                    ' Each field sits between an opening and a closing tag. For "cod[ABC123]cod",
                    ' InStr finds "cod[" at 1, so the start is 5; "]cod" is at 11, so the length
                    ' is 11 - 5 = 6, giving "ABC123". If a tag is missing, InStr returns 0, the
                    ' length is negative, Mid raises an exception and the Catch handles it.
                    gobjDocumento.codigo = Mid(lstrcadenaItem, InStr(lstrcadenaItem, "cod[") + 4, InStr(lstrcadenaItem, "]cod") - (InStr(lstrcadenaItem, "cod[") + 4))
                    gobjDocumento.nid = Mid(lstrcadenaItem, InStr(lstrcadenaItem, "nid[") + 4, InStr(lstrcadenaItem, "]nid") - (InStr(lstrcadenaItem, "nid[") + 4))
                    gobjDocumento.nidempresa = Mid(lstrcadenaItem, InStr(lstrcadenaItem, "emp[") + 4, InStr(lstrcadenaItem, "]emp") - (InStr(lstrcadenaItem, "emp[") + 4))
                    gobjDocumento.nidusuario = Mid(lstrcadenaItem, InStr(lstrcadenaItem, "usu[") + 4, InStr(lstrcadenaItem, "]usu") - (InStr(lstrcadenaItem, "usu[") + 4))
                    gobjDocumento.nidempresadestino = Mid(lstrcadenaItem, InStr(lstrcadenaItem, "ede[") + 4, InStr(lstrcadenaItem, "]ede") - (InStr(lstrcadenaItem, "ede[") + 4))


                    ' The new clSamM3 is replaced at once by the object returned from
                    ' obtenerDocumento for the document just filled in.
                    gobjSamM3Documento = New clSamM3
                    gobjSamM3Documento = gobjDocumento.obtenerDocumento

                    ' The destination company name comes from the item's nmp field and overrides
                    ' whatever obtenerDocumento loaded.
                    gobjSamM3Documento.empresadestino = Mid(lstrcadenaItem, InStr(lstrcadenaItem, "nmp[") + 4, InStr(lstrcadenaItem, "]nmp") - (InStr(lstrcadenaItem, "nmp[") + 4))

                    ' The file is fetched only on the first pass, with the first document's
                    ' nidarchivo, and that same path is reused for every later item.
                    If lstrCadena = "" Then
                        lstrCadena = obtenerDocumentoDeWs(gobjSamM3Documento.nidarchivo, _
                                                          gobjSamM3Documento.nombrearchivo)


                    End If

                    If Not lstrCadena = "" Then
                        If System.IO.File.Exists(lstrCadena) Then
                            lbytData = System.IO.File.ReadAllBytes(lstrCadena)


                            ' A fresh data set on each pass keeps every array element a separate
                            ' object; reusing one instance would make all elements the same data
                            ' set.
                            ldstDoctoSamM3 = New DS_doctoSamM3
                            ldstDoctoSamM3.SAMM3.Clear()
                            ldstDoctoSamM3.SAMM3.AcceptChanges()
                            'Codigo, fecha, nombre_usuario, nidviaje, nidbuque, buques, archivo comentarios, nidempresa, empresadestino
                            ldstDoctoSamM3.SAMM3.AddSAMM3Row(gobjDocumento.codigo, gobjDocumento.fechacreacion, gobjDocumento.nombre_usuario, _
                                                       gobjSamM3Documento.nidviaje, gobjSamM3Documento.nidbuque, gobjSamM3Documento.buque, gobjSamM3Documento.nombrearchivo, _
                                                       gobjSamM3Documento.comentario, gobjSamM3Documento.nidempresadestino, gobjSamM3Documento.empresadestino, lbytData)

                            ldstDoctoSamM3.AcceptChanges()

                            ' The XML is named after each item's code; if the ORIGINAL folder is
                            ' missing, WriteXml raises an exception and the method returns
                            ' Nothing.
                            ldstDoctoSamM3.WriteXml(Application.StartupPath & "\ORIGINAL\" + gobjDocumento.codigo & ".xml")

                            larrTablas(x) = ldstDoctoSamM3
                        Else
                            MsgBox("El archivo no se encuentra, verifique")
                            ' Returning here drops any data sets already built for earlier items.
                            Return Nothing
                        End If
                    Else
                        MsgBox("El archivo no es legible, verifique")
                        Return Nothing
                    End If
                Next
                Return larrTablas
            Else

                ' An existing document yields exactly one data set, built from the fields already
                ' loaded in gobjDocumento and gobjSamM3Documento.
                ReDim larrTablas(0)

                lstrCadena = obtenerDocumentoDeWs(gobjSamM3Documento.nidarchivo, _
                                                  gobjSamM3Documento.nombrearchivo)


                If Not lstrCadena = "" Then
                    If System.IO.File.Exists(lstrCadena) Then
                        lbytData = System.IO.File.ReadAllBytes(lstrCadena)


                        ldstDoctoSamM3.SAMM3.Clear()
                        ldstDoctoSamM3.SAMM3.AcceptChanges()
                        'Codigo, fecha, nombre_usuario, nidviaje, nidbuque, buques, archivo comentarios, nidempresa, empresadestino
                        ldstDoctoSamM3.SAMM3.AddSAMM3Row(gobjDocumento.codigo, gobjDocumento.fechacreacion, gobjDocumento.nombre_usuario, _
                                                   gobjSamM3Documento.nidviaje, gobjSamM3Documento.nidbuque, gobjSamM3Documento.buque, gobjSamM3Documento.nombrearchivo, _
                                                   gobjSamM3Documento.comentario, gobjSamM3Documento.nidempresadestino, gobjSamM3Documento.empresadestino, lbytData)

                        ldstDoctoSamM3.AcceptChanges()

                        ' Here the file name comes from the caller, and
                        ' firmarDocumentoDigitalmente passes the code plus ".xml", the same
                        ' pattern the loop uses.
                        ldstDoctoSamM3.WriteXml(Application.StartupPath & "\ORIGINAL\" + pArchivoOriginal)
                        larrTablas(0) = ldstDoctoSamM3
                        Return larrTablas
                    Else
                        MsgBox("El archivo no se encuentra, verifique")
                        Return Nothing
                    End If
                Else
                    MsgBox("El archivo no es legible, verifique")
                    Return Nothing
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try


    End Function
    ''' <summary>
    ''' Returns the result of mostrarProcesoDeFirma, or False when no data sets were built. Only the
    ''' last data set is signed, and in the new-document path it matches the gobjDocumento left by
    ''' the loop, whose nid is passed with it.
    ''' </summary>
    Private Function firmarDocumentoDigitalmente()
        Dim lstrArchivoXML As String
        Dim lstrArchivoXMLFirmado As String
        Dim lblnExito As Boolean = False
        Dim larrTablas() As DataSet

        ' These names come from the document loaded before the call. In the new-document path,
        ' crearDocumentoParaFirma then replaces gobjDocumento, so they are taken again after it.
        lstrArchivoXML = gobjDocumento.codigo & ".xml"
        lstrArchivoXMLFirmado = "f" + gobjDocumento.codigo & ".xml"

        lblnExito = False
        larrTablas = Me.crearDocumentoParaFirma(lstrArchivoXML)
        If Not larrTablas Is Nothing Then
            lstrArchivoXML = gobjDocumento.codigo & ".xml"
            lstrArchivoXMLFirmado = "f" + gobjDocumento.codigo & ".xml"
            ' Taking the last element pairs the data set with the document whose names were just
            ' read.
            lblnExito = mostrarProcesoDeFirma(larrTablas(larrTablas.Length - 1), _
                                  lstrArchivoXML, lstrArchivoXMLFirmado, Me, _
                                  gobjDocumento.nid, Nothing, enumTipoDocumento.SamM3, True)
        End If
        Return lblnExito
    End Function

    ''' <summary>
    ''' Calls autoasignar only when the document has no auto-assignment yet; an already assigned
    ''' document returns False here.
    ''' </summary>
    Private Function autoasignarDocumento() As Boolean
        Dim lblnExito As Boolean = False
        If gobjDocumento.nidautoasignado = "" Then
            lblnExito = gobjDocumento.autoasignar("", "")
        End If
        Return lblnExito
    End Function
    ''' <summary>
    ''' Looks up scheduled or berthed vessels through the web-service catalog. The Collection is
    ''' one-based, so items 1, 2 and 3 fill the voyage, vessel id and vessel name boxes.
    ''' </summary>
    Private Sub buscarTodosLosViajesWS()
        Dim lcolItems As New Collection
        lcolItems = busquedaEnCatalogo("BUQUESPROGRAMADOS_ATRACADOS", _
                                        "WS", _
                                        "", _
                                        "", _
                                        "CATALOGOS", _
                                        "", _
                                        "", _
                                        Nothing, _
                                        True, _
                                        Nothing)
        If Not lcolItems Is Nothing Then
            If lcolItems.Count > 0 Then
                Me.txtViaje.Text = lcolItems(1)
                Me.txtIdBuque.Text = lcolItems(2)
                Me.txtBuque.Text = lcolItems(3)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Works like buscarTodosLosViajesWS, but uses the BUQUESPROGRAMADOS catalog from the DS
    ''' source.
    ''' </summary>
    Private Sub buscarTodosLosViajesDS()
        Dim lcolItems As New Collection
        lcolItems = busquedaEnCatalogo("BUQUESPROGRAMADOS", _
                                        "DS", _
                                        "", _
                                        "", _
                                        "CATALOGOS", _
                                        "", _
                                        "", _
                                        Nothing, _
                                        True, _
                                        Nothing)
        If Not lcolItems Is Nothing Then
            If lcolItems.Count > 0 Then
                Me.txtViaje.Text = lcolItems(1)
                Me.txtIdBuque.Text = lcolItems(2)
                Me.txtBuque.Text = lcolItems(3)
            End If
        End If
    End Sub
    Private Sub txtViaje_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtViaje.GotFocus
        Me.txtViaje.SelectAll()
    End Sub
    ''' <summary>
    ''' Checks the typed voyage against buquesProgramadosPorBuque and copies the vessel name and id
    ''' from the first result. An empty voyage, or one the service does not return, clears all three
    ''' boxes so that they stay consistent.
    ''' </summary>
    Private Sub txtViaje_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtViaje.LostFocus
        Dim loWS As VALMELIX.WSEDIV2Catalogos.Programados()
        If Me.txtViaje.Text = "" Then
            Me.txtBuque.Text = ""
            Me.txtIdBuque.Text = ""
            Exit Sub
        End If
        loWS = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(Me.txtViaje.Value.ToString, "")
        If Not loWS Is Nothing Then
            Me.txtBuque.Value = loWS(0).nombuque
            Me.txtIdBuque.Value = loWS(0).buque

        Else
            MessageBox.Show("El viaje capturado es incorrecto, verifiquelo en las consultas " + vbLf + _
                            "de programación o histórico de buques", "Validación", _
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtViaje.Text = ""
            Me.txtBuque.Text = ""
            Me.txtIdBuque.Text = ""
        End If

    End Sub
    Private Sub txtBuque_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuque.GotFocus
        Me.txtBuque.SelectAll()
    End Sub
    ''' <summary>
    ''' Clearing the vessel name also clears the voyage and vessel id, so no partial voyage–vessel
    ''' pair is left.
    ''' </summary>
    Private Sub txtBuque_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBuque.LostFocus
        If Me.txtBuque.Text = "" Then
            Me.txtIdBuque.Text = ""
            Me.txtViaje.Text = ""
        End If
    End Sub
    Private Sub txtArchivo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtArchivo.GotFocus
        Me.txtArchivo.SelectAll()
    End Sub
    Private Sub txtArchivo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtArchivo.LostFocus
        If Me.txtArchivo.Text = "" Then
            Me.txtArchivo.Tag = ""
        End If
    End Sub
    Private Sub txtComentarios_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComentarios.GotFocus
        Me.txtComentarios.SelectAll()
    End Sub
    Private Sub muestraEnvioSip()
    End Sub
    Private Sub tlbarBtnEnviarApi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnEnviarApi.Click
        muestraEnvioSip()
    End Sub

#Region "CONTROL DE BOTONES PARA RECORRER DOCUMENTOS"
    ''' <summary>
    ''' Moves gintPosicion one step back in the parent's document list and reloads the form for that
    ''' document through Init with no action. At position 0 it disables the left button and reloads
    ''' the first document.
    ''' </summary>
    Private Sub unDocumentoAtras()
        Dim lobjDocumento As clDocumento = Nothing
        Dim lintLimiteInferior As Integer = 0

        lintLimiteInferior = 0
        If Not gobjParent.glstDocumentos Is Nothing Then
            lintLimiteInferior = gobjParent.glstDocumentos.Length - 1
            ' For example, from position 1 it moves to 0 and loads the first document; from
            ' position 0 it stays at 0.
            If gintPosicion <= 0 Then
                Me.tlbarBtnIzq.Enabled = False
                gintPosicion = 0
            Else
                gintPosicion -= 1
            End If

            lobjDocumento = gobjParent.glstDocumentos(gintPosicion)

            ' Init reloads the form from the selected document and passes gobjParent on, so later
            ' navigation and Salir still reach the same parent.
            Init(lobjDocumento.nidestado_proceso, lobjDocumento, gobjParent, enumAccionesDeDocumento.SinAccion)
        End If

    End Sub
    ''' <summary>
    ''' Moves gintPosicion one step forward and reloads through Init. The first forward move clears
    ''' gblnesListaInicial and enables the left button. With three documents the limit is 2: from 1
    ''' it moves to 2, and from 2 it stays at 2 and disables the right button.
    ''' </summary>
    Private Sub unDocumentoAdelante()
        Dim lobjDocumento As clDocumento = Nothing
        Dim lintLimiteSuperior As Integer = 0

        lintLimiteSuperior = 0

        If gblnesListaInicial Then
            gblnesListaInicial = False
            Me.tlbarBtnIzq.Enabled = True
        End If

        If Not gobjParent.glstDocumentos Is Nothing Then
            lintLimiteSuperior = gobjParent.glstDocumentos.Length - 1
            If gintPosicion >= lintLimiteSuperior Then
                Me.tlbarBtnDer.Enabled = False
                gintPosicion = lintLimiteSuperior
            Else
                gintPosicion += 1
            End If

            lobjDocumento = gobjParent.glstDocumentos(gintPosicion)

            Init(lobjDocumento.nidestado_proceso, lobjDocumento, gobjParent, enumAccionesDeDocumento.SinAccion)
        End If


    End Sub
    Private Sub tlbarBtnIzq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnIzq.Click
        unDocumentoAtras()

    End Sub
    Private Sub tlbarBtnDer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnDer.Click
        unDocumentoAdelante()
    End Sub
#End Region
    Private Sub gridEmpresas_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles gridEmpresas.InitializeLayout

    End Sub
End Class
