' Loads the data behind a catalog-selection grid form and sets up its binding. Init picks the
' source from the origin and dataset type: a web-service refresh that rewrites the local
' catalogos.xml, a dataset filled from the service, a local XML file, or a dataset already in
' memory. It then points bindingCatalogo at the chosen table, configures the columns, and turns
' the refresh button on only when the grid has rows. gstrCatalogo must be set before the catalog
' refresh runs, because actualizaDataSetDeCatalogos picks its work from that field. Option Compare
' Text makes the = and Select Case string tests here case-insensitive.
Option Compare Text


Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Entry point for the form. It needs gstrCatalogo and the filters first, then the data source,
    ''' then DataMember, and the columns last.
    ''' </summary>
    Public Sub Init(ByVal pstrCatalogo As String, ByVal pstrOrigen As String, ByVal pstrFiltroID As String, _
                      ByVal pstrFiltroID2 As String, ByVal pstrTipoDS As String, ByVal pstrTipoconsulta As String, ByVal pstrParentID As String, Optional ByVal pobjFiltro As Object = Nothing)

        ' Set before the WS refresh below, because actualizaDataSetDeCatalogos dispatches on
        ' gstrCatalogo rather than on its parameters.
        gstrCatalogo = pstrCatalogo
        gstrFiltroParentID = pstrParentID
        'parametro necesario para la función de actualización de datos
        ppstrFiltro1 = pstrFiltroID

        ' Only a "WS" origin contacts the service. Other origins rely on files or datasets that
        ' are already loaded.
        If pstrOrigen = "WS" Then
            If pstrTipoDS = "CATALOGOS" Or pstrTipoDS = "DS_EDICONTROL" Then
                actualizaDataSetDeCatalogos(pstrFiltroID, pstrFiltroID2, pstrTipoconsulta)
            Else
                actualizaDataSet(pstrTipoDS, pstrCatalogo, pobjFiltro)
            End If
        End If

        ' String.Equals is ordinal and case-sensitive whatever Option Compare says, so these
        ' branches match the type name exactly, while the = test for "CATALOGOS" ignores case.
        If pstrTipoDS.Equals(PAR_ControlMensajes.DataSetTipoClientes) Then
            ' The source is cleared first, so a missing file leaves the grid unbound and
            ' configurarColumnas is skipped.
            bindingCatalogo.DataSource = Nothing
            If existeArchivo(PAR_DIRECTORIOROOT & "\clientes.xml") Then
                dsclientes.ReadXml(PAR_DIRECTORIOROOT & "\clientes.xml", XmlReadMode.IgnoreSchema)
                bindingCatalogo.DataSource = dsclientes
            End If
        ElseIf pstrTipoDS.Equals("EMPLEADO_AA") Then
            bindingCatalogo.DataSource = Nothing
            If existeArchivo(PAR_DIRECTORIOROOT & "\empleadoaduanal.xml") Then
                gdsempleadosAA.ReadXml(PAR_DIRECTORIOROOT & "\empleadoaduanal.xml", XmlReadMode.IgnoreSchema)
                bindingCatalogo.DataSource = gdsempleadosAA
            End If
        ElseIf pstrTipoDS.Equals("CHOFERES") Then
            bindingCatalogo.DataSource = Nothing
            If existeArchivo(PAR_DIRECTORIOROOT & "\transportistas.xml") Then
                gdsTransportistas.ReadXml(PAR_DIRECTORIOROOT & "\transportistas.xml", XmlReadMode.IgnoreSchema)
                Me.bindingCatalogo.DataSource = gdsTransportistas
            End If
        ElseIf pstrTipoDS.Equals("DS_EDICONTROL") Then
            bindingCatalogo.DataSource = dsEdC
        ElseIf pstrTipoDS.Equals("DS_CatalogosEJB") Then
            Me.bindingCatalogo.DataSource = gdsX
            bindingCatalogo.DataMember = gstrCatalogo

        ElseIf pstrTipoDS = "CATALOGOS" Then
            ' A WS origin has already rewritten catalogos.xml and replaced DS_CATALOGOS, so the
            ' file is read again only for other origins.
            If pstrOrigen <> "WS" AndAlso existeArchivo(Application.StartupPath & "\catalogos.xml") Then DS_CATALOGOS.ReadXml(Application.StartupPath & "\catalogos.xml", XmlReadMode.IgnoreSchema)
            Me.bindingCatalogo.DataSource = DS_CATALOGOS
        Else
            ' Any other type name builds gdsX here. For a WS origin this is a second call after
            ' the one above. If it fails, gdsX is Nothing and the grid stays unbound.
            actualizaDataSet(pstrTipoDS, pstrCatalogo, pobjFiltro)
            If gdsX IsNot Nothing Then
                bindingCatalogo.DataSource = gdsX
            End If
        End If
        'ESTO ES NECESARIO POR CAMBIO DE NOMBRE DE CATALOGO
        If pstrCatalogo.Equals("BUQUESPROGRAMADOS_ATRACADOS") Then
            ' The BUQUESPROGRAMADOS_ATRACADOS catalog has no table of its own and is shown through
            ' the BUQUESPROGRAMADOS table.
            bindingCatalogo.DataMember = "BUQUESPROGRAMADOS"
        Else
            bindingCatalogo.DataMember = gstrCatalogo
        End If

        If bindingCatalogo.DataSource IsNot Nothing Then
            configurarColumnas()
        End If
        ' Zero rows, including the unbound case, leaves the refresh button disabled.
        gintNumRegistros = gridCatalogo.Rows.Count
        Me.tlbarBtnActualizar.Enabled = False
        If gintNumRegistros > 0 Then
            Me.tlbarBtnActualizar.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Only a "DS" origin enables the refresh button and makes it visible. Any other origin just
    ''' disables it.
    ''' </summary>
    Private Sub habilitaBotones(ByVal pstrOrigen As String)
        Me.tlbarBtnActualizar.Enabled = False
        If pstrOrigen = "DS" Then
            Me.tlbarBtnActualizar.Enabled = True
            Me.tlbarBtnActualizar.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a new typed dataset in gdsX by type name, then fills it for the given catalog. Any
    ''' exception sets gdsX to Nothing, which Init checks before binding.
    ''' </summary>
    Private Sub actualizaDataSet(ByVal pstrTipoDS As String, ByVal pstrCatalogo As String, ByVal pobjFiltro As Object)


        Me.Cursor = Cursors.WaitCursor
        Try

            ' A type name with no match leaves gdsX as it was before the call.
            Select Case pstrTipoDS
                Case "DS_edoCtaMercancia"
                    gdsX = New DS_edoCtaMercancia

                Case "DS_configuracion"
                    gdsX = New DS_configuracion
                    gdsX.ReadXml(PAR_DIRECTORIOROOT & "\configuracion.xml")
                Case "DS_CatalogosEJB"

                    gdsX = New DS_CatalogosEJB

            End Select

            Select Case pstrCatalogo
                Case "MERCANCIAS"
                    mercancias(pobjFiltro)
                Case "ClienteFacturacion"
                    clientesFacturacion(pobjFiltro)
            End Select

        Catch ex As Exception
            gdsX = Nothing
        End Try

        ' The catch block does not rethrow, so the cursor is restored on both paths.
        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Reads the cached catalogos.xml, lets the helper chosen by gstrCatalogo merge service data
    ''' into it, then writes it back and makes it DS_CATALOGOS. A missing or unreadable file raises
    ''' into the catch, so the user sees the generic message and nothing is written.
    ''' </summary>
    Private Sub actualizaDataSetDeCatalogos(ByVal pstrFiltroID As String, ByVal pstrFiltroID2 As String, ByVal pstrTipoConsulta As String)

        Dim dsc As Catalogos
        Dim strarchivo As String
        dsc = New Catalogos
        strarchivo = Application.StartupPath & "\catalogos.xml"
        Try
            ' Sets a 120000 ms (two minute) limit on each call through this service proxy.
            WS_WSEDIV2Catalogos.Timeout = 120000
            dsc.ReadXml(strarchivo, XmlReadMode.IgnoreSchema)
            Me.Cursor = Cursors.WaitCursor
            Select Case gstrCatalogo
                Case "BUQUESPROGRAMADOS"
                    buquesProgramados(dsc, WS_WSEDIV2Catalogos)
                Case "BUQUESPROGRAMADOS_ATRACADOS"
                    buquesProgramados_Atracados(dsc, WS_WSEDIV2Catalogos)
                Case "BUQUESPROGRAMADOSPORID"
                    buquesProgramadosPorID(dsc, WS_WSEDIV2Catalogos, pstrFiltroID, pstrFiltroID2, pstrTipoConsulta)
                Case "BUQUES"
                    buques(dsc, WS_WSEDIV2Catalogos)
                    ' BUQUES makes two service passes: new ships first, then updates. buques
                    ' catches its own errors, so the second pass runs even if the first fails.
                    buquesActualizacion(dsc, WS_WSEDIV2Catalogos)
                Case "EMP_MANIOBRISTAS"
                    emp_maniobristas(dsc, WS_WSEDIV2Catalogos)
                Case "MUELLES"
                    muelles(dsc, WS_WSEDIV2Catalogos)
                Case "PAISES"
                    paises(dsc, WS_WSEDIV2Catalogos)
                Case "PUERTOS"
                    puertos(dsc, WS_WSEDIV2Catalogos)
                Case "EMP_REMOLCADORES"
                    emp_remolcadores(dsc, WS_WSEDIV2Catalogos)
                Case "DOCUMENTOS"
                    ObtieneDocumentos("1", "")
                Case "EJBDocumentos"
                    ObtieneDocumentos("1", "")
            End Select
            ' EJBDocumentos results are not saved to catalogos.xml. Every other catalog,
            ' DOCUMENTOS included, is written back.
            If gstrCatalogo.Equals("EJBDocumentos") = False Then
                dsc.WriteXml(strarchivo, XmlWriteMode.IgnoreSchema)
                DS_CATALOGOS = New Catalogos
                DS_CATALOGOS.ReadXml(strarchivo, XmlReadMode.IgnoreSchema)
                DS_CATALOGOS = New Catalogos
                DS_CATALOGOS = dsc
                dsc = Nothing
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("Problema al actualizar los catalogos")
        End Try
    End Sub

    ''' <summary>
    ''' Fills gdsX.MERCANCIAS from the control service and derives a status for each row. Every
    ''' error is swallowed, so a failure leaves the table in whatever state it reached.
    ''' </summary>
    Private Sub mercancias(ByVal pobjFiltro As Object)

        Dim valores As WSEDIV2Control.Mercancia() = Nothing
        Dim usr As New WSEDIV2Control.ValidaUsuario
        Dim intIntentos As Integer = 0
        Dim dblqty As Double = 0
        Dim dblpeso As Double = 0
        Dim strEstadoMcia As String

        Try
            usr = PAR_DatosUsuario
            ' The loop body runs exactly once. A service exception just leaves valores as Nothing.
            For intIntentos = 1 To 1
                Try
                    valores = WS_WSEDIV2Control.ObtieneMercancia(usr, pobjFiltro)
                Catch ex As Exception
                    valores = Nothing
                End Try
                If valores IsNot Nothing Then
                    Exit For
                End If
            Next
            ' The table is cleared even when the service returned nothing, so a failed fetch shows
            ' an empty grid rather than old rows.
            gdsX.MERCANCIAS.Clear()
            gdsX.AcceptChanges()
            If valores IsNot Nothing Then

                For intIntentos = 0 To valores.Length - 1
                    ' Prefixing "0" lets an empty string parse as 0, and leading zeros do not
                    ' change the value. For example, cantidad "10" and cantidad_fact "" give 10 -
                    ' 0 = 10 still to invoice.
                    dblqty = (CDbl("0" & valores(intIntentos).cantidad) - CDbl("0" & valores(intIntentos).cantidad_fact))
                    dblpeso = (CDbl("0" & valores(intIntentos).peso) - CDbl("0" & valores(intIntentos).peso_fact))

                    strEstadoMcia = "Pendiente de Pago"
                    ' A row is "Facturada" only when neither quantity nor weight remains. For
                    ' example, qty 0 with peso "5" against peso_fact "" stays "Pendiente de Pago".
                    If dblqty <= 0 And dblpeso <= 0 Then
                        strEstadoMcia = "Facturada"
                    End If
                    gdsX.MERCANCIAS.AddMERCANCIASRow(False, valores(intIntentos).vid, valores(intIntentos).vid_exportacion, valores(intIntentos).buque, _
                       valores(intIntentos).nombre_buque, valores(intIntentos).tipo_maniobra, valores(intIntentos).id_mcia, _
                       valores(intIntentos).puerto, valores(intIntentos).naviera, valores(intIntentos).ag_aduanal, valores(intIntentos).cliente_facturar, _
                       valores(intIntentos).rfc_cliente, valores(intIntentos).f_zarpe, valores(intIntentos).h_zarpe, valores(intIntentos).f_entrega, _
                       valores(intIntentos).h_entrega, valores(intIntentos).embalaje, valores(intIntentos).desc_embalaje, valores(intIntentos).marca, _
                       valores(intIntentos).desc_mcia, valores(intIntentos).ptda_mcia, valores(intIntentos).cantidad, valores(intIntentos).peso, _
                       valores(intIntentos).ptda_cont, valores(intIntentos).num_cont, valores(intIntentos).sello, _
                        valores(intIntentos).estado, valores(intIntentos).capacidad, valores(intIntentos).cantidad_fact, valores(intIntentos).peso_fact, strEstadoMcia)

                Next
                gdsX.AcceptChanges()
            End If

            gdsX.AcceptChanges()

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Adds to pDsc.BUQUES only ships the service returns after the last cached buque id, so
    ''' repeated refreshes grow the cache in steps.
    ''' </summary>
    Private Sub buques(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)

        Dim valores As WSEDIV2Catalogos.Buques() = Nothing
        Dim intIntentos As Integer = 0
        Dim drs As DataRow()

        Dim intUltimo As Integer = 0

        Try

            ' Select() with no arguments returns the rows in the table's order, so the last
            ' element is the most recently stored row.
            drs = pDsc.BUQUES.Select()
            intUltimo = 0
            If pDsc.BUQUES.Count > 0 Then
                intUltimo = pDsc.BUQUES.Count - 1
                ' Starts at 0 for an empty table. Otherwise it takes the last row's buque value,
                ' which must convert to Integer or the catch below fires.
                intUltimo = drs(intUltimo).Item("buque")
            End If

            For intIntentos = 1 To 1
                Try
                    valores = pWs.Buques(intUltimo.ToString, PAR_ControlMensajes.ParametroNuevo)
                    If valores IsNot Nothing Then
                        Exit For
                    End If
                Catch ex As Exception
                    valores = Nothing
                End Try
            Next

            If valores IsNot Nothing Then
                ' Math.Max keeps the maximum at 0 or above when the service returns an empty
                ' array.
                Me.tStripProgBar.Maximum = Math.Max(valores.Length - 1, 0)
                Me.tStripProgBar.Value = 0
                Me.tStripProgBar.Step = 1
                For intIntentos = 0 To valores.Length - 1
                    pDsc.BUQUES.AddBUQUESRow _
                    (valores(intIntentos).buque, valores(intIntentos).desc_buque, valores(intIntentos).pais, valores(intIntentos).nom_pais, valores(intIntentos).tipo_buq, _
                    valores(intIntentos).calado, valores(intIntentos).eslora, valores(intIntentos).ganchos, valores(intIntentos).trb, valores(intIntentos).manga, _
                    valores(intIntentos).puntal, valores(intIntentos).num_serie, valores(intIntentos).numeral, valores(intIntentos).trn, valores(intIntentos).mmsi)
                    ' Each added row is accepted at once, so all rows in the table are marked
                    ' unchanged.
                    pDsc.BUQUES.AcceptChanges()
                    Me.tStripProgBar.PerformStep()
                Next
                pDsc.AcceptChanges()
            End If
        Catch ex As Exception
            ' The error is shown here and not rethrown, so the caller goes on to write the catalog
            ' file with any rows added before the failure.
            MessageBox.Show("Problema con el catalogo de buques")
        End Try
    End Sub


End Class
