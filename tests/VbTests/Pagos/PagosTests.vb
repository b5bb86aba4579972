Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace VbTests.Pagos

    ''' <summary>
    ''' The payment screens against the backend stand-in, opened from the ribbon: goods looked up by voyage and
    ''' bill of lading in pagoConsultas, priced and saved as a payment intention (document type 8) in
    ''' pagoIntension; the request checked against the quantity available.
    ''' </summary>
    <Collection("Pagos")>
    Public Class PagosTests

        Private ReadOnly f As PagosFixture

        Public Sub New(ByVal fixture As PagosFixture)
            f = fixture
            ' The seed's user holding the goods search (5) and the payment intention (19).
            Dim u As XElement = Semilla().Element("usuarios").Elements().First(Function(x) CStr(x.@permisos).Split(" "c).Contains("5") AndAlso CStr(x.@permisos).Split(" "c).Contains("19"))
            f.Entrar(u.@usuario, u.@password)
        End Sub

        Friend Shared Function Semilla() As XElement
            Dim d As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            While Not File.Exists(Path.Combine(d.FullName, "stubs", "Backend", "seed.xml"))
                d = d.Parent
            End While
            Return XDocument.Load(Path.Combine(d.FullName, "stubs", "Backend", "seed.xml")).Root
        End Function

        ' PagoMuellaje, the import lines of one bill of lading, all picked, a new intention priced with Nuevo.
        Private Function IntencionDe(ByVal vid As String, ByVal conocimiento As String) As VALMELIX.pagoIntension
            f.Herramienta("PagoMuellaje")
            Dim c As VALMELIX.pagoConsultas = f.Principal.gfrmConsultaParaPagos
            Dim p As VALMELIX.pagoIntension = Nothing
            f.Shell.EnUI(Sub()
                             c.txtVIDBuque_Impo.Text = vid
                             c.txtConocimiento_Impo.Text = conocimiento
                             c.tlbarBtnBuscar.PerformClick()
                         End Sub)
            f.Shell.EnUI(Sub()
                             Assert.True(c.gridConsulta.Rows.Count > 0, "sin mercancía")
                             c.chkTodos.Checked = True
                             c.tlbarBtnEstadoDeCuenta.PerformClick()
                             p = CType(PagosFixture.Campo(c, "gfrmpagoEstadoDeCuentas"), VALMELIX.pagoIntension)
                             p.tlbarBtnNuevo.PerformClick()
                         End Sub)
            Return p
        End Function

        Private Shared Function Suma(ByVal p As VALMELIX.pagoIntension, ByVal columna As String) As Decimal
            Dim s As Decimal = 0
            For i As Integer = 0 To p.gridMercancia.Rows.Count - 1
                s += CDec("0" & p.gridMercancia.Rows(i).Cells(columna).Value.ToString)
            Next
            Return s
        End Function

        <Fact>
        Public Sub Intencion_SeCalculaYSeGuardaComoDocumentoTipo8ConTotalesDeSusLineas()
            Dim p As VALMELIX.pagoIntension = IntencionDe("5002", "BL-5002-002")
            Assert.Equal(2, p.gridMercancia.Rows.Count)
            Assert.True(Suma(p, "total") > 0)
            Assert.Equal(Suma(p, "neto"), CDec(p.txtNeto.Value))
            Assert.Equal(Suma(p, "iva"), CDec(p.txtIva.Value))
            Assert.Equal(Suma(p, "total"), CDec(p.txtTotal.Value))
            ' The goods travel under their own columns: packaging in embalaje, marks in marca.
            Assert.Equal("ELEC", p.gridMercancia.Rows(0).Cells("marca").Value.ToString)
            Assert.Equal("1", p.gridMercancia.Rows(0).Cells("embalaje").Value.ToString)

            f.Mensajes()
            f.Shell.EnUI(Sub()
                             p.txtIdNaviera.Text = "22"
                             p.txtRfcCliente.Text = "IMP200202BB2"
                             p.txtNombreCliente.Text = "Importadora de Prueba"
                             p.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Documento creado con éxito"))

            Dim doc As VALMELIX.clDocumento = CType(PagosFixture.Campo(p, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.NotEqual("", doc.nid)
            Dim guardado As New VALMELIX.clDocumento With {.nid = doc.nid}
            Dim intencion As VALMELIX.clIntensionPago = Nothing
            f.Shell.EnUI(Sub()
                             guardado.consultar()
                             intencion = CType(guardado.obtenerDocumento, VALMELIX.clIntensionPago)
                         End Sub)
            Assert.Equal("8", guardado.tipodocumento.ToString)
            Dim lineas = intencion.IncidenciaPagoMercancias.Where(Function(m) m IsNot Nothing).ToList()
            Assert.Equal(2, lineas.Count)
            Assert.Equal(lineas.Sum(Function(m) CDec(m.total)), CDec(intencion.total))
            ' Each line carries the discount the header totals (descuento_2).
            Assert.Equal(lineas.Sum(Function(m) CDec(m.descuento)), CDec(intencion.descuento))
            Assert.Equal(CDec(p.txtTotal.Value), CDec(intencion.total))
        End Sub

        <Fact>
        Public Sub Intencion_LaBandejaDePagosLaListaYLaAbreEnSuPantalla()
            Dim p As VALMELIX.pagoIntension = IntencionDe("5002", "BL-5002-002")
            f.Shell.EnUI(Sub()
                             p.txtIdNaviera.Text = "22"
                             p.txtRfcCliente.Text = "IMP200202BB2"
                             p.txtNombreCliente.Text = "Importadora de Prueba"
                             p.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Dim doc As VALMELIX.clDocumento = CType(PagosFixture.Campo(p, "gobjDocumento"), VALMELIX.clDocumento)
            f.Shell.EnUI(Sub() p.Close())

            ' The tray in its payments section (type 8 chosen): sent today, any state, by its code; the row double-clicked.
            Dim abierta As Form = Nothing
            f.Shell.EnUI(Sub()
                             Dim b As New VALMELIX.documentoConsultasAvanzadas
                             b.MdiParent = f.Principal
                             b.Init("pagos")
                             b.Show()
                             b.rbtnOpcionSal.Checked = True
                             b.cmbEstadoDocumento.Value = Nothing
                             b.dtpFechaDeInicio.Value = Date.Today
                             b.dtpFechaDeTermino.Value = Date.Today
                             b.txtCodigo.Text = doc.codigo
                             b.tlbarBtnBuscar.PerformClick()
                             Assert.Equal(1, b.gridConsulta.Rows.Count)
                             Dim antes As Form() = f.Principal.MdiChildren
                             b.gridConsulta.ActiveRow = b.gridConsulta.Rows(0)
                             b.GetType().GetMethod("gridConsulta_DoubleClickRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, New Object() {b.gridConsulta, Nothing})
                             abierta = f.Principal.MdiChildren.Except(antes).FirstOrDefault()
                             b.Close()
                         End Sub)
            Assert.IsType(Of VALMELIX.pagoIntension)(abierta)
            Assert.Equal(doc.nid, CType(PagosFixture.Campo(abierta, "gobjDocumento"), VALMELIX.clDocumento).nid)
            Assert.Equal(2, CType(abierta, VALMELIX.pagoIntension).gridMercancia.Rows.Count)
            f.Shell.EnUI(Sub() abierta.Close())
        End Sub

        <Fact>
        Public Sub Intencion_DeUnAgenteAduanal_MuestraElNombreDeSuAgente()
            ' The seed's customs agency (a company with a patente) and its user holding the goods search (5).
            Dim agencia As XElement = Semilla().Element("empresas").Elements().First(Function(x) CStr(x.@patente) <> "")
            Dim u As XElement = Semilla().Element("usuarios").Elements().First(Function(x) x.@empresa = agencia.@nid AndAlso CStr(x.@permisos).Split(" "c).Contains("5"))
            f.Entrar(u.@usuario, u.@password)
            f.Herramienta("PagoMuellaje")
            Dim c As VALMELIX.pagoConsultas = f.Principal.gfrmConsultaParaPagos
            Dim p As VALMELIX.pagoIntension = Nothing
            f.Shell.EnUI(Sub()
                             c.rbtnOpcionExportacion.Checked = True
                             c.chkCualquierFecha_Expo.Checked = True
                             c.tlbarBtnBuscar.PerformClick()
                         End Sub)
            f.Shell.EnUI(Sub()
                             Assert.True(c.gridConsulta.Rows.Count > 0, "sin mercancía")
                             c.chkTodos.Checked = True
                             c.tlbarBtnEstadoDeCuenta.PerformClick()
                             p = CType(PagosFixture.Campo(c, "gfrmpagoEstadoDeCuentas"), VALMELIX.pagoIntension)
                             p.tlbarBtnNuevo.PerformClick()
                         End Sub)
            ' The agent's name, found in the catalog table ConsultaCatalogos downloads (AGENTE_ADUANAL).
            Assert.Equal(agencia.@nombre, p.lblNombreAgenteAduanal.Text)
            f.Shell.EnUI(Sub() p.Close())
        End Sub

        <Fact>
        Public Sub Intencion_RechazaMasCantidadQueLaDisponibleYConservaElTopeTrasReducirla()
            Dim p As VALMELIX.pagoIntension = IntencionDe("5002", "BL-5002-001")
            Dim fila = p.gridMercancia.Rows(0)
            Dim disponible As Decimal = CDec(fila.Cells("cantidad_real").Value)
            Dim totalCompleto As Decimal = CDec(p.txtTotal.Value)

            ' Half of it: accepted and priced lower.
            f.Mensajes()
            f.Shell.EnUI(Sub()
                             p.gridMercancia.Rows(0).Cells("cantidad").Value = (disponible / 2).ToString
                             p.gridMercancia.Rows(0).Cells("peso").Value = "100"
                             p.tlbarBtnCalcular.PerformClick()
                         End Sub)
            Assert.DoesNotContain(f.Mensajes(), Function(m) m.StartsWith("El Peso y/o Cantidad solicitada sobrepasa"))
            Assert.True(CDec(p.txtTotal.Value) < totalCompleto)
            Assert.Equal(disponible, CDec(p.gridMercancia.Rows(0).Cells("cantidad_real").Value))

            ' All that is available again: still accepted.
            f.Shell.EnUI(Sub()
                             p.gridMercancia.Rows(0).Cells("cantidad").Value = disponible.ToString
                             p.tlbarBtnCalcular.PerformClick()
                         End Sub)
            Assert.DoesNotContain(f.Mensajes(), Function(m) m.StartsWith("El Peso y/o Cantidad solicitada sobrepasa"))

            ' One more than available: refused, and the request goes back to what is available.
            f.Shell.EnUI(Sub()
                             p.gridMercancia.Rows(0).Cells("cantidad").Value = (disponible + 1).ToString
                             p.tlbarBtnCalcular.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("El Peso y/o Cantidad solicitada sobrepasa"))
            Assert.Equal(disponible, CDec(p.gridMercancia.Rows(0).Cells("cantidad").Value))
        End Sub

        <Fact>
        Public Sub Intencion_SiElServicioFallaAlCalcular_LoAvisaYConservaLasLineasConSusTotales()
            Dim p As VALMELIX.pagoIntension = IntencionDe("5002", "BL-5002-002")
            Dim total As Decimal = CDec(p.txtTotal.Value)

            ' Calcular with the account-statement service out of reach.
            f.Mensajes()
            Dim url As String = VALMELIX.Mod_valmelix.WS_WSEDIV2Control.Url
            f.Shell.EnUI(Sub()
                             VALMELIX.Mod_valmelix.WS_WSEDIV2Control.Url = "http://127.0.0.1:1/EdiControl"
                             Try
                                 p.tlbarBtnCalcular.PerformClick()
                             Finally
                                 VALMELIX.Mod_valmelix.WS_WSEDIV2Control.Url = url
                             End Try
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) Not m.StartsWith("Desea calcular nuevamente"))
            Assert.Equal(2, p.gridMercancia.Rows.Count)
            Assert.Equal(total, CDec(p.txtTotal.Value))
            Assert.Equal(Suma(p, "total"), CDec(p.txtTotal.Value))
            f.Shell.EnUI(Sub() p.Close())
        End Sub

        <Fact>
        Public Sub Consulta_UnaFilaFacturadaNoDescartaLasPendientesElegidas()
            ' The first of the two lines picked shows as invoiced: the other one still makes the intention.
            f.Herramienta("PagoMuellaje")
            Dim c As VALMELIX.pagoConsultas = f.Principal.gfrmConsultaParaPagos
            Dim p As VALMELIX.pagoIntension = Nothing
            f.Shell.EnUI(Sub()
                             c.txtVIDBuque_Impo.Text = "5002"
                             c.txtConocimiento_Impo.Text = "BL-5002-002"
                             c.tlbarBtnBuscar.PerformClick()
                         End Sub)
            f.Mensajes()
            f.Shell.EnUI(Sub()
                             c.chkTodos.Checked = True
                             c.gridConsulta.Rows(0).Cells("estado_fact").Value = "Facturada"
                             c.tlbarBtnEstadoDeCuenta.PerformClick()
                             p = CType(PagosFixture.Campo(c, "gfrmpagoEstadoDeCuentas"), VALMELIX.pagoIntension)
                             p.tlbarBtnNuevo.PerformClick()
                         End Sub)
            Assert.DoesNotContain(f.Mensajes(), Function(m) m.StartsWith("Debe seleccionar al menos un registro"))
            Assert.Equal(1, p.gridMercancia.Rows.Count)
            f.Shell.EnUI(Sub() p.Close())
        End Sub

    End Class

End Namespace
