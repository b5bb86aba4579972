' Loads data for the ConsultaSeleccion form from web services into in-memory data sets.
' actualizaDataSet creates the typed set held in gdsX from a type name, then fills it by catalogue
' name; mercancias is the filler defined here. actualizaDataSetDeCatalogos loads the catalogos.xml
' cache, passes it with the shared catalogue service to the filler chosen by gstrCatalogo, then
' writes it back and publishes it on FPrincipal. The fillers here make one service call each,
' treat a thrown call as no data, and handle their own errors so the caller carries on. mercancias
' only works after actualizaDataSet has assigned gdsX.
Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Late-bound holder for the typed set that actualizaDataSet created. If the type name matches
    ''' no case, the previous set is kept.
    ''' </summary>
    Private gdsX                    As Object

    Private Sub actualizaDataSet(ByVal pstrTipoDS As String, ByVal pstrCatalogo As String, ByVal pobjFiltro As Object)

        ' The cursor is restored after the Try rather than in a Finally; that line is still
        ' reached because the Catch handles every exception.
        Cursor = Cursors.WaitCursor

        Try

            'Inicializar DS
            Select Case pstrTipoDS
                Case "DS_edoCtaMercancia"
                    gdsX = New DS_edoCtaMercancia
                Case "DS_configuracion"
                    gdsX = New DS_configuracion
                    ' Only the configuration set is pre-filled, from configuracion.xml beside the
                    ' executable; a missing or unreadable file ends in the Catch.
                    gdsX.ReadXml(Application.StartupPath + "\configuracion.xml")
                Case "DS_CatalogosEJB"
                    gdsX = New DS_CatalogosEJB
            End Select

            'Cargar informacion
            Select Case pstrCatalogo
                ' Only MERCANCIAS and ClienteFacturacion load rows; any other catalogue name
                ' leaves the new set empty.
                Case "MERCANCIAS" : mercancias(pobjFiltro)

                Case "ClienteFacturacion" : clientesFacturacion(pobjFiltro)

            End Select

        Catch ex As Exception
            ' Nothing signals failure to callers; mercancias swallows its own errors, so this
            ' mostly covers failures in creating or reading the set.
            gdsX = Nothing
        End Try

        Cursor = Cursors.Default
    End Sub

    Private Sub empresas(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim i        As Integer
        Dim i2       As Integer
        Dim pIntento As Integer
        Dim dtsW     As WSEDIV2Catalogos.Empresas() = Nothing
        Dim values   As WSEDIV2Catalogos.ValidaUsuario = New WSEDIV2Catalogos.ValidaUsuario
        Dim pExiste  As Boolean = False

        Try

            'ASIGNACION DE PARAMETROS DEL USUARIO
            values.NEmpresa = PAR_DatosUsuario.NEmpresa
            values.nidempresa = PAR_DatosUsuario.nidempresa
            values.nidusuario = PAR_DatosUsuario.nidusuario
            values.NUsuario = PAR_DatosUsuario.NUsuario
            values.pass = PAR_DatosUsuario.pass
            values.patente = PAR_DatosUsuario.patente
            values.usuario = PAR_DatosUsuario.usuario

            'TRAER INFORMACION
            pDsc.EMPRESAS.Clear()
            ' Clear followed by AcceptChanges empties the table with no pending deletions, so it
            ' is rebuilt only from the reply; if the call fails, the table stays empty.
            pDsc.EMPRESAS.AcceptChanges()

            ' A single attempt: Exit For stops on a non-null reply, and a thrown call counts as no
            ' reply.
            For pIntento = 1 To 1
                Try
                    ' i2 is never assigned, so the second argument is always "0".
                    dtsW = pWs.Empresas(values, i2.ToString)
                    If dtsW IsNot Nothing Then Exit For
                Catch ex As Exception
                    dtsW = Nothing
                End Try

            Next

            If Not dtsW Is Nothing Then
                For i = 0 To dtsW.Length - 1
                    pExiste = False
                    ' Duplicates are checked on the decrypted NID: if the reply lists one company
                    ' twice, only the first is added.
                    Dim rowB As Data.DataRow() = pDsc.EMPRESAS.Select("NID='" & DesEncriptado(dtsW(i).nid, pVariantePassword) & "'")
                    If rowB IsNot Nothing AndAlso rowB.Length > 0 Then
                        pExiste = True
                    End If

                    If Not pExiste Then
                        ' Every field is decrypted with pVariantePassword before storage, so the
                        ' table holds decrypted values.
                        pDsc.EMPRESAS.AddEMPRESASRow(DesEncriptado(dtsW(i).nid, pVariantePassword), DesEncriptado(dtsW(i).nombre, pVariantePassword), DesEncriptado(dtsW(i).sip_patente, pVariantePassword), DesEncriptado(dtsW(i).sip_naviera, pVariantePassword), DesEncriptado(dtsW(i).sip_maniobrista, pVariantePassword), DesEncriptado(dtsW(i).recinto, pVariantePassword))
                        pDsc.EMPRESAS.AcceptChanges()
                    End If

                Next
                dtsW = Nothing
            End If

        Catch ex As Exception
            MessageBox.Show("Problema con el catalogo de empresas")
        End Try
    End Sub

    Private Sub actualizaDataSetDeCatalogos(ByVal pstrFiltroID As String, ByVal pstrFiltroID2 As String, ByVal pstrTipoConsulta As String)
        Dim DS_Catalogos As Catalogos = New Catalogos
        Dim pstrPathXML As String = Application.StartupPath & "\catalogos.xml"

        Try
            ' 120000 ms gives each catalogue call up to two minutes.
            WS_WSEDIV2Catalogos.Timeout = 120000
            ' The existing cache is loaded first so catalogues fetched here are merged into it. If
            ' the file is missing, the exception is caught and reported, and nothing is written.
            DS_Catalogos.ReadXml(pstrPathXML, XmlReadMode.IgnoreSchema)

            Cursor = Cursors.WaitCursor

            ' Dispatch uses the field gstrCatalogo, not a parameter; the filter arguments only
            ' reach BUQUESPROGRAMADOSPORID.
            Select Case gstrCatalogo
                Case "BUQUESPROGRAMADOS" : buquesProgramados(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "BUQUESPROGRAMADOS_ATRACADOS" : buquesProgramados_Atracados(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "BUQUESPROGRAMADOSPORID" : buquesProgramadosPorID(DS_Catalogos, WS_WSEDIV2Catalogos, pstrFiltroID, pstrFiltroID2, pstrTipoConsulta)
                ' BUQUES first appends new ships, then runs the update step on the same set.
                Case "BUQUES" : buques(DS_Catalogos, WS_WSEDIV2Catalogos) : buquesActualizacion(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "EMP_MANIOBRISTAS" : emp_maniobristas(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "MUELLES" : muelles(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "PAISES" : paises(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "PUERTOS" : puertos(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "EMP_REMOLCADORES" : emp_remolcadores(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "EMPRESAS" : empresas(DS_Catalogos, WS_WSEDIV2Catalogos)
                Case "EJBDocumentos" : ObtieneDocumentos("1", "")
            End Select
            ' EJBDocumentos leaves the cache untouched; the file is rewritten only after catalogue
            ' fillers.
            If Not gstrCatalogo.Equals("EJBDocumentos") Then
                DS_Catalogos.WriteXml(pstrPathXML, XmlWriteMode.IgnoreSchema)
                FPrincipal.DS_CATALOGOS = New Catalogos
                FPrincipal.DS_CATALOGOS.ReadXml(pstrPathXML, XmlReadMode.IgnoreSchema)
                FPrincipal.DS_CATALOGOS = New Catalogos
                ' FPrincipal.DS_CATALOGOS ends up referencing this merged set itself, replacing
                ' the copy just read back from the file.
                FPrincipal.DS_CATALOGOS = DS_Catalogos
                DS_Catalogos = Nothing
            End If

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show("Problema al actualizar los catalogos")
        End Try

    End Sub

    Private Sub mercancias(ByVal pobjFiltro As Object)
        Dim dtsW                As WSEDIV2Control.Mercancia() = Nothing
        Dim values              As New WSEDIV2Control.ValidaUsuario
        Dim intento             As Integer = 0
        Dim pSaldoCant As Double = 0
        Dim pSaldoPeso As Double = 0
        Dim pstrEstado As String

        Try

            values = PAR_DatosUsuario

            For intento = 1 To 1
                Try
                    ' pobjFiltro is passed to the service unchanged.
                    dtsW = WS_WSEDIV2Control.ObtieneMercancia(values, pobjFiltro)
                Catch ex As Exception
                    dtsW = Nothing
                End Try

                If Not dtsW Is Nothing Then Exit For
            Next

            ' Rows are cleared whatever the reply, so a failed call leaves an empty table rather
            ' than stale rows.
            gdsX.MERCANCIAS.Clear()
            gdsX.AcceptChanges()

            If Not dtsW Is Nothing Then

                For i As Integer = 0 To dtsW.Length - 1

                    ' Prefixing "0" makes an empty value read as zero, and VB converts the strings
                    ' to numbers for the subtraction: cantidad "10" and cantidad_fact "4" give
                    ' "010" - "04" = 6.
                    pSaldoCant = CStr("0" + dtsW(i).cantidad) - CStr("0" + dtsW(i).cantidad_fact)
                    pSaldoPeso = CStr("0" + dtsW(i).peso) - CStr("0" + dtsW(i).peso_fact)

                    pstrEstado = "Pendiente de Pago"
                    ' Both balances must be used up: quantity fully billed but 2.5 of peso left
                    ' still yields "Pendiente de Pago".
                    If pSaldoCant <= 0 And pSaldoPeso <= 0 Then
                        pstrEstado = "Facturada"
                    End If

                    ' The leading False fills the first column unchecked; the computed state goes
                    ' in the last column.
                    gdsX.MERCANCIAS.AddMERCANCIASRow(False, dtsW(i).vid, dtsW(i).vid_exportacion, dtsW(i).buque, dtsW(i).nombre_buque, dtsW(i).tipo_maniobra, dtsW(i).id_mcia, dtsW(i).puerto, dtsW(i).naviera, dtsW(i).ag_aduanal, dtsW(i).cliente_facturar, dtsW(i).rfc_cliente, dtsW(i).f_zarpe, dtsW(i).h_zarpe, dtsW(i).f_entrega, dtsW(i).h_entrega, dtsW(i).embalaje, dtsW(i).desc_embalaje, dtsW(i).marca, dtsW(i).desc_mcia, dtsW(i).ptda_mcia, dtsW(i).cantidad, dtsW(i).peso, dtsW(i).ptda_cont, dtsW(i).num_cont, dtsW(i).sello, dtsW(i).estado, dtsW(i).capacidad, dtsW(i).cantidad_fact, dtsW(i).peso_fact, pstrEstado)

                Next

                gdsX.AcceptChanges()

            End If

            gdsX.AcceptChanges()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub buques(ByRef pDsc As Catalogos, ByRef pWs As WSEDIV2Catalogos.EdiCatalogos)
        Dim i As Integer
        Dim j As Integer
        Dim dtsW() As WSEDIV2Catalogos.Buques = Nothing
        Dim max As Integer = 0

        Try
            ' The buque of the last row in Select() order becomes the key sent to the service,
            ' converted implicitly to Integer; with an empty table it stays 0.
            Dim filas() As Data.DataRow = pDsc.BUQUES.Select()
            max = 0
            If pDsc.BUQUES.Count > 0 Then
                max = pDsc.BUQUES.Count - 1
                max = filas(max).Item("buque")
            End If

            For j = 1 To 1
                Try
                    dtsW = pWs.Buques(max.ToString, PAR_ControlMensajes.ParametroNuevo)
                    If dtsW IsNot Nothing Then Exit For
                Catch ex As Exception
                    dtsW = Nothing
                End Try

            Next

            If Not dtsW Is Nothing Then
                ' Math.Max keeps Maximum at 0 for an empty reply; with 5 ships Maximum is 4, and
                ' the fifth PerformStep leaves the bar at 4 because it clamps at its maximum.
                tStripProgBar.Maximum = Math.Max(0, dtsW.Length - 1)
                tStripProgBar.Value = 0
                tStripProgBar.Step = 1

                For i = 0 To dtsW.Length - 1
                    ' Rows are appended with no duplicate check, unlike empresas.
                    pDsc.BUQUES.AddBUQUESRow(dtsW(i).buque, dtsW(i).desc_buque, dtsW(i).pais, dtsW(i).nom_pais, dtsW(i).tipo_buq, dtsW(i).calado, dtsW(i).eslora, dtsW(i).ganchos, dtsW(i).trb, dtsW(i).manga, dtsW(i).puntal, dtsW(i).num_serie, dtsW(i).numeral, dtsW(i).trn, dtsW(i).mmsi)
                    pDsc.BUQUES.AcceptChanges()
                    tStripProgBar.PerformStep()

                Next

                pDsc.AcceptChanges()

            End If
        Catch ex As Exception
            ' Errors are shown but not rethrown, so actualizaDataSetDeCatalogos still writes the
            ' cache afterwards.
            MessageBox.Show("Problema con el catalogo de buques")
        End Try
    End Sub

End Class
