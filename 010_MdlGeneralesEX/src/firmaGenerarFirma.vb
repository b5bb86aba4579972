' A Windows form that signs a document with a .pfx certificate, in one of two modes chosen by the
' constructor used. In XML mode, clDocuSign signs ORIGINAL\<code>.xml into FIRMADO\f<code>.xml.
' That file is zipped, the unzipped copy is deleted, and the zip is sent to the WS_WSEDIV2Control
' web service; the reply and the zip's SHA-256 are shown. In PDF mode, active whenever pExtras is
' set, iTextSharpSign signs the given PDF into a fixed file beside the executable. Both modes
' prefill the certificate and password from configuracionLocal.xml, and the public fields hold the
' outcome for the code that shows the form.
Option Compare Text

Public Class firmaGenerarFirma

#Region "Atributos"
    Dim pds As DataSet = New DataSet
    Dim pArchivoOriginal As String
    Dim pArchivofirmado As String
    Dim pArchivoZip As String
    Dim pNidDocumento As String
    Dim pObj As Object
    ''' <summary>
    ''' Becomes True only after a successful upload, the hash-only branch, or a successful PDF
    ''' signature; a failure leaves it False.
    ''' </summary>
    Public gblnEsTodoCorrecto As Boolean = False
    ''' <summary>
    ''' Assigned only in the branch taken when gblnGuardarEnBD is False.
    ''' </summary>
    Public gstrHuellaDigital As String
    ''' <summary>
    ''' Set True by the constructor; selects uploading the zip over only recording its hash.
    ''' </summary>
    Dim gblnGuardarEnBD As Boolean
    ''' <summary>
    ''' Receives the document nid just before it is passed to mdlGenerales.Encriptado for the
    ''' upload.
    ''' </summary>
    Dim pVariantePassword As String = ""
    Dim pPDFOriginal As String
    ''' <summary>
    ''' Compared with "izq" through String.Equals, which is case-sensitive regardless of Option
    ''' Compare Text.
    ''' </summary>
    Dim pLadoFirma As String
    Dim pblnEsperaFirmaDeCliente As Boolean
    ''' <summary>
    ''' A non-Nothing value switches Load and the Firmar button to PDF mode.
    ''' </summary>
    Dim pExtras As iTextSharpSign.Extras
    ''' <summary>PDF form: the signed PDF's name in the program's folder; "" when signing failed, Nothing when not signed.</summary>
    Public PathPDFFirmado As String
