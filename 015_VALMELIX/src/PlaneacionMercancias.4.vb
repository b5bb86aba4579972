' Takes the row selected in gridMercancia out of the in-memory planning tables of DS_Auxiliar and,
' for most kinds of row, puts its values back into the entry controls so they can be edited and
' added again. The target table is picked first by gTipoMovimiento (import or export) and then by
' gTipoCarga. For containers and loose cargo the method also does four more things: it ticks the
' matching rows in DGIMOS, drops the linked IMO rows, lowers the total tonnage shown on
' documentoPla, and passes the row's company id to documentoPla.EliminaAutomaticaDeManiobristas.
' Every read of the active row happens before the row is removed, because the removal takes that
' row out of the table. Any error ends the method silently through the outer Catch, and the steps
' that already ran stay done.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports Microsoft.VisualBasic.ErrObject
Imports Infragistics.Win.UltraWinListView
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTree
Imports System.Data
Partial Public Class PlaneacionMercancias
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Uses gridMercancia.ActiveRow throughout, and takes that row's grid index as the position to
    ''' delete in the DataTable. It therefore relies on the grid listing the table's rows in the
    ''' same order, with no sorting or filtering. gTipoMovimiento and gTipoCarga must already
    ''' describe what the grid is showing.
    ''' </summary>
    Private Sub mostrarInformacion()
        ' The matching Catch is empty. A missing column, a null active row or an invalid filter
        ' expression stops the method with no message. Restored fields or removed IMO rows from
        ' before the failure are not rolled back.
        Try
            ' Rows.Count is never negative, so an empty grid also passes this test. In that case
            ' ActiveRow is Nothing, and the first access to it throws into the outer Catch.
            If gridMercancia.Rows.Count >= 0 Then

                ' Import and export keep separate tables. Any other value of gTipoMovimiento
                ' leaves everything as it was.
                If gTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then

                    'Se borrará de la tabla donde se esta almacenando la info para insertarse en la BD
                    Select Case gTipoCarga

                        ' Customs-agent rows have no entry fields to restore, so the row is only
                        ' removed.
                        Case PAR_ControlMensajes.PlaneacionAgenteAduanal

                            DS_Auxiliar.AGADUANALIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            ' Rows.RemoveAt takes the row out of the table completely.
                            ' AcceptChanges then commits the table, so the remaining rows carry no
                            ' pending change state.
                            DS_Auxiliar.AGADUANALIMPO.AcceptChanges()

                        ' The order of steps for a container row matters: restore the fields,
                        ' clear the linked IMO rows, adjust the tonnage, hand over the company id,
                        ' and remove the row last. Every step before the removal still reads
                        ' ActiveRow.
                        Case PAR_ControlMensajes.PlaneacionCargaContenedor
                            Dim drID() As DataRow

                            ' Each cell goes back to the control it is shown in, so the user sees
                            ' the removed row's values ready to edit. A DBNull cell turns into an
                            ' empty string through ToString.
                            IdArea.Text = gridMercancia.ActiveRow.Cells.Item("nidarea").Value.ToString

                            IdProducto.Text = gridMercancia.ActiveRow.Cells.Item("nidproducto").Value.ToString

                            IdPuerto.Text = gridMercancia.ActiveRow.Cells.Item("nidpuerto").Value.ToString

                            txtNumericPeso.Value = gridMercancia.ActiveRow.Cells.Item("peso").Value.ToString

                            cmbCapacidad.Text = gridMercancia.ActiveRow.Cells.Item("capacidad").Value.ToString

                            txtNumericGanchos.Value = gridMercancia.ActiveRow.Cells.Item("ganchos").Value.ToString

                            cmdEstado.Value = gridMercancia.ActiveRow.Cells.Item("estado").Value.ToString

                            txtNumericCantidad.Value = gridMercancia.ActiveRow.Cells.Item("cantidad").Value.ToString

                            txtArea.Text = gridMercancia.ActiveRow.Cells.Item("narea").Value.ToString

                            txtProducto.Text = gridMercancia.ActiveRow.Cells.Item("nproducto").Value.ToString

                            txtPuerto.Text = gridMercancia.ActiveRow.Cells.Item("npuerto").Value.ToString

                            idmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nidempresa").Value.ToString

                            txtmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nempresa").Value.ToString

                            ' Builds a DataTable filter such as NIDCARGA=3 from the row's load id,
                            ' which returns every IMO row linked to this container. An empty id
                            ' makes the expression invalid, and Select throws into the outer
                            ' Catch.
                            drID = DS_Auxiliar.CONTENEDORESIMPOIMO.Select("NIDCARGA=" & gridMercancia.ActiveRow.Cells.Item("NIDCARGA").Value.ToString)

                            ' drID is an array returned by Select, so removing its rows from the
                            ' table inside this loop does not disturb the iteration.
                            For Each FilaID As DS_Auxiliar.CONTENEDORESIMPOIMORow In drID
                                ' A failure while ticking the grid only shows its message. The IMO
                                ' row is still removed after the Try block.
                                Try
                                    For i As Integer = 0 To DGIMOS.Rows.Count - 1

                                        ' NIDs are compared as text, so an IMO row with NID 12
                                        ' ticks the DGIMOS row whose NID cell reads 12. DGIMOS
                                        ' rows that match nothing keep their current checkbox
                                        ' value.
                                        If FilaID("NID").ToString.Equals(DGIMOS.Rows(i).Cells.Item("NID").Value.ToString) Then

                                            DGIMOS.Rows(i).Cells.Item("CHECKBOX").Value = True

                                        Else

                                            'se queda igual

                                        End If

                                    Next


                                Catch ex As Exception

                                    ' The message is shown once for each IMO row whose grid pass
                                    ' failed, and the loop then moves on to removing that row.
                                    MessageBox.Show(ex.Message)


                                End Try

                                ' The IMO row is removed only after the grid pass, so its NID was
                                ' still readable for the comparison above.
                                DS_Auxiliar.CONTENEDORESIMPOIMO.RemoveCONTENEDORESIMPOIMORow(FilaID)
                                DS_Auxiliar.CONTENEDORESIMPOIMO.AcceptChanges()

                            Next

                            ' The weight is subtracted only while the total is above zero. With a
                            ' total of 25 and a row weight of 10, the total becomes 15. A total of
                            ' 0 is left alone, while a weight larger than a positive total takes
                            ' it below zero.
                            If documentoPla.txtnumerictoneladastotalimpo.Value > 0 Then
                                documentoPla.txtnumerictoneladastotalimpo.Value -= gridMercancia.ActiveRow.Cells.Item("PESO").Value
                            End If

                            ' The company id is read now, before RemoveAt below takes the active
                            ' row out of the table.
                            Dim LeeIdARemover As String = CType(gridMercancia.ActiveRow.Cells.Item("NIDEMPRESA").Value, String)
                            ' The movement type is passed along with the id, so documentoPla knows
                            ' whether the import or the export data is meant.
                            documentoPla.EliminaAutomaticaDeManiobristas(gTipoMovimiento, LeeIdARemover)
                            ' The container row goes last. Its index is the active grid row's
                            ' index, which only matches the table while both list their rows in
                            ' the same order.
                            DS_Auxiliar.CONTENEDORESIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.CONTENEDORESIMPO.AcceptChanges()

                        ' Loose cargo follows the container steps, but restores packaging in place
                        ' of capacity and state, and uses the CARGASUIMPOIMO table for its IMO
                        ' rows.
                        Case PAR_ControlMensajes.PlaneacionCargaSuelta
                            Dim drID As DataRow()

                            IdArea.Text = gridMercancia.ActiveRow.Cells.Item("nidarea").Value.ToString

                            IdEmbalaje.Text = gridMercancia.ActiveRow.Cells.Item("nidembalaje").Value.ToString

                            IdProducto.Text = gridMercancia.ActiveRow.Cells.Item("nidproducto").Value.ToString

                            IdPuerto.Text = gridMercancia.ActiveRow.Cells.Item("nidpuerto").Value.ToString

                            txtNumericCantidad.Value = gridMercancia.ActiveRow.Cells.Item("cantidad").Value.ToString

                            txtNumericGanchos.Value = gridMercancia.ActiveRow.Cells.Item("ganchos").Value.ToString

                            txtNumericPeso.Value = gridMercancia.ActiveRow.Cells.Item("peso").Value.ToString

                            txtArea.Text = gridMercancia.ActiveRow.Cells.Item("narea").Value.ToString

                            txtEmbalaje.Text = gridMercancia.ActiveRow.Cells.Item("nembalaje").Value.ToString

                            txtProducto.Text = gridMercancia.ActiveRow.Cells.Item("nproducto").Value.ToString

                            txtPuerto.Text = gridMercancia.ActiveRow.Cells.Item("npuerto").Value.ToString

                            idmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nidempresa").Value.ToString

                            txtmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nempresa").Value.ToString

                            ' Same filter shape as for containers, applied to the loose-cargo IMO
                            ' table. An empty load id again ends in the outer Catch.
                            drID = DS_Auxiliar.CARGASUIMPOIMO.Select("NIDCARGA=" & gridMercancia.ActiveRow.Cells.Item("NIDCARGA").Value.ToString)

                            ' The array snapshot lets each matching IMO row be removed inside the
                            ' loop without breaking the enumeration.
                            For Each FilaID As DS_Auxiliar.CARGASUIMPOIMORow In drID
                                Try
                                    For i As Integer = 0 To DGIMOS.Rows.Count - 1

                                        If FilaID("NID").ToString.Equals(DGIMOS.Rows(i).Cells.Item("NID").Value.ToString) Then

                                            DGIMOS.Rows(i).Cells.Item("CHECKBOX").Value = True

                                        Else

                                            'se queda igual

                                        End If

                                    Next


                                Catch ex As Exception

                                    MessageBox.Show(ex.Message)


                                End Try

                                ' The IMO row is removed after the grid was checked against its
                                ' NID. A grid failure reported above does not prevent the removal.
                                DS_Auxiliar.CARGASUIMPOIMO.RemoveCARGASUIMPOIMORow(FilaID)
                                DS_Auxiliar.CARGASUIMPOIMO.AcceptChanges()
                            Next

                            ' Tonnage is lowered by the row's PESO under the same rule as for
                            ' containers: only while the import total is above zero.
                            If documentoPla.txtnumerictoneladastotalimpo.Value > 0 Then
                                documentoPla.txtnumerictoneladastotalimpo.Value -= gridMercancia.ActiveRow.Cells.Item("PESO").Value
                            End If

                            ' The company id is read before the row disappears, then handed to
                            ' documentoPla together with the movement type.
                            Dim LeeIdARemover As String = CType(gridMercancia.ActiveRow.Cells.Item("NIDEMPRESA").Value, String)
                            documentoPla.EliminaAutomaticaDeManiobristas(gTipoMovimiento, LeeIdARemover)
                            ' Removing the loose-cargo row comes after every read of ActiveRow in
                            ' this case.
                            DS_Auxiliar.CARGASUIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.CARGASUIMPO.AcceptChanges()

                        ' Vehicle rows restore brand and model besides the common fields. No IMO
                        ' rows, tonnage or company id are touched, so the only other step is
                        ' removing the row.
                        Case PAR_ControlMensajes.PlaneacionCargaVehiculos

                            txtNumericCantidad.Value = gridMercancia.ActiveRow.Cells.Item("cantidad").Value.ToString

                            txtNumericGanchos.Value = gridMercancia.ActiveRow.Cells.Item("ganchos").Value.ToString

                            IdArea.Text = gridMercancia.ActiveRow.Cells.Item("nidarea").Value.ToString

                            IdMarca.Text = gridMercancia.ActiveRow.Cells.Item("nidmarca").Value.ToString

                            Modelo.Text = gridMercancia.ActiveRow.Cells.Item("nmodelo").Value.ToString

                            IdProducto.Text = gridMercancia.ActiveRow.Cells.Item("nidproducto").Value.ToString

                            IdPuerto.Text = gridMercancia.ActiveRow.Cells.Item("nidpuerto").Value.ToString

                            txtNumericPeso.Value = gridMercancia.ActiveRow.Cells.Item("peso").Value.ToString

                            txtArea.Text = gridMercancia.ActiveRow.Cells.Item("narea").Value.ToString

                            txtMarca.Text = gridMercancia.ActiveRow.Cells.Item("nmarca").Value.ToString()

                            txtProducto.Text = gridMercancia.ActiveRow.Cells.Item("nproducto").Value.ToString()

                            txtPuerto.Text = gridMercancia.ActiveRow.Cells.Item("npuerto").Value.ToString()

                            idmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nidempresa").Value.ToString

                            txtmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nempresa").Value.ToString()

                            ' Removal comes after every read of ActiveRow, since afterwards that
                            ' row is no longer in the table.
                            DS_Auxiliar.VEHICULOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.VEHICULOSIMPO.AcceptChanges()

                        ' Equipment rows are not copied back. The entry fields are cleared, with
                        ' the quantity set to zero, before the row is removed.
                        Case PAR_ControlMensajes.PlaneacionEquipos
                            txtNumericCantidad.Value = 0
                            IdEquipo.Text = ""
                            txtObservaciones.Text = ""
                            txtEquipo.Text = ""

                            ' The row position again comes from the active grid row, so grid and
                            ' table must share their order.
                            DS_Auxiliar.EQUIPOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.EQUIPOSIMPO.AcceptChanges()

                        ' Maniobrista rows have no entry fields restored here, so the row is only
                        ' removed.
                        Case PAR_ControlMensajes.PlaneacionManiobrista
                            DS_Auxiliar.MANIOBRISTASIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.MANIOBRISTASIMPO.AcceptChanges()

                        ' Shipping-line rows are only removed, with no fields restored.
                        Case PAR_ControlMensajes.PlaneacionNavieras
                            DS_Auxiliar.NAVIERAIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.NAVIERAIMPO.AcceptChanges()

                        ' This case compares gTipoCarga with a literal rather than a
                        ' PAR_ControlMensajes member, so gTipoCarga must hold exactly that text
                        ' for recinto rows to be removed.
                        Case "RECINTOS"
                            DS_Auxiliar.RECINTOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.RECINTOSIMPO.AcceptChanges()

                    End Select

                ElseIf gTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then

                    ' Export repeats the import cases, using the EXPO tables and
                    ' txtNumericToneladasTotalExpo for customs agents, containers, loose cargo and
                    ' vehicles.
                    Select Case gTipoCarga

                        ' As for import, customs-agent rows are only removed.
                        Case PAR_ControlMensajes.PlaneacionAgenteAduanal

                            DS_Auxiliar.AGADUANALEXPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.AGADUANALEXPO.AcceptChanges()

                        ' Export container rows follow the same order as import: restore the
                        ' fields, clear the IMO rows, adjust the tonnage, hand over the company
                        ' id, then remove the row.
                        Case PAR_ControlMensajes.PlaneacionCargaContenedor
                            Dim drID() As DataRow

                            IdArea.Text = gridMercancia.ActiveRow.Cells.Item("nidarea").Value.ToString
                            IdProducto.Text = gridMercancia.ActiveRow.Cells.Item("nidproducto").Value.ToString

                            IdPuerto.Text = gridMercancia.ActiveRow.Cells.Item("nidpuerto").Value.ToString
                            txtNumericPeso.Value = gridMercancia.ActiveRow.Cells.Item("peso").Value.ToString

                            cmbCapacidad.Text = gridMercancia.ActiveRow.Cells.Item("capacidad").Value.ToString
                            txtNumericGanchos.Value = gridMercancia.ActiveRow.Cells.Item("ganchos").Value.ToString
                            cmdEstado.Value = gridMercancia.ActiveRow.Cells.Item("estado").Value.ToString
                            txtNumericCantidad.Value = gridMercancia.ActiveRow.Cells.Item("cantidad").Value.ToString
                            txtArea.Text = gridMercancia.ActiveRow.Cells.Item("narea").Value.ToString
                            txtProducto.Text = gridMercancia.ActiveRow.Cells.Item("nproducto").Value.ToString
                            txtPuerto.Text = gridMercancia.ActiveRow.Cells.Item("npuerto").Value.ToString

                            idmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nidempresa").Value.ToString

                            txtmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nempresa").Value.ToString

                            ' The filter runs against the export container IMO table. A load id of
                            ' 3 gives NIDCARGA=3 and returns every linked row.
                            drID = DS_Auxiliar.CONTENEDORESEXPOIMO.Select("NIDCARGA=" & gridMercancia.ActiveRow.Cells.Item("NIDCARGA").Value.ToString)

                            ' Iterating the array returned by Select keeps the loop valid while
                            ' rows are removed from the table.
                            For Each FilaID As DS_Auxiliar.CONTENEDORESEXPOIMORow In drID
                                Try
                                    For i As Integer = 0 To DGIMOS.Rows.Count - 1

                                        If FilaID("NID").ToString.Equals(DGIMOS.Rows(i).Cells.Item("NID").Value.ToString) Then

                                            DGIMOS.Rows(i).Cells.Item("CHECKBOX").Value = True

                                        Else

                                            'se queda igual

                                        End If

                                    Next


                                Catch ex As Exception

                                    ' A failure here is reported, but the IMO row below is still
                                    ' removed.
                                    MessageBox.Show(ex.Message)


                                End Try


                                ' The IMO row is removed only after its NID was compared against
                                ' DGIMOS.
                                DS_Auxiliar.CONTENEDORESEXPOIMO.RemoveCONTENEDORESEXPOIMORow(FilaID)
                                DS_Auxiliar.CONTENEDORESEXPOIMO.AcceptChanges()

                            Next


                            ' The export total is lowered only while it is above zero. For
                            ' example, a total of 40 and a PESO of 15 leave 25.
                            If documentoPla.txtNumericToneladasTotalExpo.Value > 0 Then
                                documentoPla.txtNumericToneladasTotalExpo.Value -= gridMercancia.ActiveRow.Cells.Item("PESO").Value
                            End If

                            ' The id is read before the row is removed, then passed on with the
                            ' movement type.
                            Dim LeeIdARemover As String = CType(gridMercancia.ActiveRow.Cells.Item("NIDEMPRESA").Value, String)
                            documentoPla.EliminaAutomaticaDeManiobristas(gTipoMovimiento, LeeIdARemover)
                            ' The row is removed last, at the active grid row's index.
                            DS_Auxiliar.CONTENEDORESEXPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.CONTENEDORESEXPO.AcceptChanges()

                        ' Export loose cargo uses CARGASUEXPOIMO for its IMO rows and restores
                        ' packaging fields, like the import case.
                        Case PAR_ControlMensajes.PlaneacionCargaSuelta
                            Dim drID As DataRow()

                            IdArea.Text = gridMercancia.ActiveRow.Cells.Item("nidarea").Value.ToString

                            IdEmbalaje.Text = gridMercancia.ActiveRow.Cells.Item("nidembalaje").Value.ToString

                            IdProducto.Text = gridMercancia.ActiveRow.Cells.Item("nidproducto").Value.ToString

                            IdPuerto.Text = gridMercancia.ActiveRow.Cells.Item("nidpuerto").Value.ToString

                            txtNumericCantidad.Value = gridMercancia.ActiveRow.Cells.Item("cantidad").Value.ToString

                            txtNumericGanchos.Value = gridMercancia.ActiveRow.Cells.Item("ganchos").Value.ToString

                            txtNumericPeso.Value = gridMercancia.ActiveRow.Cells.Item("peso").Value.ToString

                            txtArea.Text = gridMercancia.ActiveRow.Cells.Item("narea").Value.ToString

                            txtEmbalaje.Text = gridMercancia.ActiveRow.Cells.Item("nembalaje").Value.ToString

                            txtProducto.Text = gridMercancia.ActiveRow.Cells.Item("nproducto").Value.ToString

                            txtPuerto.Text = gridMercancia.ActiveRow.Cells.Item("npuerto").Value.ToString

                            idmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nidempresa").Value.ToString

                            txtmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nempresa").Value.ToString

                            ' An empty load id makes this filter invalid, and the error lands in
                            ' the outer Catch.
                            drID = DS_Auxiliar.CARGASUEXPOIMO.Select("NIDCARGA=" & gridMercancia.ActiveRow.Cells.Item("NIDCARGA").Value.ToString)

                            For Each FilaID As DS_Auxiliar.CARGASUEXPOIMORow In drID
                                Try
                                    For i As Integer = 0 To DGIMOS.Rows.Count - 1

                                        If FilaID("NID").ToString.Equals(DGIMOS.Rows(i).Cells.Item("NID").Value.ToString) Then

                                            DGIMOS.Rows(i).Cells.Item("CHECKBOX").Value = True

                                        Else

                                            'se queda igual

                                        End If

                                    Next


                                Catch ex As Exception

                                    MessageBox.Show(ex.Message)


                                End Try

                                ' Removing the IMO row here does not affect the remaining drID
                                ' entries, since drID is a separate array.
                                DS_Auxiliar.CARGASUEXPOIMO.RemoveCARGASUEXPOIMORow(FilaID)
                                DS_Auxiliar.CARGASUEXPOIMO.AcceptChanges()

                            Next


                            ' Same tonnage rule as above, applied to the export total.
                            If documentoPla.txtNumericToneladasTotalExpo.Value > 0 Then
                                documentoPla.txtNumericToneladasTotalExpo.Value -= gridMercancia.ActiveRow.Cells.Item("PESO").Value
                            End If

                            Dim LeeIdARemover As String = CType(gridMercancia.ActiveRow.Cells.Item("NIDEMPRESA").Value, String)
                            documentoPla.EliminaAutomaticaDeManiobristas(gTipoMovimiento, LeeIdARemover)
                            ' The loose-cargo row goes only after the company id and the weight
                            ' have been read from it.
                            DS_Auxiliar.CARGASUEXPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.CARGASUEXPO.AcceptChanges()

                        ' Export vehicles restore the same fields as import vehicles and only
                        ' remove the row; they have no IMO, tonnage or maniobrista step.
                        Case PAR_ControlMensajes.PlaneacionCargaVehiculos

                            txtNumericCantidad.Value = gridMercancia.ActiveRow.Cells.Item("cantidad").Value.ToString

                            txtNumericGanchos.Value = gridMercancia.ActiveRow.Cells.Item("ganchos").Value.ToString

                            IdArea.Text = gridMercancia.ActiveRow.Cells.Item("nidarea").Value.ToString

                            IdMarca.Text = gridMercancia.ActiveRow.Cells.Item("nidmarca").Value.ToString

                            Modelo.Text = gridMercancia.ActiveRow.Cells.Item("nmodelo").Value.ToString

                            IdProducto.Text = gridMercancia.ActiveRow.Cells.Item("nidproducto").Value.ToString

                            IdPuerto.Text = gridMercancia.ActiveRow.Cells.Item("nidpuerto").Value.ToString

                            txtNumericPeso.Value = gridMercancia.ActiveRow.Cells.Item("peso").Value.ToString

                            txtArea.Text = gridMercancia.ActiveRow.Cells.Item("narea").Value.ToString

                            txtMarca.Text = gridMercancia.ActiveRow.Cells.Item("nmarca").Value.ToString

                            txtProducto.Text = gridMercancia.ActiveRow.Cells.Item("nproducto").Value.ToString

                            txtPuerto.Text = gridMercancia.ActiveRow.Cells.Item("npuerto").Value.ToString

                            idmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nidempresa").Value.ToString

                            txtmaniobrista.Text = gridMercancia.ActiveRow.Cells.Item("nempresa").Value.ToString

                            ' Removal follows all reads of ActiveRow.
                            DS_Auxiliar.VEHICULOSEXPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.VEHICULOSEXPO.AcceptChanges()

                        ' The equipment entry fields are cleared rather than filled from the row.
                        Case PAR_ControlMensajes.PlaneacionEquipos
                            txtNumericCantidad.Value = 0
                            IdEquipo.Text = ""
                            txtObservaciones.Text = ""
                            txtEquipo.Text = ""

                            ' The row to remove is found by the active grid row's index in
                            ' EQUIPOSIMPO.
                            DS_Auxiliar.EQUIPOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.EQUIPOSIMPO.AcceptChanges()

                        ' This case only removes the row from MANIOBRISTASIMPO at the active
                        ' index.
                        Case PAR_ControlMensajes.PlaneacionManiobrista

                            DS_Auxiliar.MANIOBRISTASIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.MANIOBRISTASIMPO.AcceptChanges()

                        ' This case only removes the row from NAVIERAIMPO at the active index.
                        Case PAR_ControlMensajes.PlaneacionNavieras

                            DS_Auxiliar.NAVIERAIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.NAVIERAIMPO.AcceptChanges()

                        ' Matched by literal text, as in the import branch. This case removes the
                        ' row from RECINTOSIMPO.
                        Case "RECINTOS"

                            DS_Auxiliar.RECINTOSIMPO.Rows.RemoveAt(gridMercancia.ActiveRow.Index)
                            DS_Auxiliar.RECINTOSIMPO.AcceptChanges()

                    End Select

                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
