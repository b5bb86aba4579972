' Builds and opens a printable planning record for a vessel operation from the import and export
' grids and fields of this form. imprimirActa merges names from the stevedore, shipping line,
' customs agency, facility and equipment grids into comma lists, and turns each cargo row into a
' nine-slot string array, counting containers by capacity and state along the way. It then refills
' the ACTAPLANEACION and ACTAPLANEACION_CARGA tables of DS_Aux: one header row built from a
' 44-value array plus the session count, then one child row per cargo array, each linked to that
' header. Berth, productivity, operated hours and shifts come from the catalog web service for the
' voyage. The CrPlaneacion report and its first subreport are bound to DS_Aux and shown in a
' DialogImpresion that disposes the report when it closes.
Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs straight through: import sections, export sections, the web-service lookup, the dataset
    ''' fill and then the report. Both tables are emptied before they are refilled, so a second call
    ''' yields one header row again rather than adding to the first.
    ''' </summary>
    Private Sub imprimirActa(ByVal pTipoManiobra As String)


        ' Created before the Try so that both the Catch and the preview's close handler can close
        ' and dispose it.
        Dim rwPlaneacion As CrPlaneacion = New CrPlaneacion()

        Dim vlndicaadorEspecial As Boolean = False
        Dim vlnArreglos() As String
        Dim collPArSiRows() As String
        Dim dtrAuxiliar() As DataRow
        ' Holds one String() per cargo row, in this order: import containers, vehicles and loose
        ' cargo, then export containers, vehicles and loose cargo. The child rows are written in
        ' this same order.
        Dim collCargaEstiba As Collection = Nothing
        Dim I As Integer = 0 'variable para los contadores
        ' Container counters: the L and V counters take rows whose CAPACIDAD is "20", and the A
        ' counter and the unsuffixed one take every other capacity. ESTADO "L" picks the first of
        ' each pair, and any other state picks the second. The Expo set follows the same split.
        Dim DisplaycountTotalContenedoresL As Integer = 0
        Dim DisplaycountTotalContenedoresA As Integer = 0
        Dim DisplaycountTotalContenedoresV As Integer = 0
        Dim DisplaycountTotalContenedores As Integer = 0
        Dim DisplaycountTotalContenedoresLExpo As Integer = 0
        Dim DisplaycountTotalContenedoresAExpo As Integer = 0
        Dim DisplaycountTotalContenedoresVExpo As Integer = 0
        Dim DisplaycountTotalContenedoresExpo As Integer = 0
        Dim vclCantidadGruasD As Integer = 0
        Dim vclCantidadGruasP As Integer = 0
        Dim vclCantidadGruasC As Integer = 0
        Dim vclCantidadGruasR As Integer = 0
        Dim DisplaycountTotalCarga As Integer = 0
        Dim DisplaycountTotalCargaExpo As Integer = 0
        Dim vclManiobristasImpo As String = ""
        Dim vclRecintosImpo As String = ""
        Dim vclManiobristasExpo As String = ""
        Dim vclNavierasImpo As String = ""
        Dim vclGanchosImpo As String = ""
        Dim vclAgenciaImpo As String = ""
        Dim vclManiobristas As String = ""
        Dim vclEquiposExpo As String = ""
        Dim vclFechaInicio As String = ""
        Dim vclFechaFin As String = ""
        Dim vclSesiones As String = ""
        Dim vclEquiposImpo As String = ""
        ' Quantity per equipment name, in the order the names are first met.
        Dim dicEquipos As New System.Collections.Specialized.OrderedDictionary
        Dim vclEquipo As String = ""
        Dim vclProductosImpo As String = ""
        Dim vclterminoImpofarvia As String = ""
        Dim vclTerminoExpoFarvia As String = ""
        Dim vclFFCCTotales As String = ""
        Dim vclPctAlmacenF As String = ""
        Dim vclPctCamionesF As String = ""
        ' Row count and index for the child band of a container row, used to list that row's IMO
        ' entries.
        Dim decCantidadIMOYEES As Integer = 0
        Dim decGR As Integer = 0

        Dim wsbuquesServIn As WSEDIV2Catalogos.Programados()
        ' End of operations as a Date, later moved forward by the vessel's operated hours to give
        ' header field 36.
        Dim dtFechaFinbuques As Date

        Try

            ' The only check on the dataset is this Nothing test; the rest of the method uses
            ' Me.DS_Aux directly. If the test fails, the method shows neither a report nor a
            ' message.
            Dim dsAuxCR As DS_Auxiliar = Me.DS_Aux

            If Not dsAuxCR Is Nothing Then

                ' Created here but shown only as the last step, so any failure before that means
                ' it never appears.
                Dim imprimirPreview As DialogImpresion
                imprimirPreview = New DialogImpresion
                ' Indexes 0 to 43 are passed in order as the header row's columns, and the session
                ' count follows them as the final argument.
                vlnArreglos = New String(44) {}
                ' Slots 0 to 7 hold the eight cargo columns that follow the parent row in
                ' AddACTAPLANEACION_CARGARow.
                collPArSiRows = New String(8) {}
                collCargaEstiba = New Collection

                ' Start date is the earlier of the two start pickers, as text. If only one has a
                ' value, that one is used, and if neither does the field stays "". For example, an
                ' import start of 08:00 and an export start of 06:00 give the export text.
                If dtpFechaDeIniOperacionImpo.Value IsNot Nothing And dtpFechaDeIniOperacionExpo.Value IsNot Nothing Then
                    vclFechaInicio = IIf(dtpFechaDeIniOperacionImpo.Value <= dtpFechaDeIniOperacionExpo.Value, dtpFechaDeIniOperacionImpo.Value.ToString, dtpFechaDeIniOperacionExpo.Value.ToString)
                Else
                    If dtpFechaDeIniOperacionImpo.Value Is Nothing And dtpFechaDeIniOperacionExpo.Value IsNot Nothing Then
                        vclFechaInicio = dtpFechaDeIniOperacionExpo.Value.ToString
                    Else
                        If dtpFechaDeIniOperacionImpo.Value IsNot Nothing And dtpFechaDeIniOperacionExpo.Value Is Nothing Then
                            vclFechaInicio = dtpFechaDeIniOperacionImpo.Value.ToString
                        End If
                    End If

                End If

                ' Its value is carried to the end of the method and passed as the last argument of
                ' the header row.
                If txtNumericCantidadPasajeros IsNot Nothing Then
                    vclSesiones = txtNumericCantidadPasajeros.Value.ToString
                End If

                ' End date is the later of the two end pickers. dtFechaFinbuques receives the same
                ' value as text, which is converted back to a Date under the current culture. If
                ' neither picker has a value, the date stays at the Date default.
                If dtpFechaFinOperacionImpo.Value IsNot Nothing And dtpFechaFinOperacionExpo.Value IsNot Nothing Then
                    vclFechaFin = IIf(dtpFechaFinOperacionExpo.Value >= dtpFechaFinOperacionImpo.Value, dtpFechaFinOperacionExpo.Value.ToString, dtpFechaFinOperacionImpo.Value.ToString)
                    dtFechaFinbuques = IIf(dtpFechaFinOperacionExpo.Value >= dtpFechaFinOperacionImpo.Value, dtpFechaFinOperacionExpo.Value.ToString, dtpFechaFinOperacionImpo.Value.ToString)
                Else
                    If dtpFechaFinOperacionImpo.Value Is Nothing And dtpFechaFinOperacionExpo.Value IsNot Nothing Then
                        vclFechaFin = dtpFechaFinOperacionExpo.Value.ToString
                        dtFechaFinbuques = dtpFechaFinOperacionExpo.Value.ToString
                    Else
                        If dtpFechaFinOperacionImpo.Value IsNot Nothing And dtpFechaFinOperacionExpo.Value Is Nothing Then
                            vclFechaFin = dtpFechaFinOperacionImpo.Value.ToString
                            dtFechaFinbuques = dtpFechaFinOperacionImpo.Value.ToString
                        End If
                    End If
                End If

                ' These three fields begin with the import value. The export value is added after
                ' a line feed further down, so one report field shows, for example, "IMP:4" on one
                ' line and "EXP:2" on the next.
                vclFFCCTotales += "IMP:" & txtNumericCantidadFFCCImpo.Value
                vclPctAlmacenF += "IMP:" & txtNumericpctalmacenImpo.Value
                vclPctCamionesF += "IMP:" & txtNumericPTCCamionesImpo.Value


                ''''''''''''''''''''''''''''''''''''''''''''
                '            MANIOBRISTAS IMPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridManiobristasImpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridManiobristasImpo.Rows.Count - 1
                        ' InStr matches substrings, so a name already contained in the list, even
                        ' as part of a longer name, is not added again. The same substring test
                        ' applies to every list built below, except the stevedore lists, which
                        ' compare whole comma-separated names, and the equipment list, which is
                        ' keyed by whole name.
                        If InStr("," & vclManiobristas, "," & Me.GridManiobristasImpo.Rows(I).Cells("NOMBRE").Value.ToString & ",") = 0 Then
                            ' vclManiobristas is the combined import and export list used in
                            ' header field 4. vclManiobristasImpo fills column 2 of every import
                            ' cargo row.
                            vclManiobristas = vclManiobristas + Me.GridManiobristasImpo.Rows(I).Cells("NOMBRE").Value.ToString + ","
                        End If
                        If InStr("," & vclManiobristasImpo, "," & Me.GridManiobristasImpo.Rows(I).Cells("NOMBRE").Value.ToString & ",") = 0 Then
                            vclManiobristasImpo = vclManiobristasImpo + Me.GridManiobristasImpo.Rows(I).Cells("NOMBRE").Value.ToString + ","
                        End If
                    Next
                End If
                ''''''''''''''''''''''''''''''''''''''''''''
                '            NAVIERAS IMPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridNavierasImpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridNavierasImpo.Rows.Count - 1
                        ' Despite the Impo in its name, this list also receives the export
                        ' shipping lines further down, and it becomes header field 2.
                        If InStr(vclNavierasImpo, Me.GridNavierasImpo.Rows(I).Cells("NOM_NAVIERA").Value.ToString) = 0 Then
                            vclNavierasImpo = vclNavierasImpo + Me.GridNavierasImpo.Rows(I).Cells("NOM_NAVIERA").Value.ToString + ","
                        End If
                    Next
                End If
                ''''''''''''''''''''''''''''''''''''''''''''
                '            EQUIPOS IMPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridEquiposImpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridEquiposImpo.Rows.Count - 1
                        ' Rows of one equipment add up their quantities, e.g. "2 X" and "3 X" give
                        ' "5 X".
                        vclEquipo = Me.GridEquiposImpo.Rows(I).Cells("NEQUIPO").Value.ToString
                        ' The first time a name appears, the missing key returns Nothing and CDbl
                        ' turns it into 0. Val reads the leading number of the text and returns 0
                        ' for text that does not start with a number, so "3 pzs" counts as 3 and
                        ' "abc" counts as 0.
                        dicEquipos(vclEquipo) = CDbl(dicEquipos(vclEquipo)) + Val(Me.GridEquiposImpo.Rows(I).Cells("CANTIDAD").Value.ToString)
                    Next
                End If
                ''''''''''''''''''''''''''''''''''''''''''''
                '            AGENCIA ADUANAL IMPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridAgAduanalImpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridAgAduanalImpo.Rows.Count - 1
                        ' Export agencies are appended to this same list later, so it becomes the
                        ' combined agency list in header field 3.
                        If InStr(vclAgenciaImpo, Me.GridAgAduanalImpo.Rows(I).Cells("NOMBRE").Value.ToString) = 0 Then
                            vclAgenciaImpo = vclAgenciaImpo + Me.GridAgAduanalImpo.Rows(I).Cells("NOMBRE").Value.ToString + ","
                        End If
                    Next
                End If
                ''''''''''''''''''''''''''''''''''''''''''''
                '            RECINTOS IMPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridRecintosImpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridRecintosImpo.Rows.Count - 1
                        If InStr(vclRecintosImpo, Me.GridRecintosImpo.Rows(I).Cells("NOMBRE").Value.ToString) = 0 Then
                            vclRecintosImpo = vclRecintosImpo + Me.GridRecintosImpo.Rows(I).Cells("NOMBRE").Value.ToString + ","
                        End If
                    Next
                End If

                ''''''''''''''''''''''''''''''''''''''''''''
                '            Contenedores IMPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridContenedoresImpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridContenedoresImpo.Rows.Count - 1
                        ' Collection.Add stores the array reference, so each row needs a new
                        ' array. If one array were reused, every entry would show the last row's
                        ' values.
                        collPArSiRows = Nothing
                        collPArSiRows = New String(8) {}

                        collPArSiRows(0) = "IMPO"
                        collPArSiRows(1) = Me.GridContenedoresImpo.Rows(I).Cells("NPUERTO").Value.ToString
                        ' Import cargo rows copy the stevedore list while it still ends with a
                        ' comma, because the final comma is removed only after all import cargo
                        ' rows are built.
                        collPArSiRows(2) = vclManiobristasImpo
                        collPArSiRows(3) = Me.GridContenedoresImpo.Rows(I).Cells("NPRODUCTO").Value.ToString
                        collPArSiRows(4) = Me.GridContenedoresImpo.Rows(I).Cells("CANTIDAD").Value.ToString
                        collPArSiRows(5) = "CONTENEDOR"

                        ' A container row with child rows gets its IMO divisions appended, for
                        ' example "CONTENEDOR IMO:3,8,". The trailing comma stays in the text.
                        If Me.GridContenedoresImpo.Rows(I).HasChild Then
                            collPArSiRows(5) += " IMO:"

                            decCantidadIMOYEES = Me.GridContenedoresImpo.Rows(I).ChildBands(0).Rows.Count
                            For decGR = 0 To decCantidadIMOYEES - 1
                                collPArSiRows(5) += Me.GridContenedoresImpo.Rows(I).ChildBands(0).Rows(decGR).Cells("NIDIMODIVISION").Value.ToString + ","
                            Next
                        End If

                        collPArSiRows(6) = Me.GridContenedoresImpo.Rows(I).Cells("PESO").Value.ToString
                        collPArSiRows(7) = "" + Me.GridContenedoresImpo.Rows(I).Cells("NAREA").Value.ToString 'Area

                        ' This substring test collects the products of all six cargo grids, export
                        ' included, into one list. An empty product name is never added, because
                        ' IndexOf("") returns 0.
                        vclProductosImpo += IIf(vclProductosImpo.IndexOf(collPArSiRows(3)) = -1, collPArSiRows(3) + ",", "")


                        collCargaEstiba.Add((collPArSiRows))

                        ' CANTIDAD is added to an Integer through late-bound conversion, so a
                        ' value that does not convert raises an exception and goes to the Catch.
                        ' For example, a row with CAPACIDAD "20", ESTADO "L" and CANTIDAD 3 adds 3
                        ' to DisplaycountTotalContenedoresL.
                        If Me.GridContenedoresImpo.Rows(I).Cells("CAPACIDAD").Value.ToString = "20" Then
                            If Me.GridContenedoresImpo.Rows(I).Cells("ESTADO").Value.ToString = "L" Then
                                DisplaycountTotalContenedoresL += Me.GridContenedoresImpo.Rows(I).Cells("CANTIDAD").Value
                            Else
                                DisplaycountTotalContenedoresV += Me.GridContenedoresImpo.Rows(I).Cells("CANTIDAD").Value
                            End If
                        Else
                            If Me.GridContenedoresImpo.Rows(I).Cells("ESTADO").Value.ToString = "L" Then
                                DisplaycountTotalContenedoresA += Me.GridContenedoresImpo.Rows(I).Cells("CANTIDAD").Value
                            Else
                                DisplaycountTotalContenedores += Me.GridContenedoresImpo.Rows(I).Cells("CANTIDAD").Value
                            End If
                        End If

                    Next
                End If

                ' Only container rows contribute to this total. With counts of 3, 2, 1 and 4 it is
                ' 10, and vehicles and loose cargo add nothing.
                DisplaycountTotalCarga = DisplaycountTotalContenedoresL + DisplaycountTotalContenedoresA + DisplaycountTotalContenedoresV + DisplaycountTotalContenedores

                ''''''''''''''''''''''''''''''''''''''''''''
                '            VEHICULOS IMPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridVehiculosImpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridVehiculosImpo.Rows.Count - 1
                        collPArSiRows = Nothing
                        collPArSiRows = New String(8) {}

                        collPArSiRows(0) = "IMPO"
                        collPArSiRows(1) = Me.GridVehiculosImpo.Rows(I).Cells("NPUERTO").Value.ToString
                        ' Import rows take the whole import stevedore list, while export rows
                        ' below take the NEMPRESA of their own row.
                        collPArSiRows(2) = vclManiobristasImpo
                        collPArSiRows(3) = Me.GridVehiculosImpo.Rows(I).Cells("NPRODUCTO").Value.ToString
                        collPArSiRows(4) = Me.GridVehiculosImpo.Rows(I).Cells("CANTIDAD").Value.ToString
                        collPArSiRows(5) = "VEHICULOS"
                        collPArSiRows(6) = Me.GridVehiculosImpo.Rows(I).Cells("PESO").Value.ToString
                        collPArSiRows(7) = "" + Me.GridVehiculosImpo.Rows(I).Cells("NAREA").Value.ToString 'Area

                        vclProductosImpo += IIf(vclProductosImpo.IndexOf(collPArSiRows(3)) = -1, collPArSiRows(3) + ",", "")

                        collCargaEstiba.Add((collPArSiRows))
                    Next
                End If
                ''''''''''''''''''''''''''''''''''''''''''''
                '            CARGA SUELTA IMPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridCargaSuImpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridCargaSuImpo.Rows.Count - 1
                        collPArSiRows = Nothing
                        collPArSiRows = New String(8) {}

                        collPArSiRows(0) = "IMPO"
                        collPArSiRows(1) = Me.GridCargaSuImpo.Rows(I).Cells("NPUERTO").Value.ToString
                        collPArSiRows(2) = vclManiobristasImpo
                        collPArSiRows(3) = Me.GridCargaSuImpo.Rows(I).Cells("NPRODUCTO").Value.ToString
                        collPArSiRows(4) = Me.GridCargaSuImpo.Rows(I).Cells("CANTIDAD").Value.ToString
                        ' Loose cargo puts its packaging name in the type column where the other
                        ' grids use a fixed label.
                        collPArSiRows(5) = Me.GridCargaSuImpo.Rows(I).Cells("NEMBALAJE").Value.ToString
                        collPArSiRows(6) = Me.GridCargaSuImpo.Rows(I).Cells("PESO").Value.ToString
                        collPArSiRows(7) = "" + Me.GridCargaSuImpo.Rows(I).Cells("NAREA").Value.ToString 'Area

                        vclProductosImpo += IIf(vclProductosImpo.IndexOf(collPArSiRows(3)) = -1, collPArSiRows(3) + ",", "")

                        collCargaEstiba.Add((collPArSiRows))
                    Next
                End If

                ''''''''''''''''''''''''''''''''''''''''''''
                '            MANIOBRISTAS EXPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridManiobristasExpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridManiobristasExpo.Rows.Count - 1
                        ' Uses the same whole-name test as the import loop and appends to the same
                        ' combined list.
                        If InStr("," & vclManiobristas, "," & Me.GridManiobristasExpo.Rows(I).Cells("NOMBRE").Value.ToString & ",") = 0 Then
                            vclManiobristas = vclManiobristas + Me.GridManiobristasExpo.Rows(I).Cells("NOMBRE").Value.ToString + ","
                        End If
                        If InStr("," & vclManiobristasExpo, "," & Me.GridManiobristasExpo.Rows(I).Cells("NOMBRE").Value.ToString & ",") = 0 Then
                            vclManiobristasExpo = vclManiobristasExpo + Me.GridManiobristasExpo.Rows(I).Cells("NOMBRE").Value.ToString + ","
                        End If
                    Next
                End If

                ' The lists are trimmed only here, after the import cargo rows have already copied
                ' the import list.
                If vclManiobristasImpo <> "" Then vclManiobristasImpo = Mid(vclManiobristasImpo, 1, vclManiobristasImpo.Length - 1) 'Quitar la ultima coma
                If vclManiobristasExpo <> "" Then vclManiobristasExpo = Mid(vclManiobristasExpo, 1, vclManiobristasExpo.Length - 1) 'Quitar la ultima coma
                If vclManiobristas <> "" Then vclManiobristas = Mid(vclManiobristas, 1, vclManiobristas.Length - 1) 'Quitar la ultima coma


                vclFFCCTotales += vbLf & "EXP:" & txtNumericCantidadFFCCExpo.Value
                vclPctAlmacenF += vbLf & "EXP:" & txtNumericPctAlmacenExpo.Value
                vclPctCamionesF += vbLf & "EXP:" & txtNumericPTCCamionesExpo.Value

                ''''''''''''''''''''''''''''''''''''''''''''
                '            NAVIERAS EXPO
                ''''''''''''''''''''''''''''''''''''''''''''

                If GridNavierasExpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridNavierasExpo.Rows.Count - 1
                        ' The test runs against the combined list, so a shipping line that appears
                        ' on both import and export is listed once. The trim comes after both
                        ' loops.
                        If InStr(vclNavierasImpo, Me.GridNavierasExpo.Rows(I).Cells("NOM_NAVIERA").Value.ToString) = 0 Then
                            vclNavierasImpo = vclNavierasImpo + Me.GridNavierasExpo.Rows(I).Cells("NOM_NAVIERA").Value.ToString + ","
                        End If
                    Next
                End If

                If vclNavierasImpo <> "" Then vclNavierasImpo = Mid(vclNavierasImpo, 1, vclNavierasImpo.Length - 1) 'Quitar la ultima coma

                ''''''''''''''''''''''''''''''''''''''''''''
                '            EQUIPOS EXPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridEquiposExpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridEquiposExpo.Rows.Count - 1
                        ' Export equipment shares the import list, so its quantities add to
                        ' those of the same equipment on import.
                        vclEquipo = Me.GridEquiposExpo.Rows(I).Cells("NEQUIPO").Value.ToString
                        dicEquipos(vclEquipo) = CDbl(dicEquipos(vclEquipo)) + Val(Me.GridEquiposExpo.Rows(I).Cells("CANTIDAD").Value.ToString)
                    Next
                End If
                ' Writes the equipment text in the order names were first met, for example "5 X,2
                ' Y,". The quantity is a Double in its ToString form, so 2.5 shows as "2.5" under
                ' a culture that uses a dot.
                For Each vclEquipo In dicEquipos.Keys
                    vclEquiposImpo = vclEquiposImpo + dicEquipos(vclEquipo).ToString + " " + vclEquipo + ","
                Next
                ''''''''''''''''''''''''''''''''''''''''''''
                '            AGENCIA ADUANAL EXPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridAgAduanalExpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridAgAduanalExpo.Rows.Count - 1
                        ' Export agencies are appended to the same list as the import ones.
                        If InStr(vclAgenciaImpo, Me.GridAgAduanalExpo.Rows(I).Cells("NOMBRE").Value.ToString) = 0 Then
                            vclAgenciaImpo = vclAgenciaImpo + Me.GridAgAduanalExpo.Rows(I).Cells("NOMBRE").Value.ToString + ","
                        End If
                    Next
                End If

                ' The trim runs after the list is built from the dictionary, so it removes the
                ' comma that follows the last equipment entry.
                If vclEquiposImpo <> "" Then vclEquiposImpo = Mid(vclEquiposImpo, 1, vclEquiposImpo.Length - 1) 'Quitar la ultima coma


                ''''''''''''''''''''''''''''''''''''''''''''
                '            RECINTOS EXPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridRecintosExpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridRecintosExpo.Rows.Count - 1
                        If InStr(vclRecintosImpo, Me.GridRecintosExpo.Rows(I).Cells("NOMBRE").Value.ToString) = 0 Then
                            vclRecintosImpo = vclRecintosImpo + Me.GridRecintosExpo.Rows(I).Cells("NOMBRE").Value.ToString + ","
                        End If
                    Next
                End If

                ' Runs once, after both the import and export facilities have been added.
                If vclRecintosImpo <> "" Then vclRecintosImpo = Mid(vclRecintosImpo, 1, vclRecintosImpo.Length - 1) 'Quitar la ultima coma

                ''''''''''''''''''''''''''''''''''''''''''''
                '            Contenedores EXPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridContenedoresExpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridContenedoresExpo.Rows.Count - 1
                        collPArSiRows = Nothing
                        collPArSiRows = New String(8) {}

                        collPArSiRows(0) = "EXPO"
                        collPArSiRows(1) = Me.GridContenedoresExpo.Rows(I).Cells("NPUERTO").Value.ToString
                        ' Export cargo rows take their company from the row itself, not from a
                        ' stevedore list.
                        collPArSiRows(2) = Me.GridContenedoresExpo.Rows(I).Cells("NEMPRESA").Value.ToString
                        collPArSiRows(3) = Me.GridContenedoresExpo.Rows(I).Cells("NPRODUCTO").Value.ToString
                        collPArSiRows(4) = Me.GridContenedoresExpo.Rows(I).Cells("CANTIDAD").Value.ToString
                        collPArSiRows(5) = "CONTENEDOR"

                        If Me.GridContenedoresExpo.Rows(I).HasChild Then
                            collPArSiRows(5) += " IMO:"
                            decCantidadIMOYEES = Me.GridContenedoresExpo.Rows(I).ChildBands(0).Rows.Count
                            For decGR = 0 To decCantidadIMOYEES - 1
                                collPArSiRows(5) += Me.GridContenedoresExpo.Rows(I).ChildBands(0).Rows(decGR).Cells("NIDIMODIVISION").Value.ToString + ","
                            Next
                        End If

                        collPArSiRows(6) = Me.GridContenedoresExpo.Rows(I).Cells("PESO").Value.ToString
                        collPArSiRows(7) = "" + Me.GridContenedoresExpo.Rows(I).Cells("NAREA").Value.ToString 'Area

                        ' Export products go into the same single product list that becomes header
                        ' field 7.
                        vclProductosImpo += IIf(vclProductosImpo.IndexOf(collPArSiRows(3)) = -1, collPArSiRows(3) + ",", "")

                        collCargaEstiba.Add((collPArSiRows))

                        If Me.GridContenedoresExpo.Rows(I).Cells("CAPACIDAD").Value.ToString = "20" Then
                            If Me.GridContenedoresExpo.Rows(I).Cells("ESTADO").Value.ToString = "L" Then
                                DisplaycountTotalContenedoresLExpo += Me.GridContenedoresExpo.Rows(I).Cells("CANTIDAD").Value
                            Else
                                DisplaycountTotalContenedoresVExpo += Me.GridContenedoresExpo.Rows(I).Cells("CANTIDAD").Value
                            End If
                        Else
                            If Me.GridContenedoresExpo.Rows(I).Cells("ESTADO").Value.ToString = "L" Then
                                DisplaycountTotalContenedoresAExpo += Me.GridContenedoresExpo.Rows(I).Cells("CANTIDAD").Value
                            Else
                                DisplaycountTotalContenedoresExpo += Me.GridContenedoresExpo.Rows(I).Cells("CANTIDAD").Value
                            End If
                        End If

                    Next
                End If
                ' Sums the four export container counters, the same way as the import total.
                DisplaycountTotalCargaExpo = DisplaycountTotalContenedoresLExpo + DisplaycountTotalContenedoresAExpo + DisplaycountTotalContenedoresVExpo + DisplaycountTotalContenedoresExpo
                ''''''''''''''''''''''''''''''''''''''''''''
                '            VEHICULOS EXPO
                ''''''''''''''''''''''''''''''''''''''''''''
                If GridVehiculosExpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridVehiculosExpo.Rows.Count - 1
                        collPArSiRows = Nothing
                        collPArSiRows = New String(8) {}

                        collPArSiRows(0) = "EXPO"
                        collPArSiRows(1) = Me.GridVehiculosExpo.Rows(I).Cells("NPUERTO").Value.ToString
                        collPArSiRows(2) = Me.GridVehiculosExpo.Rows(I).Cells("NEMPRESA").Value.ToString
                        collPArSiRows(3) = Me.GridVehiculosExpo.Rows(I).Cells("NPRODUCTO").Value.ToString
                        collPArSiRows(4) = Me.GridVehiculosExpo.Rows(I).Cells("CANTIDAD").Value.ToString
                        collPArSiRows(5) = "VEHICULOS"
                        collPArSiRows(6) = Me.GridVehiculosExpo.Rows(I).Cells("PESO").Value.ToString
                        collPArSiRows(7) = "" + Me.GridVehiculosExpo.Rows(I).Cells("NAREA").Value.ToString 'Area

                        vclProductosImpo += IIf(vclProductosImpo.IndexOf(collPArSiRows(3)) = -1, collPArSiRows(3) + ",", "")

                        collCargaEstiba.Add((collPArSiRows))

                    Next
                End If
                ''''''''''''''''''''''''''''''''''''''''''''
                '            CARGA SUELTA EXPO
                ''''''''''''''''''''''''''''''''''''''''''''

                If GridCargaSuExpo.Rows.Count > 0 Then
                    For I = 0 To Me.GridCargaSuExpo.Rows.Count - 1
                        collPArSiRows = Nothing
                        collPArSiRows = New String(8) {}

                        collPArSiRows(0) = "EXPO"
                        collPArSiRows(1) = Me.GridCargaSuExpo.Rows(I).Cells("NPUERTO").Value.ToString
                        collPArSiRows(2) = Me.GridCargaSuExpo.Rows(I).Cells("NEMPRESA").Value.ToString
                        collPArSiRows(3) = Me.GridCargaSuExpo.Rows(I).Cells("NPRODUCTO").Value.ToString
                        collPArSiRows(4) = Me.GridCargaSuExpo.Rows(I).Cells("CANTIDAD").Value.ToString
                        collPArSiRows(5) = Me.GridCargaSuExpo.Rows(I).Cells("NEMBALAJE").Value.ToString
                        collPArSiRows(6) = Me.GridCargaSuExpo.Rows(I).Cells("PESO").Value.ToString
                        collPArSiRows(7) = "" + Me.GridCargaSuExpo.Rows(I).Cells("NAREA").Value.ToString 'Area

                        vclProductosImpo += IIf(vclProductosImpo.IndexOf(collPArSiRows(3)) = -1, collPArSiRows(3) + ",", "")

                        collCargaEstiba.Add((collPArSiRows))
                    Next
                End If
                ''''''''''''''''''''''''''''''''''''''''''''

                If cmbTerminoCargaExpo.Value IsNot Nothing Then
                    If cmbTerminoCargaExpo.Value.Equals("F") Then
                        vclterminoImpofarvia = "X"
                    Else
                        vclTerminoExpoFarvia = "X"
                    End If
                End If

                If cmbTerminoCargaIMPO.Value IsNot Nothing Then
                    If cmbTerminoCargaIMPO.Value.Equals("F") Then
                        vclterminoImpofarvia = "X"
                    Else
                        vclTerminoExpoFarvia = "X"
                    End If
                End If

                ' Adds one CRLF-terminated line per entry with company, person in charge, file
                ' number and hash. An empty array gives "", and a Nothing array throws on Length
                ' and goes to the Catch.
                Dim deciNu As Decimal = gobjPlaneacionExpediente.Length
                Dim vsEmpresa As String = ""
                For I = 0 To deciNu - 1
                    vsEmpresa += "Empresa: " + gobjPlaneacionExpediente(I).nombre_empresa + " Responsable: " + gobjPlaneacionExpediente(I).nombre_usuario + "  Expediente: " + gobjPlaneacionExpediente(I).nid.ToString() + " Sello Digital:" + gobjPlaneacionExpediente(I).hash + vbCrLf
                Next

                ' Cargo rows are cleared before header rows because each cargo row is added with a
                ' header row as its parent. Clearing the headers first could be refused while
                ' child rows still refer to them.
                Me.DS_Aux.ACTAPLANEACION_CARGA.Clear()
                Me.DS_Aux.ACTAPLANEACION_CARGA.AcceptChanges()
                Me.DS_Aux.ACTAPLANEACION.Clear()
                Me.DS_Aux.ACTAPLANEACION.AcceptChanges()


                ' Called after the tables have been cleared, so a failure here leaves both tables
                ' empty. Only the first returned element is read, for berth, productivity,
                ' operated hours and shifts.
                wsbuquesServIn = WS_WSEDIV2Catalogos.buquesProgramadosPorBuque(Me.textViaje.Value.ToString, "V")

                ' Fields 0 to 5 are the voyage, the vessel, and the combined lists of shipping
                ' lines, agencies, stevedores and facilities.
                vlnArreglos(0) = Me.textViaje.Text
                vlnArreglos(1) = Me.txtBuque.Text
                vlnArreglos(2) = vclNavierasImpo
                vlnArreglos(3) = vclAgenciaImpo
                vlnArreglos(4) = vclManiobristas
                vlnArreglos(5) = vclRecintosImpo


                vlnArreglos(6) = wsbuquesServIn(0).muelle
                ' With no cargo rows in any of the six cargo grids the product list holds no
                ' comma, so it is passed as it is. Otherwise this drops the final
                ' comma, e.g. "A,B," becomes "A,B".
                vlnArreglos(7) = If(vclProductosImpo.LastIndexOf(",") >= 0, vclProductosImpo.Substring(0, vclProductosImpo.LastIndexOf(",")), vclProductosImpo)
                ' Both fields are the two-line IMP/EXP texts built earlier.
                vlnArreglos(8) = vclPctCamionesF
                vlnArreglos(9) = vclFFCCTotales
                'TONELADAS A JALAR
                vlnArreglos(10) = CStr(Me.txtnumerictoneladastotalimpo.Value)
                vlnArreglos(11) = CStr(Me.txtNumericToneladasTotalExpo.Value)


                ' Container totals: import in field 12 and export in field 13.
                vlnArreglos(12) = CStr(DisplaycountTotalCarga)
                vlnArreglos(13) = CStr(DisplaycountTotalCargaExpo)
                ' The three productivity values from the service, one per line.
                vlnArreglos(14) = wsbuquesServIn(0).productividad_carga + vbCrLf + wsbuquesServIn(0).productividad_contenedor + vbCrLf + wsbuquesServIn(0).productividad_vehiculo

                ' Import counts go in fields 15 to 18 and export counts in 19 to 22, both in the
                ' same order: capacity "20" loaded, other capacity loaded, capacity "20" not
                ' loaded, other capacity not loaded.
                vlnArreglos(15) = CStr(DisplaycountTotalContenedoresL)
                vlnArreglos(16) = CStr(DisplaycountTotalContenedoresA)
                vlnArreglos(17) = CStr(DisplaycountTotalContenedoresV)
                vlnArreglos(18) = CStr(DisplaycountTotalContenedores)

                vlnArreglos(19) = CStr(DisplaycountTotalContenedoresLExpo)
                vlnArreglos(20) = CStr(DisplaycountTotalContenedoresAExpo)
                vlnArreglos(21) = CStr(DisplaycountTotalContenedoresVExpo)
                vlnArreglos(22) = CStr(DisplaycountTotalContenedoresExpo)

                vlnArreglos(23) = CStr(vclCantidadGruasD)
                vlnArreglos(24) = CStr(vclCantidadGruasP)
                vlnArreglos(25) = CStr(vclCantidadGruasC)
                vlnArreglos(26) = CStr(vclCantidadGruasR)

                ' Total hooks: import in field 27 and export in field 28.
                vlnArreglos(27) = CStr(Me.txtNumericGanchosTotalesImpo.Value)
                vlnArreglos(28) = CStr(txtNumericGanchosTotalesExpo.Value)

                vlnArreglos(29) = vclterminoImpofarvia
                vlnArreglos(30) = vclTerminoExpoFarvia

                vlnArreglos(31) = vclEquiposImpo

                vlnArreglos(32) = vclFechaInicio 'Buques E/S debería ser fecha de inicio operacion
                vlnArreglos(33) = vclFechaFin 'Buques E/S debería ser fecha fin de carga

                ''''''''''''''''''''''''
                ''''''''''''''''''''''''
                '           Hrs Buque
                ''''''''''''''''''''''''
                '''''''''''''''''''''''
                vlnArreglos(34) = wsbuquesServIn(0).horasoperadas + " Hrs. " + wsbuquesServIn(0).turnos + " Turnos"

                ' The possible berthing date, as the picker's text.
                vlnArreglos(35) = dtpFechaDeAtraquePosible.Value.ToString

                ' CInt parses the service's hours text and rounds halves to even, so "12.5"
                ' becomes 12. For example, an end time of 20:00 plus "12" gives 08:00 the next
                ' day. If no end picker had a value, the addition starts from the Date default.
                dtFechaFinbuques = dtFechaFinbuques.AddHours(CInt(wsbuquesServIn(0).horasoperadas))

                ' Uses a 12-hour clock with an AM/PM designator, so 20:00 prints as 08:00:00
                ' followed by the culture's PM marker.
                vlnArreglos(36) = Format(dtFechaFinbuques, "dd/MM/yyyy hh:mm:ss tt")

                ' Each line break character becomes a space before trimming, so an export note of
                ' "A", CR, LF, "B" becomes "EXPO:A  B" with two spaces. The CRLF follows only the
                ' export text, and an empty box adds nothing.
                vlnArreglos(37) = IIf(Me.Observaciones.TextLength > 0, "EXPO:" + Trim(Replace(Replace(Me.Observaciones.Text, Chr(13), " "), Chr(10), " ")) + vbCrLf, "") & _
                IIf(Me.txtObservacionesImpo.TextLength > 0, "IMPO:" + Trim(Replace(Replace(Me.txtObservacionesImpo.Text, Chr(13), " "), Chr(10), " ")), "")

                ' Field 38 holds the company lines, field 39 the two-line storage percentage,
                ' fields 40 to 42 are empty strings, and field 43 is the creation date as text.
                vlnArreglos(38) = vsEmpresa
                vlnArreglos(39) = vclPctAlmacenF
                vlnArreglos(40) = ""
                vlnArreglos(41) = ""
                vlnArreglos(42) = ""
                vlnArreglos(43) = Me.dtpFechaDeCreacion.Value.ToString

                ''''''''''''''''''''''''
                '   VARIABLES P/AG
                ''''''''''''''''''''''''

                Me.DS_Aux.ACTAPLANEACION.AddACTAPLANEACIONRow(vlnArreglos(0), vlnArreglos(1), vlnArreglos(2),
                                                              vlnArreglos(3), vlnArreglos(4), vlnArreglos(5),
                                                              vlnArreglos(6), vlnArreglos(7), vlnArreglos(8),
                                                              vlnArreglos(9), vlnArreglos(10), vlnArreglos(11),
                                                              vlnArreglos(12), vlnArreglos(13), vlnArreglos(14),
                                                              vlnArreglos(15), vlnArreglos(16), vlnArreglos(17),
                                                              vlnArreglos(18), vlnArreglos(19), vlnArreglos(20),
                                                              vlnArreglos(21), vlnArreglos(22), vlnArreglos(23),
                                                              vlnArreglos(24), vlnArreglos(25), vlnArreglos(26),
                                                              vlnArreglos(27), vlnArreglos(28), vlnArreglos(29),
                                                              vlnArreglos(30), vlnArreglos(31), vlnArreglos(32),
                                                              vlnArreglos(33), vlnArreglos(34), vlnArreglos(35),
                                                              vlnArreglos(36), vlnArreglos(37), vlnArreglos(38),
                                                              vlnArreglos(39), vlnArreglos(40), vlnArreglos(41),
                                                              vlnArreglos(42), vlnArreglos(43), vclSesiones)


                ' The header table was emptied earlier, so after this Select the first row is the
                ' one just added. The cargo rows use it as their parent.
                Me.DS_Aux.ACTAPLANEACION.AcceptChanges()

                dtrAuxiliar = Me.DS_Aux.ACTAPLANEACION.Select()

                If collCargaEstiba IsNot Nothing AndAlso collCargaEstiba.Count > 0 Then

                    ' Collection is 1-based, so the loop runs from 1 to Count. Each stored array
                    ' supplies columns 0 to 7 after the parent row.
                    For I = 1 To collCargaEstiba.Count
                        collPArSiRows = CType(collCargaEstiba.Item(I), String())
                        Me.DS_Aux.ACTAPLANEACION_CARGA.AddACTAPLANEACION_CARGARow(dtrAuxiliar(0), collPArSiRows(0), collPArSiRows(1), collPArSiRows(2), collPArSiRows(3), collPArSiRows(4), collPArSiRows(5), collPArSiRows(6), collPArSiRows(7))
                        Me.DS_Aux.ACTAPLANEACION_CARGA.AcceptChanges()
                    Next

                End If


                ' The page is set to Letter size in landscape before data is bound.
                rwPlaneacion.PrintOptions.PaperSize = CrystalDecisions.Shared.PaperSize.PaperLetter
                rwPlaneacion.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
                ' The main report and its first subreport are both bound to the whole dataset.
                rwPlaneacion.SetDataSource(Me.DS_Aux)
                rwPlaneacion.Subreports(0).SetDataSource(Me.DS_Aux)


                imprimirPreview.CrystalReportViewer1.ReportSource = rwPlaneacion
                ' Show does not wait for the window, so the report has to stay open while it is
                ' displayed. This handler closes and disposes it when the preview window closes.
                AddHandler imprimirPreview.FormClosed, Sub(s, e)
                                                           rwPlaneacion.Close()
                                                           rwPlaneacion.Dispose()
                                                       End Sub
                imprimirPreview.Show()
            End If

        Catch ex As Exception
            ' Any failure ends here with this message, the exception's own text and no preview.
            ' That includes an empty cell value or an empty service result.
            MsgBox("Problemas en la información de Impresión, Comunique a la API para verificar" & vbCrLf & ex.Message)
            ' Nothing will display the report after a failure, so it is released here.
            rwPlaneacion.Close()
            rwPlaneacion.Dispose()
        End Try

    End Sub

End Class
