Imports System.Windows.Forms
Imports MdlGeneralesEX
Imports AduanaMermasDesperdicios

Namespace VbTests.Aduana013

    ''' <summary>
    ''' DocumentoMermasDesperdicios (waste sent for destruction) as VALMELIX opens it, driven through
    ''' its toolbar against the backend stand-in: the customs agent requests, customs signs last. The
    ''' fixture (backend, catalogs, signing, dialogs) is the one of the 003 tests; the screen reads the
    ''' premises from catalogos\RECINTOS.xml, which the fixture writes; each test gives the file back
    ''' as it found it.
    ''' </summary>
    <Collection("Aduana")>
    Public Class MermasTests
        Implements IDisposable

        Private ReadOnly f As VbTests.Aduana003.AduanaFixture
        Private ReadOnly recintos As String = Path.Combine(Application.StartupPath, "catalogos", "RECINTOS.xml")
        Private ReadOnly anterior As Byte()

        Public Sub New(ByVal fixture As VbTests.Aduana003.AduanaFixture)
            f = fixture
            If File.Exists(recintos) Then anterior = File.ReadAllBytes(recintos)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If anterior Is Nothing Then File.Delete(recintos) Else File.WriteAllBytes(recintos, anterior)
        End Sub

        ''' <summary>As the tray opens a stored document (documentoConsultasAvanzadas.4.vb).</summary>
        Private Function AbrirDeLaBandeja(ByVal nid As String) As DocumentoMermasDesperdicios
            Dim forma As New DocumentoMermasDesperdicios
            forma.Init(CInt(f.Consultar(nid).nidestado_documento), 23, 1, CInt(nid), Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            forma.Show()
            Return forma
        End Function

        Private Shared Function Campo(ByVal forma As Control, ByVal nombre As String) As Object
            Return forma.Controls.Find(nombre, True)(0)
        End Function

        ''' <summary>The user leaves the field (its LostFocus, where the screen recomputes the percentage).</summary>
        Private Shared Sub Salir(ByVal control As Control)
            GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
        End Sub

        ''' <summary>
        ''' A new waste request as the Aduana tab opens it (principal.vb, "MermasDesperdicios"): 25 of
        ''' the 200 tons of the BL to premises 8, to be shredded by a recycler, saved (not yet signed).
        ''' </summary>
        Private Function Solicitud(Optional ByVal cantidad As Integer = 25, Optional ByVal estado As String = "VERACRUZ") As DocumentoMermasDesperdicios
            f.Entrar("agente")
            Dim forma As New DocumentoMermasDesperdicios
            forma.Init(100, 23, 1, 0, Nothing, 0)
            forma.Show()
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Campo(forma, "cmbRecintos").Value = "8"
            Campo(forma, "txtPedimento").Value = 3456123
            Campo(forma, "cantidadDeclarada").Value = 200
            Campo(forma, "txtCantidad").Value = cantidad
            Salir(Campo(forma, "txtCantidad"))
            Campo(forma, "txtdescripcion").Text = "SACOS DE HARINA ROTOS"
            Campo(forma, "txtRazonsocial").Text = "RECICLADORA DEL GOLFO"
            Campo(forma, "txtCalle").Text = "AV. INDUSTRIAL"
            Campo(forma, "txtNoExterior").Value = 120
            Campo(forma, "txtColonia").Text = "CENTRO"
            Campo(forma, "txtCP").Text = "91700"
            Campo(forma, "txtCiudad").Text = "VALMELIX"
            Campo(forma, "txtEntidadFederativa").Text = estado
            Campo(forma, "txtProceso").Text = "TRITURADO"
            Campo(forma, "txtComentariosSolicitante").Text = "MERMA DEL DESEMBARQUE"
            f.Vistos()
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Return forma
        End Function

        <Fact>
        Public Sub SeCreaGuardaApruebaYSeLeeDeVuelta()
            Dim forma As DocumentoMermasDesperdicios = Solicitud()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            Dim merma As WSEDIV2ControlEJB.ClsAduanaMultipleMerma = f.Consultar(nid).documentoAduanaMultiple(0).aduanaMultipleMerma(0)
            Assert.Equal("12.5", merma.porcentaje_del_total)
            Assert.Equal("Recinto Fiscal Norte", merma.recinto)
            ' The share of the BL is above the alarm's 0.3.
            Assert.Equal(Drawing.Color.DarkRed, Campo(forma, "txtPorcentaje").Appearance.BackColor)

            Campo(forma, "txtProceso").Text = "INCINERACION"
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            Assert.Equal("Aprobado", Campo(forma, "txtEstado").Text)
            forma.Close()
            Assert.Equal("2", f.Consultar(nid).nidestado_documento)

            f.Entrar("aduana")
            Dim leido As DocumentoMermasDesperdicios = AbrirDeLaBandeja(nid)
            Assert.Equal("INCINERACION", Campo(leido, "txtProceso").Text)
            Assert.Equal("Recinto Fiscal Norte", Campo(leido, "cmbRecintos").Text)
            Assert.Equal("VERACRUZ", Campo(leido, "txtEntidadFederativa").Text)
            Assert.Equal(200D, CDec(Campo(leido, "cantidadDeclarada").Value))
            leido.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            leido.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            leido.Close()
            Assert.Equal("4", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub SinEstadoDestinoNoSeGuarda()
            Dim forma As DocumentoMermasDesperdicios = Solicitud(estado:="")

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Debe Capturar el Estado destino", forma.errorProviderForm.GetError(Campo(forma, "txtEntidadFederativa")))
            Assert.Equal("", If(forma.gobjEJBDocumento.nid, ""))
            forma.Close()
        End Sub

        <Fact>
        Public Sub LaMermaNoPuedePasarDeLaCantidadDelBL()
            Dim forma As DocumentoMermasDesperdicios = Solicitud(cantidad:=201)

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("La cantidad de merma no puede ser mayor a la declarada en BL", forma.errorProviderForm.GetError(Campo(forma, "txtCantidad")))
            Assert.Equal("", If(forma.gobjEJBDocumento.nid, ""))

            Campo(forma, "txtCantidad").Value = 150
            Salir(Campo(forma, "txtCantidad"))
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Assert.Equal("150", f.Consultar(forma.gobjEJBDocumento.nid).documentoAduanaMultiple(0).aduanaMultipleMerma(0).cantidad)
            forma.Close()
        End Sub

        <Fact>
        Public Sub TodaLaCantidadDelBLEsElCienPorCiento()
            Dim forma As DocumentoMermasDesperdicios = Solicitud(cantidad:=200)

            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Assert.Equal("100", f.Consultar(forma.gobjEJBDocumento.nid).documentoAduanaMultiple(0).aduanaMultipleMerma(0).porcentaje_del_total)
            forma.Close()
        End Sub

        ''' <summary>
        ''' A stored request whose movement is Salida (2), with its entry document, as the service holds it
        ''' from another screen: opened from the tray it shows the entry document and Grabar keeps it.
        ''' </summary>
        <Fact>
        Public Sub UnaSalidaGuardadaConservaSuDocumentoDeEntrada()
            Dim entrada As DocumentoMermasDesperdicios = Solicitud()
            Dim nidEntrada As String = entrada.gobjEJBDocumento.nid
            entrada.Close()
            Dim forma As DocumentoMermasDesperdicios = Solicitud()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()
            Dim cuerpo As WSEDIV2ControlEJB.ClsAduanaMultiple = f.Consultar(nid).documentoAduanaMultiple(0)
            cuerpo.tipomovimiento = "2"
            cuerpo.niddocumentoEntrada = nidEntrada
            Mod_valmelix.WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(cuerpo, "U", Mod_valmelix.PAR_ClsValidaUsuario, New WSEDIV2ControlEJB.ClsCifrado With {.PCifrado = MdlGeneralesEX.mdlGenerales.Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, nid)})
            f.Vistos()

            ' The load opens the entry document under the main window; one that another test left behind takes no child.
            Dim principal As Object = MdlGeneralesEX.mdlGenerales.FPrincipal
            MdlGeneralesEX.mdlGenerales.FPrincipal = Nothing
            Dim salida As DocumentoMermasDesperdicios = AbrirDeLaBandeja(nid)
            MdlGeneralesEX.mdlGenerales.FPrincipal = principal
            Assert.Equal(nidEntrada, Campo(salida, "txtCodigoDocumentoEntrada").Text)
            salida.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())
            Assert.Equal(nidEntrada, f.Consultar(nid).documentoAduanaMultiple(0).niddocumentoEntrada)
            For Each abierta As Form In Application.OpenForms.OfType(Of DocumentoMermasDesperdicios)().ToList()
                abierta.Close()
            Next
        End Sub

        <Fact>
        Public Sub LaAduanaLoRechazaYVuelveAlSolicitante()
            Dim forma As DocumentoMermasDesperdicios = Solicitud()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()

            f.Entrar("aduana")
            Dim revision As DocumentoMermasDesperdicios = AbrirDeLaBandeja(nid)
            revision.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            f.Vistos()
            revision.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            Assert.Equal("Rechazado", Campo(revision, "txtEstado").Text)
            revision.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub ImprimeCrMermassConElRecintoLaDireccionYLosVehiculos()
            Dim forma As DocumentoMermasDesperdicios = Solicitud()
            Dim vehiculos As Control = Campo(forma, "UcVehiculos1")
            Campo(vehiculos, "TextBox1").Text = "XA1234B"
            CType(Campo(vehiculos, "btnLocalizarArchivo"), Button).PerformClick()

            forma.BarraSuperior1.tlbarBtnImpresion.PerformClick()

            Dim impresion As FormaDeImpresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Single()
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = impresion.CrystalReportViewer1.ReportSource
            Dim texto As String = New StreamReader(reporte.ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd()
            impresion.Close()
            forma.Close()
            Assert.IsType(Of CrMermass)(reporte)
            Assert.Contains("recinto: Recinto Fiscal Norte", texto)
            Assert.Contains("porcentaje: 12.5", texto)
            Assert.Contains("VALMELIX,  VERACRUZ CP.91700", texto)
            Assert.Contains("XA1234B", texto)
            Assert.Contains(forma.gobjEJBDocumento.codigo_de_documento, texto)
        End Sub

    End Class

End Namespace
