' Lets the user pick a row from a grid and hands selected cell values back to the caller. Picking
' a row, by double-click or through seleccionaRegistro, copies the cells named in gcolRetorno into
' a fresh gcolValoresDeRetorno and closes the form, so callers read that collection after the form
' has closed. The refresh button reloads the catalogue data and rebinds bindingCatalogo to the
' table named by gstrCatalogo. ObtieneDocumentos instead fills dsEdC.EJBDocumentos from the
' document web service, passing fields through DesEncriptado, and binds the grid to that table.
' Option Compare Text makes = and <> on strings case-insensitive here, but .Equals calls stay
' case-sensitive.
Option Compare Text
Imports System.Globalization
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win

Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns values from the row under the cursor. gcolRetorno is a 1-based Collection of cell
    ''' keys; for example, with two keys the result holds two strings in the same order. If
    ''' gcolRetorno is Nothing, the double-click does nothing and the form stays open.
    ''' </summary>
    Private Sub gridCatalogo_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles gridCatalogo.DoubleClickRow
        If Not gcolRetorno Is Nothing Then
            ' A new collection is created on each pick, so values from an earlier selection never
            ' carry over.
            gcolValoresDeRetorno = New Collection

            For i As Integer = 1 To gcolRetorno.Count
                gcolValoresDeRetorno.Add(gridCatalogo.ActiveRow.Cells(gcolRetorno.Item(i)).Value.ToString)
            Next

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Public way to pick without user input. It always reads Rows(0), the first row in the grid,
    ''' not the active row, so the grid must hold at least one row.
    ''' </summary>
    Public Sub seleccionaRegistro()
        ' Moves focus to the grid before the values are read and the form closes.
        gridCatalogo.Select()
        If Not gcolRetorno Is Nothing Then
            gcolValoresDeRetorno = New Collection

            For i As Integer = 1 To gcolRetorno.Count
                gcolValoresDeRetorno.Add(gridCatalogo.Rows(0).Cells(gcolRetorno.Item(i)).Value.ToString)
            Next

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Reloads the data, then rebinds the grid. Any exception from the reload or rebinding is shown
    ''' to the user and the form stays open.
    ''' </summary>
    Private Sub tlbarBtnActualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnActualizar.Click
        Try
            ' Both reloads run with three empty arguments before the binding below reads
            ' FPrincipal.DS_CATALOGOS.
            actualizaDataSet("", "", "")
            actualizaDataSetDeCatalogos("", "", "")

            bindingCatalogo.DataSource = FPrincipal.DS_CATALOGOS
            ' String.Equals is ordinal, so only this exact upper-case name is mapped to the
            ' BUQUESPROGRAMADOS table; every other name is used directly as the DataMember.
            If gstrCatalogo.Equals("BUQUESPROGRAMADOS_ATRACADOS") Then
                bindingCatalogo.DataMember = "BUQUESPROGRAMADOS"
            Else
                bindingCatalogo.DataMember = gstrCatalogo
            End If

            ' Runs after DataMember is set, so it acts on the columns of the newly bound table.
            configurarColumnas()
            MsgBox("Catálogo Actualizado")
        Catch ex As Exception
            MessageBox.Show("Error al actualizar el catálogo: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing this way leaves gcolValoresDeRetorno as it was; it is neither cleared nor refilled.
    ''' </summary>
    Private Sub tlbarBtnCerrar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlbarBtnCerrar.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Loads documents from the web service into dsEdC.EJBDocumentos and binds the grid to that
    ''' table. pTipoMovimiento narrows the query only when it is not empty. pVariantePassword is
    ''' passed to each DesEncriptado call. glstDocumentos is rebuilt with one entry per document,
    ''' holding only its nid.
    ''' </summary>
    Private Sub ObtieneDocumentos(ByVal pTipoMovimiento As String, ByVal pVariantePassword As String)

        Dim pFiltro As New WSEDIV2ControlEJB.ClsDocumentoConsultaFiltro
        Dim lstDocumentoTMP() As WSEDIV2ControlEJB.ClsDocumentoConsulta = Nothing 'Arreglo de Objetos de Documentos
        Dim lstVal() As WSEDIV2ControlEJB.ClsValidaUsuario = Nothing  'Arreglo de Objetos de Validacion de Usuario

        Dim strDesbuque As String
        Dim strDescodigo As String
        Dim strDesdescripcion As String
        Dim strDesfolio_entrada As String
        Dim strDesnid_especifico As String
        Dim strDesnid_autoasignado As String
        Dim strDesnombre_autoasignado As String
        Dim strDesnombre_buque As String
        Dim strDesfolios_deposito As String
        Dim strDescontenedores As String
        Dim strDesarticulo As String
        Dim strDesasunto As String
        Dim strDesasuntoeta As String
        Dim strDeseta As String
        Dim strDesvid As String
        Dim strDesvioffset As String
        Dim lintMaxLoops As Integer = 0
        Dim lhabilitado As Boolean = False
        Dim lintCont As Integer = 0
        Dim strAsuntoeta As String = ""
        Dim strDeseta_Convertida As String = ""
        Dim strRFCCliente As String
        Dim strNombreCliente As String

        ' Every filter field gets a default first; the block inside Try then overrides the
        ' creation window, companies, document type, movement type and filtroAvanzado.
        pFiltro.administrador = "0"
        pFiltro.buque = ""
        pFiltro.codigo = ""
        pFiltro.creacionInicio = ""
        pFiltro.creacionFin = ""
        pFiltro.empresaEmisora = ""
        pFiltro.empresaConsulta = ""
        pFiltro.estado = ""
        pFiltro.etaFin = ""
        pFiltro.etaInicio = ""
        pFiltro.evento = "C"
        pFiltro.filtroAvanzado = "0"

        pFiltro.folioEntradaFin = ""
        pFiltro.folioEntradaInicio = ""

        pFiltro.nombreBuque = ""
        pFiltro.tipoDocumento = ""
        pFiltro.viaje = ""

        pFiltro.rfcCliente_solicitud = ""
        pFiltro.foliosDeposito_solicitud = ""
        pFiltro.contendores_solicitud = ""
        pFiltro.tipomovimiento = ""

        Dim dateFecha As Date

        Try
            dateFecha = dateFecha

            ' The creation window runs from 60 days before now to one day after now, formatted as
            ' yyyy-MM-dd HH:mm:ss.
            pFiltro.creacionInicio = Format(Date.Now.AddDays(-60), "yyyy-MM-dd HH:mm:ss")
            pFiltro.creacionFin = Format((Date.Now.AddDays(1)), "yyyy-MM-dd HH:mm:ss")

            lhabilitado = True ' debe abrir el filtro True
            pFiltro.evento = "C"
            ' Both the issuing and querying company come from the logged-in user's nidempresa.
            pFiltro.empresaEmisora = PAR_ValidaUsuario.nidempresa
            pFiltro.empresaConsulta = PAR_ValidaUsuario.nidempresa
            pFiltro.tipoDocumento = ppstrFiltro1
            If Not pTipoMovimiento.Equals("") Then
                pFiltro.tipomovimiento = pTipoMovimiento
            End If

            pFiltro.administrador = "0"
            pFiltro.filtroAvanzado = "1"

            If lhabilitado Then

                For lintMaxLoops = 1 To 1 'para asegurar que trabaje cuando no hay conexion

                    Try

                        ' A service exception is shown to the user and leaves the list as Nothing,
                        ' so the table is still cleared below and the grid ends up bound to an
                        ' empty table.
                        lstDocumentoTMP = WS_WSEDIV2ControlEJB.ObtieneDocumentos(pFiltro, PAR_ClsValidaUsuario, "")
                    Catch ex As Exception
                        lstDocumentoTMP = Nothing
                        MessageBox.Show(ex.Message)
                    End Try

                    If lstDocumentoTMP IsNot Nothing Then Exit For

                Next

                ' Old rows are cleared before any new rows are added, so a reload never mixes
                ' results from two queries.
                dsEdC.EJBDocumentos.Clear()
                If lstDocumentoTMP IsNot Nothing Then

                    ' For an empty result the length is 0, so ReDim gets 0 To -1 and
                    ' glstDocumentos becomes a zero-length array.
                    lintCont = lstDocumentoTMP.Length - 1

                    ReDim glstDocumentos(0 To lintCont)


                    For lintMaxLoops = 0 To lstDocumentoTMP.Length - 1
                        glstDocumentos(lintMaxLoops) = New clDocumento1 With {.nid = DesEncriptado(lstDocumentoTMP(lintMaxLoops).nid, pVariantePassword)}
                        ' Optional text fields that are Nothing or empty become "" instead of
                        ' being passed to DesEncriptado.
                        If lstDocumentoTMP(lintMaxLoops).asunto Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).asunto.ToString.Length = 0 Then
                            strDesasunto = ""
                        Else
                            strDesasunto = DesEncriptado(lstDocumentoTMP(lintMaxLoops).asunto, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).buque Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).buque.ToString.Length = 0 Then
                            strDesbuque = ""
                        Else
                            strDesbuque = DesEncriptado(lstDocumentoTMP(lintMaxLoops).buque, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).descripcion Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).descripcion.ToString.Length = 0 Then
                            strDesdescripcion = ""
                        Else
                            strDesdescripcion = DesEncriptado(lstDocumentoTMP(lintMaxLoops).descripcion, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).eta Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).eta.ToString.Length = 0 Then
                            strDeseta = ""
                        Else
                            strDeseta = DesEncriptado(lstDocumentoTMP(lintMaxLoops).eta, pVariantePassword)

                            strDeseta_Convertida = ""
                            ' Compared to "" under Option Compare Text. The parsed Date is stored
                            ' in a String, so it is turned back into text in the current culture's
                            ' format.
                            If Not lstDocumentoTMP(lintMaxLoops).eta = "" Then
                                ' NoCurrentDateDefault means a time-only value parses with the
                                ' date 1/1/0001 instead of today. Text that cannot be parsed
                                ' throws, which skips the remaining rows and the binding at the
                                ' end.
                                strDeseta_Convertida = Date.Parse(strDeseta, CultureInfo.CurrentCulture, DateTimeStyles.NoCurrentDateDefault)
                            End If

                        End If

                        If lstDocumentoTMP(lintMaxLoops).folio_Entrada Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).folio_Entrada.ToString.Length = 0 Then
                            strDesfolio_entrada = ""
                        Else
                            strDesfolio_entrada = DesEncriptado(lstDocumentoTMP(lintMaxLoops).folio_Entrada, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).vid Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).vid.ToString.Length = 0 Then
                            strDesvid = ""
                        Else
                            strDesvid = DesEncriptado(lstDocumentoTMP(lintMaxLoops).vid, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).nid_Especifico Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).nid_Especifico.ToString.Length = 0 Then
                            strDesnid_especifico = ""
                        Else
                            strDesnid_especifico = DesEncriptado(lstDocumentoTMP(lintMaxLoops).nid_Especifico, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).nid_Autoasignado Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).nid_Autoasignado.ToString.Length = 0 Then
                            strDesnid_autoasignado = ""
                        Else
                            strDesnid_autoasignado = DesEncriptado(lstDocumentoTMP(lintMaxLoops).nid_Autoasignado, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).nombre_Autoasignado Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).nombre_Autoasignado.ToString.Length = 0 Then
                            strDesnombre_autoasignado = ""
                        Else
                            strDesnombre_autoasignado = DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Autoasignado, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).nombre_Buque Is Nothing OrElse lstDocumentoTMP(lintMaxLoops).nombre_Buque.ToString.Length = 0 Then
                            strDesnombre_buque = ""
                        Else
                            strDesnombre_buque = DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Buque, pVariantePassword)
                        End If
                        ' From here on only Nothing is checked, so an empty string is still passed
                        ' to DesEncriptado.
                        If lstDocumentoTMP(lintMaxLoops).folios_Deposito Is Nothing Then
                            strDesfolios_deposito = ""
                        Else
                            strDesfolios_deposito = DesEncriptado(lstDocumentoTMP(lintMaxLoops).folios_Deposito, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).contenedores Is Nothing Then
                            strDescontenedores = ""
                        Else
                            strDescontenedores = DesEncriptado(lstDocumentoTMP(lintMaxLoops).contenedores, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).articulo Is Nothing Then
                            strDesarticulo = ""
                        Else
                            strDesarticulo = DesEncriptado(lstDocumentoTMP(lintMaxLoops).articulo, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).rfc_Cliente Is Nothing Then
                            strRFCCliente = ""
                        Else
                            strRFCCliente = DesEncriptado(lstDocumentoTMP(lintMaxLoops).rfc_Cliente, pVariantePassword)
                        End If
                        If lstDocumentoTMP(lintMaxLoops).nombre_Cliente Is Nothing Then
                            strNombreCliente = ""
                        Else
                            strNombreCliente = DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Cliente, pVariantePassword)
                        End If

                        If lstDocumentoTMP(lintMaxLoops).folio_Entrada Is Nothing Then
                            If String.IsNullOrEmpty(lstDocumentoTMP(lintMaxLoops).folio_Entrada) Then
                                strDesfolio_entrada = ""
                            Else
                                strDesfolio_entrada = DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Cliente, pVariantePassword)
                            End If
                        End If

                        With dsEdC

                            ' Arguments are positional and must follow the column order of
                            ' EJBDocumentos. The status column joins three values, as in "<estado>
                            ' por <empresa> Rol <rol>". usuario and password are stored as
                            ' received, without DesEncriptado.
                            .EJBDocumentos.AddEJBDocumentosRow(DesEncriptado(lstDocumentoTMP(lintMaxLoops).secuencia, pVariantePassword),
                               strDesbuque,
                              strDesnombre_buque,
                              strDeseta_Convertida,
                              strDesvid,
                              strDesfolio_entrada,
                              strDesasunto,
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).codigo, pVariantePassword),
                              strDesdescripcion,
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).fecha_Creacion, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nid, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nidempresa, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nidusuario, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).tipodocumento, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Tipo_Documento, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Empresa, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Usuario, pVariantePassword),
                              lstDocumentoTMP(lintMaxLoops).usuario,
                              lstDocumentoTMP(lintMaxLoops).password,
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nid_Estado_Proceso, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Estado_Doc, pVariantePassword) & " por " & DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Empresa_Estado, pVariantePassword) & " Rol " & DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Rolflujo, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nid_Empresa_Flujo, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Empresa_Estado, pVariantePassword),
                              strDesnid_autoasignado,
                              strDesnombre_autoasignado,
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nid_Rolflujo, pVariantePassword),
                              DesEncriptado(lstDocumentoTMP(lintMaxLoops).nombre_Rolflujo, pVariantePassword),
                              strDesnid_especifico, DesEncriptado(lstDocumentoTMP(lintMaxLoops).aduanaTipoMovimiento, pVariantePassword))

                        End With
                    Next lintMaxLoops

                    ' Marks the new rows as unchanged, so the loaded data does not show up as
                    ' pending changes.
                    dsEdC.EJBDocumentos.AcceptChanges()

                    ' tipoDocumento comes from ppstrFiltro1. When it is empty, the per-document
                    ' list is dropped, although the table keeps its rows.
                    If pFiltro.tipoDocumento = "" Then glstDocumentos = Nothing
                End If
                dsEdC.AcceptChanges()
                ' Binds the grid to the documents table rather than to a catalogue table, unlike
                ' the refresh button.
                bindingCatalogo.DataSource = dsEdC.EJBDocumentos
            Else
                MessageBox.Show("Debe colocar los filtros, verifique!")
            End If
        Catch ex As Exception
            ' Any other failure, such as a date that cannot be parsed, ends up here with one
            ' generic message. Rows already added stay in the table, but the binding above is
            ' skipped.
            MessageBox.Show("Error al momento de colocar los filtros, verifique!")
        End Try

    End Sub
End Class
