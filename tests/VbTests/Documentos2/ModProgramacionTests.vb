Imports System.Windows.Forms

Namespace VbTests.Documentos2

    ''' <summary>
    ''' The schedule change (documentoModProgramacion, type 5) through its own toolbar against the backend
    ''' stand-in, as the shipping line of voyage 5001 (seed user "naviera", permission 13): new, save, approve,
    ''' print (the report carries the SHA-256 of the signed file), load back; and the rules its actions rest on.
    ''' </summary>
    <Collection("Documentos")>
    Public Class ModProgramacionTests

        Implements IDisposable

        Private ReadOnly f As New Documentos.DocumentosFixture()

        Public Sub New()
            f.Preparar(Sub()
                           CarpetasDelPrograma()
                           f.Entrar("naviera")
                       End Sub)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        ' Opens the screen as the ribbon tool does, presses Nuevo and fills a change of voyage 5001 (ship 101), with its
        ' operation unless the user is to move it.
        Private Function NuevaModificacion(Optional ByVal conOperacion As Boolean = True) As VALMELIX.documentoModProgramacion
            Dim d As VALMELIX.documentoModProgramacion = Nothing
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoModProgramacion
                             d.MdiParent = f.Principal
                             d.Init(MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento.Nuevo, Nothing, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                             d.tlbarBtnNuevo.PerformClick()
                             d.cmbTipoDeOperacion.Value = "1"
                             d.txtIdBuque.Text = "101"
                             d.txtBuque.Text = "BUQUE 101"
                             d.txtViaje.Text = "5001"
                             d.txtCalado.Value = 11
                             d.dtpFechaEstimadaArribo.Value = Date.Today.AddDays(3)
                             d.dtpFechaEstimadaPartida.Value = Date.Today.AddDays(5)
                             d.txtIdMuelle.Text = "1" : d.txtMuelle.Text = "MUELLE 1"
                             d.txtIdRemolcador.Text = "6" : d.txtRemolcadores.Text = "Remolcadores Unidos del Golfo"
                             d.txtIdPiloto.Text = "5" : d.txtPilotos.Text = "Pilotos de Puerto Valmelix"
                             ' The operation, as btnOperDerecha moves it from the catalog.
                             If conOperacion Then d.DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.AddBUQUEOPERACION_SELECTRow("1", "ATRAQUE", "0", "0")
                         End Sub)
            f.Mensajes()
            Return d
        End Function

        <Fact>
        Public Sub Modificacion_SeGuardaSeApruebaSeImprimeYSeVuelveACargar()
            Dim d As VALMELIX.documentoModProgramacion = NuevaModificacion()
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Mensajes())
            Dim doc As VALMELIX.clDocumento = CType(Documentos.DocumentosFixture.Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.True(IsNumeric(doc.nid))
            Assert.Equal("2", Consultar(f, doc).estadodoc)

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            Dim mensajes As String = String.Join(" / ", f.Mensajes())
            ' Signed by the line, it goes on to the port authority.
            Assert.True("1" = Consultar(f, doc).nidempresa_proceso, mensajes)

            ' The print carries the fingerprint of the signed file of this computer.
            Dim reporte As VALMELIX.DialogImpresion = Nothing
            f.Shell.EnUI(Sub()
                             d.tlbarBtnImpresion.PerformClick()
                             reporte = Application.OpenForms.OfType(Of VALMELIX.DialogImpresion)().Last()
                         End Sub)
            Dim texto As String = New StreamReader(CType(reporte.CrystalReportViewer1.ReportSource, VALMELIX.CrModProgramacion).ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd()
            Dim firmado As String = Directory.GetFiles(Path.Combine(Application.StartupPath, "FIRMADO"), "f" & doc.codigo & ".*").Single()
            Assert.Contains(MdlGeneralesEX.mdlGenerales.getFileSHA256(firmado), texto)

            Dim cargado As VALMELIX.clDocumento = Consultar(f, doc)
            Dim otra As VALMELIX.documentoModProgramacion = Nothing
            f.Shell.EnUI(Sub()
                             otra = New VALMELIX.documentoModProgramacion
                             otra.MdiParent = f.Principal
                             otra.Init(CType(CInt(cargado.nidestado_proceso), MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento), cargado, Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             otra.Show()
                         End Sub)
            Assert.Equal(doc.codigo, otra.txtCodigo.Text)
            Assert.Equal("5001", otra.txtViaje.Text)
            Assert.Equal(1, otra.DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.Count)
            f.Shell.EnUI(Sub()
                             reporte.Close()
                             otra.Close()
                             d.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub Modificacion_SinOperacionesNoSeGuarda()
            Dim d As VALMELIX.documentoModProgramacion = NuevaModificacion()
            f.Shell.EnUI(Sub()
                             d.DS_AuxDoctoModProg.BUQUEOPERACION_SELECT.Clear()
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m.Contains("Asigne Operaciones al Buque"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        ' A click on the operation shown in that row of the grid.
        Private Shared Sub Clic(ByVal rejilla As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal fila As Integer)
            Dim v As DataGridView = rejilla
            Ayuda.Clic(rejilla, v.GetCellDisplayRectangle(v.Columns("DESCRIPCION").Index, fila, False))
        End Sub

        <Fact>
        Public Sub Operacion_SeMueveLaQueSeEligeYOtroClicNoCierraElPrograma()
            Dim d As VALMELIX.documentoModProgramacion = NuevaModificacion(conOperacion:=False)
            Dim descarga As Integer = d.gridTipoOperacion.Rows.Single(Function(r) CStr(r.Cells("DESCRIPCION").Value) = "Descarga").Index
            f.Shell.EnUI(Sub() Clic(d.gridTipoOperacion, descarga))
            f.Shell.EnUI(Sub() Ayuda.Clic(d.btnOperDerecha, d.btnOperDerecha.ClientRectangle))
            ' The operations grid clicked again (VALMELIX ended there with a NullReferenceException).
            f.Shell.EnUI(Sub() Clic(d.gridTipoOperacion, 0))

            Dim movida As Infragistics.Win.UltraWinGrid.UltraGridRow = d.gridTipoOperacionSeleccionada.Rows.Single()
            Assert.Equal("2", CStr(movida.Cells("NID").Value))
            Assert.Equal("Descarga", CStr(movida.Cells("DESCRIPCION").Value))
            ' The catalog's list is as it was: no blank row.
            Assert.Equal(New String() {"Reparación a flote", "Descarga", "Carga", "Avituallamiento"}, d.gridTipoOperacion.Rows.Select(Function(r) CStr(r.Cells("DESCRIPCION").Value)).ToArray())
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
