' Validates a voyage planning form before it is accepted, checking the export side and then the
' import side. validaDatos drives the flow. It requires a selected voyage, then calls
' validaDataGridExportacion and validaDataGridImportacion to check that cargo entries and the
' Equipos, Maniobristas, Recintos and Navieras entries agree. It then uses
' validaInformacionEnGrids to decide whether each direction has cargo. A direction with cargo must
' pass its date, hook, percentage and cargo-end rules, and a direction without cargo adds to
' intResultado. When both directions are empty the plan fails, unless a positive passenger count
' leads to a cruise-only confirmation.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns RespuestaCorrecta only when every rule that applies passes. Each failed rule returns
    ''' at once, so the user sees one problem at a time. All export rules run before the import
    ''' result is acted on, and intResultado ends as 0, 1 or 2: the number of directions with no
    ''' cargo in their grids.
    ''' </summary>
    Private Function validaDatos(ByRef pstrCampos As String) As Boolean
        Dim intResultado As Decimal

        ' The result starts as failure, and every exit below returns explicitly.
        validaDatos = PAR_ControlMensajes.RespuestaInCorrecta
        intResultado = 0

        ' A voyage must be chosen first; with an empty textViaje no grid or date check runs.
        If textViaje.Text = "" Then
            MessageBox.Show("Seleccione un viaje de la Lista", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                  MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End If

        ' Both checks always run, once each. Each may show its own message
        ' before this combined one.
        Dim blnExpoValida As Boolean = validaDataGridExportacion()
        Dim blnImpoValida As Boolean = validaDataGridImportacion()
        ' This branch is reached only when both helpers fail, so a failure on just one side falls
        ' through to that side's own return below.
        If blnExpoValida = False And blnImpoValida = False Then
            MessageBox.Show("Faltan Datos de la Carga Planeada para Importación y Exportación", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End If

        ' Export failing alone stops here with no extra message. The helper has already shown one,
        ' unless it failed through its exception handler.
        If Not blnExpoValida Then
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End If

        ' Export field rules apply only when an export cargo grid (CargaSu, Contenedores or
        ' Vehiculos) has information. Otherwise the Else branch counts export as empty and none of
        ' these fields are checked.
        If validaInformacionEnGrids(PAR_ControlMensajes.PlaneacionExportacion) Then

            ' Both operation dates are required once export cargo exists, and the comparisons with
            ' zarpe and atraque further down rely on them being set.
            If dtpFechaDeIniOperacionExpo.Value = Nothing Then
                MessageBox.Show("Verifique las fechas de Operación EXPORTACION", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                 MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            End If

            If dtpFechaFinOperacionExpo.Value = Nothing Then
                MessageBox.Show("Verifique las fechas de Operación EXPORTACION", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                     MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            End If

            ' A zero in txtNumericGanchosTotalesExpo is treated as missing.
            If txtNumericGanchosTotalesExpo.Value = 0 Then
                MessageBox.Show("Falta información de los Ganchos Totales para Operar EXPORTACION", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                     MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            End If

            ' Validación que la suma de los porcentajes para exportación sean iguales al 100%....
            If txtNumericPctAlmacenExpo.Value <> 0 Or txtNumericPTCCamionesExpo.Value <> 0 Or txtNumericPTCFFCCExpo.Value <> 0 Then
                ' The three shares are optional as a group: all zero skips the rule, but once any
                ' is nonzero they must total exactly 100. For example, 40 + 35 + 25 passes, while
                ' 50 + 30 + 0 = 80 fails.
                If txtNumericPctAlmacenExpo.Value + txtNumericPTCCamionesExpo.Value + txtNumericPTCFFCCExpo.Value <> 100 Then
                    MessageBox.Show("EXPORTACION - Verifique los Porcentajes de Exportación Asignados deben cumplir el 100%", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If

            ' The end of export operations may not fall after the departure date. An end on the
            ' 12th with zarpe on the 10th fails, while equal values pass.
            If dtpFechaFinOperacionExpo.Value <> Nothing Then
                If dtpFechaZarpe.Value < dtpFechaFinOperacionExpo.Value Then
                    MessageBox.Show("EXPORTACION - Verifique la fecha de Fin de Operacion Mayor a la fecha de Zarpe", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If

            If dtpFechaDeIniOperacionExpo.Value <> Nothing Then
                ' Operations may not start before possible berthing. Atraque on the 5th with a
                ' start on the 4th fails; the same instant passes.
                If dtpFechaDeAtraquePosible.Value > dtpFechaDeIniOperacionExpo.Value Then
                    MessageBox.Show("EXPORTACION - Verifique la fecha de Inicio es menor a la fecha de Atraque Posible", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If

            ' An empty end date has already returned above, so this guard holds here and a
            ' cargo-end option is required whenever export cargo is planned.
            If dtpFechaFinOperacionExpo.Value <> Nothing Then
                If cmbTerminoCargaExpo.Value = Nothing Then
                    MessageBox.Show("Falta seleccionar el termino de la carga a la EXPORTACION", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If

        Else
            ' se agrega 1 al contador de planeaciones...
            intResultado = intResultado + 1
        End If

        ' The import result is acted on only after export has passed every rule above.
        If blnImpoValida = False Then
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End If

        ' Import repeats the export block rule for rule with the Impo controls; dtpFechaZarpe and
        ' dtpFechaDeAtraquePosible are shared by both directions.
        If validaInformacionEnGrids(PAR_ControlMensajes.PlaneacionImportacion) Then

            If dtpFechaDeIniOperacionImpo.Value = Nothing Then
                MessageBox.Show("Verifique las fechas de Operación IMPORTACION", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                  MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            End If

            If dtpFechaFinOperacionImpo.Value = Nothing Then
                MessageBox.Show("Verifique las fechas de Operación IMPORTACION", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                      MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            End If

            If txtNumericGanchosTotalesImpo.Value = 0 Then
                MessageBox.Show("Falta información de los Ganchos Totales para Operar  IMPORTACION", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                      MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            End If

            ' Validación que la suma de los porcentajes para importación sean iguales al 100%....
            If txtNumericpctalmacenImpo.Value <> 0 Or txtNumericPTCCamionesImpo.Value <> 0 Or txtNumericPTCFFCCImpo.Value <> 0 Then
                ' This follows the same group rule as export: zeros in all three skip it,
                ' otherwise the sum must be exactly 100. For example, 100 + 0 + 0 passes and 60 +
                ' 60 + 0 fails.
                If txtNumericpctalmacenImpo.Value + txtNumericPTCCamionesImpo.Value + txtNumericPTCFFCCImpo.Value <> 100 Then
                    MessageBox.Show("IMPORTACION - Verifique los Porcentajes de Importación Asignados deben cumplir el 100%", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                   MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If

            If dtpFechaFinOperacionImpo.Value <> Nothing Then
                If dtpFechaZarpe.Value < dtpFechaFinOperacionImpo.Value Then
                    MessageBox.Show("IMPORTACION - Verifique la fecha de Fin de Operacion Mayor a la fecha de Zarpe", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                              MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If

            If dtpFechaDeIniOperacionImpo.Value <> Nothing Then
                If dtpFechaDeAtraquePosible.Value > dtpFechaDeIniOperacionImpo.Value Then
                    MessageBox.Show("IMPORTACION - Verifique la fecha de Inicio de operación es menor a la fecha de Atraque Posible", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If

            ' As with export, the end date is known to be set here, so the cargo-end selection is
            ' required for planned import.
            If dtpFechaFinOperacionImpo.Value <> Nothing Then
                If cmbTerminoCargaIMPO.Value = Nothing Then
                    MessageBox.Show("Falta seleccionar el termino de la carga a la IMPORTACION", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                               MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If
        Else
            ' se agrega 1 al contador de planeaciones...
            intResultado = intResultado + 1
        End If

        ' A positive passenger count takes precedence over the empty-cargo check below. Yes
        ' returns success even when intResultado is 2, and No returns failure so the user can
        ' edit. No is the default button.
        If txtNumericCantidadPasajeros.Value > 0 Then
            ' Para planeaciones de Buques Turisticos...
            ' Controla en el mensaje que siempre se envie la planeacion.....
            If MessageBox.Show("La planeación cuenta con información para buques Turísticos," & vbNewLine & _
                                                    "Opción (SI) Solo envía información para planeación de buques Turísticos" & vbNewLine & _
                                                    "Opción (NO) Permite corregir la información", "VALMELIX", _
                                         MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Return PAR_ControlMensajes.RespuestaInCorrecta
            Else
                Return PAR_ControlMensajes.RespuestaCorrecta
            End If
        End If

        ' Reached only with no passengers. A value of 2 means neither direction's cargo grids had
        ' information, so there is nothing to plan. A value of 1 passes, because the other
        ' direction cleared every rule above.
        If intResultado = 2 Then
            ' Cuando ambos grid no capturen información.....
            MessageBox.Show("Faltan Datos de la Carga Planeada para Importación y Exportación", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End If

        Return PAR_ControlMensajes.RespuestaCorrecta
    End Function

    ''' <summary>
    ''' Función que valida que existan datos en el grid de exportación...
    ''' </summary>
    ''' <returns>Boolean</returns>
    Private Function validaDataGridExportacion() As Boolean
        Dim blnValidaEquiposExpo As Boolean
        Dim blnvalidaManiobristasExpo As Boolean
        Dim blnValidaRecintosExpo As Boolean
        Dim blnValidaNaviosExpo As Boolean
        Try
            ' Export cargo presence is read here from the DS_Aux row counts, whereas
            ' validaInformacionEnGrids reads the export grids themselves.
            If DS_Aux.CARGASUEXPO.Count > 0 Or DS_Aux.CONTENEDORESEXPO.Count > 0 Or DS_Aux.VEHICULOSEXPO.Count > 0 Then
                ' The four resource tables are joined with Or, so a single row in EQUIPOSEXPO,
                ' MANIOBRISTASEXPO, NAVIERAEXPO or RECINTOSEXPO passes. The import check instead
                ' requires all four.
                If DS_Aux.EQUIPOSEXPO.Count > 0 Or DS_Aux.MANIOBRISTASEXPO.Count > 0 Or DS_Aux.NAVIERAEXPO.Count > 0 Or DS_Aux.RECINTOSEXPO.Count > 0 Then
                    Return PAR_ControlMensajes.RespuestaCorrecta
                End If

                MessageBox.Show("Para la Carga de Exportación debe Contener al menos un  Recinto, Equipo, " + vbLf + " al menos un Maniobrista y al menos un Naviero", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                              MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            Else
                ' With no export cargo, any resource entered in the four export grids is rejected,
                ' since it has no cargo to go with.
                blnValidaEquiposExpo = mdlGenerales.validaSiDataGridTieneInformacion(GridEquiposExpo)
                blnvalidaManiobristasExpo = mdlGenerales.validaSiDataGridTieneInformacion(GridManiobristasExpo)
                blnValidaRecintosExpo = mdlGenerales.validaSiDataGridTieneInformacion(GridRecintosExpo)
                blnValidaNaviosExpo = mdlGenerales.validaSiDataGridTieneInformacion(GridNavierasExpo)
                If blnValidaEquiposExpo Or blnvalidaManiobristasExpo Or blnValidaRecintosExpo Or blnValidaNaviosExpo Then
                    MessageBox.Show("Existe información asginada de Equipo, Maniobrista, Naviera y Recinto para la carga de Exportación " + vbLf + "sin tener asignado el tipo de carga a planear", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                             MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If
            ' No cargo and no resources counts as a valid empty export side; validaDatos then
            ' counts it through intResultado.
            Return PAR_ControlMensajes.RespuestaCorrecta
        Catch ex As Exception
            ' Any exception from the dataset or grid checks is reported as failure, with no
            ' message shown.
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End Try
    End Function

    ''' <summary>
    ''' Función que valida que existan datos en los grids de carga de importación o de exportación...
    ''' </summary>
    ''' <returns>Boolean</returns>
    Private Function validaInformacionEnGrids(ByVal pTipoMovimiento As String) As Boolean
        Try
            ' The movement type is matched with String.Equals, so the match is case-sensitive, and
            ' a Nothing argument throws and lands in the Catch. A value matching neither constant
            ' reaches the end without a Return, so the function yields Boolean's default, False.
            If pTipoMovimiento.Equals(PAR_ControlMensajes.PlaneacionImportacion) Then
                ' Or evaluates all three grid checks; one grid with information is enough.
                If mdlGenerales.validaSiDataGridTieneInformacion(GridCargaSuImpo) Or mdlGenerales.validaSiDataGridTieneInformacion(GridContenedoresImpo) _
                        Or mdlGenerales.validaSiDataGridTieneInformacion(GridVehiculosImpo) Then
                    Return PAR_ControlMensajes.RespuestaCorrecta
                Else
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            ElseIf pTipoMovimiento.Equals(PAR_ControlMensajes.PlaneacionExportacion) Then
                If mdlGenerales.validaSiDataGridTieneInformacion(GridCargaSuExpo) Or mdlGenerales.validaSiDataGridTieneInformacion(GridContenedoresExpo) _
                      Or mdlGenerales.validaSiDataGridTieneInformacion(GridVehiculosExpo) Then
                    Return PAR_ControlMensajes.RespuestaCorrecta
                Else
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If
        Catch ex As Exception
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End Try
    End Function

    ''' <summary>
    ''' Función que valida que existan datos en el grid de importación...
    ''' </summary>
    ''' <returns>Boolean</returns>
    Private Function validaDataGridImportacion() As Boolean
        Dim blnValidaCargaSuelta As Boolean
        Dim blnValidaContenedores As Boolean
        Dim blnValidaVehiculos As Boolean
        Dim blnValidaEquipos As Boolean
        Dim blnValidaManiobristas As Boolean
        Dim blnValidaRecintos As Boolean
        Dim blnValidaNavios As Boolean
        Try
            ' Import cargo presence is read from the grids, unlike the export check, which reads
            ' DS_Aux row counts.
            blnValidaCargaSuelta = mdlGenerales.validaSiDataGridTieneInformacion(GridCargaSuImpo)
            blnValidaContenedores = mdlGenerales.validaSiDataGridTieneInformacion(GridContenedoresImpo)
            blnValidaVehiculos = mdlGenerales.validaSiDataGridTieneInformacion(GridVehiculosImpo)

            If blnValidaCargaSuelta Or blnValidaContenedores Or blnValidaVehiculos Then
                blnValidaEquipos = mdlGenerales.validaSiDataGridTieneInformacion(GridEquiposImpo)
                blnValidaManiobristas = mdlGenerales.validaSiDataGridTieneInformacion(GridManiobristasImpo)
                blnValidaRecintos = mdlGenerales.validaSiDataGridTieneInformacion(GridRecintosImpo)
                blnValidaNavios = mdlGenerales.validaSiDataGridTieneInformacion(GridNavierasImpo)
                ' With import cargo present, all four resource grids must have information. If any
                ' one is empty, for example Navieras, the message below is shown and the check
                ' fails.
                If blnValidaEquipos And blnValidaManiobristas And blnValidaRecintos And blnValidaNavios Then
                    Return PAR_ControlMensajes.RespuestaCorrecta
                End If

                MessageBox.Show("Para la Carga de Importación debe Contener al menos un  Recinto, Equipo, Maniobrista y Naviera. " + vbLf + " al menos un Maniobrista y al menos un Naviero", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                              MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return PAR_ControlMensajes.RespuestaInCorrecta
            Else
                ' Without import cargo, any resource entered is rejected, as on the export side.
                blnValidaEquipos = mdlGenerales.validaSiDataGridTieneInformacion(GridEquiposImpo)
                blnValidaManiobristas = mdlGenerales.validaSiDataGridTieneInformacion(GridManiobristasImpo)
                blnValidaRecintos = mdlGenerales.validaSiDataGridTieneInformacion(GridRecintosImpo)
                blnValidaNavios = mdlGenerales.validaSiDataGridTieneInformacion(GridNavierasImpo)
                If blnValidaEquipos Or blnValidaManiobristas Or blnValidaRecintos Or blnValidaNavios Then
                    MessageBox.Show("Existe información asginada de Equipo, Maniobrista , Naviera y Recinto para la carga de Importación " + vbLf + "sin tener asignado el tipo de carga a planear", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                             MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Return PAR_ControlMensajes.RespuestaInCorrecta
                End If
            End If


            ' Neither cargo nor resources counts as a valid empty import side.
            Return PAR_ControlMensajes.RespuestaCorrecta
        Catch ex As Exception
            ' Exceptions from the grid checks turn into a silent failure.
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End Try
    End Function

    ''' <summary>
    ''' Funcion que valida las fechas de inicio y término de operación de exportación
    ''' </summary>
    ''' <returns>Booleano con el resultado de la validación (Verdadero o Falso)</returns>
    Private Function validaFechas() As Boolean

        Dim validaDatosFechas As Boolean

        validaDatosFechas = True

        ' Only the export pair is compared: a start later than the end fails, and equal values
        ' pass.
        If dtpFechaDeIniOperacionExpo.Value > dtpFechaFinOperacionExpo.Value Then
            MessageBox.Show("La fecha de Inicio de Operación no deber ser mayor a la de termino", PAR_ControlMensajes.MensajeTituloVentanaValidacion, _
                                                     MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            Return PAR_ControlMensajes.RespuestaInCorrecta
        End If

        Return PAR_ControlMensajes.RespuestaCorrecta
    End Function

    Private Sub grpBarraDeBotones_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grpBarraDeBotones.Click

    End Sub

    Private Sub Salir()
        ' The parent's ejecutarConsulta runs only when a parent form is set and gblnHuboCambios is
        ' true. And evaluates both operands, which causes no problem here because the second is
        ' only a flag.
        If Not gobjParent Is Nothing And gblnHuboCambios Then
            gobjParent.ejecutarConsulta()
        End If
    End Sub

    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub
End Class
