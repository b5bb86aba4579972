' Refreshes the form's local Catalogos dataset from the WSEDIV2Catalogos web service, with one
' method per catalog table: ship details, scheduled and docked ships, two company lists, docks,
' countries and ports. Each method calls the service in a loop that makes a single pass, turns an
' exception from the call into a Nothing result, and changes its table only when an array came
' back. Most methods clear their table and rebuild it. Ship details instead update rows already
' present, and ports append after the last key held locally. Most methods also reset and step the
' shared tStripProgBar, and other failures are reported in a message box rather than propagated.
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports System.IO.Path
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports VALMELIX.Mod_valmelix

Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills in the descriptive columns of BUQUES rows that already exist locally, matching on the
    ''' BUQUE key; returned ships with no matching row are ignored and no rows are ever added.
    ''' </summary>
    Private Sub buquesActualizacion(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim x As Integer
        Dim lngTotal As Integer = 0
        Dim arBuques As WSEDIV2Catalogos.Buques() = Nothing

        Try
            ' The loop body runs exactly once, so Exit For only ends that single pass and there is
            ' no retry after a Nothing or a failed call.
            For x = 1 To 1
                Try
                    ' Asks the service for updates using "0" and the shared
                    ' PAR_ControlMensajes.ParametroActualizacion value; any exception leaves
                    ' arBuques as Nothing so the table is not touched.
                    arBuques = pWs.Buques("0", PAR_ControlMensajes.ParametroActualizacion)
                    If Not (arBuques Is Nothing) Then Exit For
                Catch ex As Exception
                    arBuques = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arBuques Is Nothing) Then
                'Se configura la barra de progreso
                tStripProgBar.Maximum = Math.Max(arBuques.Length - 1, 0)
                ' Maximum is the last array index, floored at 0, so ten returned ships give 9 and
                ' an empty array gives 0.
                tStripProgBar.Value = 0
                tStripProgBar.Step = 1

                ' Compares every local row with every returned ship, so the cost is the row count
                ' times the array length.
                For z As Integer = 0 To pDsc.BUQUES.Count - 1
                    For itemsX As Integer = 0 To arBuques.Length - 1
                        If arBuques(itemsX).buque = pDsc.BUQUES.Rows(z)("BUQUE").ToString Then

                            pDsc.BUQUES.Rows(z)("DESC_BUQUE") = arBuques(itemsX).desc_buque
                            pDsc.BUQUES.Rows(z)("PAIS") = arBuques(itemsX).pais
                            pDsc.BUQUES.Rows(z)("NOM_PAIS") = arBuques(itemsX).nom_pais
                            pDsc.BUQUES.Rows(z)("TIPO_BUQ") = arBuques(itemsX).tipo_buq
                            pDsc.BUQUES.Rows(z)("CALADO") = arBuques(itemsX).calado
                            pDsc.BUQUES.Rows(z)("ESLORA") = arBuques(itemsX).eslora
                            pDsc.BUQUES.Rows(z)("GANCHOS") = arBuques(itemsX).ganchos
                            pDsc.BUQUES.Rows(z)("TRB") = arBuques(itemsX).trb
                            pDsc.BUQUES.Rows(z)("MANGA") = arBuques(itemsX).manga
                            pDsc.BUQUES.Rows(z)("PUNTAL") = arBuques(itemsX).puntal
                            pDsc.BUQUES.Rows(z)("NUM_SERIE") = arBuques(itemsX).num_serie
                            pDsc.BUQUES.Rows(z)("NUMERAL") = arBuques(itemsX).numeral
                            pDsc.BUQUES.Rows(z)("TRN") = arBuques(itemsX).trn
                            ' Committing after each matched row keeps updated rows in the
                            ' Unchanged state, so the dataset carries no pending edits from this
                            ' refresh.
                            pDsc.BUQUES.AcceptChanges()

                            lngTotal = lngTotal + 1
                        End If

                        ' The bar is stepped once per comparison, not once per match, so it can
                        ' reach its maximum long before all rows are scanned.
                        tStripProgBar.PerformStep()
                    Next

                    ' lngTotal counts matches. With three returned ships that match rows 0, 4 and
                    ' 7, scanning stops after row 7. A ship matching two local rows is counted
                    ' twice, which can end the scan early.
                    If lngTotal = arBuques.Length Then
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buques-actualización")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the whole BUQUESPROGRAMADOS table with the scheduled ships returned by the service.
    ''' </summary>
    Private Sub buquesProgramados(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim x As Integer
        Dim arBuques As WSEDIV2Catalogos.Programados() = Nothing

        Try
            For x = 1 To 1
                Try
                    arBuques = pWs.buquesProgramados()
                    If Not (arBuques Is Nothing) Then Exit For
                Catch ex As Exception
                    arBuques = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arBuques Is Nothing) Then
                ' The table is cleared only after a non-Nothing array arrives, so a failed call
                ' leaves the previous scheduled ships in place.
                pDsc.BUQUESPROGRAMADOS.Clear()
                pDsc.BUQUESPROGRAMADOS.AcceptChanges()
                'Se configura la barra de progreso
                tStripProgBar.Maximum = Math.Max(arBuques.Length - 1, 0)
                tStripProgBar.Value = 0
                tStripProgBar.Step = 1

                For itemsX As Integer = 0 To arBuques.Length - 1
                    ' The 24 arguments follow the typed table's column order, ending with
                    ' nidmuelle; changing the table's columns requires changing this call.
                    pDsc.BUQUESPROGRAMADOS.AddBUQUESPROGRAMADOSRow(arBuques(itemsX).vid, arBuques(itemsX).buque, arBuques(itemsX).nombuque, arBuques(itemsX).feta, arBuques(itemsX).heta, arBuques(itemsX).paisbuque, arBuques(itemsX).registro, arBuques(itemsX).eslora, arBuques(itemsX).calado, arBuques(itemsX).muelle, arBuques(itemsX).dc, arBuques(itemsX).descripcarga, arBuques(itemsX).toneladas, arBuques(itemsX).origendestino, arBuques(itemsX).nommaniobrista, arBuques(itemsX).naviera, arBuques(itemsX).nomnaviera, arBuques(itemsX).ffondeo, arBuques(itemsX).hfondeo, arBuques(itemsX).fetf, arBuques(itemsX).hetf, arBuques(itemsX).fatraque, arBuques(itemsX).hatraque, arBuques(itemsX).nidmuelle)
                    pDsc.BUQUESPROGRAMADOS.AcceptChanges()
                    tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buquesProgramados")
        End Try
    End Sub

    ''' <summary>
    ''' Builds BUQUESPROGRAMADOS from two calls: scheduled ships first, then docked ships appended
    ''' to the same table. Either call may fail on its own without stopping the other.
    ''' </summary>
    Private Sub buquesProgramados_Atracados(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim x As Integer
        Dim arBuques As WSEDIV2Catalogos.Programados() = Nothing
        Dim arBuquesAtracados As WSEDIV2Catalogos.Atracados() = Nothing

        Try
            For x = 1 To 1
                Try
                    arBuques = pWs.buquesProgramados()
                    If Not (arBuques Is Nothing) Then Exit For
                Catch ex As Exception
                    arBuques = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arBuques Is Nothing) Then
                pDsc.BUQUESPROGRAMADOS.Clear()
                pDsc.BUQUESPROGRAMADOS.AcceptChanges()
                'Se configura la barra de progreso
                tStripProgBar.Maximum = Math.Max(arBuques.Length - 1, 0)
                tStripProgBar.Value = 0
                tStripProgBar.Step = 1

                For itemsX As Integer = 0 To arBuques.Length - 1
                    pDsc.BUQUESPROGRAMADOS.AddBUQUESPROGRAMADOSRow(arBuques(itemsX).vid, arBuques(itemsX).buque, arBuques(itemsX).nombuque, arBuques(itemsX).feta, arBuques(itemsX).heta, arBuques(itemsX).paisbuque, arBuques(itemsX).registro, arBuques(itemsX).eslora, arBuques(itemsX).calado, arBuques(itemsX).muelle, arBuques(itemsX).dc, arBuques(itemsX).descripcarga, arBuques(itemsX).toneladas, arBuques(itemsX).origendestino, arBuques(itemsX).nommaniobrista, arBuques(itemsX).naviera, arBuques(itemsX).nomnaviera, arBuques(itemsX).ffondeo, arBuques(itemsX).hfondeo, arBuques(itemsX).fetf, arBuques(itemsX).hetf, arBuques(itemsX).fatraque, arBuques(itemsX).hatraque, arBuques(itemsX).nidmuelle)
                    pDsc.BUQUESPROGRAMADOS.AcceptChanges()
                    tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If

            ' This runs even when the scheduled call returned Nothing. In that case the table still
            ' holds its previous rows and is cleared below before these rows are added.
            For x = 1 To 1
                Try
                    arBuquesAtracados = pWs.buquesAtracados()
                    If Not (arBuquesAtracados Is Nothing) Then Exit For
                Catch ex As Exception
                    arBuquesAtracados = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arBuquesAtracados Is Nothing) Then
                If arBuques Is Nothing Then pDsc.BUQUESPROGRAMADOS.Clear()
                ' Docked rows do not step or reset the progress bar, which keeps the state left by
                ' the scheduled load.
                For itemsX As Integer = 0 To arBuquesAtracados.Length - 1
                    ' Docked ships lack several scheduled fields. ETA date and hour, fondeo hour,
                    ' ETF hour, atraque hour and nidmuelle are filled with empty strings.
                    ' paisorigen fills both the country and origin columns, and naviera fills both
                    ' the carrier code and name columns.
                    pDsc.BUQUESPROGRAMADOS.AddBUQUESPROGRAMADOSRow(arBuquesAtracados(itemsX).vid, arBuquesAtracados(itemsX).buque, arBuquesAtracados(itemsX).nombuque, "", "", arBuquesAtracados(itemsX).paisorigen, arBuquesAtracados(itemsX).registro, arBuquesAtracados(itemsX).eslora, arBuquesAtracados(itemsX).calado, arBuquesAtracados(itemsX).muellepro, arBuquesAtracados(itemsX).DC, arBuquesAtracados(itemsX).descripcarga, arBuquesAtracados(itemsX).tons, arBuquesAtracados(itemsX).paisorigen, arBuquesAtracados(itemsX).Maniobrista, arBuquesAtracados(itemsX).naviera, arBuquesAtracados(itemsX).naviera, arBuquesAtracados(itemsX).ffondeo, "", arBuquesAtracados(itemsX).etf, "", arBuquesAtracados(itemsX).fatraque, "", "")
                    pDsc.BUQUESPROGRAMADOS.AcceptChanges()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buquesProgramados")
        End Try
    End Sub

    ''' <summary>
    ''' Loads BUQUESPROGRAMADOSPORID with the scheduled entries the service returns for pstrFiltroID
    ''' and pstrTipoConsulta. When pstrFiltroNaviera is not empty, only entries whose naviera equals
    ''' it exactly are kept.
    ''' </summary>
    Private Sub buquesProgramadosPorID(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos, ByVal pstrFiltroID As String, ByVal pstrFiltroNaviera As String, ByVal pstrTipoConsulta As String)
        Dim x As Integer
        Dim arBuques As WSEDIV2Catalogos.Programados() = Nothing
        Dim blnExcluir As Boolean = False
        Dim blnExisteFiltro As Boolean = False

        Try
            ' An empty carrier filter disables filtering, so blnExcluir stays False and every
            ' returned row is added.
            If Not (pstrFiltroNaviera = "") Then blnExisteFiltro = True
            ' The table is emptied before the call, so a failed or Nothing result leaves it empty
            ' rather than holding the previous query's rows.
            pDsc.BUQUESPROGRAMADOSPORID.Clear()
            pDsc.BUQUESPROGRAMADOSPORID.AcceptChanges()
            For x = 1 To 1
                Try
                    arBuques = pWs.buquesProgramadosPorBuque(pstrFiltroID, pstrTipoConsulta)
                    If Not (arBuques Is Nothing) Then Exit For
                Catch ex As Exception
                    arBuques = Nothing
                    ' Unlike the other loaders, the exception is rethrown, so the outer handler
                    ' shows the "por Buque" message instead of failing silently.
                    Throw
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arBuques Is Nothing) Then
                'Se configura la barra de progreso
                tStripProgBar.Maximum = Math.Max(arBuques.Length - 1, 0)
                tStripProgBar.Value = 0
                tStripProgBar.Step = 1
                For itemsX As Integer = 0 To arBuques.Length - 1
                    If blnExisteFiltro Then
                        ' Recomputed for each item while a filter is active. With the filter "12",
                        ' an item whose naviera is "12" is kept and one with "15" is skipped.
                        blnExcluir = IIf(arBuques(itemsX).naviera.ToString = pstrFiltroNaviera, False, True)
                    End If

                    If Not (blnExcluir) Then
                        ' The 23 arguments stop at hatraque; this table has no nidmuelle column,
                        ' unlike BUQUESPROGRAMADOS.
                        pDsc.BUQUESPROGRAMADOSPORID.AddBUQUESPROGRAMADOSPORIDRow(arBuques(itemsX).vid, arBuques(itemsX).buque, arBuques(itemsX).nombuque, arBuques(itemsX).feta, arBuques(itemsX).heta, arBuques(itemsX).paisbuque, arBuques(itemsX).registro, arBuques(itemsX).eslora, arBuques(itemsX).calado, arBuques(itemsX).muelle, arBuques(itemsX).dc, arBuques(itemsX).descripcarga, arBuques(itemsX).toneladas, arBuques(itemsX).origendestino, arBuques(itemsX).nommaniobrista, arBuques(itemsX).naviera, arBuques(itemsX).nomnaviera, arBuques(itemsX).ffondeo, arBuques(itemsX).hfondeo, arBuques(itemsX).fetf, arBuques(itemsX).hetf, arBuques(itemsX).fatraque, arBuques(itemsX).hatraque)
                        pDsc.BUQUESPROGRAMADOSPORID.AcceptChanges()
                    End If

                    ' Skipped rows still step the bar, so it tracks items examined, not rows
                    ' added.
                    tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de buquesProgramados por Buque")
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds EMP_MANIOBRISTAS from the companies the service returns for type code "3", sending
    ''' the logged-in user's credentials with the request.
    ''' </summary>
    Private Sub emp_maniobristas(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim x As Integer
        Dim arEmpresas As WSEDIV2Catalogos.Empresas() = Nothing
        Dim puser As New WSEDIV2Catalogos.ValidaUsuario

        Try
            ' Copies each field of the session's PAR_DatosUsuario into the request object, which
            ' the service receives as the caller's identity.
            puser.NEmpresa = PAR_DatosUsuario.NEmpresa
            puser.nidempresa = PAR_DatosUsuario.nidempresa
            puser.nidusuario = PAR_DatosUsuario.nidusuario
            puser.NUsuario = PAR_DatosUsuario.NUsuario
            puser.pass = PAR_DatosUsuario.pass
            puser.patente = PAR_DatosUsuario.patente
            puser.usuario = PAR_DatosUsuario.usuario

            For x = 1 To 1
                Try
                    arEmpresas = pWs.Empresas(puser, "3")
                    If Not (arEmpresas Is Nothing) Then Exit For
                Catch ex As Exception
                    arEmpresas = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arEmpresas Is Nothing) Then
                ' Cleared only after the service returned an array, so a failed call keeps the
                ' previous stevedoring companies.
                pDsc.EMP_MANIOBRISTAS.Clear()
                pDsc.EMP_MANIOBRISTAS.AcceptChanges()
                ' Each company row carries nid, nombre and recinto, and the progress bar is not
                ' used for this catalog.
                For itemsX As Integer = 0 To arEmpresas.Length - 1
                    pDsc.EMP_MANIOBRISTAS.AddEMP_MANIOBRISTASRow(arEmpresas(itemsX).nid, arEmpresas(itemsX).nombre, arEmpresas(itemsX).recinto)
                    pDsc.EMP_MANIOBRISTAS.AcceptChanges()
                    pDsc.EMP_MANIOBRISTAS.AcceptChanges()
                Next
                pDsc.AcceptChanges()

                ' Drops the local reference to the returned array once its rows are copied into
                ' the table.
                arEmpresas = Nothing
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de empresas")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the MUELLES table from the service's dock list, clearing it only when an array is
    ''' returned.
    ''' </summary>
    Private Sub muelles(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim x As Integer
        Dim arMuelles As WSEDIV2Catalogos.Muelle() = Nothing

        Try
            For x = 1 To 1
                Try
                    arMuelles = pWs.Muelles()
                    If Not (arMuelles Is Nothing) Then Exit For
                Catch ex As Exception
                    arMuelles = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arMuelles Is Nothing) Then
                pDsc.MUELLES.Clear()
                pDsc.MUELLES.AcceptChanges()
                'Se configura la barra de progreso
                tStripProgBar.Maximum = Math.Max(arMuelles.Length - 1, 0)
                tStripProgBar.Value = 0
                tStripProgBar.Step = 1
                For itemsX As Integer = 0 To arMuelles.Length - 1
                    ' The 16 values map one to one onto the MUELLES columns in order, from the
                    ' muelle key through cbaja.
                    pDsc.MUELLES.AddMUELLESRow(arMuelles(itemsX).muelle, arMuelles(itemsX).nombre, arMuelles(itemsX).longitud, arMuelles(itemsX).profundidad, arMuelles(itemsX).area, arMuelles(itemsX).excentoatraque, arMuelles(itemsX).excentocabotaje, arMuelles(itemsX).excentopuerto, arMuelles(itemsX).excentodesc, arMuelles(itemsX).obs, arMuelles(itemsX).muelleref, arMuelles(itemsX).status, arMuelles(itemsX).tipomuelle, arMuelles(itemsX).coord, arMuelles(itemsX).indicemuelle, arMuelles(itemsX).cbaja)
                    pDsc.MUELLES.AcceptChanges()
                    tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de muelles")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the PAISES table with code, name and the paism3 value for each returned country.
    ''' </summary>
    Private Sub paises(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim x As Integer
        Dim arPaises As WSEDIV2Catalogos.Paises() = Nothing

        Try
            For x = 1 To 1
                Try
                    arPaises = pWs.Paises()
                    If Not (arPaises Is Nothing) Then Exit For
                Catch ex As Exception
                    arPaises = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arPaises Is Nothing) Then
                pDsc.PAISES.Clear()
                pDsc.PAISES.AcceptChanges()
                'Se configura la barra de progreso
                tStripProgBar.Maximum = Math.Max(arPaises.Length - 1, 0)
                tStripProgBar.Value = 0
                tStripProgBar.Step = 1
                For itemsX As Integer = 0 To arPaises.Length - 1
                    ' Rows are not committed one by one here; the single pDsc.AcceptChanges after
                    ' the loop commits all of them at once.
                    pDsc.PAISES.AddPAISESRow(arPaises(itemsX).pais, arPaises(itemsX).nom_pais, arPaises(itemsX).paism3)
                    tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de paises")
        End Try
    End Sub

    ''' <summary>
    ''' Fetches ports newer than the last one held locally and appends them to PUERTOS, so repeated
    ''' calls add to the catalog instead of rebuilding it.
    ''' </summary>
    Private Sub puertos(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim x As Integer
        Dim lngUltimoPuerto As Integer = 0
        Dim arPuertos As WSEDIV2Catalogos.Puertos() = Nothing
        Dim Seleccion() As DataRow
        Dim lngTotal As Integer = 0

        Try
            ' The "puerto" value of the table's last row is sent to the service, or 0 when the
            ' table is empty. The returned ports are appended without clearing, so the local
            ' catalog grows from where it left off.
            Seleccion = pDsc.PUERTOS.Select
            lngUltimoPuerto = CInt(pDsc.PUERTOS.Count - 1)
            ' With five rows whose last "puerto" is 120, the index is 4 and the service is asked
            ' from "120". With an empty table the index is -1 and becomes 0, so the request is
            ' "0".
            If lngUltimoPuerto < 0 Then lngUltimoPuerto = 0 Else lngUltimoPuerto = Seleccion(lngUltimoPuerto)("puerto")

            For x = 1 To 1
                Try
                    arPuertos = pWs.Puertos(lngUltimoPuerto.ToString)
                    If Not (arPuertos Is Nothing) Then Exit For
                Catch ex As Exception
                    arPuertos = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arPuertos Is Nothing) Then
                lngTotal = arPuertos.Length - 1
                'Se configura la barra de progreso
                tStripProgBar.Maximum = Math.Max(arPuertos.Length - 1, 0)
                tStripProgBar.Value = 0
                tStripProgBar.Step = 1
                For itemsX As Integer = 0 To arPuertos.Length - 1
                    ' The display name joins the port name and its country with a hyphen, so a
                    ' port "A" in country "B" is stored as "A-B". The country is also kept in its
                    ' own column.
                    pDsc.PUERTOS.AddPUERTOSRow(arPuertos(itemsX).puerto, arPuertos(itemsX).nom_puerto + "-" + arPuertos(itemsX).pais, arPuertos(itemsX).pais, arPuertos(itemsX).puertom3)
                    pDsc.PUERTOS.AcceptChanges()
                    tStripProgBar.PerformStep()
                Next
            End If

            ' Runs whether or not ports were returned, committing any pending changes across the
            ' whole dataset, not just PUERTOS.
            pDsc.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de puertos")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds EMP_REMOLCADORES in the same way as EMP_MANIOBRISTAS, but requests company type
    ''' code "9".
    ''' </summary>
    Private Sub emp_remolcadores(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim x As Integer
        Dim arEmpresas As WSEDIV2Catalogos.Empresas() = Nothing
        Dim puser As New WSEDIV2Catalogos.ValidaUsuario

        Try
            puser.NEmpresa = PAR_DatosUsuario.NEmpresa
            puser.nidempresa = PAR_DatosUsuario.nidempresa
            puser.nidusuario = PAR_DatosUsuario.nidusuario
            puser.NUsuario = PAR_DatosUsuario.NUsuario
            puser.pass = PAR_DatosUsuario.pass
            puser.patente = PAR_DatosUsuario.patente
            puser.usuario = PAR_DatosUsuario.usuario

            For x = 1 To 1
                Try
                    ' The same user credentials are sent, and only the type code argument tells
                    ' this request apart from the one in emp_maniobristas.
                    arEmpresas = pWs.Empresas(puser, "9")
                    If Not (arEmpresas Is Nothing) Then Exit For
                Catch ex As Exception
                    arEmpresas = Nothing
                End Try
            Next

            'Recorremos el arreglo de catalogos de buques -------------------
            If Not (arEmpresas Is Nothing) Then
                ' Clearing happens only after a non-Nothing array is returned, so a failed call
                ' keeps the previous companies.
                pDsc.EMP_REMOLCADORES.Clear()
                pDsc.EMP_REMOLCADORES.AcceptChanges()
                For itemsX As Integer = 0 To arEmpresas.Length - 1
                    pDsc.EMP_REMOLCADORES.AddEMP_REMOLCADORESRow(arEmpresas(itemsX).nid, arEmpresas(itemsX).nombre, arEmpresas(itemsX).recinto)
                    pDsc.EMP_REMOLCADORES.AcceptChanges()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de remolques")
        End Try
    End Sub
End Class
