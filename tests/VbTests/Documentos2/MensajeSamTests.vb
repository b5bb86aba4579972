Imports System.Windows.Forms

Namespace VbTests.Documentos2

    ''' <summary>
    ''' The SAM M3 delivery (documentoMensajeSAM, type 4) through its own toolbar against the backend stand-in,
    ''' as the shipping line of voyage 5001 (seed user "naviera", permission 12): one M3 file for two stevedore
    ''' companies makes one document each, with the file stored on each; approving signs them all.
    ''' </summary>
    <Collection("Documentos")>
    Public Class MensajeSamTests

        Implements IDisposable

        Private ReadOnly f As New Documentos.DocumentosFixture()
        Private ReadOnly archivo As String

        Public Sub New()
            f.Preparar(Sub()
                           CarpetasDelPrograma()
                           f.Entrar("naviera")
                       End Sub)
            ' An M3 file named as the screen expects: any prefix, one dot, the Julian day as extension.
            archivo = Path.Combine(Path.GetTempPath(), "m5001" & Guid.NewGuid().ToString("N").Substring(0, 6) & "." & Date.Today.DayOfYear)
            File.WriteAllText(archivo, "UNB+UNOA:2+NAVGOLFO+API VALMELIX'" & vbCrLf & "UNH+1+CUSCAR:D:95B:UN'")
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        Private Function NuevoSam(ByVal empresas As String()()) As VALMELIX.documentoMensajeSAM
            Dim d As VALMELIX.documentoMensajeSAM = Nothing
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoMensajeSAM
                             d.MdiParent = f.Principal
                             d.Init(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.Nuevo, Nothing, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                             d.tlbarBtnNuevo.PerformClick()
                             d.txtViaje.Text = "5001"
                             ' As abrirArchivoSamM3 leaves it: the path in Text, the name in Tag.
                             d.txtArchivo.Text = archivo
                             d.txtArchivo.Tag = Path.GetFileName(archivo)
                             d.txtComentarios.Text = "Manifiesto del viaje 5001"
                             ' The destination companies, as btnDerecha moves them from the list.
                             For Each e As String() In empresas
                                 d.DS_AuxDoctoSamM3.MAN_SELECT.AddMAN_SELECTRow(e(0), e(1), e(2))
                             Next
                         End Sub)
            f.Mensajes()
            Return d
        End Function

        ' A document as the screen's list keeps it: "cod[code]cod|nid[nid]nid|...".
        Private Shared Function Documento(ByVal entrada As String) As VALMELIX.clDocumento
            Dim campo = Function(t As String) entrada.Substring(entrada.IndexOf(t & "[") + t.Length + 1, entrada.IndexOf("]" & t) - entrada.IndexOf(t & "[") - t.Length - 1)
            Return New VALMELIX.clDocumento With {.nid = campo("nid"), .codigo = campo("cod")}
        End Function

        <Fact>
        Public Sub Sam_UnDocumentoPorEmpresaConSuArchivoYSeFirmanTodos()
            Dim d As VALMELIX.documentoMensajeSAM = NuevoSam({New String() {"3", "Maniobras Portuarias del Sur", "MAPOSUR"}, New String() {"11", "Estibadores Unidos", "ESTUNI"}})
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Assert.Equal(2, d.lstCodigos.Items.Count)
            Dim docs As List(Of VALMELIX.clDocumento) = d.lstCodigos.Items.Cast(Of ListViewItem)().Select(Function(i) Documento(i.Text)).ToList()
            Assert.Equal(2, docs.Select(Function(x) x.nid).Distinct().Count())
            For Each n As VALMELIX.clDocumento In docs
                Dim doc As VALMELIX.clDocumento = Consultar(f, n)
                Assert.Equal("2", doc.estadodoc)
                ' The body names its destination and the file stored with the document.
                Dim sam As VALMELIX.clSamM3 = Nothing
                f.Shell.EnUI(Sub() sam = CType(doc.obtenerDocumento(), VALMELIX.clSamM3))
                Assert.Equal(Path.GetFileName(archivo), sam.nombrearchivo)
                Assert.Contains(sam.nidempresadestino, {"3", "11"})
            Next

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            Dim mensajes As String = String.Join(" / ", f.Mensajes())
            Assert.True("Firmado" = d.txtEstado.Text, mensajes)
            ' Signed by the line, each document goes on to its destination company.
            Assert.Equal({"11", "3"}, docs.Select(Function(n) Consultar(f, n).nidempresa_proceso).OrderBy(Function(x) x).ToArray())
            ' Printed right after signing (the documents were rebuilt from the list), the emitter is still there.
            Dim impreso As DataSet = Nothing
            f.Shell.EnUI(Sub() impreso = CType(d.GetType().GetMethod("crearDocumentoParaImpresion", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d, Nothing), DataSet))
            Assert.Equal(d.txtEmisor.Text, impreso.Tables("SAMM3_IMPRESION").Rows(0)("EMISOR"))
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Sam_SinEmpresaDestinoNoSeGuarda()
            Dim d As VALMELIX.documentoMensajeSAM = NuevoSam({})
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Debe llenar todos los campos o algun dato es incorrecto"))
            Assert.Equal(0, d.lstCodigos.Items.Count)
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
