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

        Implements IDisposable

        Private ReadOnly f As New DocumentosFixture()

        Public Sub New()
            f.Preparar(Sub() f.Entrar("maniobra"))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        ' Opens the screen from its ribbon tool and presses Nuevo.
        Friend Shared Function NuevaPlaneacion(ByVal f As DocumentosFixture) As VALMELIX.documentoPlaneacion
            Dim d As VALMELIX.documentoPlaneacion = TryCast(f.Herramienta("PlaneaciondeBuques"), VALMELIX.documentoPlaneacion)
            If d Is Nothing Then d = f.Principal.gfrmPlaneacionBuques
            f.Shell.EnUI(Sub() d.tlbarBtnNuevo.PerformClick())
            Return d
        End Function

        ' Ship 101 and its scheduled voyage 5001 (export goods in its manifest) through the voyage search.
        Friend Shared Function PlaneacionCompleta(ByVal f As DocumentosFixture) As VALMELIX.documentoPlaneacion
            Dim d As VALMELIX.documentoPlaneacion = NuevaPlaneacion(f)
            f.Elegir.Enqueue("101")
            f.Elegir.Enqueue("5001")
            f.Shell.EnUI(Sub() d.btnBuscarViaje.PerformClick())
            Completar(f, d)
            Return d
        End Function

        ' What the user adds to the plan the manifest pre-filled: area, product and hooks of a cargo line where the
        ' manifest has none, an export stevedore, the operation window inside the call and a cargo term.
        Friend Shared Sub Completar(ByVal f As DocumentosFixture, ByVal d As VALMELIX.documentoPlaneacion)
            f.Elegir.Enqueue("")
            f.Shell.EnUI(Sub()
                             For Each r As DataRow In d.DS_Aux.CARGASUEXPO.Rows
                                 If r("NIDAREA").ToString() = "" Then r("NIDAREA") = "1"
                                 If r("NIDPRODUCTO").ToString() = "" Then r("NIDPRODUCTO") = "4"
                                 If r("GANCHOS").ToString() = "" Then r("GANCHOS") = "1"
                             Next
                             d.DS_Aux.CARGASUEXPO.AcceptChanges()
                             d.UTabExportacionDatos.SelectedTab = d.UTabExportacionDatos.Tabs(4)
                             d.btnAgregarManiobristaExpo.PerformClick()
                             d.dtpFechaDeIniOperacionExpo.Value = d.dtpFechaArribo.Value
                             d.dtpFechaFinOperacionExpo.Value = d.dtpFechaZarpe.Value
                             d.txtNumericGanchosTotalesExpo.Value = 2
                             d.cmbTerminoCargaExpo.Value = VALMELIX.Mod_valmelix.FPrincipal.DS_CATALOGOS.TERMINO_CARGA.Rows(0)(0)
                         End Sub)
            f.Mensajes()
        End Sub

        <Fact>
        Public Sub Planeacion_DelManifiestoSeGuardaSeApruebaYSeVuelveACargar()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            Assert.Equal("5001", d.textViaje.Text)
            Assert.True(d.DS_Aux.CARGASUEXPO.Count > 0, "el manifiesto del viaje llena la carga de exportación")

            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Dim doc As VALMELIX.clDocumento = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Assert.True(IsNumeric(doc.nid))
            Assert.Equal(doc.codigo, d.txtCodigo.Text)
            Assert.Equal("2", f.Consultar(doc.nid).estadodoc)

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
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
        Public Sub Planeacion_UnaLineaSinAreaNoSeActualizaYDiceLaCausa()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Mensajes()
            ' A cargo line left without its area, as the manifest gives it, and Grabar again.
            f.Shell.EnUI(Sub()
                             d.DS_Aux.CARGASUEXPO.Rows(0)("NIDAREA") = DBNull.Value
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m IsNot Nothing AndAlso m.StartsWith(VALMELIX.Mod_valmelix.PAR_ControlMensajes.MensajeErrorenFuncion))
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

        ' The document opened again as the tray opens it: its clDocumento read from the server, then Init.
        ' A cargo line filled in the editor's fields as the user does, with the packaging and weight given.
        Private Shared Sub LineaDeCarga(ByVal editor As VALMELIX.PlaneacionMercancias, ByVal embalaje As String, ByVal peso As Integer)
            editor.IdArea.Text = "1"
            editor.IdEmbalaje.Text = embalaje
            editor.IdProducto.Text = "4"
            editor.IdPuerto.Text = "5"
            editor.idmaniobrista.Text = "3"
            editor.txtNumericCantidad.Value = 10
            editor.txtNumericGanchos.Value = 1
            editor.txtNumericPeso.Value = peso
        End Sub

        Private Function Abrir(ByVal nid As String) As VALMELIX.documentoPlaneacion
            Dim cargado As VALMELIX.clDocumento = f.Consultar(nid)
            Dim d As VALMELIX.documentoPlaneacion = Nothing
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoPlaneacion
                             d.MdiParent = f.Principal
                             d.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), 1, cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                         End Sub)
            f.Mensajes()
            Return d
        End Function

        ''' <summary>Grabar, the window closed, and the stored plan opened again in a new one.</summary>
        Private Function GrabadaYAbiertaDeNuevo(ByVal d As VALMELIX.documentoPlaneacion) As VALMELIX.documentoPlaneacion
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Dim nid As String = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento).nid
            f.Shell.EnUI(Sub() d.Close())
            Return Abrir(nid)
        End Function

        ' The stevedore company saves and signs the plan; the port authority (admin, role 7) takes it and
        ' approves it, the last signature. Returns the document's nid, with admin's session open.
        Private Function PlaneacionTerminada() As String
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            Dim nid As String = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento).nid
            f.Shell.EnUI(Sub() d.Close())
            f.Entrar("admin")
            Dim api As VALMELIX.documentoPlaneacion = Abrir(nid)
            f.Shell.EnUI(Sub() api.tlbarBtnAutoasignar.PerformClick())
            f.Shell.EnUI(Sub() api.tlbarBtnAprobar.PerformClick())
            f.Shell.EnUI(Sub() api.Close())
            f.Mensajes()
            Return nid
        End Function

        <Fact>
        Public Sub Planeacion_LaAPISeAutoasignaYLaApruebaAlFinal()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            Dim nid As String = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento).nid
            f.Shell.EnUI(Sub() d.Close())

            f.Entrar("admin")
            Dim api As VALMELIX.documentoPlaneacion = Abrir(nid)
            Assert.True(api.tlbarBtnAutoasignar.Enabled)
            Assert.Equal("", f.Consultar(nid).nidautoasignado)
            f.Shell.EnUI(Sub() api.tlbarBtnAutoasignar.PerformClick())
            Assert.Equal(VALMELIX.Mod_valmelix.PAR_DatosUsuario.nidusuario, f.Consultar(nid).nidautoasignado)

            f.Shell.EnUI(Sub() api.tlbarBtnAprobar.PerformClick())
            Assert.Equal("Firmado", api.txtEstado.Text)
            Assert.Equal("4", f.Consultar(nid).estadodoc)
            f.Shell.EnUI(Sub() api.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_LaQueLaAPICapturaSeIntegraAlViajeAlAprobarla()
            ' A plan keyed in by the port authority itself (company 1, role 7) is integrated into its voyage once signed.
            f.Entrar("admin")
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            Assert.Equal("Firmado", d.txtEstado.Text)
            Dim nid As String = CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento).nid
            Dim incidencias = VALMELIX.Mod_valmelix.WS_WSEDIV2Control.IncidenciasConsulta(VALMELIX.Mod_valmelix.PAR_DatosUsuario.nidempresa, VALMELIX.Mod_valmelix.PAR_DatosUsuario.nidusuario, nid)
            Assert.Contains(incidencias, Function(i) i.DESCINC.StartsWith("Planeación integrada al viaje"))
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_SeImprimeDesdeLaBandejaConSuViaje()
            ' The tray's Imprimir action: Init with enumAccionesDeDocumento.Imprimir (rptplaneacionbuques).
            Dim cargado As VALMELIX.clDocumento = f.Consultar(PlaneacionTerminada())
            Dim d As VALMELIX.documentoPlaneacion = Nothing
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoPlaneacion
                             d.MdiParent = f.Principal
                             d.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), 1, cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.Imprimir)
                             d.Show()
                         End Sub)
            Dim dialogo As VALMELIX.DialogImpresion = Application.OpenForms.OfType(Of VALMELIX.DialogImpresion)().Last()
            Assert.IsType(Of VALMELIX.rptplaneacionbuques)(dialogo.CrystalReportViewer1.ReportSource)
            Assert.Equal("5001", CStr(d.DS_Aux.PLANEACION.Rows(0)("NIDVIAJE")))
            f.Shell.EnUI(Sub()
                             dialogo.Close()
                             d.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub Planeacion_ElActaSeImprimeDesdeSuBarra()
            ' The screen's own print tool (imprimirActa): the plan's header and cargo gathered into
            ' DS_Aux.ACTAPLANEACION and shown through CrPlaneacion in DialogImpresion.
            Dim d As VALMELIX.documentoPlaneacion = Abrir(PlaneacionTerminada())
            f.Shell.EnUI(Sub() d.tlbarBtnImpresion.PerformClick())
            Assert.Empty(f.Mensajes())
            Dim dialogo As VALMELIX.DialogImpresion = Application.OpenForms.OfType(Of VALMELIX.DialogImpresion)().Last()
            Assert.IsType(Of VALMELIX.CrPlaneacion)(dialogo.CrystalReportViewer1.ReportSource)
            Assert.Equal(1, d.DS_Aux.ACTAPLANEACION.Count)
            f.Shell.EnUI(Sub()
                             dialogo.Close()
                             d.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub Planeacion_LaCopiaEsUnDocumentoNuevo()
            Dim d As VALMELIX.documentoPlaneacion = Abrir(PlaneacionTerminada())
            Dim primero As String = d.txtCodigo.Text
            f.Shell.EnUI(Sub() d.tlbarBtnCopiarDocumento.PerformClick())
            Assert.Equal(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.NuevoAGuardar, CType(DocumentosFixture.Campo(d, "gEstadoDocumentoActual"), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento))
            Assert.Equal("5001", d.textViaje.Text)
            Assert.True(d.tlbarBtnGrabar.Enabled)
            Completar(f, d)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Assert.NotEqual(primero, d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_ElEditorDeMercanciasAgregaUnEquipoQueSeGuarda()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            ' PlaneacionMercancias (Init2 with the equipment type), filled as the user does, adds the line.
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.PlaneacionMercancias = CType(x, VALMELIX.PlaneacionMercancias)
                            editor.IdEquipo.Text = "1"
                            editor.txtEquipo.Text = "Grúa de muelle"
                            editor.txtNumericCantidad.Value = 2
                            editor.txtObservaciones.Text = "Turno nocturno"
                            editor.tlbarBtnGrabar.PerformClick()
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.UTabExportacionDatos.SelectedTab = d.UTabExportacionDatos.Tabs(3)
                             d.btnAgregarEquiposExpo.PerformClick()
                         End Sub)
            Assert.Equal(1, d.GridEquiposExpo.Rows.Count)

            Dim otra As VALMELIX.documentoPlaneacion = GrabadaYAbiertaDeNuevo(d)
            Assert.Equal(1, otra.DS_Aux.EQUIPOSEXPO.Count)
            Assert.Equal("2", CStr(otra.DS_Aux.EQUIPOSEXPO.Rows(0)("CANTIDAD")))
            Assert.Equal("Turno nocturno", CStr(otra.DS_Aux.EQUIPOSEXPO.Rows(0)("OBSERVACIONES")))
            f.Shell.EnUI(Sub() otra.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_UnaLineaDeExportacionDevueltaAlEditorYAgregadaDeNuevoNoCambiaSuTotal()
            Dim d As VALMELIX.documentoPlaneacion = NuevaPlaneacion(f)
            Dim antes As Double = -1, devuelto As Double = -1, despues As Double = -1
            ' Loose-cargo lines of 500 t and 30 t; a double-click of the first (a click, then the grid's double-click
            ' of that cell) takes it back into the fields, and Agregar adds it again.
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.PlaneacionMercancias = CType(x, VALMELIX.PlaneacionMercancias)
                            For Each peso As Integer In {500, 30}
                                LineaDeCarga(editor, "5", peso)
                                editor.btnAgregar.PerformClick()
                            Next
                            antes = CDbl(d.txtNumericToneladasTotalExpo.Value)
                            Dim rejilla As DataGridView = editor.gridMercancia
                            Dim columna As Integer = rejilla.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
                            Documentos2.Ayuda.Clic(rejilla, rejilla.GetCellDisplayRectangle(columna, 0, False))
                            GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                .Invoke(rejilla, New Object() {New DataGridViewCellEventArgs(columna, 0)})
                            devuelto = CDbl(editor.txtNumericPeso.Value)
                            editor.btnAgregar.PerformClick()
                            despues = CDbl(d.txtNumericToneladasTotalExpo.Value)
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.UTabExportacionDatos.SelectedTab = d.UTabExportacionDatos.Tabs(0)
                             d.btnEditarCargaExpo.PerformClick()
                         End Sub)
            Assert.Empty(f.Mensajes())
            Assert.Equal(530.0, antes)
            Assert.Equal(500.0, devuelto)
            Assert.Equal(2, d.DS_Aux.CARGASUEXPO.Count)
            Assert.Equal(530.0, despues)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_LaClaseIMOMarcadaEnElEditorDeCargaSeGuarda()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            ' Carga General > Editar: a line filled as the user does; in the IMO list (100 px high, under its header and
            ' add row, whose heights follow the machine's fonts) the class the list shows first is ticked with a click,
            ' and Grabar is clicked.
            Dim clase As Double
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.PlaneacionMercancias = CType(x, VALMELIX.PlaneacionMercancias)
                            LineaDeCarga(editor, "1", 5)
                            Dim fila As Integer = editor.DGIMOS.FirstDisplayedScrollingRowIndex
                            Documentos2.Ayuda.Clic(editor.DGIMOS, editor.DGIMOS.GetCellDisplayRectangle(editor.DGIMOS.Columns("CHECKBOX").Index, fila, False))
                            clase = CDbl(editor.DGIMOS.Rows(fila).Cells("NIDIMODIVISION").Value)
                            Documentos2.Ayuda.Clic(editor.tlbarBtnGrabar, editor.tlbarBtnGrabar.ClientRectangle)
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.UTabExportacionDatos.SelectedTab = d.UTabExportacionDatos.Tabs(0)
                             d.btnEditarCargaExpo.PerformClick()
                         End Sub)

            Dim otra As VALMELIX.documentoPlaneacion = GrabadaYAbiertaDeNuevo(d)
            Assert.Equal(1, otra.DS_Aux.CARGASUEXPOIMO.Count)
            Assert.Equal(clase, CDbl(otra.DS_Aux.CARGASUEXPOIMO.Rows(0)("NIDIMODIVISION")))
            f.Shell.EnUI(Sub() otra.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_UnContenedorDevueltoAlEditorTraeSusPropiosDatos()
            Dim d As VALMELIX.documentoPlaneacion = NuevaPlaneacion(f)
            Dim cantidad As Double = -1, capacidad As String = Nothing
            ' A container line (full, 40 ft, 10 units, area 1) taken back into the fields by a double-click.
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.PlaneacionMercancias = CType(x, VALMELIX.PlaneacionMercancias)
                            LineaDeCarga(editor, "1", 20)
                            editor.cmbCapacidad.Text = "40"
                            editor.cmdEstado.Value = "L"
                            editor.btnAgregar.PerformClick()
                            Dim rejilla As DataGridView = editor.gridMercancia
                            Dim columna As Integer = rejilla.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible).Index
                            Documentos2.Ayuda.Clic(rejilla, rejilla.GetCellDisplayRectangle(columna, 0, False))
                            GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                .Invoke(rejilla, New Object() {New DataGridViewCellEventArgs(columna, 0)})
                            cantidad = CDbl(editor.txtNumericCantidad.Value)
                            capacidad = editor.cmbCapacidad.Text
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.UTabExportacionDatos.SelectedTab = d.UTabExportacionDatos.Tabs(1)
                             d.btnEditarContenedorExpo.PerformClick()
                         End Sub)
            f.Mensajes()
            Assert.Equal(10.0, cantidad)
            Assert.Equal("40", capacidad)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_CargaDeImportacionSinRecursosAvisaUnaVez()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            ' A loose-cargo import line, and no import equipment, stevedore or bonded site.
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.PlaneacionMercancias = CType(x, VALMELIX.PlaneacionMercancias)
                            LineaDeCarga(editor, "5", 30)
                            editor.btnAgregar.PerformClick()
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.utabTipoDeManiobra.SelectedTab = d.utabTipoDeManiobra.Tabs("Importación")
                             d.UTabImportacionDatos.SelectedTab = d.UTabImportacionDatos.Tabs(0)
                             d.btnEditarCargaImpo.PerformClick()
                         End Sub)
            f.Mensajes()
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Single(f.Mensajes(), Function(m) m.StartsWith("Para la Carga de Importación debe Contener"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_ElActaDaElZarpeTentativoTrasLasHorasOperadas()
            ' Voyage 5001 runs 59 hours from arrival to departure (its horasoperadas); they follow the end of operation.
            Dim d As VALMELIX.documentoPlaneacion = Abrir(PlaneacionTerminada())
            f.Shell.EnUI(Sub() d.tlbarBtnImpresion.PerformClick())
            Dim fin As Date = CDate(d.dtpFechaFinOperacionExpo.Value)
            Assert.StartsWith(Format(fin.AddHours(59), "dd/MM/yyyy hh:mm:ss "), CStr(d.DS_Aux.ACTAPLANEACION.Rows(0)("TIEMPO_TENTA_ZARPE")))
            f.Shell.EnUI(Sub()
                             Application.OpenForms.OfType(Of VALMELIX.DialogImpresion)().Last().Close()
                             d.Close()
                         End Sub)
        End Sub

        ' The acta printed from the toolbar of a finished plan once filas has put rows in its equipment grids: the
        ' acta's equipment field.
        Private Function EquipoDelActa(ByVal filas As Action(Of VALMELIX.DS_Auxiliar)) As String
            Dim d As VALMELIX.documentoPlaneacion = Abrir(PlaneacionTerminada())
            f.Shell.EnUI(Sub()
                             filas(d.DS_Aux)
                             d.tlbarBtnImpresion.PerformClick()
                         End Sub)
            Assert.Empty(f.Mensajes())
            Dim equipo As String = CStr(d.DS_Aux.ACTAPLANEACION.Rows(0)("EQUIPO_UTILIZAR"))
            f.Shell.EnUI(Sub()
                             Application.OpenForms.OfType(Of VALMELIX.DialogImpresion)().Last().Close()
                             d.Close()
                         End Sub)
            Return equipo
        End Function

        <Fact>
        Public Sub Planeacion_ElActaSumaLosEquiposDeImportacionRepetidosYNoOmiteUnNombreContenidoEnOtro()
            ' Two import rows of one equipment, and one whose name is part of the first one's.
            Dim equipo As String = EquipoDelActa(Sub(ds)
                                                     ds.EQUIPOSIMPO.AddEQUIPOSIMPORow("2", "1", "", "Grúa de muelle")
                                                     ds.EQUIPOSIMPO.AddEQUIPOSIMPORow("3", "1", "Turno nocturno", "Grúa de muelle")
                                                     ds.EQUIPOSIMPO.AddEQUIPOSIMPORow("1", "4", "", "Grúa")
                                                 End Sub)
            Assert.Equal("5 Grúa de muelle,1 Grúa", equipo)
        End Sub

        <Fact>
        Public Sub Planeacion_ElActaSumaAlEquipoDeImportacionElMismoEquipoDeExportacion()
            ' The export side plans more of the import side's equipment, and one whose name is part of it.
            Dim equipo As String = EquipoDelActa(Sub(ds)
                                                     ds.EQUIPOSIMPO.AddEQUIPOSIMPORow("2", "1", "", "Grúa de muelle")
                                                     ds.EQUIPOSEXPO.AddEQUIPOSEXPORow("3", "1", "", "Grúa de muelle")
                                                     ds.EQUIPOSEXPO.AddEQUIPOSEXPORow("1", "4", "", "Grúa")
                                                 End Sub)
            Assert.Equal("5 Grúa de muelle,1 Grúa", equipo)
        End Sub

        <Fact>
        Public Sub Planeacion_LaClaseIMODeUnContenedorDeImportacionSeLigaASuContenedor()
            ' The manifest's export plan, plus an import container with a hazardous class and the import side's
            ' equipment, stevedore, bonded site, shipping line, window, hooks and cargo term; then Grabar.
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub()
                             d.utabTipoDeManiobra.SelectedTab = d.utabTipoDeManiobra.Tabs("Importación")
                             Dim contenedor As VALMELIX.DS_Auxiliar.CONTENEDORESIMPORow = d.DS_Aux.CONTENEDORESIMPO.AddCONTENEDORESIMPORow("1", "4", "5", "20", "40", "1", "L", "1", "", "", "", "", 1, 3, "")
                             d.DS_Aux.CONTENEDORESIMPOIMO.AddCONTENEDORESIMPOIMORow(1, 1, "", "1", contenedor)
                             d.DS_Aux.EQUIPOSIMPO.AddEQUIPOSIMPORow("1", "1", "", "Grúa de muelle")
                             d.DS_Aux.MANIOBRISTASIMPO.AddMANIOBRISTASIMPORow("3", "")
                             d.DS_Aux.RECINTOSIMPO.AddRECINTOSIMPORow("8", "")
                             d.DS_Aux.NAVIERAIMPO.AddNAVIERAIMPORow("2", "")
                             d.DS_Aux.AcceptChanges()
                             d.dtpFechaDeIniOperacionImpo.Value = d.dtpFechaArribo.Value
                             d.dtpFechaFinOperacionImpo.Value = d.dtpFechaZarpe.Value
                             d.txtNumericGanchosTotalesImpo.Value = 1
                             d.cmbTerminoCargaIMPO.Value = VALMELIX.Mod_valmelix.FPrincipal.DS_CATALOGOS.TERMINO_CARGA.Rows(0)(0)
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            ' As for loose cargo and export containers, the link is the container's 1-based place in the plan's list.
            Dim contenedores As VALMELIX.WSEDIV2ControlEJB.ClsPlaneacionContenedores() = CType(DocumentosFixture.Campo(d, "gobjPlaneacion"), VALMELIX.WSEDIV2ControlEJB.ClsPlaneacion).contenedores
            Dim lugar As Integer = Array.FindIndex(contenedores, Function(c) c.tipoManiobra = "I")
            Assert.Equal(CLng(lugar + 1), contenedores(lugar).imos(0).nid.Value)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Planeacion_BorrarSinRenglonActivoLoPide()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionCompleta(f)
            f.Shell.EnUI(Sub()
                             d.UTabExportacionDatos.SelectedTab = d.UTabExportacionDatos.Tabs(4)
                             d.GridManiobristasExpo.ActiveRow = Nothing
                             d.btnBorrarManiobristaExpo.PerformClick()
                         End Sub)
            Assert.Contains("Seleccione el renglón a borrar", f.Mensajes())
            Assert.Equal(1, d.DS_Aux.MANIOBRISTASEXPO.Count)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
