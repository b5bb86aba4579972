' Stand-in for the signing call of the outside iTextSharpSign library, as 010's firmaGenerarFirma
' makes it: a PDF signature (adbe.pkcs7.detached) with the key and certificate chain of a PKCS#12
' file, through iTextSharp.LGPLv2.Core.

Public Class PDFSigner

    ''' <summary>
    ''' Writes pstrDestino: pstrOrigen signed with the key of the PKCS#12 file pstrCertificado
    ''' (password pstrContrasena), the signature shown on the last page, at its lower left corner
    ''' (pblnIzquierda) or lower right, and pExtras in the document's information and the signature.
    ''' The signature is added as an update of the file, which keeps its earlier signatures valid. The
    ''' first signature of a file that awaits no other (not pblnEsperaOtraFirma) certifies it: after it
    ''' only form filling and signing keep the certification.
    ''' </summary>
    Public Shared Sub Sign(ByVal pstrOrigen As String, ByVal pstrDestino As String, ByVal pstrCertificado As String, ByVal pstrContrasena As String,
                           ByVal pExtras As Extras, ByVal pblnIzquierda As Boolean, ByVal pblnEsperaOtraFirma As Boolean)
        Dim almacen As Pkcs12Store = New Pkcs12StoreBuilder().Build()
        Using entrada As FileStream = File.OpenRead(pstrCertificado)
            almacen.Load(entrada, pstrContrasena.ToCharArray())
        End Using
        Dim nombre As String = almacen.Aliases.First(Function(a) almacen.IsKeyEntry(a))
        Dim cadena() As Org.BouncyCastle.X509.X509Certificate = almacen.GetCertificateChain(nombre).Select(Function(c) c.Certificate).ToArray()

        Dim lector As New PdfReader(pstrOrigen)
        Using salida As New FileStream(pstrDestino, FileMode.Create)
            Dim estampa As PdfStamper = PdfStamper.CreateSignature(lector, salida, ChrW(0), Nothing, True)
            Dim info As New System.util.NullValueDictionary(Of String, String)
            info("Title") = pExtras.Title
            info("Subject") = pExtras.Subject
            info("Keywords") = pExtras.Keywords
            info("Author") = pExtras.Author
            info("Creator") = pExtras.Creator
            info("Producer") = pExtras.Producer
            estampa.MoreInfo = info

            Dim apariencia As PdfSignatureAppearance = estampa.SignatureAppearance
            apariencia.SetCrypto(almacen.GetKey(nombre).Key, cadena, Nothing, PdfSignatureAppearance.WincerSigned)
            apariencia.Reason = pExtras.Reason
            apariencia.Location = pExtras.Location
            apariencia.Contact = pExtras.Contact
            If Not pblnEsperaOtraFirma AndAlso lector.AcroFields.GetSignatureNames().Count = 0 Then apariencia.CertificationLevel = PdfSignatureAppearance.CERTIFIED_FORM_FILLING
            Dim pagina As Integer = lector.NumberOfPages
            Dim hoja As Rectangle = lector.GetPageSizeWithRotation(pagina)
            Dim x As Single = If(pblnIzquierda, hoja.Left + 36, hoja.Right - 36 - 200)
            apariencia.SetVisibleSignature(New Rectangle(x, hoja.Bottom + 36, x + 200, hoja.Bottom + 106), pagina, Nothing)
            estampa.Close()
        End Using
        lector.Close()
    End Sub

End Class
