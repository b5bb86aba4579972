Imports System.Windows.Forms
Imports MdlGeneralesEX
Imports AduanaEtiquetado

Namespace VbTests.Aduana009

    ''' <summary>
    ''' documentoAduanaMultEtiquetados (labelling of goods) as VALMELIX opens it, driven through its
    ''' toolbar against the backend stand-in: the customs agent requests, customs signs last. The
    ''' fixture (backend, signing, dialogs) is the one of the 003 tests; the catalogs the screen reads
    ''' come from CatalogosDelPrograma.
    ''' </summary>
    <Collection("Aduana")>
    Public Class EtiquetadoTests
        Implements IDisposable

        Private ReadOnly f As VbTests.Aduana003.AduanaFixture
        Private ReadOnly catalogos As New CatalogosDelPrograma

        Public Sub New(ByVal fixture As VbTests.Aduana003.AduanaFixture)
            f = fixture
        End Sub

        Private Shared Function Campo(Of T As Control)(ByVal forma As Form, ByVal nombre As String) As T
            Return CType(forma.Controls.Find(nombre, True)(0), T)
        End Function

        ''' <summary>
        ''' As the tray opens a stored document (documentoConsultasAvanzadas.4.vb): its state, type 9,
        ''' the user's role for it and the tray itself as parent.
        ''' </summary>
        Private Function AbrirDeLaBandeja(ByVal nid As String, Optional ByVal rol As Integer = 1, Optional ByVal bandeja As Object = Nothing) As documentoAduanaMultEtiquetados
            Dim forma As New documentoAduanaMultEtiquetados
            forma.Init(CInt(f.Consultar(nid).nidestado_documento), 9, rol, CInt(nid), bandeja, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            forma.Show()
            Return forma
        End Function

        ''' <summary>
        ''' A new labelling request as the Aduana tab opens it (principal.vb, "Etiquetado"), filled by
        ''' the customs agent (his patente comes with his session).
        ''' </summary>
        Private Function Llena(Optional ByVal norma As String = "NOM-051-SCFI", Optional ByVal dias As Integer = 1) As documentoAduanaMultEtiquetados
            f.Entrar("agente")
            Dim forma As New documentoAduanaMultEtiquetados
            forma.Init(100, 9, 1, 0, Nothing, 0)
            forma.Show()
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Campo(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "cmbRecintos").Value = "8"
            Campo(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "fechaInicio").Value = Date.Today.AddDays(1).AddHours(9)
            Campo(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "fechaFin").Value = Date.Today.AddDays(1 + dias).AddHours(18)
            Campo(Of Control)(forma, "txtComentariosSolicitante").Text = "ETIQUETADO EN ESPAÑOL"
            Campo(Of Control)(forma, "txtDescMerc").Text = "BOTELLAS DE ACEITE"
            Campo(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtCantidad").Value = 1200
            Campo(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "cmbUnidades").Value = "2"
            Campo(Of Infragistics.Win.UltraWinEditors.UltraNumericEditor)(forma, "txtPedimento").Value = 3456789
            Campo(Of Control)(forma, "txtNorma").Text = norma
            Campo(Of Control)(forma, "txtNormaCampo").Text = "ETIQUETADO COMERCIAL"
            Campo(Of Control)(forma, "txtTipo").Text = "ADHERIBLE"
            Campo(Of Control)(forma, "txtContenedor").Text = "MSCU1234567"
            Campo(Of Control)(forma, "txtSello").Text = "S-001"
            f.Vistos()
            Return forma
        End Function

        ''' <summary>The request filled, and saved.</summary>
        Private Function Solicitud(Optional ByVal norma As String = "NOM-051-SCFI", Optional ByVal dias As Integer = 1) As documentoAduanaMultEtiquetados
            Dim forma As documentoAduanaMultEtiquetados = Llena(norma, dias)
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Return forma
        End Function

        ''' <summary>A stored request, signed by the agent and closed: it waits for customs.</summary>
        Private Function Firmada(Optional ByVal norma As String = "NOM-051-SCFI") As String
            Dim forma As documentoAduanaMultEtiquetados = Solicitud(norma)
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()
            f.Vistos()
            Return nid
        End Function

        ''' <summary>Customs sends the request back to the agent.</summary>
        Private Sub Rechazada(ByVal nid As String)
            f.Entrar("aduana")
            Dim revision As documentoAduanaMultEtiquetados = AbrirDeLaBandeja(nid)
            revision.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            revision.BarraSuperior1.tlbarBtnRechazar.PerformClick()
            revision.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        Private Shared Function Impresiones() As List(Of FormaDeImpresion)
            Return Application.OpenForms.OfType(Of FormaDeImpresion)().ToList()
        End Function

        <Fact>
        Public Sub SeCreaGuardaApruebaYSeLeeDeVuelta()
            Dim forma As documentoAduanaMultEtiquetados = Solicitud()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultipleEtiquetado = f.Consultar(nid).documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0)
            Assert.Equal("3456", detalle.patente)
            Assert.Equal("8", detalle.nidagenciaaduanal)
            Assert.Equal("2", detalle.nidtipounidades)

            Campo(Of Control)(forma, "txtNorma").Text = "NOM-050-SCFI"
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            Assert.Equal("Aprobado", Campo(Of Control)(forma, "txtEstado").Text)
            forma.Close()
            Assert.Equal("2", f.Consultar(nid).nidestado_documento)

            f.Entrar("aduana")
            Dim leido As documentoAduanaMultEtiquetados = AbrirDeLaBandeja(nid)
            Assert.Equal("NOM-050-SCFI", Campo(Of Control)(leido, "txtNorma").Text)
            Assert.Equal("Recinto Fiscal Norte", Campo(Of Control)(leido, "cmbRecintos").Text)
            Assert.Equal("CAJA", Campo(Of Control)(leido, "cmbUnidades").Text)
            Assert.Equal("MSCU1234567", Campo(Of Control)(leido, "txtContenedor").Text)
            leido.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            leido.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Contains("Proceso Exitoso!, documento Firmado", f.Vistos())
            leido.Close()
            Assert.Equal("4", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub SinNormaNoSeGuarda()
            Dim forma As documentoAduanaMultEtiquetados = Solicitud(norma:="")

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Debe Capturar la Norma que aplica", forma.errorProviderForm.GetError(Campo(Of Control)(forma, "txtNorma")))
            Assert.Equal("", If(forma.gobjEJBDocumento.nid, ""))
            forma.Close()
        End Sub

        ''' <summary>A labelling is requested for at most 3 days: 4 whole days are refused.</summary>
        <Fact>
        Public Sub NoSePidenMasDeTresDias()
            Dim forma As documentoAduanaMultEtiquetados = Solicitud(dias:=4)

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Solo puede solicitar permisos por máximo 3 días", forma.errorProviderForm.GetError(Campo(Of Control)(forma, "fechaFin")))
            Assert.Equal("", If(forma.gobjEJBDocumento.nid, ""))
            forma.Close()
        End Sub

        ''' <summary>Without a code from the server nothing is created, and the screen says so.</summary>
        <Fact>
        Public Sub SinCodigoDelServidorNoSeDaPorCreado()
            Dim forma As documentoAduanaMultEtiquetados = Llena()
            Dim url As String = Mod_valmelix.WS_WSEDIV2Control.Url
            Mod_valmelix.WS_WSEDIV2Control.Url = "http://127.0.0.1:1/EdiControl"
            Try
                forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Finally
                Mod_valmelix.WS_WSEDIV2Control.Url = url
            End Try

            Dim vistos As List(Of String) = f.Vistos()
            Assert.Contains("Problemas al Crear el Documento", vistos)
            Assert.DoesNotContain("Documento creado con éxito, No olvide Firmar", vistos)
            forma.Close()
        End Sub

        <Fact>
        Public Sub LaAduanaLoRechazaYVuelveAlSolicitante()
            Dim nid As String = Firmada()
            f.Entrar("aduana")
            Dim revision As documentoAduanaMultEtiquetados = AbrirDeLaBandeja(nid)
            revision.BarraSuperior1.tlbarBtnAutoasignar.PerformClick()
            revision.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            Assert.Equal("Rechazado", Campo(Of Control)(revision, "txtEstado").Text)
            revision.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        ''' <summary>
        ''' Printing needs the request authorised: the agent's own request waiting in the flow is not
        ''' printed; once he signs it in the screen (Autorizado, its window still open) CrEtiquetado is.
        ''' </summary>
        <Fact>
        Public Sub SeImprimeSoloAutorizada()
            Dim guardada As documentoAduanaMultEtiquetados = Solicitud()
            Dim nid As String = guardada.gobjEJBDocumento.nid
            guardada.Close()
            Dim forma As documentoAduanaMultEtiquetados = AbrirDeLaBandeja(nid)
            f.Vistos()

            forma.BarraSuperior1.tlbarBtnImpresion.PerformClick()
            Assert.Contains("Verifique que el documento no se encuentra Aprobado aun por la Administración Portuaria", f.Vistos())
            Assert.Empty(Impresiones())

            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.True(forma.BarraSuperior1.tlbarBtnImpresion.Enabled)
            forma.BarraSuperior1.tlbarBtnImpresion.PerformClick()
            Dim impresion As FormaDeImpresion = Impresiones().Single()
            Dim reporte As CrystalDecisions.CrystalReports.Engine.ReportDocument = impresion.CrystalReportViewer1.ReportSource
            Dim texto As String = New StreamReader(reporte.ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd()
            impresion.Close()
            forma.Close()
            Assert.IsType(Of CrEtiquetado)(reporte)
            Assert.Contains("Norma: NOM-051-SCFI", texto)
            Assert.Contains("NumeroContenedor: MSCU1234567", texto)
            Assert.Contains("Patente: 3456", texto)
            Assert.Contains("uMedida: CAJA", texto)
        End Sub

        ''' <summary>
        ''' Customs administration (role 7) prints a request until its end date: the day after, the
        ''' print button is off.
        ''' </summary>
        <Fact>
        Public Sub VencidoElPlazoNoSeImprime()
            Dim vigente As String = Firmada()
            Dim vencida As String = Firmada()
            ' The second request's window, as one asked for days ago: it ended yesterday.
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultiple = f.Consultar(vencida).documentoAduanaMultiple(0)
            detalle.finicioOperacion = Format(Date.Today.AddDays(-2).AddHours(9), "yyyy-MM-dd HH:mm:ss")
            detalle.ffinOperacion = Format(Date.Today.AddDays(-1).AddHours(18), "yyyy-MM-dd HH:mm:ss")
            Dim cifrado As New WSEDIV2ControlEJB.ClsCifrado With {.PCifrado = MdlGeneralesEX.mdlGenerales.Encriptado(Mod_valmelix.PAR_ControlMensajes.CifradoDocumento, vencida)}
            Mod_valmelix.WS_WSEDIV2ControlEJB.AduanaMultipleDocumento(detalle, "U", Mod_valmelix.PAR_ClsValidaUsuario, cifrado)
            Rechazada(vigente)
            Rechazada(vencida)
            f.Entrar("admin")

            Dim forma As documentoAduanaMultEtiquetados = AbrirDeLaBandeja(vigente, rol:=7)
            Assert.True(forma.BarraSuperior1.tlbarBtnImpresion.Enabled)
            forma.Close()
            forma = AbrirDeLaBandeja(vencida, rol:=7)
            Assert.False(forma.BarraSuperior1.tlbarBtnImpresion.Enabled)
            forma.Close()
        End Sub

        ''' <summary>Copying a returned request starts a new one with its data, stored as another document.</summary>
        <Fact>
        Public Sub LaCopiaSeGuardaComoOtraSolicitud()
            Dim nid As String = Firmada(norma:="NOM-141-SSA1")
            Rechazada(nid)
            f.Entrar("agente")
            Dim forma As documentoAduanaMultEtiquetados = AbrirDeLaBandeja(nid)

            forma.BarraSuperior1.tlbarBtnCopiarDocumento.PerformClick()
            Assert.Equal("Nuevo", Campo(Of Control)(forma, "txtEstado").Text)
            Assert.Equal("En Elaboración", Campo(Of Control)(forma, "txtCodigo").Text)
            f.Vistos()
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()

            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim copia As String = forma.gobjEJBDocumento.nid
            forma.Close()
            Assert.NotEqual(nid, copia)
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultipleEtiquetado = f.Consultar(copia).documentoAduanaMultiple(0).aduanaMultipleEtiquetado(0)
            Assert.Equal("NOM-141-SSA1", detalle.norma)
            Assert.Equal("8", detalle.nidagenciaaduanal)
        End Sub

        ''' <summary>The tray's side of previous/next: the documents its query found, and its refresh.</summary>
        Public Class Bandeja
            Public glstDocumentos() As WSEDIV2ControlEJB.ClsDocumento
            Public Sub ejecutarConsulta()
            End Sub
        End Class

        <Fact>
        Public Sub SeRecorrenLosDocumentosDeLaBandeja()
            Dim primera As String = Firmada(norma:="NOM-001")
            Dim segunda As String = Firmada(norma:="NOM-002")
            Dim bandeja As New Bandeja With {.glstDocumentos = {f.Consultar(primera), f.Consultar(segunda)}}
            Dim forma As documentoAduanaMultEtiquetados = AbrirDeLaBandeja(primera, bandeja:=bandeja)

            forma.BarraSuperior1.tlbarBtnDer.PerformClick()
            Assert.Equal("NOM-002", Campo(Of Control)(forma, "txtNorma").Text)
            Assert.Equal(f.Consultar(segunda).codigo_de_documento, Campo(Of Control)(forma, "txtCodigo").Text)
            forma.BarraSuperior1.tlbarBtnIzq.PerformClick()
            Assert.Equal("NOM-001", Campo(Of Control)(forma, "txtNorma").Text)
            forma.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            catalogos.Dispose()
        End Sub

    End Class

End Namespace
