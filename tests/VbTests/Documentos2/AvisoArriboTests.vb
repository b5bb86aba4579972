Imports System.Windows.Forms

Namespace VbTests.Documentos2

    ''' <summary>
    ''' The arrival notice (documentoAvisoArribo, type 3) through its own toolbar against the backend stand-in:
    ''' new, save (creates the document with its code), approve (signs and passes it on), load it back; and the
    ''' rules its actions rest on.
    ''' </summary>
    <Collection("Documentos2")>
    Public Class AvisoArriboTests

        Private ReadOnly f As DocumentosFixture

        Public Sub New(ByVal fixture As DocumentosFixture)
            f = fixture
            f.Entrar(f.UsuarioConPermiso("4"))
            f.Mensajes()
        End Sub

        Friend Shared Function Campo(ByVal objeto As Object, ByVal nombre As String) As Object
            Return objeto.GetType().GetField(nombre, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(objeto)
        End Function

        ' Opens a new notice as the ribbon does, presses Nuevo and fills what a notice needs.
        Private Function NuevoAviso(ByVal buque As String) As VALMELIX.documentoAvisoArribo
            Dim d As VALMELIX.documentoAvisoArribo = Nothing
            f.Shell.EnUI(Sub()
                             d = New VALMELIX.documentoAvisoArribo
                             d.MdiParent = f.Principal
                             d.Init(VALMELIX.mdlGenerales.enumEstadoDeDocumento.Nuevo, Nothing, Nothing, VALMELIX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             d.Show()
                             d.tlbarBtnNuevo.PerformClick()
                             d.txtNombre_Buque.Text = buque
                             d.txtIdBuque.Text = "1"
                             d.txtBandera.Text = "MEXICO"
                             d.dtpFechaEstimadaArribo.Value = Date.Today.AddDays(2)
                             d.dtpFechaEstimadaPartida.Value = Date.Today.AddDays(4)
                         End Sub)
            Return d
        End Function

        <Fact>
        Public Sub Aviso_SeGuardaSeApruebaYSeVuelveACargar()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("BUQUE PRUEBA UNO")
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Documento creado con éxito"))
            Dim doc As VALMELIX.clDocumento = CType(Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            Assert.NotEqual("", doc.nid)
            Assert.Equal(doc.codigo, d.txtCodigo.Text)

            f.Shell.EnUI(Sub() d.tlbarBtnAprobar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Proceso Exitoso!, documento Firmado"))
            Assert.True(File.Exists(Path.Combine(Application.StartupPath, "ORIGINAL", doc.codigo & ".xml")))

            ' Loaded back as the tray opens it: a clDocumento with the nid, read by Init.
            Dim otra As VALMELIX.documentoAvisoArribo = Nothing
            f.Shell.EnUI(Sub()
                             Dim cargado As New VALMELIX.clDocumento With {.nid = doc.nid}
                             cargado.consultar()
                             otra = New VALMELIX.documentoAvisoArribo
                             otra.MdiParent = f.Principal
                             otra.Init(CType(CInt(cargado.nidestado_proceso), VALMELIX.mdlGenerales.enumEstadoDeDocumento), cargado, Nothing, VALMELIX.mdlGenerales.enumAccionesDeDocumento.SinAccion)
                             otra.Show()
                         End Sub)
            Assert.Equal("BUQUE PRUEBA UNO", otra.txtNombre_Buque.Text)
            Assert.Equal(doc.codigo, otra.txtCodigo.Text)
            f.Shell.EnUI(Sub()
                             otra.Close()
                             d.Close()
                         End Sub)
        End Sub

        <Fact>
        Public Sub Aviso_SinBuqueNoSeGuarda()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("")
            f.Shell.EnUI(Sub()
                             d.txtIdBuque.Text = ""
                             d.tlbarBtnGrabar.PerformClick()
                         End Sub)
            Assert.Contains(f.Mensajes(), Function(m) m.StartsWith("Debe llenar todos los campos"))
            Assert.Equal("En Elaboración", d.txtCodigo.Text)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

        <Fact>
        Public Sub Aviso_RechazoPideMotivoYConMotivoQuedaRechazado()
            Dim d As VALMELIX.documentoAvisoArribo = NuevoAviso("BUQUE PRUEBA DOS")
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            f.Mensajes()

            f.MotivoDeRechazo = ""
            f.Shell.EnUI(Sub() d.tlbarBtnRechazar.PerformClick())
            Assert.Contains(f.Mensajes(), Function(m) m = "El documento debe contener un motivo de rechazo")
            Assert.NotEqual("Rechazado", d.txtEstado.Text)

            f.MotivoDeRechazo = "Datos del buque incompletos"
            f.Shell.EnUI(Sub() d.tlbarBtnRechazar.PerformClick())
            f.MotivoDeRechazo = ""
            Assert.Equal("Rechazado", d.txtEstado.Text)
            Dim doc As VALMELIX.clDocumento = CType(Campo(d, "gobjDocumento"), VALMELIX.clDocumento)
            doc.consultar()
            Assert.Equal("1", doc.estadodoc)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
