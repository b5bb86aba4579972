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

        ''' <summary>
        ''' A new entry of one laptop (or of the lines the user types) to the bonded warehouse of company 8, saved (not
        ''' yet signed).
        ''' </summary>
        Private Function Solicitud(Optional ByVal responsable As String = "DIEGO RAMIREZ", Optional ByVal lineas As String()() = Nothing, Optional ByVal antesDeGrabar As Action(Of documentoComputo) = Nothing) As documentoComputo
            f.Entrar("agente")
            Dim forma As documentoComputo = Abrir()
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Campo(Of Infragistics.Win.UltraWinEditors.UltraComboEditor)(forma, "cmbTipoMovimiento").Value = 1D
            Campo(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "cmbRecinto").Value = "8"
            Campo(Of Control)(forma, "txtResponsable").Text = responsable
            If lineas Is Nothing Then
                Equipo(forma).Rows.Add("LAPTOP", "DELL", "LATITUDE 5420", "SN-5420-001", "OFICINA", "F-1001", "NINGUNA")
            Else
                Teclear(Campo(Of Infragistics.Win.UltraWinGrid.UltraGrid)(forma, "gridRelacionEquipo"), lineas)
            End If
            If antesDeGrabar IsNot Nothing Then antesDeGrabar(forma)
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

        ''' <summary>
        ''' Types the lines in the grid's add row as the user does: a click on its first cell, each value typed in its
        ''' cell's editor and Tab to the next one, Enter after the last; the next line right after, from a click on the
        ''' first cell again. The keys go through the control's preprocessing, as the message loop hands them on.
        ''' </summary>
        Private Shared Sub Teclear(ByVal rejilla As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal lineas As String()())
            Dim plantilla As DataGridView = rejilla.Controls.OfType(Of DataGridView)().Single()
            For Each linea As String() In lineas
                Documentos2.Ayuda.Clic(plantilla, plantilla.GetCellDisplayRectangle(plantilla.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).First().Index, 0, False))
                For i As Integer = 0 To linea.Length - 1
                    plantilla.BeginEdit(True)
                    ' A cell that takes no entry opens no editor: what is typed in it goes nowhere.
                    If plantilla.EditingControl Is Nothing Then Continue For
                    plantilla.EditingControl.Text = linea(i)
                    Dim tecla As New Message With {.HWnd = plantilla.EditingControl.Handle, .Msg = &H100, .WParam = New IntPtr(If(i < linea.Length - 1, Keys.Tab, Keys.Enter))}
                    plantilla.EditingControl.PreProcessMessage(tecla)
                    Application.DoEvents()
                Next
            Next
        End Sub

        <Fact>
        Public Sub DosLineasTecleadasSonDosFilasQueSeVenYSeGuardan()
            Dim forma As documentoComputo = Solicitud(lineas:={
                New String() {"LAPTOP", "DELL", "LATITUDE 5420", "SN-5420-001", "OFICINA", "F-1001", "NINGUNA"},
                New String() {"MONITOR", "HP", "E24", "SN-E24-002", "OFICINA", "F-1002", "NINGUNA"}})
            Assert.Equal(New String() {"SN-5420-001", "SN-E24-002"}, Equipo(forma).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("SERIE"))).ToArray())
            ' Each row shows below the add row, which is laid over the headers.
            Dim rejilla As DataGridView = Campo(Of Infragistics.Win.UltraWinGrid.UltraGrid)(forma, "gridRelacionEquipo")
            Dim plantilla As DataGridView = rejilla.Controls.OfType(Of DataGridView)().Single()
            For i As Integer = 0 To 1
                Assert.True(rejilla.GetRowDisplayRectangle(i, True).Top >= plantilla.Bottom, "fila " & i & " bajo la fila de captura")
            Next
            ' The add row's cells stay as wide as the columns they are typed under.
            Assert.Equal(rejilla.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Width), plantilla.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Width))
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Assert.Equal(New String() {"SN-5420-001", "SN-E24-002"}, f.Consultar(forma.gobjEJBDocumento.nid).documentoAduanaMultiple(0).aduanaMultipleComputo.Select(Function(c) c.serie).ToArray())
            forma.Close()
        End Sub

        <Fact>
        Public Sub EnElNuevoLasLineasTecleadasSeCorrigenYSeBorran()
            Dim forma As documentoComputo = Solicitud(lineas:={
                New String() {"LAPTOP", "DELL", "LATITUDE 5420", "SN-5420-001", "OFICINA", "F-1001", "NINGUNA"},
                New String() {"MONITOR", "HP", "E24", "SN-E24-002", "OFICINA", "F-1002", "NINGUNA"}},
                antesDeGrabar:=Sub(nueva)
                                   Dim rejilla As DataGridView = Campo(Of Infragistics.Win.UltraWinGrid.UltraGrid)(nueva, "gridRelacionEquipo")
                                   Corregir(rejilla, 0, "SN-5420-009", True)
                                   Borrar(rejilla, 1)
                               End Sub)
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Assert.Equal(New String() {"SN-5420-009"}, f.Consultar(forma.gobjEJBDocumento.nid).documentoAduanaMultiple(0).aduanaMultipleComputo.Select(Function(c) c.serie).ToArray())
            forma.Close()
        End Sub

        <Fact>
        Public Sub UnaLineaAnadidaAlGuardadoSeGuarda()
            Dim forma As documentoComputo = Solicitud()
            Equipo(forma).Rows.Add("MONITOR", "HP", "E24", "SN-E24-002", "OFICINA", "F-1002", "NINGUNA")
            f.Vistos()
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())
            Assert.Equal(New String() {"SN-5420-001", "SN-E24-002"}, f.Consultar(forma.gobjEJBDocumento.nid).documentoAduanaMultiple(0).aduanaMultipleComputo.Select(Function(c) c.serie).ToArray())
            forma.Close()
        End Sub

        ''' <summary>A new entry signed by the agent, then opened by customs from the tray; nid is the document's.</summary>
        Private Function FirmadaYEnLaBandejaDeLaAduana(ByRef nid As String) As documentoComputo
            Dim forma As documentoComputo = Solicitud()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            nid = forma.gobjEJBDocumento.nid
            forma.Close()

            f.Entrar("aduana")
            Return AbrirDeLaBandeja(nid)
        End Function

        <Fact>
        Public Sub AbiertoParaFirmarNoTomaLineasTecleadas()
            Dim leido As documentoComputo = FirmadaYEnLaBandejaDeLaAduana(Nothing)
            Teclear(Campo(Of Infragistics.Win.UltraWinGrid.UltraGrid)(leido, "gridRelacionEquipo"), {New String() {"MONITOR", "HP", "E24", "SN-E24-002", "OFICINA", "F-1002", "NINGUNA"}})
            Assert.Equal(1, Equipo(leido).Rows.Count)
            leido.Close()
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
            Dim nid As String = Nothing
            Dim revision As documentoComputo = FirmadaYEnLaBandejaDeLaAduana(nid)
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

        ''' <summary>A click on the line's Serie and the text typed in its editor, with Enter after it when asked (Enter moves to the next line's Serie).</summary>
        Private Shared Sub Corregir(ByVal rejilla As DataGridView, ByVal fila As Integer, ByVal serie As String, ByVal conEnter As Boolean)
            Documentos2.Ayuda.Clic(rejilla, rejilla.GetCellDisplayRectangle(rejilla.Columns("Serie").Index, fila, False))
            rejilla.BeginEdit(True)
            Assert.True(rejilla.IsCurrentCellInEditMode, "la línea se corrige")
            rejilla.EditingControl.Text = serie
            If conEnter Then rejilla.EditingControl.PreProcessMessage(New Message With {.HWnd = rejilla.EditingControl.Handle, .Msg = &H100, .WParam = New IntPtr(Keys.Enter)})
        End Sub

        ''' <summary>A click on the line's row selector and Delete, as the window gets the key.</summary>
        Private Shared Sub Borrar(ByVal rejilla As DataGridView, ByVal fila As Integer)
            Documentos2.Ayuda.Clic(rejilla, rejilla.GetCellDisplayRectangle(-1, fila, False))
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(rejilla, New Object() {Message.Create(rejilla.Handle, &H100, New IntPtr(Keys.Delete), IntPtr.Zero)})
        End Sub

        ''' <summary>
        ''' A line deleted leaves the others' Serie as they were, shown and stored: with the next line's Serie current
        ''' (Enter after correcting the first line), and with the last line's Serie being edited, which keeps its text.
        ''' </summary>
        <Fact>
        Public Sub BorrarUnaLineaDejaLasOtrasComoEstaban()
            Dim vistas As New List(Of String())
            Dim forma As documentoComputo = Solicitud(lineas:={
                New String() {"LAPTOP", "DELL", "LATITUDE 5420", "SN-5420-001", "OFICINA", "F-1001", "NINGUNA"},
                New String() {"MONITOR", "HP", "E24", "SN-E24-002", "OFICINA", "F-1002", "NINGUNA"},
                New String() {"IMPRESORA", "EPSON", "L3150", "SN-L3150-003", "OFICINA", "F-1003", "NINGUNA"}},
                antesDeGrabar:=Sub(nueva)
                                   Dim rejilla As Infragistics.Win.UltraWinGrid.UltraGrid = Campo(Of Infragistics.Win.UltraWinGrid.UltraGrid)(nueva, "gridRelacionEquipo")
                                   Corregir(rejilla, 0, "SN-5420-009", True)
                                   Borrar(rejilla, 1)
                                   vistas.Add(rejilla.Rows.Select(Function(r) r.Cells("SERIE").Text).ToArray())
                                   Corregir(rejilla, 1, "SN-L3150-033", False)
                                   Borrar(rejilla, 0)
                                   vistas.Add(rejilla.Rows.Select(Function(r) r.Cells("SERIE").Text).ToArray())
                               End Sub)
            Assert.Equal(New String() {"SN-5420-009", "SN-L3150-003"}, vistas(0))
            Assert.Equal(New String() {"SN-L3150-033"}, vistas(1))
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Assert.Equal(New String() {"SN-L3150-033"}, f.Consultar(forma.gobjEJBDocumento.nid).documentoAduanaMultiple(0).aduanaMultipleComputo.Select(Function(c) c.serie).ToArray())
            forma.Close()
        End Sub

    End Class

End Namespace
