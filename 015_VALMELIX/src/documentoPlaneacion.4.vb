' Builds a typed DataSet copy of the planning document currently held in the shared globals
' gobjDocumento and gobjPlaneacion, writes it as XML under the ORIGINAL folder of
' PAR_DIRECTORIOROOT, and hands it back for electronic signing. crearDocumentoParaFirma first adds
' a single Planeacion row, then copies each child collection into its own table, each row pointing
' at that planning row; IMO lines under a container or loose-cargo entry point at the row just
' added for it. As a side effect it repoints the module-level gobjPlaneacion* arrays at the
' current planning's collections. Two small checks read the same globals to decide whether the
' document exists and who may work on it.
Imports VALMELIX.Mod_valmelix
Imports VALMELIX.WSEDIV2ControlEJB

Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

#Region "Atributos"

#End Region

#Region "Métodos para firmado electronico xml "

    ''' <summary>
    ''' Returns the filled DataSet after writing it to disk, or Nothing if any step throws, so
    ''' callers must test for Nothing before signing. pArchivoOriginal is typed Object but is only
    ''' used by string concatenation as the file name.
    ''' </summary>
    Private Function crearDocumentoParaFirma(ByVal pArchivoOriginal As Object) As DataSet
        ' Will hold the single Planeacion row. Every child table passes rowsPlaneacion(0) as its
        ' parent row, so this must be filled before any child loop runs.
        Dim rowsPlaneacion() As DataRow

        Dim myDatos As New DS_doctoPlaneacion

        ' Reused by every collection loop as the inclusive upper bound (Length - 1).
        Dim intNumeroElementos As Integer = 0
        Dim intNumeroElementosIMOS As Integer = 0
        ' Despite its name, this is the outer loop index for every collection, not only
        ' containers.
        Dim intCD_NU_CONTENEDOR As Integer = 0
        ' Inner loop index, used only for the IMO lines nested under containers and loose cargo.
        Dim intCDR_LINEAS_IMO As Integer = 0

        intCD_NU_CONTENEDOR = 0

        Try
            ' Adds the one header row. Arguments are positional in the typed table's column order.
            ' Each date field that equals Nothing (its type's default) is written as an empty
            ' string instead, through IIf. The import observations come from the
            ' txtObservacionesImpo text box, so the snapshot holds what is on screen at this
            ' moment rather than the value stored in gobjPlaneacion.
            myDatos.Planeacion.AddPlaneacionRow(gobjDocumento.codigo, _
                                                gobjDocumento.fechacreacion, _
                                                gobjDocumento.nombre_usuario, _
                                                IIf(gobjPlaneacion.fatraqueposible = Nothing, "", gobjPlaneacion.fatraqueposible), _
                                                IIf(gobjPlaneacion.ffinoperacion = Nothing, "", gobjPlaneacion.ffinoperacion), _
                                                gobjPlaneacion.ganchostotales, _
                                                gobjPlaneacion.nidnaviera, _
                                                gobjPlaneacion.nidviaje, _
                                                gobjPlaneacion.observaciones, _
                                                gobjPlaneacion.pctCamiones, _
                                                gobjPlaneacion.pctFfcc, _
                                                gobjPlaneacion.tonelastotales, _
                                                IIf(gobjPlaneacion.finiciooperacion = Nothing, "", gobjPlaneacion.finiciooperacion), _
                                                gobjPlaneacion.pctAlmacen, _
                                                Me.txtObservacionesImpo.Text, _
                                                IIf(gobjPlaneacion.impofiniciooperacion = Nothing, "", gobjPlaneacion.impofiniciooperacion), _
                                                IIf(gobjPlaneacion.impoffinoperacion = Nothing, "", gobjPlaneacion.impoffinoperacion), _
                                                gobjPlaneacion.impopctCamiones, _
                                                gobjPlaneacion.impopctFfcc, _
                                                gobjPlaneacion.impopctAlmacen, _
                                                gobjPlaneacion.impocantidadcamiones, _
                                                gobjPlaneacion.impocantidadffcc, _
                                                gobjPlaneacion.impoganchostotales, _
                                                gobjPlaneacion.impotonelastotales _
                                                )
            ' Each Add in this method is followed by AcceptChanges, so every row in the returned
            ' DataSet ends up Unchanged and carries no pending-change state.
            myDatos.Planeacion.AcceptChanges()
            ' Select() with no filter returns all current rows. Only one row has been added, so
            ' index 0 is the planning row above.
            rowsPlaneacion = myDatos.Planeacion.Select()

            'AgregarEXPORTE
            'equipos
            If Not gobjPlaneacion.equipos Is Nothing AndAlso gobjPlaneacion.equipos.Length > 0 Then
                ' Assigns the array reference to a module-level variable, so after this call that
                ' global refers to the current planning's equipment array.
                gobjPlaneacionEquipos = gobjPlaneacion.equipos
                ' The guard above rules out Nothing and empty arrays, so the bound is at least 0.
                ' For example, three items give 0 To 2.
                intNumeroElementos = gobjPlaneacion.equipos.Length - 1
                For intCD_NU_CONTENEDOR = 0 To intNumeroElementos
                    ' A Nothing entry is skipped without error, so the table can have fewer rows
                    ' than the array has slots.
                    If Not gobjPlaneacionEquipos(intCD_NU_CONTENEDOR) Is Nothing Then
                        ' The parent row goes fifth, between tipoManiobra and nequipos, matching
                        ' the column order of the EQUIPOS table.
                        myDatos.EQUIPOS.AddEQUIPOSRow(gobjPlaneacionEquipos(intCD_NU_CONTENEDOR).cantidad, _
                                                      gobjPlaneacionEquipos(intCD_NU_CONTENEDOR).nidequipos, _
                                                      gobjPlaneacionEquipos(intCD_NU_CONTENEDOR).observaciones, _
                                                      gobjPlaneacionEquipos(intCD_NU_CONTENEDOR).tipoManiobra, _
                                                      rowsPlaneacion(0), _
                                                      gobjPlaneacionEquipos(intCD_NU_CONTENEDOR).nequipos)
                        myDatos.EQUIPOS.AcceptChanges()
                    End If
                Next
            End If

            'agente aduanal
            If Not gobjPlaneacion.agenteAduanal Is Nothing AndAlso gobjPlaneacion.agenteAduanal.Length > 0 Then
                ' Same pattern as equipment. The global is repointed, and a row linked to the
                ' planning row is added for each non-Nothing entry.
                gobjPlaneacionAgenteAduanal = gobjPlaneacion.agenteAduanal
                intNumeroElementos = gobjPlaneacion.agenteAduanal.Length - 1
                For intCD_NU_CONTENEDOR = 0 To intNumeroElementos
                    If Not gobjPlaneacionAgenteAduanal(intCD_NU_CONTENEDOR) Is Nothing Then
                        ' The parent row is the third argument here, before the agent name.
                        myDatos.AGADUANAL.AddAGADUANALRow(gobjPlaneacionAgenteAduanal(intCD_NU_CONTENEDOR).nidagAduanal, _
                                                          gobjPlaneacionAgenteAduanal(intCD_NU_CONTENEDOR).tipomaniobra, _
                                                          rowsPlaneacion(0), _
                                                          gobjPlaneacionAgenteAduanal(intCD_NU_CONTENEDOR).nagente)
                        myDatos.AGADUANAL.AcceptChanges()
                    End If
                Next
            End If

            'navieras
            If Not gobjPlaneacion.navieras Is Nothing AndAlso gobjPlaneacion.navieras.Length > 0 Then
                ' Same pattern again for shipping lines. The global now refers to
                ' gobjPlaneacion.navieras.
                gobjPlaneacionNavieras = gobjPlaneacion.navieras
                intNumeroElementos = gobjPlaneacion.navieras.Length - 1
                For intCD_NU_CONTENEDOR = 0 To intNumeroElementos
                    If Not gobjPlaneacionNavieras(intCD_NU_CONTENEDOR) Is Nothing Then
                        myDatos.NAVIERA.AddNAVIERARow(gobjPlaneacionNavieras(intCD_NU_CONTENEDOR).nidnaviera, _
                                                      gobjPlaneacionNavieras(intCD_NU_CONTENEDOR).tipoManiobra, _
                                                      rowsPlaneacion(0), _
                                                      gobjPlaneacionNavieras(intCD_NU_CONTENEDOR).nnaviera)
                        myDatos.NAVIERA.AcceptChanges()
                    End If
                Next
            End If

            'Se agrego lo concerniente a insertar los datos en la tabla de Vehiculos
            'VEHICULOS
            If Not gobjPlaneacion.vehiculos Is Nothing AndAlso gobjPlaneacion.vehiculos.Length > 0 Then
                ' Vehicles follow the same pattern but carry sixteen columns each.
                gobjPlaneacionVehiculos = gobjPlaneacion.vehiculos
                intNumeroElementos = gobjPlaneacion.vehiculos.Length - 1
                For intCD_NU_CONTENEDOR = 0 To intNumeroElementos
                    If Not gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR) Is Nothing Then
                        ' The ids come first, then tipoManiobra, then the parent row, then the
                        ' names (narea, nmarca, nmodelo, nproducto, npuerto) and nempresa.
                        ' Swapping any two arguments of the same type would compile but store data
                        ' in the wrong column.
                        myDatos.VEHICULOS.AddVEHICULOSRow(gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).cantidad, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).ganchos, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nidarea, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nidmarca, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nidmodelo, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nidproducto, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nidpuerto, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).peso, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).tipoManiobra, _
                                                          rowsPlaneacion(0), _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).narea, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nmarca, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nmodelo, _
                                                          gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nproducto, _
                                                           gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).npuerto, _
                                                           gobjPlaneacionVehiculos(intCD_NU_CONTENEDOR).nempresa)
                        myDatos.VEHICULOS.AcceptChanges()
                    End If
                Next
            End If

            'contenedores
            If Not gobjPlaneacion.contenedores Is Nothing AndAlso gobjPlaneacion.contenedores.Length > 0 Then
                ' Containers also carry their own IMO lines, so each container row must be added
                ' before its IMO loop runs.
                gobjPlaneacionContenedores = gobjPlaneacion.contenedores
                intNumeroElementos = gobjPlaneacion.contenedores.Length - 1
                For intCD_NU_CONTENEDOR = 0 To intNumeroElementos
                    If Not gobjPlaneacionContenedores(intCD_NU_CONTENEDOR) Is Nothing Then
                        ' "NO DECLARADO" fills two columns as fixed text. Arguments must stay in the
                        ' typed table's column order, because AddCONTENEDORESRow assigns them by
                        ' position.
                        myDatos.CONTENEDORES.AddCONTENEDORESRow(gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).nidarea, _
                                                                "NO DECLARADO", _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).nidpuerto, _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).peso, _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).capacidad, _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).ganchos, _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).estado, _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).tipoManiobra, _
                                                                rowsPlaneacion(0), _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).cantidad, _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).narea, _
                                                                "NO DECLARADO", _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).npuerto, _
                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).nempresa _
                                                                )
                        ' The container row now sits last in CONTENEDORES, and the IMO lines below
                        ' rely on that position.
                        myDatos.CONTENEDORES.AcceptChanges()

                        ' IMO lines are added only when this container has any. The global
                        ' gobjPlaneacionContenedorImos is repointed, but the loop below reads
                        ' through the container's imos directly.
                        If Not gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos Is Nothing AndAlso gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos.Length > 0 Then
                            gobjPlaneacionContenedorImos = gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos
                            intNumeroElementosIMOS = gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos.Length - 1

                            ' nidpcontenedor and nidplaneacion are converted with CType to
                            ' Integer. A value that cannot convert throws, which sends control to
                            ' the Catch and makes the whole method return Nothing.
                            For intCDR_LINEAS_IMO = 0 To intNumeroElementosIMOS
                                ' The parent container row is looked up by position: it is the
                                ' last row in the table, the one added just above for this
                                ' container. Entries inside
                                ' imos are not checked for Nothing.
                                myDatos.CONTENEDORESIMOS.AddCONTENEDORESIMOSRow(CType(gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).nidpcontenedor, Integer), _
                                                                                CType(gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).nidplaneacion, Integer), _
                                                                                CType(myDatos.CONTENEDORES.Rows(myDatos.CONTENEDORES.Rows.Count - 1), DS_doctoPlaneacion.CONTENEDORESRow), _
                                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).nidimo, _
                                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).nidimodivision, _
                                                                                gobjPlaneacionContenedores(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).ndescripcion)
                                ' Commits each IMO row as it is added, like every other table
                                ' here.
                                myDatos.CONTENEDORESIMOS.AcceptChanges()
                            Next

                        End If

                    End If
                Next
            End If

            'cargasueltas
            If Not gobjPlaneacion.cargaSuelta Is Nothing AndAlso gobjPlaneacion.cargaSuelta.Length > 0 Then
                ' Loose cargo follows the container pattern: one row per non-Nothing entry, then
                ' its IMO lines.
                gobjPlaneacionCargaSuelta = gobjPlaneacion.cargaSuelta
                intNumeroElementos = gobjPlaneacion.cargaSuelta.Length - 1
                For intCD_NU_CONTENEDOR = 0 To intNumeroElementos
                    If Not gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR) Is Nothing Then
                        ' tonnage comes after the parent row here, then the names and nempresa, as
                        ' the CARGASU column order requires.
                        myDatos.CARGASU.AddCARGASURow(gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).nidarea, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).nidembalaje, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).nidproducto, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).nidpuerto, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).cantidad, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).ganchos, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).tipoManiobra, _
                                                      rowsPlaneacion(0), _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).toneladas, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).narea, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).nembalaje, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).nproducto, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).npuerto, _
                                                      gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).nempresa _
                                                      )
                        ' Keeps this load's row last in CARGASU before its IMO loop uses that
                        ' position.
                        myDatos.CARGASU.AcceptChanges()

                        ' IMO lines are added only when this load has any. The global
                        ' gobjPlaneacionCargaSueltaImos is repointed, while the loop reads the
                        ' load's imos array directly.
                        If Not gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos Is Nothing AndAlso gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos.Length > 0 Then
                            gobjPlaneacionCargaSueltaImos = gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos
                            intNumeroElementosIMOS = gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos.Length - 1

                            For intCDR_LINEAS_IMO = 0 To intNumeroElementosIMOS
                                ' Same positional lookup as for containers: the last
                                ' CARGASU row is the one added just above for this load.
                                ' Here the parent row is
                                ' the fifth argument, not the third, because the argument order
                                ' follows the column order of each typed table.
                                myDatos.CARGASUELTAIMOS.AddCARGASUELTAIMOSRow(CType(gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).nidpcargasuelta, Integer), _
                                                                              CType(gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).nidplaneacion, Integer), _
                                                                              gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).nidimo, _
                                                                              gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).nidimodivision, _
                                                                              CType(myDatos.CARGASU.Rows(myDatos.CARGASU.Rows.Count - 1), DS_doctoPlaneacion.CARGASURow), _
                                                                              gobjPlaneacionCargaSuelta(intCD_NU_CONTENEDOR).imos(intCDR_LINEAS_IMO).ndescripcion)
                                ' As with containers, a failed CType to Integer ends the method
                                ' through the Catch.
                                myDatos.CARGASUELTAIMOS.AcceptChanges()
                            Next

                        End If

                    End If
                Next
            End If

            'maniobristas
            If Not gobjPlaneacion.maniobristas Is Nothing AndAlso gobjPlaneacion.maniobristas.Length > 0 Then
                ' Maneuver workers follow the simple pattern: an id, tipoManiobra, the parent row
                ' and a name.
                gobjPlaneacionManiobristas = gobjPlaneacion.maniobristas
                intNumeroElementos = gobjPlaneacion.maniobristas.Length - 1
                For intCD_NU_CONTENEDOR = 0 To intNumeroElementos
                    If Not gobjPlaneacionManiobristas(intCD_NU_CONTENEDOR) Is Nothing Then
                        myDatos.MANIOBRISTAS.AddMANIOBRISTASRow(gobjPlaneacionManiobristas(intCD_NU_CONTENEDOR).nidmaniobrista, _
                                                                gobjPlaneacionManiobristas(intCD_NU_CONTENEDOR).tipoManiobra, _
                                                                rowsPlaneacion(0), _
                                                                gobjPlaneacionManiobristas(intCD_NU_CONTENEDOR).nmaniobrista _
                                                                )
                        myDatos.MANIOBRISTAS.AcceptChanges()
                    End If
                Next
            End If

            'recintos
            If Not gobjPlaneacion.recintos Is Nothing AndAlso gobjPlaneacion.recintos.Length > 0 Then
                ' Enclosures use the same simple pattern.
                gobjPlaneacionRecintos = gobjPlaneacion.recintos
                intNumeroElementos = gobjPlaneacion.recintos.Length - 1
                For intCD_NU_CONTENEDOR = 0 To intNumeroElementos
                    If Not gobjPlaneacionRecintos(intCD_NU_CONTENEDOR) Is Nothing Then
                        ' The fifth column is always filled with an empty string, since no source
                        ' field is read for it.
                        myDatos.RECINTOS.AddRECINTOSRow(gobjPlaneacionRecintos(intCD_NU_CONTENEDOR).nidrecinto, _
                                                        gobjPlaneacionRecintos(intCD_NU_CONTENEDOR).tipoManiobra, _
                                                        rowsPlaneacion(0), _
                                                        gobjPlaneacionRecintos(intCD_NU_CONTENEDOR).nrecinto, _
                                                        "")
                        myDatos.RECINTOS.AcceptChanges()
                    End If
                Next
            End If

            ' Commits all tables once more before writing. Every row was already accepted table by
            ' table, so this acts as a final pass over the whole DataSet.
            myDatos.AcceptChanges()
            ' Writes data only, with no schema, to PAR_DIRECTORIOROOT\ORIGINAL\<pArchivoOriginal>,
            ' replacing any file of that name. If the folder does not exist or the path is
            ' invalid, the exception is caught below and Nothing is returned.
            myDatos.WriteXml(PAR_DIRECTORIOROOT & "\ORIGINAL\" & pArchivoOriginal)

            ' The caller receives the same in-memory DataSet that was just written, so the file
            ' and the returned object hold the same rows.
            Return myDatos
        Catch ex As Exception
            ' Any failure shows only the exception text to the user. No file is written when the
            ' failure happens before WriteXml.
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Returns False only when the document has a non-empty nid but the planning's nid is 0; every
    ''' other combination returns True. For example, nid "15" with a planning nid of 0 gives False,
    ''' while an empty nid gives True. Because And does not short-circuit, both operands are always
    ''' evaluated.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        ' The function name serves as the result variable. It starts True and is switched to False
        ' only by the condition below.
        validaExistenciaDeDocumento = True
        If gobjDocumento.nid <> "" And gobjPlaneacion.nid = 0 Then
            validaExistenciaDeDocumento = False
        End If
    End Function

    ''' <summary>
    ''' Returns False whenever gobjDocumento.consultar is False. Otherwise, in the default mode it
    ''' returns True only if nidautoasignado equals the current user's id as text: user 42 with "42"
    ''' gives True, and with "" gives False. When pstrEsAutoasignacion is True, which is a Boolean
    ''' despite its prefix, it returns True only while nidautoasignado is empty.
    ''' </summary>
    Private Function validaAutoAsignacion(Optional ByVal pstrEsAutoasignacion As Boolean = False) As Boolean
        ' Same result-variable pattern: it starts True and each failing branch sets it to False.
        validaAutoAsignacion = True
        If gobjDocumento.consultar Then
            If Not pstrEsAutoasignacion Then
                ' The user id is converted with ToString so the comparison is between strings,
                ' matching how nidautoasignado is stored here.
                If gobjDocumento.nidautoasignado <> PAR_DatosUsuario.nidusuario.ToString Then
                    validaAutoAsignacion = False
                End If
            Else
                ' In self-assignment mode, any existing assignee, including the current user,
                ' makes the check fail.
                If gobjDocumento.nidautoasignado <> "" Then
                    validaAutoAsignacion = False
                End If
            End If
        Else
            ' With consultar False, neither mode can pass.
            validaAutoAsignacion = False
        End If
    End Function

End Class
