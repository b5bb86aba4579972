' Event handlers and a delete routine for the cargo planning form, which keeps one DataTable per
' kind of planning record in DS_Auxiliar, split into import and export sets. The add and delete
' buttons both pass the current shared gTipoCarga and gTipoMovimiento values on, and those values
' decide which table a row is taken from. Deletion maps the grid's active row straight onto a row
' index of the chosen table and then commits the table's changes.
Imports System.Data.OleDb
Imports Infragistics.Win

Partial Public Class PlaneacionMercancias
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saving is routed through seleccionGuardarRegistro with whatever load and movement type the
    ''' form currently holds, so these globals must be set before the button is used.
    ''' </summary>
    Private Sub btnAgregar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregar.Click
        Call seleccionGuardarRegistro(gTipoCarga, gTipoMovimiento)
    End Sub

    ''' <summary>
    ''' Deletes the row selected in gridMercancia, using the same global load and movement type as
    ''' the add button.
    ''' </summary>
    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click
        Call eliminarRegistro(gTipoCarga, gTipoMovimiento)
    End Sub

    Private Sub eliminarRegistro(ByVal pTipoCarga As String, ByVal pTipoMovimiento As String)
        Try
            If gridMercancia.Rows.Count >= 0 Then
                ' The branch is picked from the global movement type; a value equal to neither the
                ' import nor the export constant removes nothing.
                If gTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
                    Select Case gTipoCarga
                        Case PAR_ControlMensajes.PlaneacionAgenteAduanal
                            ' The grid row index is used as the table row index, so this relies on
                            ' the grid showing the table's rows in their own order; for example,
                            ' an active row index of 2 removes the third DataRow.
                            DS_Auxiliar.AGADUANALIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            ' RemoveAt drops the row from the collection, and AcceptChanges then
                            ' commits every pending change in the table, leaving all remaining
                            ' rows with an Unchanged state.
                            DS_Auxiliar.AGADUANALIMPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionCargaContenedor
                            DS_Auxiliar.CONTENEDORESIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.CONTENEDORESIMPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionCargaSuelta
                            DS_Auxiliar.CARGASUIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.CARGASUIMPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                            DS_Auxiliar.VEHICULOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.VEHICULOSIMPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionEquipos
                            DS_Auxiliar.EQUIPOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.EQUIPOSIMPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionManiobrista
                            DS_Auxiliar.MANIOBRISTASIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.MANIOBRISTASIMPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionNavieras
                            DS_Auxiliar.NAVIERAIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.NAVIERAIMPO.AcceptChanges()
                        ' This case is matched against a literal string rather than a
                        ' PAR_ControlMensajes constant.
                        Case "RECINTOS"
                            DS_Auxiliar.RECINTOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.RECINTOSIMPO.AcceptChanges()
                        ' Any other load type leaves every table untouched.
                        Case Else

                    End Select
                ElseIf gTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then
                    ' Mirrors the import branch: the first four cases work on the EXPO tables,
                    ' while the last four use the same tables as the import branch.
                    Select Case gTipoCarga
                        Case PAR_ControlMensajes.PlaneacionAgenteAduanal
                            DS_Auxiliar.AGADUANALEXPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.AGADUANALEXPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionCargaContenedor
                            DS_Auxiliar.CONTENEDORESEXPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.CONTENEDORESEXPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionCargaSuelta
                            DS_Auxiliar.CARGASUEXPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.CARGASUEXPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                            DS_Auxiliar.VEHICULOSEXPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.VEHICULOSEXPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionEquipos
                            DS_Auxiliar.EQUIPOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.EQUIPOSIMPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionManiobrista
                            DS_Auxiliar.MANIOBRISTASIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.MANIOBRISTASIMPO.AcceptChanges()
                        Case PAR_ControlMensajes.PlaneacionNavieras
                            DS_Auxiliar.NAVIERAIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.NAVIERAIMPO.AcceptChanges()
                        Case "RECINTOS"
                            DS_Auxiliar.RECINTOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.RECINTOSIMPO.AcceptChanges()
                        Case Else

                    End Select
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
