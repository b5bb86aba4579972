' Fetches client billing records from a web service catalog call using three filter values and
' reloads gdsX.ClienteFacturacion with them. The table is cleared before the returned rows are
' added. Errors are shown to the user in a message box rather than passed on.
Imports VALMELIX.MdlGenerales
Imports VALMELIX.Mod_valmelix


Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads filter values from items 1 to 3 of pobjFiltro. The call is late-bound, so a missing
    ''' item fails only at run time and is reported by the outer Catch.
    ''' </summary>
    Private Sub clientesFacturacion(ByVal pobjFiltro)
     
        ' Starts as Nothing so that a failed call leaves nothing to copy.
        Dim datos() As WSEDIV2CatalogosEJB.ClsClienteFacturacion = Nothing

        Dim intCta As Integer = 0

        Try

            ' The body runs once, because intCta reaches 1 on the first pass and the Until test
            ' then ends the loop whether or not the call succeeded.
            Do
                Try
                    intCta += 1
                    datos = WS_WSEDIV2CatalogosEJB.catClienteFacturacion("1", pobjFiltro.Item(1).ToString, pobjFiltro.Item(2).ToString, pobjFiltro.Item(3).ToString)
                Catch ex As Exception
                    ' Resetting to Nothing after an error makes the fill step below skip the copy.
                    datos = Nothing
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                End Try

                If Not datos Is Nothing Then Exit Do

            Loop Until intCta = 1

            ' Clearing happens even when the call failed, so a failed lookup leaves the table
            ' empty rather than showing earlier rows.
            gdsX.ClienteFacturacion.Clear()
            gdsX.AcceptChanges()

            If Not datos Is Nothing Then
                ' An empty array gives For 0 To -1, so no rows are added.
                For intCont = 0 To datos.Length - 1
                    gdsX.ClienteFacturacion.addClienteFacturacionRow(datos(intCont).nombre, datos(intCont).rfc, datos(intCont).numeroint, datos(intCont).tipocliente, datos(intCont).activo, datos(intCont).clasificacion,
                    datos(intCont).curp, datos(intCont).empresa, datos(intCont).url, datos(intCont).estado, datos(intCont).pais, datos(intCont).calle, datos(intCont).delegacion, datos(intCont).contaclave, datos(intCont).usamonedaext,
                    datos(intCont).ciudad, datos(intCont).cp, datos(intCont).colonia, datos(intCont).contaclaveComplemento, datos(intCont).apellidomat, datos(intCont).nombrecte, datos(intCont).vendedor, datos(intCont).comentarios,
                    datos(intCont).fechabaja, datos(intCont).giro, datos(intCont).contaclaveAnticipo, datos(intCont).cliente, datos(intCont).fechaalta, datos(intCont).email, datos(intCont).apellidopat, datos(intCont).persona,
                    datos(intCont).sucursal, datos(intCont).numeroext, datos(intCont).extranjero)

                    ' Accepting after each row marks it unchanged as soon as it is added.
                    gdsX.AcceptChanges()
                Next

            End If

            gdsX.AcceptChanges()

        Catch ex As Exception
            ' Errors while clearing or filling land here, and the table keeps whatever rows were
            ' added before the failure.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

End Class
