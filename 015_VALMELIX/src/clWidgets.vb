''' <summary>
''' Calls the WSEDIV2Control and WSEDIV2Catalogos web-service proxies and copies each returned
''' record into a row of a typed DataSet, either DS_EdiControl or DS_Fondeados. Each method creates
''' a new dataset, makes its service call, and adds one row per record with the arguments in the
''' column order the typed Add method expects. AcceptChanges then clears the pending-change state of
''' the new rows. Credentials come from PAR_DatosUsuario or from PAR_PASS, PAR_USUARIO and
''' PAR_PATENTE. Every method catches every exception and still returns its dataset, which may be
''' empty or only partly filled, so callers cannot tell a failure from an empty result.
''' </summary>
Public Class clWidgets

#Region "Constructores Dataset"
    ''' <summary>
    ''' Returns the documents that match pobjFiltro, requested under the PAR_DatosUsuario identity.
    ''' If the service returns Nothing, the result is an empty DOCUMENTOS table. If an exception
    ''' occurs, its message is shown in a message box and the dataset is returned with whatever rows
    ''' were added before the failure.
    ''' </summary>
    Public Function ObtieneDocumentos(ByVal pobjFiltro As WSEDIV2Control.DatosFiltro) As DS_EdiControl
        Dim DocumentosWs As WSEDIV2Control.Documentos()
        Dim objUsuario As New WSEDIV2Control.ValidaUsuario
        Dim DocumentosDs As New DS_EdiControl
        Dim x As Integer

        Try
            objUsuario = PAR_DatosUsuario
            DocumentosWs = WS_WSEDIV2Control.ObtieneDocumentos(objUsuario, pobjFiltro)

            DocumentosDs.DOCUMENTOS.Clear()
            If Not DocumentosWs Is Nothing Then
                For x = 0 To DocumentosWs.Length - 1
                    ' The sixteenth argument joins two service fields with a space. For example, a
                    ' document status of "Abierto" and a company status of "Activo" give "Abierto
                    ' Activo". VB's & treats Nothing as an empty string, so a missing part leaves
                    ' a lone leading or trailing space.
                    DocumentosDs.DOCUMENTOS.AddDOCUMENTOSRow(
                    DocumentosWs(x).fechacreacion,
                    DocumentosWs(x).codigo,
                    DocumentosWs(x).nid,
                    DocumentosWs(x).nidautoasignado,
                    DocumentosWs(x).nidempresa,
                    DocumentosWs(x).nidempresa_proceso,
                    DocumentosWs(x).nidestado_proceso,
                    DocumentosWs(x).nidusuario,
                    DocumentosWs(x).nombre_autoasignado,
                    DocumentosWs(x).nombre_empresa,
                    DocumentosWs(x).nombre_empresa_estado,
                    DocumentosWs(x).nombre_estadodoc,
                    DocumentosWs(x).nombre_tipodocumento,
                    DocumentosWs(x).nombre_usuario,
                    DocumentosWs(x).tipodocumento,
                    DocumentosWs(x).nombre_estadodoc & " " & DocumentosWs(x).nombre_empresa_estado,
                    DocumentosWs(x).nidrol_usuario,
                    DocumentosWs(x).nombre_rol_proceso
                    )
                Next
                DocumentosDs.DOCUMENTOS.AcceptChanges()
                ' The dataset-level AcceptChanges covers every table, so the table-level call just
                ' before it adds nothing further.
                DocumentosDs.AcceptChanges()
                Return DocumentosDs
            Else
                Return DocumentosDs
            End If

        Catch ex As Exception
            ' This is the only method in the class that reports its error to the user. The others
            ' return silently.
            MessageBox.Show(ex.Message)
            Return DocumentosDs
        End Try
    End Function

    ''' <summary>
    ''' Returns the requests whose STATUS equals pTipoEstado, taken from those the service reports
    ''' for a date window. The window starts pDias days before today and ends today. Status matching
    ''' is done here on the client, after the whole window has been downloaded.
    ''' </summary>
    Public Function ObtieneSolicitudMultiple(ByVal pTipoEstado As String, ByVal pDias As Integer) As DS_Fondeados
        Dim SolicitudesWs As WSEDIV2Control.Encabezado_Solicitud_Entrada()
        Dim SolicitudesDs As New DS_Fondeados

        Dim fechaactual As Date
        Dim fechaMenos30Dias As String = ""
        Dim fechafutura As String = ""
        Dim x As Integer = 0
        Dim intCont As Integer = 0


        fechaactual = New Date

        Try

            fechaactual = Today.Date
            ' The variable fechaMenos30Dias receives this start date, whatever value pDias has.
            Dim fechaInicio As Date = fechaactual.AddDays(-pDias)

            ' The date is built by hand in day/month/year form. Str puts a leading space before a
            ' positive number, so Trim removes it before PadLeft adds the zero. For example, day 5
            ' becomes " 5", then "5", then "05". The year is not padded.
            fechaMenos30Dias = Str(fechaInicio.Day).Trim.PadLeft(2, "0") & "/" & Str(fechaInicio.Month).Trim.PadLeft(2, "0") & "/" & fechaInicio.Year
            fechafutura = Str(fechaactual.Day).Trim.PadLeft(2, "0") & "/" & Str(fechaactual.Month).Trim.PadLeft(2, "0") & "/" & fechaactual.Year

            SolicitudesWs = WS_WSEDIV2Control.SolEntrada_FoliosTramitados(
                     PAR_PASS, PAR_USUARIO, PAR_PATENTE,
                     fechaMenos30Dias,
                     fechafutura,
                    ""
                    )

            ' intCont holds the last valid index. For a three-element array it is 2, so x runs
            ' from 0 to 2.
            intCont = SolicitudesWs.Length - 1

            ' The loop body runs before the test, so an empty array fails on index 0 and the catch
            ' returns an empty dataset. A Nothing array fails one line earlier, on Length, with
            ' the same result.
            Do
                ' String.Equals compares exactly and is case-sensitive, so "abc" does not match
                ' "ABC". A Nothing STATUS throws here and ends the loop, and the rows already
                ' added are returned.
                If SolicitudesWs(x).STATUS.Equals(pTipoEstado) Then
                    ' IIf evaluates both of its branches and returns Object. Each wrapped field
                    ' therefore becomes "" when the service leaves it Nothing, while the fields
                    ' passed unwrapped go into the row as they are.
                    SolicitudesDs.SOLICITUD_ENTRADA.AddSOLICITUD_ENTRADARow(
                        SolicitudesWs(x).FOLIO_ENTRADA,
                        SolicitudesWs(x).FENTRADA,
                        SolicitudesWs(x).PUERTO,
                        SolicitudesWs(x).BUQUE,
                        SolicitudesWs(x).ARTICULO,
                        SolicitudesWs(x).REGIMEN,
                        SolicitudesWs(x).PATENTE,
                        SolicitudesWs(x).ESTADO,
                        SolicitudesWs(x).STATUS,
                        SolicitudesWs(x).NBUQUE,
                        SolicitudesWs(x).NPUERTO,
                        SolicitudesWs(x).FSOLICITUD,
                        SolicitudesWs(x).TRAFICO,
                        IIf(SolicitudesWs(x).FETA Is Nothing, "", SolicitudesWs(x).FETA),
                        IIf(SolicitudesWs(x).BOOKING Is Nothing, "", SolicitudesWs(x).BOOKING),
                        IIf(SolicitudesWs(x).VID Is Nothing, "", SolicitudesWs(x).VID),
                        IIf(SolicitudesWs(x).REGISTRO Is Nothing, "", SolicitudesWs(x).REGISTRO),
                        IIf(SolicitudesWs(x).CLIENTE Is Nothing, "", SolicitudesWs(x).CLIENTE),
                        IIf(SolicitudesWs(x).DIRECCION Is Nothing, "", SolicitudesWs(x).DIRECCION),
                        IIf(SolicitudesWs(x).CIUDAD Is Nothing, "", SolicitudesWs(x).CIUDAD),
                        IIf(SolicitudesWs(x).RFC Is Nothing, "", SolicitudesWs(x).RFC),
                        IIf(SolicitudesWs(x).IDRECINTO_DESDE Is Nothing, "", SolicitudesWs(x).IDRECINTO_DESDE),
                        IIf(SolicitudesWs(x).IDRECINTO_HASTA Is Nothing, "", SolicitudesWs(x).IDRECINTO_HASTA),
                        IIf(SolicitudesWs(x).CP Is Nothing, "", SolicitudesWs(x).CP),
                        IIf(SolicitudesWs(x).PEDIMENTO Is Nothing, "", SolicitudesWs(x).PEDIMENTO),
                        IIf(SolicitudesWs(x).VIAJE_EXPORTACION Is Nothing, "", SolicitudesWs(x).VIAJE_EXPORTACION),
                        SolicitudesWs(x).PUERTO_DESCARGA,
                        SolicitudesWs(x).NPUERTO_DESCARGA
                        )
                End If
                ' This commits the whole dataset once per record, not just once per matching row.
                SolicitudesDs.AcceptChanges()
                x = x + 1
            Loop While x <= intCont

            Return SolicitudesDs


        Catch ex As Exception
            Return SolicitudesDs
        End Try
    End Function

    ''' <summary>
    ''' Copies every scheduled vessel from buquesProgramados into the PROGRAMADOS table without any
    ''' date filter. Optional text fields fall back to "NA".
    ''' </summary>
    Public Function ObtieneProgramacionBuques() As DS_Fondeados
        Dim ProgramadosWs As WSEDIV2Catalogos.Programados()
        Dim FondeadosDs As New DS_Fondeados
        Dim x As Integer

        x = 0

        ' With EnforceConstraints off, the dataset does not check the table's constraints as rows
        ' are added, so duplicate or incomplete rows do not throw here.
        FondeadosDs.EnforceConstraints = False
        Try

            ProgramadosWs = WS_WSEDIV2Catalogos.buquesProgramados()


            ' Each field read through ToString throws when the service leaves it Nothing. That
            ' ends the loop, and the catch returns the rows added so far. Because the test comes
            ' after the body, an empty array also throws on index 0.
            Do
                FondeadosDs.PROGRAMADOS.AddPROGRAMADOSRow(
                        ProgramadosWs(x).nombuque.ToString(),
                        ProgramadosWs(x).calado.ToString(),
                        ProgramadosWs(x).dc.ToString(),
                        ProgramadosWs(x).descripcarga.ToString(),
                        ProgramadosWs(x).eslora.ToString(),
                        ProgramadosWs(x).feta.ToString(),
                        IIf(ProgramadosWs(x).heta Is Nothing, "NA", ProgramadosWs(x).heta),
                        ProgramadosWs(x).vid.ToString(),
                        IIf(ProgramadosWs(x).muelle Is Nothing, "NA", ProgramadosWs(x).muelle),
                        IIf(ProgramadosWs(x).nomnaviera Is Nothing, "NA", ProgramadosWs(x).nomnaviera),
                        ProgramadosWs(x).origendestino.ToString(),
                        ProgramadosWs(x).paisbuque.ToString(),
                        ProgramadosWs(x).nommaniobrista.ToString(),
                        ProgramadosWs(x).toneladas.ToString(),
                        IIf(ProgramadosWs(x).fetf Is Nothing, "NA", ProgramadosWs(x).fetf),
                        IIf(ProgramadosWs(x).hetf Is Nothing, "NA", ProgramadosWs(x).hetf),
                        ProgramadosWs(x).manga.ToString(),
                        IIf(ProgramadosWs(x).turnos Is Nothing, "NA", ProgramadosWs(x).turnos),
                        ProgramadosWs(x).ffondeo.ToString()
                        )

                FondeadosDs.PROGRAMADOS.AcceptChanges()

                x = x + 1
            Loop Until x > ProgramadosWs.Length() - 1


            Return FondeadosDs

        Catch ex As Exception

            Return FondeadosDs

        End Try

    End Function
    ''' <summary>
    ''' Copies every berthed vessel from buquesAtracados into the ATRACADOS table. Every field goes
    ''' through ToString with no fallback, so the first Nothing value in any record stops the copy
    ''' at that record.
    ''' </summary>
    Public Function ObtieneBuquesAtracados() As DS_Fondeados
        Dim AtracadosWs As WSEDIV2Catalogos.Atracados()
        Dim FondeadosDs As New DS_Fondeados
        Dim x As Integer

        x = 0

        FondeadosDs.EnforceConstraints = False
        Try

            AtracadosWs = WS_WSEDIV2Catalogos.buquesAtracados()

            ' As in the other do-first loops, an empty array throws on index 0 and an empty table
            ' is returned.
            Do
                FondeadosDs.ATRACADOS.AddATRACADOSRow(
                        AtracadosWs(x).bandera.ToString(),
                        AtracadosWs(x).nombuque.ToString(),
                        AtracadosWs(x).calado.ToString(),
                        AtracadosWs(x).descripcarga.ToString(),
                        AtracadosWs(x).eslora.ToString(),
                        AtracadosWs(x).fatraque.ToString(),
                        AtracadosWs(x).ffondeo.ToString(),
                        AtracadosWs(x).muellepro.ToString(),
                        AtracadosWs(x).naviera.ToString(),
                        AtracadosWs(x).nompais.ToString(),
                        AtracadosWs(x).paisdestino.ToString(),
                        AtracadosWs(x).paisorigen.ToString(),
                        AtracadosWs(x).tons.ToString(),
                        AtracadosWs(x).vid.ToString(),
                        AtracadosWs(x).registro.ToString(),
                        AtracadosWs(x).enmienda.ToString(),
                        AtracadosWs(x).manga.ToString(),
                        AtracadosWs(x).etf.ToString(),
                        AtracadosWs(x).DC.ToString(),
                        AtracadosWs(x).Maniobrista.ToString())

                FondeadosDs.ATRACADOS.AcceptChanges()
                x = x + 1
            Loop Until x > AtracadosWs.Length() - 1
            Return FondeadosDs
        Catch ex As Exception
            Return FondeadosDs
        End Try

    End Function

    ''' <summary>
    ''' Copies every anchored vessel from buquesFondeados into the FONDEADOS table and returns it.
    ''' Clear runs on a table that is still new, so it has no rows to remove.
    ''' </summary>
    Public Function ObtieneFondeos() As DS_Fondeados
        Dim FondeadosWs As WSEDIV2Catalogos.Fondeados()

        Dim x As Integer
        Dim FondeadosDs As New DS_Fondeados
        x = 0

        FondeadosDs.EnforceConstraints = False
        FondeadosDs.FONDEADOS.Clear()

        Try

            FondeadosWs = WS_WSEDIV2Catalogos.buquesFondeados()

            ' This guard lets an empty array skip the do-first loop instead of throwing on index
            ' 0. A Nothing array still throws on Length, and the catch handles it.
            If FondeadosWs.Length > 0 Then

                Do
                    ' feta fills two consecutive columns, both with an "NA"
                    ' fallback. The missing-value text is "NA" for dates and times and "NO TIENE"
                    ' for tmanifiesto, tplaneacion and registro.
                    FondeadosDs.FONDEADOS.AddFONDEADOSRow(
                        FondeadosWs(x).nombuque.ToString(),
                        FondeadosWs(x).calado.ToString(),
                        FondeadosWs(x).causa.ToString(),
                        FondeadosWs(x).dc.ToString(),
                        FondeadosWs(x).descripcarga.ToString(),
                        FondeadosWs(x).eslora.ToString(),
                        IIf(FondeadosWs(x).feta Is Nothing, "NA", FondeadosWs(x).feta),
                        IIf(FondeadosWs(x).feta Is Nothing, "NA", FondeadosWs(x).feta),
                        IIf(FondeadosWs(x).ffondeo Is Nothing, "NA", FondeadosWs(x).ffondeo),
                        IIf(FondeadosWs(x).heta Is Nothing, "NA", FondeadosWs(x).heta),
                        IIf(FondeadosWs(x).hfondeo Is Nothing, "NA", FondeadosWs(x).hfondeo),
                        FondeadosWs(x).vid.ToString(),
                        FondeadosWs(x).nommaniobrista.ToString(),
                        FondeadosWs(x).muelle.ToString(),
                        FondeadosWs(x).naviera.ToString(),
                        FondeadosWs(x).nomnaviera.ToString(),
                        FondeadosWs(x).origendestino.ToString(),
                        FondeadosWs(x).paisbuque.ToString(),
                        IIf(FondeadosWs(x).tmanifiesto Is Nothing, "NO TIENE", FondeadosWs(x).tmanifiesto),
                        IIf(FondeadosWs(x).tplaneacion Is Nothing, "NO TIENE", FondeadosWs(x).tplaneacion),
                        FondeadosWs(x).toneladas.ToString(),
                        IIf(FondeadosWs(x).registro Is Nothing, "NO TIENE", FondeadosWs(x).registro)
                        )

                    FondeadosDs.FONDEADOS.AcceptChanges()

                    x = x + 1
                Loop Until x > FondeadosWs.Length() - 1

            End If
            Return FondeadosDs

        Catch ex As Exception
            Return FondeadosDs
        End Try
    End Function

    ''' <summary>
    ''' Fills all three tables of one dataset in a fixed order: every anchored vessel, then
    ''' scheduled vessels whose feta is today or later, then every berthed vessel. Each service call
    ''' is made only after the previous table has been filled. An exception at any stage returns the
    ''' dataset with the earlier tables complete, the current one partial, and the later ones empty.
    ''' </summary>
    Public Function ObtieneProgramados_Atraques_Fondeos() As DS_Fondeados
        Dim FondeadosWs As WSEDIV2Catalogos.Fondeados()
        Dim ProgramadosWs As WSEDIV2Catalogos.Programados()
        Dim AtracadosWs As WSEDIV2Catalogos.Atracados()
        Dim x As Integer
        Dim FechaArchivo As DateTime
        Dim FechaConsulta As DateTime
        Dim FondeadosDs As New DS_Fondeados
        x = 0
        ' Today's date at midnight, the same time of day as the dates parsed from feta.
        FechaConsulta = Date.Today()
        Dim y As Integer = 0


        FondeadosDs.EnforceConstraints = False
        FondeadosDs.FONDEADOS.Clear()

        Try

            FondeadosWs = WS_WSEDIV2Catalogos.buquesFondeados()

            If FondeadosWs.Length > 0 Then

                Do
                    ' Unlike ObtieneFondeos, this call reads the first feta column through
                    ' ToString. A Nothing feta therefore throws before the "NA" fallback on the
                    ' next column is ever reached.
                    FondeadosDs.FONDEADOS.AddFONDEADOSRow(
                        FondeadosWs(y).nombuque.ToString(),
                        FondeadosWs(y).calado.ToString(),
                        FondeadosWs(y).causa.ToString(),
                        FondeadosWs(y).dc.ToString(),
                        FondeadosWs(y).descripcarga.ToString(),
                        FondeadosWs(y).eslora.ToString(),
                        FondeadosWs(y).feta.ToString(),
                        IIf(FondeadosWs(y).feta Is Nothing, "NA", FondeadosWs(y).feta),
                        IIf(FondeadosWs(y).ffondeo Is Nothing, "NA", FondeadosWs(y).ffondeo),
                        IIf(FondeadosWs(y).heta Is Nothing, "NA", FondeadosWs(y).heta),
                        IIf(FondeadosWs(y).hfondeo Is Nothing, "NA", FondeadosWs(y).hfondeo),
                        FondeadosWs(y).vid.ToString(),
                        FondeadosWs(y).nommaniobrista.ToString(),
                        FondeadosWs(y).muelle.ToString(),
                        FondeadosWs(y).naviera.ToString(),
                        FondeadosWs(y).nomnaviera.ToString(),
                        FondeadosWs(y).origendestino.ToString(),
                        FondeadosWs(y).paisbuque.ToString(),
                        IIf(FondeadosWs(y).tmanifiesto Is Nothing, "NO TIENE", FondeadosWs(y).tmanifiesto),
                        IIf(FondeadosWs(y).tplaneacion Is Nothing, "NO TIENE", FondeadosWs(y).tplaneacion),
                        FondeadosWs(y).toneladas.ToString(),
                        IIf(FondeadosWs(y).registro Is Nothing, "NO TIENE", FondeadosWs(y).registro)
                        )

                    FondeadosDs.FONDEADOS.AcceptChanges()
                    y = y + 1
                Loop Until y > FondeadosWs.Length() - 1

            End If

            ' The same counter y is reused for each of the three arrays, so it must be reset to 0
            ' before each new loop.
            y = 0

            ProgramadosWs = WS_WSEDIV2Catalogos.buquesProgramados()

            ' Unlike the other loops, this one tests before the body, so an empty scheduled list
            ' adds no rows and processing continues to the berthed vessels.
            Do While y <= ProgramadosWs.Length() - 1

                FechaArchivo = New DateTime
                ' feta must be in day/month/year form with two-digit day and month. Any other text
                ' throws FormatException, which skips the remaining scheduled rows and the entire
                ' berthed table.
                FechaArchivo = Date.ParseExact(ProgramadosWs(y).feta.ToString(), "dd/MM/yyyy", System.Globalization.DateTimeFormatInfo.InvariantInfo)

                ' A feta one day before today compares below zero and is skipped. A feta equal to
                ' today compares as 0 and is kept, as is any later date.
                If DateTime.Compare(FechaArchivo, FechaConsulta) >= 0 Then

                    ' Compared with ObtieneProgramacionBuques, this call reads nomnaviera through
                    ' ToString with no "NA" fallback, and a missing turnos becomes a single space
                    ' rather than "NA".
                    FondeadosDs.PROGRAMADOS.AddPROGRAMADOSRow(
                        ProgramadosWs(y).nombuque.ToString(),
                        ProgramadosWs(y).calado.ToString(),
                        ProgramadosWs(y).dc.ToString(),
                        ProgramadosWs(y).descripcarga.ToString(),
                        ProgramadosWs(y).eslora.ToString(),
                        ProgramadosWs(y).feta.ToString(),
                        IIf(ProgramadosWs(y).heta Is Nothing, "NA", ProgramadosWs(y).heta),
                        ProgramadosWs(y).vid.ToString(),
                        IIf(ProgramadosWs(y).muelle Is Nothing, "NA", ProgramadosWs(y).muelle),
                        ProgramadosWs(y).nomnaviera.ToString(),
                        ProgramadosWs(y).origendestino.ToString(),
                        ProgramadosWs(y).paisbuque.ToString(),
                        ProgramadosWs(y).nommaniobrista.ToString(),
                        ProgramadosWs(y).toneladas.ToString(),
                        IIf(ProgramadosWs(y).fetf Is Nothing, "NA", ProgramadosWs(y).fetf),
                        IIf(ProgramadosWs(y).hetf Is Nothing, "NA", ProgramadosWs(y).hetf),
                        ProgramadosWs(y).manga.ToString(),
                        IIf(ProgramadosWs(y).turnos Is Nothing, " ", ProgramadosWs(y).turnos),
                        ProgramadosWs(y).ffondeo.ToString()
                        )
                    FondeadosDs.PROGRAMADOS.AcceptChanges()
                End If
                y = y + 1
            Loop

            y = 0

            AtracadosWs = WS_WSEDIV2Catalogos.buquesAtracados()

            ' The berthed loop is do-first, so an empty array throws on index 0. The catch then
            ' returns the dataset with only the anchored and scheduled tables filled.
            Do
                FondeadosDs.ATRACADOS.AddATRACADOSRow(
                        AtracadosWs(y).bandera.ToString(),
                        AtracadosWs(y).nombuque.ToString(),
                        AtracadosWs(y).calado.ToString(),
                        AtracadosWs(y).descripcarga.ToString(),
                        AtracadosWs(y).eslora.ToString(),
                        AtracadosWs(y).fatraque.ToString(),
                        AtracadosWs(y).ffondeo.ToString(),
                        AtracadosWs(y).muellepro.ToString(),
                        AtracadosWs(y).naviera.ToString(),
                        AtracadosWs(y).nompais.ToString(),
                        AtracadosWs(y).paisdestino.ToString(),
                        AtracadosWs(y).paisorigen.ToString(),
                        AtracadosWs(y).tons.ToString(),
                        AtracadosWs(y).vid.ToString(),
                        AtracadosWs(y).registro.ToString(),
                        AtracadosWs(y).enmienda.ToString(),
                        AtracadosWs(y).manga.ToString(),
                        AtracadosWs(y).etf.ToString(),
                        AtracadosWs(y).DC.ToString(),
                        AtracadosWs(y).Maniobrista.ToString())

                FondeadosDs.ATRACADOS.AcceptChanges()
                y = y + 1
            Loop Until y > AtracadosWs.Length() - 1

            Return FondeadosDs

        Catch ex As Exception

            Return FondeadosDs
        End Try

    End Function
#End Region

End Class
