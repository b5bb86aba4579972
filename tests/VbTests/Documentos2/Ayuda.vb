Namespace VbTests.Documentos2

    ''' <summary>What the document tests of this folder share besides docs A's fixture.</summary>
    Friend Module Ayuda

        ''' <summary>
        ''' The folder the installed program ships beside itself (ORIGINAL, where the screens write the XML they
        ''' sign); under the test runner the program's folder is the runner's.
        ''' </summary>
        Public Sub CarpetasDelPrograma()
            Directory.CreateDirectory(Path.Combine(System.Windows.Forms.Application.StartupPath, "ORIGINAL"))
        End Sub

        ''' <summary>
        ''' The document as the server holds it now, read as the screens read it (clDocumento.consultar filters
        ''' by code, so the code is given).
        ''' </summary>
        Public Function Consultar(ByVal f As Documentos.DocumentosFixture, ByVal doc As VALMELIX.clDocumento) As VALMELIX.clDocumento
            Dim d As New VALMELIX.clDocumento With {.nid = doc.nid, .codigo = doc.codigo}
            f.Shell.EnUI(Sub() d.consultar())
            Return d
        End Function

        ''' <summary>
        ''' Opens the document as the user does from the tray (the ribbon's ConsultaDocumentos): sent documents of
        ''' its type created today searched by code, the row double-clicked. Returns the screen the tray opened.
        ''' </summary>
        Public Function AbrirDesdeLaBandeja(ByVal f As Documentos.DocumentosFixture, ByVal codigo As String, ByVal tipo As Integer) As System.Windows.Forms.Form
            Dim abierta As System.Windows.Forms.Form = Nothing
            f.Shell.EnUI(Sub()
                             Dim b As New VALMELIX.documentoConsultasAvanzadas
                             b.MdiParent = f.Principal
                             b.Init("consultas")
                             b.Show()
                             b.rbtnOpcionSal.Checked = True
                             b.dtpFechaDeInicio.Value = Date.Today
                             b.dtpFechaDeTermino.Value = Date.Today
                             b.cmbTipoDeDocumento.Value = tipo
                             b.txtCodigo.Text = codigo
                             b.tlbarBtnBuscar.PerformClick()
                             Dim antes As System.Windows.Forms.Form() = f.Principal.MdiChildren
                             b.gridConsulta.ActiveRow = b.gridConsulta.Rows(0)
                             b.GetType().GetMethod("gridConsulta_DoubleClickRow", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(b, New Object() {b.gridConsulta, Nothing})
                             abierta = f.Principal.MdiChildren.Except(antes).FirstOrDefault()
                             b.Close()
                         End Sub)
            Return abierta
        End Function

        ''' <summary>A click of the mouse's left button in the middle of the control's area given, as the window gets it.</summary>
        Public Sub Clic(ByVal c As System.Windows.Forms.Control, ByVal area As System.Drawing.Rectangle)
            Dim punto As New IntPtr(((area.Y + area.Height \ 2) << 16) Or (area.X + area.Width \ 2))
            Dim wndProc As Reflection.MethodInfo = GetType(System.Windows.Forms.Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            wndProc.Invoke(c, New Object() {System.Windows.Forms.Message.Create(c.Handle, &H201, New IntPtr(1), punto)})
            wndProc.Invoke(c, New Object() {System.Windows.Forms.Message.Create(c.Handle, &H202, IntPtr.Zero, punto)})
        End Sub

    End Module

End Namespace
