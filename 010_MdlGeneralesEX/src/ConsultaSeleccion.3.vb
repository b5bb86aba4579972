' Refreshes the local catalog tables of a typed Catalogos dataset from an EdiCatalogos web service
' client. The tables cover ships, scheduled and berthed ships, two kinds of companies, docks,
' countries and ports. Each method calls the service once, inside a For loop that runs a single
' pass and has its own Try. If the result is not Nothing, the method clears or updates the target
' table and calls AcceptChanges so the loaded rows end up Unchanged. Most methods also drive the
' form's tStripProgBar, and the shared globals PAR_ControlMensajes and PAR_DatosUsuario supply
' request parameters. Option Compare Text makes the = string comparisons below case-insensitive.
Option Compare Text

Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Updates existing BUQUES rows in place from the service's ship list, matching on the BUQUE
    ''' column. It never adds or removes rows, so ships the dataset does not already hold are
    ''' ignored.
    ''' </summary>
    Private Sub buquesActualizacion(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim cont As Integer
        ' Counts matched row/entry pairs. It starts at 0 because Integer locals are
        ' zero-initialised.
        Dim cont2 As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Buques = Nothing
        Try
            ' This loop runs exactly once, so there is no retry. If the call throws, Catalogo
            ' becomes Nothing, the If below is skipped, and the method returns silently without
            ' showing the message box.
            For x As Integer = 1 To 1
                Try
                    ' Passes the literal "0" together with the shared update parameter from
                    ' PAR_ControlMensajes.
                    Catalogo = pWs.Buques("0", PAR_ControlMensajes.ParametroActualizacion)

                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                End Try
            Next


            If Not Catalogo Is Nothing Then
                ' An empty array keeps Maximum at 0, since the progress bar rejects -1.
                Me.tStripProgBar.Maximum = Math.Max(Catalogo.Length - 1, 0)
                Me.tStripProgBar.Value = 0
                Me.tStripProgBar.Step = 1
                ' Each dataset row is compared against every catalog entry, and the bar steps once
                ' per pair, not once per entry. For example, 3 rows and 5 entries give up to 15
                ' steps against a Maximum of 4, so the bar is full during the first row and
                ' PerformStep keeps it clamped at Maximum.
                For cont = 0 To pDsc.BUQUES.Count - 1
                    For x As Integer = 0 To Catalogo.Length - 1
                        ' Because of Option Compare Text, keys that differ only in letter case
                        ' still match, so "ab1" updates the row whose BUQUE is "AB1".
                        If Catalogo(x).buque = pDsc.BUQUES.Rows(cont).Item("BUQUE").ToString Then
                            pDsc.BUQUES.Rows(cont).Item("DESC_BUQUE") = Catalogo(x).desc_buque
                            pDsc.BUQUES.Rows(cont).Item("PAIS") = Catalogo(x).pais
                            pDsc.BUQUES.Rows(cont).Item("NOM_PAIS") = Catalogo(x).nom_pais
                            pDsc.BUQUES.Rows(cont).Item("TIPO_BUQ") = Catalogo(x).tipo_buq
                            pDsc.BUQUES.Rows(cont).Item("CALADO") = Catalogo(x).calado
                            pDsc.BUQUES.Rows(cont).Item("ESLORA") = Catalogo(x).eslora
                            pDsc.BUQUES.Rows(cont).Item("GANCHOS") = Catalogo(x).ganchos
                            pDsc.BUQUES.Rows(cont).Item("TRB") = Catalogo(x).trb
                            pDsc.BUQUES.Rows(cont).Item("MANGA") = Catalogo(x).manga
                            pDsc.BUQUES.Rows(cont).Item("PUNTAL") = Catalogo(x).puntal
                            pDsc.BUQUES.Rows(cont).Item("NUM_SERIE") = Catalogo(x).num_serie
                            pDsc.BUQUES.Rows(cont).Item("NUMERAL") = Catalogo(x).numeral
                            pDsc.BUQUES.Rows(cont).Item("TRN") = Catalogo(x).trn
                            ' Commits the whole table after each match, so updated rows end up
                            ' Unchanged rather than Modified. Code that looks for changed rows
                            ' will not see these updates.
                            pDsc.BUQUES.AcceptChanges()
                            cont2 = cont2 + 1
                        End If
                        Me.tStripProgBar.PerformStep()
                    Next
                    ' Stops scanning rows once the number of matched pairs equals the catalog
                    ' length. Example: with 2 catalog entries, if rows 0 and 3 match, rows 4
                    ' onward are never examined. Duplicate keys in the table also add to the
                    ' count.
                    If cont2 = Catalogo.Length Then Exit For
                Next
            End If
        Catch ex As Exception
            ' Any failure during the copy ends here. Rows updated before the failure keep their
            ' new values.
            MessageBox.Show("Problema con el catalogo de buques-actualización")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the whole BUQUESPROGRAMADOS table with the service's scheduled-ship list. The table
    ''' is cleared only after a non-Nothing result, so a failed or empty-handed call keeps the
    ''' previous rows.
    ''' </summary>
    Private Sub buquesProgramados(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim cont As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Programados = Nothing

        Try
            For x As Integer = 1 To 1
                Try
                    Catalogo = pWs.buquesProgramados

                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                End Try
            Next

            If Not Catalogo Is Nothing Then
                ' Clear followed by AcceptChanges leaves no pending deletions, so the new rows are
                ' the table's only content.
                pDsc.BUQUESPROGRAMADOS.Clear()
                pDsc.BUQUESPROGRAMADOS.AcceptChanges()

                ' An empty result reaches this line after the Clear above and keeps Maximum at 0,
                ' since the progress bar rejects -1.
                Me.tStripProgBar.Maximum = Math.Max(Catalogo.Length - 1, 0)
                Me.tStripProgBar.Value = 0
                Me.tStripProgBar.Step = 1
                For cont = 0 To Catalogo.Length - 1
                    ' The 24 values are passed positionally and must follow the column order of
                    ' the typed AddBUQUESPROGRAMADOSRow method. Reordering a field here stores it
                    ' in the wrong column.
                    pDsc.BUQUESPROGRAMADOS.AddBUQUESPROGRAMADOSRow(Catalogo(cont).vid, _
                                                                        Catalogo(cont).buque, _
                                                                        Catalogo(cont).nombuque, _
                                                                        Catalogo(cont).feta, _
                                                                        Catalogo(cont).heta, _
                                                                        Catalogo(cont).paisbuque, _
                                                                        Catalogo(cont).registro, _
                                                                        Catalogo(cont).eslora, _
                                                                        Catalogo(cont).calado, _
                                                                        Catalogo(cont).muelle, _
                                                                        Catalogo(cont).dc, _
                                                                        Catalogo(cont).descripcarga, _
                                                                        Catalogo(cont).toneladas, _
                                                                        Catalogo(cont).origendestino, _
                                                                        Catalogo(cont).nommaniobrista, _
                                                                        Catalogo(cont).naviera, _
                                                                        Catalogo(cont).nomnaviera, _
                                                                        Catalogo(cont).ffondeo, _
                                                                        Catalogo(cont).hfondeo, _
                                                                        Catalogo(cont).fetf, _
                                                                        Catalogo(cont).hetf, _
                                                                        Catalogo(cont).fatraque, _
                                                                        Catalogo(cont).hatraque, _
                                                                        Catalogo(cont).nidmuelle)
                    pDsc.BUQUESPROGRAMADOS.AcceptChanges()
                    Me.tStripProgBar.PerformStep()
                Next
                ' Commits every table in the dataset, not just this one.
                pDsc.AcceptChanges()
            End If
        Catch ex2 As Exception
            MessageBox.Show("Problema con el catalogo de buquesProgramados")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the scheduled list as buquesProgramados does, then appends the berthed list to the
    ''' same table. The two service calls are independent, so one can fail while the other still
    ''' fills the table.
    ''' </summary>
    Private Sub buquesProgramados_Atracados(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim cont As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Programados = Nothing
        Dim Catalogo2() As WSEDIV2Catalogos.Atracados = Nothing

        Try
            For x As Integer = 1 To 1
                Try
                    Catalogo = pWs.buquesProgramados
                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                End Try
            Next

            ' The scheduled block matches buquesProgramados step for step, including the clear
            ' only after a non-Nothing result.
            If Not Catalogo Is Nothing Then
                pDsc.BUQUESPROGRAMADOS.Clear()
                pDsc.BUQUESPROGRAMADOS.AcceptChanges()

                Me.tStripProgBar.Maximum = Math.Max(Catalogo.Length - 1, 0)
                Me.tStripProgBar.Value = 0
                Me.tStripProgBar.Step = 1
                For cont = 0 To Catalogo.Length - 1
                    pDsc.BUQUESPROGRAMADOS.AddBUQUESPROGRAMADOSRow(Catalogo(cont).vid, _
                                                                        Catalogo(cont).buque, _
                                                                        Catalogo(cont).nombuque, _
                                                                        Catalogo(cont).feta, _
                                                                        Catalogo(cont).heta, _
                                                                        Catalogo(cont).paisbuque, _
                                                                        Catalogo(cont).registro, _
                                                                        Catalogo(cont).eslora, _
                                                                        Catalogo(cont).calado, _
                                                                        Catalogo(cont).muelle, _
                                                                        Catalogo(cont).dc, _
                                                                        Catalogo(cont).descripcarga, _
                                                                        Catalogo(cont).toneladas, _
                                                                        Catalogo(cont).origendestino, _
                                                                        Catalogo(cont).nommaniobrista, _
                                                                        Catalogo(cont).naviera, _
                                                                        Catalogo(cont).nomnaviera, _
                                                                        Catalogo(cont).ffondeo, _
                                                                        Catalogo(cont).hfondeo, _
                                                                        Catalogo(cont).fetf, _
                                                                        Catalogo(cont).hetf, _
                                                                        Catalogo(cont).fatraque, _
                                                                        Catalogo(cont).hatraque, _
                                                                        Catalogo(cont).nidmuelle)
                    pDsc.BUQUESPROGRAMADOS.AcceptChanges()
                    Me.tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If

            ' The berthed call runs whether or not the scheduled call returned data.
            For x As Integer = 1 To 1
                Try
                    Catalogo2 = pWs.buquesAtracados
                    If Not Catalogo2 Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo2 = Nothing
                End Try
            Next

            ' Berthed entries are appended to the same table after the scheduled ones. If the
            ' scheduled fetch returned Nothing, the table is cleared here before these rows are
            ' added.
            If Not Catalogo2 Is Nothing Then
                If Catalogo Is Nothing Then pDsc.BUQUESPROGRAMADOS.Clear()
                For cont = 0 To Catalogo2.Length - 1
                    ' Berthed entries have fewer fields than scheduled ones, so the hour columns
                    ' and nidmuelle get empty strings. paisorigen fills both the ship-country and
                    ' origin/destination columns, naviera fills both the code and name columns,
                    ' muellepro goes to the dock column and etf to fetf.
                    pDsc.BUQUESPROGRAMADOS.AddBUQUESPROGRAMADOSRow(Catalogo2(cont).vid, _
                                                                   Catalogo2(cont).buque, _
                                                                   Catalogo2(cont).nombuque, _
                                                                   "", _
                                                                   "", _
                                                                   Catalogo2(cont).paisorigen, _
                                                                   Catalogo2(cont).registro, _
                                                                   Catalogo2(cont).eslora, _
                                                                   Catalogo2(cont).calado, _
                                                                   Catalogo2(cont).muellepro, _
                                                                   Catalogo2(cont).DC, _
                                                                   Catalogo2(cont).descripcarga, _
                                                                   Catalogo2(cont).tons, _
                                                                   Catalogo2(cont).paisorigen, _
                                                                   Catalogo2(cont).Maniobrista, _
                                                                   Catalogo2(cont).naviera, _
                                                                   Catalogo2(cont).naviera, _
                                                                   Catalogo2(cont).ffondeo, _
                                                                   "", _
                                                                   Catalogo2(cont).etf, _
                                                                   "", _
                                                                   Catalogo2(cont).fatraque, _
                                                                   "", _
                                                                   "")
                    ' No PerformStep here, so the bar stays where the scheduled loop left it.
                    pDsc.BUQUESPROGRAMADOS.AcceptChanges()

                Next
                pDsc.AcceptChanges()
            End If
        Catch ex2 As Exception
            MessageBox.Show("Problema con el catalogo de buquesProgramados")
        End Try
    End Sub

    ''' <summary>
    ''' Fills BUQUESPROGRAMADOSPORID with the service's schedule for one ship ID and query type. If
    ''' pstrFiltroNaviera is not empty, it keeps only entries whose naviera equals that value.
    ''' </summary>
    Private Sub buquesProgramadosPorID(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos, ByVal pstrFiltroID As String, ByVal pstrFiltroNaviera As String, ByVal pstrTipoConsulta As String)
        Dim cont As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Programados = Nothing
        Dim blnBorrar As Boolean
        Dim blnFiltrar As Boolean

        blnBorrar = False
        blnFiltrar = False

        Try
            ' blnBorrar stays False when no filter is given, so every entry is added.
            If pstrFiltroNaviera <> "" Then blnFiltrar = True
            ' The table is emptied before the call, so a failed call leaves it empty rather than
            ' holding stale rows.
            pDsc.BUQUESPROGRAMADOSPORID.Clear()
            pDsc.BUQUESPROGRAMADOSPORID.AcceptChanges()

            For x As Integer = 1 To 1
                Try
                    Catalogo = pWs.buquesProgramadosPorBuque(pstrFiltroID, pstrTipoConsulta)

                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                    ' Rethrowing sends service errors to the outer handler, so this method shows
                    ' the message box where most others fail silently.
                    Throw
                End Try
            Next

            If Not Catalogo Is Nothing Then
                Me.tStripProgBar.Maximum = Math.Max(Catalogo.Length - 1, 0)
                Me.tStripProgBar.Value = 0
                Me.tStripProgBar.Step = 1

                For cont = 0 To Catalogo.Length - 1

                    'valida si se esta filtrando por naviera 
                    If blnFiltrar Then blnBorrar = IIf(Catalogo(cont).naviera.ToString = pstrFiltroNaviera, False, True)

                    If Not blnBorrar Then
                        pDsc.BUQUESPROGRAMADOSPORID.AddBUQUESPROGRAMADOSPORIDRow(Catalogo(cont).vid, _
                                                                            Catalogo(cont).buque, _
                                                                            Catalogo(cont).nombuque, _
                                                                            Catalogo(cont).feta, _
                                                                            Catalogo(cont).heta, _
                                                                            Catalogo(cont).paisbuque, _
                                                                            Catalogo(cont).registro, _
                                                                            Catalogo(cont).eslora, _
                                                                            Catalogo(cont).calado, _
                                                                            Catalogo(cont).muelle, _
                                                                            Catalogo(cont).dc, _
                                                                            Catalogo(cont).descripcarga, _
                                                                            Catalogo(cont).toneladas, _
                                                                            Catalogo(cont).origendestino, _
                                                                            Catalogo(cont).nommaniobrista, _
                                                                            Catalogo(cont).naviera, _
                                                                            Catalogo(cont).nomnaviera, _
                                                                            Catalogo(cont).ffondeo, _
                                                                            Catalogo(cont).hfondeo, _
                                                                            Catalogo(cont).fetf, _
                                                                            Catalogo(cont).hetf, _
                                                                            Catalogo(cont).fatraque, _
                                                                            Catalogo(cont).hatraque, _
                                                                            Catalogo(cont).nidmuelle)
                        pDsc.BUQUESPROGRAMADOSPORID.AcceptChanges()
                    End If

                    ' Steps for every entry examined, including filtered-out ones, so the bar
                    ' tracks entries read rather than rows added.
                    Me.tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex2 As Exception
            MessageBox.Show("Problema con el catalogo de buquesProgramados por Buque")
        End Try
    End Sub

    ''' <summary>
    ''' Loads EMP_MANIOBRISTAS from the Empresas service, passing the current user's data and the
    ''' company-type argument "3". This method never touches the progress bar.
    ''' </summary>
    Private Sub emp_maniobristas(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim cont As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Empresas = Nothing
        ' Created before the Try. It is filled from PAR_DatosUsuario on each call, so the request
        ' always carries the current session's user fields, including pass.
        Dim tmp As New WSEDIV2Catalogos.ValidaUsuario
        Try
            tmp.NEmpresa = PAR_DatosUsuario.NEmpresa
            tmp.nidempresa = PAR_DatosUsuario.nidempresa
            tmp.nidusuario = PAR_DatosUsuario.nidusuario
            tmp.NUsuario = PAR_DatosUsuario.NUsuario
            tmp.pass = PAR_DatosUsuario.pass
            tmp.patente = PAR_DatosUsuario.patente
            tmp.usuario = PAR_DatosUsuario.usuario

            ' Cleared before the fetch, unlike emp_remolcadores, so a failed or Nothing result
            ' leaves the table empty.
            pDsc.EMP_MANIOBRISTAS.Clear()
            pDsc.EMP_MANIOBRISTAS.AcceptChanges()

            For af As Integer = 1 To 1
                Try
                    Catalogo = pWs.Empresas(tmp, "3")

                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                    ' Rethrown so that a service failure reaches the outer handler and shows the
                    ' company message.
                    Throw
                End Try
            Next


            If Not Catalogo Is Nothing Then
                For cont = 0 To Catalogo.Length - 1
                    pDsc.EMP_MANIOBRISTAS.AddEMP_MANIOBRISTASRow(Catalogo(cont).nid, Catalogo(cont).nombre, Catalogo(cont).recinto)
                    ' Two consecutive AcceptChanges calls leave the same state as one, because the
                    ' second finds nothing pending.
                    pDsc.EMP_MANIOBRISTAS.AcceptChanges()
                    pDsc.EMP_MANIOBRISTAS.AcceptChanges()
                Next
                pDsc.AcceptChanges()
                ' Erase sets the array variable to Nothing once its rows are copied.
                Erase Catalogo
            End If
        Catch ex2 As Exception
            MessageBox.Show("Problema con el catalogo de empresas")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces MUELLES with the service's dock list. A Nothing result or a swallowed call error
    ''' keeps the existing rows.
    ''' </summary>
    Private Sub muelles(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim cont As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Muelle = Nothing
        Try
            For x As Integer = 1 To 1
                Try
                    Catalogo = pWs.Muelles
                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                End Try
            Next

            If Not Catalogo Is Nothing Then
                pDsc.MUELLES.Clear()
                pDsc.MUELLES.AcceptChanges()

                Me.tStripProgBar.Maximum = Math.Max(Catalogo.Length - 1, 0)
                Me.tStripProgBar.Value = 0
                Me.tStripProgBar.Step = 1
                For cont = 0 To Catalogo.Length - 1
                    ' The 16 values map positionally to the typed AddMUELLESRow parameters, so
                    ' their order must match the table's column order.
                    pDsc.MUELLES.AddMUELLESRow(Catalogo(cont).muelle, _
                                               Catalogo(cont).nombre, _
                                               Catalogo(cont).longitud, _
                                               Catalogo(cont).profundidad, _
                                               Catalogo(cont).area, _
                                               Catalogo(cont).excentoatraque, _
                                               Catalogo(cont).excentocabotaje, _
                                               Catalogo(cont).excentopuerto, _
                                               Catalogo(cont).excentodesc, _
                                               Catalogo(cont).obs, _
                                               Catalogo(cont).muelleref, _
                                               Catalogo(cont).status, _
                                               Catalogo(cont).tipomuelle, _
                                               Catalogo(cont).coord, _
                                               Catalogo(cont).indicemuelle, _
                                               Catalogo(cont).cbaja)

                    pDsc.MUELLES.AcceptChanges()

                    Me.tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex2 As Exception
            MessageBox.Show("Problema con el catalogo de muelles")
        End Try
    End Sub

    ''' <summary>
    ''' Replaces PAISES with the service's country list. Unlike the other loaders, it makes no
    ''' per-row AcceptChanges call and relies on the dataset-level commit after the loop.
    ''' </summary>
    Private Sub paises(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim cont As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Paises = Nothing

        Try
            For x As Integer = 1 To 1
                Try
                    Catalogo = pWs.Paises
                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                End Try
            Next

            If Not Catalogo Is Nothing Then
                pDsc.PAISES.Clear()
                pDsc.PAISES.AcceptChanges()

                Me.tStripProgBar.Maximum = Math.Max(Catalogo.Length - 1, 0)
                Me.tStripProgBar.Value = 0
                Me.tStripProgBar.Step = 1
                For cont = 0 To Catalogo.Length - 1
                    pDsc.PAISES.AddPAISESRow(Catalogo(cont).pais, Catalogo(cont).nom_pais, Catalogo(cont).paism3)
                    Me.tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex2 As Exception
            MessageBox.Show("Problema con el catalogo de paises")
        End Try
    End Sub

    ''' <summary>
    ''' Fetches ports incrementally. It sends the service a marker taken from the last local row and
    ''' appends what comes back without clearing, so existing rows are kept.
    ''' </summary>
    Private Sub puertos(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim cont As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Puertos = Nothing
        Dim max As Integer = 0
        Dim max2 As Integer = 0
        Dim arRs() As DataRow

        Try
            ' Select() with no arguments returns all current rows. The last element of that array
            ' supplies the marker below.
            arRs = pDsc.PUERTOS.Select()
            max = pDsc.PUERTOS.Count - 1
            ' If PUERTOS is empty, max becomes -1 and 0 is sent to the service instead.
            ' Otherwise the "puerto" value of the last row returned by Select() is converted to
            ' Integer and sent to the service; a non-numeric value also ends in the message.
            If max < 0 Then max = 0 Else max = arRs(max)("puerto")

            For x As Integer = 1 To 1
                Try
                    ' A last local port of 250, for example, sends "250". An empty table sends
                    ' "0".
                    Catalogo = pWs.Puertos(max.ToString)
                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                End Try
            Next

            If Not Catalogo Is Nothing Then
                max2 = Catalogo.Length - 1
                ' Uses the same zero floor as the other loaders, so an empty result still sets a
                ' valid Maximum.
                Me.tStripProgBar.Maximum = Math.Max(Catalogo.Length - 1, 0)
                Me.tStripProgBar.Value = 0
                Me.tStripProgBar.Step = 1
                For cont = 0 To Catalogo.Length - 1
                    ' The name column stores nom_puerto and pais joined by a hyphen, for example
                    ' "ABC" and "XY" become "ABC-XY". The raw pais value is also kept in its own
                    ' column.
                    pDsc.PUERTOS.AddPUERTOSRow(Catalogo(cont).puerto, Catalogo(cont).nom_puerto + "-" + Catalogo(cont).pais, Catalogo(cont).pais, Catalogo(cont).puertom3)
                    pDsc.PUERTOS.AcceptChanges()
                    Me.tStripProgBar.PerformStep()
                Next
            End If
            ' This sits outside the If, so the dataset is committed even when the service returned
            ' nothing.
            pDsc.AcceptChanges()
        Catch ex2 As Exception
            MessageBox.Show("Problema con el catalogo de puertos")
        End Try
    End Sub

    ''' <summary>
    ''' Loads EMP_REMOLCADORES through the same Empresas call, using company-type argument "9". Here
    ''' service errors are swallowed and the table is cleared only after a non-Nothing result, so a
    ''' failed call keeps the previous rows.
    ''' </summary>
    Private Sub emp_remolcadores(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim cont As Integer
        Dim Catalogo() As WSEDIV2Catalogos.Empresas = Nothing
        Dim tmp As New WSEDIV2Catalogos.ValidaUsuario
        Try



            tmp.NEmpresa = PAR_DatosUsuario.NEmpresa
            tmp.nidempresa = PAR_DatosUsuario.nidempresa
            tmp.nidusuario = PAR_DatosUsuario.nidusuario
            tmp.NUsuario = PAR_DatosUsuario.NUsuario
            tmp.pass = PAR_DatosUsuario.pass
            tmp.patente = PAR_DatosUsuario.patente
            tmp.usuario = PAR_DatosUsuario.usuario


            For r As Integer = 1 To 1
                Try
                    ' Uses the same user object as emp_maniobristas. Only the type argument
                    ' differs, which selects a different company list.
                    Catalogo = pWs.Empresas(tmp, "9")
                    If Not Catalogo Is Nothing Then
                        Exit For
                    End If
                Catch err As Exception
                    Catalogo = Nothing
                End Try
            Next
            If Not Catalogo Is Nothing Then
                pDsc.EMP_REMOLCADORES.Clear()
                pDsc.EMP_REMOLCADORES.AcceptChanges()
                ' Like emp_maniobristas, this loop does not touch the progress bar.
                For cont = 0 To Catalogo.Length - 1
                    pDsc.EMP_REMOLCADORES.AddEMP_REMOLCADORESRow(Catalogo(cont).nid, Catalogo(cont).nombre, Catalogo(cont).recinto)
                    pDsc.EMP_REMOLCADORES.AcceptChanges()
                Next
                pDsc.AcceptChanges()
            End If

        Catch ex2 As Exception
            ' Reached only by errors outside the inner Try, such as a failure while adding rows.
            ' Rows added before the failure remain committed.
            MessageBox.Show("Problema con el catalogo de remolques")
        End Try
    End Sub


End Class
