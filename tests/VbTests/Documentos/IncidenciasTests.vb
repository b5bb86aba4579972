Imports System.Windows.Forms

Namespace VbTests.Documentos

    ''' <summary>A document's incidents, from its screen's toolbar, in the program's incidents window.</summary>
    <Collection("Documentos")>
    Public Class IncidenciasTests

        Implements IDisposable

        Private ReadOnly f As New DocumentosFixture()

        Public Sub New()
            f.Preparar(Sub() f.Entrar("maniobra"))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        <Fact>
        Public Sub Incidencias_SeMuestranEnLaVentanaDeIncidenciasDelDocumento()
            Dim d As VALMELIX.documentoPlaneacion = PlaneacionTests.PlaneacionCompleta(f)
            f.Shell.EnUI(Sub() d.tlbarBtnGrabar.PerformClick())
            Dim codigo As String = "", filas As Integer = -1
            f.Dialogo = Sub(x)
                            Dim ventana As VALMELIX.documentoIncidencias = CType(x, VALMELIX.documentoIncidencias)
                            codigo = ventana.txtCodigo.Text
                            filas = ventana.gridIncidencias.Rows.Count
                            ventana.Close()
                        End Sub
            f.Shell.EnUI(Sub() d.tlbarBtnIncidencias.PerformClick())
            Assert.Equal(d.txtCodigo.Text, codigo)
            Assert.True(filas > 0)
            f.Shell.EnUI(Sub() d.Close())
        End Sub

    End Class

End Namespace
