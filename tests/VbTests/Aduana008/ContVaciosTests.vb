Imports System.Windows.Forms
Imports MdlGeneralesEX
Imports AduanaContenedoresVacios

Namespace VbTests.Aduana008

    ''' <summary>
    ''' DocumentoAduanaContVacios (empty containers entering in the third shift) as VALMELIX opens it,
    ''' against the backend stand-in, through its own toolbar. The customs screens' fixture (Aduana003)
    ''' starts the server and answers the windows; the container types the grid picks from are written
    ''' to catalogos\TIPOS_CONTENEDOR.xml as ConsultaCatalogos writes them.
    ''' </summary>
    <Collection("Aduana")>
    Public Class ContVaciosTests
        Implements IDisposable

        Private ReadOnly f As VbTests.Aduana003.AduanaFixture
        Private ReadOnly tipos As String = Path.Combine(Application.StartupPath, "catalogos", "TIPOS_CONTENEDOR.xml")

        Public Sub New(ByVal fixture As VbTests.Aduana003.AduanaFixture)
            f = fixture
            Dim catalogos As New Catalogos
            catalogos.Tables("TIPOS_CONTENEDOR").Rows.Add("1", "20 pies seco", "22G1", "20' GP", "2.2", "20")
            catalogos.Tables("TIPOS_CONTENEDOR").Rows.Add("2", "40 pies seco", "42G1", "40' GP", "3.7", "40")
            catalogos.Tables("TIPOS_CONTENEDOR").WriteXml(tipos, XmlWriteMode.WriteSchema)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            File.Delete(tipos)
        End Sub

        ''' <summary>As the Aduana tab opens it (principal.vb, "ContenedoresVacios").</summary>
        Private Shared Function Abrir() As DocumentoAduanaContVacios
            Dim forma As New DocumentoAduanaContVacios
            forma.Init(100, 27, 1, 0, Nothing, 0)
            forma.Show()
            Return forma
        End Function

        ''' <summary>As the tray opens a stored document (documentoConsultasAvanzadas.4.vb).</summary>
        Private Shared Function AbrirDeLaBandeja(ByVal documento As WSEDIV2ControlEJB.ClsDocumento) As DocumentoAduanaContVacios
            Dim forma As New DocumentoAduanaContVacios
            forma.Init(CInt(documento.nidestado_documento), 27, 1, CInt(documento.nid), Nothing, MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.VerDocumento)
            forma.Show()
            Return forma
        End Function

        Private Shared Function Control(Of T As Control)(ByVal forma As Control, ByVal nombre As String) As T
            Return CType(forma.Controls.Find(nombre, True)(0), T)
        End Function

        Private Shared Function Grid(ByVal forma As Form) As Infragistics.Win.UltraWinGrid.UltraGrid
            Return Control(Of Infragistics.Win.UltraWinGrid.UltraGrid)(forma, "gridVacios")
        End Function

        ''' <summary>The containers' table (RV) the grid shows.</summary>
        Private Shared Function Contenedores(ByVal forma As Form) As DataTable
            Return CType(CType(Grid(forma).DataSource, BindingSource).DataSource, DataSet).Tables("RV")
        End Function

        ''' <summary>
        ''' A new request for two empty containers entering premises 8 in the next two days; its comment is typed,
        ''' each key as the window gets it, so a read-only box takes none.
        ''' </summary>
        Private Shared Sub Llenar(ByVal forma As DocumentoAduanaContVacios)
            forma.BarraSuperior1.tlbarBtnNuevo.PerformClick()
            Control(Of Infragistics.Win.UltraWinGrid.UltraCombo)(forma, "cmbRecintos").Value = "8"
            Control(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "dtpFechaDeInicio").Value = Date.Today
            Control(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(forma, "dtpFechaDeFin").Value = Date.Today.AddDays(2)
            Dim comentario As Control = Control(Of Control)(forma, "txtComentariosSolicitante")
            For Each letra As Char In "INGRESO DE VACIOS EN TERCER TURNO"
                GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(comentario, New Object() {Message.Create(comentario.Handle, &H102, New IntPtr(AscW(letra)), IntPtr.Zero)})
            Next
            Contenedores(forma).Rows.Add("1", "MSKU1234565")
            Contenedores(forma).Rows.Add("2", "TGHU7654321")
            ' The grid shows the rows typed into its table.
            Grid(forma).DataBind()
        End Sub

        ''' <summary>The agent's request, stored and signed by the agent: it waits for customs.</summary>
        Private Function Aprobado() As String
            f.Entrar("agente")
            Dim forma As DocumentoAduanaContVacios = Abrir()
            Llenar(forma)
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Dim nid As String = forma.gobjEJBDocumento.nid
            forma.Close()
            f.Vistos()
            Return nid
        End Function

        <Fact>
        Public Sub SeCreaGuardaApruebaYSeLeeDeVuelta()
            f.Entrar("agente")
            Dim forma As DocumentoAduanaContVacios = Abrir()
            Assert.Equal("Aduana Contenedores Vacios", forma.Text)
            Llenar(forma)
            f.Vistos()

            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim nid As String = forma.gobjEJBDocumento.nid
            Dim detalle As WSEDIV2ControlEJB.ClsAduanaMultiple = f.Consultar(nid).documentoAduanaMultiple(0)
            Assert.Equal("8", detalle.nidempresadestino)
            Assert.Equal(New String() {"MSKU1234565", "TGHU7654321"}, detalle.aduanaMultipleVacios.Select(Function(v) v.numerocontenedor).ToArray())

            Control(Of Control)(forma, "txtComentariosSolicitante").Text = "INGRESO DE VACIOS EN TERCER TURNO, PUERTA 2"
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento actualizado, No olvide Firmar", f.Vistos())

            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Assert.Equal("Aprobado", Control(Of Control)(forma, "txtEstado").Text)
            forma.Close()

            Dim guardado As WSEDIV2ControlEJB.ClsDocumento = f.Consultar(nid)
            Assert.Equal("2", guardado.nidestado_documento)
            Assert.Equal(2, guardado.documentoAduanaMultiple(0).aduanaMultipleVacios.Length)
            Dim leido As DocumentoAduanaContVacios = AbrirDeLaBandeja(guardado)
            Assert.Equal("INGRESO DE VACIOS EN TERCER TURNO, PUERTA 2", Control(Of Control)(leido, "txtComentariosSolicitante").Text)
            Assert.Equal("Recinto Fiscal Norte", Control(Of Control)(leido, "cmbRecintos").Text)
            Assert.Equal(Date.Today.AddDays(2), CDate(Control(Of Infragistics.Win.UltraWinEditors.UltraDateTimeEditor)(leido, "dtpFechaDeFin").Value))
            Assert.Equal(New String() {"MSKU1234565", "TGHU7654321"}, Contenedores(leido).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Num"))).ToArray())
            leido.Close()
        End Sub

        <Fact>
        Public Sub ElNuevoTrasFirmarOtroCorrigeSusLineas()
            f.Entrar("agente")
            Dim forma As DocumentoAduanaContVacios = Abrir()
            Llenar(forma)
            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            forma.BarraSuperior1.tlbarBtnAprobar.PerformClick()
            Llenar(forma)
            Dim rejilla As DataGridView = Grid(forma)
            Documentos2.Ayuda.Clic(rejilla, rejilla.GetCellDisplayRectangle(rejilla.Columns("Num").Index, 0, False))
            rejilla.BeginEdit(True)
            Assert.True(rejilla.IsCurrentCellInEditMode, "la línea se corrige")
            rejilla.EditingControl.Text = "MSKU7777777"
            rejilla.EditingControl.PreProcessMessage(New Message With {.HWnd = rejilla.EditingControl.Handle, .Msg = &H100, .WParam = New IntPtr(Keys.Enter)})
            f.Vistos()

            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()
            Assert.Contains("Documento creado con éxito, No olvide Firmar", f.Vistos())
            Dim guardado As WSEDIV2ControlEJB.ClsAduanaMultiple = f.Consultar(forma.gobjEJBDocumento.nid).documentoAduanaMultiple(0)
            Assert.Equal("INGRESO DE VACIOS EN TERCER TURNO", guardado.comentarios)
            Assert.Contains("MSKU7777777", guardado.aduanaMultipleVacios.Select(Function(v) v.numerocontenedor))
            forma.Close()
        End Sub

        <Fact>
        Public Sub SinDetalleDelSolicitanteNoSeGuarda()
            f.Entrar("agente")
            Dim forma As DocumentoAduanaContVacios = Abrir()
            Llenar(forma)
            Control(Of Control)(forma, "txtComentariosSolicitante").Text = ""
            f.Vistos()

            forma.BarraSuperior1.tlbarBtnGrabar.PerformClick()

            Assert.Contains("Debe llenar todos los campos ", f.Vistos())
            Assert.Equal("Debe colocar un detalle", forma.errorProviderForm.GetError(Control(Of Control)(forma, "txtComentariosSolicitante")))
            Assert.True(String.IsNullOrEmpty(forma.gobjEJBDocumento.nid))
            forma.Close()
        End Sub

        <Fact>
        Public Sub LaAduanaLoRechazaYVuelveAlSolicitante()
            Dim nid As String = Aprobado()
            f.Entrar("aduana")
            Dim forma As DocumentoAduanaContVacios = AbrirDeLaBandeja(f.Consultar(nid))

            forma.BarraSuperior1.tlbarBtnRechazar.PerformClick()

            Assert.Contains("Proceso Exitoso!, documento Rechazado", f.Vistos())
            Assert.Equal("Rechazado", Control(Of Control)(forma, "txtEstado").Text)
            forma.Close()
            Assert.Equal("1", f.Consultar(nid).nidestado_documento)
        End Sub

        <Fact>
        Public Sub ImprimeCrVaciosConSusContenedores()
            Dim nid As String = Aprobado()
            f.Entrar("aduana")
            Dim forma As DocumentoAduanaContVacios = AbrirDeLaBandeja(f.Consultar(nid))
            Dim errores As New List(Of Exception)
            Dim manejador As New Threading.ThreadExceptionEventHandler(Sub(s, e) errores.Add(e.Exception))
            AddHandler Application.ThreadException, manejador
            Dim mostrado As Object
            Try
                forma.BarraSuperior1.tlbarBtnImpresion.PerformClick()
                Application.DoEvents()
                Dim impresion As FormaDeImpresion = Application.OpenForms.OfType(Of FormaDeImpresion)().Last()
                mostrado = impresion.CrystalReportViewer1.ReportSource
                impresion.Close()
            Finally
                RemoveHandler Application.ThreadException, manejador
                forma.Close()
            End Try

            Assert.Empty(errores)
            Dim reporte As CrVacios = Assert.IsType(Of CrVacios)(mostrado)
            Dim texto As String = New StreamReader(reporte.ExportToStream(CrystalDecisions.Shared.ExportFormatType.Text)).ReadToEnd()
            Assert.Contains("TipoMovimiento: Entrada", texto)
            Assert.Contains("RecintoFiscalizado: Recinto Fiscal Norte", texto)
            Assert.Contains("MSKU1234565", texto)
            Assert.Contains("TGHU7654321", texto)
        End Sub

    End Class

End Namespace
