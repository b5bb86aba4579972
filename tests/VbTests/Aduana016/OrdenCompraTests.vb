Imports System.Windows.Forms
Imports MdlGeneralesEX

Namespace VbTests.Aduana016

    ''' <summary>
    ''' What the supplier-document screen needs beside the 003 fixture, in the program's folder: the
    ''' suppliers catalog (catalogos\EMP_PROVEEDORES.xml, as ConsultaCatalogos writes it), the port
    ''' authority's signer (admin's PKCS#12 in configuracionLocal.xml) and a supplier's PDF to attach.
    ''' What the screen leaves there (ANEXOS, the signed file) goes on Dispose.
    ''' </summary>
    Public Class DocumentoDelProveedor
        Implements IDisposable

        Public ReadOnly Pdf As String = Path.Combine(Path.GetTempPath(), "oc-" & Guid.NewGuid().ToString("N"), "orden.pdf")
        Private ReadOnly respaldos As New Dictionary(Of String, Byte())

        Public Sub New()
            Dim proveedores As New DataTable("EMP_PROVEEDORES")
            For Each columna As String In {"NID", "NOMBRE", "RECINTO"}
                proveedores.Columns.Add(columna, GetType(String))
            Next
            proveedores.Rows.Add("10", "Línea Atlántica de Carga", "")
            proveedores.Rows.Add("7", "Transportes del Centro", "")
            proveedores.WriteXml(Respaldar(Path.Combine("catalogos", "EMP_PROVEEDORES.xml")), XmlWriteMode.WriteSchema)

            Dim carpeta As String = Path.GetDirectoryName(Pdf)
            Directory.CreateDirectory(carpeta)
            Dim pki As New PkiServer.Pki(carpeta)
            pki.Issue("compras", "clave")
            Dim local As String = Respaldar("configuracionLocal.xml")
            Dim configuracion As New DS_configuracionLocal
            If File.Exists(local) Then configuracion.ReadXml(local)
            configuracion.firmas.AddfirmasRow("admin", Path.Combine(carpeta, "compras.p12"), MdlGeneralesEX.mdlGenerales.Encrypt("clave", "<CLAVE_DESCIFRADO>", 128), "1", "", "", "")
            configuracion.WriteXml(local)

            Dim hoja As New iTextSharp.text.Document()
            Using salida As New FileStream(Pdf, FileMode.Create)
                iTextSharp.text.pdf.PdfWriter.GetInstance(hoja, salida)
                hoja.Open()
                hoja.Add(New iTextSharp.text.Paragraph("Orden de compra 4471: 20 tarimas de madera"))
                hoja.Close()
            End Using
            If Not Directory.Exists(Path.Combine(Application.StartupPath, "ANEXOS")) Then Respaldar("ANEXOS")
            Respaldar("ApplicationDatapdffirmado.pdf")
        End Sub

        Private Function Respaldar(ByVal nombre As String) As String
            Dim ruta As String = Path.Combine(Application.StartupPath, nombre)
            respaldos(ruta) = If(File.Exists(ruta), File.ReadAllBytes(ruta), Nothing)
            Return ruta
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each par In respaldos
                If par.Value IsNot Nothing Then
                    File.WriteAllBytes(par.Key, par.Value)
                ElseIf Directory.Exists(par.Key) Then
                    Directory.Delete(par.Key, True)
                Else
                    File.Delete(par.Key)
                End If
            Next
            Directory.Delete(Path.GetDirectoryName(Pdf), True)
        End Sub
    End Class

    ''' <summary>
    ''' ordencompra (signing of supplier documents) as VALMELIX opens it, driven through its toolbar
    ''' against the backend stand-in: the port authority attaches a supplier's PDF and signs it.
    ''' </summary>
    <Collection("Aduana")>
    Public Class OrdenCompraTests
        Implements IClassFixture(Of DocumentoDelProveedor)

        Private ReadOnly f As VbTests.Aduana003.AduanaFixture
        Private ReadOnly d As DocumentoDelProveedor

        Public Sub New(ByVal fixture As VbTests.Aduana003.AduanaFixture, ByVal documento As DocumentoDelProveedor)
            f = fixture
            d = documento
        End Sub

        Private Shared Function Campo(Of T As Control)(ByVal forma As Form, ByVal nombre As String) As T
            Return CType(forma.Controls.Find(nombre, True)(0), T)
        End Function

        ''' <summary>A new supplier document as the Aduana tab opens it (principal.vb, "OrdenCompra"), filled and saved.</summary>
        Private Function Solicitud(Optional ByVal proveedor As String = "10") As OrdenCompra.ordencompra
            f.Entrar("admin")
            Dim forma As New OrdenCompra.ordencompra
            forma.Init(100, 35, 1, 0, Nothing, 0)
            forma.Show()
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Campo(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "txtfecha").Value = New Date(2027, 3, 31)
            Campo(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "cmbproveedores").Value = proveedor
            Campo(Of Control)(forma, "txtobservaciones").Text = "Entrega en almacén 3"
            Campo(Of Control)(forma, "txtpath").Text = d.Pdf
            f.Vistos()
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Return forma
        End Function

        <Fact>
        Public Sub SeCreaGuardaApruebaFirmandoElPdfYSeLeeDeVuelta()
            Dim forma As OrdenCompra.ordencompra = Solicitud()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            Assert.Equal("10", f.Consultar(nid).actaprogramacion.objEmpresas(0).nid)

            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            Assert.Equal("Aprobado", Campo(Of Control)(forma, "txtEstado").Text)
            forma.Close()

            Dim guardado As WSEDIV2ControlEJB.ClsDocumento = f.Consultar(nid)
            Dim firmado As WSEDIV2ControlEJB.ClsArchivos = guardado.relacion_Archivos.Last()
            Assert.Equal("orden.pdf", firmado.nombre)
            Dim lector As New iTextSharp.text.pdf.PdfReader(Mod_valmelix.WS_WSEDIV2ControlEJB.ObtieneAnexos(CLng(firmado.nid), ""))
            Dim firma As String = lector.AcroFields.GetSignatureNames().Single()
            Dim pkcs7 As iTextSharp.text.pdf.PdfPkcs7 = lector.AcroFields.VerifySignature(firma)
            Assert.True(pkcs7.Verify())
            Assert.True(lector.AcroFields.SignatureCoversWholeDocument(firma))
            Assert.Contains("CN=compras", pkcs7.SigningCertificate.SubjectDN.ToString())
            ' The port authority without role 17 signs on the right of the page.
            Assert.True(lector.AcroFields.GetFieldPositions(firma)(1) > lector.GetPageSize(1).Width / 2)

            Dim leido As New OrdenCompra.ordencompra
            leido.Init(CInt(guardado.nidestado_documento), 35, 1, CInt(nid), Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            leido.Show()
            Assert.Equal("Línea Atlántica de Carga", Campo(Of Control)(leido, "cmbproveedores").Text)
            Assert.Equal("Entrega en almacén 3", Campo(Of Control)(leido, "txtobservaciones").Text)
            Assert.Equal(New Date(2027, 3, 31), CDate(Campo(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(leido, "txtfecha").Value).Date)
            Assert.Equal("orden.pdf", Campo(Of Control)(leido, "txtpath").Text)
            leido.Close()
        End Sub

        <Fact>
        Public Sub LaAduanaLoRechazaYVuelveAlSolicitante()
            Dim forma As OrdenCompra.ordencompra = Solicitud()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()
            f.Entrar("aduana")
            Dim revision As New OrdenCompra.ordencompra
            revision.Init(CInt(f.Consultar(nid).nidestado_documento), 35, 1, CInt(nid), Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            revision.Show()
            revision.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            f.Vistos()

            revision.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            Assert.Equal("Rechazado", Campo(Of Control)(revision, "txtEstado").Text)
            revision.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub ElCorreoDeConfirmacionSeEnviaAlGuardado()
            Dim forma As OrdenCompra.ordencompra = Solicitud()
            f.Vistos()

            Campo(Of Button)(forma, "Button1").PerformClick()

            Assert.Empty(f.Vistos())
            Dim incidencias = Mod_valmelix.WS_WSEDIV2Control.IncidenciasConsulta(Mod_valmelix.PAR_ValidaUsuario.nidempresa, Mod_valmelix.PAR_ValidaUsuario.nidusuario, forma.gobjEJBDocumento.nid)
            Assert.Contains(incidencias, Function(i) i.DESCINC.StartsWith("Correo de confirmación a ") AndAlso i.DESCINC.Contains("admin@api-valmelix.example"))
            forma.Close()
        End Sub

        <Fact>
        Public Sub SinProveedorNoSeGuarda()
            Dim forma As OrdenCompra.ordencompra = Solicitud(proveedor:=Nothing)

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Falta Seleccionar Proveedor", forma.errorProviderForm.GetError(Campo(Of Control)(forma, "cmbproveedores")))
            Assert.Equal("", If(forma.gobjEJBDocumento.nid, ""))
            forma.Close()
        End Sub

    End Class

End Namespace
