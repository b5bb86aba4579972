' Handles the catalog lookups on the arrival notice form and the creation of a new arrival notice.
' Each search button calls busquedaEnCatalogo and, when a selection comes back, copies its first
' item as an id and its second as a name into a pair of text boxes. generacionDeDocumento fills
' the shared parent document gobjDocumento and then calls generacionDeDocumentoDetalle. That
' method copies the form fields and four grids into the shared gobjAvisoDeArribo and hands it to
' gobjDocumento.generarDocumento. A numeric result becomes the notice id; any other result sets
' gEstadoDocumentoActual to the error state.
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports System
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

  
#Region "auxiliares"
    ''' <summary>
    ''' Port search for the origin side, which needs a country first. A Nothing or empty selection
    ''' leaves both port boxes unchanged.
    ''' </summary>
    Private Sub btnBuscarPuertoOrigen_Click(sender As Object, e As EventArgs) Handles btnBuscarPuertoOrigen.Click
        Dim lcolSeleccion As New Collection

        ' The check looks at the country name box, not txtIdPais_Origen, so a name typed without a
        ' lookup still passes.
        If txtPais_Origen.TextLength > 0 Then
            ' The country name goes to the search with the catalog name "PUERTOS", so the ports
            ' offered depend on the country already chosen. The New Collection created above is
            ' simply replaced by this result.
            lcolSeleccion = busquedaEnCatalogo("PUERTOS", "DS", "", "", "CATALOGOS", "", txtPais_Origen.Text, Nothing, True, Nothing)
            If lcolSeleccion Is Nothing = False Then
                If lcolSeleccion.Count > 0 Then
                    ' VB Collection indexes start at 1, so item 1 is the id and item 2 is the
                    ' display name.
                    txtIdPuerto_Origen.Text = lcolSeleccion(1)
                    txtPuerto_Origen.Text = lcolSeleccion(2)
                End If
            End If
        Else
            ' No Help button is shown.
            ' The form owns the box, so it opens over the form.
            MessageBox.Show(Me, "Primero debe seleccionar un  país de origen", "VALMELIX", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub
    ''' <summary>
    ''' Mirror of the origin port search, but it reads and fills the destination boxes.
    ''' </summary>
    Private Sub btnBuscarPuertoDestino_Click(sender As Object, e As EventArgs) Handles btnBuscarPuertoDestino.Click
        Dim lcolSeleccion As New Collection

        If txtPais_Destino.TextLength > 0 Then
            lcolSeleccion = busquedaEnCatalogo("PUERTOS", "DS", "", "", "CATALOGOS", "", txtPais_Destino.Text, Nothing, True, Nothing)
            If lcolSeleccion Is Nothing = False Then
                If lcolSeleccion.Count > 0 Then
                    txtIdPuerto_Destino.Text = lcolSeleccion(1)
                    txtPuerto_Destino.Text = lcolSeleccion(2)
                End If
            End If
        Else
            MessageBox.Show(Me, "Primero debe seleccionar un  país de destino", "VALMELIX", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        End If
    End Sub
    ''' <summary>
    ''' The four cargo type buttons run the same unfiltered "TIPOS_CARGA" lookup. They differ only
    ''' in the id/name pair they fill.
    ''' </summary>
    Private Sub btnBuscarTipoCargaImportacion_Click(sender As Object, e As EventArgs) Handles btnBuscarTipoCargaImportacion.Click
        Dim lcolSeleccion As New Collection

        lcolSeleccion = busquedaEnCatalogo("TIPOS_CARGA", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If lcolSeleccion Is Nothing = False Then
            If lcolSeleccion.Count > 0 Then
                txtIDTipo_Carga_Impo.Text = lcolSeleccion(1)
                txtTipo_Carga_Impo.Text = lcolSeleccion(2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same lookup as the import button; it fills the export pair.
    ''' </summary>
    Private Sub btnBuscarTipoCargaExportacion_Click(sender As Object, e As EventArgs) Handles btnBuscarTipoCargaExportacion.Click
        Dim lcolSeleccion As New Collection

        lcolSeleccion = busquedaEnCatalogo("TIPOS_CARGA", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If lcolSeleccion Is Nothing = False Then
            If lcolSeleccion.Count > 0 Then
                txtIDTipo_Carga_Expo.Text = lcolSeleccion(1)
                txtTipo_Carga_Expo.Text = lcolSeleccion(2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same lookup; it fills the txtIDTipo_Carga_Cab_En/txtTipo_Carga_Cab_En pair.
    ''' </summary>
    Private Sub btnBuscarTipoCargaCabEn_Click(sender As Object, e As EventArgs) Handles btnBuscarTipoCargaCabEn.Click
        Dim lcolSeleccion As New Collection

        lcolSeleccion = busquedaEnCatalogo("TIPOS_CARGA", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If lcolSeleccion Is Nothing = False Then
            If lcolSeleccion.Count > 0 Then
                txtIDTipo_Carga_Cab_En.Text = lcolSeleccion(1)
                txtTipo_Carga_Cab_En.Text = lcolSeleccion(2)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same lookup; it fills the txtIDTipo_Carga_CabSal/txtTipo_Carga_Cab_Sal pair.
    ''' </summary>
    Private Sub btnBuscarTipoCargaCabSal_Click(sender As Object, e As EventArgs) Handles btnBuscarTipoCargaCabSal.Click
        Dim lcolSeleccion As New Collection

        lcolSeleccion = busquedaEnCatalogo("TIPOS_CARGA", "DS", "", "", "CATALOGOS", "", "", Nothing, True, Nothing)
        If lcolSeleccion Is Nothing = False Then
            If lcolSeleccion.Count > 0 Then
                txtIDTipo_Carga_CabSal.Text = lcolSeleccion(1)
                txtTipo_Carga_Cab_Sal.Text = lcolSeleccion(2)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when the parent document has an id but the arrival notice has none,
    ''' meaning the parent exists without its detail. Both ids empty, or both set, give True.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        Dim lbolRegreso As Boolean = True

        ' VB's And evaluates both comparisons; neither side has side effects, so the order does
        ' not matter.
        If gobjDocumento.nid <> "" And gobjAvisoDeArribo.nid = "" Then
            lbolRegreso = False
        End If

        Return lbolRegreso
    End Function

    ''' <summary>
    ''' Fills the parent document before the detail is built. The result is whatever
    ''' generacionDeDocumentoDetalle returns.
    ''' </summary>
    Private Function generacionDeDocumento() As Boolean
        Dim lbolRegreso As Boolean = False
        Dim sCodigo As String
        Dim lstrTablas As String = ""

        '/////////////////////////////////////////////
        'SE GENERA NUEVO DOCUMENTO  (padre)
        '/////////////////////////////////////////////
        sCodigo = ""
        gobjDocumento.tipodocumento = mdlGenerales.enumTipoDeDocumento.AvisoDeArribo
        gobjDocumento.nidempresa = PAR_DatosUsuario.nidempresa
        gobjDocumento.nidusuario = PAR_DatosUsuario.nidusuario
        ' This uses the picker's default ToString, which follows the current culture. The ETA and
        ' ETF dates in the detail use a fixed format instead.
        gobjDocumento.fechacreacion = dtpFechaDeCreacion.Value.ToString
        gobjDocumento.descripcion = "Aviso de Arribo"
        gobjDocumento.asunto = "Aviso de Arribo"
        gobjDocumento.nidempresadestino = ""
        ' The detail step runs right after this call and refuses to continue unless
        ' gobjDocumento.nid is non-empty.
        sCodigo = gobjDocumento.obtenerCodigoDeDocumento()
        lbolRegreso = generacionDeDocumentoDetalle()
        Return lbolRegreso
    End Function

    ''' <summary>
    ''' Copies the form into gobjAvisoDeArribo and its child arrays, then saves through
    ''' gobjDocumento.generarDocumento. Returns True only when that call returns a numeric string.
    ''' </summary>
    Private Function generacionDeDocumentoDetalle() As Boolean
        Dim lbolRegreso As Boolean = False
        Dim i As Integer
        Dim lstrResultado As String = ""
        Dim lintArregloSize As Integer = 0
        Dim lbolModOperaciones As Boolean = False
        Dim lbolModManiobristas As Boolean = False

        ' Without a parent id, nothing is copied and the error state is set below.
        If gobjDocumento.nid <> "" Then

            gobjAvisoDeArribo.nidviaje = 0
            gobjAvisoDeArribo.nombre_buque = txtNombre_Buque.Text
            gobjAvisoDeArribo.nidbuque = txtIdBuque.Text
            gobjAvisoDeArribo.bandera = txtBandera.Text
            gobjAvisoDeArribo.trb = txtTrb.Value.ToString
            ' All spaces are stripped from the call sign, so "AB 12 C" is stored as "AB12C".
            gobjAvisoDeArribo.letrallamada = Replace(txtLetraDeLlamada.Text, " ", "")
            gobjAvisoDeArribo.manga = txtManga.Value.ToString
            gobjAvisoDeArribo.eslora = txtEslora.Value.ToString
            gobjAvisoDeArribo.calado = txtCalado.Value.ToString
            gobjAvisoDeArribo.trn = txtTrn.Value.ToString
            gobjAvisoDeArribo.mmsi = txtMMSI.Text
            ' Fixed year-month-day format with a 24-hour clock, independent of the machine's
            ' culture settings.
            gobjAvisoDeArribo.fechaeta = Format(dtpFechaEstimadaArribo.Value, "yyyy-MM-dd HH:mm:ss")
            gobjAvisoDeArribo.fechaetf = Format(dtpFechaEstimadaPartida.Value, "yyyy-MM-dd HH:mm:ss")
            gobjAvisoDeArribo.nidpais_origen = txtIdPais_Origen.Text
            gobjAvisoDeArribo.nidpais_destino = txtIdPais_Destino.Text
            gobjAvisoDeArribo.nidpuerto_origen = txtIdPuerto_Origen.Text
            gobjAvisoDeArribo.nidpuerto_destino = txtIdPuerto_Destino.Text
            gobjAvisoDeArribo.pais_origen = txtPais_Origen.Text
            gobjAvisoDeArribo.pais_destino = txtPais_Destino.Text
            gobjAvisoDeArribo.puerto_origen = txtPuerto_Origen.Text
            gobjAvisoDeArribo.puerto_destino = txtPuerto_Destino.Text
            gobjAvisoDeArribo.facturar = txtFacturar_A.Text
            gobjAvisoDeArribo.observaciones = txtObservaciones.Text
            gobjAvisoDeArribo.motivoCancelacion = txtMotivoDeCancelacion.Text
            gobjAvisoDeArribo.nombreRemolcador = txtNombreRemolcador.Text
            ' Id fields default to "0" and are overwritten only when the id box has text. The same
            ' pattern repeats below for the pilots and the four cargo type ids.
            gobjAvisoDeArribo.nidempRemolcador = "0"
            If txtIdRemolcador.Text <> "" Then
                gobjAvisoDeArribo.nidempRemolcador = txtIdRemolcador.Text
            End If
            gobjAvisoDeArribo.nombrePilotos = txtNombrePilotos.Text
            gobjAvisoDeArribo.nidempPilotos = "0"
            If txtIdPiloto.Text <> "" Then
                gobjAvisoDeArribo.nidempPilotos = txtIdPiloto.Text
            End If
            gobjAvisoDeArribo.cargaimpo = txtTipo_Carga_Impo.Text
            gobjAvisoDeArribo.nidcargaimpo = "0"
            If txtIDTipo_Carga_Impo.Text <> "" Then
                gobjAvisoDeArribo.nidcargaimpo = txtIDTipo_Carga_Impo.Text
            End If
            gobjAvisoDeArribo.desccargaimpo = ""
            ' A Nothing value leaves the description empty. Otherwise each LF and each CR becomes
            ' a space, so a CRLF line break turns into two spaces: "a\r\nb" becomes "a  b".
            If txtDescrip_CargaImpo.Value Is Nothing = False Then
                gobjAvisoDeArribo.desccargaimpo = Replace(Replace(txtDescrip_CargaImpo.Value.ToString, vbLf, " "), vbCr, " ")
            End If
            ' Quantity fields default to "0" when the editor holds Nothing; otherwise the editor
            ' value's ToString is stored.
            gobjAvisoDeArribo.tonelaje_impo = "0"
            If txtTonelaje_Estimado_Impo.Value Is Nothing = False Then
                gobjAvisoDeArribo.tonelaje_impo = txtTonelaje_Estimado_Impo.Value.ToString
            End If
            gobjAvisoDeArribo.descargaxdia = "0"
            If txtDescarga_Prevista_Impo.Value Is Nothing = False Then
                gobjAvisoDeArribo.descargaxdia = txtDescarga_Prevista_Impo.Value.ToString
            End If
            gobjAvisoDeArribo.cargaexpo = txtTipo_Carga_Expo.Text
            gobjAvisoDeArribo.nidcargaexpo = "0"
            If txtIDTipo_Carga_Expo.Text <> "" Then
                gobjAvisoDeArribo.nidcargaexpo = txtIDTipo_Carga_Expo.Text
            End If
            gobjAvisoDeArribo.cargaxdia = "0"
            If txtCarga_Prevista_Expo.Value Is Nothing = False Then
                gobjAvisoDeArribo.cargaxdia = txtCarga_Prevista_Expo.Value.ToString
            End If
            gobjAvisoDeArribo.tonelaje_expo = "0"
            If txtTonelaje_Estimado_Expo.Value Is Nothing = False Then
                gobjAvisoDeArribo.tonelaje_expo = txtTonelaje_Estimado_Expo.Value.ToString
            End If
            gobjAvisoDeArribo.desccargaexpo = ""
            If txtDescrip_CargaExpo.Value Is Nothing = False Then
                gobjAvisoDeArribo.desccargaexpo = Replace(Replace(txtDescrip_CargaExpo.Value.ToString, vbLf, " "), vbCr, " ")
            End If
            gobjAvisoDeArribo.cargaCabEnt = txtTipo_Carga_Cab_En.Text
            gobjAvisoDeArribo.nidCargaCabEnt = "0"
            If txtIDTipo_Carga_Cab_En.Text <> "" Then
                gobjAvisoDeArribo.nidCargaCabEnt = txtIDTipo_Carga_Cab_En.Text
            End If
            gobjAvisoDeArribo.descCargaCabEnt = ""
            If txtDescrip_Carga_Cab_En.Value Is Nothing = False Then
                gobjAvisoDeArribo.descCargaCabEnt = Replace(Replace(txtDescrip_Carga_Cab_En.Value.ToString, vbLf, " "), vbCr, " ")
            End If
            gobjAvisoDeArribo.tonelajeCabEnt = "0"
            If txtTonelaje_Estimado_Cab_En.Value Is Nothing = False Then
                gobjAvisoDeArribo.tonelajeCabEnt = txtTonelaje_Estimado_Cab_En.Value.ToString
            End If
            gobjAvisoDeArribo.descargaxDiaCabEnt = "0"
            If txtDescarga_Prevista_Cab_En.Value Is Nothing = False Then
                gobjAvisoDeArribo.descargaxDiaCabEnt = txtDescarga_Prevista_Cab_En.Value.ToString
            End If
            gobjAvisoDeArribo.cargaCabSal = txtTipo_Carga_Cab_Sal.Text
            gobjAvisoDeArribo.nidCargaCabSal = "0"
            If txtIDTipo_Carga_CabSal.Text <> "" Then
                gobjAvisoDeArribo.nidCargaCabSal = txtIDTipo_Carga_CabSal.Text
            End If
            gobjAvisoDeArribo.descCargaCabSal = ""
            If txtDescrip_Carga_Cab_Sal.Value Is Nothing = False Then
                gobjAvisoDeArribo.descCargaCabSal = Replace(Replace(txtDescrip_Carga_Cab_Sal.Value.ToString, vbLf, " "), vbCr, " ")
            End If
            gobjAvisoDeArribo.tonelajeCabsal = "0"
            If txtTonelaje_Estimado_Cab_Sal.Value Is Nothing = False Then
                gobjAvisoDeArribo.tonelajeCabsal = txtTonelaje_Estimado_Cab_Sal.Value.ToString
            End If
            gobjAvisoDeArribo.cargaxDiaCabSal = "0"
            If txtDescarga_Prevista_Cab_Sal.Value Is Nothing = False Then
                gobjAvisoDeArribo.cargaxDiaCabSal = txtDescarga_Prevista_Cab_Sal.Value.ToString
            End If
            ' "1" when no ship id was picked from the catalog, "0" otherwise.
            gobjAvisoDeArribo.noexistebuque = IIf(txtIdBuque.Text = "", "1", "0")
            ' A new notice always starts with empty cancellation texts and seApruebaCancelacion
            ' "N". This replaces the value copied from txtMotivoDeCancelacion earlier in this
            ' method.
            gobjAvisoDeArribo.motivoCancelacion = ""
            gobjAvisoDeArribo.motivoNocancelacion = ""
            gobjAvisoDeArribo.seApruebaCancelacion = "N"

            ' On creation all four child sets (files, stevedores, shipping lines, operations) are
            ' flagged as modified with "S".
            gobjAvisoDeArribo.Modifico_Archivos = "S"
            gobjAvisoDeArribo.Modifico_Maniobristas = "S"
            gobjAvisoDeArribo.Modifico_Navieras = "S"
            gobjAvisoDeArribo.Modifico_Operaciones = "S"

            ' The child lists are cleared first. A grid with no rows then leaves its list as
            ' Nothing instead of an array from an earlier call.
            gobjAvisoDeArribo.Operaciones = Nothing
            gobjAvisoDeArribo.Maniobristas = Nothing
            gobjAvisoDeArribo.Anexos = Nothing
            gobjAvisoDeArribo.Navieras = Nothing

            If gridSeleccion_Operaciones_Buque.Rows.Count > 0 Then
                ' ReDim takes an upper bound, so three rows give indices 0 to 2. The shared
                ' gobjOperaciones array is rebuilt on every call.
                lintArregloSize = gridSeleccion_Operaciones_Buque.Rows.Count - 1
                ReDim gobjOperaciones(lintArregloSize)

                For i = 0 To gridSeleccion_Operaciones_Buque.Rows.Count - 1
                    gobjOperaciones(i) = New clAvisoArriboOperacion

                    ' The notice id is left blank because it is only known after generarDocumento
                    ' returns.
                    gobjOperaciones(i).nidavisoarribo = ""
                    gobjOperaciones(i).nidbuqueoperacion = gridSeleccion_Operaciones_Buque.Rows(i).Cells("NID").Value.ToString
                    gobjOperaciones(i).nombre_operacion = gridSeleccion_Operaciones_Buque.Rows(i).Cells("DESCRIPCION").Value.ToString
                Next
                gobjAvisoDeArribo.Operaciones = gobjOperaciones

            End If

            '////////////////////////////////////////////////////////
            '// MANIOBRISTAS
            '////////////////////////////////////////////////////////
            If gridSeleccion_Maniobrista.Rows.Count > 0 Then
                ' Stevedore rows take their company id from the NID column and their name from the
                ' NOMBRE column.
                lintArregloSize = gridSeleccion_Maniobrista.Rows.Count - 1
                ReDim gobjManiobristas(lintArregloSize)

                For i = 0 To gridSeleccion_Maniobrista.Rows.Count - 1
                    gobjManiobristas(i) = New clAvisoArriboManiobrista

                    gobjManiobristas(i).nidavisoarribo = ""
                    gobjManiobristas(i).nidempresa = gridSeleccion_Maniobrista.Rows(i).Cells("NID").Value.ToString
                    gobjManiobristas(i).nombre_maniobrista = gridSeleccion_Maniobrista.Rows(i).Cells("NOMBRE").Value.ToString
                Next
                gobjAvisoDeArribo.Maniobristas = gobjManiobristas
            End If
            '////////////////////////////////////////////////////////
            '// NAVIERAS
            '////////////////////////////////////////////////////////
            If gridSeleccion_Naviera.Rows.Count > 0 Then
                ' Shipping line rows read the NAVIERA column as the company id and NOM_NAVIERA as
                ' the name.
                lintArregloSize = gridSeleccion_Naviera.Rows.Count - 1
                ReDim gobjNavieras(lintArregloSize)

                For i = 0 To gridSeleccion_Naviera.Rows.Count - 1
                    gobjNavieras(i) = New clAvisoArriboNaviera

                    gobjNavieras(i).nidavisoarribo = ""
                    gobjNavieras(i).nidempresa = gridSeleccion_Naviera.Rows(i).Cells("NAVIERA").Value.ToString
                    gobjNavieras(i).nombre_naviera = gridSeleccion_Naviera.Rows(i).Cells("NOM_NAVIERA").Value.ToString
                Next
                gobjAvisoDeArribo.Navieras = gobjNavieras

            End If
            '////////////////////////////////////////////////////////
            '// ARCHIVOS ANEXOS
            '////////////////////////////////////////////////////////
            If gridArchivos.Rows.Count > 0 Then
                ' Attachment rows become clDocumentoAnexo objects linked to the parent document.
                lintArregloSize = gridArchivos.Rows.Count - 1
                ReDim gobjAnexos(lintArregloSize)
                For i = 0 To gridArchivos.Rows.Count - 1
                    gobjAnexos(i) = New clDocumentoAnexo

                    ' The file cell is assigned as its raw Value, not as ToString, so its content
                    ' type is kept.
                    gobjAnexos(i).archivo = gridArchivos.Rows(i).Cells("ARCHIVO").Value
                    ' Attachments link to the parent document id rather than to the notice id,
                    ' which does not exist yet.
                    gobjAnexos(i).niddocumento = gobjDocumento.nid
                    gobjAnexos(i).nidtipodearchivo = gridArchivos.Rows(i).Cells("TIPO").Value.ToString
                    gobjAnexos(i).descripcion = gridArchivos.Rows(i).Cells("DESCRIPCION").Value.ToString
                    gobjAnexos(i).nombrearchivo = gridArchivos.Rows(i).Cells("NOMBRE").Value.ToString
                Next

                gobjAvisoDeArribo.Anexos = gobjAnexos
            End If

            ' The notice id is cleared and the notice is linked to its parent before saving.
            gobjAvisoDeArribo.nid = ""
            gobjAvisoDeArribo.niddocumento = gobjDocumento.nid
            ' The notice is saved through the parent document. The returned string doubles as the
            ' new id on success.
            lstrResultado = gobjDocumento.generarDocumento(gobjAvisoDeArribo)

            ' Success is judged only by IsNumeric: a result such as "125" counts as success, and
            ' any message text counts as failure.
            If IsNumeric(lstrResultado) Then
                txtEstado.Text = gobjDocumento.nombre_estadodoc
                txtCodigo.Text = gobjDocumento.codigo
                gobjAvisoDeArribo.nid = lstrResultado

                ' Runs after gobjAvisoDeArribo.nid has been set to the new id.
                autoasignarDocumento()

                lbolRegreso = True
            Else
                ' The save returned a non-numeric result, so the notice is flagged as an error and
                ' the method returns False.
                gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
            End If
        Else
            ' The parent document had no id, so the same error state is set and no detail is
            ' saved.
            gEstadoDocumentoActual = enumEstadoDeDocumento.ErrorEnDocumento
        End If

        Return lbolRegreso
    End Function
#End Region

End Class
