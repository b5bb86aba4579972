' Fills the ClienteFacturacion table of the late-bound gdsX dataset with billing-client records
' from one catalog web-service call filtered by pobjFiltro items 1 to 3. The table is cleared
' before the results are checked, so a failed call leaves it empty rather than stale.
Imports Infragistics.Win
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.Deployment.Application
Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Late-bound, so member errors on gdsX only surface at run time and are reported to the user by
    ''' the outer Catch.
    ''' </summary>
    Dim gdsX As Object

#Region "Catalogos Nuevos"
    Private Sub clientesFacturacion(ByVal pobjFiltro As Object)
        Dim i As Integer = 0
        Dim nr As WSEDIV2CatalogosEJB.ClsClienteFacturacion() = Nothing

        Try
            ' Runs exactly once, so the service gets a single attempt.
            For i = 1 To 1
                Try
                    ' A failure here, including a missing filter item, shows its own message and
                    ' continues with nr as Nothing.
                    nr = WS_WSEDIV2CatalogosEJB.catClienteFacturacion("1", pobjFiltro.Item(1).ToString(), pobjFiltro.Item(2).ToString(), pobjFiltro.Item(3).ToString())
                Catch ex As Exception
                    nr = Nothing
                    System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                End Try
                If Not nr Is Nothing Then Exit For
            Next
            ' Clearing happens even when nr is Nothing.
            gdsX.ClienteFacturacion.Clear()
            gdsX.AcceptChanges()
            If Not nr Is Nothing Then
                For i = 0 To nr.Length - 1

                    ' Arguments are positional, so their order must match the table's row-adding
                    ' method.
                    gdsX.ClienteFacturacion.addClienteFacturacionRow(nr(i).nombre, nr(i).rfc, nr(i).numeroint, nr(i).tipocliente, nr(i).activo, nr(i).clasificacion, nr(i).curp, nr(i).empresa, nr(i).url, nr(i).estado, nr(i).pais, nr(i).calle, nr(i).delegacion, nr(i).contaclave, nr(i).usamonedaext, nr(i).ciudad, nr(i).cp, nr(i).colonia, nr(i).contaclaveComplemento, nr(i).apellidomat, nr(i).nombrecte, nr(i).vendedor, nr(i).comentarios, nr(i).fechabaja, nr(i).giro, nr(i).contaclaveAnticipo, nr(i).cliente, nr(i).fechaalta, nr(i).email, nr(i).apellidopat, nr(i).persona, nr(i).sucursal, nr(i).numeroext, nr(i).extranjero)
                    ' Each added row is committed as unchanged right away.
                    gdsX.AcceptChanges()
                Next
            End If
            gdsX.AcceptChanges()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

End Class
