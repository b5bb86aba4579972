Imports System.Windows.Forms
Imports MdlGeneralesEX
Imports AduanaComputo

Namespace VbTests.Aduana003

    ''' <summary>
    ''' documentoComputo (entry and exit of computer equipment) as VALMELIX opens it, driven through
    ''' its toolbar against the backend stand-in: the customs agent requests, customs signs last.
    ''' </summary>
    <Collection("Aduana")>
    Public Class ComputoTests
        Private ReadOnly f As AduanaFixture

        Public Sub New(ByVal fixture As AduanaFixture)
            f = fixture
        End Sub

        ''' <summary>As the Aduana tab opens it (principal.vb, "EntradaEquipoComputo").</summary>
        Private Shared Function Abrir() As documentoComputo
            Dim forma As New documentoComputo
            forma.Init(100, 11, 1, 0, Nothing, 0)
            forma.Show()
            Return forma
        End Function

        ''' <summary>As the tray opens a stored document (documentoConsultasAvanzadas.4.vb).</summary>
        Private Function AbrirDeLaBandeja(ByVal nid As String) As documentoComputo
            Dim forma As New documentoComputo
            forma.Init(CInt(f.Consultar(nid).nidestado_documento), 11, 1, CInt(nid), Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            forma.Show()
            Return forma
        End Function

        Private Shared Function Campo(Of T As Control)(ByVal forma As Form, ByVal nombre As String) As T
            Return CType(forma.Controls.Find(nombre, True)(0), T)
        End Function

        Private Shared Function Equipo(ByVal forma As Form) As DataTable
            Return CType(Campo(Of Infragistics.Win.UltraWinGrid.UltraGrid)(forma, "gridRelacionEquipo").DataSource, DataSet).Tables("RelacionEquipo")
        End Function

        ''' <summary>A new entry of one laptop to the bonded warehouse of company 8, saved (not yet signed).</summary>
        Private Function Solicitud(Optional ByVal responsable As String = "DIEGO RAMIREZ") As documentoComputo
            f.Entrar("agente")
            Dim forma As documentoComputo = Abrir()
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Campo(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(forma, "cmbTipoMovimiento").Value = 1D
            Campo(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "cmbRecinto").Value = "8"
            Campo(Of Control)(forma, "txtResponsable").Text = responsable
            Equipo(forma).Rows.Add("LAPTOP", "DELL", "LATITUDE 5420", "SN-5420-001", "OFICINA", "F-1001", "NINGUNA")
            f.Vistos()
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Return forma
        End Function

        <Fact>
        Public Sub SeCreaGuardaApruebaYSeLeeDeVuelta()
            Dim forma As documentoComputo = Solicitud()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            Assert.Equal("SN-5420-001", f.Consultar(nid).documentoAduanaMultiple(0).aduanaMultipleComputo(0).serie)

            Campo(Of Control)(forma, "txtResponsable").Text = "ELENA CRUZ"
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            Assert.Equal("Aprobado", Campo(Of Control)(forma, "txtEstado").Text)
            forma.Close()
            Assert.Equal("2", f.Consultar(nid).nidestado_documento)

            f.Entrar("aduana")
            Dim leido As documentoComputo = AbrirDeLaBandeja(nid)
            Assert.Equal("ELENA CRUZ", Campo(Of Control)(leido, "txtResponsable").Text)
            Assert.Equal("Recinto Fiscal Norte", Campo(Of Control)(leido, "cmbRecinto").Text)
            Assert.Equal("LATITUDE 5420", Campo(Of Infragistics.Win.UltraWinGrid.UltraGrid)(leido, "gridRelacionEquipo").Rows(0).Cells("MODELO").Value)
            leido.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            leido.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            leido.Close()
            Assert.Equal("4", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub SinResponsableNoSeGuarda()
            Dim forma As documentoComputo = Solicitud(responsable:="")

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Debe capturar un responsable", forma.errorProviderForm.GetError(Campo(Of Control)(forma, "txtResponsable")))
            Assert.Equal("", If(forma.gobjEJBDocumento.nid, ""))
            forma.Close()
        End Sub

        <Fact>
        Public Sub LaAduanaLoRechazaYVuelveAlSolicitante()
            Dim forma As documentoComputo = Solicitud()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()

            f.Entrar("aduana")
            Dim revision As documentoComputo = AbrirDeLaBandeja(nid)
            revision.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            Assert.Equal("Rechazado", Campo(Of Control)(revision, "txtEstado").Text)
            revision.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub ImprimeCrComputoConElEquipoYLosVehiculos()
            Dim forma As documentoComputo = Solicitud()
            Campo(Of Control)(forma, "TextBox1").Text = "XA1234B"
            Campo(Of Button)(forma, "btnLocalizarArchivo").PerformClick()

            forma.BarraSuperior1.tlbarBtnImpresion.PerformClick()

            Dim impresion As FormaDeImpresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Single()
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = impresion.CrystalReportViewer1.ReportSource
            Dim texto As String = New StreamReader(reporte.ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd()
            impresion.Close()
            forma.Close()
            Assert.IsType(Of CrComputo)(reporte)
            Assert.Equal(CrystalDecisions.Shared.PaperOrientation.Landscape, reporte.PrintOptions.PaperOrientation)
            Assert.Contains("responsable: DIEGO RAMIREZ", texto)
            Assert.Contains("destino: Recinto Fiscal Norte", texto)
            Assert.Contains("SN-5420-001", texto)
            Assert.Contains("XA1234B", texto)
        End Sub

        <Fact>
        Public Sub LaSalidaPideSuDocumentoDeEntrada()
            Solicitud().Close()
            Dim salida As documentoComputo = Abrir()
            salida.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Campo(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(salida, "cmbTipoMovimiento").Value = 2D
            Campo(Of Infragistics.Win.UltraWinGrid.UltraCombo)(salida, "cmbRecinto").Value = "8"
            Campo(Of Control)(salida, "txtResponsable").Text = "DIEGO RAMIREZ"
            f.Vistos()

            salida.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Debe Seleccionar el documento de entrada", salida.errorProviderForm.GetError(Campo(Of Control)(salida, "txtCodigoDocumentoEntrada")))

            VbTests.MdlGenerales.AlMostrarse(Of ConsultaSeleccion)(Sub(consulta) consulta.seleccionaRegistro(), Sub() Campo(Of Button)(salida, "btnBuscarDocumento").PerformClick())
            Dim codigoEntrada As String = Campo(Of Control)(salida, "txtCodigoDocumentoEntrada").Text
            Assert.StartsWith("EEC-", codigoEntrada)
            salida.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim entrada As String = f.Consultar(salida.gobjEJBDocumento.nid).documentoAduanaMultiple(0).niddocumentoEntrada
            Assert.Equal(codigoEntrada, f.Consultar(entrada).codigo_de_documento)
            salida.Close()
        End Sub

    End Class

End Namespace