#End Region

    Public Sub New(ByVal pObj As DefaultForm, ByRef docto As WSEDIV2ControlEJB.ClsDocumento)

        ' La llamada a InitializeComponent() es necesaria para el diseñador.
        InitializeComponent()

        pds = pds
        ' Names derive from the document code: code 123 gives original "123.xml", signed
        ' "f123.xml" and zip "f123.zip".
        pArchivofirmado = "f" & docto.codigo_de_documento & ".xml"
        pArchivoOriginal = docto.codigo_de_documento & ".xml"
        ' String.Replace swaps every ".xml" occurrence, not only the extension.
        pArchivoZip = pArchivofirmado.Replace(".xml", ".zip")
        Me.pObj = pObj
        pNidDocumento = docto.nid
        gblnGuardarEnBD = True

        ' Prefills the certificate path and password before the form is shown.
        cargaConfiguracionDefault()

    End Sub

    ''' <summary>
    ''' The PDF form: Firmar signs the PDF pPathPDF with the certificate on the form into
    ''' ApplicationDatapdffirmado.pdf beside the executable, the signature shown at the left ("izq")
    ''' or right of its last page and pExtras in its information; pblnEsperaFirmaDeCliente: the
    ''' client's signature is still to follow this one.
    ''' </summary>
    Public Sub New(ByVal pPathPDF As String, ByVal pLado As String, ByVal pblnEsperaFirmaDeCliente As Boolean, ByVal pExtras As iTextSharpSign.Extras, ByRef docto As WSEDIV2ControlEJB.ClsDocumento)
        ' Runs the XML constructor first, so the XML names are computed and pArchivoOriginal is
        ' then overwritten with the PDF's file name, which Load displays.
        Me.New(Nothing, docto)
        pPDFOriginal = pPathPDF
        pArchivoOriginal = obtenerNombreDeArchivo(pPathPDF)
        pLadoFirma = pLado
        Me.pblnEsperaFirmaDeCliente = pblnEsperaFirmaDeCliente
        Me.pExtras = pExtras
    End Sub

    ''' <summary>
    ''' Looks for the first row in the firmas table whose first column matches the logged-in user,
    ''' then loads column 1 as the certificate path and column 2, decrypted, as the password. Any
    ''' exception, such as a missing file, is swallowed and leaves the boxes unchanged.
    ''' </summary>
    Private Sub cargaConfiguracionDefault()

        Dim pds As DS_configuracionLocal = New DS_configuracionLocal

        Try

            pds = New DS_configuracionLocal
            pds.ReadXml(System.Windows.Forms.Application.StartupPath & "\configuracionLocal.xml")

            Dim rows() As System.Data.DataRow = pds.firmas.Select()
            Dim myrenglon As System.Data.DataRow

            If Not rows Is Nothing AndAlso rows.Length > 0 Then

                For Each myrenglon In rows

                    If myrenglon.Item(0) = PAR_ValidaUsuario.usuario Then

                        txtcertificadofirma.Text = myrenglon.Item(1)
                        txtContrasenaCertificado.Text = Decrypt(myrenglon.Item(2), "<CLAVE_DESCIFRADO>", 128)

                        ' Only the first matching row is used; later duplicates for the same user
                        ' are ignored.
                        Exit For

                    End If

                Next

            End If

            myrenglon = Nothing
            rows = Nothing
            pds = Nothing

        Catch ex As Exception
            pds = Nothing
        End Try

    End Sub


    ''' <summary>
    ''' Returns RespuestaCorrecta only when both clDocuSign.FirmarDocumento and
    ''' ObtenerDocumentoFirmado report success. Every other outcome, including an exception, yields
    ''' RespuestaInCorrecta, with a progress line appended to txtFProcesofirma.
    ''' </summary>
    Private Function FirmarDocumento() As String

        Dim docuSign As clDocuSign
        Dim CmsDocument As Com.Advantage.Security.Beans.CmsDocument
        Dim pds As DS_docfirma = New DS_docfirma

        docuSign = New clDocuSign
        CmsDocument = New Com.Advantage.Security.Beans.CmsDocument

        Try

            txtFProcesofirma.Text += "Inicio de proceso de Firmado...." & vbLf

            docuSign.certificadoFirmante = txtcertificadofirma.Text
            txtFProcesofirma.Text += "Asigna Certificado...." & vbLf

            docuSign.certificadoTipo = 1

            ' Paths are built under the executable's folder, so the ORIGINAL and FIRMADO
            ' subfolders must sit beside it.
            docuSign.firmadoDocumento = Application.StartupPath & "\FIRMADO\" & pArchivofirmado
            docuSign.originalDocumento = Application.StartupPath & "\ORIGINAL\" & pArchivoOriginal

            docuSign.passwordFirmante = txtContrasenaCertificado.Text
            txtFProcesofirma.Text += "Asigna Contraseña...." & vbLf

            If docuSign.FirmarDocumento().Equals(Mod_valmelix.PAR_ControlMensajes.RespuestaCorrecta) Then

                txtFProcesofirma.Text += "Documento Firmado...." & vbLf

                txtFProcesofirma.Text += "Proceso Terminado...." & vbLf

                ' A failure at this second step is reported to the user as tampering with the
                ' signed file, not as a signing error.
                If docuSign.ObtenerDocumentoFirmado().Equals(Mod_valmelix.PAR_ControlMensajes.RespuestaCorrecta) Then
                    Return Mod_valmelix.PAR_ControlMensajes.RespuestaCorrecta
                Else
                    txtFProcesofirma.Text += "El Archivo firmado ha sido modificado, " & vbLf & "se genero un REPORTE de VIOLACION DE INFORMACION"
                    Return Mod_valmelix.PAR_ControlMensajes.RespuestaInCorrecta
                End If
            Else

                txtFProcesofirma.Text += "Error en el Proceso de Firmado...."
                Return Mod_valmelix.PAR_ControlMensajes.RespuestaInCorrecta
            End If

        Catch ex As Exception
            txtFProcesofirma.Text += "Error en el Proceso de Firmado...."
            Return Mod_valmelix.PAR_ControlMensajes.RespuestaInCorrecta

        End Try

    End Function

    ''' <summary>
    ''' Clears both result boxes, then hands off to FirmarPDF in PDF mode; the rest is the XML
    ''' sign-zip-upload path.
    ''' </summary>
    Private Sub tlbFirmar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbFirmar.Click

        txtFProcesofirma.Text = ""
        txtResultadoFirma.Text = ""
        If pExtras IsNot Nothing Then
            FirmarPDF()
            Return
        End If

        Dim myArchiveFile As clArchiveFile
        Dim vWSArchivoSerhoFirmado As Byte()
        Dim vError As String = ""
        Dim strOrigen As String = ""

        Try

            txtFProcesofirma.Text = "Inicio de Operacion...." & vbLf
            txtFProcesofirma.Text += "Validando ubicacion de Archivos...." & vbLf

            ' Uses And rather than AndAlso, so all three checks are evaluated. It requires a
            ' non-empty password, an existing certificate file and an existing original XML.
            If txtContrasenaCertificado.TextLength > 0 And
                    System.IO.File.Exists(txtcertificadofirma.Text) And
                    System.IO.File.Exists(Application.StartupPath & "\ORIGINAL\" & pArchivoOriginal) Then


                txtFProcesofirma.Text += "Cargando Archivo Original...." & vbLf

                txtFProcesofirma.Text += "Carga Ejecutada...." & vbLf
                vError = FirmarDocumento()

                If vError.Equals(Mod_valmelix.PAR_ControlMensajes.RespuestaCorrecta) Then

                    ' Produces "1" or "0" from gblnGuardarEnBD. The upload below runs only when
                    ' that string equals RespuestaCorrecta; otherwise the hash-only branch is
                    ' considered.
                    strOrigen = CStr(IIf(gblnGuardarEnBD, 1, 0))

                    If strOrigen.Equals(Mod_valmelix.PAR_ControlMensajes.RespuestaCorrecta) Then

                        Try

                            ' Removes a zip left from an earlier run before a new one is built at
                            ' the same path.
                            If existeArchivo(Application.StartupPath & "\FIRMADO\" & pArchivoZip) Then

                                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\FIRMADO\" & pArchivoZip)

                            End If

                            myArchiveFile = AddFileToZip(Application.StartupPath & "\FIRMADO\" & pArchivofirmado, Application.StartupPath & "\FIRMADO\" & pArchivoZip, "")

                            ' Only the zip remains in FIRMADO afterwards, so later steps read the
                            ' zip, not the signed XML.
                            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\FIRMADO\" & pArchivofirmado)

                            Dim vectorByteArray() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath & "\FIRMADO\" & pArchivoZip)

                            pVariantePassword = pNidDocumento
                            ' Sends the zip's bytes with company, user and document identifiers,
                            ' the "F" flag and the zip name. The encrypted value is derived from
                            ' the document nid.
                            vWSArchivoSerhoFirmado = Mod_valmelix.WS_WSEDIV2Control.ArchivoFirmado(PAR_ValidaUsuario.nidempresa,
                                                               PAR_ValidaUsuario.nidusuario,
                                                               pNidDocumento,
                                                               vectorByteArray,
                                                               "F",
                                                               pArchivoZip,
                                                               mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, pVariantePassword),
                                                               pArchivoZip)

                            ' A Nothing reply is reported as a connection problem and leaves
                            ' gblnEsTodoCorrecto False.
                            If vWSArchivoSerhoFirmado IsNot Nothing Then
                                ' The result box shows the service reply in Base64, followed by
                                ' the local zip's SHA-256.
                                txtResultadoFirma.Text = System.Convert.ToBase64String(vWSArchivoSerhoFirmado) & vbLf

                                txtFProcesofirma.Text += "Generando Hash...." & vbLf
                                txtResultadoFirma.Text += mdlGenerales.getFileSHA256(Application.StartupPath & "\FIRMADO\" & pArchivoZip) & vbLf

                                gblnEsTodoCorrecto = True
                            Else
                                MsgBox("Error al obtener archivo firmado, verifique su conexcion de internet")
                            End If

                        Catch ex As Exception

                            ' Errors while zipping, reading or uploading surface as a message box
                            ' and leave the success flag False.
                            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Text)

                        End Try

                    Else

                        ' When the database is not used, the zip's SHA-256 becomes the stored
                        ' fingerprint and the run counts as successful.
                        If Not gblnGuardarEnBD Then
                            gstrHuellaDigital = mdlGenerales.getFileSHA256(Application.StartupPath & "\FIRMADO\" & pArchivoZip)
                            txtResultadoFirma.Text = gstrHuellaDigital & vbLf
                            gblnEsTodoCorrecto = True
                        End If

                    End If

                End If

            Else
                txtFProcesofirma.Text = "Faltan datos de Contraseña o el archivo no existe...." & vbLf

            End If

        Catch ex As Exception
            ' Any other failure on this path shows a fixed error text rather than the exception
            ' message.
            MessageBox.Show(Me, "Clave de Error: Generar Firma (1)",
                                        "Control de Mensajes",
                                        MessageBoxButtons.OK, MessageBoxIcon.Hand,
                                        MessageBoxDefaultButton.Button1)
        End Try

    End Sub

    ''' <summary>The PDF form's Firmar: PathPDFFirmado and the signed file's hash once signed.</summary>
    Private Sub FirmarPDF()
        Try
            txtFProcesofirma.Text = "Inicio de proceso de Firmado...." & vbLf
            ' The output path is fixed, so each run overwrites the previous signed PDF. The
            ' signature goes on the left only when pLadoFirma is exactly "izq".
            iTextSharpSign.PDFSigner.Sign(pPDFOriginal, Application.StartupPath & "\ApplicationDatapdffirmado.pdf", txtcertificadofirma.Text, txtContrasenaCertificado.Text,
                                          pExtras, pLadoFirma.Equals("izq"), pblnEsperaFirmaDeCliente)
            txtFProcesofirma.Text += "Documento Firmado...." & vbLf
            txtResultadoFirma.Text = mdlGenerales.getFileSHA256(Application.StartupPath & "\ApplicationDatapdffirmado.pdf") & vbLf
            ' Holds the bare file name, not the full path used when writing it.
            PathPDFFirmado = "ApplicationDatapdffirmado.pdf"
            gblnEsTodoCorrecto = True
        Catch ex As Exception
            ' Distinguishes a failed attempt ("") from one never made (Nothing), and appends the
            ' exception text to the log.
            PathPDFFirmado = ""
            txtFProcesofirma.Text += "Error en el Proceso de Firmado...." & vbLf & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Shows the working folders for XML mode; PDF mode replaces them with the source PDF and the
    ''' fixed output file.
    ''' </summary>
    Private Sub firmaGenerarFirma_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtNombreDocumento.Text = pArchivoOriginal
        txtDocumentoOriginal.Text = Application.StartupPath & "\ORIGINAL\"
        txtDocumentoFirmado.Text = Application.StartupPath & "\FIRMADO\"
        If pExtras IsNot Nothing Then
            txtDocumentoOriginal.Text = pPDFOriginal
            txtDocumentoFirmado.Text = Application.StartupPath & "\ApplicationDatapdffirmado.pdf"
        End If

    End Sub

    Private Sub btnBuscarCertificado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarCertificado.Click
        ' Opens in the executable's folder and filters to .pfx files by default.
        OpenFileDialog.InitialDirectory = Application.StartupPath
        OpenFileDialog.Filter = "Pfx files (*.pfx)|*.pfx|All files|*.*"
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            txtcertificadofirma.Text = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Close()
    End Sub

    Private Sub btnBuscarConfiguracion_Click(sender As Object, e As EventArgs) Handles btnBuscarConfiguracion.Click

        Dim cbuscar As New Collection
        ' Lets the user pick a stored signature from the firmas catalog instead of the per-user
        ' default.
        cbuscar = mdlGenerales.busquedaEnCatalogo("firmas", "DS", "", "", "DS_configuracion", "", "", Nothing, False, Me)

        If Not cbuscar Is Nothing AndAlso cbuscar.Count > 0 Then
            ' Collection items are 1-based here: item 2 is the certificate path and item 3 the
            ' encrypted password, decrypted the same way as in cargaConfiguracionDefault.
            txtcertificadofirma.Text = cbuscar.Item(2)
            txtContrasenaCertificado.Text = Decrypt(cbuscar.Item(3), "<CLAVE_DESCIFRADO>", 128)
        End If

    End Sub


End Class
