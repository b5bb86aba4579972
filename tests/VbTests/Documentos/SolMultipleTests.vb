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
            f.Preparar(Sub() f.Entrar("agente"))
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

        <Fact>
        Public Sub SolMultiple_ElEditorDeCargaPideLaDescripcionYAgregaLaLineaQueSeGuarda()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", False)
            Dim enEditor As New List(Of String)
            ' documentoSolMultipleMercancias (Init "Carga"), filled as the user does: without a description the
            ' line is refused; with it the line is added and the editor hands its data set back on closing.
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.documentoSolMultipleMercancias = CType(x, VALMELIX.documentoSolMultipleMercancias)
                            editor.cmbEmbalaje.Value = "5"
                            editor.txtCS_Marca.Text = "CAFE"
                            editor.cmbCS_Imo.Text = "0"
                            editor.cmbCS_Voluminoso.Value = "N"
                            editor.txtCS_Un.Value = "0"
                            editor.txtCS_Cantidad.Value = 800
                            editor.txtCS_Peso.Value = 48
                            editor.btnAgregar.PerformClick()
                            enEditor.AddRange(f.Mensajes())
                            enEditor.Add("filas=" & editor.gridMercancias.Rows.Count)
                            editor.txtDescripcionDeLaMercancia.Text = "Café verde en sacos"
                            editor.btnAgregar.PerformClick()
                            enEditor.Add("filas=" & editor.gridMercancias.Rows.Count)
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.grpCuerpoMercancia.SelectedTab = d.utabMercancia.Tab
                             d.btnEditarCarga.PerformClick()
                         End Sub)
            Assert.Contains(enEditor, Function(m) m.StartsWith("Verifique") AndAlso m.Contains("Descripcion de la Carga"))
            Assert.Equal({"filas=0", "filas=1"}, enEditor.Where(Function(m) m.StartsWith("filas=")).ToArray())
            Assert.Equal(1, d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Count)

            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Dim cargado As VALMELIX.clDocumento = f.Consultar(CType(DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento).nid)
            Dim otra As VALMELIX.documentoSolMultiple = Nothing
            f.Shell.EnUI(Sub()
                             otra = New VALMELIX.documentoSolMultiple
                             otra.MdiParent = f.Principal
                             otra.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             otra.Show()
                         End Sub)
            Assert.Equal(1, otra.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Count)
            Dim fila As DataRow = otra.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Rows(0)
            Assert.Equal("Café verde en sacos", CStr(fila("DescMercancia")))
            Assert.Equal("5", CStr(fila("Embalaje")))
            f.Shell.EnUI(Sub()
                             otra.Close()
                             d.Close()
                         End Sub)
        End Sub

        ' A goods line filled in the editor's fields as the user does (not bulky, no UN number), then Agregar.
        Private Shared Sub AgregarLinea(ByVal editor As VALMELIX.documentoSolMultipleMercancias, ByVal embalaje As String, ByVal descripcion As String, ByVal marca As String, ByVal imo As String, ByVal cantidad As Integer, ByVal peso As Integer, Optional ByVal folio As String = Nothing)
            editor.cmbEmbalaje.Value = embalaje
            editor.txtDescripcionDeLaMercancia.Text = descripcion
            editor.txtCS_Marca.Text = marca
            editor.cmbCS_Imo.Value = imo
            editor.cmbCS_Voluminoso.Value = "N"
            editor.txtCS_Un.Value = "0"
            editor.txtCS_Cantidad.Value = cantidad
            editor.txtCS_Peso.Value = peso
            If folio IsNot Nothing Then editor.txtFolioDeposito.Text = folio
            editor.btnAgregar.PerformClick()
        End Sub

        ' A double-click of the first line on the column given: the press that opens the cell's editor, then a press
        ' on that editor.
        Private Shared Sub DobleClic(ByVal rejilla As DataGridView, ByVal columna As DataGridViewColumn)
            Dim celda As System.Drawing.Rectangle = rejilla.GetCellDisplayRectangle(columna.Index, 0, False)
            Dim presionar As Reflection.MethodInfo = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            presionar.Invoke(rejilla, New Object() {New MouseEventArgs(MouseButtons.Left, 1, celda.X + 4, celda.Y + 4, 0)})
            presionar.Invoke(rejilla.EditingControl, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 4, 4, 0)})
        End Sub

        <Fact>
        Public Sub SolMultiple_UnDobleClicEnLaLineaLaDevuelveAlEditorConElNombreDeSuImo()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", False)
            Dim filas As Integer = -1, imo As String = Nothing
            ' A line with IMO 2 (Gases) is added and Gases picked again; a double-click of the line (the press that
            ' opens a cell's editor, then a press on that editor) takes it back into the fields, its IMO by name.
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.documentoSolMultipleMercancias = CType(x, VALMELIX.documentoSolMultipleMercancias)
                            AgregarLinea(editor, "5", "Café verde en sacos", "CAFE", "2", 800, 48)
                            editor.cmbCS_Imo.Value = "2"
                            DobleClic(editor.gridMercancias, editor.gridMercancias.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.Visible))
                            filas = editor.gridMercancias.Rows.Count
                            imo = editor.cmbCS_Imo.Text
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.grpCuerpoMercancia.SelectedTab = d.utabMercancia.Tab
                             d.btnEditarCarga.PerformClick()
                         End Sub)
            f.Mensajes()
            Assert.Equal(0, filas)
            Assert.Equal("Gases", imo)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_UnDobleClicEnLaPrimeraLineaDejaIntactaLaSegunda()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", False)
            Dim marca As String = Nothing
            ' Article 4 edits cargo by deposit folio, a line each: lines A and B are added, and a double-click on A's
            ' Marcas cell takes A back into the fields while B stays as it was.
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.documentoSolMultipleMercancias = CType(x, VALMELIX.documentoSolMultipleMercancias)
                            AgregarLinea(editor, "5", "CAFE VERDE EN SACOS", "CAFE", "1", 400, 24000, "1001")
                            AgregarLinea(editor, "7", "REFACCIONES ELECTRICAS", "ELEC", "2", 10, 1500, "1002")
                            DobleClic(editor.gridMercancias, editor.gridMercancias.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "Marcas"))
                            marca = CStr(editor.gridMercancias.Rows(0).Cells("Marcas").Value)
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.txtTipoDeArticulo.Value = "4"
                             d.grpCuerpoMercancia.SelectedTab = d.utabMercancia.Tab
                             d.btnEditarCarga.PerformClick()
                         End Sub)
            f.Mensajes()
            Assert.Equal("ELEC", marca)
            Assert.Equal("ELEC", CStr(d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Rows(0)("Marcas")))
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_LaBusquedaPorFolioLlenaMarcaYDescripcionDeLaMercancia()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", False)
            Dim marca As String = Nothing, descripcion As String = Nothing
            ' Article 4: the seed's export goods of voyage 5001 found by their folio and customs agent (the search that
            ' Buscar Folio runs, given the voyage, which the stand-in does not take as 0).
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.documentoSolMultipleMercancias = CType(x, VALMELIX.documentoSolMultipleMercancias)
                            editor.consultaMercancia("5001", "E", "BK-5001-001", "3456")
                            marca = editor.txtCS_Marca.Text
                            descripcion = editor.txtDescripcionDeLaMercancia.Text
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.txtTipoDeArticulo.Value = "4"
                             d.grpCuerpoMercancia.SelectedTab = d.utabMercancia.Tab
                             d.btnEditarCarga.PerformClick()
                         End Sub)
            f.Mensajes()
            Assert.Equal("CAFE", marca)
            Assert.Equal("Café verde en sacos", descripcion)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_LaBusquedaPorConocimientoLlenaMarcaYDescripcionDeLaCarga()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", False)
            ' Import, article 4: the seed's bill of lading BL-5002-001 of voyage 5002 found by Buscar Conocimientos.
            f.Shell.EnUI(Sub()
                             d.txtTipoDeArticulo.Value = "4"
                             d.cmbTipoDeManiobra.Value = "I"
                             d.txtViaje.Text = "5002"
                             d.txtConocimiento.Text = "BL-5002-001"
                             d.btnBuscarConocimientos.PerformClick()
                         End Sub)
            f.Mensajes()
            Dim fila As DataRow = d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Rows(0)
            Assert.Equal("SIN MARCA", CStr(fila("Marcas")))
            Assert.Equal("Acero en rollos", CStr(fila("DescMercancia")))
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_UnaSolicitudFrecuenteLlenaLaNueva()
            Dim primera As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", True)
            f.Shell.EnUI(Sub() primera.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())

            ' The ribbon tool again starts a new request in the open screen (principal.vb Init Nuevo); export,
            ' article 1, it takes client and cargo from the saved one picked in documentoSolMultipleFrecuente
            ' (SolicitudMultipleConsultaFrecuente with the user's patente).
            f.Herramienta("DepositoExportacion")
            Dim d As VALMELIX.documentoSolMultiple = f.Principal.gfrmSolicitudMultiple
            Assert.Same(primera, d)
            Dim filas As Integer = -1
            f.Dialogo = Sub(x)
                            Dim lista As VALMELIX.documentoSolMultipleFrecuente = CType(x, VALMELIX.documentoSolMultipleFrecuente)
                            filas = lista.gridSolicitudesFrencuentes.Rows.Count
                            If filas > 0 Then lista.gridSolicitudesFrencuentes.ActiveRow = lista.gridSolicitudesFrencuentes.Rows(0)
                            lista.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.tlbarBtnNuevo.PerformClick()
                             d.txtTipoDeArticulo.Value = "1"
                             d.cmbTipoDeManiobra.Value = "E"
                             d.btnSolicitudesFrecuentes.PerformClick()
                         End Sub)
            f.Mensajes()
            Assert.Equal(1, filas)
            Assert.Equal("Exportadora del Golfo", d.txtNombreCliente.Text)
            Assert.Equal("EXP300303CC3", d.txtRfcCliente.Text)
            Assert.Equal(1, d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Count)
            Assert.Equal("Café verde en sacos", CStr(d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.Rows(0)("DescMercancia")))
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_CargaDeVehiculosYContenedoresSinContenedoresNoSeGuarda()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", False)
            ' A vehicle line (packaging 16) before a container line (packaging 1), with vehicles but no containers.
            f.Shell.EnUI(Sub()
                             d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AddSOLMULTIPLECARGARow("", "1", "16", "VEHICULO", "AUTOS", "Automóviles", "1", "1500", "N", "N", "", "")
                             d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLECARGA.AddSOLMULTIPLECARGARow("", "2", "1", "CONTENEDOR", "CAFE", "Café en contenedor", "1", "20000", "N", "N", "", "")
                             d.DS_AuxDoctoSolicitudMultiple.SOLMULTIPLEVEHICULO.AddSOLMULTIPLEVEHICULORow("", "1", "1HGCM82633A004352", "HONDA", "ACCORD", "1500")
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m.Contains("Detalle de Contenedores o Vehiculos"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_ElResponsableConElRfcDelClienteNoBorraLaDireccionGuardada()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", True)
            f.Shell.EnUI(Sub()
                             d.txtRFCResponsable.Text = "EXP300303CC3"
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            ' The client catalog that the program keeps beside itself (guardarClienteLocal).
            Dim clientes As New MdlGeneralesEX.DS_ClientesLocales
            clientes.ReadXml(Path.Combine(Application.StartupPath, "clientes.xml"), XmlReadMode.IgnoreSchema)
            Assert.Equal("Veracruz", CStr(clientes.CLIENTES.Rows.Find("EXP300303CC3")("CIUDAD")))
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub SolMultiple_UnArchivoDeVehiculosVacioSeRechazaConSuMensaje()
            Dim d As VALMELIX.documentoSolMultiple = NuevaSolicitud(f, "Exportadora del Golfo", False)
            Dim vacio As String = Path.GetTempFileName()
            Dim enEditor As New List(Of String)
            ' The vehicles editor's file tab, given an empty file to load.
            f.Dialogo = Sub(x)
                            Dim editor As VALMELIX.documentoSolMultipleMercancias = CType(x, VALMELIX.documentoSolMultipleMercancias)
                            editor.grpCuerpo2.SelectedTab = editor.utabFiles.Tab
                            editor.txtArchivo.Text = vacio
                            editor.btnCargarInformacion.PerformClick()
                            enEditor.AddRange(f.Mensajes())
                            editor.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Shell.EnUI(Sub()
                             d.utabVehiculos.Tab.Visible = True
                             d.grpCuerpoMercancia.SelectedTab = d.utabVehiculos.Tab
                             d.btnEditarVehiculo.PerformClick()
                         End Sub)
            f.Mensajes()
            File.Delete(vacio)
            Assert.Contains("Error en la estructura del archivo verifique", enEditor)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
