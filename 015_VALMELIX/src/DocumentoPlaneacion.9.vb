' Collects the voyage planning values typed into the form, for export and import, into one row of
' DS_Aux.PLANEACION. It binds that dataset to a Crystal report and its first subreport and shows
' the report in a separate viewer dialog. Once the viewer is shown, the viewer's close event owns
' closing and disposing the report; until then, the Finally block does.
Imports Infragistics.Excel
Imports Infragistics.Win.UltraWinGrid.Excel
Imports MaskedBath
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid

Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    Private Sub imprimirDocumento()
        Dim reporte As New rptplaneacionbuques
        Dim nombre As String = ""
        ' Becomes True only after the viewer is shown, which tells Finally not to dispose a report
        ' that is still on screen.
        Dim RptBool As Boolean = False


        Try

            ' When DS_Aux is Nothing, nothing is shown and Finally disposes the unused report.
            If Not DS_Aux Is Nothing Then
                If DS_Aux IsNot Nothing Then

                    Dim frmImpresion As New DialogImpresion
                    ' Each index must match the position of the same argument in the
                    ' AddPLANEACIONRow call below.
                    Dim datosplaneacion(28) As String 'Colocar la cantidad de parametros que voy a recibir

                    ' Clearing first keeps the table at exactly one row, so a second print does
                    ' not also show the rows from earlier prints.
                    DS_Aux.PLANEACION.Clear()

                    datosplaneacion(0) = textViaje.Text
                    datosplaneacion(1) = txtBuque.Text
                    datosplaneacion(2) = dtpFechaArribo.Value.ToString
                    datosplaneacion(3) = dtpFechaZarpe.Value
                    datosplaneacion(4) = dtpFechaDeIniOperacionExpo.Value.ToString
                    datosplaneacion(5) = dtpFechaFinOperacionExpo.Value.ToString
                    datosplaneacion(6) = dtpFechaDeAtraquePosible.Value.ToString
                    ' Value is assigned to a String by implicit conversion. A value that can't
                    ' convert throws, which the Catch reports with the exception message.
                    datosplaneacion(7) = txtNumericGanchosTotalesExpo.Value
                    datosplaneacion(8) = txtNumericToneladasTotalExpo.Value
                    datosplaneacion(9) = txtNumericPTCCamionesExpo.Value
                    datosplaneacion(10) = txtNumericPTCFFCCExpo.Value
                    datosplaneacion(11) = txtNumericPctAlmacenExpo.Value
                    datosplaneacion(12) = txtnumericCantidadCamionesExpo.Value
                    datosplaneacion(13) = txtNumericCantidadFFCCExpo.Value
                    datosplaneacion(14) = txtCodigo.Text
                    datosplaneacion(15) = txtEmisor.Text
                    datosplaneacion(16) = dtpFechaDeCreacion.Value.ToString
                    datosplaneacion(17) = Observaciones.Text


                    '//////Importacion

                    datosplaneacion(18) = txtNumericGanchosTotalesImpo.Value
                    datosplaneacion(19) = txtnumerictoneladastotalimpo.Value
                    datosplaneacion(20) = txtNumericPTCCamionesImpo.Value
                    datosplaneacion(21) = txtNumericPTCFFCCImpo.Value
                    datosplaneacion(22) = txtNumericpctalmacenImpo.Value
                    datosplaneacion(23) = txtnumericCantidadCamionesImpo.Value
                    datosplaneacion(24) = txtNumericCantidadFFCCImpo.Value
                    datosplaneacion(25) = txtObservacionesImpo.Text

                    ' Concatenating with an empty string converts the date to text through Visual
                    ' Basic's own string conversion.
                    datosplaneacion(26) = dtpFechaDeIniOperacionImpo.Value & ""
                    datosplaneacion(27) = dtpFechaFinOperacionImpo.Value & ""

                    DS_Aux.PLANEACION.AddPLANEACIONRow(datosplaneacion(0), datosplaneacion(1), datosplaneacion(2), datosplaneacion(3), datosplaneacion(4), datosplaneacion(5), datosplaneacion(6), datosplaneacion(7), datosplaneacion(8), datosplaneacion(9), datosplaneacion(10), datosplaneacion(11), datosplaneacion(12), datosplaneacion(13), datosplaneacion(14), datosplaneacion(15), datosplaneacion(16), datosplaneacion(17), datosplaneacion(18), datosplaneacion(19), datosplaneacion(20), datosplaneacion(21), datosplaneacion(22), datosplaneacion(23), datosplaneacion(24), datosplaneacion(25), datosplaneacion(26), datosplaneacion(27))
                    ' Marks the new row as Unchanged before the report reads the table.
                    DS_Aux.PLANEACION.AcceptChanges()
                    reporte.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperLetter
                    reporte.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait

                    reporte.SetDataSource(DS_Aux)
                    ' The first subreport is bound to the same dataset; if the report has no
                    ' subreport, this line throws and the Catch shows the message.
                    reporte.Subreports(0).SetDataSource(DS_Aux)
                    frmImpresion.CrystalReportViewer1.ReportSource = reporte
                    ' Closing the viewer closes and disposes the report, so the report stays alive
                    ' for as long as it is displayed.
                    AddHandler frmImpresion.FormClosed, Sub(s, e)
                                                            reporte.Close()
                                                            reporte.Dispose()
                                                        End Sub
                    frmImpresion.Show()
                    RptBool = True
                End If

            End If


        Catch ex As Exception
            ' Every failure in this method, from reading fields through setting the data source,
            ' ends here, and the exception message is shown with the generic text.
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar" & vbCrLf & ex.Message)
        Finally
            ' This runs when an exception occurs or DS_Aux is Nothing, so the report is freed only
            ' when no viewer holds it.
            If Not RptBool Then
                reporte.Close()
                reporte.Dispose()
            End If
        End Try


    End Sub

End Class
