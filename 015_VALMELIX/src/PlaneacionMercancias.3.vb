' Takes the values entered in the form's registration controls and appends them as rows to the
' export or import tables of documentoPla.DS_Aux for containers, equipment and vehicles, choosing
' the table from the movement type passed in. A new container gets an id one above the current
' highest. That id is then used to attach a child row for each hazardous class ticked in the
' DGIMOS grid, so the parent row must be added before its child rows are built. After a container
' or vehicle is added, its weight goes into the running total, its maniobrista is recorded once in
' the matching RECINTOS table, and the entry controls are cleared. Catalog lookups fill id and
' description fields from busquedaEnCatalogo, and toolbar buttons pass saving and clearing to
' shared routines driven by the form-wide gTipoCarga and gTipoMovimiento.
Imports System.Drawing.Color
Imports System.Windows.Forms.BindingSource
Imports System.Data.DataRelation
Imports VALMELIX.Mod_valmelix

Partial Public Class PlaneacionMercancias
    Inherits System.Windows.Forms.Form

    'funcion para determinar que contenedor buque es el mayor de la tabla(para saber cual es el ultimo agregado)
    Private Function obtieneMaximoCONTENEDORESIMPO() As Object
        ' Keeps the largest NIDCONTENEDOR across every import container row. For ids 3, 7 and 5 it
        ' returns 7. For an empty table it returns 0, so the next id handed out is 1. The result
        ' is an Integer boxed as Object, and callers add 1 to it.
        Dim idtemp As Integer = 0
        Dim idMayor As Integer = 0
        For Each renglon As DataRow In documentoPla.DS_Aux.CONTENEDORESIMPO.Select
            idtemp = renglon("NIDCONTENEDOR")
            If idtemp > idMayor Then
                idMayor = idtemp
            End If
        Next
        Return idMayor
    End Function
    'funcion para determinar que carga suelta buque es la mayor de la tabla(para saber cual es el ultimo agregado)
    Private Function obtieneMaximoCARGASU() As Object
        ' Same scan over the export loose-cargo table CARGASUEXPO on NIDCARGA, returning 0 when
        ' the table has no rows.
        Dim idtemp As Integer = 0
        Dim idMayor As Integer = 0
        For Each renglon As DataRow In documentoPla.DS_Aux.CARGASUEXPO.Select
            idtemp = renglon("NIDCARGA")
            If idtemp > idMayor Then
                idMayor = idtemp
            End If
        Next
        Return idMayor
    End Function

    Private Function obtieneMaximoCARGASUIMPO() As Object
        ' Same scan over the import loose-cargo table CARGASUIMPO on NIDCARGA, returning 0 when it
        ' is empty.
        Dim idtemp As Integer = 0
        Dim idMayor As Integer = 0

        For Each renglon As DataRow In documentoPla.DS_Aux.CARGASUIMPO.Select
            idtemp = renglon("NIDCARGA")
            If idtemp > idMayor Then
                idMayor = idtemp
            End If
        Next
        Return idMayor
    End Function


    'funcion para agregar contenedores 
    Private Sub agregarContenedores(ByVal pTipoMovimiento As String)
        Try
            ' Nothing is written unless validaContenedores passes. That function returns False for
            ' any state other than V or L, so such a state always ends in the required-fields
            ' message.
            If validaContenedores() Then
                ' The count-based value is only a starting point, because each branch replaces it
                ' with the highest id plus one. A count can repeat an id after a deletion: with
                ' ids 1, 2 and 3, deleting 2 leaves a count of 2, and 2 + 1 = 3 is already taken.
                Dim idbuque As Integer = documentoPla.DS_Aux.CONTENEDORESEXPO.Count + documentoPla.DS_Aux.CONTENEDORESIMPO.Count + 1
                If pTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then
                    idbuque = obtieneMaximoCONTENEDORES() + 1
                    ' Numeric control values are stored as text, and the empty string fills the
                    ' column between the port name and the id.
                    documentoPla.DS_Aux.CONTENEDORESEXPO.AddCONTENEDORESEXPORow(Me.IdArea.Text, Me.IdProducto.Text, Me.IdPuerto.Text, Me.txtNumericPeso.Value.ToString, Me.cmbCapacidad.Text, _
                                                                                Me.txtNumericGanchos.Value.ToString, Me.cmdEstado.Value.ToString, Me.txtNumericCantidad.Value.ToString, Me.txtArea.Text, Me.txtProducto.Text, Me.txtPuerto.Text, "", idbuque, _
                                                                                Me.idmaniobrista.Text, Me.txtmaniobrista.Text)
                    ' Marks the new row as unchanged. The row must already be in the table before
                    ' buscarSeleccionImoDivision runs, because that routine finds the parent by
                    ' its NIDCONTENEDOR.
                    documentoPla.DS_Aux.CONTENEDORESEXPO.AcceptChanges()

                    'al agregar ejecuta procedimiento para ir a la siguiente pagina y seleccionar los materiales peligrosos 
                    buscarSeleccionImoDivision(idbuque)
                    ' Points the export binding source at the data set and the CONTENEDORESEXPO
                    ' member again after the insert. activaPeligrosos then receives the grid and
                    ' the name of the child table that holds the hazardous rows.
                    documentoPla.CONTENEDORESEXPOBindingSource.DataSource = documentoPla.DS_Aux
                    documentoPla.CONTENEDORESEXPOBindingSource.DataMember = "CONTENEDORESEXPO"
                    documentoPla.activaPeligrosos(documentoPla.GridContenedoresExpo, "CONTENEDORESEXPOIMO")

                ElseIf pTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
                    ' Import ids come from obtieneMaximoCONTENEDORESIMPO: with ids 4 and 9
                    ' present, the new container gets 10.
                    idbuque = obtieneMaximoCONTENEDORESIMPO() + 1
                    documentoPla.DS_Aux.CONTENEDORESIMPO.AddCONTENEDORESIMPORow(Me.IdArea.Text, Me.IdProducto.Text, Me.IdPuerto.Text, Me.txtNumericPeso.Value.ToString, Me.cmbCapacidad.Text, _
                                                                                Me.txtNumericGanchos.Value.ToString, Me.cmdEstado.Value.ToString, Me.txtNumericCantidad.Value.ToString, Me.txtArea.Text, Me.txtProducto.Text, Me.txtPuerto.Text, "", idbuque, _
                                                                                Me.idmaniobrista.Text, Me.txtmaniobrista.Text)

                    documentoPla.DS_Aux.CONTENEDORESIMPO.AcceptChanges()
                    'al agregar ejecuta procedimiento para ir a la siguiente pagina y seleccionar los materiales peligrosos
                    buscarSeleccionImoDivision(idbuque)
                    ' The import binding source is bound straight to the table rather than through
                    ' the data set and a member name.
                    documentoPla.CONTENEDORESIMPOBindingSource.DataSource = documentoPla.DS_Aux.CONTENEDORESIMPO
                    documentoPla.activaPeligrosos(documentoPla.GridContenedoresImpo, "CONTENEDORESIMPOIMO")
                End If

                ' These three calls run after validation whatever the movement type. The entered
                ' weight is added to the total with "+", the maniobrista is recorded in the
                ' RECINTOS table, and the controls are cleared. Clearing comes last because
                ' seleccionaAutomaticaDeManiobristas reads idmaniobrista and txtmaniobrista.
                contabilizaCargaTotal(Me.txtNumericPeso.Value, "+", pTipoMovimiento)
                seleccionaAutomaticaDeManiobristas(pTipoMovimiento)
                limpiarPantallaDeRegistro(gTipoCarga)
            Else
                MessageBox.Show("Verifique los Campos Requeridos")
            End If
        Catch ex As Exception
            ' Any exception raised by the steps above is shown as the form's standard error text,
            ' then the exception message on a new line.
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion + ":" + Chr(10) + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required fields for the state in cmdEstado. State V needs area, port and
    ''' maniobrista ids, a weight of zero or more, and at least one hook and one unit. State L needs
    ''' the same plus a product id. Any other state, or an exception, leaves the function at its
    ''' default result of False.
    ''' </summary>
    Private Function validaContenedores() As Boolean
        Try
            If Me.cmdEstado.Value.Equals("V") Then
                If Me.IdArea.Text.Length > 0 And Me.IdPuerto.Text.Length > 0 And Me.idmaniobrista.Text.Length > 0 And Me.txtNumericPeso.Value >= 0 And Me.txtNumericGanchos.Value > 0 And Me.txtNumericCantidad.Value > 0 Then
                    Return True
                Else
                    Return False
                End If
            ElseIf Me.cmdEstado.Value.Equals("L") Then
                If Me.IdArea.Text.Length > 0 And Me.IdPuerto.Text.Length > 0 And Me.txtNumericPeso.Value >= 0 And Me.idmaniobrista.Text.Length > 0 And Me.IdProducto.Text.Length > 0 And Me.txtNumericGanchos.Value > 0 And Me.txtNumericCantidad.Value > 0 Then
                    Return True
                Else
                    Return False
                End If
            End If
        Catch ex As Exception

        End Try
    End Function


    'funcion para agregar equipos 
    Private Sub agregarEquipos(ByVal pTipoMovimiento As String)
        Try
            ' Equipment needs only an equipment id and a quantity above zero. Unlike containers
            ' and vehicles, it is neither added to the weight total nor recorded in a RECINTOS
            ' table.
            If Me.IdEquipo.Text.Length > 0 And Me.txtNumericCantidad.Value > 0 Then
                If pTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then

                    ' The row holds the quantity as text, then the equipment id, the observations
                    ' and the equipment name.
                    documentoPla.DS_Aux.EQUIPOSEXPO.AddEQUIPOSEXPORow(Me.txtNumericCantidad.Value.ToString, Me.IdEquipo.Text, Me.txtObservaciones.Text, Me.txtEquipo.Text)
                    documentoPla.DS_Aux.EQUIPOSEXPO.AcceptChanges()
                    documentoPla.EQUIPOSEXPOBindingSource.DataSource = documentoPla.DS_Aux
                    documentoPla.EQUIPOSEXPOBindingSource.DataMember = "EQUIPOSEXPO"

                ElseIf pTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then

                    documentoPla.DS_Aux.EQUIPOSIMPO.AddEQUIPOSIMPORow(Me.txtNumericCantidad.Value.ToString, Me.IdEquipo.Text, Me.txtObservaciones.Text, Me.txtEquipo.Text)
                    documentoPla.DS_Aux.EQUIPOSIMPO.AcceptChanges()
                    documentoPla.EQUIPOSIMPOBindingSource.DataSource = documentoPla.DS_Aux
                    documentoPla.EQUIPOSIMPOBindingSource.DataMember = "EQUIPOSIMPO"

                End If
                limpiarPantallaDeRegistro(gTipoCarga)
            Else

                MessageBox.Show("Verifique los Campos Requeridos")
            End If

        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion + ":" + Chr(10) + ex.Message)
        End Try
    End Sub
    'funcion para agregar vehiculos

    Private Sub agregarVehiculos(ByVal pTipoMovimiento As String)
        Try
            ' Vehicles require product, maniobrista, brand, area and port ids. Quantity, hooks and
            ' weight are stored as entered with no range check, so a quantity of 0 is accepted
            ' here.
            If Me.IdProducto.Text.Length > 0 And Me.idmaniobrista.Text.Length > 0 And Me.IdMarca.Text.Length > 0 And Me.IdArea.Text.Length > 0 And Me.IdPuerto.Text.Length > 0 Then

                If pTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then
                    ' Modelo is copied as typed, and the empty string sits between the brand name
                    ' and the product name.
                    documentoPla.DS_Aux.VEHICULOSEXPO.AddVEHICULOSEXPORow(Me.txtNumericCantidad.Value.ToString, Me.txtNumericGanchos.Value.ToString, Me.IdArea.Text, Me.IdMarca.Text, _
                                                                              Me.Modelo.Text, Me.IdProducto.Text, Me.IdPuerto.Text, Me.txtNumericPeso.Value.ToString, Me.txtArea.Text, Me.txtMarca.Text, "", Me.txtProducto.Text, Me.txtPuerto.Text, _
                                                                              Me.idmaniobrista.Text, Me.txtmaniobrista.Text)
                    documentoPla.DS_Aux.VEHICULOSEXPO.AcceptChanges()
                    documentoPla.VEHICULOSEXPOBindingSource.DataSource = documentoPla.DS_Aux
                    documentoPla.VEHICULOSEXPOBindingSource.DataMember = "VEHICULOSEXPO"

                ElseIf pTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
                    documentoPla.DS_Aux.VEHICULOSIMPO.AddVEHICULOSIMPORow(Me.txtNumericCantidad.Value.ToString, Me.txtNumericGanchos.Value.ToString, Me.IdArea.Text, Me.IdMarca.Text, _
                                                                         Me.Modelo.Text, Me.IdProducto.Text, Me.IdPuerto.Text, Me.txtNumericPeso.Value.ToString, Me.txtArea.Text, Me.txtMarca.Text, "", Me.txtProducto.Text, Me.txtPuerto.Text, _
                                                                         Me.idmaniobrista.Text, Me.txtmaniobrista.Text)
                    documentoPla.DS_Aux.VEHICULOSIMPO.AcceptChanges()
                    documentoPla.VEHICULOSIMPOBindingSource.DataSource = documentoPla.DS_Aux
                    documentoPla.VEHICULOSIMPOBindingSource.DataMember = "VEHICULOSIMPO"
                End If

                ' Same ending as for containers: add the weight, record the maniobrista, then
                ' clear the controls.
                contabilizaCargaTotal(Me.txtNumericPeso.Value, "+", pTipoMovimiento)
                seleccionaAutomaticaDeManiobristas(pTipoMovimiento)
                limpiarPantallaDeRegistro(gTipoCarga)
            Else
                MessageBox.Show("Verifique los Campos Requeridos")
            End If

        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion + ":" + Chr(10) + ex.Message)
        End Try
    End Sub


    Private Sub btnNuevoEquipos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Clears every control on the form, then re-enables only the inputs an equipment entry
        ' uses. The import variant below does exactly the same.
        limpiarControles(Me)
        Me.txtEquipo.Enabled = True
        Me.btnBuscarEquipo.Enabled = True
        Me.txtNumericCantidad.Enabled = True
        Me.txtObservaciones.Enabled = True
    End Sub
    Private Sub btnNuevoEquiposimpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        limpiarControles(Me)
        Me.txtEquipo.Enabled = True
        Me.btnBuscarEquipo.Enabled = True
        Me.txtNumericCantidad.Enabled = True
        Me.txtObservaciones.Enabled = True
    End Sub

    Private Sub btnBuscarEquipo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarEquipo.Click
        Dim Listacolecc As Collection
        Listacolecc = New Collection
        ' busquedaEnCatalogo returns a 1-based Collection, and for EQUIPOS item 1 becomes the id
        ' and item 2 the description. A Nothing result or an empty collection leaves both fields
        ' unchanged.
        Listacolecc = busquedaEnCatalogo("EQUIPOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not Listacolecc Is Nothing Then
            If Listacolecc.Count > 0 Then
                Me.IdEquipo.Text = Listacolecc.Item(1)
                Me.txtEquipo.Text = Listacolecc.Item(2)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting the whole value on focus lets typing replace it instead of inserting into it. The
    ''' two handlers below do the same for quantity and weight.
    ''' </summary>
    Private Sub txtNumericGanchos_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtNumericGanchos.GotFocus
        Me.txtNumericGanchos.SelectAll()
    End Sub
    Private Sub txtNumericCantidad_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtNumericCantidad.GotFocus
        Me.txtNumericCantidad.SelectAll()
    End Sub

    Private Sub txtNumericPeso_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtNumericPeso.GotFocus
        Me.txtNumericPeso.SelectAll()
    End Sub

    Private Sub tlbarBtnGrabar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbarBtnGrabar.Click
        ' Saving is passed on with the form-wide cargo and movement types, so this one button
        ' serves every entry mode.
        seleccionGuardarRegistro(gTipoCarga, gTipoMovimiento)
    End Sub

    Private Sub PlaneacionMercancias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On load, the hazardous-class binding source is bound to the IMODIVISION catalog table
        ' held by FPrincipal.
        IMODIVISIONBindingSource.DataSource = FPrincipal.DS_CATALOGOS.IMODIVISION
    End Sub

    ''' <summary>
    ''' Walks every row of DGIMOS, where pRenglon is the id of the parent row just added. A DBNull
    ''' checkbox has never been set and is skipped. Only cells holding True produce a child row. The
    ''' cargo and movement types come from gTipoCarga and gTipoMovimiento, not from the caller.
    ''' </summary>
    Private Sub buscarSeleccionImoDivision(ByVal pRenglon As Integer)
        Try
            Dim gridAgregado As Integer = 0

            For i = 0 To Me.DGIMOS.Rows.Count - 1
                If Not IsDBNull(Me.DGIMOS.Rows(i).Cells("CHECKBOX").Value) Then
                    If Me.DGIMOS.Rows(i).Cells("CHECKBOX").Value = True Then
                        agregarImoDivision(gTipoMovimiento, gTipoCarga, Me.DGIMOS.Rows(i), pRenglon)
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub limpiarSeleccionImoDivision()
        Try
            Dim gridAgregado As Integer = 0

            ' Sets every checkbox to False, whether it held a value or DBNull, so no class stays
            ' ticked for the next entry.
            For i = 0 To Me.DGIMOS.Rows.Count - 1
                If Not IsDBNull(Me.DGIMOS.Rows(i).Cells("CHECKBOX").Value) Then
                    Me.DGIMOS.Rows(i).Cells("CHECKBOX").Value = False
                Else
                    Me.DGIMOS.Rows(i).Cells("CHECKBOX").Value = False
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one hazardous-class child row to the table matching the cargo and movement types. The
    ''' parent is found with a filter such as NIDCONTENEDOR=10 for container id 10, or NIDCARGA=10
    ''' for loose cargo. Grid cells 1, 2 and 3 fill the first three columns and cell 0 the fourth,
    ''' and the parent row goes last to link the child. If no parent matches, renglonPadre(0)
    ''' throws, the message box shows the error, and nothing is added. Any other combination of
    ''' types adds nothing.
    ''' </summary>
    Private Sub agregarImoDivision(ByVal pTipoMovimiento As String, ByVal pTipoCarga As String, ByVal pRow As Infragistics.Win.UltraWinGrid.UltraGridRow, ByVal pRenglon As String)
        Try
            Dim renglonPadre() As DataRow
            If pTipoCarga = PAR_ControlMensajes.PlaneacionCargaContenedor Then
                If pTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then
                    renglonPadre = documentoPla.DS_Aux.CONTENEDORESEXPO.Select("NIDCONTENEDOR=" & pRenglon.ToString)
                    documentoPla.DS_Aux.CONTENEDORESEXPOIMO.AddCONTENEDORESEXPOIMORow(pRow.Cells(1).Value, pRow.Cells(2).Value, pRow.Cells(3).Value.ToString, _
                                                                                      pRow.Cells(0).Value.ToString, renglonPadre(0))
                    documentoPla.DS_Aux.CONTENEDORESEXPOIMO.AcceptChanges()
                ElseIf pTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
                    renglonPadre = documentoPla.DS_Aux.CONTENEDORESIMPO.Select("NIDCONTENEDOR=" & pRenglon.ToString)
                    documentoPla.DS_Aux.CONTENEDORESIMPOIMO.AddCONTENEDORESIMPOIMORow(pRow.Cells(1).Value, pRow.Cells(2).Value, pRow.Cells(3).Value.ToString, _
                                                                                      pRow.Cells(0).Value.ToString, renglonPadre(0))
                    documentoPla.DS_Aux.CONTENEDORESIMPOIMO.AcceptChanges()
                End If
            ElseIf pTipoCarga = PAR_ControlMensajes.PlaneacionCargaSuelta Then
                If pTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then
                    renglonPadre = documentoPla.DS_Aux.CARGASUEXPO.Select("NIDCARGA=" & pRenglon.ToString)
                    documentoPla.DS_Aux.CARGASUEXPOIMO.AddCARGASUEXPOIMORow(pRow.Cells(1).Value, pRow.Cells(2).Value, pRow.Cells(3).Value.ToString, _
                                                                            pRow.Cells(0).Value.ToString, renglonPadre(0))
                    documentoPla.DS_Aux.CARGASUEXPOIMO.AcceptChanges()

                ElseIf pTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
                    renglonPadre = documentoPla.DS_Aux.CARGASUIMPO.Select("NIDCARGA=" & pRenglon)
                    documentoPla.DS_Aux.CARGASUIMPOIMO.AddCARGASUIMPOIMORow(pRow.Cells(1).Value, pRow.Cells(2).Value, pRow.Cells(3).Value.ToString, _
                                                                            pRow.Cells(0).Value.ToString, renglonPadre(0))
                    documentoPla.DS_Aux.CARGASUIMPOIMO.AcceptChanges()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub tlbLimpiar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tlbLimpiar.Click
        ' Clears the entry state of every cargo type, then prepares a fresh entry for the current
        ' gTipoCarga.
        limpiarTodosTipoCarga()
        seleccionaNuevoRegistro(gTipoCarga)
    End Sub

    Private Sub btnBuscarManiobrista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarManiobrista.Click
        BuscarManiobristas()
    End Sub


    Private Sub BuscarManiobristas()
        Dim Listacolecc As Collection
        Listacolecc = New Collection
        ' In a RECINTOS result the id is item 3 and the name is item 2. An empty collection shows
        ' the validation message, while a Nothing result is ignored.
        Listacolecc = busquedaEnCatalogo("RECINTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If Not Listacolecc Is Nothing Then
            If Listacolecc.Count > 0 Then
                Me.idmaniobrista.Text = Listacolecc.Item(3)
                txtmaniobrista.Text = Listacolecc.Item(2)
            Else
                MessageBox.Show(PAR_ControlMensajes.MensajeErrorEnValidacion)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds the maniobrista in idmaniobrista to RECINTOSIMPO for imports, or to RECINTOSEXPO for
    ''' any other movement type. The row is added only when no existing row has that NID, so three
    ''' containers with maniobrista 12 yield one row. The match uses Equals between the stored NID
    ''' and the text. An empty id does nothing; otherwise the table is rebound whether or not a row
    ''' was added.
    ''' </summary>
    Private Sub seleccionaAutomaticaDeManiobristas(ByVal pTipoMovimiento As String)
        Dim existeRegistro As Boolean = False
        Dim NID As String = ""
        Dim Nombre As String = ""
        Dim renglonesPadres() As DataRow
        Dim renglonPadre As DataRow
        Try
            If Me.idmaniobrista.TextLength > 0 Then
                If pTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
                    renglonesPadres = documentoPla.DS_Aux.RECINTOSIMPO.Select()
                    For Each renglonPadre In renglonesPadres
                        If renglonPadre("NID").Equals(Me.idmaniobrista.Text) Then
                            existeRegistro = True
                        End If
                    Next
                    NID = idmaniobrista.Text
                    Nombre = txtmaniobrista.Text
                    If existeRegistro = False Then
                        documentoPla.DS_Aux.RECINTOSIMPO.AddRECINTOSIMPORow(NID, Nombre)
                        documentoPla.DS_Aux.RECINTOSIMPO.AcceptChanges()
                    End If
                    documentoPla.RECINTOSIMPOBindingSource.DataSource = documentoPla.DS_Aux.RECINTOSIMPO
                Else
                    renglonesPadres = documentoPla.DS_Aux.RECINTOSEXPO.Select()
                    For Each renglonPadre In renglonesPadres
                        If renglonPadre("NID").Equals(Me.idmaniobrista.Text) Then
                            existeRegistro = True
                        End If
                    Next
                    NID = idmaniobrista.Text
                    Nombre = txtmaniobrista.Text
                    If existeRegistro = False Then
                        documentoPla.DS_Aux.RECINTOSEXPO.AddRECINTOSEXPORow(NID, Nombre)
                        documentoPla.DS_Aux.RECINTOSEXPO.AcceptChanges()
                    End If
                    documentoPla.RECINTOSEXPOBindingSource.DataSource = documentoPla.DS_Aux.RECINTOSEXPO
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Error en selección Automática de Recintos")
        End Try
    End Sub

    Private Sub gridMercancia_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridMercancia.DoubleClickRow
        ' Double-clicking a row of gridMercancia passes control to mostrarInformacion.
        mostrarInformacion()
    End Sub
End Class
