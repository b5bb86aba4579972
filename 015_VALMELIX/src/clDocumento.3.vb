' Converts a document received from the EDI web service into the local object that matches the
' instance's tipodocumento. A single Select Case picks one branch per document kind. Most branches
' create a local class, copy its scalar fields one by one, and rebuild each child list
' (operations, crews, shipping lines, attachments, goods, containers, vehicles, personnel, files)
' as new local objects. Two branches hand back the service object itself. When a second service
' object with signature relations is passed, the branches for kinds 3, 4 and 19 render those
' signatures into one text field.
Imports VALMELIX.basedatos
Imports VALMELIX.UltraWinGridUtils
Imports cdocument = VALMELIX.basedatos.ClassDocument
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinGrid

Partial Public Class clDocumento

#Region "Metodos"

    ''' <summary>
    ''' Returns an object whose class depends on Me.tipodocumento as it stands at call time, so that
    ''' field must be set before the call. Both parameters and the result are typed Object, so every
    ''' member access below is late bound. Member names are resolved at run time, and a name the
    ''' source or target lacks raises an error only when that branch runs. pEdiDocumentoDeFirmas is
    ''' read only by kinds 3, 4 and 19. Every other kind ignores it.
    ''' </summary>
    Private Function conversionEdiDocumentoAClase(ByVal pEdiDocumento As Object, Optional ByVal pEdiDocumentoDeFirmas As Object = Nothing) As Object
        ' This is the result for any tipodocumento value that no Case lists, for example 1, 2 or
        ' 6. Such a value falls through the Select and returns this bare Object, which has none of
        ' the document members callers read afterwards.
        Dim objEdiDocumento As New Object()
        ' Each Case replaces objEdiDocumento with an instance of a different class. From that
        ' point the variable's run-time type decides which members the late-bound assignments
        ' resolve to.
        Select Case Me.tipodocumento
            Case 5 '"modificacion a la programacion"
                ' Kind 5 copies its scalars exactly as they arrive. It does not pass them through
                ' mdlGenerales.validaNulosDeClase, which kinds 3, 10 and 19 do.
                objEdiDocumento = New clModProgramacion
                objEdiDocumento.calado = pEdiDocumento.calado
                objEdiDocumento.comentarios = pEdiDocumento.comentarios
                objEdiDocumento.fechaeta = pEdiDocumento.fechaeta
                objEdiDocumento.fechaetf = pEdiDocumento.fechaetf
                objEdiDocumento.nid = pEdiDocumento.nid
                objEdiDocumento.niddocumento = pEdiDocumento.niddocumento
                ' Source and target names differ here. The source's nidemppilotos goes into
                ' nidpilotos, and nidempremolcador into nidremolcador. A rename on either side
                ' must update this pair.
                objEdiDocumento.nidpilotos = pEdiDocumento.nidemppilotos
                objEdiDocumento.nidremolcador = pEdiDocumento.nidempremolcador
                objEdiDocumento.nidmuelle = pEdiDocumento.nidmuelle
                objEdiDocumento.nidviaje = pEdiDocumento.nidviaje
                objEdiDocumento.tipo_operacion = pEdiDocumento.tipo_operacion
                ' nombretipo_operacion is not read from the source. It is cleared on every
                ' conversion.
                objEdiDocumento.nombretipo_operacion = ""
                objEdiDocumento.nidbuque = pEdiDocumento.nidbuque
                objEdiDocumento.buque = pEdiDocumento.buque
                objEdiDocumento.remolcador = pEdiDocumento.remolcador
                objEdiDocumento.pilotos = pEdiDocumento.pilotos

                ' The list is cleared before it is inspected. A missing or empty source list
                ' therefore leaves the result holding Nothing rather than an empty array. Only a
                ' non-empty source replaces it below.
                objEdiDocumento.operaciones = Nothing

                ' The Nothing test must come first, because reading Length on a Nothing array
                ' through late binding fails. The count test that follows keeps a zero-length
                ' source from replacing the Nothing set just above.
                If pEdiDocumento.operaciones IsNot Nothing Then
                    Dim operacionesCount As Integer = 0
                    Dim i As Integer = 0
                    operacionesCount = pEdiDocumento.operaciones.Length

                    If operacionesCount > 0 Then
                        ' The late-bound list is assigned to a strongly typed array variable. If
                        ' the service returns elements of another type, the conversion fails here
                        ' at run time instead of inside the loop.
                        Dim operaciones As WSEDIV2Control.ModProgramacion_operaciones() = pEdiDocumento.operaciones
                        ' A VB array bound is an upper index, not a length. For 3 operations this
                        ' allocates 3 slots (0 to 2), and the loop fills 0 to 2. Code reading the
                        ' array meets no trailing Nothing.
                        Dim operacionesDestino As clModProgramacionOperacion() = New clModProgramacionOperacion(operacionesCount - 1) {}
                        ' Each operation gets a fresh local object, and only three fields cross
                        ' over: nidmodprogramacion, nidbuqueoperacion and nombre_operacion. Any
                        ' other member of the service operation is dropped.
                        For i = 0 To operacionesCount - 1
                            operacionesDestino(i) = New clModProgramacionOperacion()
                            operacionesDestino(i).nidmodprogramacion = operaciones(i).nidmodprogramacion
                            operacionesDestino(i).nidbuqueoperacion = operaciones(i).nidbuqueoperacion
                            operacionesDestino(i).nombre_operacion = operaciones(i).nombre_operacion
                        Next
                        objEdiDocumento.operaciones = operacionesDestino
                    End If
                End If
            ' In kind 3 the local arrays start out empty. They reach the result only when the
            ' matching source list has entries, because the result's lists are set to Nothing
            ' further down. The single counter i serves all four child loops and the signature
            ' loop.
            Case 3 ' "Avisos de arribo"
                Dim OperacionesAvisoArriboCount As Integer = 0
                Dim NavierasAvisoArriboCount As Integer = 0
                Dim ArchivosAvisoArriboCount As Integer = 0
                Dim i As Integer = 0
                Dim OperacionesAvisoArriboOrigen As WSEDIV2ControlEJB.ClsAvisoArriboOperacion() = New WSEDIV2ControlEJB.ClsAvisoArriboOperacion() {}
                Dim ManiobristasAvisoArriboOrigen As WSEDIV2ControlEJB.ClsAvisoArriboManiobrista() = New WSEDIV2ControlEJB.ClsAvisoArriboManiobrista() {}
                Dim NavierasAvisoArriboOrigen As WSEDIV2ControlEJB.ClsAvisoArriboNaviera() = New WSEDIV2ControlEJB.ClsAvisoArriboNaviera() {}
                Dim ArchivosAvisoArriboOrigen As WSEDIV2ControlEJB.ClsArchivos() = New WSEDIV2ControlEJB.ClsArchivos() {}
                Dim AnexosDestino As clDocumentoAnexo() = New clDocumentoAnexo() {}
                Dim OperacionesAvisoArriboDestino As clAvisoArriboOperacion() = New clAvisoArriboOperacion() {}
                Dim ManiobristasAvisoArriboDestino As clAvisoArriboManiobrista() = New clAvisoArriboManiobrista() {}
                Dim NavierasAvisoArriboDestino As clAvisoArriboNaviera() = New clAvisoArriboNaviera() {}
                objEdiDocumento = New clAvisoDeArribo
                ' Every scalar in this branch goes through mdlGenerales.validaNulosDeClase before
                ' it is stored, so whatever that function does to empty values applies uniformly
                ' here. Several names differ between the sides. Examples are nidpaisdestino to
                ' nidpais_destino, nombrebuque to nombre_buque and tonelajeexpo to tonelaje_expo.
                objEdiDocumento.bandera = mdlGenerales.validaNulosDeClase(pEdiDocumento.bandera)
                objEdiDocumento.calado = mdlGenerales.validaNulosDeClase(pEdiDocumento.calado)
                objEdiDocumento.cargaxdia = mdlGenerales.validaNulosDeClase(pEdiDocumento.cargaxdia)
                objEdiDocumento.descargaxdia = mdlGenerales.validaNulosDeClase(pEdiDocumento.descargaxdia)
                objEdiDocumento.desccargaexpo = mdlGenerales.validaNulosDeClase(pEdiDocumento.desccargaexpo)
                objEdiDocumento.desccargaimpo = mdlGenerales.validaNulosDeClase(pEdiDocumento.desccargaimpo)
                objEdiDocumento.eslora = mdlGenerales.validaNulosDeClase(pEdiDocumento.eslora)
                objEdiDocumento.facturar = mdlGenerales.validaNulosDeClase(pEdiDocumento.facturar)
                objEdiDocumento.fechaeta = mdlGenerales.validaNulosDeClase(pEdiDocumento.fechaeta)
                objEdiDocumento.fechaetf = mdlGenerales.validaNulosDeClase(pEdiDocumento.fechaetf)
                objEdiDocumento.letrallamada = mdlGenerales.validaNulosDeClase(pEdiDocumento.letrallamada)
                objEdiDocumento.manga = mdlGenerales.validaNulosDeClase(pEdiDocumento.manga)
                objEdiDocumento.nid = mdlGenerales.validaNulosDeClase(pEdiDocumento.nid)
                objEdiDocumento.nidbuque = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidbuque)
                objEdiDocumento.nidcargaexpo = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidcargaexpo)
                objEdiDocumento.nidcargaimpo = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidcargaimpo)
                objEdiDocumento.niddocumento = mdlGenerales.validaNulosDeClase(pEdiDocumento.niddocumento)
                objEdiDocumento.nidpais_destino = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidpaisdestino)
                objEdiDocumento.nidpais_origen = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidpaisorigen)
                objEdiDocumento.nidpuerto_destino = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidpuertodestino)
                objEdiDocumento.nidpuerto_origen = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidpuertoorigen)
                objEdiDocumento.nombre_buque = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombrebuque)
                objEdiDocumento.trb = mdlGenerales.validaNulosDeClase(pEdiDocumento.trb)
                objEdiDocumento.trn = mdlGenerales.validaNulosDeClase(pEdiDocumento.trn)
                objEdiDocumento.tonelaje_expo = mdlGenerales.validaNulosDeClase(pEdiDocumento.tonelajeexpo)
                objEdiDocumento.tonelaje_impo = mdlGenerales.validaNulosDeClase(pEdiDocumento.tonelajeimpo)
                objEdiDocumento.nidviaje = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidviaje)
                objEdiDocumento.noexistebuque = mdlGenerales.validaNulosDeClase(pEdiDocumento.noexistebuque)
                objEdiDocumento.MMSI = mdlGenerales.validaNulosDeClase(pEdiDocumento.mmsi)
                objEdiDocumento.nidempRemolcador = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidempRemolcador)
                objEdiDocumento.nombreRemolcador = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombreRemolcador)
                objEdiDocumento.nidempPilotos = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidempPilotos)
                objEdiDocumento.nombrePilotos = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombrePilotos)
                objEdiDocumento.observaciones = mdlGenerales.validaNulosDeClase(pEdiDocumento.observaciones)
                objEdiDocumento.motivocancelacion = mdlGenerales.validaNulosDeClase(pEdiDocumento.motivocancelacion)
                objEdiDocumento.nidcargacabent = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidcargacabent)
                objEdiDocumento.cargacabent = mdlGenerales.validaNulosDeClase(pEdiDocumento.cargacabent)
                objEdiDocumento.desccargacabent = mdlGenerales.validaNulosDeClase(pEdiDocumento.desccargacabent)
                objEdiDocumento.tonelajeCabent = mdlGenerales.validaNulosDeClase(pEdiDocumento.tonelajeCabent)
                objEdiDocumento.descargaxdiacabent = mdlGenerales.validaNulosDeClase(pEdiDocumento.descargaxdiacabent)
                objEdiDocumento.nidcargacabsal = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidcargacabsal)
                objEdiDocumento.cargacabsal = mdlGenerales.validaNulosDeClase(pEdiDocumento.cargacabsal)
                objEdiDocumento.desccargacabsal = mdlGenerales.validaNulosDeClase(pEdiDocumento.desccargacabsal)
                objEdiDocumento.tonelajeCabsal = mdlGenerales.validaNulosDeClase(pEdiDocumento.tonelajeCabsal)
                objEdiDocumento.cargaxdiacabsal = mdlGenerales.validaNulosDeClase(pEdiDocumento.cargaxdiacabsal)
                objEdiDocumento.estadoDelBuque = mdlGenerales.validaNulosDeClase(pEdiDocumento.estadoDelBuque)
                objEdiDocumento.tieneManifiestoCargado = mdlGenerales.validaNulosDeClase(pEdiDocumento.tieneManifiestoCargado)

                ' All four child lists are cleared together. Any list the service omits or sends
                ' empty therefore comes back as Nothing on the result.
                objEdiDocumento.operaciones = Nothing
                objEdiDocumento.Maniobristas = Nothing
                objEdiDocumento.navieras = Nothing
                objEdiDocumento.anexos = Nothing

                ' AvisoArribooperaciones becomes the result's operaciones. Each element keeps
                ' nidavisoarribo and nidbuqueoperacion, and the source's nombreoperacion becomes
                ' nombre_operacion.
                If pEdiDocumento.AvisoArribooperaciones IsNot Nothing Then
                    OperacionesAvisoArriboCount = pEdiDocumento.AvisoArribooperaciones.Length
                    If OperacionesAvisoArriboCount > 0 Then
                        OperacionesAvisoArriboOrigen = pEdiDocumento.AvisoArribooperaciones
                        ' Same upper-bound sizing as in case 5: the array holds one slot per
                        ' source operation.
                        OperacionesAvisoArriboDestino = New clAvisoArriboOperacion(OperacionesAvisoArriboCount - 1) {}
                        For i = 0 To OperacionesAvisoArriboCount - 1
                            OperacionesAvisoArriboDestino(i) = New clAvisoArriboOperacion()
                            OperacionesAvisoArriboDestino(i).nidavisoarribo = OperacionesAvisoArriboOrigen(i).nidavisoarribo
                            OperacionesAvisoArriboDestino(i).nidbuqueoperacion = OperacionesAvisoArriboOrigen(i).nidbuqueoperacion
                            OperacionesAvisoArriboDestino(i).nombre_operacion = OperacionesAvisoArriboOrigen(i).nombreoperacion
                        Next
                        objEdiDocumento.operaciones = OperacionesAvisoArriboDestino
                    End If
                End If

                If pEdiDocumento.AvisoArribomaniobristas IsNot Nothing Then
                    ' The operations counter is reused to size and walk the crew list, and its old
                    ' value is overwritten. Each block reads the counter only after assigning it,
                    ' so the blocks can run in any order. A new block must also assign the counter
                    ' before using it.
                    OperacionesAvisoArriboCount = pEdiDocumento.AvisoArribomaniobristas.Length
                    If OperacionesAvisoArriboCount > 0 Then
                        ManiobristasAvisoArriboOrigen = pEdiDocumento.AvisoArribomaniobristas
                        ' Sized to the count, so every crew slot is filled.
                        ManiobristasAvisoArriboDestino = New clAvisoArriboManiobrista(OperacionesAvisoArriboCount - 1) {}
                        For i = 0 To OperacionesAvisoArriboCount - 1
                            ManiobristasAvisoArriboDestino(i) = New clAvisoArriboManiobrista()
                            ManiobristasAvisoArriboDestino(i).nidavisoarribo = ManiobristasAvisoArriboOrigen(i).nidavisoarribo
                            ManiobristasAvisoArriboDestino(i).nidempresa = ManiobristasAvisoArriboOrigen(i).nidempresa
                            ManiobristasAvisoArriboDestino(i).nombre_maniobrista = ManiobristasAvisoArriboOrigen(i).nombremaniobrista
                        Next
                        objEdiDocumento.Maniobristas = ManiobristasAvisoArriboDestino
                    End If
                End If

                ' Each shipping line keeps its nidavisoarribo and nidempresa. The source's
                ' nombrenaviera becomes nombre_naviera.
                If pEdiDocumento.AvisoArribonavieras IsNot Nothing Then
                    NavierasAvisoArriboCount = pEdiDocumento.AvisoArribonavieras.Length
                    If NavierasAvisoArriboCount > 0 Then
                        NavierasAvisoArriboOrigen = pEdiDocumento.AvisoArribonavieras
                        ' Sized to the count, so every shipping-line slot is filled.
                        NavierasAvisoArriboDestino = New clAvisoArriboNaviera(NavierasAvisoArriboCount - 1) {}
                        For i = 0 To NavierasAvisoArriboCount - 1
                            NavierasAvisoArriboDestino(i) = New clAvisoArriboNaviera()
                            NavierasAvisoArriboDestino(i).nidavisoarribo = NavierasAvisoArriboOrigen(i).nidavisoarribo
                            NavierasAvisoArriboDestino(i).nidempresa = NavierasAvisoArriboOrigen(i).nidempresa
                            NavierasAvisoArriboDestino(i).nombre_naviera = NavierasAvisoArriboOrigen(i).nombrenaviera
                        Next
                        ' Navieras differs only in letter case from the navieras cleared above.
                        ' Late-bound member lookup in Visual Basic ignores case, so both lines
                        ' target the same member.
                        objEdiDocumento.Navieras = NavierasAvisoArriboDestino
                    End If
                End If

                ' The attachment files of an arrival notice are rebuilt as clDocumentoAnexo. The
                ' source's nid becomes nidarchivo and nombre becomes nombrearchivo. The remaining
                ' fields, including the archivo content, keep their names.
                If pEdiDocumento.AvisoArriboarchivos IsNot Nothing Then
                    ArchivosAvisoArriboCount = pEdiDocumento.AvisoArriboarchivos.Length
                    If ArchivosAvisoArriboCount > 0 Then
                        ArchivosAvisoArriboOrigen = pEdiDocumento.AvisoArriboarchivos
                        ' Sized to the count, so every attachment slot is filled.
                        AnexosDestino = New clDocumentoAnexo(ArchivosAvisoArriboCount - 1) {}
                        For i = 0 To ArchivosAvisoArriboCount - 1
                            AnexosDestino(i) = New clDocumentoAnexo()
                            AnexosDestino(i).nidarchivo = ArchivosAvisoArriboOrigen(i).nid
                            AnexosDestino(i).nombrearchivo = ArchivosAvisoArriboOrigen(i).nombre
                            AnexosDestino(i).descripcion = ArchivosAvisoArriboOrigen(i).descripcion
                            AnexosDestino(i).constanciaexpediente = ArchivosAvisoArriboOrigen(i).constanciaexpediente
                            AnexosDestino(i).longitud = ArchivosAvisoArriboOrigen(i).longitud
                            AnexosDestino(i).niddocumento = ArchivosAvisoArriboOrigen(i).niddocumento
                            ' The file type starts at "1" and is replaced only when the source
                            ' carries a type. A source nidtipodearchivo of Nothing leaves "1". A
                            ' source value of "3" gives "3".
                            AnexosDestino(i).nidtipodearchivo = "1"
                            If ArchivosAvisoArriboOrigen(i).nidtipodearchivo IsNot Nothing Then
                                AnexosDestino(i).nidtipodearchivo = ArchivosAvisoArriboOrigen(i).nidtipodearchivo
                            End If
                            AnexosDestino(i).prealta = ArchivosAvisoArriboOrigen(i).prealta
                            AnexosDestino(i).transporte = ArchivosAvisoArriboOrigen(i).transporte
                            AnexosDestino(i).archivo = ArchivosAvisoArriboOrigen(i).archivo
                        Next

                        objEdiDocumento.anexos = AnexosDestino
                    End If
                End If
                ' The signature text starts empty on every conversion of kind 3. If no signature
                ' object arrives, FirmaElectronica is an empty string rather than left untouched.
                objEdiDocumento.FirmaElectronica = ""

                ' Both the signature object and its RelacionFirmaExpediente list are optional. If
                ' either is Nothing, nothing is appended.
                If pEdiDocumentoDeFirmas IsNot Nothing Then
                    If pEdiDocumentoDeFirmas.RelacionFirmaExpediente IsNot Nothing Then
                        ' Each signature record appends one line of text, built in four steps.
                        ' Example: record i = 0 has nombre_empresa "X", nombre_usuario "Y", nid
                        ' Nothing and hash "H". It adds "Empresa: X Responsable: Y Expediente  : 1
                        ' Sello Digital : H" and then vbNewLine. Two records produce two such
                        ' lines in list order.
                        For i = 0 To pEdiDocumentoDeFirmas.RelacionFirmaExpediente.Length - 1
                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + ("Empresa: " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nombre_empresa & " Responsable: " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nombre_usuario)
                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + " Expediente  : "
                            ' If the record has no nid, the 1-based position i + 1 is written in
                            ' its place. The first record therefore shows 1, the second 2, and so
                            ' on.
                            If pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nid IsNot Nothing Then
                                objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nid.ToString()
                            Else 'en el caso de que sea una firma de recepcion
                                objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + (i + 1).ToString()
                            End If

                            ' hash() is resolved at run time against the record, whether it is a
                            ' property or a method. Its result is joined with &, so a Nothing hash
                            ' adds nothing after the label.
                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + (" Sello Digital : " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).hash() & vbNewLine)
                        Next
                    End If
                End If
            ' Kind 4 copies its scalars as they arrive, with no validaNulosDeClase pass.
            ' empresadestino is cleared rather than read from the source. The signature block that
            ' follows builds FirmaElectronica in the same format as kind 3.
            Case 4 '"sam m3"
                Dim i As Integer = 0
                objEdiDocumento = New clSamM3
                objEdiDocumento.comentario = pEdiDocumento.comentario
                objEdiDocumento.filetype = pEdiDocumento.filetype
                objEdiDocumento.nid = pEdiDocumento.nid
                objEdiDocumento.niddocumento = pEdiDocumento.niddocumento
                objEdiDocumento.nidviaje = pEdiDocumento.nidviaje
                objEdiDocumento.nombrearchivo = pEdiDocumento.nombrearchivo
                objEdiDocumento.buque = pEdiDocumento.buque
                objEdiDocumento.nidbuque = pEdiDocumento.nidbuque
                objEdiDocumento.nidempresadestino = pEdiDocumento.nidempresadestino
                objEdiDocumento.empresadestino = ""
                objEdiDocumento.nidarchivo = pEdiDocumento.nidarchivo
                ' As in kind 3, the text is reset to empty before signatures are appended. A
                ' conversion without signatures therefore yields an empty string.
                objEdiDocumento.FirmaElectronica = ""
                If pEdiDocumentoDeFirmas IsNot Nothing Then
                    If pEdiDocumentoDeFirmas.RelacionFirmaExpediente IsNot Nothing Then
                        ' One line per signature record, in the same format as kind 3. A record
                        ' without nid shows its 1-based position instead.
                        For i = 0 To pEdiDocumentoDeFirmas.RelacionFirmaExpediente.Length - 1
                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + ("Empresa: " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nombre_empresa & " Responsable: " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nombre_usuario)
                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + " Expediente  : "
                            If pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nid IsNot Nothing Then
                                objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nid.ToString()
                            Else 'en el caso de que sea una firma de recepcion
                                objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + (i + 1).ToString()
                            End If

                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + (" Sello Digital : " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).hash() & vbNewLine)
                        Next
                    End If
                End If
            Case 7
                objEdiDocumento = New WSEDIV2ControlEJB.ClsPlaneacion
                ' The result becomes the passed-in planning object itself, not a copy. Changes
                ' made through the returned object are changes to the caller's service object.
                objEdiDocumento = pEdiDocumento
            ' These kinds need no field mapping. The value order inside the Case list has no
            ' effect on matching.
            Case 11, 9, 12, 14, 15, 18, 17, 13, 16
                objEdiDocumento = New WSEDIV2ControlEJB.ClsDocumento
                ' As with kind 7, the returned reference is the service document itself. Fields
                ' are not copied and no child lists are rebuilt.
                objEdiDocumento = pEdiDocumento

            ' Kind 8 uses the WSEDIV2Control proxy types, not WSEDIV2ControlEJB, for both of its
            ' child lists.
            Case 8
                Dim IncidenciaPagoCount As Integer = 0
                Dim AnexosCount As Integer = 0
                Dim i As Integer = 0
                Dim IncidenciaPagoOrigen As WSEDIV2Control.IncidenciaPago_Mercancia() = New WSEDIV2Control.IncidenciaPago_Mercancia() {}
                Dim AnexosOrigen As WSEDIV2Control.RelacionAnexos() = New WSEDIV2Control.RelacionAnexos() {}
                Dim AnexosDestino As clDocumentoAnexo() = New clDocumentoAnexo() {}
                Dim IncidenciasDestino As clIntensionPagoMercancia() = New clIntensionPagoMercancia() {}

                ' The header scalars, including the money fields neto, descuento, interes, iva,
                ' subtotal and total, are copied as they arrive. None of them pass through
                ' validaNulosDeClase.
                objEdiDocumento = New clIntensionPago
                objEdiDocumento.nid = pEdiDocumento.nid
                objEdiDocumento.niddocumento = pEdiDocumento.niddocumento
                objEdiDocumento.tiposervicio = pEdiDocumento.tiposervicio
                objEdiDocumento.formapago = pEdiDocumento.formapago
                objEdiDocumento.naviera = pEdiDocumento.naviera
                objEdiDocumento.ag_aduanal = pEdiDocumento.ag_aduanal
                objEdiDocumento.nombre_cliente = pEdiDocumento.nombre_cliente
                objEdiDocumento.cliente = pEdiDocumento.cliente
                objEdiDocumento.rfc_cliente = pEdiDocumento.rfc_cliente
                objEdiDocumento.recinto = pEdiDocumento.recinto
                objEdiDocumento.fecha_vigencia = pEdiDocumento.fecha_vigencia
                objEdiDocumento.neto = pEdiDocumento.neto
                objEdiDocumento.descuento = pEdiDocumento.descuento
                objEdiDocumento.interes = pEdiDocumento.interes
                objEdiDocumento.iva = pEdiDocumento.iva
                objEdiDocumento.ref_bancaria = pEdiDocumento.ref_bancaria
                objEdiDocumento.subtotal = pEdiDocumento.subtotal
                objEdiDocumento.total = pEdiDocumento.total
                objEdiDocumento.comentarios = pEdiDocumento.comentarios

                ' Both child lists are cleared first. Absent or empty source lists then come back
                ' as Nothing.
                objEdiDocumento.anexos = Nothing
                objEdiDocumento.IncidenciaPagoMercancias = Nothing

                ' The source list incidenciaPago_mercancias becomes the result's
                ' IncidenciaPagoMercancias. Each goods line copies its identifiers, its own money
                ' amounts, its estado and its factura. The per-line amounts are copied as they
                ' stand. The header totals copied above are not recomputed from them here.
                If pEdiDocumento.incidenciaPago_mercancias IsNot Nothing Then
                    IncidenciaPagoCount = pEdiDocumento.incidenciaPago_mercancias.Length
                    If IncidenciaPagoCount > 0 Then
                        IncidenciaPagoOrigen = pEdiDocumento.incidenciaPago_mercancias
                        ' Sized to the count, so every goods slot is filled.
                        IncidenciasDestino = New clIntensionPagoMercancia(IncidenciaPagoCount - 1) {}
                        For i = 0 To IncidenciaPagoCount - 1
                            IncidenciasDestino(i) = New clIntensionPagoMercancia()
                            IncidenciasDestino(i).buque = IncidenciaPagoOrigen(i).buque
                            IncidenciasDestino(i).cantidad = IncidenciaPagoOrigen(i).cantidad
                            IncidenciasDestino(i).desc_buque = IncidenciaPagoOrigen(i).desc_buque
                            IncidenciasDestino(i).id_mcia = IncidenciaPagoOrigen(i).id_mcia
                            IncidenciasDestino(i).nidincidenciapago = IncidenciaPagoOrigen(i).nidincidenciapago
                            IncidenciasDestino(i).nidptdamercancia = IncidenciaPagoOrigen(i).nidptdamercancia
                            IncidenciasDestino(i).peso = IncidenciaPagoOrigen(i).peso
                            IncidenciasDestino(i).ptda_mcia = IncidenciaPagoOrigen(i).ptda_mcia
                            IncidenciasDestino(i).puerto = IncidenciaPagoOrigen(i).puerto
                            IncidenciasDestino(i).tipo_maniobra = IncidenciaPagoOrigen(i).tipo_maniobra
                            IncidenciasDestino(i).vid = IncidenciaPagoOrigen(i).vid

                            IncidenciasDestino(i).descuento = IncidenciaPagoOrigen(i).descuento
                            IncidenciasDestino(i).interes = IncidenciaPagoOrigen(i).interes
                            IncidenciasDestino(i).neto = IncidenciaPagoOrigen(i).neto
                            IncidenciasDestino(i).subtotal = IncidenciaPagoOrigen(i).subtotal
                            IncidenciasDestino(i).iva = IncidenciaPagoOrigen(i).iva
                            IncidenciasDestino(i).total = IncidenciaPagoOrigen(i).total

                            IncidenciasDestino(i).estado = IncidenciaPagoOrigen(i).estado
                            IncidenciasDestino(i).factura = IncidenciaPagoOrigen(i).factura
                        Next
                        objEdiDocumento.IncidenciaPagoMercancias = IncidenciasDestino
                    End If
                End If

                ' Here the attachments are RelacionAnexos records, and only three fields are
                ' mapped: nid to nidarchivo, Archivo to nombrearchivo and Descripcion to
                ' descripcion. Every other clDocumentoAnexo field keeps the value a new instance
                ' starts with.
                If pEdiDocumento.anexos IsNot Nothing Then
                    AnexosCount = pEdiDocumento.anexos.Length
                    If AnexosCount > 0 Then
                        AnexosOrigen = pEdiDocumento.anexos
                        ' Sized to the count, so every attachment slot is filled.
                        AnexosDestino = New clDocumentoAnexo(AnexosCount - 1) {}
                        For i = 0 To AnexosCount - 1
                            AnexosDestino(i) = New clDocumentoAnexo()
                            AnexosDestino(i).nidarchivo = AnexosOrigen(i).nid
                            AnexosDestino(i).nombrearchivo = AnexosOrigen(i).Archivo
                            AnexosDestino(i).descripcion = AnexosOrigen(i).Descripcion
                        Next
                        objEdiDocumento.anexos = AnexosDestino
                    End If
                End If
            ' Kind 10 builds a clSolMultiple with up to six child lists. Goods, containers,
            ' vehicles, duplicated vehicles, warehouse movements and rectifications are each
            ' rebuilt from the matching source array.
            Case 10 'solicitudes multiples

                Dim CargaCount As Integer = 0
                Dim i As Integer = 0

                Dim ContenedoresOrigen As WSEDIV2ControlEJB.ClsSolMultipleContenedores() = New WSEDIV2ControlEJB.ClsSolMultipleContenedores() {}
                Dim VehiculosOrigen As WSEDIV2ControlEJB.ClsSolMultipleVehiculos() = New WSEDIV2ControlEJB.ClsSolMultipleVehiculos() {}
                Dim VehiculosDuplicadosOrigen As WSEDIV2ControlEJB.ClsSolMultipleVehiculos() = New WSEDIV2ControlEJB.ClsSolMultipleVehiculos() {}
                Dim CargaOrigen As WSEDIV2ControlEJB.ClsSolMultipleCarga() = New WSEDIV2ControlEJB.ClsSolMultipleCarga() {}
                Dim AlmacenOrigen As WSEDIV2ControlEJB.ClsSolMultipleAlmacen() = New WSEDIV2ControlEJB.ClsSolMultipleAlmacen() {}
                Dim RectificacionOrigen As WSEDIV2ControlEJB.ClsSolMultipleRectifica() = New WSEDIV2ControlEJB.ClsSolMultipleRectifica() {}

                Dim CargaDestino As clSolMultipleCarga() = New clSolMultipleCarga() {}
                Dim ContenedoresDestino As clSolMultipleContenedor() = New clSolMultipleContenedor() {}
                Dim VehiculosDestino As clSolMultipleVehiculo() = New clSolMultipleVehiculo() {}
                Dim VehiculosDuplicadosDestino As clSolMultipleVehiculo() = New clSolMultipleVehiculo() {}
                Dim AlmacenDestino As clSolMultipleAlmacen() = New clSolMultipleAlmacen() {}
                Dim RectificacionDestino As clSolMultipleRectificacion() = New clSolMultipleRectificacion() {}


                ' The result is created before any field is copied, because the child loops
                ' further down read its nid back.
                objEdiDocumento = New clSolMultiple
                ' articulo, nid and niddocumento are copied directly. Nearly every other scalar in
                ' this branch passes through validaNulosDeClase.
                objEdiDocumento.articulo = pEdiDocumento.articulo
                objEdiDocumento.booking = mdlGenerales.validaNulosDeClase(pEdiDocumento.booking)
                objEdiDocumento.buque = mdlGenerales.validaNulosDeClase(pEdiDocumento.buque)
                objEdiDocumento.ciudad = mdlGenerales.validaNulosDeClase(pEdiDocumento.ciudad)
                objEdiDocumento.cliente = mdlGenerales.validaNulosDeClase(pEdiDocumento.cliente)
                objEdiDocumento.cp = mdlGenerales.validaNulosDeClase(pEdiDocumento.cp)
                objEdiDocumento.direccion = mdlGenerales.validaNulosDeClase(pEdiDocumento.direccion)
                objEdiDocumento.estado = mdlGenerales.validaNulosDeClase(pEdiDocumento.estado)
                objEdiDocumento.folio_Entrada = mdlGenerales.validaNulosDeClase(pEdiDocumento.folio_Entrada)
                objEdiDocumento.fecha_Entrada = mdlGenerales.validaNulosDeClase(pEdiDocumento.fecha_Entrada)
                objEdiDocumento.fecha_rectificacion = mdlGenerales.validaNulosDeClase(pEdiDocumento.fecha_rectificacion)
                objEdiDocumento.fecha_solicitud = mdlGenerales.validaNulosDeClase(pEdiDocumento.fecha_solicitud)
                objEdiDocumento.folio_programacion = mdlGenerales.validaNulosDeClase(pEdiDocumento.folio_programacion)
                objEdiDocumento.fecha_programacion = mdlGenerales.validaNulosDeClase(pEdiDocumento.fecha_programacion)
                objEdiDocumento.feta = mdlGenerales.validaNulosDeClase(pEdiDocumento.feta)
                objEdiDocumento.fecha_actualizacion = mdlGenerales.validaNulosDeClase(pEdiDocumento.fecha_actualizacion)
                objEdiDocumento.idrecinto_Desde = mdlGenerales.validaNulosDeClase(pEdiDocumento.idrecinto_Desde)
                objEdiDocumento.idrecinto_Hasta = mdlGenerales.validaNulosDeClase(pEdiDocumento.idrecinto_Hasta)
                ' nid must be set before the child lists below. Each child's NidPadre is read back
                ' from the result, so moving this line after them would link the children to the
                ' value a new clSolMultiple starts with.
                objEdiDocumento.nid = pEdiDocumento.nid
                objEdiDocumento.niddocumento = pEdiDocumento.niddocumento
                objEdiDocumento.patente = mdlGenerales.validaNulosDeClase(pEdiDocumento.patente)
                objEdiDocumento.pedimento = mdlGenerales.validaNulosDeClase(pEdiDocumento.pedimento)
                objEdiDocumento.puerto_Descarga = mdlGenerales.validaNulosDeClase(pEdiDocumento.puerto_Descarga)
                objEdiDocumento.puerto_Destino = mdlGenerales.validaNulosDeClase(pEdiDocumento.puerto_Destino)
                objEdiDocumento.nombre_buque = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombre_buque)
                objEdiDocumento.nombre_puerto_Descarga = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombre_puerto_Descarga)
                objEdiDocumento.nombre_puerto_Destino = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombre_puerto_Destino)
                objEdiDocumento.nombre_idrecinto_Desde = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombre_idrecinto_Desde)
                objEdiDocumento.nombre_idrecinto_Hasta = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombre_idrecinto_Hasta)
                objEdiDocumento.rectificado = mdlGenerales.validaNulosDeClase(pEdiDocumento.rectificado)
                objEdiDocumento.regimen = mdlGenerales.validaNulosDeClase(pEdiDocumento.regimen)
                objEdiDocumento.registro = mdlGenerales.validaNulosDeClase(pEdiDocumento.registro)
                objEdiDocumento.rfc = mdlGenerales.validaNulosDeClase(pEdiDocumento.rfc)
                objEdiDocumento.Tipo_Maniobra = mdlGenerales.validaNulosDeClase(pEdiDocumento.Tipo_Maniobra)
                objEdiDocumento.vid = mdlGenerales.validaNulosDeClase(pEdiDocumento.vid)
                objEdiDocumento.id_mcia = mdlGenerales.validaNulosDeClase(pEdiDocumento.id_mcia)
                objEdiDocumento.no_licencia = mdlGenerales.validaNulosDeClase(pEdiDocumento.no_licencia)
                objEdiDocumento.chofer = mdlGenerales.validaNulosDeClase(pEdiDocumento.chofer)
                objEdiDocumento.linea_trans = mdlGenerales.validaNulosDeClase(pEdiDocumento.linea_trans)
                objEdiDocumento.no_economico = mdlGenerales.validaNulosDeClase(pEdiDocumento.no_economico)
                objEdiDocumento.placas = mdlGenerales.validaNulosDeClase(pEdiDocumento.placas)
                objEdiDocumento.existe_deposito = mdlGenerales.validaNulosDeClase(pEdiDocumento.existe_deposito)
                objEdiDocumento.existe_liberacion = mdlGenerales.validaNulosDeClase(pEdiDocumento.existe_liberacion)
                objEdiDocumento.cantidad_depositada = mdlGenerales.validaNulosDeClase(pEdiDocumento.cantidad_depositada)
                objEdiDocumento.cantidad_liberada = mdlGenerales.validaNulosDeClase(pEdiDocumento.cantidad_liberada)
                objEdiDocumento.peso_depositado = mdlGenerales.validaNulosDeClase(pEdiDocumento.peso_depositado)
                objEdiDocumento.peso_liberado = mdlGenerales.validaNulosDeClase(pEdiDocumento.peso_liberado)
                objEdiDocumento.Conso_desconso = mdlGenerales.validaNulosDeClase(pEdiDocumento.Conso_desconso)
                objEdiDocumento.DC_emp_aduanal = mdlGenerales.validaNulosDeClase(pEdiDocumento.DC_emp_aduanal)
                objEdiDocumento.Emp_aduanal = mdlGenerales.validaNulosDeClase(pEdiDocumento.Emp_aduanal)
                objEdiDocumento.rfc_responsable = mdlGenerales.validaNulosDeClase(pEdiDocumento.rfc_responsable)
                objEdiDocumento.nombre_responsable = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombre_responsable)
                objEdiDocumento.representante = mdlGenerales.validaNulosDeClase(pEdiDocumento.representante)
                ' The five modification flags are set to "N" on every conversion, whatever the
                ' source holds.
                objEdiDocumento.modifico_carga = "N"
                objEdiDocumento.modifico_contenedores = "N"
                objEdiDocumento.modifico_vehiculos = "N"
                objEdiDocumento.modifico_movimientos = "N"
                objEdiDocumento.modifico_rectificaciones = "N"

                ' Five of the six child lists are cleared here. VehiculosDuplicados is not among
                ' them.
                objEdiDocumento.mercancias = Nothing
                objEdiDocumento.contenedores = Nothing
                objEdiDocumento.vehiculos = Nothing
                objEdiDocumento.movAlmacenes = Nothing
                objEdiDocumento.rectificaciones = Nothing
                ' The source calls the goods list carga, and it lands on the result's mercancias
                ' member. Mercancias further down is the same member, because late binding ignores
                ' case.
                If pEdiDocumento.carga IsNot Nothing Then
                    CargaCount = pEdiDocumento.carga.Length
                    If CargaCount > 0 Then
                        CargaOrigen = pEdiDocumento.carga
                        ' Sized to the count, so every cargo slot is filled. The counter
                        ' CargaCount is reused for every child list that follows.
                        CargaDestino = New clSolMultipleCarga(CargaCount - 1) {}
                        For i = 0 To CargaCount - 1
                            CargaDestino(i) = New clSolMultipleCarga()
                            CargaDestino(i).Cantidad = CargaOrigen(i).cantidad
                            CargaDestino(i).DescMercancia = CargaOrigen(i).desc_mercancia
                            CargaDestino(i).Embalaje = CargaOrigen(i).embalaje
                            CargaDestino(i).Imo = CargaOrigen(i).imo
                            CargaDestino(i).Marcas = CargaOrigen(i).marcas
                            ' Every goods line points back to the request through the result's
                            ' nid, not through an id of its own.
                            CargaDestino(i).NidPadre = objEdiDocumento.nid
                            CargaDestino(i).Peso = CargaOrigen(i).peso
                            CargaDestino(i).Ptda = CargaOrigen(i).ptda_mcia
                            CargaDestino(i).Un = CargaOrigen(i).un
                            CargaDestino(i).Voluminoso = CargaOrigen(i).voluminoso
                            ' folio_deposito is turned into text with ToString. The local
                            ' FolioDeposito therefore holds a string whatever numeric type the
                            ' service uses.
                            CargaDestino(i).FolioDeposito = CargaOrigen(i).folio_deposito.ToString
                        Next
                        objEdiDocumento.Mercancias = CargaDestino
                    End If
                End If

                ' Containers map num_cont, ptda_cont and tipo_contm3 to NumCont, Ptda and TipoM3.
                ' The other fields keep their names apart from capitalisation.
                If pEdiDocumento.contenedores IsNot Nothing Then
                    CargaCount = pEdiDocumento.contenedores.Length
                    If CargaCount > 0 Then
                        ContenedoresOrigen = pEdiDocumento.contenedores
                        ' Sized to the count, so every container slot is filled.
                        ContenedoresDestino = New clSolMultipleContenedor(CargaCount - 1) {}
                        For i = 0 To CargaCount - 1
                            ContenedoresDestino(i) = New clSolMultipleContenedor()
                            ContenedoresDestino(i).Capacidad = ContenedoresOrigen(i).capacidad
                            ContenedoresDestino(i).Estado = ContenedoresOrigen(i).estado
                            ContenedoresDestino(i).NidPadre = objEdiDocumento.nid
                            ContenedoresDestino(i).NumCont = ContenedoresOrigen(i).num_cont
                            ContenedoresDestino(i).Ptda = ContenedoresOrigen(i).ptda_cont
                            ContenedoresDestino(i).Sello = ContenedoresOrigen(i).sello
                            ContenedoresDestino(i).Tara = ContenedoresOrigen(i).tara
                            ContenedoresDestino(i).TipoM3 = ContenedoresOrigen(i).tipo_contm3
                            ContenedoresDestino(i).Trafico = ContenedoresOrigen(i).trafico
                            ContenedoresDestino(i).Peso = ContenedoresOrigen(i).peso
                        Next
                        objEdiDocumento.Contenedores = ContenedoresDestino
                    End If
                End If

                ' Regular vehicles carry marca, modelo, peso, ptda_veh and vin. They carry no
                ' folio or vessel, unlike the duplicated list that follows.
                If pEdiDocumento.vehiculos IsNot Nothing Then
                    CargaCount = pEdiDocumento.vehiculos.Length
                    If CargaCount > 0 Then
                        VehiculosOrigen = pEdiDocumento.vehiculos
                        ' Sized to the count, so every vehicle slot is filled.
                        VehiculosDestino = New clSolMultipleVehiculo(CargaCount - 1) {}
                        For i = 0 To CargaCount - 1
                            VehiculosDestino(i) = New clSolMultipleVehiculo()
                            VehiculosDestino(i).Marca = VehiculosOrigen(i).marca
                            VehiculosDestino(i).Modelo = VehiculosOrigen(i).modelo
                            VehiculosDestino(i).NidPadre = objEdiDocumento.nid
                            VehiculosDestino(i).Peso = VehiculosOrigen(i).peso
                            VehiculosDestino(i).Ptda = VehiculosOrigen(i).ptda_veh
                            VehiculosDestino(i).Vin = VehiculosOrigen(i).vin
                        Next
                        objEdiDocumento.vehiculos = VehiculosDestino
                    End If
                End If
                ' Unlike the other lists, duplicated vehicles tolerate Nothing entries. A Nothing
                ' source element leaves Nothing at the same index, so positions stay aligned with
                ' the source. Example: a source [v0, Nothing, v2] gives [c0, Nothing, c2].
                If pEdiDocumento.VehiculosDuplicados IsNot Nothing Then
                    CargaCount = pEdiDocumento.VehiculosDuplicados.Length
                    If CargaCount > 0 Then
                        VehiculosDuplicadosOrigen = pEdiDocumento.VehiculosDuplicados
                        ' This array is not part of the clearing block above. If the source list
                        ' is absent or empty, the result's VehiculosDuplicados is never assigned
                        ' by this method.
                        VehiculosDuplicadosDestino = New clSolMultipleVehiculo(CargaCount - 1) {}
                        For i = 0 To CargaCount - 1
                            If VehiculosDuplicadosOrigen(i) IsNot Nothing Then
                                VehiculosDuplicadosDestino(i) = New clSolMultipleVehiculo()
                                VehiculosDuplicadosDestino(i).Marca = VehiculosDuplicadosOrigen(i).marca
                                VehiculosDuplicadosDestino(i).Modelo = VehiculosDuplicadosOrigen(i).modelo
                                VehiculosDuplicadosDestino(i).NidPadre = objEdiDocumento.nid
                                VehiculosDuplicadosDestino(i).Peso = VehiculosDuplicadosOrigen(i).peso
                                VehiculosDuplicadosDestino(i).Ptda = VehiculosDuplicadosOrigen(i).ptda_veh
                                VehiculosDuplicadosDestino(i).Vin = VehiculosDuplicadosOrigen(i).vin
                                ' Only the duplicated list carries folio_entrada, stored as
                                ' FolioDeposito, and desc_buque, stored as Buque. Both pass
                                ' through validaNulosDeClase.
                                VehiculosDuplicadosDestino(i).FolioDeposito = mdlGenerales.validaNulosDeClase(VehiculosDuplicadosOrigen(i).folio_entrada)
                                VehiculosDuplicadosDestino(i).Buque = mdlGenerales.validaNulosDeClase(VehiculosDuplicadosOrigen(i).desc_buque)
                            End If

                        Next
                        objEdiDocumento.VehiculosDuplicados = VehiculosDuplicadosDestino
                    End If
                End If

                ' Each warehouse movement copies both codes and display names for warehouse, area,
                ' crew and berth. numero_mov is turned into text with ToString.
                If pEdiDocumento.movAlmacenes IsNot Nothing Then
                    CargaCount = pEdiDocumento.movAlmacenes.Length
                    If CargaCount > 0 Then
                        AlmacenOrigen = pEdiDocumento.movAlmacenes
                        ' Sized to the count, so every warehouse movement slot is filled.
                        AlmacenDestino = New clSolMultipleAlmacen(CargaCount - 1) {}
                        For i = 0 To CargaCount - 1
                            AlmacenDestino(i) = New clSolMultipleAlmacen()
                            AlmacenDestino(i).Almacen = AlmacenOrigen(i).almacen
                            AlmacenDestino(i).Area = AlmacenOrigen(i).area
                            AlmacenDestino(i).Cantidad = AlmacenOrigen(i).cantidad
                            AlmacenDestino(i).Cve_Concepto = AlmacenOrigen(i).cve_concepto
                            AlmacenDestino(i).Maniobrista = AlmacenOrigen(i).maniobrista
                            AlmacenDestino(i).Muelle = AlmacenOrigen(i).muelle
                            AlmacenDestino(i).NidPadre = objEdiDocumento.nid
                            AlmacenDestino(i).Nombre_Almacen = AlmacenOrigen(i).nombre_almacen
                            AlmacenDestino(i).Nombre_Area = AlmacenOrigen(i).nombre_area
                            AlmacenDestino(i).Nombre_Maniobrista = AlmacenOrigen(i).nombre_maniobrista
                            AlmacenDestino(i).Nombre_Muelle = AlmacenOrigen(i).nombre_muelle
                            AlmacenDestino(i).Numero_Mov = AlmacenOrigen(i).numero_mov.ToString
                            AlmacenDestino(i).Tipo_Mov = AlmacenOrigen(i).tipo_mov
                            AlmacenDestino(i).Procesado = AlmacenOrigen(i).procesado
                            AlmacenDestino(i).Peso = AlmacenOrigen(i).peso
                            AlmacenDestino(i).Ptda = AlmacenOrigen(i).ptda_alm
                        Next
                        objEdiDocumento.MovAlmacenes = AlmacenDestino
                    End If
                End If

                ' Rectifications keep their date, observations and info_original. ptda_rec becomes
                ' Ptda, and NidPadre again comes from the result's nid.
                If pEdiDocumento.rectificaciones IsNot Nothing Then
                    CargaCount = pEdiDocumento.rectificaciones.Length
                    If CargaCount > 0 Then
                        RectificacionOrigen = pEdiDocumento.rectificaciones
                        ' Sized to the count, so every rectification slot is filled.
                        RectificacionDestino = New clSolMultipleRectificacion(CargaCount - 1) {}
                        For i = 0 To CargaCount - 1
                            RectificacionDestino(i) = New clSolMultipleRectificacion()
                            RectificacionDestino(i).Fecha_rec = RectificacionOrigen(i).fecha_rec
                            RectificacionDestino(i).NidPadre = objEdiDocumento.nid
                            RectificacionDestino(i).Observaciones = RectificacionOrigen(i).observaciones
                            RectificacionDestino(i).Info_original = RectificacionOrigen(i).info_original
                            RectificacionDestino(i).Ptda = RectificacionOrigen(i).ptda_rec
                        Next
                        objEdiDocumento.Rectificaciones = RectificacionDestino
                    End If
                End If

            ' Kind 19 uses three counters. i walks signatures, x walks personnel, vehicles and
            ' attachments, and y walks the file lists nested inside each person or vehicle.
            Case 19
                Dim VehiculoCount As Integer = 0
                Dim PersonalCount As Integer = 0
                Dim ArchivoCount As Integer = 0
                Dim ArchivoPerCount As Integer = 0
                Dim i As Integer = 0
                Dim x As Integer = 0
                Dim y As Integer = 0
                Dim PersonalOrigen As WSEDIV2ControlEJB.ClsFormatoUnicoPersonal() = New WSEDIV2ControlEJB.ClsFormatoUnicoPersonal() {}
                Dim VehiculosOrigen As WSEDIV2ControlEJB.ClsFormatoUnicoVehiculo() = New WSEDIV2ControlEJB.ClsFormatoUnicoVehiculo() {}
                Dim FormatoUnicoOrigen As WSEDIV2ControlEJB.ClsFormatoUnico() = New WSEDIV2ControlEJB.ClsFormatoUnico() {}

                Dim FormatoUnicoPersonalArchivoOrigen As WSEDIV2ControlEJB.ClsFormatoUnicoPersonalArchivo() = New WSEDIV2ControlEJB.ClsFormatoUnicoPersonalArchivo() {}
                Dim FormatoUnicoVehiculoArchivoOrigen As WSEDIV2ControlEJB.ClsFormatoUnicoVehiculoArchivo() = New WSEDIV2ControlEJB.ClsFormatoUnicoVehiculoArchivo() {}

                Dim ArchivosOrigen As WSEDIV2ControlEJB.ClsArchivos() = New WSEDIV2ControlEJB.ClsArchivos() {}

                Dim PersonalDestino As clFormatoUnicoPersonal() = New clFormatoUnicoPersonal() {}
                Dim VehiculosDestino As clFormatoUnicoVehiculo() = New clFormatoUnicoVehiculo() {}
                Dim FormatoUnicoDestino As clFormatoUnico() = New clFormatoUnico() {}
                Dim FormatoUnicoPersonalArchivoDestino As clFormatoUnicoPersonalArchivo() = New clFormatoUnicoPersonalArchivo() {}
                Dim FormatoUnicoVehiculoArchivoDestino As clFormatoUnicoVehiculoArchivo() = New clFormatoUnicoVehiculoArchivo() {}
                Dim ArchivosDestino As clDocumentoAnexo() = New clDocumentoAnexo() {}

                ' The result is created first, because the personnel and vehicle loops read its
                ' Nid for NidPadre.
                objEdiDocumento = New clFormatoUnico

                ' Each scalar goes through validaNulosDeClase. Source names in camelCase map onto
                ' PascalCase members, which late binding would match regardless of case.
                objEdiDocumento.CantidadEntregada = mdlGenerales.validaNulosDeClase(pEdiDocumento.CantidadEntregada)
                objEdiDocumento.EmpresaProveedora = mdlGenerales.validaNulosDeClase(pEdiDocumento.empresaProveedora)
                objEdiDocumento.entregaCredencial = mdlGenerales.validaNulosDeClase(pEdiDocumento.entregaCredencial)
                objEdiDocumento.FechaActualizacion = mdlGenerales.validaNulosDeClase(pEdiDocumento.fechaActualizacion)
                objEdiDocumento.FechaEntrega = mdlGenerales.validaNulosDeClase(pEdiDocumento.fechaEntrega)
                objEdiDocumento.FechaFinVigencia = mdlGenerales.validaNulosDeClase(pEdiDocumento.fechaFinVigencia)
                objEdiDocumento.FechaInicioVigencia = mdlGenerales.validaNulosDeClase(pEdiDocumento.fechaInicioVigencia)
                objEdiDocumento.IDCredencialAcuseRecibo = mdlGenerales.validaNulosDeClase(pEdiDocumento.idcredencialAcuseRecibo)
                objEdiDocumento.MotivoActividad = mdlGenerales.validaNulosDeClase(pEdiDocumento.motivoActividad)
                objEdiDocumento.Nid = mdlGenerales.validaNulosDeClase(pEdiDocumento.nid)
                objEdiDocumento.NidAreaTrabajo = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidareaTrabajo)
                objEdiDocumento.NidDocumento = mdlGenerales.validaNulosDeClase(pEdiDocumento.niddocumento)
                objEdiDocumento.NidEmpresa = mdlGenerales.validaNulosDeClase(pEdiDocumento.nidempresa)
                objEdiDocumento.NombreAreaTrabajo = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombreAreaTrabajo)
                objEdiDocumento.NombreAreaEspecifica = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombreAreaEspecifica)
                objEdiDocumento.NombreAcuseRecibo = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombreAcuseRecibo)
                objEdiDocumento.NombreResponsable = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombreResponsable)
                objEdiDocumento.NombreTipoEmpresaAcceso = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombreTipoEmpresaAcceso)
                objEdiDocumento.NombreTipoTramite = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombreTipoTramite)
                objEdiDocumento.NombreTipoSolicitudAcceso = mdlGenerales.validaNulosDeClase(pEdiDocumento.nombreTipoSolicitudAcceso)
                objEdiDocumento.Observaciones = mdlGenerales.validaNulosDeClase(pEdiDocumento.observaciones)
                objEdiDocumento.Patente = mdlGenerales.validaNulosDeClase(pEdiDocumento.patente)
                objEdiDocumento.RazonSocialSolicitante = mdlGenerales.validaNulosDeClase(pEdiDocumento.razonSocialSolicitante)
                objEdiDocumento.RepresentanteLegal = mdlGenerales.validaNulosDeClase(pEdiDocumento.representanteLegal)
                objEdiDocumento.TipoEmpresaAcceso = mdlGenerales.validaNulosDeClase(pEdiDocumento.tipoEmpresaAcceso)
                objEdiDocumento.TipoTramite = mdlGenerales.validaNulosDeClase(pEdiDocumento.tipoTramite)
                objEdiDocumento.TipoSolicitudAcceso = mdlGenerales.validaNulosDeClase(pEdiDocumento.tipoSolicitudAcceso)
                ' Both modification flags are set to "N" on every conversion.
                objEdiDocumento.ModificoPersonal = "N"
                objEdiDocumento.ModificoVehiculos = "N"

                ' Only personal and vehicles are cleared here. archivos is not, so with no source
                ' attachments the result's archivos keeps the value a new clFormatoUnico starts
                ' with.
                objEdiDocumento.personal = Nothing
                objEdiDocumento.vehiculos = Nothing

                If pEdiDocumento.personal IsNot Nothing Then
                    PersonalCount = pEdiDocumento.personal.Length
                    If PersonalCount > 0 Then
                        PersonalOrigen = pEdiDocumento.personal
                        ' Sized to the count, so every person slot is filled.
                        PersonalDestino = New clFormatoUnicoPersonal(PersonalCount - 1) {}
                        ' Each person is rebuilt with identity fields (names, curp, rfc, nss,
                        ' credencial), access type codes with their display names, and a nested
                        ' file list.
                        For x = 0 To PersonalCount - 1
                            PersonalDestino(x) = New clFormatoUnicoPersonal()
                            PersonalDestino(x).ApellidoMat = PersonalOrigen(x).apellidomat
                            PersonalDestino(x).ApellidoPat = PersonalOrigen(x).apellidopat
                            PersonalDestino(x).Credencial = PersonalOrigen(x).credencial
                            PersonalDestino(x).Curp = PersonalOrigen(x).curp
                            PersonalDestino(x).FechaNacimiento = PersonalOrigen(x).fechaNacimiento
                            PersonalDestino(x).Folio = PersonalOrigen(x).folio
                            PersonalDestino(x).Nid = PersonalOrigen(x).nid
                            ' NidPadre is read from the result's Nid, which has already passed
                            ' through validaNulosDeClase.
                            PersonalDestino(x).NidPadre = objEdiDocumento.Nid
                            PersonalDestino(x).Nombre = PersonalOrigen(x).nombre
                            PersonalDestino(x).NombreTipoAcceso = PersonalOrigen(x).nombreTipoAcceso
                            PersonalDestino(x).NombreTipoPersonal = PersonalOrigen(x).nombreTipoPersonal
                            PersonalDestino(x).Nss = PersonalOrigen(x).nss
                            PersonalDestino(x).Rfc = PersonalOrigen(x).rfc
                            PersonalDestino(x).TipoAcceso = PersonalOrigen(x).tipoAcceso
                            PersonalDestino(x).TipoPersonal = PersonalOrigen(x).tipoPersonal
                            ' The file array is reset for each person. A person without files then
                            ' gets Nothing instead of the array built for the previous person.
                            FormatoUnicoPersonalArchivoDestino = Nothing
                            If PersonalOrigen(x).archivos IsNot Nothing Then 'cuantos archivos tiene el huésped
                                ArchivoPerCount = PersonalOrigen(x).archivos.Length

                                If ArchivoPerCount > 0 Then
                                    FormatoUnicoPersonalArchivoOrigen = PersonalOrigen(x).archivos
                                    ' Sized to the count, so every file slot of each person is
                                    ' filled.
                                    FormatoUnicoPersonalArchivoDestino = New clFormatoUnicoPersonalArchivo(ArchivoPerCount - 1) {}
                                    For y = 0 To ArchivoPerCount - 1
                                        FormatoUnicoPersonalArchivoDestino(y) = New clFormatoUnicoPersonalArchivo()
                                        FormatoUnicoPersonalArchivoDestino(y).Nid = FormatoUnicoPersonalArchivoOrigen(y).nid
                                        ' Each personal file is linked twice. NidFormatoUnico
                                        ' takes the raw source nid of the whole form without
                                        ' validaNulosDeClase, and NidPadre takes the source nid of
                                        ' the person who owns the file.
                                        FormatoUnicoPersonalArchivoDestino(y).NidFormatoUnico = pEdiDocumento.nid
                                        FormatoUnicoPersonalArchivoDestino(y).NidPadre = PersonalOrigen(x).nid
                                        FormatoUnicoPersonalArchivoDestino(y).Nombre = FormatoUnicoPersonalArchivoOrigen(y).nombre
                                        FormatoUnicoPersonalArchivoDestino(y).TipoArchivo = FormatoUnicoPersonalArchivoOrigen(y).tipoArchivo
                                        FormatoUnicoPersonalArchivoDestino(y).Archivo = FormatoUnicoPersonalArchivoOrigen(y).archivo
                                    Next
                                End If
                            End If
                            ' The person's Archivos is Nothing when the person has no files, or an
                            ' array sized to their file count.
                            PersonalDestino(x).Archivos = FormatoUnicoPersonalArchivoDestino
                        Next
                        objEdiDocumento.personal = PersonalDestino
                    End If
                End If

                If pEdiDocumento.vehiculos IsNot Nothing Then
                    VehiculoCount = pEdiDocumento.vehiculos.Length
                    If VehiculoCount > 0 Then
                        VehiculosOrigen = pEdiDocumento.vehiculos
                        ' Sized to the count, so every vehicle slot is filled.
                        VehiculosDestino = New clFormatoUnicoVehiculo(VehiculoCount - 1) {}
                        ' Vehicles carry both codes and display names for make and model, together
                        ' with plate, policy with its validity date, vin and a nested file list.
                        For x = 0 To VehiculoCount - 1
                            VehiculosDestino(x) = New clFormatoUnicoVehiculo()
                            VehiculosDestino(x).Color = VehiculosOrigen(x).color
                            VehiculosDestino(x).FechaVigenciaPoliza = VehiculosOrigen(x).fechaVigenciaPoliza
                            VehiculosDestino(x).Folio = VehiculosOrigen(x).folio
                            VehiculosDestino(x).NombreMarca = VehiculosOrigen(x).nombreMarca
                            VehiculosDestino(x).NombreModelo = VehiculosOrigen(x).nombreModelo
                            VehiculosDestino(x).Nid = VehiculosOrigen(x).nid
                            VehiculosDestino(x).NidModelo = VehiculosOrigen(x).nidmodelo
                            VehiculosDestino(x).NidMarca = VehiculosOrigen(x).nidmarca
                            VehiculosDestino(x).NidPadre = objEdiDocumento.Nid
                            VehiculosDestino(x).Observaciones = VehiculosOrigen(x).observaciones
                            VehiculosDestino(x).Placa = VehiculosOrigen(x).placa
                            VehiculosDestino(x).Poliza = VehiculosOrigen(x).poliza
                            VehiculosDestino(x).Vin = VehiculosOrigen(x).vin
                            ' The file array is reset for each vehicle for the same reason as for
                            ' personnel.
                            FormatoUnicoVehiculoArchivoDestino = Nothing
                            If VehiculosOrigen(x).archivos IsNot Nothing Then 'cuantos archivos tiene el vehiculo
                                ' The personnel file counter is reused for vehicle files. It is
                                ' reassigned before each use, so no value carries over between
                                ' people and vehicles.
                                ArchivoPerCount = VehiculosOrigen(x).archivos.Length

                                If ArchivoPerCount > 0 Then
                                    FormatoUnicoVehiculoArchivoOrigen = VehiculosOrigen(x).archivos
                                    ' Sized to the count, so every file slot of each vehicle is
                                    ' filled.
                                    FormatoUnicoVehiculoArchivoDestino = New clFormatoUnicoVehiculoArchivo(ArchivoPerCount - 1) {}
                                    For y = 0 To ArchivoPerCount - 1
                                        FormatoUnicoVehiculoArchivoDestino(y) = New clFormatoUnicoVehiculoArchivo()
                                        FormatoUnicoVehiculoArchivoDestino(y).Nid = FormatoUnicoVehiculoArchivoOrigen(y).nid
                                        FormatoUnicoVehiculoArchivoDestino(y).NidFormatoUnico = pEdiDocumento.nid
                                        ' Vehicle files link to the whole form through the raw
                                        ' source nid, and to their vehicle through the vehicle's
                                        ' source nid.
                                        FormatoUnicoVehiculoArchivoDestino(y).NidPadre = VehiculosOrigen(x).nid
                                        FormatoUnicoVehiculoArchivoDestino(y).Nombre = FormatoUnicoVehiculoArchivoOrigen(y).nombre
                                        FormatoUnicoVehiculoArchivoDestino(y).TipoArchivo = FormatoUnicoVehiculoArchivoOrigen(y).tipoArchivo
                                        FormatoUnicoVehiculoArchivoDestino(y).Archivo = FormatoUnicoVehiculoArchivoOrigen(y).archivo
                                    Next
                                End If
                            End If
                            VehiculosDestino(x).Archivos = FormatoUnicoVehiculoArchivoDestino
                        Next
                        objEdiDocumento.vehiculos = VehiculosDestino
                    End If
                End If

                ' Archivos and archivos name the same source member, because late binding ignores
                ' case.
                If pEdiDocumento.Archivos IsNot Nothing Then
                    ArchivoCount = pEdiDocumento.archivos.Length
                    If ArchivoCount > 0 Then
                        ArchivosOrigen = pEdiDocumento.Archivos
                        ' Sized to the count, so every attachment slot is filled.
                        ArchivosDestino = New clDocumentoAnexo(ArchivoCount - 1) {}
                        For x = 0 To ArchivoCount - 1
                            ' These attachments carry no nidtipodearchivo. Kind 3, by contrast,
                            ' defaults it to "1".
                            ArchivosDestino(x) = New clDocumentoAnexo()
                            ArchivosDestino(x).nidarchivo = ArchivosOrigen(x).nid
                            ArchivosDestino(x).nombrearchivo = ArchivosOrigen(x).nombre
                            ArchivosDestino(x).descripcion = ArchivosOrigen(x).descripcion
                            ArchivosDestino(x).constanciaexpediente = ArchivosOrigen(x).constanciaexpediente
                            ArchivosDestino(x).longitud = ArchivosOrigen(x).longitud
                            ArchivosDestino(x).niddocumento = ArchivosOrigen(x).niddocumento
                            ArchivosDestino(x).prealta = ArchivosOrigen(x).prealta
                            ArchivosDestino(x).transporte = ArchivosOrigen(x).transporte
                            ArchivosDestino(x).archivo = ArchivosOrigen(x).archivo
                        Next
                        objEdiDocumento.archivos = ArchivosDestino
                    End If
                End If

                ' FirmaElectronica is written only when signatures are present. Unlike kinds 3 and
                ' 4, this branch does not clear it beforehand, so without signatures it keeps the
                ' value a new clFormatoUnico starts with.
                If pEdiDocumentoDeFirmas IsNot Nothing Then 'hay firmas de entrega
                    If pEdiDocumentoDeFirmas.RelacionFirmaExpediente IsNot Nothing Then
                        objEdiDocumento.FirmaElectronica = ""
                        ' One line is built per record, in the same format as kinds 3 and 4. For
                        ' example, the second record without nid shows 2 after "Expediente  : ".
                        For i = 0 To pEdiDocumentoDeFirmas.RelacionFirmaExpediente.Length - 1
                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + ("Empresa: " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nombre_empresa & " Responsable: " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nombre_usuario)
                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + " Expediente  : "
                            If pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nid IsNot Nothing Then
                                objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).nid.ToString
                            Else 'en el caso de que sea una firma de recepcion
                                objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + (i + 1).ToString
                            End If

                            objEdiDocumento.FirmaElectronica = objEdiDocumento.FirmaElectronica + (" Sello Digital : " & pEdiDocumentoDeFirmas.RelacionFirmaExpediente(i).hash() & vbNewLine)
                        Next
                    End If
                End If

        End Select


        ' For kinds 7, 9, 11 to 18 this is the caller's own service object. For other listed kinds
        ' it is a newly built local object. For unlisted kinds it is the bare Object created at
        ' the start.
        Return objEdiDocumento
    End Function

#End Region

End Class
