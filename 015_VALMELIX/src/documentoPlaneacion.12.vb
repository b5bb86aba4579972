' Form event handlers for a planning document with parallel export and import sides, all working
' on the typed dataset DS_Aux and the globals gobjDocumento, gobjPlaneacion,
' gobjPlaneacionExpediente and gEstadoDocumentoActual. Delete buttons remove the active grid row
' from its table, and deleting an import container also removes its IMO rows and can drop the
' company's recinto through EliminaAutomaticaDeManiobristas. Each trio of percentage fields is
' checked on Validated so their sum stays within 100, and grid rows with IMO child data are
' painted as hazardous. Copying reloads the current document and shows it as a new unsaved one,
' and the Editar buttons route through editarCarga to a modal PlaneacionMercancias dialog.
Imports VALMELIX.WSEDIV2ControlEJB
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl


Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Removes the active import container together with its IMO rows, takes its weight off the
    ''' import tonnage total, and then checks whether the container's company still needs its
    ''' recinto. With no active row, ActiveRow.Cells throws, and the catch shows the row-selection
    ''' message instead of the empty-list one.
    ''' </summary>
    Private Sub btnBorrarContenedoresImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarContenedoresImpo.Click
        Dim dr As DataRow
        Dim drs() As DataRow
        Dim lstrnidEmpresaABorrar As String = ""
        Try
            If CONTENEDORESIMPOBindingSource.Count > 0 Then
                ' The filter is built by concatenation, so NIDCONTENEDOR 15 gives
                ' "NIDCONTENEDOR=15". This unquoted form only works while the column holds
                ' numbers.
                drs = DS_Aux.CONTENEDORESIMPOIMO.Select("NIDCONTENEDOR=" & GridContenedoresImpo.ActiveRow.Cells("NIDCONTENEDOR").Value.ToString)
                For Each dr In drs
                    DS_Aux.CONTENEDORESIMPOIMO.RemoveCONTENEDORESIMPOIMORow(dr)
                    ' AcceptChanges runs after each removal, so the IMO table has no pending
                    ' changes left at the end of the loop.
                    DS_Aux.CONTENEDORESIMPOIMO.AcceptChanges()
                Next
                ' The weight is only subtracted while the total is above zero. For example, a
                ' total of 30 with PESO 12 leaves 18, while a total of 0 stays 0.
                If txtnumerictoneladastotalimpo.Value > 0 Then
                    txtnumerictoneladastotalimpo.Value -= GridContenedoresImpo.ActiveRow.Cells("PESO").Value
                End If
                ' NIDEMPRESA is read before RemoveAt because the grid's active row is different
                ' after the removal.
                lstrnidEmpresaABorrar = GridContenedoresImpo.ActiveRow.Cells("NIDEMPRESA").Value
                CONTENEDORESIMPOBindingSource.RemoveAt(GridContenedoresImpo.ActiveRow.Index)
                DS_Aux.CONTENEDORESIMPO.AcceptChanges()
                ' This runs after the container row is gone, so the container no longer counts as
                ' the company's remaining cargo when the recinto check runs.
                EliminaAutomaticaDeManiobristas(PAR_ControlMensajes.PlaneacionImportacion, lstrnidEmpresaABorrar)
            Else
                MessageBox.Show("Necesita agrear Datos para poder Borrar")
            End If

        Catch ex As Exception
            MessageBox.Show("Seleccione Correctamente el renglón de la Carga a borrar")
        End Try
    End Sub

    ''' <summary>
    ''' Opens PlaneacionMercancias modally to add an export equipment row. The cargo type comes
    ''' before the traffic, which is the same order editarCarga uses.
    ''' </summary>
    Private Sub btnAgregarEquiposExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarEquiposExpo.Click
        gobjGenerico = New PlaneacionMercancias
        gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, PAR_ControlMensajes.PlaneacionEquipos, PAR_ControlMensajes.PlaneacionExportacion)
        gobjGenerico.ShowDialog()
    End Sub

    ''' <summary>
    ''' Deletes the active export equipment row through its binding source, and then commits the
    ''' table.
    ''' </summary>
    Private Sub btnBorrarEquiposExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarEquiposExpo.Click
        ' The count check covers an empty list, and the active-row check covers a list with no
        ' row selected.
        If EQUIPOSEXPOBindingSource.Count > 0 Then
            If GridEquiposExpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            ' The grid row index is passed to the binding source as a position, so the grid and
            ' the binding source must list the rows in the same order.
            EQUIPOSEXPOBindingSource.RemoveAt(GridEquiposExpo.ActiveRow.Index)
            DS_Aux.EQUIPOSEXPO.AcceptChanges()
        Else
            MessageBox.Show("Necesita agrear Datos para poder Borrar")
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the export equipment delete, but for the import side.
    ''' </summary>
    Private Sub btnBorrarEquiposImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarEquiposImpo.Click
        If EQUIPOSIMPOBindingSource.Count > 0 Then
            If GridEquiposImpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            EQUIPOSIMPOBindingSource.RemoveAt(GridEquiposImpo.ActiveRow.Index)
            DS_Aux.EQUIPOSIMPO.AcceptChanges()
        Else
            MessageBox.Show("Necesita agrear Datos para poder Borrar")
        End If
    End Sub

    ''' <summary>
    ''' The export and import buttons share buscarAgenteAduanal, and the traffic constant decides
    ''' which side receives the result.
    ''' </summary>
    Private Sub btnAgregarAgAduanal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarAgAduanal.Click
        buscarAgenteAduanal(PAR_ControlMensajes.PlaneacionExportacion)
    End Sub

    Private Sub btnAgregarAgAduanalImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarAgAduanalImpo.Click
        buscarAgenteAduanal(PAR_ControlMensajes.PlaneacionImportacion)
    End Sub

    ''' <summary>
    ''' Unlike the equipment deletes, this removes the row from the DataTable directly, using the
    ''' grid index as the table position.
    ''' </summary>
    Private Sub btnBorrarAgAduanal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarAgAduanal.Click
        If GridAgAduanalExpo.Rows.Count > 0 Then
            If GridAgAduanalExpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            ' This only removes the intended row while the grid shows AGADUANALEXPO in table
            ' order, with no sorting or filtering.
            DS_Aux.AGADUANALEXPO.Rows.RemoveAt(GridAgAduanalExpo.ActiveRow.Index)
            DS_Aux.AGADUANALEXPO.AcceptChanges()
        Else
            MessageBox.Show("No tienes Registro")
        End If
    End Sub


    ''' <summary>
    ''' Import counterpart of the customs-agent delete, with the same rule about row order.
    ''' </summary>
    Private Sub btnBorrarAgAduanalImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarAgAduanalImpo.Click
        If GridAgAduanalImpo.Rows.Count > 0 Then
            If GridAgAduanalImpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            DS_Aux.AGADUANALIMPO.Rows.RemoveAt(GridAgAduanalImpo.ActiveRow.Index)
            DS_Aux.AGADUANALIMPO.AcceptChanges()
        Else
            MessageBox.Show("No tienes Registro")
        End If
    End Sub

    ''' <summary>
    ''' Returns RespuestaInCorrecta when the warehouse, truck and rail percentages for the given
    ''' traffic add up to more than 100, and RespuestaCorrecta otherwise. A sum of exactly 100
    ''' passes. If pTipoManiobra matches neither traffic, no branch assigns a value, so the function
    ''' returns Nothing. If reading a control throws, the error is shown and the result is
    ''' RespuestaInCorrecta.
    ''' </summary>
    Private Function validaPorcentajes(ByVal pTipoManiobra As String) As String
        Try
            If pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionExportacion) Then
                If (txtNumericPctAlmacenExpo.Value + txtNumericPTCCamionesExpo.Value + txtNumericPTCFFCCExpo.Value) > 100 Then
                    validaPorcentajes = PAR_ControlMensajes.RespuestaInCorrecta
                Else
                    validaPorcentajes = PAR_ControlMensajes.RespuestaCorrecta
                End If
            ElseIf pTipoManiobra.Equals(PAR_ControlMensajes.PlaneacionImportacion) Then
                If (txtNumericpctalmacenImpo.Value + txtNumericPTCCamionesImpo.Value + txtNumericPTCFFCCImpo.Value) > 100 Then
                    validaPorcentajes = PAR_ControlMensajes.RespuestaInCorrecta
                Else
                    validaPorcentajes = PAR_ControlMensajes.RespuestaCorrecta
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion + vbLf + ex.Message)
            validaPorcentajes = PAR_ControlMensajes.RespuestaInCorrecta
        End Try
    End Function
    ''' <summary>
    ''' Each GotFocus handler in this form selects the whole value, so typing replaces the number
    ''' instead of inserting into it.
    ''' </summary>
    Private Sub txtNumericpctalmacen_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPctAlmacenExpo.GotFocus
        txtNumericPctAlmacenExpo.SelectAll()
    End Sub

    ''' <summary>
    ''' When the sum goes over 100, the field just edited is reduced to whatever the other two
    ''' leave. For example, warehouse 50, trucks 40 and rail 20 give 110, so warehouse becomes 100 -
    ''' (40 + 20) = 40. This restores a total of exactly 100.
    ''' </summary>
    Private Sub txtpctalmacen_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPctAlmacenExpo.Validated
        If validaPorcentajes(PAR_ControlMensajes.PlaneacionExportacion) = PAR_ControlMensajes.RespuestaInCorrecta Then
            txtNumericPctAlmacenExpo.Value = 100 - (txtNumericPTCCamionesExpo.Value + txtNumericPTCFFCCExpo.Value)
        End If
    End Sub

    Private Sub txtNumericPTCCamiones_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPTCCamionesExpo.GotFocus
        txtNumericPTCCamionesExpo.SelectAll()
    End Sub
    ''' <summary>
    ''' Same rule applied to the export truck percentage: it takes whatever the warehouse and rail
    ''' fields leave up to 100.
    ''' </summary>
    Private Sub txtPTCCamiones_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPTCCamionesExpo.Validated
        If validaPorcentajes(PAR_ControlMensajes.PlaneacionExportacion) = PAR_ControlMensajes.RespuestaInCorrecta Then
            txtNumericPTCCamionesExpo.Value = 100 - (txtNumericPctAlmacenExpo.Value + txtNumericPTCFFCCExpo.Value)
        End If
    End Sub
    Private Sub txtNumericPTCFFCC_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPTCFFCCExpo.GotFocus
        txtNumericPTCFFCCExpo.SelectAll()
    End Sub
    ''' <summary>
    ''' Same rule applied to the export rail percentage.
    ''' </summary>
    Private Sub txtPTCFFCC_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPTCFFCCExpo.Validated
        If validaPorcentajes(PAR_ControlMensajes.PlaneacionExportacion) = PAR_ControlMensajes.RespuestaInCorrecta Then
            txtNumericPTCFFCCExpo.Value = 100 - (txtNumericPTCCamionesExpo.Value + txtNumericPctAlmacenExpo.Value)
        End If
    End Sub
    ''' <summary>
    ''' Paints each grid row dark red with yellow text when the IMO table named by pTipo holds at
    ''' least one row with that row's NIDCARGA or NIDCONTENEDOR. Rows with no match keep whatever
    ''' appearance they already had, since nothing here resets them.
    ''' </summary>
    Public Sub activaPeligrosos(ByVal pDG As UltraGrid, ByVal pTipo As String)
        Dim activaPeligroso As Boolean = False
        Dim dr() As DataRow
        For index As Integer = 0 To pDG.Rows.Count - 1

            ' pTipo must be one of the four IMO table names exactly. Each one sets which table is
            ' searched and which key column is read from the grid.
            If pTipo.Equals("CARGASUEXPOIMO") Then
                dr = DS_Aux.CARGASUEXPOIMO.Select("NIDCARGA=" & pDG.Rows(index).Cells("NIDCARGA").Value.ToString)
            End If
            If pTipo.Equals("CARGASUIMPOIMO") Then
                dr = DS_Aux.CARGASUIMPOIMO.Select("NIDCARGA=" & pDG.Rows(index).Cells("NIDCARGA").Value.ToString)
            End If
            If pTipo.Equals("CONTENEDORESEXPOIMO") Then
                dr = DS_Aux.CONTENEDORESEXPOIMO.Select("NIDCONTENEDOR=" & pDG.Rows(index).Cells("NIDCONTENEDOR").Value.ToString)
            End If
            If pTipo.Equals("CONTENEDORESIMPOIMO") Then
                dr = DS_Aux.CONTENEDORESIMPOIMO.Select("NIDCONTENEDOR=" & pDG.Rows(index).Cells("NIDCONTENEDOR").Value.ToString)
            End If
            If dr.Length > 0 Then
                activaPeligroso = True
            End If
            If activaPeligroso Then
                pDG.Rows(index).Appearance.BackColor = Color.DarkRed
                pDG.Rows(index).Appearance.ForeColor = Color.Yellow
                ' The flag is cleared after painting so the next row starts unmarked, and it is
                ' only set when dr has rows.
                activaPeligroso = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Scans the grid's rows in order, and the first one that has child rows ends the scan with
    ''' RespuestaCorrecta. An empty grid, or one without child rows, gives RespuestaInCorrecta. The
    ''' result goes out through the Boolean return type.
    ''' </summary>
    Public Function ValidaCargaPeligrosa(ByRef pDG As UltraGrid) As Boolean
        For R As Integer = 0 To pDG.Rows.Count - 1
            If pDG.Rows(R).HasChild() Then
                Return PAR_ControlMensajes.RespuestaCorrecta
            End If
        Next
        Return PAR_ControlMensajes.RespuestaInCorrecta
    End Function
    ''' <summary>
    ''' Reports RespuestaCorrecta when any of the four IMO tables, for export or import cargo or
    ''' containers, holds a row. The pobjForm argument is not read.
    ''' </summary>
    Public Function validaExistenPeligrosos(ByVal pobjForm As System.Windows.Forms.Form) As String
        Try
            ' Or evaluates all four counts before combining them. A failure in any of them falls
            ' to the catch and gives RespuestaInCorrecta.
            If DS_Aux.CARGASUEXPOIMO.Count > 0 Or DS_Aux.CARGASUIMPOIMO.Count > 0 Or DS_Aux.CONTENEDORESEXPOIMO.Count > 0 Or DS_Aux.CONTENEDORESIMPOIMO.Count > 0 Then
                validaExistenPeligrosos = PAR_ControlMensajes.RespuestaCorrecta
            Else
                validaExistenPeligrosos = PAR_ControlMensajes.RespuestaInCorrecta
            End If

        Catch ex As Exception
            validaExistenPeligrosos = PAR_ControlMensajes.RespuestaInCorrecta
        End Try
    End Function

    ''' <summary>
    ''' The cargo-count fields use the same select-all-on-focus behaviour, on both the export and
    ''' import sides.
    ''' </summary>
    Private Sub txtNumericGanchosTotales_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericGanchosTotalesExpo.GotFocus
        txtNumericGanchosTotalesExpo.SelectAll()
    End Sub
    Private Sub txtnumericCantidadCamiones_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnumericCantidadCamionesExpo.GotFocus
        txtnumericCantidadCamionesExpo.SelectAll()
    End Sub
    Private Sub txtNumericCantidadFFCC_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericCantidadFFCCExpo.GotFocus
        txtNumericCantidadFFCCExpo.SelectAll()
    End Sub
    Private Sub txtNumericGanchosTotalesImpo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericGanchosTotalesImpo.GotFocus
        txtNumericGanchosTotalesImpo.SelectAll()
    End Sub
    Private Sub txtnumericCantidadCamionesImpo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtnumericCantidadCamionesImpo.GotFocus
        txtnumericCantidadCamionesImpo.SelectAll()
    End Sub
    Private Sub txtNumericCantidadFFCCImpo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericCantidadFFCCImpo.GotFocus
        txtNumericCantidadFFCCImpo.SelectAll()
    End Sub

    ''' <summary>
    ''' All cleanup on close is delegated to Salir.
    ''' </summary>
    Private Sub documentoPlaneacion_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Salir()
    End Sub

    ''' <summary>
    ''' The trip is only validated on load when textViaje already holds text, so a form opened empty
    ''' skips validaExistenciaDeViaje.
    ''' </summary>
    Private Sub documentoPlaneacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If textViaje.TextLength > 0 Then
            validaExistenciaDeViaje()
        End If
    End Sub

    Private Sub txtNumericpctalmacenImpo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericpctalmacenImpo.GotFocus
        txtNumericpctalmacenImpo.SelectAll()
    End Sub
    ''' <summary>
    ''' Import counterpart of the warehouse rule. For example, trucks 30 and rail 80 with warehouse
    ''' 10 go over 100, so warehouse becomes 100 - 110 = -10.
    ''' </summary>
    Private Sub txtpctalmacenImpo_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericpctalmacenImpo.Validated
        If validaPorcentajes(PAR_ControlMensajes.PlaneacionImportacion) = PAR_ControlMensajes.RespuestaInCorrecta Then
            txtNumericpctalmacenImpo.Value = 100 - (txtNumericPTCCamionesImpo.Value + txtNumericPTCFFCCImpo.Value)
        End If
    End Sub

    Private Sub txtNumericPTCCamionesImpo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPTCCamionesImpo.GotFocus
        txtNumericPTCCamionesImpo.SelectAll()
    End Sub
    ''' <summary>
    ''' Import truck percentage is reduced to what warehouse and rail leave when the sum passes 100.
    ''' </summary>
    Private Sub txtPTCCamionesImpo_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPTCCamionesImpo.Validated
        If validaPorcentajes(PAR_ControlMensajes.PlaneacionImportacion) = PAR_ControlMensajes.RespuestaInCorrecta Then
            txtNumericPTCCamionesImpo.Value = 100 - (txtNumericpctalmacenImpo.Value + txtNumericPTCFFCCImpo.Value)
        End If
    End Sub

    Private Sub txtNumericPTCFFCCImpo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPTCFFCCImpo.GotFocus
        txtNumericPTCFFCCImpo.SelectAll()
    End Sub
    ''' <summary>
    ''' Import rail percentage follows the same rule.
    ''' </summary>
    Private Sub txtPTCFFCCImpo_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNumericPTCFFCCImpo.Validated
        If validaPorcentajes(PAR_ControlMensajes.PlaneacionImportacion) = PAR_ControlMensajes.RespuestaInCorrecta Then
            txtNumericPTCFFCCImpo.Value = 100 - (txtNumericPTCCamionesImpo.Value + txtNumericpctalmacenImpo.Value)
        End If
    End Sub

    ''' <summary>
    ''' Recintos are added by buscarRecintos and removed either by the buttons below or
    ''' automatically by EliminaAutomaticaDeManiobristas.
    ''' </summary>
    Private Sub btnAgregarRecintosExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarRecintosExpo.Click
        buscarRecintos(PAR_ControlMensajes.PlaneacionExportacion)
    End Sub

    ''' <summary>
    ''' Deletes the active export recinto by grid index straight from RECINTOSEXPO, so the grid and
    ''' the table must share their row order.
    ''' </summary>
    Private Sub UltraButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarRecintosExpo.Click
        If GridRecintosExpo.Rows.Count > 0 Then
            If GridRecintosExpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            DS_Aux.RECINTOSEXPO.Rows.RemoveAt(GridRecintosExpo.ActiveRow.Index)
            DS_Aux.RECINTOSEXPO.AcceptChanges()
        Else
            MessageBox.Show("No tiene Registro")
        End If
    End Sub

    Private Sub btnAgregarRecintosImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAgregarRecintosImpo.Click
        buscarRecintos(PAR_ControlMensajes.PlaneacionImportacion)
    End Sub

    ''' <summary>
    ''' Import counterpart of the recinto delete.
    ''' </summary>
    Private Sub btnBorrarRecintosImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrarRecintosImpo.Click
        If GridRecintosImpo.Rows.Count > 0 Then
            If GridRecintosImpo.ActiveRow Is Nothing Then
                MessageBox.Show("Seleccione el renglón a borrar")
                Exit Sub
            End If
            DS_Aux.RECINTOSIMPO.Rows.RemoveAt(GridRecintosImpo.ActiveRow.Index)
            DS_Aux.RECINTOSIMPO.AcceptChanges()
        Else
            MessageBox.Show("No tiene Registro")
        End If
    End Sub

    ''' <summary>
    ''' The toolbar copy action goes through Copiar to obtenerDocumentoSeleccionado.
    ''' </summary>
    Private Sub tlbarBtnCopiarDocumento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCopiarDocumento.Click
        Copiar()
    End Sub

    Private Sub Copiar()
        obtenerDocumentoSeleccionado()

    End Sub

    ''' <summary>
    ''' Reloads the current document through gobjDocumento.consultar, runs Nuevo, and then shows the
    ''' loaded data again in the NuevoAGuardar state, so it can be saved as a separate document. The
    ''' objDocumento built at the start is not passed to any call here.
    ''' </summary>
    Private Sub obtenerDocumentoSeleccionado()
        Dim objDocumento As clDocumento = New clDocumento
        Dim objDocumentoTMP As clDocumento = New clDocumento
        Dim objPlaneacion As ClsPlaneacion = New ClsPlaneacion
        Dim objPlaneacionExpedienteTMP As ClsFirmaExpediente()
        Try
            objDocumento.codigo = txtCodigo.Text
            objDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
            objDocumento.nid = gobjPlaneacion.niddocumento
            objDocumento.nidautoasignado = PAR_ValidaUsuario.nidusuario
            objDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            objDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
            objDocumento.tipodocumento = "7"

            pTipoRolDocumento = PAR_ControlMensajes.RolesUsuarioOperador

            ' The loaded document, its planning object and its expediente are copied into locals
            ' here because Nuevo runs next.
            gobjDocumento.consultar()
            gobjPlaneacion = gobjDocumento.obtenerDocumento
            gobjPlaneacionExpediente = gobjPlaneacion.expediente
            objDocumentoTMP = gobjDocumento
            objPlaneacion = gobjPlaneacion
            objPlaneacionExpedienteTMP = gobjPlaneacionExpediente
            Nuevo()
            ' Restoring the three globals after Nuevo makes mostrarDatos and
            ' habilitaBotonesPorEstado work on the reloaded document, whatever Nuevo did to these
            ' globals.
            gobjDocumento = objDocumentoTMP
            gobjPlaneacion = objPlaneacion
            gobjPlaneacionExpediente = objPlaneacionExpedienteTMP
            mostrarDatos()
            habilitarDeshabilitarCaptura(gEstadoDocumentoActual)
            HabilitaGrids(True)
            pTipoRolDocumento = PAR_ControlMensajes.RolesUsuarioOperador
            ' The buttons are set for NuevoAGuardar with the operator role and document type "7",
            ' so the copy is treated as a new document still to be saved.
            habilitaBotonesPorEstado(Me, enumEstadoDeDocumento.NuevoAGuardar, pTipoRolDocumento, "7", gobjDocumento)
            buscarViajesPorBuque()
        Catch ex As Exception
            MessageBox.Show(PAR_ControlMensajes.MensajeErrorenFuncion + vbLf + ex.Message)
            objDocumento = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Removes a company's recinto from the given traffic once that company has no loose cargo,
    ''' container or vehicle rows left there. The company id is matched against NIDEMPRESA in the
    ''' cargo tables and against NID in the recinto table.
    ''' </summary>
    Public Sub EliminaAutomaticaDeManiobristas(ByVal pTipoMovimiento As String, ByVal pNidEmpresa As String)
        Dim drs() As DataRow
        Dim activaBorradoDeRecinto As Boolean = False
        Dim lstrNumeroDocumento As String = ""
        Dim lNumeroDocumentoAnterior As String = ""

        Try

            If pTipoMovimiento = PAR_ControlMensajes.PlaneacionImportacion Then
                'BUSCAMOS DATOS EN CARGASUELTA
                drs = DS_Aux.CARGASUIMPO.Select("NIDEMPRESA='" & pNidEmpresa & "'")
                If drs.Length > 0 Then activaBorradoDeRecinto = True
                'BUSCAMOS DATOS EN CONTENEDOR
                drs = DS_Aux.CONTENEDORESIMPO.Select("NIDEMPRESA='" & pNidEmpresa & "'")
                If drs.Length > 0 Then activaBorradoDeRecinto = True
                'BUSCA DATOS EN VEHÍCULOS
                drs = DS_Aux.VEHICULOSIMPO.Select("NIDEMPRESA='" & pNidEmpresa & "'")
                If drs.Length > 0 Then activaBorradoDeRecinto = True
                'AQUÍ VALIDAMOS SI DEBEMOS BORRAR EL RECINTO
                If Not activaBorradoDeRecinto Then
                    ' drs(0) assumes at least one recinto row with this NID. When there is none,
                    ' the index throws and the catch shows the recinto error message.
                    drs = DS_Aux.RECINTOSIMPO.Select("NID='" & pNidEmpresa & "'")
                    DS_Aux.RECINTOSIMPO.RemoveRECINTOSIMPORow(drs(0))
                    DS_Aux.RECINTOSIMPO.AcceptChanges()
                End If
            ElseIf pTipoMovimiento = PAR_ControlMensajes.PlaneacionExportacion Then
                'BUSCAMOS DATOS EN CARGA
                drs = DS_Aux.CARGASUEXPO.Select("NIDEMPRESA='" & pNidEmpresa & "'")
                If drs.Length > 0 Then activaBorradoDeRecinto = True
                'BUSCAMOS DATOS EN CONTENEDOR
                drs = DS_Aux.CONTENEDORESEXPO.Select("NIDEMPRESA='" & pNidEmpresa & "'")
                If drs.Length > 0 Then activaBorradoDeRecinto = True
                'BUSCA DATOS EN VEHÍCULOS
                drs = DS_Aux.VEHICULOSEXPO.Select("NIDEMPRESA='" & pNidEmpresa & "'")
                If drs.Length > 0 Then activaBorradoDeRecinto = True
                'AQUÍ VALIDAMOS SI DEBEMOS BORRAR EL RECINTO
                If Not activaBorradoDeRecinto Then
                    ' The export side removes the first matching recinto and then calls
                    ' asignaDataAGridBinginSources, which the import side does not do.
                    drs = DS_Aux.RECINTOSEXPO.Select("NID='" & pNidEmpresa & "'")
                    DS_Aux.RECINTOSEXPO.RemoveRECINTOSEXPORow(drs(0))
                    DS_Aux.RECINTOSEXPO.AcceptChanges()
                    asignaDataAGridBinginSources()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Error en selección Automática de Recintos")
        End Try

    End Sub

    ''' <summary>
    ''' Fills the form from the manifest for trip pVid, but only while the document is in the
    ''' NuevoAGuardar state. In any other state it does nothing.
    ''' </summary>
    Private Sub mostrarPlaneacionDeManifiesto(ByVal pVid As String)
        Dim objPlaneacion As ClsPlaneacion = Nothing
        Dim objUsuario As New ClsValidaUsuario
        Dim objCifrado As New ClsCifrado


        If gEstadoDocumentoActual = enumEstadoDeDocumento.NuevoAGuardar Then
            objPlaneacion = New ClsPlaneacion

            ' The ClsValidaUsuario and ClsCifrado objects are newly created and sent to
            ' PlaneacionConsultaManifiesto as they are.
            objPlaneacion = WS_WSEDIV2ControlEJB.PlaneacionConsultaManifiesto(pVid, objUsuario, objCifrado)

            gobjPlaneacion = objPlaneacion
            ' When the web service returns Nothing, Nuevo is called instead of mostrarDatos, so
            ' the form does not keep showing an earlier document's data.
            If Not gobjPlaneacion Is Nothing Then
                gobjPlaneacionExpediente = gobjPlaneacion.expediente
                mostrarDatos()
            Else
                Nuevo()
            End If

        End If

    End Sub
    Private Sub editarMercancia(ByVal pTipoDeMercancia As String)

    End Sub
    ''' <summary>
    ''' Opens the PlaneacionMercancias dialog modally for one cargo type and traffic. Each new
    ''' window replaces the instance held in gobjGenerico.
    ''' </summary>
    Private Sub editarCarga(ByVal pTrafico As String, ByVal pTipoCarga As String)
        Try
            gobjGenerico = New PlaneacionMercancias
            ' Init2 takes the cargo type before the traffic, which is the reverse of editarCarga's
            ' own parameter order.
            gobjGenerico.Init2(enumEstadoDeDocumento.Nuevo, Nothing, Me, pTipoCarga, pTrafico)
            gobjGenerico.ShowDialog()
        Catch ex As Exception
            ' The message only names the cargo type. Init2 and ShowDialog errors are caught here
            ' and do not propagate.
            MessageBox.Show("Error(ABRIR VENTANA " & pTipoCarga)
        End Try
    End Sub
    ''' <summary>
    ''' Each Editar button below only picks a traffic constant (export or import) and a cargo
    ''' constant (loose cargo, container, vehicle, equipment, maniobrista, naviera or agente
    ''' aduanal), and all the work happens in editarCarga.
    ''' </summary>
    Private Sub btnEditarCargaExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarCargaExpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionExportacion, PAR_ControlMensajes.PlaneacionCargaSuelta)
    End Sub

    Private Sub btnEditarCargaImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarCargaImpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionImportacion, PAR_ControlMensajes.PlaneacionCargaSuelta)

    End Sub


    Private Sub btnEditarContenedorImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarContenedorImpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionImportacion, PAR_ControlMensajes.PlaneacionCargaContenedor)

    End Sub

    Private Sub btnEditarContenedorExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarContenedorExpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionExportacion, PAR_ControlMensajes.PlaneacionCargaContenedor)

    End Sub

    Private Sub btnEditarVehiculoImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarVehiculoImpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionImportacion, PAR_ControlMensajes.PlaneacionCargaVehiculos)

    End Sub

    Private Sub btnEditarVehiculoExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarVehiculoExpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionExportacion, PAR_ControlMensajes.PlaneacionCargaVehiculos)

    End Sub

    Private Sub btnEditarEquipoImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarEquipoImpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionImportacion, PAR_ControlMensajes.PlaneacionEquipos)

    End Sub

    Private Sub btnEditarEquipoExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarEquipoExpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionExportacion, PAR_ControlMensajes.PlaneacionEquipos)

    End Sub

    Private Sub btnEditarManiobristaImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarManiobristaImpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionImportacion, PAR_ControlMensajes.PlaneacionManiobrista)

    End Sub

    Private Sub btnEditarManiobristaExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarManiobristaExpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionExportacion, PAR_ControlMensajes.PlaneacionManiobrista)

    End Sub

    Private Sub btnEditarNavieraImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarNavieraImpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionImportacion, PAR_ControlMensajes.PlaneacionNavieras)

    End Sub

    Private Sub btnEditarNavieraExpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarNavieraExpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionExportacion, PAR_ControlMensajes.PlaneacionNavieras)

    End Sub

    ''' <summary>
    ''' Opens the customs-agent dialog for the import side.
    ''' </summary>
    Private Sub btnEditarAAImpo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditarAAImpo.Click
        editarCarga(PAR_ControlMensajes.PlaneacionImportacion, PAR_ControlMensajes.PlaneacionAgenteAduanal)

    End Sub


End Class
