Imports System.Windows.Forms

Namespace VbTests.Documentos

    ''' <summary>
    ''' The multiple request (documentoSolMultiple, type 10) through its own toolbar against the backend
    ''' stand-in, as the customs agent (seed user "agente", permission 10): an export request under article 1
    ''' with one cargo line, saved, approved (signed, passed on and given its entry folio), loaded back; and
    ''' the rules its actions rest on.
    ''' </summary>
    <Collection("Documentos")>
    Public Class SolMultipleTests

        Implements IDisposable

        Private ReadOnly f As New DocumentosFixture()

        Public Sub New()
            f.Entrar("agente")
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        ' Opens the screen from its ribbon tool, presses Nuevo (export, article 1) and fills the request.
        Friend Shared Function NuevaSolicitud(ByVal f As DocumentosFixture, ByVal cliente As String, ByVal conCarga As Boolean) As VALMELIX.documentoSolMultiple
            Dim d As VALMELIX.documentoSolMultiple = TryCast(f.Herramienta("DepositoExportacion"), VALMELIX.documentoSolMultiple)
            If d Is Nothing Then d = f.Principal.gfrmSolicitudMultiple
            f.Shell.EnUI(Sub()
                             d.tlbarBtnNuevo.PerformClick()
                             d.txtTipoDeArticulo.Value = "1"
                             d.cmbTipoDeManiobra.Value = "E"
                             d.txtIdBuque.Text = "101"
                             d.txtViaje.Text = "5001"
                             d.lblNombreDelBuque.Text = "Estrella del Golfo"
                             d.dtpFechaEstimadaArribo.Value = Date.Today.AddDays(20)
                             d.txtPuertoDescarga.Text = "5"
                             d.txtPuertoDestino.Text = "5"
                             d.txtRfcCliente.Text = "EXP300303CC3"
                             d.txtNombreCliente.Text = cliente
                             d.txtDireccion.Text = "Av. Marina 10"
                             d.txtCiudad.Text = "Veracruz"
                             d.txtCp.Text = "91700"
                             d.txtDCEmpAduanal.Text = "120"
                             d.txtNombreEmpAduanal.Text = "Hugo Lara"
                             d.txtNombreResponsable.Text = "Diego Ramírez"
                             d.txtRFCResponsable.Text = "RALD800101AB1"
                             d.txtRepresentanteResponsable.Text = "Diego Ramírez"
                             If conCarga Then
                                 d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AddSOLMULTIPLECARGARow("", "1", "5", "SACOS", "CAFE", "Café verde en sacos", "800", "48", "N", "N", "", "")
                             End If
                         End Sub)
            f.Mensajes()
            Return d
        End Function

        <Fact>
        Public Sub SolMultiple_SeGuardaSeApruebaYSeVuelveACargar()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", True)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Dim doc As VALMELIX.clDocumento = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.True(IsNumeric(doc.nid))
            Assert.Equal(doc.codigo, d.txtCodigo.Text)
            Assert.Equal("2", f.Consultar(doc.nid).estadodoc)

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Proceso Exitoso!, documento Firmado"))
            Assert.Equal("Firmado", d.txtEstado.Text)
            Assert.True(File.Exists(Path.Combine(Application.StartupPath, "ORIGINAL", doc.codigo & ".xml")))

            Dim otra As VALMELIX.documentoSolMultiple = Nothing
            Dim cargado As VALMELIX.clDocumento = f.Consultar(doc.nid)
            f.Shell.EnUI(Sub()
                             otra = New VALMELIX.documentoSolMultiple
                             otra.MdiParent = f.Principal
                             otra.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             otra.Show()
                         End Sub)
            Assert.Equal(doc.codigo, otra.txtCodigo.Text)
            Assert.Equal("Exportadora del Golfo", otra.txtNombreCliente.Text)
            Assert.Equal(1, otra.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Count)
            f.Shell.EnUI(Sub()
                             otra.Close()
                             d.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub SolMultiple_SinClienteNoSeGuarda()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "", True)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Verifique") AndAlso m.Contains("txtNombreCliente"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_SinCargaNoSeGuarda()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", False)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.Contains("Descripcion de Mercancía"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_RechazoPideMotivoYConMotivoQuedaRechazada()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", True)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Mensajes()
            Dim doc As VALMELIX.clDocumento = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)

            f.MotivoDeRechazo = ""
            f.Shell.EnUI(Sub() d.tlbarBtnRechazar.PerformClick())
            Assert.Contains("El documento debe contener un motivo de rechazo", f.Mensajes())
            Assert.Equal("2", f.Consultar(doc.nid).estadodoc)

            f.MotivoDeRechazo = "Falta el pedimento"
            f.Shell.EnUI(Sub() d.tlbarBtnRechazar.PerformClick())
            f.MotivoDeRechazo = ""
            Assert.Equal("1", f.Consultar(doc.nid).estadodoc)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_DeshacerEnLaRectificacionVuelveALoGuardado()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", True)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Dim doc As VALMELIX.clDocumento = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.Equal("2", f.Consultar(doc.nid).estadodoc)
            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            f.Mensajes()
            ' A finished request is corrected through Rectificar, where Deshacer reloads what is stored.
            f.Shell.EnUI(Sub() d.tlbarBtnRectificar.PerformClick())
            Assert.True(d.tlbarBtnDesHacer.Enabled)
            f.Shell.EnUI(Sub()
                             d.txtNombreCliente.Text = "Otro cliente"
                             d.tlbarBtnDesHacer.PerformClick()
                         End Sub)
            Assert.Equal("Exportadora del Golfo", d.txtNombreCliente.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
