' Copies the arrival-notice form into the shared gobjAvisoDeArribo object, saves it through
' gobjDocumento, and checks the form before saving. validaDatos runs its checks in a fixed chain.
' Each check runs only if the one before it passed, and a failing check marks controls on
' errorProviderAvisoArribo and puts a summary label in the ByRef argument.
' actualizacionDeDocumento builds the header fields and four child arrays from the grids, calls
' actualizarDocumento, and on a numeric reply reloads the saved record into the shared globals.
' The date rule depends on esArriboForzoso reading the operations grid, and the vessel rule
' depends on existeShipparticulars scanning the attachments grid.
Imports System.Runtime.InteropServices

Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports System
Imports System.Security.Cryptography


Imports VALMELIX.clases3
Imports Infragistics.Win.UltraWinToolTip
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid.ExcelExport
Imports Excel = Infragistics.Excel
Imports Infragistics.Win.UltraWinEditors
Imports System.Web

Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when actualizarDocumento answers with a numeric string.
    ''' pstrTipoDeActualizacion defaults to "U" and is passed through unchanged. Any other reply
    ''' sets gEstadoDocumentoActual to ErrorEnDocumento and returns False; the reply text is not
    ''' shown to the user here.
    ''' </summary>
    Private Function actualizacionDeDocumento(Optional ByVal pstrTipoDeActualizacion As String = "U") As Boolean
        actualizacionDeDocumento = False

        Dim i, n As Integer
        Dim mensaje As String = ""
        Dim blnCargaImpo As Boolean
        Dim blnSeEdita As Boolean

        n = 0
        blnSeEdita = False
        blnCargaImpo = False

        With gobjAvisoDeArribo
            ' niddocumento is assigned again after the With block, just before the save call.
            .niddocumento = gobjDocumento.nid


            ''caratula de Aviso de Arribo
            .nidviaje = txtViaje.Text
            .nombre_buque = txtNombre_Buque.Text
            .nidbuque = txtIdBuque.Text

            .bandera = txtBandera.Text

            .trb = txtTrb.Value.ToString
            .letrallamada = txtLetraDeLlamada.Text
            .manga = txtManga.Value.ToString
            .eslora = txtEslora.Value.ToString
            .calado = txtCalado.Value.ToString
            .trn = txtTrn.Value.ToString

            .mmsi = txtMMSI.Text
            ' Both dates are sent as text in this fixed pattern with a 24-hour clock, so a 2:05 PM
            ' value ends in 14:05:00.
            .fechaeta = Format(dtpFechaEstimadaArribo.Value, "yyyy-MM-dd HH:mm:ss")
            .fechaetf = Format(dtpFechaEstimadaPartida.Value, "yyyy-MM-dd HH:mm:ss")

            .nidpais_origen = txtIdPais_Origen.Text
            .nidpais_destino = txtIdPais_Destino.Text
            .nidpuerto_origen = txtIdPuerto_Origen.Text
            .nidpuerto_destino = txtIdPuerto_Destino.Text
            .pais_origen = txtPais_Origen.Text
            .pais_destino = txtPais_Destino.Text
            .puerto_origen = txtPuerto_Origen.Text
            .puerto_destino = txtPuerto_Destino.Text

            .facturar = txtFacturar_A.Text
            .observaciones = txtObservaciones.Text
            .motivoCancelacion = txtMotivoDeCancelacion.Text

            .nombreRemolcador = txtNombreRemolcador.Text
            ' Id fields fall back to "0" when their text box is empty, so no empty id is sent. The
            ' matching name is still copied exactly as typed.
            .nidempRemolcador = "0"

            If (txtIdRemolcador.Text <> "") Then
                .nidempRemolcador = txtIdRemolcador.Text
            End If

            .nombrePilotos = txtNombrePilotos.Text
            .nidempPilotos = "0"
            If (txtIdPiloto.Text <> "") Then
                .nidempPilotos = txtIdPiloto.Text
            End If


            ''''CARGA IMPORTACION
            .cargaimpo = txtTipo_Carga_Impo.Text
            .nidcargaimpo = "0"
            If (txtIDTipo_Carga_Impo.Text <> "") Then
                .nidcargaimpo = txtIDTipo_Carga_Impo.Text
            End If

            ' Descriptions fall back to "" and quantities to "0" when the editor's Value is
            ' Nothing. Otherwise the value's ToString form is sent.
            .desccargaimpo = ""
            If (txtDescrip_CargaImpo.Value IsNot Nothing) Then
                .desccargaimpo = txtDescrip_CargaImpo.Value.ToString
            End If

            .tonelaje_impo = "0"
            If (Not txtTonelaje_Estimado_Impo.Value Is Nothing) Then
                .tonelaje_impo = txtTonelaje_Estimado_Impo.Value.ToString
            End If
            .descargaxdia = "0"
            If (Not txtDescarga_Prevista_Impo.Value Is Nothing) Then
                .descargaxdia = txtDescarga_Prevista_Impo.Value.ToString
            End If

            ''''CARGA EXPORTACION 
            .cargaexpo = txtTipo_Carga_Expo.Text
            .nidcargaexpo = "0"
            If (txtIDTipo_Carga_Expo.Text <> "") Then
                .nidcargaexpo = txtIDTipo_Carga_Expo.Text
            End If

            .cargaxdia = "0"
            If (Not txtCarga_Prevista_Expo.Value Is Nothing) Then
                .cargaxdia = txtCarga_Prevista_Expo.Value.ToString
            End If


            .tonelaje_expo = "0"
            If (Not txtTonelaje_Estimado_Expo.Value Is Nothing) Then
                .tonelaje_expo = txtTonelaje_Estimado_Expo.Value.ToString
            End If

            .desccargaexpo = ""
            If (txtDescrip_CargaExpo.Value IsNot Nothing) Then
                .desccargaexpo = txtDescrip_CargaExpo.Value.ToString
            End If


            'CABOTAJE A FACTURAR ENTRADA
            .cargaCabEnt = txtTipo_Carga_Cab_En.Text
            .nidCargaCabEnt = "0"
            If (txtIDTipo_Carga_Cab_En.Text <> "") Then
                .nidCargaCabEnt = txtIDTipo_Carga_Cab_En.Text
            End If

            .descCargaCabEnt = ""
            If (txtDescrip_Carga_Cab_En.Value IsNot Nothing) Then
                ' Cabotage descriptions turn every LF and every CR into a space, so "A" CR LF "B"
                ' is sent as "A  B" with two spaces. The import and export descriptions keep their
                ' line breaks.
                .descCargaCabEnt = Replace((Replace((txtDescrip_Carga_Cab_En.Value.ToString), Chr(10), " ")), Chr(13), " ")
            End If

            .tonelajeCabEnt = "0"
            If (Not txtTonelaje_Estimado_Cab_En.Value Is Nothing) Then
                .tonelajeCabEnt = txtTonelaje_Estimado_Cab_En.Value.ToString
            End If

            .descargaxDiaCabEnt = "0"
            If (Not txtDescarga_Prevista_Cab_En.Value Is Nothing) Then
                .descargaxDiaCabEnt = txtDescarga_Prevista_Cab_En.Value.ToString
            End If


            'CABOTAJE A FACTURAR SALIDA

            .cargaCabSal = txtTipo_Carga_Cab_Sal.Text
            .nidCargaCabSal = "0"
            If (txtIDTipo_Carga_CabSal.Text <> "") Then
                .nidCargaCabSal = txtIDTipo_Carga_CabSal.Text
            End If

            .descCargaCabSal = ""
            If (txtDescrip_Carga_Cab_Sal.Value IsNot Nothing) Then
                .descCargaCabSal = Replace((Replace((txtDescrip_Carga_Cab_Sal.Value.ToString), Chr(10), " ")), Chr(13), " ")
            End If

            .tonelajeCabsal = "0"
            If (Not txtTonelaje_Estimado_Cab_Sal.Value Is Nothing) Then
                .tonelajeCabsal = txtTonelaje_Estimado_Cab_Sal.Value.ToString
            End If

            .cargaxDiaCabSal = "0"
            If (Not txtDescarga_Prevista_Cab_Sal.Value Is Nothing) Then
                .cargaxDiaCabSal = txtDescarga_Prevista_Cab_Sal.Value.ToString
            End If

            ' Sends "1" when no vessel id was typed and "0" otherwise. validaDatos allows an empty
            ' id only when a type "1" attachment exists.
            .noexistebuque = IIf(txtIdBuque.Text = "", "1", "0")

            ' Module-level booleans are sent as "S" or "N" flags.
            .seApruebaCancelacion = IIf(gblnseApruebaCancelacion = True, "S", "N")

            .Modifico_Archivos = IIf(gblnSeModificaronArchivos = True, "S", "N")
            .Modifico_Maniobristas = IIf(gblnSeModificaronManiobristas = True, "S", "N")
            .Modifico_Navieras = IIf(gblnSeModificaronNavieras = True, "S", "N")
            .Modifico_Operaciones = IIf(gblnSeModificaronOperaciones = True, "S", "N")

            ' All four child collections are cleared first. A grid that is now empty therefore
            ' sends Nothing instead of an array left from an earlier save; each collection is
            ' reattached below only when its grid has rows.
            .Operaciones = Nothing
            .Maniobristas = Nothing
            .Anexos = Nothing
            .Navieras = Nothing

            'Agregando Servicios o Facilidades del Buque a la Capitania

            If gridSeleccion_Operaciones_Buque.Rows.Count > 0 Then

                ' The upper bound is Rows.Count - 1, so 3 rows give ReDim (2) and indices 0 to 2.
                ' ReDim without Preserve discards the previous global array.
                n = gridSeleccion_Operaciones_Buque.Rows.Count - 1
                ReDim gobjOperaciones(n)

                For i = 0 To gridSeleccion_Operaciones_Buque.Rows.Count - 1
                    gobjOperaciones(i) = New clAvisoArriboOperacion()

                    ' The parent notice id is left empty on each child row. After a numeric reply,
                    ' the reloaded record replaces these arrays.
                    gobjOperaciones(i).nidavisoarribo = ""
                    gobjOperaciones(i).nidbuqueoperacion = gridSeleccion_Operaciones_Buque.Rows(i).Cells("NID").Value.ToString
                    gobjOperaciones(i).nombre_operacion = gridSeleccion_Operaciones_Buque.Rows(i).Cells("DESCRIPCION").Value.ToString


                Next

                gobjAvisoDeArribo.Operaciones = gobjOperaciones

            End If

            'Agregando maniobristas
            If gridSeleccion_Maniobrista.Rows.Count > 0 Then
                n = gridSeleccion_Maniobrista.Rows.Count - 1
                ReDim gobjManiobristas(n)

                For i = 0 To gridSeleccion_Maniobrista.Rows.Count - 1
                    gobjManiobristas(i) = New clAvisoArriboManiobrista()

                    gobjManiobristas(i).nidavisoarribo = ""
                    gobjManiobristas(i).nidempresa = gridSeleccion_Maniobrista.Rows(i).Cells("NID").Value.ToString
                    gobjManiobristas(i).nombre_maniobrista = gridSeleccion_Maniobrista.Rows(i).Cells("NOMBRE").Value.ToString

                Next

                gobjAvisoDeArribo.Maniobristas = gobjManiobristas

            End If

            'Agregamos las Navieras
            If gridSeleccion_Naviera.Rows.Count > 0 Then
                n = gridSeleccion_Naviera.Rows.Count - 1
                ReDim gobjNavieras(n)

                For i = 0 To gridSeleccion_Naviera.Rows.Count - 1
                    gobjNavieras(i) = New clAvisoArriboNaviera()

                    gobjNavieras(i).nidavisoarribo = ""
                    ' Navieras read the NAVIERA and NOM_NAVIERA columns, while the other grids use
                    ' NID with NOMBRE or DESCRIPCION.
                    gobjNavieras(i).nidempresa = gridSeleccion_Naviera.Rows(i).Cells("NAVIERA").Value.ToString
                    gobjNavieras(i).nombre_naviera = gridSeleccion_Naviera.Rows(i).Cells("NOM_NAVIERA").Value.ToString

                Next

                gobjAvisoDeArribo.Navieras = gobjNavieras

            End If

            'Agregando Archivos Digitalizados
            If gridArchivos.Rows.Count > 0 Then

                n = gridArchivos.Rows.Count - 1
                ReDim gobjAnexos(n)


                For i = 0 To gridArchivos.Rows.Count - 1
                    gobjAnexos(i) = New clDocumentoAnexo()

                    ' The file content comes from the ARCHIVO cell cast to Byte(). Each attachment
                    ' is tied to the current gobjDocumento.nid.
                    gobjAnexos(i).archivo = CType(gridArchivos.Rows(i).Cells("ARCHIVO").Value, Byte())
                    gobjAnexos(i).niddocumento = gobjDocumento.nid
                    gobjAnexos(i).nidtipodearchivo = gridArchivos.Rows(i).Cells("TIPO").Value.ToString
                    gobjAnexos(i).descripcion = gridArchivos.Rows(i).Cells("DESCRIPCION").Value.ToString
                    gobjAnexos(i).nombrearchivo = gridArchivos.Rows(i).Cells("NOMBRE").Value.ToString

                Next

                gobjAvisoDeArribo.Anexos = gobjAnexos

            End If

        End With

        gobjAvisoDeArribo.niddocumento = gobjDocumento.nid

        ' A numeric reply is the only signal of success tested below.
        mensaje = gobjDocumento.actualizarDocumento(gobjAvisoDeArribo, pstrTipoDeActualizacion)


        If IsNumeric(mensaje) Then
            'Volvemos asignar la información que nos regreso el servicio, ya que ahi nos devuelve el número de aviso de arribo que se grabo a bd

            gobjAvisoDeArribo = gobjDocumento.obtenerDocumento

            'Recuperamos la información de los anexos que nos guardo en sql server, para que el numero de items generados se quede en el documento que lo generó
            gobjAnexos = gobjAvisoDeArribo.Anexos
            ' The child arrays are taken from the reloaded record, so later saves start from what
            ' the server stored rather than from the grids.
            gobjOperaciones = gobjAvisoDeArribo.Operaciones
            gobjManiobristas = gobjAvisoDeArribo.Maniobristas
            gobjNavieras = gobjAvisoDeArribo.Navieras

            With gobjAvisoDeArribo

                ' Country, port, cargo type, tug and pilot names are copied back from the text
                ' boxes onto the reloaded object. Whatever the reload returned for these fields is
                ' overwritten with what is on screen.
                .pais_origen = txtPais_Origen.Text
                .pais_destino = txtPais_Destino.Text
                .puerto_origen = txtPuerto_Origen.Text
                .puerto_destino = txtPuerto_Destino.Text

                .cargaimpo = txtTipo_Carga_Impo.Text
                .cargaexpo = txtTipo_Carga_Expo.Text
                .cargaCabEnt = txtTipo_Carga_Cab_En.Text
                .cargaCabSal = txtTipo_Carga_Cab_Sal.Text


                .nombreRemolcador = txtNombreRemolcador.Text
                .nombrePilotos = txtNombrePilotos.Text


            End With

            actualizacionDeDocumento = True

        Else
            ' Only the document state changes on failure. The object keeps the values built above.
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento

        End If

    End Function

    ''' <summary>
    ''' Prefixing "0" makes an empty MMSI pass, because "" becomes "0", and "123" becomes "0123",
    ''' which is also numeric. The only test is IsNumeric. When the test fails, the error is set on
    ''' txtMMSI here, not in validaDatos.
    ''' </summary>
    Private Function validaTipoDeDatos() As Boolean
        validaTipoDeDatos = False

        If IsNumeric("0" & txtMMSI.Text) Then
            validaTipoDeDatos = True
        Else
            Me.errorProviderAvisoArribo.SetError(Me.txtMMSI, "MMSI del Buque no válido (consecutivo de 9 digitos")
        End If

    End Function
    
    ''' <summary>
    ''' The checks run in this order: required contents, dates, MMSI, cargo, maniobrista, then the
    ''' vessel id or ShipParticulars rule. The first failure stops the chain and writes its label
    ''' into pstrCampos. If validaContenidos itself fails, pstrCampos keeps whatever that call put
    ''' in it.
    ''' </summary>
    Private Function validaDatos(ByRef pstrCampos As String) As Boolean
        validaDatos = False

        ' Markers from an earlier attempt are removed first, so only the failure found in this run
        ' stays flagged.
        limpiarMensajeroDeError()

        validaDatos = mdlGenerales.validaContenidos(Me, pstrCampos)

        If validaDatos Then

            validaDatos = validaFechas()

            If validaDatos Then

                validaDatos = validaTipoDeDatos()

                If validaDatos Then

                    validaDatos = validaCarga()

                    If validaDatos Then

                        validaDatos = validaManiobrista()

                        If validaDatos Then

                            ' The vessel rule accepts two cases: an empty id with a type "1"
                            ' attachment, or any numeric id whether or not such a file exists. It
                            ' rejects a non-numeric typed id, or an empty id with no type "1"
                            ' file. For example, an id of "" with only type "2" files falls to the
                            ' Else branch. And does not short-circuit, so existeShipparticulars
                            ' may be evaluated several times.
                            If txtIdBuque.Text = "" And existeShipparticulars() = True Then
                                validaDatos = True
                            ElseIf IsNumeric(txtIdBuque.Text) And existeShipparticulars() = False Then
                                validaDatos = True
                            ElseIf IsNumeric(txtIdBuque.Text) And existeShipparticulars() = True Then
                                validaDatos = True
                            Else

                                Me.errorProviderAvisoArribo.SetError(Me.txtIdBuque, "Verifique, ID del Buque o en su defecto su ShipParticulars")
                                Me.errorProviderAvisoArribo.SetError(Me.gridArchivos, "Verifique, ID del Buque o en su defecto su ShipParticulars")

                                pstrCampos = "ID del Buque o en su defecto su ShipParticulars"
                                validaDatos = False
                            End If

                        Else
                            pstrCampos = "LA OPERACION AL BUQUE EXIGE MANIOBRISTA"
                            Me.errorProviderAvisoArribo.SetError(Me.gridSeleccion_Maniobrista, "Seleccione Maniobrista")
                        End If

                    Else
                        pstrCampos = "CAMPOS DE INFORMACIÓN DE CARGA"
                        Me.errorProviderAvisoArribo.SetError(Me.grpCuerpo4, "Verifique descripcion de Carga/Descarga o Cabotaje")
                    End If
                Else
                    ' No marker is set here because validaTipoDeDatos already flagged txtMMSI.
                    pstrCampos = "CAMPOS DE INFORMACIÓN DE BUQUE"
                End If


            Else
                ' The same label covers both date failures in validaFechas: the order or past-date
                ' failure, and the under-24-hours failure without a forced arrival.
                pstrCampos = "FECHA PARTIDA MENOR A FECHA DE ARRIBO (o capturó fecha atrasada ó debe especificar que es un arribo forzoso para permitir arribo <24hrs)"
                Me.errorProviderAvisoArribo.SetError(Me.dtpFechaEstimadaArribo, "Verifique Fecha debe ser Menor a Partida")
                Me.errorProviderAvisoArribo.SetError(Me.dtpFechaEstimadaPartida, "Verifique Fecha debe ser Mayor al Arribo")

            End If

        End If
        'cierre de primer declaracion

    End Function

    ''' <summary>
    ''' Clears the marker on every control that validaDatos and validaTipoDeDatos can flag, plus a
    ''' few others. This lets a new validation pass start clean.
    ''' </summary>
    Private Sub limpiarMensajeroDeError()
        Me.errorProviderAvisoArribo.SetError(Me.txtViaje, "")
        Me.errorProviderAvisoArribo.SetError(Me.txtIdBuque, "")
        Me.errorProviderAvisoArribo.SetError(Me.txtMMSI, "")

        Me.errorProviderAvisoArribo.SetError(Me.dtpFechaEstimadaPartida, "")
        Me.errorProviderAvisoArribo.SetError(Me.dtpFechaEstimadaArribo, "")

        Me.errorProviderAvisoArribo.SetError(Me.gridSeleccion_Operaciones_Buque, "")
        Me.errorProviderAvisoArribo.SetError(Me.gridSeleccion_Maniobrista, "")

        Me.errorProviderAvisoArribo.SetError(Me.txtDescrip_CargaImpo, "")
        Me.errorProviderAvisoArribo.SetError(Me.txtDescrip_CargaExpo, "")
        Me.errorProviderAvisoArribo.SetError(Me.grpCuerpo4, "")
        Me.errorProviderAvisoArribo.SetError(Me.gridArchivos, "")

        Me.errorProviderAvisoArribo.SetError(Me.txtMotivoDeCancelacion, "")

    End Sub

    ''' <summary>
    ''' Joins the upper-cased descriptions of all operation rows into one string and searches it
    ''' case-insensitively for "ARRIBO FORZOSO" or "CABOTAJE". Cabotage therefore also counts as a
    ''' forced arrival here. An empty grid returns False. Because the rows are joined with no
    ''' separator, the search runs over the combined text rather than row by row.
    ''' </summary>
    Private Function esArriboForzoso() As Boolean
        Dim i As Integer
        Dim Operaciones As String = ""

        esArriboForzoso = False

        If gridSeleccion_Operaciones_Buque.Rows.Count > 0 Then

            For i = 0 To gridSeleccion_Operaciones_Buque.Rows.Count - 1
                Operaciones += gridSeleccion_Operaciones_Buque.Rows(i).Cells("DESCRIPCION").Value.ToString.ToUpper
            Next

            If InStr(Operaciones, "ARRIBO FORZOSO", CompareMethod.Text) > 0 Or InStr(Operaciones, "CABOTAJE", CompareMethod.Text) > 0 Then
                esArriboForzoso = True
            End If

        End If

    End Function

    ''' <summary>
    ''' Returns True at the first attachment row whose TIPO cell is "1", and False for an empty grid
    ''' or when no row matches.
    ''' </summary>
    Private Function existeShipparticulars() As Boolean
        Dim i As Integer
        Dim Operaciones As String = ""

        existeShipparticulars = False

        If gridArchivos.Rows.Count > 0 Then

            For i = 0 To gridArchivos.Rows.Count - 1

                If gridArchivos.Rows(i).Cells("TIPO").Value.ToString = "1" Then
                    existeShipparticulars = True
                    Exit For
                End If


            Next

        End If

    End Function

    ''' <summary>
    ''' Rectification mode skips every date check. Otherwise the result is False in three cases:
    ''' arrival before today's midnight, departure not strictly after arrival, or arrival before
    ''' tomorrow's midnight with no forced or cabotage operation. For example, arrival today at
    ''' 18:00 with departure tomorrow passes the first test but fails the second unless the
    ''' operation is forced. Arrival tomorrow at 08:00 passes both tests.
    ''' </summary>
    Private Function validaFechas() As Boolean
        validaFechas = True
        Dim fechaArribo As New DateTime
        Dim fechaArriboMinima As New DateTime
        fechaArribo = Now.Date
        fechaArriboMinima = Now.Date.AddDays(1)
        If gblnSeHabilitaParaRectificar = True Then
        Else
            If Me.dtpFechaEstimadaArribo.Value < fechaArribo Or Me.dtpFechaEstimadaPartida.Value <= Me.dtpFechaEstimadaArribo.Value Then
                validaFechas = False
            ElseIf esArriboForzoso() = False And Me.dtpFechaEstimadaArribo.Value < fechaArriboMinima Then
                'esto debe ser con fecha minima
                validaFechas = False
            End If
        End If
    End Function
End Class
