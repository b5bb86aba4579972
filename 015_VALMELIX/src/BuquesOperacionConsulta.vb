''' <summary>
''' Queries a web service for ship operation headers in an optional date range and lists them in a
''' grid. The results are loaded into the typed table dsConsulta.ENCBUQUES, which the grid reads
''' through DSOperacionBuquesBindingSource. The search button wraps ejecutarConsulta with status
''' text and a wait cursor. The clear button empties the same table. Double-clicking a row reads its
''' IDENCABEZADO through obtenerDocumentoSeleccionado and opens a new BuquesOperacionBuques for that
''' header.
''' </summary>
Public Class BuquesOperacionConsulta

    ''' <summary>
    ''' The status text and cursor are also restored when ejecutarConsulta leaves early through Exit
    ''' Sub, because those branches return normally.
    ''' </summary>
    Private Sub tlbarBtnBuscar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnBuscar.Click
        statusbar.Text = "Ejecutando Consulta..."
        Me.Cursor = Cursors.WaitCursor
        ejecutarConsulta()
        statusbar.Text = "Proceso Terminado..."
        Me.Cursor = Cursors.Default
    End Sub
    Sub ejecutarConsulta()
        Dim conErr As Integer
        Dim filt As New WSEDIV2Control.DatosFiltro
        Dim arrayDatos() As WSEDIV2ControlEJB.ClsEncoper
        Dim adm As New WSEDIV2Control.ValidaUsuario
        Dim Cadena As String = ""
        filt.finicio = ""
        filt.ffin = ""
        filt.Codigo = ""
        filt.Empresa = ""
        filt.Estado = ""
        filt.Evento = "C"
        filt.TipoDocumento = ""

        Try
            ' Dates are applied only when both picker texts are non-empty and at least one is not
            ' "(none)". Otherwise finicio and ffin stay empty strings and are sent that way.
            If dtpFechaDeInicio.Text <> "" And dtpFechaDeTermino.Text <> "" AndAlso (dtpFechaDeInicio.Text <> "(none)" Or dtpFechaDeTermino.Text <> "(none)") Then
                ' Value includes the time of day. An end date earlier than the start date shows
                ' the message and leaves the grid untouched.
                If dtpFechaDeInicio.Value > dtpFechaDeTermino.Value Then
                    MsgBox("Verifique el rango de fechas, la fecha final debe ser mayor que la inicial")
                    Exit Sub
                End If
                ' Both bounds are sent at midnight, so the time part of each picker is dropped.
                filt.finicio = Format(dtpFechaDeInicio.Value, "yyyy-MM-dd") & " 00:00:00"
                filt.ffin = Format(dtpFechaDeTermino.Value, "yyyy-MM-dd") & " 00:00:00"
            End If

            adm = PAR_DatosUsuario
            ' This makes a single attempt. Any exception from the service is shown to the user
            ' and the query stops, leaving the grid as it was.
            For conErr = 1 To 1
                Try
                    ' Of the filter, only the two date strings reach the service. The logged-in
                    ' user's sip_maniobrista is passed alongside them.
                    arrayDatos = WS_WSEDIV2ControlEJB.EstadisticaConsulta(0, 0, filt.finicio, filt.ffin, PAR_DatosUsuario.sip_maniobrista)

                Catch ex As Exception
                    MessageBox.Show("Error al ejecutar la consulta: " & ex.Message)
                    Exit Sub

                End Try
                If Not arrayDatos Is Nothing Then Exit For
            Next
            ' The list is emptied before the result is checked, so an empty result also clears the
            ' grid.
            dsConsulta.ENCBUQUES.Clear()

            If Not arrayDatos Is Nothing AndAlso arrayDatos.Length > 0 Then
                ' For example, 3 rows give Maximum 2 and three steps. The last step stays at
                ' Maximum.
                pbarProgreso.Maximum = arrayDatos.Length - 1
                pbarProgreso.Value = 0
                pbarProgreso.Step = 1
                For i As Integer = 0 To arrayDatos.Length - 1
                    ' Each field goes through CDec, CDate or CLng. A value that cannot convert
                    ' throws to the outer handler, which shows the filter message and keeps the
                    ' rows added before it. The state column is always "U".
                    dsConsulta.ENCBUQUES.AddENCBUQUESRow(CDec(arrayDatos(i).vid), arrayDatos(i).trafico, CDec(arrayDatos(i).naviera), CDec(arrayDatos(i).maniobrista), CDec(arrayDatos(i).muelle), CDate(arrayDatos(i).inicioop), CDate(arrayDatos(i).finop), "U", arrayDatos(i).nommaniobrista, arrayDatos(i).nommuelle, arrayDatos(i).nombuque, arrayDatos(i).nomnaviera, CLng(arrayDatos(i).idencabezado))
                    pbarProgreso.PerformStep()
                Next
            Else
                MsgBox("No existen documentos bajo este criterio")
            End If
            ' The loaded rows are marked unchanged, so the table holds no pending additions.
            dsConsulta.AcceptChanges()
            DSOperacionBuquesBindingSource.DataSource = dsConsulta.ENCBUQUES
        Catch exv As Exception
            MessageBox.Show("Error al momento de colocar los filtros, verifique!")
        End Try
    End Sub


    ''' <summary>
    ''' The dates reset to now, not to the 15-day window set in Load.
    ''' </summary>
    Private Sub btnLimpiarLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpiarLista.Click
        dsConsulta.ENCBUQUES.Clear()
        dsConsulta.ENCBUQUES.AcceptChanges()
        dtpFechaDeInicio.Value = Now
        dtpFechaDeTermino.Value = Now
    End Sub
    ''' <summary>
    ''' Returns 0 when there is no active row or the cell cannot be converted. The double-click
    ''' handler reads 0 as nothing selected.
    ''' </summary>
    Private Function obtenerDocumentoSeleccionado() As Long
        Dim numDocumento As Long
        Try
            numDocumento = CLng(GridConsulta.ActiveRow.Cells("IDENCABEZADO").Value.ToString)
        Catch ex As Exception
            numDocumento = 0
        End Try
        Return numDocumento

    End Function

    Private Sub tlbarBtnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This one table instance is shared by the query, the clear button and the binding source.
    ''' </summary>
    Dim dsConsulta As New VALMELIX.DS_OperacionBuques
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub BuquesOperacionConsulta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtpFechaDeInicio.Value = Now.AddDays(-15)
        dtpFechaDeTermino.Value = Now
    End Sub


    Private gfrmOperacionBuques As BuquesOperacionBuques
    Private Sub GridConsulta_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles GridConsulta.DoubleClickRow
        Dim numDocumento As Long
        numDocumento = obtenerDocumentoSeleccionado()
        If numDocumento = 0 Then
            Exit Sub
        Else
            ' Both branches create a new form. Any earlier instance is only dropped from this
            ' field, so each double-click opens another window.
            If gfrmOperacionBuques Is Nothing Then
                gfrmOperacionBuques = New BuquesOperacionBuques
            Else
                gfrmOperacionBuques = Nothing
                gfrmOperacionBuques = New BuquesOperacionBuques
            End If

            gfrmOperacionBuques.MdiParent = FPrincipal
            ' Init gets the header id before Show, in the NuevoAGuardar state.
            gfrmOperacionBuques.Init(enumEstadoDeDocumento.NuevoAGuardar, numDocumento)

            gfrmOperacionBuques.Show()
            gfrmOperacionBuques.TopMost = True


        End If

    End Sub

End Class
