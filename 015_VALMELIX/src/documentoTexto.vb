''' <summary>
''' Form that shows a document's header data and its content, either as text read from a local plain
''' file, as a local file in the embedded browser, or as a server URL built from the file id.
''' Callers use Init, which stores the document, caption, flags and file arguments in fields, reads
''' the default save folder for the document type from configuracionLocal.xml, and then fills the
''' controls. The Save As button copies the local file to a chosen or default folder, or hands off
''' to the browser's own save dialog. For nidempresa "1" the chosen folder can be written back to
''' the same XML, keyed by document type. When the form closes, the text box content is left in
''' gstrValorDeRetorno and any load failure in gblnHuboError for the caller to read.
''' </summary>
Public Class documentoTexto
    Private gobjDocumento As New clDocumento
    ''' <summary>
    ''' Holds the text box content when the form closes; it becomes "" when the close button is
    ''' used, because that handler clears the text first.
    ''' </summary>
    Public gstrValorDeRetorno As String = ""
    REM tYPO BOOLEAN
    Public gblnHuboError As Boolean = False

    ''' <summary>
    ''' True when the local file is shown as text in txtTexto rather than in the browser control; it
    ''' also decides which save path is taken.
    ''' </summary>
    Private gblnEsContenidoPlano As Boolean = False
    ''' <summary>
    ''' "L" means the file is opened from the local path in gstrFileName; any other value loads it
    ''' from the server by gstrIdArchivo.
    ''' </summary>
    Private gstrTipoConsulta As String = ""
    Private gstrIdArchivo As String = ""
    Private gstrFileName As String = ""
    ''' <summary>
    ''' Three states: "" means no folder is stored yet, "DESABILITADO" means a stored folder is
    ''' switched off, and anything else is a folder path that is prefixed to the file name.
    ''' </summary>
    Private gstrDirectorioDefault As String = ""
    Public Sub Init(ByVal pObjDocumento As clDocumento, ByVal pstrCaption As String, _
                    ByVal pblnEsContenidoPlano As Boolean, Optional ByVal pstrFileName As String = "", Optional ByVal pstrTipoConsulta As String = "", Optional ByVal pstrIdArchivo As String = "")
        ' The fields must be assigned before mostrarDatos runs, because it reads gstrFileName,
        ' gstrTipoConsulta, gstrIdArchivo and gblnEsContenidoPlano.
        limpiarControles(Me)

        Me.Text = pstrCaption
        Me.ulgrpCuerpo.Text = pstrCaption
        gobjDocumento = pObjDocumento
        gblnEsContenidoPlano = pblnEsContenidoPlano
        gstrFileName = pstrFileName
        gstrIdArchivo = pstrIdArchivo
        gstrTipoConsulta = pstrTipoConsulta
        ' Read only once per Init; later saves use this cached value, and guardarDirectorioDefault
        ' updates it.
        gstrDirectorioDefault = obtenerDirectorioDefault(gobjDocumento.tipodocumento)
        Call mostrarDatos()
    End Sub
    Private Sub mostrarDatos()
        txtCodigo.Text = gobjDocumento.codigo
        dtpFechaDeCreacion.Value = gobjDocumento.fechacreacion
        txtEmisor.Text = gobjDocumento.nombre_usuario
        txtEstado.Text = gobjDocumento.nombre_estadodoc
        Dim strUrlArchivoEnServidor As String = ""
        ' With no file name, only the header fields are shown and the Save As button keeps its
        ' current visibility.
        If gstrFileName <> "" Then
            Me.tlbarBtnGrabarComo.Visible = True
            Try

                If gstrTipoConsulta.Equals("L") Then REM Local
                    If gblnEsContenidoPlano Then REM SI es un TXT
                        Me.txtTexto.Text = My.Computer.FileSystem.ReadAllText(gstrFileName)
                    Else REM NO es un TXT
                        Me.txtTexto.Visible = False
                        Me.wbrDocumento.Visible = True
                        Me.wbrDocumento.Url = New Uri(gstrFileName)
                    End If
                Else REM Web
                    REM Cargando el codigo cifrado
                    strUrlArchivoEnServidor = PAR_VISORARCHIVOS + "?p1=" + gstrIdArchivo + "&p2=" + Encriptado(PAR_ControlMensajes.CifradoDocumento, gstrIdArchivo).Replace("+", "-")
                    Me.txtTexto.Visible = False
                    Me.wbrDocumento.Visible = True
                    Me.wbrDocumento.Url = New Uri(strUrlArchivoEnServidor)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                MessageBox.Show("Problemas al abrir el archivo Intente de nuevo", "VALMELIX", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                ' Both the message and the flag are set so the caller can tell a failed load from
                ' a normal close.
                liberarProcesos(gstrFileName)
                gblnHuboError = True
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Hides and disables Save As unless the state is Aprobado, Rechazado, Terminado or
    ''' TerminadoPorCreador; the close button stays enabled in every case.
    ''' </summary>
    Private Sub habilitaBotones(ByVal penEstadoDeDocto As enumEstadoDeDocumento)

        Me.tlbarBtnGrabarComo.Enabled = False
        Me.tlbarBtnGrabarComo.Visible = False
        Me.tlbarBtnCerrar.Enabled = True

        If penEstadoDeDocto = enumEstadoDeDocumento.Aprobado Or penEstadoDeDocto = enumEstadoDeDocumento.Rechazado Or penEstadoDeDocto = enumEstadoDeDocumento.Terminado Or penEstadoDeDocto = enumEstadoDeDocumento.TerminadoPorCreador Then
            Me.tlbarBtnGrabarComo.Enabled = True
            Me.tlbarBtnGrabarComo.Visible = True
        End If

    End Sub
    Private Sub guardarArchivoPorEmpresa()
        Dim strNombreArchivo As String = obtenerNombreDeArchivo(gstrFileName)
        Dim strExtension As String = ""
        Dim lWriteStream As IO.Stream = Nothing
        Dim lbytesArchivo() As Byte = Nothing
        Dim lbyte As Byte = 0
        Dim blnExisteDirectorioDefault As Boolean = False
        Dim blnPreguntaDirectorio As Boolean = False
        Try
            ' Maps the cached folder to two flags: "" gives ask=True, "DESABILITADO" gives both
            ' False, and a path gives exists=True. For example, "D:\docs\" saves straight to
            ' "D:\docs\" + file name without showing the dialog.
            If gstrDirectorioDefault <> "" Then
                blnExisteDirectorioDefault = True
                If gstrDirectorioDefault = "DESABILITADO" Then
                    blnExisteDirectorioDefault = False
                End If
            Else
                blnPreguntaDirectorio = True
            End If

            If blnExisteDirectorioDefault Then
                With saveFileDialog
                    REM esta linea compone el nombre de la extension
                    strExtension = Mid(strNombreArchivo, InStr(strNombreArchivo, ".") + 1, Len(strNombreArchivo))
                    ' FilterIndex is 1-based, so 2 preselects "All files (*.*)".
                    .FilterIndex = 2
                    .RestoreDirectory = True
                    ' The stored folder is built by obtenerDirectorioDeArchivo and ends in "\", so
                    ' plain concatenation forms a full path.
                    .FileName = gstrDirectorioDefault + strNombreArchivo
                    .Filter = strExtension & " files (*." & strExtension & ")|*." & strExtension & "|All files (*.*)|*.*"
                    ' OpenFile is called without ShowDialog, so the file named by FileName is
                    ' created or overwritten with no prompt.
                    lWriteStream = .OpenFile
                    If Not lWriteStream Is Nothing Then
                        REM esta funcion solo se usa para liberar los procesos que manejan archivos de office
                        liberarProcesos(gstrFileName)
                        ' The whole source file is loaded into memory and copied one byte at a
                        ' time to the destination stream.
                        lbytesArchivo = My.Computer.FileSystem.ReadAllBytes(gstrFileName)
                        If Not lbytesArchivo Is Nothing Then
                            For Each lbyte In lbytesArchivo
                                lWriteStream.WriteByte(lbyte)
                            Next
                            lWriteStream.Close()
                            MsgBox("Documento guardado")
                        End If
                    End If
                End With
            Else
                ' Reached when no folder is stored or the stored one is disabled; the user picks
                ' the destination.
                With saveFileDialog
                    REM esta linea compone el nombre de la extension
                    strExtension = Mid(strNombreArchivo, InStr(strNombreArchivo, ".") + 1, Len(strNombreArchivo))
                    .FilterIndex = 2
                    .RestoreDirectory = True
                    .FileName = strNombreArchivo
                    .Filter = strExtension & " files (*." & strExtension & ")|*." & strExtension & "|All files (*.*)|*.*"
                    If .ShowDialog = DialogResult.OK Then
                        lWriteStream = .OpenFile
                        If Not lWriteStream Is Nothing Then
                            lbytesArchivo = My.Computer.FileSystem.ReadAllBytes(gstrFileName)
                            If Not lbytesArchivo Is Nothing Then
                                For Each lbyte In lbytesArchivo
                                    lWriteStream.WriteByte(lbyte)
                                Next
                                lWriteStream.Close()
                                ' The offer to remember the folder is made only when no folder was
                                ' stored, never when it is "DESABILITADO".
                                If blnPreguntaDirectorio Then
                                    confirmacionGuardarDirectorio(obtenerDirectorioDeArchivo(.FileName))
                                End If
                                MsgBox("Documento guardado")
                            End If
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
            ' Closes the stream if the failure happened after OpenFile, so the destination file is
            ' not left open.
            If Not lWriteStream Is Nothing Then lWriteStream.Close()
            lWriteStream = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Same dialog-driven copy of gstrFileName as the company path, but with no default-folder
    ''' handling.
    ''' </summary>
    Private Sub guardarArchivoPorUsuarios()
        Dim strNombreArchivo As String = obtenerNombreDeArchivo(gstrFileName)
        Dim strExtension As String = ""
        Dim lWriteStream As IO.Stream = Nothing
        Dim lbytesArchivo() As Byte = Nothing
        Dim lbyte As Byte = 0
        Try
            With saveFileDialog
                REM esta linea compone el nombre de la extension
                strExtension = Mid(strNombreArchivo, InStr(strNombreArchivo, ".") + 1, Len(strNombreArchivo))
                .FilterIndex = 2
                .RestoreDirectory = True
                .FileName = gstrFileName
                .FileName = strNombreArchivo
                .Filter = strExtension & " files (*." & strExtension & ")|*." & strExtension & "|All files (*.*)|*.*"

                If .ShowDialog = DialogResult.OK Then
                    lWriteStream = .OpenFile
                    If Not lWriteStream Is Nothing Then
                        ' Reading the source happens after the destination is opened, so an
                        ' unreadable source still leaves a created, empty destination file.
                        lbytesArchivo = My.Computer.FileSystem.ReadAllBytes(gstrFileName)
                        If Not lbytesArchivo Is Nothing Then
                            For Each lbyte In lbytesArchivo
                                lWriteStream.WriteByte(lbyte)
                            Next

                            lWriteStream.Close()
                            MsgBox("Documento guardado")
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
            If Not lWriteStream Is Nothing Then lWriteStream.Close()
        End Try
    End Sub
    Private Sub confirmacionGuardarDirectorio(ByVal pstrDirectorioSeleccionado As String)
        ' Asks only while the cached folder is still ""; after a Yes, gstrDirectorioDefault is
        ' set, so later saves in this form go straight to that folder.
        If PAR_DatosUsuario.nidempresa = "1" And gstrDirectorioDefault = "" Then
            If MsgBox("¿Deseas guardar este directorio como default " + ControlChars.NewLine + " para los siguientes documentos ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                guardarDirectorioDefault(gobjDocumento.tipodocumento, pstrDirectorioSeleccionado)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the folder stored for the document type in configuracionLocal.xml, "DESABILITADO"
    ''' when that row's habilitar is "N", or "" when the row is missing or the file cannot be read
    ''' or parsed.
    ''' </summary>
    Private Function obtenerDirectorioDefault(ByVal pTipoDoc As enumTipoDocumento) As String
        Dim strDirectorio As String = ""
        Dim dsConfiguracionLocalXML As New DS_configuracionLocal

        Dim drDirectorioActual As DataRow
        Dim strClaveDefault As String = ""

        REM Cargando archivos XML 
        Try
            dsConfiguracionLocalXML = New DS_configuracionLocal
            dsConfiguracionLocalXML.ReadXml(Application.StartupPath + "\configuracionLocal.xml")
            REM la llave NombreDeSolicitudDefault.xml
            Select Case pTipoDoc
                Case enumTipoDocumento.SamM3
                    strClaveDefault = "Samm3"
                Case enumTipoDocumento.EntradaEquipoComputo
                    strClaveDefault = "EntradaySalidadeEquipodeComputo"
                Case enumTipoDocumento.AvisoDeArribo
                    strClaveDefault = "ShipParticulars"
            End Select
            REM Buscando la llave en el XML
            drDirectorioActual = dsConfiguracionLocalXML.Tables("directorios").Rows.Find(strClaveDefault)
            If Not drDirectorioActual Is Nothing Then
                strDirectorio = drDirectorioActual("directorio").ToString
                If drDirectorioActual("habilitar").ToString = "N" Then
                    strDirectorio = "DESABILITADO"
                End If
            End If
            drDirectorioActual = Nothing
            dsConfiguracionLocalXML = Nothing
        Catch ex As Exception
            dsConfiguracionLocalXML = Nothing
            ' Any failure counts as no folder stored, which leads the company save path to ask the
            ' user.
            strDirectorio = ""
        End Try
        Return strDirectorio
    End Function
    Private Sub guardarDirectorioDefault(ByVal pTipoDoc As enumTipoDocumento, ByVal pstrDirectorio As String)
        Dim dsConfiguracionLocalXML As New DS_configuracionLocal
        Dim drDirectorioActual As DataRow
        Dim strClaveDefault As String = ""
        Try
            ' The in-memory default is updated before the file write, so it applies for this form
            ' even if saving the XML fails.
            gstrDirectorioDefault = pstrDirectorio
            REM recargando archivos 
            dsConfiguracionLocalXML = New DS_configuracionLocal
            dsConfiguracionLocalXML.ReadXml(Application.StartupPath + "\configuracionLocal.xml")

            Select Case pTipoDoc
                Case enumTipoDocumento.SamM3
                    strClaveDefault = "Samm3"
                Case enumTipoDocumento.EntradaEquipoComputo
                    strClaveDefault = "EntradaySalidadeEquipodeComputo"
                Case enumTipoDocumento.AvisoDeArribo
                    strClaveDefault = "ShipParticulars"
            End Select
            drDirectorioActual = dsConfiguracionLocalXML.Tables("directorios").Rows.Find(strClaveDefault)
            ' A new row is added, enabled with "S", only when the key is not there yet; an
            ' existing row is left unchanged.
            If drDirectorioActual Is Nothing Then
                dsConfiguracionLocalXML.directorios.AdddirectoriosRow(strClaveDefault, pstrDirectorio, "S")
            End If
            dsConfiguracionLocalXML.directorios.AcceptChanges()
            ' AcceptChanges comes first, so the DiffGram written holds the rows as current values
            ' with no pending-change markers.
            dsConfiguracionLocalXML.WriteXml(Application.StartupPath + "\configuracionLocal.xml", XmlWriteMode.DiffGram)

            REM liberando los recursos
            drDirectorioActual = Nothing
            dsConfiguracionLocalXML = Nothing
        Catch ex As Exception
            dsConfiguracionLocalXML = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Scans backwards for the last "\" and returns everything up to and including it, so
    ''' "C:\docs\a.txt" gives "C:\docs\"; with no "\" it returns "".
    ''' </summary>
    Function obtenerDirectorioDeArchivo(ByVal pstrNombreLargo As String) As String
        Dim lintIndice As Integer
        Dim lstrCaracter As String = ""
        Dim lstrCaracterDivisor As String = ""
        For lintIndice = Len(pstrNombreLargo) To 1 Step -1
            lstrCaracter = Mid(pstrNombreLargo, lintIndice, 1)
            If lstrCaracter = "\" Then
                lstrCaracterDivisor = Mid(pstrNombreLargo, 1, lintIndice)
                Exit For
            End If
        Next
        Return lstrCaracterDivisor
    End Function
    ''' <summary>
    ''' Case-insensitive substring test anywhere in the name, so "Carta.docx" matches on ".DOC" and
    ''' returns True.
    ''' </summary>
    Private Function esExtensionDeMSOffice(ByVal pstrNombre As String) As Boolean
        esExtensionDeMSOffice = False
        If InStr(pstrNombre.ToUpper, ".DOC", CompareMethod.Text) > 0 Or _
            InStr(pstrNombre.ToUpper, ".XLS", CompareMethod.Text) > 0 Or _
            InStr(pstrNombre.ToUpper, ".PPT", CompareMethod.Text) > 0 Or _
            InStr(pstrNombre.ToUpper, ".PPS", CompareMethod.Text) > 0 Or _
            InStr(pstrNombre.ToUpper, ".DOCX", CompareMethod.Text) > 0 Or _
            InStr(pstrNombre.ToUpper, ".XLSX", CompareMethod.Text) > 0 Or _
            InStr(pstrNombre.ToUpper, ".PPSX", CompareMethod.Text) > 0 Or _
            InStr(pstrNombre.ToUpper, ".PPTX", CompareMethod.Text) > 0 Then
            esExtensionDeMSOffice = True
        End If
    End Function
    ''' <summary>
    ''' Stores the text before closing; FormClosing stores it again from the same text box.
    ''' </summary>
    Private Sub Salir()
        gstrValorDeRetorno = Me.txtTexto.Text
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Call Salir()
    End Sub
    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        ' Clearing the text first makes the returned value "" for this button.
        Me.txtTexto.Text = ""
        Call Salir()
    End Sub
    Private Sub tlbarBtnGrabarComo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnGrabarComo.Click
        ' Company "1" copies the local file with optional default folders; everyone else copies
        ' a local plain-text file or saves through the browser's own Save As.
        If PAR_DatosUsuario.nidempresa = "1" Then
            REM Si el usuario utiliza directorios predefinidos
            guardarArchivoPorEmpresa()
        ElseIf gblnEsContenidoPlano And gstrTipoConsulta.Equals("L") Then
            guardarArchivoPorUsuarios()
        Else
            ' Covers server-loaded files and local files shown in the browser control, where the
            ' control saves its own loaded content.
            Me.wbrDocumento.ShowSaveAsDialog()
        End If
    End Sub
    Private Sub documentoTexto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            Me.wbrDocumento = Nothing
            ' Sets the return value for every way of closing, including the window's close box,
            ' which returns the current text.
            gstrValorDeRetorno = Me.txtTexto.Text
            If gstrTipoConsulta.Equals("L") Then REM Local
            End If
        Catch ex As Exception
            MessageBox.Show("El archivo esta siendo utilizado por otro proceso")

        End Try
    End Sub
End Class
