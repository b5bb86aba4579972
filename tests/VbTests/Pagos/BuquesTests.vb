Imports System.Windows.Forms
Imports System.Xml.Linq

Namespace VbTests.Pagos

    ''' <summary>
    ''' The vessel screens against the backend stand-in, opened from the ribbon as a stevedore: a vessel operation
    ''' report captured (rows through BuquesOperacionDetalle), sent with AddDataBuques and read back through the
    ''' statistics query; the schedule listing the backend's scheduled vessels.
    ''' </summary>
    <Collection("Pagos")>
    Public Class BuquesTests

        Private ReadOnly f As PagosFixture

        Public Sub New(ByVal fixture As PagosFixture)
            f = fixture
            ' The seed's stevedore user (a company with a sip_maniobrista) that holds capture (22) and query (23).
            Dim s As XElement = PagosTests.Semilla()
            Dim u As XElement = s.Element("usuarios").Elements().First(Function(x) CStr(x.@permisos).Split(" "c).Contains("22") AndAlso
                CStr(s.Element("empresas").Elements().First(Function(e) e.@nid = x.@empresa).@sip_maniobrista) <> "")
            f.Entrar(u.@usuario, u.@password)
        End Sub

        <Fact>
        Public Sub Operacion_SeEnviaYSeLeeEnLaConsultaDeEstadisticas()
            f.Herramienta("EstadisticaBuquesCaptura")
            Dim b As VALMELIX.BuquesOperacionBuques = f.Principal.gfrmEstadisticaBuquesCaptura
            f.Shell.EnUI(Sub()
                             b.tlbarBtnNuevo.PerformClick()
                             b.Activate()
                             b.txtViaje.Focus()
                             b.txtViaje.Value = 5002
                             b.CmbTrafico.Focus()
                             b.CmbTrafico.Value = "I"
                             b.dtpFecIniOp.Value = Date.Today.AddHours(8)
                             b.dtpFecFinOp.Value = Date.Today.AddHours(20)
                         End Sub)
            ' The voyage's line and its berth (EstadisticaBuqMuelles) come in when the voyage box is left.
            Assert.Equal("22", b.txtIdNaviera.Text)
            Assert.Equal("2", b.txtIdMuelle.Text)

            ' One loose-cargo row through the detail dialog the add button opens.
            f.Dialogo = Sub(d As Form)
                            Dim det As VALMELIX.BuquesOperacionDetalle = CType(d, VALMELIX.BuquesOperacionDetalle)
                            det.txtIdEquipo.Text = "1" : det.txtEquipo.Text = "Grúa de muelle"
                            det.txtCantidadEq.Value = 2
                            det.cmbVia.Value = "B"
                            det.txtCantidad.Value = 40
                            det.txtPeso.Value = 980.5
                            det.txtIdProducto.Text = "1" : det.txtProducto.Text = "Acero"
                            det.txtIdEmbalaje.Text = "7" : det.txtEmbalaje.Text = "Rollo"
                            det.tlbarBtnGrabar.PerformClick()
                            det.tlbarBtnCerrar.PerformClick()
                        End Sub
            f.Mensajes()
            f.Shell.EnUI(Sub() b.btnAgregarCgaGral.PerformClick())
            Assert.Equal(1, b.DS_OperacionBuques.DETGRAL.Rows.Count)
            f.Shell.EnUI(Sub() b.tlbarBtnGrabar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Documento Enviado con éxito"))

            f.Herramienta("EstadisticaBuquesConsulta")
            Dim c As VALMELIX.BuquesOperacionConsulta = f.Principal.gfrmEstadisticaBuquesConsulta
            f.Shell.EnUI(Sub() c.tlbarBtnBuscar.PerformClick())
            Dim fila As Integer = -1
            f.Shell.EnUI(Sub()
                             For i As Integer = 0 To c.GridConsulta.Rows.Count - 1
                                 If c.GridConsulta.Rows(i).Cells("VID").Value.ToString = "5002" Then fila = i
                             Next
                         End Sub)
            Assert.True(fila >= 0, "el reporte no aparece en la consulta")

            ' Opened from the list as a double-click does: the report comes back with its row.
            f.Shell.EnUI(Sub()
                             c.GridConsulta.ActiveRow = c.GridConsulta.Rows(fila)
                             GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                 .Invoke(c.GridConsulta, New Object() {New DataGridViewCellEventArgs(0, fila)})
                         End Sub)
            Dim leido As VALMELIX.BuquesOperacionBuques = CType(PagosFixture.Campo(c, "gfrmOperacionBuques"), VALMELIX.BuquesOperacionBuques)
            Assert.Equal("5002", leido.txtViaje.Text)
            Assert.Equal(1, leido.DS_OperacionBuques.DETGRAL.Rows.Count)
            Dim r As DataRow = leido.DS_OperacionBuques.DETGRAL.Rows(0)
            Assert.Equal(980.5, CDbl(r("TONELADAS")))
            Assert.Equal("Acero", r("NOMPRODUCTO").ToString)
        End Sub

        <Fact>
        Public Sub Operacion_BorrarQuitaElRenglonActivoDeLaRejillaOrdenada()
            f.Herramienta("EstadisticaBuquesCaptura")
            Dim b As VALMELIX.BuquesOperacionBuques = f.Principal.gfrmEstadisticaBuquesCaptura
            f.Mensajes()
            f.Shell.EnUI(Sub()
                             b.tlbarBtnNuevo.PerformClick()
                             b.UltraTabControl1.SelectedTab = b.UltraTabControl1.Tabs(3)
                             b.DS_OperacionBuques.TIEMPO.AddTIEMPORow(0, 2, 1, 1, "Clima", "Lluvia", 0)
                             b.DS_OperacionBuques.TIEMPO.AddTIEMPORow(0, 1, 2, 1, "Equipo", "Avería", 0)
                             b.DS_OperacionBuques.TIEMPO.AcceptChanges()
                         End Sub)
            ' With rows but none active the delete asks for one.
            f.Shell.EnUI(Sub()
                             b.GridInterrupciones.ActiveRow = Nothing
                             b.BtnBorrarInt.PerformClick()
                         End Sub)
            Assert.Contains("Seleccione el renglón a borrar", f.Mensajes())
            Assert.Equal(2, b.DS_OperacionBuques.TIEMPO.Rows.Count)
            ' Sorted by name, as a click on the header does, the grid's first row is the table's second.
            f.Shell.EnUI(Sub()
                             Dim g As DataGridView = b.GridInterrupciones
                             g.Sort(g.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "NOMSUCESO"), System.ComponentModel.ListSortDirection.Ascending)
                             b.GridInterrupciones.ActiveRow = b.GridInterrupciones.Rows(0)
                             Assert.Equal("Avería", b.GridInterrupciones.ActiveRow.Cells("NOMSUCESO").Value.ToString)
                             b.BtnBorrarInt.PerformClick()
                         End Sub)
            Assert.Equal("Lluvia", b.DS_OperacionBuques.TIEMPO.Rows.Cast(Of DataRow)().Single()("NOMSUCESO").ToString)
            f.Shell.EnUI(Sub() b.Close())
        End Sub

        <Fact>
        Public Sub Programacion_ListaLosBuquesProgramadosDelServidor()
            f.Herramienta("ConsultasProgrmacionBuques")
            Dim p As VALMELIX.BuquesProgramacion = f.Principal.gfrmBuquesProgramacion
            Dim esperados = PagosTests.Semilla().Element("escalas").Elements().Where(Function(e) e.@estado = "P").Select(Function(e) e.@vid).OrderBy(Function(v) v).ToList()
            Dim listados As New List(Of String)
            f.Shell.EnUI(Sub()
                             For i As Integer = 0 To p.gridProgramados.Rows.Count - 1
                                 listados.Add(p.gridProgramados.Rows(i).Cells("ID").Value.ToString)
                             Next
                         End Sub)
            Assert.NotEmpty(esperados)
            Assert.Equal(esperados, listados.OrderBy(Function(v) v).ToList())
        End Sub

    End Class

End Namespace
