' Displays a document in a dialog and optionally lets the user save a copy of it. Init stores the
' caller's arguments in form fields and then calls mostrarDatos, which either shows a local file
' (as plain text in the text box, or in the browser control) or builds a viewer URL for a stored
' file and loads it in the browser. guardarArchivoPorUsuarios copies the local file's bytes to a
' destination the user picks. When the form closes, the text box contents are left in
' gstrValorDeRetorno, and gblnHuboError tells the caller whether loading failed.
Option Compare Text

Public Class documentoTexto

    Private gobjDocumento As New WSEDIV2ControlEJB.ClsDocumento 'Variable en la que se guarda el archivo recibido
    Public gstrValorDeRetorno As String = ""
    Public gblnHuboError As Boolean = False


    Private gblnEsContenidoPlano As Boolean = False
    Private gstrTipoConsulta As String = ""
    Private gstrIdArchivo As String = ""
    Private gstrFileName As String = ""

    Private gstrDirectorioDefault As String = ""
    ''' <summary>
    ''' Evaluated when the form instance is constructed, so the viewer base URL is read from
    ''' configuration once per form, before Init runs.
    ''' </summary>
    Private gVisorArchivos As String = mdlGenerales.obtenerInformacionPorTag("DS_configuracion", "accesoWeb", "link", "Visor")

    ''' <summary>
    ''' Must be called after construction and before showing the form, because mostrarDatos runs
    ''' here and depends on every field set above it.
    ''' </summary>
    Public Sub Init(ByVal pObjDocumento As WSEDIV2ControlEJB.ClsDocumento, ByVal pstrCaption As String, ByVal pblnEsContenidoPlano As Boolean, Optional ByVal pstrFileName As String = "", Optional ByVal pstrTipoConsulta As String = "", Optional ByVal pstrIdArchivo As String = "")


        mdlGenerales.limpiarControles(Me)


        Me.Text = pstrCaption
        Me.ulgrpCuerpo.Text = pstrCaption
        gobjDocumento = pObjDocumento
        gblnEsContenidoPlano = pblnEsContenidoPlano
        gstrFileName = pstrFileName
        gstrIdArchivo = pstrIdArchivo
        gstrTipoConsulta = pstrTipoConsulta
        mostrarDatos()
    End Sub


    Private Sub mostrarDatos()

        Dim strRutaURL As String = ""

        ' With an empty file name nothing is loaded and the save-as button stays as the designer
        ' left it, even in the remote viewer branch, which otherwise uses only gstrIdArchivo.
        If gstrFileName <> "" Then
            tlbarBtnGrabarComo.Visible = True
            Try

                ' String.Equals is ordinal and ignores Option Compare Text, so only an uppercase
                ' "L" selects the local-file path; any other value, including "l" or empty, goes
                ' to the remote viewer.
                If gstrTipoConsulta.Equals("L") Then
                    If gblnEsContenidoPlano Then
                        txtTexto.Text = My.Computer.FileSystem.ReadAllText(gstrFileName)

                    Else
                        Me.txtTexto.Visible = False
                        Me.wbrDocumento.Visible = True
                        wbrDocumento.Url = New Uri(gstrFileName)
                    End If

                Else
                    Dim objCiframiento As New WSEDIV2ControlEJB.ClsCifrado
                    objCiframiento.PCifrado = mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, "")


                    '' Se obtiene el nombre del documento con la ruta encriptada
                    strRutaURL = gVisorArchivos & "?p1=" & gstrIdArchivo & "&" & "p2=" & mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, gstrIdArchivo).Replace("+", "-")

                    Me.txtTexto.Visible = False
                    Me.wbrDocumento.Visible = True
                    wbrDocumento.Url = New Uri(strRutaURL)


                End If

            Catch ex As Exception
                ' On any failure the raw message is shown, then a generic one, and the file is
                ' passed to liberarProcesos before gblnHuboError is raised for the caller to check
                ' after Init.
                MsgBox(ex.Message)

                MsgBox("Problemas al abrir el archivo Intente de nuevo", MsgBoxStyle.OkOnly, "VALMELIX")
                mdlGenerales.liberarProcesos(gstrFileName)

                gblnHuboError = True
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The save-as button is hidden and disabled unless the state is one of the four final states
    ''' listed, so only finished documents can be saved.
    ''' </summary>
    Private Sub habilitaBotones(ByVal penEstadoDeDocto As mdlGenerales.enumEstadoDeDocumento)

        Me.tlbarBtnGrabarComo.Enabled = False
        Me.tlbarBtnGrabarComo.Visible = False

        Me.tlbarBtnCerrar.Enabled = True

        If penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Aprobado _
        Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Rechazado _
        Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.Terminado _
        Or penEstadoDeDocto = mdlGenerales.enumEstadoDeDocumento.TerminadoPorCreador Then
            Me.tlbarBtnGrabarComo.Enabled = True
            Me.tlbarBtnGrabarComo.Visible = True
        End If
    End Sub

    Private Sub guardarArchivoPorUsuarios()


        Dim strArchivoOriginal As String = mdlGenerales.obtenerNombreDeArchivo(gstrFileName)
        Dim strExtension As String = ""
        Dim astrDatos() As Byte = Nothing
        Dim bytBit As Byte = 0
        Dim flujoDeArchivo As IO.Stream

        Try
            With saveFileDialog
                ' The extension is everything after the first dot: "reporte.final.pdf" gives
                ' "final.pdf", and a name with no dot makes InStr return 0 so the whole name is
                ' used.
                strExtension = Mid(strArchivoOriginal, InStr(strArchivoOriginal, ".", CompareMethod.Text) + 1, Len(strArchivoOriginal))

                ' Index 2 selects the second filter entry, "All files", as the initial choice.
                .FilterIndex = 2
                .RestoreDirectory = True
                .FileName = gstrFileName
                .FileName = strArchivoOriginal
                .Filter = strExtension & " files (*." & strExtension & ")|*." & strExtension & "|All files (*.*)|*.*"


                ' si el usuario le dio aceptar en el dialogo de guardado
                If .ShowDialog() = DialogResult.OK Then


                    '' Obtiene el arreglo de bytes para saber su tamaño
                    astrDatos = My.Computer.FileSystem.ReadAllBytes(gstrFileName)

                    '' Obtiene el flujo del archivo con la dirección proporcionada por el usuario
                    flujoDeArchivo = .OpenFile()

                    'mandando el archvio al dialogo de guardado
                    If Not flujoDeArchivo Is Nothing Then

                        If astrDatos Is Nothing = False Then

                            '' Se manda  guardar el flujo en la dirección indicada por el usuario
                            For Each bytBit In astrDatos
                                flujoDeArchivo.WriteByte(bytBit)
                            Next

                            '' Una vez terminado de grabar el doc se cierra el flujo
                            flujoDeArchivo.Close()
                            MsgBox("Documento guardado")
                        End If
                    End If
                End If

            End With

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try

    End Sub

    Private Function obtenerDirectorioDefault(ByVal pTipoDoc As mdlGenerales.enumTipoDocumento) As String

        Dim objTablaDirectorios As New DS_configuracionLocal
        Dim objRenglon As DataRow
        Dim strRetorno As String = ""
        Dim strNombreDoc As String = ""

        Try
            objTablaDirectorios = New DS_configuracionLocal
            ' Rows.Find below needs the "directorios" table to have a primary key defined in the
            ' typed dataset schema.
            objTablaDirectorios.ReadXml(PAR_DIRECTORIOROOT & "\configuracionLocal.xml")

            Select Case pTipoDoc
                Case mdlGenerales.enumTipoDocumento.SamM3
                    strNombreDoc = "Samm3"
                Case mdlGenerales.enumTipoDocumento.EntradaEquipoComputo
                    strNombreDoc = "EntradaySalidadeEquipodeComputo"
                Case mdlGenerales.enumTipoDocumento.AvisoDeArribo
                    strNombreDoc = "ShipParticulars"
            End Select

            objRenglon = objTablaDirectorios.Tables("directorios").Rows.Find(strNombreDoc)

            If objRenglon Is Nothing = False Then
                strRetorno = objRenglon("directorio").ToString

                ' Because of Option Compare Text this check is case-insensitive, so "n" also marks
                ' the entry as disabled.
                If objRenglon("habilitar").ToString = "N" Then
                    strRetorno = "DESABILITADO"
                End If
            End If

            objRenglon = Nothing
            objTablaDirectorios = Nothing

        Catch ex As Exception
            ' Any read or lookup failure returns an empty string, the same result as a document
            ' type with no matching row.
            objTablaDirectorios = Nothing
            strRetorno = ""
        End Try

        Return strRetorno
    End Function

    Public Function obtenerDirectorioDeArchivo(ByVal pstrNombreLargo As String) As String

        Dim i As Integer
        Dim strCaracter As String = ""
        Dim strRetorno As String = ""

        ' Scans backwards for the last backslash and returns the path up to and including it:
        ' "C:\docs\a.txt" gives "C:\docs\"; a name without a backslash gives an empty string.
        For i = Len(pstrNombreLargo) To 1 Step -1
            strCaracter = Mid(pstrNombreLargo, i, 1)
            If strCaracter = "\" Then
                strRetorno = Mid(pstrNombreLargo, 1, i)
                Exit For
            End If
        Next

        Return strRetorno
    End Function

    Private Function esExtensionDeMSOffice(ByVal pstrNombre As String) As Boolean
        Dim blnRetorno As Boolean = False

        ' Matches anywhere in the name, not only at the end, so ".DOC" is also found in
        ' "informe.docx" or "a.doc.pdf".
        If InStr(pstrNombre.ToUpper, ".DOC", CompareMethod.Text) > 0 _
        Or InStr(pstrNombre.ToUpper, ".XLS", CompareMethod.Text) > 0 _
        Or InStr(pstrNombre.ToUpper, ".PPT", CompareMethod.Text) > 0 _
        Or InStr(pstrNombre.ToUpper, ".PPS", CompareMethod.Text) > 0 _
        Or InStr(pstrNombre.ToUpper, ".DOCX", CompareMethod.Text) > 0 _
        Or InStr(pstrNombre.ToUpper, ".XLSX", CompareMethod.Text) > 0 _
        Or InStr(pstrNombre.ToUpper, ".PPSX", CompareMethod.Text) > 0 _
        Or InStr(pstrNombre.ToUpper, ".PPTX", CompareMethod.Text) > 0 Then

            blnRetorno = True
        End If

        Return blnRetorno
    End Function

    Private Sub Salir()
        ' The caller reads the result from gstrValorDeRetorno after the form closes.
        gstrValorDeRetorno = txtTexto.Text
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Salir()
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        ' Clearing the text first makes the close button return an empty string, which
        ' distinguishes it from the accept button.
        txtTexto.Text = ""
        Salir()
    End Sub

    Private Sub documentoTexto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            wbrDocumento = Nothing

            ' Set again here so closing by any route, including the window's own close box, still
            ' leaves the current text for the caller.
            gstrValorDeRetorno = txtTexto.Text

            If gstrTipoConsulta.Equals("L") Then


            End If

        Catch ex As Exception
            MsgBox("El archivo esta siendo utilizado por otro proceso")
        End Try
    End Sub

End Class
