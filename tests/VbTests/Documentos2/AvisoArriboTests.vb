Imports System.Windows.Forms

Namespace VbTests.Documentos2

    ''' <summary>
    ''' The arrival notice (documentoAvisoArribo, type 3) through its own toolbar against the backend stand-in,
    ''' as a shipping line (seed user "naviera", permission 4): new, save (creates the document with its code),
    ''' approve (signs and passes it to the port authority), load it back; and the rules its actions rest on.
    ''' </summary>
    <Collection("Documentos")>
    Public Class AvisoArriboTests

        Implements IDisposable

        Private ReadOnly f As New Documentos.DocumentosFixture()

        Public Sub New()
            f.Preparar(Sub()
                           CarpetasDelPrograma()
                           f.Entrar("naviera")
                       End Sub)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        ' Opens the screen as the ribbon tool does, presses Nuevo and fills what a notice requires.
        Private Function NuevoAviso(ByVal buque As String) As VALMELIX.documentoAvisoArribo
            Dim d As VALMELIX.documentoAvisoArribo = Nothing
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoAvisoArribo
                             d.MdiParent = f.Principal
                             d.Init(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.Nuevo, Nothing, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                             d.tlbarBtnNuevo.PerformClick()
                             d.txtNombre_Buque.Text = buque
                             d.txtIdBuque.Text = "101"
                             d.txtBandera.Text = "PANAMA"
                             d.txtTrb.Value = 1200
                             d.txtTrn.Value = 800
                             d.txtEslora.Value = 120
                             d.txtManga.Value = 20
                             d.txtCalado.Value = 8
                             d.txtLetraDeLlamada.Text = "HP1234"
                             d.dtpFechaEstimadaArribo.Value = Date.Today.AddDays(2)
                             d.dtpFechaEstimadaPartida.Value = Date.Today.AddDays(4)
                             d.txtIdPais_Origen.Text = "1" : d.txtPais_Origen.Text = "MEXICO"
                             d.txtIdPais_Destino.Text = "1" : d.txtPais_Destino.Text = "MEXICO"
                             d.txtIdPuerto_Origen.Text = "1" : d.txtPuerto_Origen.Text = "VERACRUZ"
                             d.txtIdPuerto_Destino.Text = "1" : d.txtPuerto_Destino.Text = "VERACRUZ"
                             ' The vessel operation, as btnOperDerecha moves it from the catalog.
                             d.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.AddBUQUEOPERACION_SELECTRow("1", "ATRAQUE", "0", "0")
                         End Sub)
            f.Mensajes()
            Return d
        End Function

        <Fact>
        Public Sub Aviso_SeGuardaSeApruebaYSeVuelveACargar()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("BUQUE PRUEBA UNO")
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Dim doc As VALMELIX.clDocumento = CType(Documentos.DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.True(IsNumeric(doc.nid))
            Assert.Equal(doc.codigo, d.txtCodigo.Text)
            Assert.Equal("2", Consultar(f, doc).estadodoc)

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Proceso Exitoso!, documento Firmado"))
            Assert.True(File.Exists(Path.Combine(Application.StartupPath, "ORIGINAL", doc.codigo & ".xml")))
            ' Signed by the line, it goes on to the port authority.
            Assert.Equal("1", Consultar(f, doc).nidempresa_proceso)

            ' Printed in the report window (a notice without stevedores prints too).
            f.Shell.EnUI(Sub() d.tlbarBtnImpresion.PerformClick())
            Dim reporte As VALMELIX.DialogImpresion = Nothing
            f.Shell.EnUI(Sub() reporte = Application.OpenForms.OfType(Of VALMELIX.DialogImpresion)().LastOrDefault())
            Assert.NotNull(reporte)
            Assert.IsType(Of VALMELIX.CrAvisoArribo)(reporte.CrystalReportViewer1.ReportSource)
            f.Shell.EnUI(Sub() reporte.Close())

            ' Loaded back as the tray opens it.
            Dim cargado As VALMELIX.clDocumento = Consultar(f, doc)
            Dim otra As VALMELIX.documentoAvisoArribo = Nothing
            f.Shell.EnUI(Sub()
                             otra = New VALMELIX.documentoAvisoArribo
                             otra.MdiParent = f.Principal
                             otra.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             otra.Show()
                         End Sub)
            Assert.Equal(doc.codigo, otra.txtCodigo.Text)
            Assert.Equal("BUQUE PRUEBA UNO", otra.txtNombre_Buque.Text)
            Assert.Equal(1, otra.DS_AuxDoctoAvisoArribo.BUQUEOPERACION_SELECT.Count)
            f.Shell.EnUI(Sub()
                             otra.Close()
                             d.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub Aviso_LaBandejaLoAbreEnSuPantalla()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("BUQUE PRUEBA BANDEJA")
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Dim codigo As String = d.txtCodigo.Text
            f.Shell.EnUI(Sub() d.Close())

            Dim abierta As Form = AbrirDesdeLaBandeja(f, codigo, 3)
            Assert.IsType(Of VALMELIX.documentoAvisoArribo)(abierta)
            Assert.Equal("BUQUE PRUEBA BANDEJA", CType(abierta, VALMELIX.documentoAvisoArribo).txtNombre_Buque.Text)
            f.Shell.EnUI(Sub() abierta.Close())
        End Sub

        <Fact>
        Public Sub Aviso_SinNombreDeBuqueNoSeGuarda()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("")
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Debe llenar todos los campos") AndAlso m.Contains("txtNombre_Buque"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Aviso_PartidaAntesDelArriboNoSeGuarda()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("BUQUE PRUEBA FECHAS")
            f.Shell.EnUI(Sub()
                             d.dtpFechaEstimadaPartida.Value = Date.Today.AddDays(1)
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m.Contains("FECHA PARTIDA MENOR A FECHA DE ARRIBO"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Aviso_RechazoPideMotivoYConMotivoQuedaRechazado()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("BUQUE PRUEBA DOS")
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Mensajes()
            Dim doc As VALMELIX.clDocumento = CType(Documentos.DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)

            f.MotivoDeRechazo = ""
            f.Shell.EnUI(Sub() d.tlbarBtnRechazar.PerformClick())
            Assert.Contains("El documento debe contener un motivo de rechazo", f.Mensajes())
            Assert.Equal("2", Consultar(f, doc).estadodoc)

            f.MotivoDeRechazo = "Faltan los datos del buque"
            f.Shell.EnUI(Sub() d.tlbarBtnRechazar.PerformClick())
            f.MotivoDeRechazo = ""
            Assert.Equal("Rechazado", d.txtEstado.Text)
            Assert.Equal("1", Consultar(f, doc).estadodoc)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        ' Sets a flag of the screen as the button that edits that list sets it.
        Private Shared Sub Poner(ByVal d As Object, ByVal nombre As String, ByVal valor As Object)
            d.GetType().GetField(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(d, valor)
        End Sub

        <Fact>
        Public Sub Aviso_ElManiobristaQuitadoSeGuarda()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("BUQUE PRUEBA MANIOBRISTA")
            f.Shell.EnUI(Sub()
                             ' The stevedore, as btnManDerecha moves it from the catalog.
                             d.DS_AuxDoctoAvisoArribo.MAN_SELECT.AddMAN_SELECTRow("3", "Maniobras Portuarias del Sur", "")
                             Poner(d, "gblnSeModificaronManiobristas", True)
                             d.tlbarBtnGrabar.PerformClick()
                             d.Close()
                         End Sub)
            f.Mensajes()
            Dim doc As VALMELIX.clDocumento = Consultar(f, CType(Documentos.DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento))
            ' Opened again as the tray opens it, the stevedore taken out and the notice saved.
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoAvisoArribo
                             d.MdiParent = f.Principal
                             d.Init(CType(CInt(doc.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), doc, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                             d.grpCuerpo2.SelectedTab = d.grpCuerpo2.Tabs(1)
                             d.gridSeleccion_Maniobrista.ActiveRow = d.gridSeleccion_Maniobrista.Rows(0)
                             d.btnManIzquierda.PerformClick()
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Mensajes())
            Dim cargado As VALMELIX.clDocumento = Consultar(f, doc)
            Dim aviso As VALMELIX.clAvisoDeArribo = Nothing
            f.Shell.EnUI(Sub() aviso = CType(cargado.obtenerDocumento(), VALMELIX.clAvisoDeArribo))
            Assert.True(aviso.Maniobristas Is Nothing OrElse aviso.Maniobristas.Length = 0)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Aviso_AlFirmarNoSeRepitenLosAnexos()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("BUQUE PRUEBA ANEXO")
            f.Shell.EnUI(Sub()
                             ' The file, as btnLocalizarArchivoShipParticulars attaches it.
                             d.DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AddARCHIVOS_SELECTRow("1", "ship.pdf", "1", "Shipparticular", New Byte() {1, 2, 3})
                             d.DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.AcceptChanges()
                             Poner(d, "gblnSeModificaronArchivos", True)
                             d.tlbarBtnGrabar.PerformClick()
                             d.tlbarBtnAprobar.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Proceso Exitoso!, documento Firmado"))
            Assert.Equal(1, d.DS_AuxDoctoAvisoArribo.ARCHIVOS_SELECT.Count)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
