' Converts a document held as a loosely typed object into the matching target object, picking the
' target type from the numeric kind stored in tipodocumento. Every read from pObject and every
' write to newObject is late-bound, so the member names used here must exist on the runtime
' objects or the call fails when it runs. Scalar fields are copied one by one, mostly as text.
' Child lists are rebuilt element by element into fresh arrays of the target element types. Kinds
' 7 and 9, and 11 to 18, hand back pObject itself, and any kind with no branch gets back a bare
' Object.
Partial Public Class clDocumento

#Region "Conversión de Objetos a EDI_DOCUMENTO"

    ''' <summary>
    ''' Returns the converted document, and the caller must cast the result to the type it expects.
    ''' The branch is chosen only by tipodocumento, and pObject is never type-checked, so the caller
    ''' must pass an object whose members match that kind. For example, with tipodocumento = 3 the
    ''' code reads members such as bandera, eslora and maniobristas, so a Modified Programming
    ''' object passed with kind 3 fails on the first member it lacks. Conversion happens in one
    ''' pass: scalars first, then each child list.
    ''' </summary>
    Private Function conversionObjetoAEdiDocumento(ByVal pObject As Object) As Object

        ' Starts as a plain Object so the function still returns an instance when tipodocumento
        ' matches no branch; for example, kind 6 or 20 skips every If and this bare object is
        ' returned.
        Dim newObject As New Object
        Dim i As Integer
        Dim j As Integer

        ' i holds the upper bound of whichever list is being copied and j the loop index; both are
        ' reused by every list in every branch, and Nothing assigned to an Integer is 0.
        i = Nothing
        j = Nothing

        '/Selección del tipo de documento.

        If tipodocumento = 5 Then

            'Modificado Programacion.
            newObject = New WSEDIV2Control.ModProgramacion

            ' The target array is a new typed array filled below, while the Aux array receives the
            ' source list so its elements can be read with their own member names.
            Dim arrModProgramacionOperaciones As WSEDIV2Control.ModProgramacion_operaciones() = Nothing
            Dim arrModProgramacionOperacionesAux As clModProgramacionOperacion() = Nothing

            ' Each scalar is copied as its ToString text, so every one of these members must be
            ' set on pObject: a Nothing value would make the late-bound ToString call fail before
            ' the rest is copied.
            newObject.calado = pObject.calado.ToString
            newObject.comentarios = pObject.comentarios.ToString
            newObject.fechaeta = pObject.fechaeta.ToString
            newObject.fechaetf = pObject.fechaetf.ToString
            newObject.nid = pObject.nid.ToString
            newObject.niddocumento = pObject.niddocumento.ToString
            ' Source and target names differ here: nidpilotos feeds nidemppilotos and
            ' nidremolcador feeds nidempremolcador, so renaming either side means updating this
            ' mapping.
            newObject.nidemppilotos = pObject.nidpilotos.ToString
            newObject.nidempremolcador = pObject.nidremolcador.ToString
            newObject.nidmuelle = pObject.nidmuelle.ToString
            newObject.nidviaje = pObject.nidviaje.ToString
            newObject.tipo_operacion = pObject.tipo_operacion.ToString
            newObject.nidbuque = pObject.nidbuque.ToString
            newObject.buque = pObject.buque.ToString
            newObject.muelle = pObject.muelle.ToString
            newObject.pilotos = pObject.pilotos.ToString
            newObject.remolcador = pObject.remolcador.ToString

            '/Se agregan las operaciones al arreglo de retorno.
            arrModProgramacionOperaciones = Nothing

            ' When operaciones is Nothing or empty, newObject.operaciones is never assigned and
            ' keeps whatever default the new ModProgramacion gives it.
            If pObject.operaciones IsNot Nothing Then

                If pObject.operaciones.length > 0 Then

                    ' This late-bound assignment converts the runtime array to
                    ' clModProgramacionOperacion(), and it throws if the array holds another
                    ' element type.
                    arrModProgramacionOperacionesAux = pObject.operaciones
                    ' Upper bound rather than count: three operations give i = 2, and ReDim (2)
                    ' then makes slots 0, 1 and 2, so the loop below fills every slot exactly
                    ' once.
                    i = pObject.operaciones.length - 1

                    '/Redimensionando el arreglo de retorno.
                    ReDim arrModProgramacionOperaciones(i)

                    For j = 0 To i

                        ' Each slot gets its own new instance, and only the three fields below are
                        ' carried over. Source elements are read without a Nothing check, so every
                        ' entry in operaciones must be present.
                        arrModProgramacionOperaciones(j) = New WSEDIV2Control.ModProgramacion_operaciones
                        arrModProgramacionOperaciones(j).nidmodprogramacion = arrModProgramacionOperacionesAux(j).nidmodprogramacion
                        arrModProgramacionOperaciones(j).nidbuqueoperacion = arrModProgramacionOperacionesAux(j).nidbuqueoperacion
                        arrModProgramacionOperaciones(j).nombre_operacion = arrModProgramacionOperacionesAux(j).nombre_operacion

                    Next j

                    ' The whole array is attached only after the loop has filled it, so the target
                    ' never sees a half-built list.
                    newObject.operaciones = arrModProgramacionOperaciones

                End If
            End If

        ElseIf tipodocumento = 3 Then

            '/Aviso de Arribo.
            newObject = New WSEDIV2ControlEJB.ClsAvisoArribo

            ' Case 3 keeps a pair of arrays per child list: the Aux or source-typed array reads
            ' pObject's list, and the other is the new target array that is attached to newObject.
            Dim arrAvisoArriboOperaciones As WSEDIV2ControlEJB.ClsAvisoArriboOperacion() = Nothing
            Dim arrAvisoArriboOperacionesAux As clAvisoArriboOperacion() = Nothing

            Dim arrAvisoArriboManiobristasAux As clAvisoArriboManiobrista() = Nothing

            Dim arrAvisoArriboManiobristasRetorno As WSEDIV2ControlEJB.ClsAvisoArriboManiobrista() = Nothing

            Dim arrAvisoArriboNavieras As WSEDIV2ControlEJB.ClsAvisoArriboNaviera() = Nothing
            Dim arrAvisoArriboNavierasAux As clAvisoArriboNaviera() = Nothing

            Dim arrAvisoArriboArchivosRetorno As WSEDIV2ControlEJB.ClsArchivos() = Nothing

            Dim arrDocumentoAnexos As clDocumentoAnexo() = Nothing

            ' Unlike nid, nidbuque and nidviaje below, these fields are copied unconditionally, so
            ' each must be non-Nothing on pObject for its ToString call to succeed.
            newObject.bandera = pObject.bandera.ToString
            newObject.calado = pObject.calado.ToString
            newObject.cargaxdia = pObject.cargaxdia.ToString
            newObject.descargaxdia = pObject.descargaxdia.ToString
            newObject.desccargaexpo = pObject.desccargaexpo.ToString
            newObject.desccargaimpo = pObject.desccargaimpo.ToString
            newObject.eslora = pObject.eslora.ToString
            newObject.facturar = pObject.facturar.ToString
            newObject.fechaeta = pObject.fechaeta.ToString
            newObject.fechaetf = pObject.fechaetf.ToString
            newObject.letrallamada = pObject.letrallamada.ToString
            newObject.manga = pObject.manga.ToString

            ' nid is copied only when it is not empty. The late-bound comparison treats Nothing as
            ' an empty string, so a Nothing nid is skipped rather than failing, and the target's
            ' nid keeps its default.
            If pObject.nid <> "" Then
                newObject.nid = pObject.nid.ToString
            End If
            If pObject.nidbuque <> "" Then
                newObject.nidbuque = pObject.nidbuque.ToString
            End If
            newObject.nidcargaexpo = pObject.nidcargaexpo.ToString
            newObject.nidcargaimpo = pObject.nidcargaimpo.ToString
            newObject.niddocumento = pObject.niddocumento.ToString
            ' Source names with underscores map to target names without them, for example
            ' nidpais_destino to nidpaisdestino and nombre_buque to nombrebuque.
            newObject.nidpaisdestino = pObject.nidpais_destino.ToString
            newObject.nidpaisorigen = pObject.nidpais_origen.ToString
            newObject.nidpuertodestino = pObject.nidpuerto_destino.ToString
            newObject.nidpuertoorigen = pObject.nidpuerto_origen.ToString
            newObject.nombrebuque = pObject.nombre_buque.ToString
            newObject.noexistebuque = pObject.noexistebuque.ToString
            newObject.tonelajeimpo = pObject.tonelaje_impo.ToString
            newObject.tonelajeexpo = pObject.tonelaje_expo.ToString
            newObject.trb = pObject.trb.ToString
            newObject.trn = pObject.trn.ToString
            If pObject.nidviaje <> "" Then
                newObject.nidviaje = pObject.nidviaje.ToString
            End If
            newObject.MMSI = pObject.mmsi.ToString
            newObject.observaciones = pObject.observaciones.ToString
            newObject.motivocancelacion = pObject.motivocancelacion.ToString
            newObject.nidempPilotos = pObject.nidempPilotos.ToString
            newObject.nidempRemolcador = pObject.nidempRemolcador.ToString

            ' The cabent and cabsal groups each carry their own id, cargo, description and
            ' tonnage, mirroring the impo and expo fields above; each is copied as text without an
            ' emptiness check.
            newObject.nidcargacabent = pObject.nidcargacabent.ToString
            newObject.cargacabent = pObject.cargacabent.ToString
            newObject.desccargacabent = pObject.desccargacabent.ToString
            newObject.tonelajeCabent = pObject.tonelajeCabent.ToString
            newObject.descargaxdiacabent = pObject.descargaxdiacabent.ToString
            newObject.nidcargacabsal = pObject.nidcargacabsal.ToString
            newObject.cargacabsal = pObject.cargacabsal.ToString
            newObject.desccargacabsal = pObject.desccargacabsal.ToString
            newObject.tonelajeCabsal = pObject.tonelajeCabsal.ToString
            newObject.cargaxdiacabsal = pObject.cargaxdiacabsal.ToString


            'movimientos modificados
            newObject.Modifico_Archivos = pObject.Modifico_Archivos.ToString
            ' The Modifico flags are sent as text alongside the lists, so whatever value pObject
            ' holds travels as its ToString form, for example a Boolean True becomes "True".
            newObject.Modifico_Maniobristas = pObject.Modifico_Maniobristas.ToString
            newObject.Modifico_Navieras = pObject.Modifico_Navieras.ToString
            newObject.Modifico_Operaciones = pObject.Modifico_Operaciones.ToString

            'Controles para Cancelacion de Aviso de Arribo
            newObject.SeApruebaCancelacion = pObject.SeApruebaCancelacion
            ' This member, like SeApruebaCancelacion just above, is assigned without ToString, so
            ' its value passes through with its own type and a Nothing value is allowed here.
            newObject.MotivoNocancelacion = pObject.MotivoNocancelacion

            '/Limpiamos las listas que contendrán a los arreglos.
            arrAvisoArriboOperaciones = Nothing
            ' Clearing the four target arrays makes each start as Nothing before its own If block,
            ' so a list that is absent on pObject leaves its local array unused.
            arrAvisoArriboManiobristasRetorno = Nothing
            arrAvisoArriboNavieras = Nothing
            arrAvisoArriboArchivosRetorno = Nothing


            ' AndAlso stops before reading length when maniobristas is Nothing; with plain And the
            ' length call would run on Nothing and fail.
            If pObject.maniobristas IsNot Nothing AndAlso pObject.maniobristas.length > 0 Then

                arrAvisoArriboManiobristasAux = pObject.maniobristas

                i = pObject.maniobristas.length - 1

                '/Redimensionando el arreglo.
                ReDim arrAvisoArriboManiobristasRetorno(i)

                For j = 0 To i

                    arrAvisoArriboManiobristasRetorno(j) = New WSEDIV2ControlEJB.ClsAvisoArriboManiobrista
                    ' The parent nid is stamped into every child so each row points back to its
                    ' notice. It is re-tested for each element, and an empty parent nid leaves
                    ' nidavisoarribo at its default on every child.
                    If pObject.nid <> "" Then
                        arrAvisoArriboManiobristasRetorno(j).nidavisoarribo = pObject.nid.ToString
                    End If
                    ' nombre_maniobrista on the source becomes nombremaniobrista on the target;
                    ' nidempresa keeps its name and is copied without conversion.
                    arrAvisoArriboManiobristasRetorno(j).nidempresa = arrAvisoArriboManiobristasAux(j).nidempresa
                    arrAvisoArriboManiobristasRetorno(j).nombremaniobrista = arrAvisoArriboManiobristasAux(j).nombre_maniobrista

                Next

                ' Attached under AvisoArriboManiobristas; late-bound member lookup ignores case,
                ' so the mixed casing of these property names does not matter at run time.
                newObject.AvisoArriboManiobristas = arrAvisoArriboManiobristasRetorno

            End If

            ' Same pattern as maniobristas: rebuild only when the list exists and has at least one
            ' element, otherwise the target property is left unassigned.
            If pObject.navieras IsNot Nothing AndAlso pObject.navieras.length > 0 Then

                arrAvisoArriboNavierasAux = pObject.navieras

                i = pObject.navieras.length - 1

                '/Redimensionando el arreglo.
                ReDim arrAvisoArriboNavieras(i)

                For j = 0 To i

                    arrAvisoArriboNavieras(j) = New WSEDIV2ControlEJB.ClsAvisoArriboNaviera
                    If pObject.nid <> "" Then
                        arrAvisoArriboNavieras(j).nidavisoarribo = pObject.nid.ToString
                    End If
                    arrAvisoArriboNavieras(j).nidempresa = arrAvisoArriboNavierasAux(j).nidempresa
                    ' nombre_naviera maps to nombrenaviera, and nidempresa is copied as is.
                    arrAvisoArriboNavieras(j).nombrenaviera = arrAvisoArriboNavierasAux(j).nombre_naviera

                Next

                newObject.AvisoArribonavieras = arrAvisoArriboNavieras

            End If


            ' Operations follow the same steps as the two lists above, with the parent nid stamped
            ' into nidavisoarribo on each entry.
            If pObject.operaciones IsNot Nothing AndAlso pObject.operaciones.length > 0 Then


                arrAvisoArriboOperacionesAux = pObject.operaciones

                i = pObject.operaciones.length - 1

                ReDim arrAvisoArriboOperaciones(i)

                For j = 0 To i
                    arrAvisoArriboOperaciones(j) = New WSEDIV2ControlEJB.ClsAvisoArriboOperacion
                    If pObject.nid <> "" Then
                        arrAvisoArriboOperaciones(j).nidavisoarribo = pObject.nid.ToString
                    End If
                    ' nidbuqueoperacion keeps its name, while nombre_operacion becomes
                    ' nombreoperacion on the target.
                    arrAvisoArriboOperaciones(j).nidbuqueoperacion = arrAvisoArriboOperacionesAux(j).nidbuqueoperacion
                    arrAvisoArriboOperaciones(j).nombreoperacion = arrAvisoArriboOperacionesAux(j).nombre_operacion

                Next

                newObject.AvisoArribooperaciones = arrAvisoArriboOperaciones

            End If

            '/Agregando los archivos anexos.
            If pObject.anexos IsNot Nothing Then
                ' Attachments are checked in two steps, first for Nothing and then for length, so
                ' an empty anexos array also leaves AvisoArriboarchivos unassigned.
                If pObject.anexos.length > 0 Then

                    arrDocumentoAnexos = pObject.anexos
                    i = pObject.anexos.length - 1
                    ReDim arrAvisoArriboArchivosRetorno(i)

                    For j = 0 To i

                        arrAvisoArriboArchivosRetorno(j) = New WSEDIV2ControlEJB.ClsArchivos

                        ' An empty nidarchivo leaves nid at the ClsArchivos default instead of
                        ' sending an empty string; every other attachment field below is copied
                        ' regardless of its value.
                        If arrDocumentoAnexos(j).nidarchivo <> "" Then
                            arrAvisoArriboArchivosRetorno(j).nid = arrDocumentoAnexos(j).nidarchivo
                        End If

                        arrAvisoArriboArchivosRetorno(j).nombre = arrDocumentoAnexos(j).nombrearchivo
                        arrAvisoArriboArchivosRetorno(j).descripcion = arrDocumentoAnexos(j).descripcion
                        arrAvisoArriboArchivosRetorno(j).constanciaexpediente = arrDocumentoAnexos(j).constanciaexpediente
                        arrAvisoArriboArchivosRetorno(j).longitud = arrDocumentoAnexos(j).longitud
                        arrAvisoArriboArchivosRetorno(j).niddocumento = arrDocumentoAnexos(j).niddocumento
                        arrAvisoArriboArchivosRetorno(j).nidtipodearchivo = arrDocumentoAnexos(j).nidtipodearchivo
                        arrAvisoArriboArchivosRetorno(j).prealta = arrDocumentoAnexos(j).prealta
                        arrAvisoArriboArchivosRetorno(j).transporte = arrDocumentoAnexos(j).transporte
                        ' archivo is assigned directly, so the target shares whatever object the
                        ' source attachment holds here; it is not converted to text.
                        arrAvisoArriboArchivosRetorno(j).archivo = arrDocumentoAnexos(j).archivo
                    Next

                    ' Attached as AvisoArriboarchivos once all slots are filled, in the same order
                    ' as pObject.anexos.
                    newObject.AvisoArriboarchivos = arrAvisoArriboArchivosRetorno

                End If
            End If

        ElseIf tipodocumento = 4 Then
            '/sam m3.
            newObject = New WSEDIV2Control.SamM3

            ' Kind 4 is a flat copy of ten text fields with no child lists, and each source member
            ' must be non-Nothing for its ToString call.
            newObject.comentario = pObject.comentario.ToString
            newObject.filetype = pObject.filetype.ToString
            newObject.nid = pObject.nid.ToString
            newObject.niddocumento = pObject.niddocumento.ToString
            newObject.nidviaje = pObject.nidviaje.ToString
            newObject.nombrearchivo = pObject.nombrearchivo.ToString
            newObject.buque = pObject.buque.ToString
            newObject.nidbuque = pObject.nidbuque.ToString
            newObject.nidempresadestino = pObject.nidempresadestino.ToString
            newObject.nidarchivo = pObject.nidarchivo.ToString

        ElseIf tipodocumento = 11 _
            Or tipodocumento = 9 _
            Or tipodocumento = 12 _
            Or tipodocumento = 14 _
            Or tipodocumento = 15 _
            Or tipodocumento = 18 _
            Or tipodocumento = 17 _
            Or tipodocumento = 13 _
            Or tipodocumento = 16 Then

            ' The new ClsAduanaMultiple is discarded on the next line, so for these nine kinds the
            ' caller receives pObject itself, unchanged and with whatever runtime type it already
            ' has.
            newObject = New WSEDIV2ControlEJB.ClsAduanaMultiple
            newObject = pObject

            ' Returning here skips the final assignment at the end of the function, but the result
            ' is the same object either way.
            Return newObject

        ElseIf tipodocumento = 8 Then
            ' Kind 8 builds an IncidenciaPago with a list of goods lines and a reduced attachment
            ' list.
            newObject = New WSEDIV2Control.IncidenciaPago

            Dim arrIncidenciaPagoMercancias As WSEDIV2Control.IncidenciaPago_Mercancia() = Nothing
            Dim arrRelacionAnexos As WSEDIV2Control.RelacionAnexos() = Nothing
            Dim arrIncidenciaPagoAnexos As clDocumentoAnexo() = Nothing
            Dim arrIncidenciaPagoMercanciasRet As clIntensionPagoMercancia() = Nothing

            newObject.nid = pObject.nid.ToString
            newObject.niddocumento = pObject.niddocumento.ToString
            newObject.tiposervicio = pObject.tiposervicio.ToString
            newObject.formapago = pObject.formapago.ToString
            newObject.naviera = pObject.naviera.ToString
            newObject.ag_aduanal = pObject.ag_aduanal.ToString
            ' nombre_cliente, cliente and rfc_cliente are assigned without ToString, so a Nothing
            ' value passes through instead of failing; every other scalar here must be set.
            newObject.nombre_cliente = pObject.nombre_cliente
            newObject.cliente = pObject.cliente
            newObject.rfc_cliente = pObject.rfc_cliente
            newObject.recinto = pObject.recinto.ToString
            newObject.estado = pObject.estado.ToString
            newObject.fecha_vigencia = pObject.fecha_vigencia.ToString
            newObject.ref_bancaria = pObject.ref_bancaria.ToString
            newObject.neto = pObject.neto.ToString
            newObject.descuento = pObject.descuento.ToString
            newObject.interes = pObject.interes.ToString
            newObject.subtotal = pObject.subtotal.ToString
            newObject.iva = pObject.iva.ToString
            newObject.total = pObject.total.ToString
            newObject.comentarios = pObject.comentarios.ToString

            ' Both target arrays start as Nothing and are attached only when their source lists
            ' are non-empty.
            arrIncidenciaPagoMercancias = Nothing
            arrRelacionAnexos = Nothing

            '/IncidenciaPago_Mercancia.
            If pObject.IncidenciaPagoMercancias IsNot Nothing Then

                If pObject.IncidenciaPagoMercancias.length > 0 Then

                    ' The late-bound assignment to clIntensionPagoMercancia() requires pObject's
                    ' list to hold that element type, or the conversion throws.
                    arrIncidenciaPagoMercanciasRet = pObject.IncidenciaPagoMercancias
                    i = pObject.IncidenciaPagoMercancias.length - 1
                    ReDim arrIncidenciaPagoMercancias(i)


                    For j = 0 To i
                        ' Each goods line is copied field for field under the same names, with no
                        ' emptiness checks and no Nothing check on the source element, so every
                        ' entry must be present.
                        arrIncidenciaPagoMercancias(j) = New WSEDIV2Control.IncidenciaPago_Mercancia
                        arrIncidenciaPagoMercancias(j).buque = arrIncidenciaPagoMercanciasRet(j).buque
                        arrIncidenciaPagoMercancias(j).desc_buque = arrIncidenciaPagoMercanciasRet(j).desc_buque
                        arrIncidenciaPagoMercancias(j).cantidad = arrIncidenciaPagoMercanciasRet(j).cantidad
                        arrIncidenciaPagoMercancias(j).estado = arrIncidenciaPagoMercanciasRet(j).estado
                        arrIncidenciaPagoMercancias(j).id_mcia = arrIncidenciaPagoMercanciasRet(j).id_mcia
                        arrIncidenciaPagoMercancias(j).nidincidenciapago = arrIncidenciaPagoMercanciasRet(j).nidincidenciapago
                        arrIncidenciaPagoMercancias(j).nidptdamercancia = arrIncidenciaPagoMercanciasRet(j).nidptdamercancia
                        arrIncidenciaPagoMercancias(j).peso = arrIncidenciaPagoMercanciasRet(j).peso
                        arrIncidenciaPagoMercancias(j).ptda_mcia = arrIncidenciaPagoMercanciasRet(j).ptda_mcia
                        arrIncidenciaPagoMercancias(j).puerto = arrIncidenciaPagoMercanciasRet(j).puerto
                        arrIncidenciaPagoMercancias(j).tipo_maniobra = arrIncidenciaPagoMercanciasRet(j).tipo_maniobra
                        arrIncidenciaPagoMercancias(j).vid = arrIncidenciaPagoMercanciasRet(j).vid
                        ' The per-line amounts neto, descuento, interes, subtotal, iva and total
                        ' are copied as they stand; no totals are recomputed here, so the header
                        ' amounts above and these line amounts are sent independently.
                        arrIncidenciaPagoMercancias(j).descuento = arrIncidenciaPagoMercanciasRet(j).descuento
                        arrIncidenciaPagoMercancias(j).interes = arrIncidenciaPagoMercanciasRet(j).interes
                        arrIncidenciaPagoMercancias(j).neto = arrIncidenciaPagoMercanciasRet(j).neto
                        arrIncidenciaPagoMercancias(j).subtotal = arrIncidenciaPagoMercanciasRet(j).subtotal
                        arrIncidenciaPagoMercancias(j).iva = arrIncidenciaPagoMercanciasRet(j).iva
                        arrIncidenciaPagoMercancias(j).total = arrIncidenciaPagoMercanciasRet(j).total
                        arrIncidenciaPagoMercancias(j).factura = arrIncidenciaPagoMercanciasRet(j).factura
                    Next
                    ' Attached under incidenciaPago_mercancias, in the same order as the source
                    ' list.
                    newObject.incidenciaPago_mercancias = arrIncidenciaPagoMercancias

                End If
            End If

            '/Agregando los archivos anexos.
            If pObject.anexos IsNot Nothing Then
                If pObject.anexos.length > 0 Then

                    ' Attachments here use the same clDocumentoAnexo source type as kind 3 but a
                    ' smaller target type.
                    arrIncidenciaPagoAnexos = pObject.anexos
                    i = pObject.anexos.length - 1
                    ReDim arrRelacionAnexos(i)

                    For j = 0 To i
                        ' Only nid, Archivo and Descripcion are carried, and nid is copied even
                        ' when nidarchivo is empty, unlike the kind 3 attachment copy.
                        arrRelacionAnexos(j) = New WSEDIV2Control.RelacionAnexos
                        arrRelacionAnexos(j).nid = arrIncidenciaPagoAnexos(j).nidarchivo
                        arrRelacionAnexos(j).Archivo = arrIncidenciaPagoAnexos(j).nombrearchivo
                        arrRelacionAnexos(j).Descripcion = arrIncidenciaPagoAnexos(j).descripcion
                    Next

                    newObject.anexos = arrRelacionAnexos
                End If
            End If

            'Notas traslado
        ElseIf tipodocumento = 7 Then
            ' The new ClsPlaneacion is discarded, so kind 7 returns pObject unchanged; unlike the
            ' aduana kinds it reaches the final assignment instead of returning early.
            newObject = New WSEDIV2ControlEJB.ClsPlaneacion
            newObject = pObject
            'Multiple.
        ElseIf tipodocumento = 10 Then

            ' Target arrays for the five child lists of kind 10; each is sized from its source
            ' list only when that list has elements.
            Dim vContenedoresAux() As WSEDIV2ControlEJB.ClsSolMultipleContenedores = Nothing
            Dim vVehiculosAux() As WSEDIV2ControlEJB.ClsSolMultipleVehiculos = Nothing
            Dim vCargaAux() As WSEDIV2ControlEJB.ClsSolMultipleCarga = Nothing
            Dim vAlmacenAux() As WSEDIV2ControlEJB.ClsSolMultipleAlmacen = Nothing
            Dim vRectificacionesAux() As WSEDIV2ControlEJB.ClsSolMultipleRectifica = Nothing

            ' Kind 10 treats the literal text "NULL" as the marker for an absent value: each
            ' scalar below is copied only when its text differs from "NULL".
            newObject = New WSEDIV2ControlEJB.ClsSolMultiple

            Dim vCarga() As clSolMultipleCarga = Nothing
            Dim vContenedores() As clSolMultipleContenedor = Nothing
            Dim vVehiculos() As clSolMultipleVehiculo = Nothing
            Dim vAlmacen() As clSolMultipleAlmacen = Nothing
            Dim vRectificacion() As clSolMultipleRectificacion = Nothing

            ' A scalar whose text is "NULL" leaves the target member at its default, but an empty
            ' string is still copied, because only "NULL" is tested.
            If pObject.articulo.ToString <> "NULL" Then
                newObject.articulo = pObject.articulo.ToString
            End If
            If pObject.booking.ToString <> "NULL" Then
                newObject.booking = pObject.booking.ToString
            End If
            If pObject.buque.ToString <> "NULL" Then
                newObject.buque = pObject.buque.ToString
            End If
            If pObject.ciudad.ToString <> "NULL" Then
                newObject.ciudad = pObject.ciudad.ToString
            End If
            If pObject.cliente.ToString <> "NULL" Then
                newObject.cliente = pObject.cliente.ToString
            End If
            If pObject.cp.ToString <> "NULL" Then
                newObject.cp = pObject.cp.ToString
            End If
            If pObject.direccion.ToString <> "NULL" Then
                newObject.direccion = pObject.direccion.ToString
            End If
            If pObject.estado.ToString <> "NULL" Then
                newObject.estado = pObject.estado.ToString
            End If
            If pObject.folio_Entrada.ToString <> "NULL" Then
                ' Prefixing "0" lets an empty value convert to 0: "" becomes "0" and gives 0,
                ' while "125" becomes "0125" and gives 125. Text that is not a plain digit string,
                ' such as "12a", cannot be converted and throws.
                newObject.folio_Entrada = CLng("0" & pObject.folio_Entrada.ToString)
            End If
            If pObject.folio_Programacion.ToString <> "NULL" Then
                newObject.folio_programacion = CLng("0" & pObject.folio_Programacion.ToString)
            End If
            If pObject.FEta.ToString <> "NULL" Then
                newObject.feta = pObject.FEta.ToString
            End If
            If pObject.fecha_solicitud.ToString <> "NULL" Then
                newObject.fecha_solicitud = pObject.fecha_solicitud.ToString
            End If
            If pObject.fecha_rectificacion.ToString <> "NULL" Then
                newObject.fecha_rectificacion = pObject.fecha_rectificacion.ToString
            End If
            If pObject.fecha_programacion.ToString <> "NULL" Then
                newObject.fecha_programacion = pObject.fecha_programacion.ToString
            End If
            If pObject.idrecinto_Desde.ToString <> "NULL" Then
                ' The recinto ids use the same "0" prefix conversion to Long as the two folios
                ' above.
                newObject.idrecinto_Desde = CLng("0" & pObject.idrecinto_Desde.ToString)
            End If
            If pObject.idrecinto_Hasta.ToString <> "NULL" Then
                newObject.idrecinto_Hasta = CLng("0" & pObject.idrecinto_Hasta.ToString)
            End If

            ' nid is tested against the empty string rather than "NULL", so the text "NULL" in nid
            ' is copied as is.
            If pObject.nid.ToString <> "" Then
                newObject.nid = pObject.nid.ToString
            End If
            If pObject.niddocumento.ToString <> "NULL" Then
                newObject.niddocumento = pObject.niddocumento.ToString
            End If
            If pObject.patente.ToString <> "NULL" Then
                newObject.patente = pObject.patente.ToString
            End If
            If pObject.pedimento.ToString <> "NULL" Then
                newObject.pedimento = pObject.pedimento.ToString
            End If
            If pObject.puerto_Descarga.ToString <> "NULL" Then
                newObject.puerto_Descarga = pObject.puerto_Descarga.ToString
            End If
            If pObject.puerto_Destino.ToString <> "NULL" Then
                newObject.puerto_Destino = pObject.puerto_Destino.ToString
            End If
            If pObject.rectificado.ToString <> "NULL" Then
                newObject.rectificado = pObject.rectificado.ToString
            End If
            If pObject.regimen.ToString <> "NULL" Then
                newObject.regimen = pObject.regimen.ToString
            End If
            If pObject.registro.ToString <> "NULL" Then
                newObject.registro = pObject.registro.ToString
            End If
            If pObject.rfc.ToString <> "NULL" Then
                newObject.rfc = pObject.rfc.ToString
            End If
            If pObject.tipo_Maniobra.ToString <> "NULL" Then
                newObject.tipo_Maniobra = pObject.tipo_Maniobra.ToString
            End If
            If pObject.vid.ToString <> "NULL" Then
                newObject.vid = pObject.vid.ToString
            End If
            If pObject.id_mcia.ToString <> "NULL" Then
                newObject.id_mcia = pObject.id_mcia.ToString
            End If

            If pObject.no_licencia.ToString <> "NULL" Then
                newObject.no_licencia = pObject.no_licencia.ToString
            End If
            If pObject.chofer.ToString <> "NULL" Then
                newObject.chofer = pObject.chofer.ToString
            End If
            If pObject.linea_trans.ToString <> "NULL" Then
                newObject.linea_trans = pObject.linea_trans.ToString
            End If
            If pObject.no_economico.ToString <> "NULL" Then
                newObject.no_economico = pObject.no_economico.ToString
            End If
            If pObject.placas.ToString <> "NULL" Then
                newObject.placas = pObject.placas.ToString
            End If
            If pObject.nombre_buque.ToString <> "NULL" Then
                newObject.nombre_buque = pObject.nombre_buque.ToString
            End If
            If pObject.Conso_desconso.ToString <> "NULL" Then
                newObject.Conso_desconso = pObject.Conso_desconso.ToString
            End If
            If pObject.DC_emp_aduanal.ToString <> "NULL" Then
                newObject.DC_emp_aduanal = pObject.DC_emp_aduanal.ToString
            End If
            If pObject.Emp_aduanal.ToString <> "NULL" Then
                newObject.Emp_aduanal = pObject.Emp_aduanal.ToString
            End If
            'CertDestruccion
            If pObject.rfc_responsable.ToString <> "NULL" Then
                newObject.rfc_responsable = pObject.rfc_responsable.ToString
            End If
            If pObject.nombre_responsable.ToString <> "NULL" Then
                newObject.nombre_responsable = pObject.nombre_responsable.ToString
            End If
            If pObject.representante.ToString <> "NULL" Then
                newObject.representante = pObject.representante.ToString
            End If

            ' modifico_carga is assigned without ToString, while the other four flags below are
            ' sent as text.
            newObject.modifico_carga = pObject.modifico_carga
            newObject.modifico_contenedores = pObject.modifico_contenedores.ToString
            newObject.modifico_vehiculos = pObject.modifico_vehiculos.ToString
            newObject.modifico_movimientos = pObject.modifico_movimientos.ToString
            newObject.modifico_rectificaciones = pObject.modifico_rectificaciones.ToString

            ' The five lists are set to Nothing first, so any list that is absent or empty on
            ' pObject is sent as Nothing rather than keeping a default value.
            newObject.carga = Nothing
            newObject.contenedores = Nothing
            newObject.vehiculos = Nothing
            newObject.movAlmacenes = Nothing
            newObject.rectificaciones = Nothing

            'Carga.
            If pObject.Mercancias IsNot Nothing Then

                If pObject.Mercancias.length > 0 Then

                    vCarga = pObject.Mercancias

                    ' length is already an Integer, so CInt does not change the value; for
                    ' example, four goods lines give i = 3.
                    i = CInt(pObject.Mercancias.length - 1)
                    ReDim vCargaAux(i)

                    For j = 0 To i
                        ' A Nothing source entry is skipped but still keeps its slot, so the
                        ' output keeps the input's length and order; for example, [a, Nothing, b]
                        ' becomes [A, Nothing, B].
                        If vCarga(j) IsNot Nothing Then

                            vCargaAux(j) = New WSEDIV2ControlEJB.ClsSolMultipleCarga()

                            ' Each child field is copied only when it is non-empty, so an empty
                            ' string leaves the target member at its default instead of
                            ' overwriting it.
                            If vCarga(j).Cantidad <> "" Then
                                vCargaAux(j).cantidad = vCarga(j).Cantidad
                            End If
                            If vCarga(j).DescMercancia <> "" Then
                                vCargaAux(j).desc_mercancia = vCarga(j).DescMercancia
                            End If
                            If vCarga(j).Embalaje <> "" Then
                                vCargaAux(j).embalaje = vCarga(j).Embalaje
                            End If
                            If vCarga(j).Imo <> "" Then
                                vCargaAux(j).imo = vCarga(j).Imo
                            End If
                            If vCarga(j).Marcas <> "" Then
                                vCargaAux(j).marcas = vCarga(j).Marcas
                            End If
                            If vCarga(j).NidPadre <> "" Then
                                ' NidPadre, the link to the parent request, is stored in
                                ' nidsolmultiple, and the same mapping is used for containers,
                                ' vehicles, warehouse moves and rectifications below.
                                vCargaAux(j).nidsolmultiple = vCarga(j).NidPadre
                            End If
                            If vCarga(j).Peso <> "" Then
                                vCargaAux(j).peso = vCarga(j).Peso
                            End If
                            If vCarga(j).Ptda <> "" Then
                                vCargaAux(j).ptda_mcia = vCarga(j).Ptda
                            End If
                            If vCarga(j).Un <> "" Then
                                vCargaAux(j).un = vCarga(j).Un
                            End If
                            If vCarga(j).Voluminoso <> "" Then
                                vCargaAux(j).voluminoso = vCarga(j).Voluminoso
                            End If
                            If vCarga(j).FolioDeposito <> "" Then
                                vCargaAux(j).folio_deposito = vCarga(j).FolioDeposito
                            End If
                        End If
                    Next
                    ' Assigned as Carga, which late binding resolves to the same member that was
                    ' cleared as carga above.
                    newObject.Carga = vCargaAux
                End If
            End If

            'Contenedores.
            If pObject.Contenedores IsNot Nothing Then

                If pObject.Contenedores.length > 0 Then

                    vContenedores = pObject.Contenedores

                    i = CInt(pObject.Contenedores.length - 1)
                    ReDim vContenedoresAux(i)

                    For j = 0 To i

                        ' Containers follow the carga pattern: Nothing entries keep an empty slot,
                        ' and empty fields are skipped.
                        If vContenedores(j) IsNot Nothing Then
                            vContenedoresAux(j) = New WSEDIV2ControlEJB.ClsSolMultipleContenedores
                            If vContenedores(j).Capacidad <> "" Then
                                vContenedoresAux(j).capacidad = vContenedores(j).Capacidad
                            End If
                            If vContenedores(j).Estado <> "" Then
                                vContenedoresAux(j).estado = vContenedores(j).Estado
                            End If
                            If vContenedores(j).NidPadre <> "" Then
                                vContenedoresAux(j).nidsolmultiple = vContenedores(j).NidPadre
                            End If
                            If vContenedores(j).NumCont <> "" Then
                                vContenedoresAux(j).num_cont = vContenedores(j).NumCont
                            End If
                            If vContenedores(j).Sello <> "" Then
                                vContenedoresAux(j).sello = vContenedores(j).Sello
                            End If
                            ' TipoM3 maps to tipo_contm3 and Ptda to ptda_cont; the other
                            ' container fields keep their names in lower case.
                            If vContenedores(j).TipoM3 <> "" Then
                                vContenedoresAux(j).tipo_contm3 = vContenedores(j).TipoM3
                            End If
                            If vContenedores(j).Peso <> "" Then
                                vContenedoresAux(j).peso = vContenedores(j).Peso
                            End If
                            If vContenedores(j).Ptda <> "" Then
                                vContenedoresAux(j).ptda_cont = vContenedores(j).Ptda
                            End If
                            If vContenedores(j).Tara <> "" Then
                                vContenedoresAux(j).tara = vContenedores(j).Tara
                            End If
                            If vContenedores(j).Trafico <> "" Then
                                vContenedoresAux(j).trafico = vContenedores(j).Trafico
                            End If
                        End If
                    Next

                    ' The finished container array replaces the Nothing set earlier.
                    newObject.Contenedores = vContenedoresAux

                End If
            End If

            'Vehiculos.
            If pObject.Vehiculos IsNot Nothing Then

                If pObject.Vehiculos.length > 0 Then

                    vVehiculos = pObject.Vehiculos

                    i = CInt(pObject.Vehiculos.length - 1)
                    ReDim vVehiculosAux(i)

                    For j = 0 To i

                        ' Vehicles use the same null-slot rule as the lists above.
                        If vVehiculos(j) IsNot Nothing Then

                            vVehiculosAux(j) = New WSEDIV2ControlEJB.ClsSolMultipleVehiculos
                            If vVehiculos(j).Marca <> "" Then
                                vVehiculosAux(j).marca = vVehiculos(j).Marca
                            End If
                            If vVehiculos(j).Modelo <> "" Then
                                vVehiculosAux(j).modelo = vVehiculos(j).Modelo
                            End If
                            If vVehiculos(j).NidPadre <> "" Then
                                vVehiculosAux(j).nidsolmultiple = vVehiculos(j).NidPadre
                            End If
                            If vVehiculos(j).Peso <> "" Then
                                vVehiculosAux(j).peso = vVehiculos(j).Peso
                            End If
                            If vVehiculos(j).Ptda <> "" Then
                                vVehiculosAux(j).ptda_veh = vVehiculos(j).Ptda
                            End If

                            ' vin is the one vehicle field copied without an emptiness check, so
                            ' an empty VIN is sent as an empty string.
                            vVehiculosAux(j).vin = vVehiculos(j).Vin

                        End If

                    Next

                    ' The target receives the vehicle array only after every slot has been
                    ' processed.
                    newObject.Vehiculos = vVehiculosAux

                End If

            End If

            'Almacen.
            If pObject.MovAlmacenes IsNot Nothing Then

                If pObject.MovAlmacenes.length > 0 Then

                    vAlmacen = pObject.MovAlmacenes

                    i = CInt(pObject.MovAlmacenes.length - 1)
                    ReDim vAlmacenAux(i)

                    For j = 0 To i

                        ' Warehouse moves have the most fields of the five lists, and every field
                        ' is guarded by the same non-empty test.
                        If vAlmacen(j) IsNot Nothing Then

                            vAlmacenAux(j) = New WSEDIV2ControlEJB.ClsSolMultipleAlmacen

                            If vAlmacen(j).Almacen <> "" Then
                                vAlmacenAux(j).almacen = vAlmacen(j).Almacen
                            End If
                            If vAlmacen(j).Area <> "" Then
                                vAlmacenAux(j).area = vAlmacen(j).Area
                            End If
                            If vAlmacen(j).Cantidad <> "" Then
                                vAlmacenAux(j).cantidad = vAlmacen(j).Cantidad
                            End If
                            If vAlmacen(j).Cve_Concepto <> "" Then
                                vAlmacenAux(j).cve_concepto = vAlmacen(j).Cve_Concepto
                            End If
                            If vAlmacen(j).Maniobrista <> "" Then
                                vAlmacenAux(j).maniobrista = vAlmacen(j).Maniobrista
                            End If
                            If vAlmacen(j).Muelle <> "" Then
                                vAlmacenAux(j).muelle = vAlmacen(j).Muelle
                            End If
                            If vAlmacen(j).NidPadre <> "" Then
                                vAlmacenAux(j).nidsolmultiple = vAlmacen(j).NidPadre
                            End If
                            If vAlmacen(j).Nombre_Almacen <> "" Then
                                vAlmacenAux(j).nombre_almacen = vAlmacen(j).Nombre_Almacen
                            End If
                            If vAlmacen(j).Nombre_Area <> "" Then
                                vAlmacenAux(j).nombre_area = vAlmacen(j).Nombre_Area
                            End If
                            If vAlmacen(j).Nombre_Maniobrista <> "" Then
                                vAlmacenAux(j).nombre_maniobrista = vAlmacen(j).Nombre_Maniobrista
                            End If
                            If vAlmacen(j).Nombre_Muelle <> "" Then
                                vAlmacenAux(j).nombre_muelle = vAlmacen(j).Nombre_Muelle
                            End If
                            If vAlmacen(j).Numero_Mov <> "" Then
                                ' Numero_Mov is the only field in this list that is converted with
                                ' ToString before assignment.
                                vAlmacenAux(j).numero_mov = vAlmacen(j).Numero_Mov.ToString
                            End If
                            If vAlmacen(j).Tipo_Mov <> "" Then
                                vAlmacenAux(j).tipo_mov = vAlmacen(j).Tipo_Mov
                            End If
                            If vAlmacen(j).Peso <> "" Then
                                vAlmacenAux(j).peso = vAlmacen(j).Peso
                            End If
                            If vAlmacen(j).Ptda <> "" Then
                                vAlmacenAux(j).ptda_alm = vAlmacen(j).Ptda
                            End If
                            If vAlmacen(j).Procesado <> "" Then
                                vAlmacenAux(j).procesado = vAlmacen(j).Procesado
                            End If

                        End If

                    Next

                    ' Assigned under movAlmacenes, matching the member cleared earlier.
                    newObject.movAlmacenes = vAlmacenAux

                End If

            End If

            'Rectificaciones.
            If pObject.rectificaciones IsNot Nothing Then

                If pObject.rectificaciones.length > 0 Then

                    vRectificacion = pObject.rectificaciones

                    i = CInt(pObject.rectificaciones.length - 1)
                    ReDim vRectificacionesAux(i)

                    For j = 0 To i

                        ' Rectifications copy original info, date, parent link, notes and item
                        ' number, each only when non-empty.
                        If vRectificacion(j) IsNot Nothing Then
                            vRectificacionesAux(j) = New WSEDIV2ControlEJB.ClsSolMultipleRectifica
                            If vRectificacion(j).Info_original <> "" Then
                                vRectificacionesAux(j).info_original = vRectificacion(j).Info_original
                            End If
                            If vRectificacion(j).Fecha_rec <> "" Then
                                vRectificacionesAux(j).fecha_rec = vRectificacion(j).Fecha_rec
                            End If
                            If vRectificacion(j).NidPadre <> "" Then
                                vRectificacionesAux(j).nidsolmultiple = vRectificacion(j).NidPadre
                            End If
                            If vRectificacion(j).Observaciones <> "" Then
                                vRectificacionesAux(j).observaciones = vRectificacion(j).Observaciones
                            End If
                            If vRectificacion(j).Ptda <> "" Then
                                vRectificacionesAux(j).ptda_rec = vRectificacion(j).Ptda
                            End If
                        End If

                    Next

                    ' Last of the five lists; after this the kind 10 object is complete and goes
                    ' to the final assignment.
                    newObject.Rectificaciones = vRectificacionesAux

                End If

            End If

            'Formato Unico.
        ElseIf tipodocumento = 19 Then
            ' Kind 19 has two child lists, personal and vehicles, and each entry can carry its own
            ' file list, which is converted in an inner loop.
            Dim vVehiculos() As clFormatoUnicoVehiculo = Nothing
            Dim vPersonal() As clFormatoUnicoPersonal = Nothing
            Dim vFormatoUnico() As clFormatoUnico = Nothing
            Dim VFormatoUnicoPersonalArchivo() As clFormatoUnicoPersonalArchivo = Nothing
            Dim VFormatoUnicoVehiculoArchivo() As clFormatoUnicoVehiculoArchivo = Nothing

            Dim vVehiculosAux() As WSEDIV2ControlEJB.ClsFormatoUnicoVehiculo = Nothing
            Dim vPersonalAux() As WSEDIV2ControlEJB.ClsFormatoUnicoPersonal = Nothing
            Dim vFormatoUnicoAux() As WSEDIV2ControlEJB.ClsFormatoUnico = Nothing
            Dim vFormatoUnicoPersonalArchivoAux() As WSEDIV2ControlEJB.ClsFormatoUnicoPersonalArchivo = Nothing
            Dim vFormatoUnicoVehiculoArchivoAux() As WSEDIV2ControlEJB.ClsFormatoUnicoVehiculoArchivo = Nothing

            newObject = New WSEDIV2ControlEJB.ClsFormatoUnico

            ' TotalArchivos and i2 are the upper bound and index for the inner file loops, and
            ' both are shared by every person and vehicle.
            Dim TotalArchivos As Integer = 0
            Dim i2 As Integer = 0

            ' Like the kind 10 folios, "0" is prefixed so an empty quantity gives 0; CInt limits
            ' the result to the Integer range, so a larger number throws.
            If pObject.CantidadEntregada.ToString <> "NULL" Then
                newObject.CantidadEntregada = CInt("0" & pObject.CantidadEntregada.ToString)
            End If
            If pObject.EntregaCredencial.ToString <> "NULL" Then
                newObject.EntregaCredencial = pObject.EntregaCredencial.ToString
            End If
            If pObject.EntregaCredencial.ToString <> "NULL" Then
                newObject.EntregaCredencial = pObject.EntregaCredencial.ToString
            End If
            ' Nid is skipped only for the text "NULL"; an empty Nid becomes 0 through the "0"
            ' prefix.
            If pObject.Nid.ToString <> "NULL" Then
                newObject.Nid = CInt("0" & pObject.Nid.ToString)
            End If
            If pObject.EmpresaProveedora.ToString <> "NULL" Then
                newObject.empresaProveedora = pObject.EmpresaProveedora.ToString
            End If
            If pObject.FechaActualizacion.ToString <> "NULL" Then
                newObject.fechaActualizacion = pObject.FechaActualizacion.ToString
            End If
            If pObject.FechaEntrega.ToString <> "NULL" Then
                newObject.fechaEntrega = pObject.FechaEntrega.ToString
            End If
            If pObject.FechaInicioVigencia.ToString <> "NULL" Then
                newObject.fechaInicioVigencia = pObject.FechaInicioVigencia.ToString
            End If
            If pObject.FechaFinVigencia.ToString <> "NULL" Then
                newObject.fechaFinVigencia = pObject.FechaFinVigencia.ToString
            End If
            If pObject.IDCredencialAcuseRecibo.ToString <> "NULL" Then
                newObject.idcredencialAcuseRecibo = pObject.IDCredencialAcuseRecibo.ToString
            End If
            If pObject.ModificoPersonal.ToString <> "NULL" Then
                newObject.modificoPersonal = pObject.ModificoPersonal.ToString
            End If
            If pObject.ModificoVehiculos.ToString <> "NULL" Then
                newObject.modificoVehiculos = pObject.ModificoVehiculos.ToString
            End If
            If pObject.MotivoActividad.ToString <> "NULL" Then
                newObject.motivoActividad = pObject.MotivoActividad.ToString
            End If
            If pObject.NidAreaTrabajo.ToString <> "NULL" Then
                newObject.nidareaTrabajo = pObject.NidAreaTrabajo.ToString
            End If
            If pObject.NidDocumento.ToString <> "NULL" Then
                newObject.niddocumento = pObject.NidDocumento.ToString
            End If
            If pObject.NidEmpresa.ToString <> "NULL" Then
                newObject.nidempresa = pObject.NidEmpresa.ToString
            End If
            If pObject.NombreAreaTrabajo.ToString <> "NULL" Then
                newObject.nombreAreaTrabajo = pObject.NombreAreaTrabajo.ToString
            End If
            If pObject.NombreAreaEspecifica.ToString <> "NULL" Then
                newObject.nombreAreaEspecifica = pObject.NombreAreaEspecifica.ToString
            End If

            If pObject.NombreAcuseRecibo.ToString <> "NULL" Then
                newObject.nombreAcuseRecibo = pObject.NombreAcuseRecibo.ToString
            End If

            If pObject.NombreResponsable.ToString <> "NULL" Then
                newObject.nombreResponsable = pObject.NombreResponsable.ToString
            End If

            If pObject.NombreTipoEmpresaAcceso.ToString <> "NULL" Then
                newObject.nombreTipoEmpresaAcceso = pObject.NombreTipoEmpresaAcceso.ToString
            End If

            If pObject.NombreTipoTramite.ToString <> "NULL" Then
                newObject.nombreTipoTramite = pObject.NombreTipoTramite.ToString
            End If

            If pObject.NombreTipoSolicitudAcceso.ToString <> "NULL" Then
                newObject.nombreTipoSolicitudAcceso = pObject.NombreTipoSolicitudAcceso.ToString
            End If

            If pObject.Observaciones.ToString <> "NULL" Then
                newObject.observaciones = pObject.Observaciones.ToString
            End If
            If pObject.Patente.ToString <> "NULL" Then
                newObject.patente = pObject.Patente.ToString
            End If
            If pObject.RazonSocialSolicitante.ToString <> "NULL" Then
                newObject.razonSocialSolicitante = pObject.RazonSocialSolicitante.ToString
            End If
            If pObject.RepresentanteLegal.ToString <> "NULL" Then
                newObject.representanteLegal = pObject.RepresentanteLegal.ToString
            End If
            If pObject.TipoEmpresaAcceso.ToString <> "NULL" Then
                newObject.tipoEmpresaAcceso = pObject.TipoEmpresaAcceso.ToString
            End If
            If pObject.TipoTramite.ToString <> "NULL" Then
                newObject.tipoTramite = pObject.TipoTramite.ToString
            End If
            If pObject.TipoSolicitudAcceso.ToString <> "NULL" Then
                newObject.tipoSolicitudAcceso = pObject.TipoSolicitudAcceso.ToString
            End If

            ' Both lists start as Nothing so an absent list on pObject is sent as Nothing.
            newObject.vehiculos = Nothing
            newObject.personal = Nothing

            'Personal.
            If pObject.personal IsNot Nothing Then

                If pObject.personal.length > 0 Then

                    vPersonal = pObject.personal

                    ' Four people give i = 3 and four slots; the same i and j are later reused for
                    ' vehicles.
                    i = CInt(pObject.personal.length - 1)
                    ReDim vPersonalAux(i)

                    For j = 0 To i

                        ' A Nothing person keeps a Nothing slot, so positions match the source
                        ' list.
                        If vPersonal(j) IsNot Nothing Then

                            vPersonalAux(j) = New WSEDIV2ControlEJB.ClsFormatoUnicoPersonal
                            If vPersonal(j).Nid <> "" Then
                                vPersonalAux(j).nid = vPersonal(j).Nid
                            End If
                            If vPersonal(j).NidPadre <> "" Then
                                vPersonalAux(j).nidFormatoUnico = vPersonal(j).NidPadre
                            End If
                            If vPersonal(j).Nombre <> "" Then
                                vPersonalAux(j).nombre = vPersonal(j).Nombre
                            End If
                            If vPersonal(j).ApellidoMat <> "" Then
                                vPersonalAux(j).apellidomat = vPersonal(j).ApellidoMat
                            End If
                            If vPersonal(j).ApellidoPat <> "" Then
                                vPersonalAux(j).apellidopat = vPersonal(j).ApellidoPat
                            End If
                            If vPersonal(j).Credencial <> "" Then
                                vPersonalAux(j).credencial = vPersonal(j).Credencial
                            End If
                            If vPersonal(j).Curp <> "" Then
                                vPersonalAux(j).curp = vPersonal(j).Curp
                            End If
                            ' Birth date is tested against "NULL" rather than the empty string, so
                            ' an empty date is still copied.
                            If vPersonal(j).FechaNacimiento <> "NULL" Then
                                vPersonalAux(j).fechaNacimiento = vPersonal(j).FechaNacimiento
                            End If
                            If vPersonal(j).Folio <> "" Then
                                vPersonalAux(j).folio = vPersonal(j).Folio
                            End If
                            If vPersonal(j).NombreTipoAcceso <> "" Then
                                vPersonalAux(j).nombreTipoAcceso = vPersonal(j).NombreTipoAcceso
                            End If
                            If vPersonal(j).NombreTipoPersonal <> "" Then
                                vPersonalAux(j).nombreTipoPersonal = vPersonal(j).NombreTipoPersonal
                            End If
                            If vPersonal(j).Rfc <> "" Then
                                vPersonalAux(j).rfc = vPersonal(j).Rfc
                            End If
                            If vPersonal(j).Nss <> "" Then
                                vPersonalAux(j).nss = vPersonal(j).Nss
                            End If
                            If vPersonal(j).TipoAcceso <> "" Then
                                vPersonalAux(j).tipoAcceso = vPersonal(j).TipoAcceso
                            End If
                            If vPersonal(j).TipoPersonal <> "" Then
                                vPersonalAux(j).tipoPersonal = vPersonal(j).TipoPersonal
                            End If

                            'Archivos de personal
                            vFormatoUnicoPersonalArchivoAux = Nothing
                            ' The per-person file array was reset just above, so a person with no
                            ' files gets Nothing instead of the file array built for the previous
                            ' person.
                            If Not vPersonal(j).Archivos Is Nothing AndAlso vPersonal(j).Archivos.Length > 0 Then
                                VFormatoUnicoPersonalArchivo = vPersonal(j).Archivos
                                ' TotalArchivos is the inner upper bound; for example, two files
                                ' give 1, and the loop runs for i2 = 0 and 1.
                                TotalArchivos = vPersonal(j).Archivos.Length - 1
                                ReDim vFormatoUnicoPersonalArchivoAux(TotalArchivos)

                                For i2 = 0 To TotalArchivos

                                    vFormatoUnicoPersonalArchivoAux(i2) = New WSEDIV2ControlEJB.ClsFormatoUnicoPersonalArchivo

                                    ' Archivo is tested with Is Nothing while the text fields are
                                    ' tested against the empty string. File entries themselves are
                                    ' not tested for Nothing, so each one must be present.
                                    If Not VFormatoUnicoPersonalArchivo(i2).Archivo Is Nothing Then
                                        vFormatoUnicoPersonalArchivoAux(i2).archivo = VFormatoUnicoPersonalArchivo(i2).Archivo
                                    End If
                                    If VFormatoUnicoPersonalArchivo(i2).Nid <> "" Then
                                        vFormatoUnicoPersonalArchivoAux(i2).nid = VFormatoUnicoPersonalArchivo(i2).Nid
                                    End If
                                    If VFormatoUnicoPersonalArchivo(i2).Nombre <> "" Then
                                        vFormatoUnicoPersonalArchivoAux(i2).nombre = VFormatoUnicoPersonalArchivo(i2).Nombre
                                    End If
                                    If VFormatoUnicoPersonalArchivo(i2).TipoArchivo <> "" Then
                                        vFormatoUnicoPersonalArchivoAux(i2).tipoArchivo = VFormatoUnicoPersonalArchivo(i2).TipoArchivo
                                    End If

                                Next

                            End If
                            ' Assigned even when there are no files, which attaches the Nothing
                            ' set before the file check.
                            vPersonalAux(j).archivos = vFormatoUnicoPersonalArchivoAux

                        End If

                    Next
                    ' The person array is attached only once every person and their files have
                    ' been converted.
                    newObject.personal = vPersonalAux
                End If
            End If

            'Vehiculos.
            If pObject.vehiculos IsNot Nothing Then

                If pObject.vehiculos.length > 0 Then

                    vVehiculos = pObject.vehiculos

                    i = CInt(pObject.vehiculos.length - 1)
                    ReDim vVehiculosAux(i)

                    For j = 0 To i

                        If vVehiculos(j) IsNot Nothing Then
                            vVehiculosAux(j) = New WSEDIV2ControlEJB.ClsFormatoUnicoVehiculo
                            If vVehiculos(j).Nid <> "" Then
                                vVehiculosAux(j).nid = vVehiculos(j).Nid
                            End If
                            If vVehiculos(j).NidPadre <> "" Then
                                vVehiculosAux(j).nidFormatoUnico = vVehiculos(j).NidPadre
                            End If
                            If vVehiculos(j).Color <> "" Then
                                vVehiculosAux(j).color = vVehiculos(j).Color
                            End If
                            ' As with birth dates, the policy date is skipped only for "NULL", and
                            ' an empty string is copied.
                            If vVehiculos(j).FechaVigenciaPoliza <> "NULL" Then
                                vVehiculosAux(j).fechaVigenciaPoliza = vVehiculos(j).FechaVigenciaPoliza
                            End If
                            If vVehiculos(j).Folio <> "" Then
                                vVehiculosAux(j).folio = vVehiculos(j).Folio
                            End If
                            If vVehiculos(j).NidMarca <> "" Then
                                vVehiculosAux(j).nidmarca = vVehiculos(j).NidMarca
                            End If
                            If vVehiculos(j).NidModelo <> "" Then
                                vVehiculosAux(j).nidmodelo = vVehiculos(j).NidModelo
                            End If
                            If vVehiculos(j).NombreMarca <> "" Then
                                vVehiculosAux(j).nombreMarca = vVehiculos(j).NombreMarca
                            End If
                            If vVehiculos(j).NombreModelo <> "" Then
                                vVehiculosAux(j).nombreModelo = vVehiculos(j).NombreModelo
                            End If
                            If vVehiculos(j).Observaciones <> "" Then
                                vVehiculosAux(j).observaciones = vVehiculos(j).Observaciones
                            End If
                            If vVehiculos(j).Poliza <> "" Then
                                vVehiculosAux(j).poliza = vVehiculos(j).Poliza
                            End If
                            If vVehiculos(j).Vin <> "" Then
                                vVehiculosAux(j).vin = vVehiculos(j).Vin
                            End If
                            If vVehiculos(j).Placa <> "" Then
                                vVehiculosAux(j).placa = vVehiculos(j).Placa
                            End If

                            'Archivos de vehiculo
                            vFormatoUnicoVehiculoArchivoAux = Nothing
                            ' The vehicle file array was reset just above for the same reason as
                            ' the personal files: without the reset, a vehicle with no files would
                            ' carry the previous vehicle's array.
                            If Not vVehiculos(j).Archivos Is Nothing AndAlso vVehiculos(j).Archivos.Length > 0 Then

                                VFormatoUnicoVehiculoArchivo = vVehiculos(j).Archivos
                                TotalArchivos = vVehiculos(j).Archivos.Length - 1
                                ReDim vFormatoUnicoVehiculoArchivoAux(TotalArchivos)

                                For i2 = 0 To TotalArchivos

                                    vFormatoUnicoVehiculoArchivoAux(i2) = New WSEDIV2ControlEJB.ClsFormatoUnicoVehiculoArchivo

                                    If Not VFormatoUnicoVehiculoArchivo(i2).Archivo Is Nothing Then
                                        vFormatoUnicoVehiculoArchivoAux(i2).archivo = VFormatoUnicoVehiculoArchivo(i2).Archivo
                                    End If
                                    If VFormatoUnicoVehiculoArchivo(i2).Nid <> "" Then
                                        vFormatoUnicoVehiculoArchivoAux(i2).nid = VFormatoUnicoVehiculoArchivo(i2).Nid
                                    End If
                                    If VFormatoUnicoVehiculoArchivo(i2).Nombre <> "" Then
                                        vFormatoUnicoVehiculoArchivoAux(i2).nombre = VFormatoUnicoVehiculoArchivo(i2).Nombre
                                    End If
                                    If VFormatoUnicoVehiculoArchivo(i2).TipoArchivo <> "" Then
                                        vFormatoUnicoVehiculoArchivoAux(i2).tipoArchivo = VFormatoUnicoVehiculoArchivo(i2).TipoArchivo
                                    End If

                                Next

                            End If
                            ' Every converted vehicle receives its file array, or Nothing when the
                            ' vehicle has no files.
                            vVehiculosAux(j).archivos = vFormatoUnicoVehiculoArchivoAux

                        End If

                    Next
                    ' Assigned as Vehicles, the same member as vehicles cleared above, since
                    ' late-bound names ignore case.
                    newObject.Vehiculos = vVehiculosAux
                End If
            End If

        End If

        ' Assigning to the function name sets the return value; this line runs for every branch
        ' except the aduana kinds, which returned earlier.
        conversionObjetoAEdiDocumento = newObject

    End Function

#End Region

End Class
