Imports System.Windows.Forms
Imports MdlGeneralesEX
Imports AduanaSuministroCombustible

Namespace VbTests.Aduana011

    ''' <summary>
    ''' documentoAduanaMultSuministro (fuel supply to a vessel, by land or by sea) as VALMELIX opens
    ''' it, driven through its toolbar against the backend stand-in: the customs agent requests,
    ''' customs signs last. The fixture (backend, signing, dialogs) is the one of the 003 tests, the
    ''' catalogs those of the 009 tests.
    ''' </summary>
    <Collection("Aduana")>
    Public Class SuministroTests
        Implements IDisposable

        Private ReadOnly f As VbTests.Aduana003.AduanaFixture
        Private ReadOnly catalogos As New VbTests.Aduana009.CatalogosDelPrograma

        Public Sub New(ByVal fixture As VbTests.Aduana003.AduanaFixture)
            f = fixture
        End Sub

        Private Shared Function Campo(Of T As Control)(ByVal forma As Form, ByVal nombre As String) As T
            Return CType(forma.Controls.Find(nombre, True)(0), T)
        End Function

        ''' <summary>As the tray opens a stored document (documentoConsultasAvanzadas.4.vb).</summary>
        Private Function AbrirDeLaBandeja(ByVal nid As String) As documentoAduanaMultSuministro
            Dim forma As New documentoAduanaMultSuministro
            forma.Init(CInt(f.Consultar(nid).nidestado_documento), 25, 1, CInt(nid), Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            forma.Show()
            Return forma
        End Function

        ''' <summary>Picks the first row of the catalog window that pLlamada opens.</summary>
        Private Shared Sub Elegir(ByVal pLlamada As Action)
            VbTests.MdlGenerales.AlMostrarse(Of ConsultaSeleccion)(Sub(consulta) consulta.seleccionaRegistro(), pLlamada)
        End Sub

        ''' <summary>
        ''' A new supply as the Aduana tab opens it (principal.vb, "SuministroCombustible"), filled by the
        ''' customs agent: the vessel (Estrella del Golfo) and then its voyage through the lookups, the
        ''' fuel, and a land supply by one truck unless pMaritimo.
        ''' </summary>
        Private Function Llena(Optional ByVal pMaritimo As Boolean = False, Optional ByVal pPlaca As String = "XA1234B") As documentoAduanaMultSuministro
            f.Entrar("agente")
            Dim forma As New documentoAduanaMultSuministro
            forma.Init(100, 25, 1, 0, Nothing, 0)
            forma.Show()
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Elegir(Sub() Elegir(Sub() Campo(Of Button)(forma, "btnBuscarDocumento").PerformClick()))
            Campo(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "cmbCombustible").Value = "1"
            Campo(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtCapacidad").Value = 50000
            Campo(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtCantidad").Value = 40000
            Campo(Of Control)(forma, "txtDescMerc").Text = "DIESEL PARA MAQUINAS PRINCIPALES"
            Campo(Of Control)(forma, "txtComentariosSolicitante").Text = "SUMINISTRO EN MUELLE 1"
            If pMaritimo Then
                Campo(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(forma, "cmbSuministro").Value = "2"
                Elegir(Sub() Campo(Of Button)(forma, "btnBuscarSuministra").PerformClick())
            Else
                Campo(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(forma, "cmbSuministro").Value = "1"
                Campo(Of Control)(forma, "TextBox1").Text = pPlaca
                Campo(Of Button)(forma, "btnLocalizarArchivo").PerformClick()
            End If
            f.Vistos()
            Return forma
        End Function

        ''' <summary>The supply filled, and saved.</summary>
        Private Function Solicitud(Optional ByVal pMaritimo As Boolean = False, Optional ByVal pPlaca As String = "XA1234B") As documentoAduanaMultSuministro
            Dim forma As documentoAduanaMultSuministro = Llena(pMaritimo, pPlaca)
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Return forma
        End Function

        <Fact>
        Public Sub SeCreaGuardaApruebaYSeLeeDeVuelta()
            Dim forma As documentoAduanaMultSuministro = Solicitud()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultiple = f.Consultar(nid).documentoAduanaMultiple(0)
            Assert.Equal("Estrella del Golfo", detalle.aduanaMultipleSuministro(0).buque_suministrado)
            Assert.Equal("5001", detalle.aduanaMultipleSuministro(0).nidviaje)
            Assert.Equal("1", detalle.aduanaMultipleSuministro(0).nidmuelle)
            Assert.Equal("XA1234B", detalle.aduanaMultipleVehiculos(0).placa_de_Vehiculo)

            Campo(Of Control)(forma, "txtDescMerc").Text = "DIESEL MARINO PARA GENERADORES"
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            Assert.Equal("Aprobado", Campo(Of Control)(forma, "txtEstado").Text)
            forma.Close()
            Assert.Equal("2", f.Consultar(nid).nidestado_documento)

            f.Entrar("aduana")
            Dim leido As documentoAduanaMultSuministro = AbrirDeLaBandeja(nid)
            Assert.Equal("Estrella del Golfo", Campo(Of Control)(leido, "txtBuque").Text)
            Assert.Equal("5001", Campo(Of Control)(leido, "txtViaje").Text)
            Assert.Equal("DIESEL MARINO PARA GENERADORES", Campo(Of Control)(leido, "txtDescMerc").Text)
            Assert.Equal("DIESEL MARINO", Campo(Of Control)(leido, "cmbCombustible").Text)
            Assert.Equal("Terrestre", Campo(Of Control)(leido, "cmbSuministro").Text)
            leido.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            leido.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            leido.Close()
            Assert.Equal("4", f.Consultar(nid).nidestado_documento)
        End Sub

        ''' <summary>By sea another vessel supplies the fuel: it is stored and shown with the document.</summary>
        <Fact>
        Public Sub PorMarLoSuministraOtroBuque()
            Dim forma As documentoAduanaMultSuministro = Solicitud(pMaritimo:=True)
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultiple = f.Consultar(nid).documentoAduanaMultiple(0)
            Assert.Equal("Estrella del Golfo", detalle.nombre_de_buque)
            Assert.Equal("2", detalle.aduanaMultipleSuministro(0).nidtiposuministro)
            Assert.Null(detalle.aduanaMultipleVehiculos)

            Dim leido As documentoAduanaMultSuministro = AbrirDeLaBandeja(nid)
            Assert.Equal("Maritima", Campo(Of Control)(leido, "cmbSuministro").Text)
            Assert.Equal("Estrella del Golfo", Campo(Of Control)(leido, "txtBuqueSuministra").Text)
            leido.Close()
        End Sub

        ''' <summary>A supply by land names its trucks: without one it is refused with its message.</summary>
        <Fact>
        Public Sub PorTierraSinVehiculoNoSeGuarda()
            Dim forma As documentoAduanaMultSuministro = Solicitud(pPlaca:="")

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Debe Capturar un Vehiculo", forma.errorProviderForm.GetError(Campo(Of Control)(forma, "UcVehiculos1")))
            Assert.Equal("", If(forma.gobjEJBDocumento.nid, ""))
            forma.Close()
        End Sub

        ''' <summary>Leaving the quantity above the tanks' capacity is pointed out; the capacity itself passes.</summary>
        <Fact>
        Public Sub LaCantidadNoPasaDeLaCapacidad()
            Dim forma As documentoAduanaMultSuministro = Llena()
            Dim cantidad = Campo(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtCantidad")
            Dim descripcion As Control = Campo(Of Control)(forma, "txtDescMerc")

            cantidad.Focus()
            cantidad.Value = 50000
            descripcion.Focus()
            Assert.Empty(f.Vistos())
            cantidad.Focus()
            cantidad.Value = 50001
            descripcion.Focus()
            Application.DoEvents()
            Assert.Contains("La cantidad debe ser menor ò igual a la capacidad...", f.Vistos())
            forma.Close()
        End Sub

        <Fact>
        Public Sub LaAduanaLoRechazaYVuelveAlSolicitante()
            Dim forma As documentoAduanaMultSuministro = Solicitud()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()

            f.Entrar("aduana")
            Dim revision As documentoAduanaMultSuministro = AbrirDeLaBandeja(nid)
            revision.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            revision.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            Assert.Equal("Rechazado", Campo(Of Control)(revision, "txtEstado").Text)
            revision.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub ImprimeCrSuministroConElBuqueYLosVehiculos()
            Dim forma As documentoAduanaMultSuministro = Solicitud()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()

            forma.BarraSuperior1.tlbarBtnImpresion.PerformClick()

            Dim impresion As FormaDeImpresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Single()
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = impresion.CrystalReportViewer1.ReportSource
            Dim texto As String = New StreamReader(reporte.ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd()
            impresion.Close()
            forma.Close()
            Assert.IsType(Of CrSuministro)(reporte)
            Assert.Contains("nomBuqueSuministrado: Estrella del Golfo", texto)
            Assert.Contains("viajeBuqueSuministrado: 5001", texto)
            Assert.Contains("tipoCombustible: DIESEL MARINO", texto)
            Assert.Contains("tipoSuministro: Terrestre", texto)
            Assert.Contains("XA1234B", texto)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            catalogos.Dispose()
        End Sub

    End Class

End Namespace
