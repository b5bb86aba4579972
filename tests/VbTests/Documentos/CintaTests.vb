Imports System.Windows.Forms

Namespace VbTests.Documentos

    ''' <summary>The ribbon tools of screens that principal.vb opens and enables by permission, each reached from its ribbon group.</summary>
    <Collection("Documentos")>
    Public Class CintaTests

        Implements IDisposable

        Private ReadOnly f As New DocumentosFixture()

        Public Sub New()
            f.Preparar(Sub() f.Entrar("admin"))
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            f.Dispose()
        End Sub

        <Fact>
        Public Sub Cinta_SellosVaciosRevisionYModificacionSeAbrenDesdeSuGrupo()
            For Each par In New Dictionary(Of String, Type) From {
                {"ESSellos", GetType(AduanaSellos.documentoAduanaSellos)}, {"ContenedoresVacios", GetType(AduanaContenedoresVacios.DocumentoAduanaContVacios)},
                {"Revisión de Equipaje", GetType(VALMELIX.documentoAduanaMult)}, {"ModificacionProgramacion", GetType(VALMELIX.documentoModProgramacion)}}
                Dim ventana As Form = f.Herramienta(par.Key)
                Assert.IsType(par.Value, ventana)
                f.Shell.EnUI(Sub() ventana.Close())
            Next
        End Sub

    End Class

End Namespace
