Imports System.Windows.Forms

Namespace VbTests.Documentos

    ''' <summary>
    ''' The document tray (documentoConsultasAvanzadas) as the ribbon opens it: its sections, the search
    ''' through ObtieneDocumentos, and a double click opening the document in the screen of its type.
    ''' </summary>
    <Collection("Documentos")>
    Public Class ConsultasTests

        Implements IDisposable

        Private ReadOnly f As New DocumentosFixture()

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        Private Function Bandeja(ByVal seccion As String) As VALMELIX.documentoConsultasAvanzadas
            Dim b As VALMELIX.documentoConsultasAvanzadas = Nothing
            f.Shell.EnUI(Sub()
                             b = New VALMELIX.documentoConsultasAvanzadas
                             b.MdiParent = f.Principal
                             b.Init(seccion)
                             b.Show()
                         End Sub)
            Return b
        End Function

        ' Searches the documents of one type sent today by code, double-clicks the row found and returns the screen it opened.
        Private Function AbrirDesdeLaBandeja(ByVal codigo As String, ByVal tipo As Integer) As Form
            Dim b As VALMELIX.documentoConsultasAvanzadas = Bandeja("consultas")
            Dim abierta As Form = Nothing
            f.Shell.EnUI(Sub()
                             b.rbtnOpcionSal.Checked = True
                             b.dtpFechaDeInicio.Value = Date.Today
                             b.dtpFechaDeTermino.Value = Date.Today
                             b.cmbTipoDeDocumento.Value = tipo
                             b.txtCodigo.Text = codigo
                             b.tlbarBtnBuscar.PerformClick()
                         End Sub)
            Assert.Equal(1, b.gridConsulta.Rows.Count)
            Assert.Equal(codigo, CStr(b.gridConsulta.Rows(0).Cells("Codigo").Value))
            f.Shell.EnUI(Sub()
                             Dim antes As Form() = f.Principal.MdiChildren
                             b.gridConsulta.ActiveRow = b.gridConsulta.Rows(0)
                             b.GetType().GetMethod("gridConsulta_DoubleClickRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, New Object() {b.gridConsulta, Nothing})
                             abierta = f.Principal.MdiChildren.Except(antes).FirstOrDefault()
                             b.Close()
                         End Sub)
            Return abierta
        End Function

        <Fact>
        Public Sub Bandeja_EncuentraLaPlaneacionYLaAbreEnSuPantalla()
            f.Entrar("maniobra")
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionTests.PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Dim codigo As String = d.txtCodigo.Text
            f.Shell.EnUI(Sub() d.Close())

            Dim abierta As Form = AbrirDesdeLaBandeja(codigo, 7)
            Assert.IsType(Of VALMELIX.documentoPlaneacion)(abierta)
            Assert.Equal(codigo, CType(abierta, VALMELIX.documentoPlaneacion).txtCodigo.Text)
            f.Shell.EnUI(Sub() abierta.Close())
        End Sub

        <Fact>
        Public Sub Bandeja_AbreLaSolicitudMultipleEnSuPantalla()
            f.Entrar("agente")
            Dim d As VALMELIX.documentoSolMultiple = SolMultipleTests.NuevaSolicitud(f, "Exportadora del Golfo", True)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Dim codigo As String = d.txtCodigo.Text
            f.Shell.EnUI(Sub() d.Close())

            Dim abierta As Form = AbrirDesdeLaBandeja(codigo, 10)
            Assert.IsType(Of VALMELIX.documentoSolMultiple)(abierta)
            Assert.Equal("Exportadora del Golfo", CType(abierta, VALMELIX.documentoSolMultiple).txtNombreCliente.Text)
            f.Shell.EnUI(Sub() abierta.Close())
        End Sub

        <Fact>
        Public Sub Bandeja_CadaSeccionPreseleccionaSuTipoDeDocumento()
            f.Entrar("agente")
            For Each par In {({"consultas", ""}), ({"pagos", "8"}), ({"soliciutdesmultiples", "10"})}
                Dim b As VALMELIX.documentoConsultasAvanzadas = Bandeja(par(0))
                Assert.Equal(par(1), CStr(b.cmbTipoDeDocumento.Value) & "")
                f.Shell.EnUI(Sub() b.Close())
            Next
        End Sub

        <Fact>
        Public Sub Bandeja_LaCintaAbreLasSolicitudesMultiplesYLasEncuentra()
            f.Entrar("agente")
            Dim d As VALMELIX.documentoSolMultiple = SolMultipleTests.NuevaSolicitud(f, "Exportadora del Golfo", True)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Dim codigo As String = d.txtCodigo.Text
            ' The ribbon's tool of the multiple requests opens the tray on its section (Init "soliciutdesmultiples").
            Dim b As VALMELIX.documentoConsultasAvanzadas = TryCast(f.Herramienta("ConsultaSoliciutdesMultiples"), VALMELIX.documentoConsultasAvanzadas)
            Assert.NotNull(b)
            Assert.Equal("10", CStr(b.cmbTipoDeDocumento.Value))
            f.Shell.EnUI(Sub()
                             b.rbtnOpcionSal.Checked = True
                             b.dtpFechaDeInicio.Value = Date.Today
                             b.dtpFechaDeTermino.Value = Date.Today
                             b.tlbarBtnBuscar.PerformClick()
                         End Sub)
            Assert.Contains(b.gridConsulta.Rows.Cast(Of Infragistics.Win.UltraWinGrid.UltraGridRow)(), Function(r) CStr(r.Cells("Codigo").Value) = codigo)
            Assert.Equal("Documentos: " & b.gridConsulta.Rows.Count, b.lblContador.Text)
            f.Shell.EnUI(Sub()
                             b.Close()
                             d.Close()
                         End Sub)
        End Sub

    End Class

End Namespace
