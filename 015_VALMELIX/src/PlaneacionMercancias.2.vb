' Captures one planning entry (container, loose cargo, vehicle or equipment) for a parent planning
' document and writes it into that document's dataset. Init2 stores the parent, its dataset and
' the movement and cargo-type strings in form fields, lays out the controls for that cargo type
' and binds MercanciaPlanBindingSource to the matching import or export table. On save, a
' loose-cargo entry is validated, appended to the parent's import or export table under the next
' id, rebound to the parent's grid and added to the parent's tonnage total, and then the per-type
' fields are cleared. Every handler reads documentoPla, gTipoMovimiento and gTipoCarga, so Init2
' has to run before the form is used.
Imports System.Windows.Forms
Imports Infragistics.Win
Partial Public Class PlaneacionMercancias
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Callers must pass the planning document as pParent, because its dataset and its binding
    ''' sources are reached through it; the document state and document object are not read here.
    ''' </summary>
    Public Sub Init2(ByVal penumEstadoDoc As mdlGenerales.enumEstadoDeDocumento, Optional ByVal pObjDocumento As clDocumento = Nothing, Optional ByVal pParent As Object = Nothing, Optional ByVal pTipoCarga As String = "", Optional ByVal pTipoMovimiento As String = "")

        Call mdlGenerales.limpiarControles(Me)
        ' DS_Aux is read late-bound from the Object parameter, so pParent must not be Nothing and
        ' must expose that member; the CType on the next line then requires it to be a
        ' documentoPlaneacion.
        DS_Auxiliar = pParent.DS_Aux
        documentoPla = CType(pParent, documentoPlaneacion)

        ' Set before seleccionaNuevoRegistro because every organiza routine builds the group
        ' caption from gTipoMovimiento.
        gTipoMovimiento = pTipoMovimiento

        '--------------------Se limpian los controles del grupo de datos------------------
        gTipoCarga = pTipoCarga
        ' This clears the controls again and then enables or rearranges them for the cargo type;
        ' the data source is bound only afterwards, once both type fields are set.
        Call Me.seleccionaNuevoRegistro(pTipoCarga)
        ' se limpian los combos y los check de marca de Imo y DIvision
        Me.limpiarSeleccionImoDivision()
        Call Me.inicializaDataSources()
    End Sub
    ''' <summary>
    ''' Picks the dataset table from the movement and cargo type: import plus loose cargo gives
    ''' "CARGASUIMPO", and export plus containers gives "CONTENEDORESEXPO".
    ''' </summary>
    Private Sub inicializaDataSources()
        ' Stays empty when the movement is neither import nor export or the cargo type matches no
        ' case, so no table is selected.
        Dim vlstrDataMember As String = ""


        ' The source is assigned before DataMember, because the member name has to refer to a
        ' table in the current source.
        Me.MercanciaPlanBindingSource.DataSource = DS_Auxiliar

        If gTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
            Select Case gTipoCarga
                Case PAR_ControlMensajes.PlaneacionAgenteAduanal
                    vlstrDataMember = "AGADUANALIMPO"
                Case PAR_ControlMensajes.PlaneacionCargaContenedor
                    vlstrDataMember = "CONTENEDORESIMPO"
                Case PAR_ControlMensajes.PlaneacionCargaSuelta
                    vlstrDataMember = "CARGASUIMPO"
                Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                    vlstrDataMember = "VEHICULOSIMPO"
                Case PAR_ControlMensajes.PlaneacionEquipos
                    vlstrDataMember = "EQUIPOSIMPO"
                Case PAR_ControlMensajes.PlaneacionManiobrista
                    vlstrDataMember = "MANIOBRISTASIMPO"
                Case PAR_ControlMensajes.PlaneacionNavieras
                    vlstrDataMember = "NAVIERAIMPO"

                ' A literal string, unlike the other cases, which compare against
                ' PAR_ControlMensajes constants.
                Case "RECINTOS"
                    vlstrDataMember = "RECINTOSIMPO"
            End Select
        ElseIf gTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then

            Select Case gTipoCarga
                Case PAR_ControlMensajes.PlaneacionAgenteAduanal
                    vlstrDataMember = "AGADUANALEXPO"
                Case PAR_ControlMensajes.PlaneacionCargaContenedor
                    vlstrDataMember = "CONTENEDORESEXPO"
                Case PAR_ControlMensajes.PlaneacionCargaSuelta
                    vlstrDataMember = "CARGASUEXPO"
                Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                    vlstrDataMember = "VEHICULOSEXPO"
                Case PAR_ControlMensajes.PlaneacionEquipos
                    vlstrDataMember = "EQUIPOSEXPO"
                Case PAR_ControlMensajes.PlaneacionManiobrista
                    vlstrDataMember = "MANIOBRISTASEXPO"
                Case PAR_ControlMensajes.PlaneacionNavieras
                    vlstrDataMember = "NAVIERAEXPO"

                Case "RECINTOS"
                    vlstrDataMember = "RECINTOSEXPO"
            End Select

        End If

        Me.MercanciaPlanBindingSource.DataMember = vlstrDataMember
    End Sub

    ''' <summary>
    ''' Only replaces the parent reference, with no clearing or rebinding; the cast throws if the
    ''' argument is some other type, and leaves documentoPla as Nothing when nothing is passed.
    ''' </summary>
    Public Sub Objetodeclarado(Optional ByVal pParent As Object = Nothing)
        documentoPla = CType(pParent, documentoPlaneacion)
    End Sub
    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' The catalog search returns a 1-based Collection holding the chosen id in item 1 and its
    ''' description in item 2; when it returns Nothing or an empty collection, the current fields
    ''' are kept.
    ''' </summary>
    Private Sub btnBuscarProducto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarProducto.Click
        Dim vlCollec As New Collection

        vlCollec = busquedaEnCatalogo("PRODUCTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not vlCollec Is Nothing AndAlso vlCollec.Count > 0 Then
            IdProducto.Text = vlCollec(1)
            txtProducto.Text = vlCollec(2)
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the product search, filling the brand id and name used by vehicle entries.
    ''' </summary>
    Private Sub btnBuscarMarca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarMarca.Click
        Dim vlCollec As New Collection

        vlCollec = busquedaEnCatalogo("MARCAS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not vlCollec Is Nothing AndAlso vlCollec.Count > 0 Then
            IdMarca.Text = vlCollec(1)
            txtMarca.Text = vlCollec(2)
        End If
    End Sub

    Private Sub btnBuscarArea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarArea.Click
        Dim vlCollec As New Collection

        vlCollec = busquedaEnCatalogo("AREAS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not vlCollec Is Nothing AndAlso vlCollec.Count > 0 Then
            IdArea.Text = vlCollec(1)
            txtArea.Text = vlCollec(2)
        End If
    End Sub

    Private Sub btnBuscarPuerto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarPuerto.Click
        Dim vlCollec As New Collection

        vlCollec = busquedaEnCatalogo("PUERTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not vlCollec Is Nothing AndAlso vlCollec.Count > 0 Then
            IdPuerto.Text = vlCollec(1)
            txtPuerto.Text = vlCollec(2)
        End If
    End Sub

    ''' <summary>
    ''' Fills the product fields exactly as btnBuscarProducto_Click does; no Handles clause is
    ''' attached here.
    ''' </summary>
    Private Sub btnBuscarModelo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim vlCollec As New Collection

        vlCollec = busquedaEnCatalogo("PRODUCTOS", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not vlCollec Is Nothing AndAlso vlCollec.Count > 0 Then
            IdProducto.Text = vlCollec(1)
            txtProducto.Text = vlCollec(2)
        End If
    End Sub
#Region "Control de Bitacora"

    ''' <summary>
    ''' Only containers, loose cargo, vehicles and equipment rearrange the screen; any other cargo
    ''' type keeps the cleared layout. Errors are shown in a message box and not raised to the
    ''' caller.
    ''' </summary>
    Private Sub seleccionaNuevoRegistro(ByVal pTipoCarga As String)
        Try
            Call mdlGenerales.limpiarControles(Me)

            Select Case pTipoCarga
                Case PAR_ControlMensajes.PlaneacionCargaContenedor
                    Call organizaContenedores()
                Case PAR_ControlMensajes.PlaneacionCargaSuelta
                    Call organizaCargaSuelta()
                Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                    Call organizaVehiculos()

                Case PAR_ControlMensajes.PlaneacionEquipos
                    Call organizaEquipos()

            End Select
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & vbLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Each branch passes the form's gTipoMovimiento set by Init2 to the add routine, so the import
    ''' or export table it writes is fixed by the movement the form was opened with.
    ''' </summary>
    Private Sub seleccionGuardarRegistro(ByVal pTipoCarga As String, ByVal pTipoMovimiento As String)
        Try

            Select Case pTipoCarga
                Case PAR_ControlMensajes.PlaneacionCargaContenedor
                    Call agregarContenedores(gTipoMovimiento)

                Case PAR_ControlMensajes.PlaneacionCargaSuelta
                    Call agregarCargaSuelta(gTipoMovimiento)


                Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                    Call agregarVehiculos(gTipoMovimiento)

                Case PAR_ControlMensajes.PlaneacionEquipos
                    Call agregarEquipos(gTipoMovimiento)

            End Select
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & vbLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets only the fields that change from one entry to the next, so for loose cargo the area,
    ''' stevedore and hook count stay filled for the next row; the IMO and division selection is
    ''' cleared for every type.
    ''' </summary>
    Private Sub limpiarPantallaDeRegistro(ByVal pTipoCarga As String)
        Try
            Select Case pTipoCarga
                Case PAR_ControlMensajes.PlaneacionCargaContenedor
                    Call limpiarFormaContenedores()

                Case PAR_ControlMensajes.PlaneacionCargaSuelta
                    Call limpiarFormaCargaSuelta()

                Case PAR_ControlMensajes.PlaneacionCargaVehiculos
                    Call limpiarFormaVehiculos()

                Case PAR_ControlMensajes.PlaneacionEquipos
                    Call limpiarFormaEquipos()
            End Select
            Call limpiarSeleccionImoDivision()
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & vbLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The packaging is fixed to id 1 with the text "CONTENEDOR", and the packaging search is not
    ''' enabled here, so a container entry cannot change it.
    ''' </summary>
    Private Sub organizaContenedores()
        btnBuscarProducto.Enabled = True

        btnBuscarArea.Enabled = True

        btnBuscarPuerto.Enabled = True
        btnBuscarManiobrista.Enabled = True
        IdEmbalaje.Text = 1
        Me.txtEmbalaje.Text = "CONTENEDOR"

        '-----se activan los campos de datos 
        Me.cmdEstado.Enabled = True
        Me.cmbCapacidad.Enabled = True
        Me.txtNumericGanchos.Enabled = True
        Me.txtNumericPeso.Enabled = True
        Me.txtNumericCantidad.Enabled = True
        Me.DGIMOS.Enabled = True

        ' Any movement other than export is captioned as import.
        grpCuerpo1.Text = "Carga Contenerizada " & IIf(gTipoMovimiento.Equals(PAR_ControlMensajes.PlaneacionExportacion), "Exportación", "Importación")
    End Sub

    Private Sub organizaVehiculos()

        ' Vehicles reuse the hooks numeric field, labelled as ramps.
        LblGanchos.Text = "Rampas"
        Me.txtNumericGanchos.Enabled = True
        Me.txtNumericCantidad.Enabled = True
        Me.txtNumericPeso.Enabled = True
        btnBuscarArea.Enabled = True

        btnBuscarManiobrista.Enabled = True

        btnBuscarMarca.Enabled = True
        btnBuscarProducto.Enabled = True
        btnBuscarPuerto.Enabled = True
        btnBuscarEmbalaje.Enabled = True

        '---------------Inicializa campos-----------------------------------------
        IdEmbalaje.Text = 109 ' VEHICULO
        Me.txtEmbalaje.Text = "VEHICULO"

        grpCuerpo1.Text = "Vehiculos " & IIf(gTipoMovimiento.Equals(PAR_ControlMensajes.PlaneacionExportacion), "Exportación", "Importación")


    End Sub

    ''' <summary>
    ''' Hides every control through ocultaControles, then shows only the equipment, quantity and
    ''' observation fields and the toolbar buttons, moving each into the position of a hidden
    ''' control: equipment takes the packaging slot, quantity takes the product slot, and
    ''' observations sit under the area label.
    ''' </summary>
    Private Sub organizaEquipos()
        Call mdlGenerales.ocultaControles(Me)
        lblequipos2.Visible = True
        Me.txtEquipo.Visible = True
        Me.btnBuscarEquipo.Visible = True
        btnBuscarEquipo.Enabled = True
        lblequipos2.Location = lblEmbalaje.Location
        Me.txtEquipo.Location = txtEmbalaje.Location
        btnBuscarEquipo.Location = btnBuscarEmbalaje.Location
        '-----------------------hay que poner visible los campos de cantidad y observaciones
        txtNumericCantidad.Enabled = True
        txtNumericCantidad.Visible = True
        lblCantidad.Visible = True
        txtNumericCantidad.Location = txtProducto.Location
        lblCantidad.Location = LblProducto.Location

        LObservaciones.Visible = True
        txtObservaciones.Visible = True
        LObservaciones.Location = LblArea.Location
        txtObservaciones.Location = LblPuerto.Location
        ' Width 300 and height taken from the IMO grid less 28 pixels, so the box fills roughly
        ' the space the grid used.
        txtObservaciones.Size = New Size(300, DGIMOS.Size.Height - 28)

        tlbarBtnCerrar.Visible = True
        tlbarBtnGrabar.Visible = True

        ' The form is shrunk because only a few controls remain visible.
        Me.Size = New Size(341, 329)
        grpCuerpo1.Text = "Equipos " & IIf(gTipoMovimiento.Equals(PAR_ControlMensajes.PlaneacionExportacion), "Exportación", "Importación")
    End Sub

    ''' <summary>
    ''' Loose cargo enables the packaging search without presetting it, and leaves the container
    ''' state and capacity controls disabled.
    ''' </summary>
    Private Sub organizaCargaSuelta()

        btnBuscarProducto.Enabled = True

        btnBuscarPuerto.Enabled = True
        btnBuscarManiobrista.Enabled = True

        btnBuscarEmbalaje.Enabled = True
        btnBuscarArea.Enabled = True
        Me.txtNumericGanchos.Enabled = True
        Me.txtNumericCantidad.Enabled = True
        Me.txtNumericPeso.Enabled = True
        Me.DGIMOS.Enabled = True
        grpCuerpo1.Text = "Carga Suelta " & IIf(gTipoMovimiento.Equals(PAR_ControlMensajes.PlaneacionExportacion), "Exportación", "Importación")
    End Sub

    ''' <summary>
    ''' The area, stevedore and hook count are left as they are, which allows several loose-cargo
    ''' rows to be entered in a row.
    ''' </summary>
    Private Sub limpiarFormaCargaSuelta()
        IdEmbalaje.Text = ""
        IdProducto.Text = ""
        IdPuerto.Text = ""
        txtNumericCantidad.Value = 0
        txtNumericPeso.Value = 0

        txtEmbalaje.Text = ""
        txtProducto.Text = ""
        txtPuerto.Text = ""

    End Sub

    ''' <summary>
    ''' Clears the fields of every cargo type at once; here the container state is reset to 0, while
    ''' limpiarFormaContenedores sets it to "L".
    ''' </summary>
    Private Sub limpiarTodosTipoCarga()
        IdArea.Text = ""
        IdProducto.Text = ""
        IdPuerto.Text = ""
        idmaniobrista.Text = ""
        txtNumericPeso.Value = 0

        Me.cmbCapacidad.Text = ""
        Me.txtNumericGanchos.Value = 0
        Me.cmdEstado.Value = 0
        Me.txtNumericCantidad.Value = 0

        txtArea.Text = ""
        txtProducto.Text = ""
        txtPuerto.Text = ""
        txtmaniobrista.Text = ""

        IdEmbalaje.Text = ""
        txtEmbalaje.Text = ""

        IdEquipo.Text = ""
        txtObservaciones.Text = ""
        txtEquipo.Text = ""

        IdMarca.Text = ""
        Modelo.Text = ""
        txtNumericPeso.Value = 0
        txtMarca.Text = ""

    End Sub
    ''' <summary>
    ''' Product, area, port and stevedore are kept between container entries; only weight, capacity,
    ''' state and quantity reset.
    ''' </summary>
    Private Sub limpiarFormaContenedores()
        Me.txtNumericPeso.Value = 0
        Me.cmbCapacidad.Text = ""
        Me.cmdEstado.Value = "L"
        Me.txtNumericCantidad.Value = 0
    End Sub


    ''' <summary>
    ''' Clears the equipment fields and the quantity, which are the only inputs shown in the
    ''' equipment layout.
    ''' </summary>
    Private Sub limpiarFormaEquipos()
        Me.txtNumericCantidad.Value = 0

        IdEquipo.Text = ""
        txtObservaciones.Text = ""
        txtEquipo.Text = ""
    End Sub

    ''' <summary>
    ''' Weight is reset along with the brand and model; ramps, area and port are kept.
    ''' </summary>
    Private Sub limpiarFormaVehiculos()

        Me.txtNumericCantidad.Value = 0

        IdMarca.Text = ""
        Modelo.Text = ""
        txtNumericPeso.Value = 0
        txtMarca.Text = ""
    End Sub

    Private Sub tlbarBtnRechazar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Init2(mdlGenerales.enumEstadoDeDocumento.Nuevo)
    End Sub


    ''' <summary>
    ''' Lets loose-cargo and vehicle entries override the preset packaging with any catalog entry.
    ''' </summary>
    Private Sub btnBuscarEmbalaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarEmbalaje.Click
        Dim vlCollec As New Collection

        vlCollec = busquedaEnCatalogo("EMBALAJES", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)

        If Not vlCollec Is Nothing AndAlso vlCollec.Count > 0 Then
            IdEmbalaje.Text = vlCollec(1)
            txtEmbalaje.Text = vlCollec(2)
        End If
    End Sub


    ''' <summary>
    ''' Adds one loose-cargo row to the parent's export or import table, depending on
    ''' pTipoMovimiento, then updates the parent's grid, its tonnage total and its stevedore
    ''' selection.
    ''' </summary>
    Private Sub agregarCargaSuelta(ByVal pTipoMovimiento As String)
        Dim pIdMaximoarea As Integer

        Try
            ' Every id field must be non-empty and weight, hooks and quantity must be positive;
            ' the non-short-circuit And evaluates all of the conditions before deciding.
            If IdProducto.Text.Length > 0 And IdEmbalaje.Text.Length > 0 And IdArea.Text.Length > 0 And _
               IdPuerto.Text.Length > 0 And idmaniobrista.Text.Length > 0 And txtNumericPeso.Value > 0 And _
               txtNumericGanchos.Value > 0 And txtNumericCantidad.Value > 0 Then

                If pTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then
                    ' The new row id is one more than the value obtieneMaximoCARGASU returns, so a
                    ' largest existing id of 3 gives 4; the same id links the row to its IMO and
                    ' division selections.
                    pIdMaximoarea = obtieneMaximoCARGASU() + 1
                    documentoPla.DS_Aux.CARGASUEXPO.AddCARGASUEXPORow(IdArea.Text, IdEmbalaje.Text, IdProducto.Text, IdPuerto.Text, txtNumericCantidad.Value.ToString, txtNumericGanchos.Value.ToString, txtNumericPeso.Value.ToString, txtArea.Text, txtEmbalaje.Text, txtProducto.Text, txtPuerto.Text, "", pIdMaximoarea, idmaniobrista.Text, txtmaniobrista.Text)
                    ' AcceptChanges marks the new row as unchanged right away, so it is not
                    ' reported as a pending insert in the table's changes.
                    documentoPla.DS_Aux.CARGASUEXPO.AcceptChanges()
                    buscarSeleccionImoDivision(pIdMaximoarea)

                    ' Reassigning the parent's binding source makes its grid show the table,
                    ' including the row just added.
                    documentoPla.CARGASUBindingSource.DataSource = documentoPla.DS_Aux.CARGASUEXPO() 'la bindea en el control donde se va a actualizar
                    documentoPla.activaPeligrosos(documentoPla.GridCargaSuExpo, "CARGASUEXPOIMO")

                ElseIf pTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
                    pIdMaximoarea = obtieneMaximoCARGASUIMPO() + 1
                    documentoPla.DS_Aux.CARGASUIMPO.AddCARGASUIMPORow(IdArea.Text, IdEmbalaje.Text, IdProducto.Text, IdPuerto.Text, txtNumericCantidad.Value.ToString, txtNumericGanchos.Value.ToString, txtNumericPeso.Value.ToString, txtArea.Text, txtEmbalaje.Text, txtProducto.Text, txtPuerto.Text, "", pIdMaximoarea, idmaniobrista.Text, txtmaniobrista.Text)
                    documentoPla.DS_Aux.CARGASUIMPO.AcceptChanges()
                    buscarSeleccionImoDivision(pIdMaximoarea)

                    documentoPla.CARGASUIMPOBindingSource.DataSource = documentoPla.DS_Aux.CARGASUIMPO() 'la bindea en el control donde se va a actualizar
                    documentoPla.activaPeligrosos(documentoPla.GridCargaSuImpo, "CARGASUIMPOIMO")
                End If
                '''''''''''''''''  se requiere que se acumulen las toneladas.    ''''''''''''''''''''''''''''''''''''''''
                contabilizaCargaTotal(txtNumericPeso.Value, "+", pTipoMovimiento)

                seleccionaAutomaticaDeManiobristas(pTipoMovimiento)

                ' Clearing runs only after the row, tonnage and stevedore updates, because they
                ' all read the entry fields.
                Call limpiarPantallaDeRegistro(gTipoCarga)
            Else
                ' On failed validation nothing is written and the fields are kept, so the user can
                ' complete them.
                MessageBox.Show("Verifique los Campos Requeridos")
            End If
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & vbLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' "+" adds the weight; any other operator subtracts it, but only when the current total is
    ''' above zero, so with a total of 0, removing 5 leaves it at 0. Any movement other than export
    ''' updates the import total.
    ''' </summary>
    Private Sub contabilizaCargaTotal(ByVal pPeso As Double, ByVal pOperador As String, ByVal pTipoMovimiento As String)
        Try
            If pTipoMovimiento.Equals(PAR_ControlMensajes.PlaneacionExportacion) Then
                If pOperador.Equals("+") Then
                    documentoPla.txtNumericToneladasTotalExpo.Value += pPeso
                Else
                    If documentoPla.txtNumericToneladasTotalExpo.Value > 0 Then
                        documentoPla.txtNumericToneladasTotalExpo.Value -= pPeso

                    End If

                End If

            Else
                If pOperador.Equals("+") Then
                    documentoPla.txtnumerictoneladastotalimpo.Value += pPeso
                Else
                    If documentoPla.txtnumerictoneladastotalimpo.Value > 0 Then
                        documentoPla.txtnumerictoneladastotalimpo.Value -= pPeso
                    End If
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion & ":" & vbLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Scans only the export container table for the largest NIDCONTENEDOR. Because the running
    ''' maximum starts at 0, an empty table returns 0, and ids 2, 7 and 4 return 7, so the next id
    ''' would be 8. With no declared return type the function returns Object.
    ''' </summary>
    Private Function obtieneMaximoCONTENEDORES()
        Dim pid As Integer
        Dim lmaximo As Integer
        Dim fila As DataRow

        lmaximo = 0
        pid = 0

        For Each fila In documentoPla.DS_Aux.CONTENEDORESEXPO.Select
            pid = fila("NIDCONTENEDOR")
            If pid > lmaximo Then
                lmaximo = pid
            End If
        Next
        obtieneMaximoCONTENEDORES = lmaximo
    End Function
#End Region
End Class
