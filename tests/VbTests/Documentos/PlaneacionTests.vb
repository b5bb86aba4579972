Imports System.Windows.Forms

Namespace VbTests.Documentos

    ''' <summary>
    ''' Vessel operation planning (documentoPlaneacion, type 7) through its own toolbar against the backend
    ''' stand-in, as the stevedore company (seed user "maniobra", permission 21): voyage search, the plan
    ''' pre-filled from the voyage's manifest, save, approve (signs and passes it to the port authority), load
    ''' back; and the rules its actions rest on.
    ''' </summary>
    <Collection("Documentos")>
    Public Class PlaneacionTests

        Private ReadOnly f As DocumentosFixture

        Public Sub New(ByVal fixture As DocumentosFixture)
            f = fixture
            f.Entrar("maniobra")
        End Sub

        ' Opens the screen as the ribbon tool does and presses Nuevo.
        Friend Shared Function NuevaPlaneacion(ByVal f As DocumentosFixture) As VALMELIX.documentoPlaneacion
            Dim d As VALMELIX.documentoPlaneacion = Nothing
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoPlaneacion
                             d.MdiParent = f.Principal
                             d.Init(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.Nuevo, VALMELIX.Mod_valmelix.PAR_ControlMensajes.RolesUsuarioOperador, Nothing, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                             d.tlbarBtnNuevo.PerformClick()
                         End Sub)
            Return d
        End Function

        ' Ship 101 and its scheduled voyage 5001 (export goods in its manifest) through the voyage search,
        ' an export stevedore, the operation window inside the call and a cargo term.
        Friend Shared Function PlaneacionCompleta(ByVal f As DocumentosFixture) As VALMELIX.documentoPlaneacion
            Dim d As VALMELIX.documentoPlaneacion = NuevaPlaneacion(f)
            f.Elegir.Enqueue("101")
            f.Elegir.Enqueue("5001")
            f.Shell.EnUI(Sub() d.btnBuscarViaje.PerformClick())
            f.Elegir.Enqueue("")
            f.Shell.EnUI(Sub()
                             d.btnAgregarManiobristaExpo.PerformClick()
                             d.dtpFechaDeIniOperacionExpo.Value = d.dtpFechaArribo.Value
                             d.dtpFechaFinOperacionExpo.Value = d.dtpFechaZarpe.Value
                             d.txtNumericGanchosTotalesExpo.Value = 2
                             d.cmbTerminoCargaExpo.Value = VALMELIX.Mod_valmelix.FPrincipal.DS_CATALOGOS.TERMINO_CARGA.Rows(0)(0)
                         End Sub)
            f.Mensajes()
            Return d
        End Function

        <Fact>
        Public Sub Planeacion_DelManifiestoSeGuardaSeApruebaYSeVuelveACargar()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            Assert.Equal("5001", d.textViaje.Text)
            Assert.True(d.DS_Aux.CARGASUEXPO.Count > 0, "el manifiesto del viaje llena la carga de exportación")

            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Dim doc As VALMELIX.clDocumento = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.True(IsNumeric(doc.nid))
            Assert.Equal(doc.codigo, d.txtCodigo.Text)
            Assert.Equal("2", f.Consultar(doc.nid).estadodoc)

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            f.Mensajes()
            Assert.Equal("Firmado", d.txtEstado.Text)
            Assert.True(File.Exists(Path.Combine(Application.StartupPath, "ORIGINAL", doc.codigo & ".xml")))
            ' Signed by its creator, it goes on to the port authority.
            Assert.Equal("1", f.Consultar(doc.nid).nidempresa_proceso)

            ' Loaded back as the tray opens it (its mostrarDatos): the same voyage and cargo.
            Dim otra As VALMELIX.documentoPlaneacion = Nothing
            Dim cargado As VALMELIX.clDocumento = f.Consultar(doc.nid)
            f.Shell.EnUI(Sub()
                             otra = New VALMELIX.documentoPlaneacion
                             otra.MdiParent = f.Principal
                             otra.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), 1, cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             otra.Show()
                         End Sub)
            Assert.Equal(doc.codigo, otra.txtCodigo.Text)
            Assert.Equal("5001", otra.textViaje.Text)
            Assert.Equal(d.DS_Aux.CARGASUEXPO.Count, otra.DS_Aux.CARGASUEXPO.Count)
            Assert.Equal(1, otra.DS_Aux.MANIOBRISTASEXPO.Count)
            f.Shell.EnUI(Sub()
                             otra.Close()
                             d.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub Planeacion_SinViajeNoSeGuarda()
            Dim d As VALMELIX.documentoPlaneacion = NuevaPlaneacion(f)
            f.Mensajes()
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Seleccione un viaje de la Lista", f.Mensajes())
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_PorcentajesQueNoSuman100NoSeGuardan()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub()
                             d.txtNumericPTCCamionesExpo.Value = 50
                             d.txtNumericPTCFFCCExpo.Value = 30
                             d.txtNumericPctAlmacenExpo.Value = 0
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("EXPORTACION - Verifique los Porcentajes"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_RechazoPideMotivoYConMotivoQuedaRechazada()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Mensajes()
            Dim doc As VALMELIX.clDocumento = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)

            f.MotivoDeRechazo = ""
            f.Shell.EnUI(Sub() d.tlbarBtnRechazar.PerformClick())
            Assert.Contains("El documento debe contener un motivo de rechazo", f.Mensajes())
            Assert.Equal("2", f.Consultar(doc.nid).estadodoc)

            f.MotivoDeRechazo = "Faltan los equipos"
            f.Shell.EnUI(Sub() d.tlbarBtnRechazar.PerformClick())
            f.MotivoDeRechazo = ""
            Assert.Equal("Rechazado", d.txtEstado.Text)
            Assert.Equal("1", f.Consultar(doc.nid).estadodoc)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_CopiaSeGuardaComoOtroDocumento()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Mensajes()
            Dim primero As String = d.txtCodigo.Text

            f.Shell.EnUI(Sub() d.tlbarBtnCopiarDocumento.PerformClick())
            Assert.Equal(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar, DocumentosFixture.Campo(d, "gEstadoDocumentoActual"))
            Assert.True(d.DS_Aux.CARGASUEXPO.Count > 0)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Assert.NotEqual(primero, d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_ImprimeElActaConSuViaje()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnImpresion.PerformClick())
            Dim dialogo As VALMELIX.DialogImpresion = Application.OpenForms.OfType(Of VALMELIX.DialogImpresion)().Last()
            Assert.IsType(Of VALMELIX.CrPlaneacion)(dialogo.CrystalReportViewer1.ReportSource)
            Assert.Equal("5001", CStr(d.DS_Aux.ACTAPLANEACION.Rows(0)("VID")))
            f.Shell.EnUI(Sub()
                             dialogo.Close()
                             d.Close()
                         End Sub)
        End Sub

    End Class

End Namespace
