Imports System.Windows.Forms

Namespace VbTests.Documentos2

    ''' <summary>
    ''' The port-access single form (documentoFormatoUnico, type 19) through its own toolbar against the backend
    ''' stand-in: a customs agency (seed user "agente", permission 34) asks access for one person, saves and
    ''' approves; the port authority ("admin") loads it back and prints it with its PDF417 barcode image.
    ''' </summary>
    <Collection("Documentos")>
    Public Class FormatoUnicoTests

        Implements IDisposable

        Private ReadOnly f As New Documentos.DocumentosFixture()

        Public Sub New()
            f.Preparar(Sub()
                           CarpetasDelPrograma()
                           f.Entrar("agente")
                       End Sub)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        ' The access catalogs the main window's catalog download fills (the backend stand-in does not serve them yet).
        Private Sub CatalogosDeAcceso()
            f.Shell.EnUI(Sub()
                             Dim cat As VALMELIX.Catalogos = VALMELIX.Mod_valmelix.FPrincipal.DS_CATALOGOS
                             If cat.TIPOSOLICITUD_ACCESO.Select("NID='1'").Length = 0 Then cat.TIPOSOLICITUD_ACCESO.AddTIPOSOLICITUD_ACCESORow("1", "PERSONAL", "0")
                             If cat.TIPOEMPRESA_ACCESO.Select("NID='2'").Length = 0 Then cat.TIPOEMPRESA_ACCESO.AddTIPOEMPRESA_ACCESORow("2", "S.A. DE C.V.", "0")
                             If cat.TIPOTRAMITE_ACCESO.Select("NID='1'").Length = 0 Then cat.TIPOTRAMITE_ACCESO.AddTIPOTRAMITE_ACCESORow("1", "ALTA", "0")
                             If cat.TIPOSOLICITUD_TRAMITE.Select("NIDTIPOSOLICITUD='1' AND NIDTIPOTRAMITE='1'").Length = 0 Then cat.TIPOSOLICITUD_TRAMITE.AddTIPOSOLICITUD_TRAMITERow("1", "1")
                         End Sub)
        End Sub

        ' Opens the screen as the ribbon tool does, presses Nuevo and asks access for one person.
        Private Function NuevoFormato(ByVal nombre As String) As VALMELIX.documentoFormatoUnico
            Dim d As VALMELIX.documentoFormatoUnico = Nothing
            CatalogosDeAcceso()
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoFormatoUnico
                             d.MdiParent = f.Principal
                             d.Init(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.Nuevo, Nothing, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                             d.tlbarBtnNuevo.PerformClick()
                             d.txtAgente_Aduanal.Text = "DIEGO RAMIREZ LUNA"
                             d.txtRepresentante_Legal.Text = "DIEGO RAMIREZ LUNA"
                             d.cmbTipo_De_Empresa.Value = "2"
                             d.cmbTipo_De_Solicitud.Value = "1"
                             d.optTipo_De_Tramite.Value = "1"
                             ' The person, as btnAddPersonal adds the row and the user types in it.
                             If nombre <> "" Then
                                 d.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.AddFORMATOUNICOPERSONALRow("1", "3", "", "2", "", nombre, "PEREZ", "LOPEZ", "PELJ800101AB1", "PELJ800101HVZRPN09", "12345678901", "1980-01-01", "0", "0")
                             End If
                         End Sub)
            f.Mensajes()
            Return d
        End Function

        <Fact>
        Public Sub Formato_SeGuardaSeApruebaYLaApiLoImprimeConSuCodigoDeBarras()
            Dim d As VALMELIX.documentoFormatoUnico = NuevoFormato("JUAN")
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Dim doc As VALMELIX.clDocumento = CType(Documentos.DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.True(IsNumeric(doc.nid))
            Assert.Equal("2", Consultar(f, doc).estadodoc)

            ' The agency may not print it before the port authority has it.
            f.Shell.EnUI(Sub() d.tlbarBtnImpresion.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Verifique que el documento no se encuentra Aprobado"))

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            f.Mensajes()
            Assert.Equal("Firmado", d.txtEstado.Text)
            Assert.Equal("1", Consultar(f, doc).nidempresa_proceso)
            f.Shell.EnUI(Sub() d.Close())

            ' The port authority loads it as the tray does and prints it.
            f.Entrar("admin")
            CatalogosDeAcceso()
            Dim cargado As VALMELIX.clDocumento = Consultar(f, doc)
            Dim otra As VALMELIX.documentoFormatoUnico = Nothing
            f.Shell.EnUI(Sub()
                             otra = New VALMELIX.documentoFormatoUnico
                             otra.MdiParent = f.Principal
                             otra.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             otra.Show()
                         End Sub)
            Assert.Equal(doc.codigo, otra.txtCodigo.Text)
            Assert.Equal(1, otra.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.Count)
            Assert.Equal("JUAN", otra.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL(0).Nombre)

            f.Shell.EnUI(Sub() otra.tlbarBtnImpresion.PerformClick())
            Dim imagen As String = Path.Combine(VALMELIX.Mod_valmelix.PAR_DIRECTORIOROOT, "ORIGINAL", doc.codigo & ".bmp")
            Assert.True(File.Exists(imagen))
            Dim lector As New ZXing.BarcodeReader()
            lector.Options.PossibleFormats = New List(Of ZXing.BarcodeFormat) From {ZXing.BarcodeFormat.PDF_417}
            lector.Options.TryHarder = True
            Using bmp As New System.Drawing.Bitmap(imagen)
                Assert.Equal(otra.pdfCtrlCode.DataToEncode, lector.Decode(bmp).Text)
            End Using
            f.Shell.EnUI(Sub()
                             For Each r In Application.OpenForms.OfType(Of VALMELIX.DialogImpresion)().ToList()
                                 r.Close()
                             Next
                             otra.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub Formato_DePersonalSinPersonasNoSeGuarda()
            Dim d As VALMELIX.documentoFormatoUnico = NuevoFormato("")
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Debe llenar todos los campos") AndAlso m.Contains("de acuerdo a su tipo de Solicitud"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Formato_LaPersonaAgregadaTrasBorrarNoRepiteSuPartida()
            Dim d As VALMELIX.documentoFormatoUnico = NuevoFormato("JUAN")
            Dim partidas As New List(Of String)
            f.Shell.EnUI(Sub()
                             d.btnAddPersonal.PerformClick()
                             d.btnAddPersonal.PerformClick()
                             ' The second person taken out, as btnDelPesonal deletes the selected row.
                             d.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL(1).Delete()
                             d.btnAddPersonal.PerformClick()
                             For Each r As DataRow In d.DS_AuxDoctoFormatoUnico.FORMATOUNICOPERSONAL.Select()
                                 partidas.Add(r("Ptda").ToString)
                             Next
                             d.Close()
                         End Sub)
            Assert.Equal(3, partidas.Count)
            Assert.Equal(partidas.Count, partidas.Distinct().Count())
        End Sub

    End Class

End Namespace
