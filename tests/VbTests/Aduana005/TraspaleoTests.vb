Imports System.Windows.Forms
Imports MdlGeneralesEX
Imports AduanaTraspaleo

Namespace VbTests.Aduana005

    ''' <summary>
    ''' documentoAduanaMultTraspaleo (cargo moved between containers) as VALMELIX opens it, driven
    ''' through its toolbar against the backend stand-in: the customs agent requests, customs signs last.
    ''' The fixture (backend, catalogs, signing, dialogs) is the one of the 003 tests.
    ''' </summary>
    <Collection("Aduana")>
    Public Class TraspaleoTests
        Private ReadOnly f As VbTests.Aduana003.AduanaFixture

        Public Sub New(ByVal fixture As VbTests.Aduana003.AduanaFixture)
            f = fixture
        End Sub

        ''' <summary>As the tray opens a stored document (documentoConsultasAvanzadas.4.vb).</summary>
        Private Function AbrirDeLaBandeja(ByVal nid As String) As documentoAduanaMultTraspaleo
            Dim forma As New documentoAduanaMultTraspaleo
            forma.Init(CInt(f.Consultar(nid).nidestado_documento), 13, 1, CInt(nid), Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            forma.Show()
            Return forma
        End Function

        ''' <summary>
        ''' A new transfer as the Aduana tab opens it (principal.vb, "Traspaleo"), filled by the customs
        ''' agent (his patente comes with his session) and saved.
        ''' </summary>
        Private Function Solicitud(Optional ByVal marca As String = "MONTANA") As documentoAduanaMultTraspaleo
            f.Entrar("agente")
            Dim forma As New documentoAduanaMultTraspaleo
            forma.Init(100, 13, 1, 0, Nothing, 0)
            forma.Show()
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            forma.cmbRecintos.Value = "8"
            forma.TipoTraspaleos.Value = "1"
            forma.dtpFechaDeInicio.Value = Date.Today.AddDays(1)
            forma.txtDescMerc.Text = "CAJAS DE CAFE"
            forma.txtPeso.Value = 1200
            forma.txtMarca.Text = marca
            forma.txtContenedorOrigen.Text = "MSCU1234567"
            forma.txtSelloOrigen.Text = "S-001"
            forma.txtArticulo23.Text = "A23-7788"
            forma.txtContenedorDestino.Text = "MSCU7654321"
            forma.txtSelloDestino.Text = "S-002"
            forma.txtNoGafete.Text = "G-55"
            f.Vistos()
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Return forma
        End Function

        <Fact>
        Public Sub SeCreaGuardaApruebaYSeLeeDeVuelta()
            Dim forma As documentoAduanaMultTraspaleo = Solicitud()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultipleTraspaleo = f.Consultar(nid).documentoAduanaMultiple(0).aduanaMultipleTraspaleo(0)
            Assert.Equal("3456", detalle.patente)
            Assert.Equal("8", detalle.nidempresarecinto)

            forma.txtMarca.Text = "MONTANA ALTA"
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            Assert.Equal("Aprobado", forma.txtEstado.Text)
            forma.Close()
            Assert.Equal("2", f.Consultar(nid).nidestado_documento)

            f.Entrar("aduana")
            Dim leido As documentoAduanaMultTraspaleo = AbrirDeLaBandeja(nid)
            Assert.Equal("MONTANA ALTA", leido.txtMarca.Text)
            Assert.Equal("Recinto Fiscal Norte", leido.cmbRecintos.Text)
            Assert.Equal("CONTENEDOR A CONTENEDOR", leido.TipoTraspaleos.Text)
            Assert.Equal("Agencia Aduanal Ramírez Luna", leido.txtNombreAgenteAduanal.Text)
            leido.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            leido.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            leido.Close()
            Assert.Equal("4", f.Consultar(nid).nidestado_documento)
        End Sub

        ''' <summary>Each empty required field is refused with its message (validaDatos counts failures).</summary>
        <Fact>
        Public Sub SinMarcaNoSeGuarda()
            Dim forma As documentoAduanaMultTraspaleo = Solicitud(marca:="")

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Debe Capturar la marca", forma.errorProviderForm.GetError(forma.txtMarca))
            Assert.Equal("", If(forma.gobjEJBDocumento.nid, ""))
            forma.Close()
        End Sub

        <Fact>
        Public Sub LaAduanaLoRechazaYVuelveAlSolicitante()
            Dim forma As documentoAduanaMultTraspaleo = Solicitud()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()

            f.Entrar("aduana")
            Dim revision As documentoAduanaMultTraspaleo = AbrirDeLaBandeja(nid)
            revision.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            Assert.Equal("Rechazado", revision.txtEstado.Text)
            revision.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub ImprimeCrTraspaleoConLosContenedores()
            Dim forma As documentoAduanaMultTraspaleo = Solicitud()

            forma.BarraSuperior1.tlbarBtnImpresion.PerformClick()

            Dim impresion As FormaDeImpresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Single()
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = impresion.CrystalReportViewer1.ReportSource
            Dim texto As String = New StreamReader(reporte.ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd()
            impresion.Close()
            forma.Close()
            Assert.IsType(Of CrTraspaleo)(reporte)
            Assert.Contains("ContenedorOrigen: MSCU1234567", texto)
            Assert.Contains("ContenedorDestino: MSCU7654321", texto)
            Assert.Contains("RecintoFiscalizado: Recinto Fiscal Norte", texto)
            Assert.Contains("Patente: 3456", texto)
        End Sub

    End Class

End Namespace
