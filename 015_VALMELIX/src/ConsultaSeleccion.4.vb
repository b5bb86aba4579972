' Sets up the catalog lookup grid for whichever catalog gstrCatalogo names. For that catalog it
' sets the form caption and appends to gcolRetorno the column keys whose values the form passes
' back. It also hides or resizes columns in band 0 of gridCatalogo. For PUERTOS, SUCESOS and
' MODELOS it also narrows the rows with a Like filter on a parent column, using
' gstrFiltroParentID. The grid must already be bound, because every column is looked up by key. An
' exception ends the work at the failing statement, and the steps already done stay in place.
Imports Microsoft.Win32
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinToolbars
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing.PrinterSettings
Imports Infragistics.Win.UltraWinStatusBar

Partial Public Class ConsultaSeleccion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks one layout by the exact value of gstrCatalogo. A value that matches no Case leaves the
    ''' caption, gcolRetorno and the grid unchanged. Column visibility and the returned list are
    ''' separate: many keys are hidden in the grid yet still added to gcolRetorno, so their values
    ''' reach the caller without being shown. The method only ever adds, both to gcolRetorno and to
    ''' the filter conditions. Calling it a second time on the same form appends the same names and
    ''' conditions again.
    ''' </summary>
    Private Sub configurarColumnas()
        ' Every statement is wrapped, so a failure partway through a case leaves partial state
        ' with no error shown to the caller. The Add calls come before the grid changes in almost
        ' every case, so gcolRetorno is normally complete even if a later column lookup fails. In
        ' that situation only the remaining hide, width, caption or filter steps are lost.
        Try
            ' Each Case compares gstrCatalogo with literal keys. The spelling and casing of a key
            ' here must match the value the caller sets. For example, "EJBDocumentos" and
            ' "ClienteFacturacion" use mixed case, while most other keys are upper case.
            Select Case gstrCatalogo
                Case "AREAS"
                    Me.Text = "Cátalogo de Areas"
                    ' The order of the Add calls sets each name's position in gcolRetorno. A
                    ' caller that reads returned values by position depends on this order, so new
                    ' names belong at the end of a case's list.
                    Me.gcolRetorno.Add("AREA")
                    Me.gcolRetorno.Add("DESC_AREA")

                    ' AREA is hidden but was added to gcolRetorno above, so the code value is
                    ' still returned while the user only sees the 450-wide description column.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("AREA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESC_AREA").Width = 450

                ' Five names are returned here, but only AREA_ALM and DESC_AREA_ALM are resized.
                ' ALMACEN is returned and left at its default visibility and width.
                Case "AREAS_ALM"
                    Me.Text = "Cátalogo de Areas"
                    Me.gcolRetorno.Add("ALMACEN")
                    Me.gcolRetorno.Add("AREA_ALM")
                    Me.gcolRetorno.Add("DESC_AREA_ALM")
                    Me.gcolRetorno.Add("PAGA_ALMACENAJE")
                    Me.gcolRetorno.Add("DEPOSITO_AUTOS")
                    ' PAGA_ALMACENAJE and DEPOSITO_AUTOS are both returned and hidden. Their
                    ' values reach the caller even though the user never sees them.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAGA_ALMACENAJE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DEPOSITO_AUTOS").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("AREA_ALM").Width = 150
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESC_AREA_ALM").Width = 100

                ' Three names are returned. RFC, RESPONSABLE and REPRESENTANTE are hidden without
                ' being returned, so they exist only in the bound data. PATENTE is returned and
                ' stays visible at its default width.
                Case "AGENTE_ADUANAL"
                    Me.Text = "Cátalogo de Agentes Aduanales"
                    Me.gcolRetorno.Add("AG_ADUANAL")
                    Me.gcolRetorno.Add("NOM_AGENTE")
                    Me.gcolRetorno.Add("PATENTE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("AG_ADUANAL").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("RFC").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("RESPONSABLE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("REPRESENTANTE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOM_AGENTE").Width = 350

                ' Ten names are returned. NOM_PAIS is among them, while the PAIS column itself is
                ' hidden below. The caller receives the country name, not its code.
                Case "BUQUES"
                    Me.Text = "Cátalogo de Buques"
                    Me.gcolRetorno.Add("BUQUE")
                    Me.gcolRetorno.Add("DESC_BUQUE")
                    Me.gcolRetorno.Add("NOM_PAIS")
                    Me.gcolRetorno.Add("CALADO")
                    Me.gcolRetorno.Add("ESLORA")
                    Me.gcolRetorno.Add("MANGA")
                    Me.gcolRetorno.Add("TRB")
                    Me.gcolRetorno.Add("TRN")
                    Me.gcolRetorno.Add("NUMERAL")
                    Me.gcolRetorno.Add("MMSI")

                    ' The band must contain every key hidden below, including ones not returned
                    ' such as PAIS, TIPO_BUQ and NUM_SERIE. A missing key stops the case at that
                    ' line, and the caught exception skips the DESC_BUQUE width.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("BUQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAIS").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TIPO_BUQ").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NUM_SERIE").Hidden = True
                    ' NUMERAL and TRN are in the returned list but hidden here, so their values
                    ' travel to the caller without showing in the grid.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NUMERAL").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TRN").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESC_BUQUE").Width = 100
                ' Returns VID and NOMBUQUE and hides seven columns, among them BUQUE. VID is not
                ' touched, so it stays visible.
                Case "BUQUESATRACADOS"
                    Me.Text = "Cátalogo de Buques atracados"
                    Me.gcolRetorno.Add("VID")
                    Me.gcolRetorno.Add("NOMBUQUE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("BUQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("MUELLEPRO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAISORIGEN").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAISDESTINO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NAVIERA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("REGISTRO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ENMIENDA").Hidden = True
                ' Same returned pair as the berthed-ship catalog, VID and NOMBUQUE, but with a
                ' different set of hidden columns. The bound data for this catalog must have
                ' PAISBUQUE, TMANIFIESTO and TPLANEACION.
                Case "BUQUESFONDEADOS"
                    Me.Text = "Cátalogo de Buques Fondeados"
                    Me.gcolRetorno.Add("VID")
                    Me.gcolRetorno.Add("NOMBUQUE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("BUQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAISBUQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("REGISTRO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NAVIERA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TMANIFIESTO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TPLANEACION").Hidden = True
                ' Returns NID and DESCRIPCION. NID is hidden, so the user picks by description
                ' while the caller still gets the id.
                Case "BUQUESOPERACION"
                    Me.Text = "Cátalogo de Buques Operacion"
                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("DESCRIPCION")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CBAJA").Hidden = True
                ' Four catalog keys share one layout and caption. For example, gstrCatalogo =
                ' "BUQUESPROGRAMADOSPORNAVIERA" lands here with the same eleven returned names as
                ' "BUQUESPROGRAMADOS". Every data source behind these keys must therefore expose
                ' the same column keys.
                Case "BUQUESPROGRAMADOS", "BUQUESPROGRAMADOSPORID", "BUQUESPROGRAMADOSPORNAVIERA", "BUQUESPROGRAMADOS_ATRACADOS"

                    Me.Text = "Cátalogo de Buques Programados"
                    ' Eleven names are returned. BUQUE, CALADO, FETF and HETF are also hidden
                    ' below, so four returned values are invisible to the user. NAVIERA stays
                    ' visible, while NOMNAVIERA is hidden.
                    Me.gcolRetorno.Add("VID")
                    Me.gcolRetorno.Add("BUQUE")
                    Me.gcolRetorno.Add("NOMBUQUE")
                    Me.gcolRetorno.Add("CALADO")
                    Me.gcolRetorno.Add("FETA")
                    Me.gcolRetorno.Add("HETA")
                    Me.gcolRetorno.Add("FETF")
                    Me.gcolRetorno.Add("HETF")
                    Me.gcolRetorno.Add("NAVIERA")
                    Me.gcolRetorno.Add("MUELLE")
                    Me.gcolRetorno.Add("NIDMUELLE")

                    ' Thirteen hide statements follow. Each one needs its key in band 0, and a
                    ' missing key ends the case at that point.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("BUQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAISBUQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("REGISTRO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ESLORA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CALADO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DC").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCRIPCARGA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TONELADAS").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ORIGENDESTINO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMMANIOBRISTA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMNAVIERA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("FETF").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("HETF").Hidden = True
                ' Returns VID and NOMBUQUE. Unlike the programmed-ship layout, this one hides
                ' MUELLE and NAVIERA and leaves BUQUE visible. No widths are set, so all visible
                ' columns keep the grid's default widths.
                Case "BUQUESHISTORICO"
                    Me.Text = "Cátalogo de Buques Historico"
                    Me.gcolRetorno.Add("VID")
                    Me.gcolRetorno.Add("NOMBUQUE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAISBUQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("REGISTRO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("MUELLE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ESLORA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CALADO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DC").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCRIPCARGA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TONELADAS").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ORIGENDESTINO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMMANIOBRISTA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NAVIERA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMNAVIERA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("FETF").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("HETF").Hidden = True
                ' This Case compares against a constant from Mod_valmelix.PAR_ControlMensajes
                ' rather than a literal, so the client catalog is chosen by whatever value that
                ' constant holds.
                Case Mod_valmelix.PAR_ControlMensajes.DataSetTipoClientes
                    Me.Text = "Cátalogo de Clientes"
                    Me.gcolRetorno.Add("RFC")
                    Me.gcolRetorno.Add("CLIENTE")
                    Me.gcolRetorno.Add("DIRECCION")
                    Me.gcolRetorno.Add("CIUDAD")
                    Me.gcolRetorno.Add("CP")
                    Me.gcolRetorno.Add("NumCliente")
                    ' CP and DIRECCION are returned but hidden. Of the six returned names, RFC,
                    ' CLIENTE, CIUDAD and NumCliente stay visible.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CP").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DIRECCION").Hidden = True

                    ' The visible widths add up to 150 + 350 + 150 = 650 for RFC, CLIENTE and
                    ' CIUDAD. NumCliente keeps its default width.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("RFC").Width = 150
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CLIENTE").Width = 350
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CIUDAD").Width = 150

                ' Returns the hidden NIDCONDUCTOR with NOMBRE. The ten hidden columns leave mainly
                ' the name and any other unlisted columns on screen.
                Case "CONDUCTORES"
                    Me.Text = "Cátalogo de Conductores"
                    Me.gcolRetorno.Add("NIDCONDUCTOR")
                    Me.gcolRetorno.Add("NOMBRE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NIDCONDUCTOR").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CALLE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("FNACIMIENTO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NUMEXT").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NUMINT").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("COLONIA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CP").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CIUDAD").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ESTADO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NIDEMPRESA").Hidden = True

                ' The key is mixed case, so only the exact string "EJBDocumentos" selects this
                ' layout. NID and CODIGO are returned. NID is hidden below, while CODIGO stays
                ' visible at 170 wide.
                Case "EJBDocumentos"
                    Me.Text = "Cátalogo de Documentos"
                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("CODIGO")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("Secuencia").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("Buque").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ETA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("VID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE_BUQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("FOLIO_ENTRADA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ASUNTO").Hidden = True
                    ' The width is given as the string "170". VB converts it to the number 170 at
                    ' run time when assigning Width.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CODIGO").Width = "170"

                    ' DESCRIPCION is hidden here and is not returned, so it plays no part in what
                    ' the caller receives.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCRIPCION").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("FECHA_CREACION").Width = "170"
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID_EMPRESA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID_USUARIO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TIPODOCUMENTO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE_EMPRESA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE_USUARIO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("USUARIO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PASSWORD").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID_ESTADO_PROCESO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE_ESTADO_DOC").Hidden = True
                    ' Of all the columns configured in this case, only CODIGO, FECHA_CREACION and
                    ' NOMBRE_TIPO_DOCUMENTO are sized. The rest of the listed keys are hidden.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE_TIPO_DOCUMENTO").Width = 180
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID_EMPRESA_FLUJO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE_EMPRESA_ESTADO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID_AUTOASIGNADO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE_AUTOASIGNADO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID_ROLFLUJO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE_ROLFLUJO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID_ESPECIFICO").Hidden = True

                ' Only the caption and the returned names are set. No column is hidden or resized,
                ' so every bound column shows at default width, and this case cannot fail on a
                ' missing column key.
                Case "MUELLESDISPONIBLES"
                    Me.Text = "Cátalogo de Muelles Disponibles"
                    Me.gcolRetorno.Add("IDMUELLE")
                    Me.gcolRetorno.Add("MUELLE")

                ' Returns the hidden code EMBALAJE and the visible DESC_EMBALAJE at width 450.
                Case "EMBALAJES"
                    Me.Text = "Cátalogo de Embalajes"
                    Me.gcolRetorno.Add("EMBALAJE")
                    Me.gcolRetorno.Add("DESC_EMBALAJE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("EMBALAJE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESC_EMBALAJE").Width = 450


                ' Six names are returned, and five of them (NID, RECINTO, SIP_PATENTE,
                ' SIP_NAVIERA, SIP_MANIOBRISTA) are hidden. Only NOMBRE is visible among the
                ' returned columns.
                Case "EMPRESAS"
                    Me.Text = "Cátalogo de Empresas"
                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("NOMBRE")
                    Me.gcolRetorno.Add("RECINTO")

                    Me.gcolRetorno.Add("SIP_PATENTE")
                    Me.gcolRetorno.Add("SIP_NAVIERA")
                    Me.gcolRetorno.Add("SIP_MANIOBRISTA")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("RECINTO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE").Width = 450

                    ' The three SIP_ columns are hidden after the NOMBRE width is set. If one of
                    ' them is missing from the data, the name width has already been applied.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("SIP_PATENTE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("SIP_NAVIERA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("SIP_MANIOBRISTA").Hidden = True

                ' Two catalog keys share this layout. It matches EMPRESAS minus the three SIP_
                ' columns: NID, NOMBRE and RECINTO are returned, with NID and RECINTO hidden.
                Case "EMP_PILOTOS", "EMP_REMOLCADORES"
                    Me.Text = "Cátalogo de Empresas"
                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("NOMBRE")
                    Me.gcolRetorno.Add("RECINTO")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("RECINTO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE").Width = 450

                ' The key EQUIPÓ has an accented final letter. The returned name and the hidden
                ' column use the same spelling, and the bound data must have a column with exactly
                ' that key.
                Case "EQUIPOS"
                    Me.Text = "Cátalogo de Equipos"
                    Me.gcolRetorno.Add("EQUIPÓ")
                    Me.gcolRetorno.Add("DESC_EQUIPO")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("EQUIPÓ").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESC_EQUIPO").Width = 450
                ' Returns NID and NOMBRE and hides NID. No width is set.
                Case "ESTADOSDOC"
                    Me.Text = "Cátalogo de Estados de Documento"
                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("NOMBRE")
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True

                ' Returns three names. MANIOBRISTA and NOM_CORTO are hidden, so NOM_LARGO at width
                ' 450 is the only returned column shown.
                Case "MANIOBRISTAS"
                    Me.Text = "Cátalogo de Maniobristas"
                    Me.gcolRetorno.Add("MANIOBRISTA")
                    Me.gcolRetorno.Add("NOM_LARGO")
                    Me.gcolRetorno.Add("NOM_CORTO")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("MANIOBRISTA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOM_CORTO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOM_LARGO").Width = 450

                ' Returns NID and NOMBRE only, yet hides RECINTO as well. The bound data must
                ' therefore include RECINTO, even though the caller never receives it.
                Case "EMP_MANIOBRISTAS"

                    Me.Text = "Cátalogo de Maniobristas"
                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("NOMBRE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("RECINTO").Hidden = True


                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMBRE").Width = 450

                ' Returns IMO and DESC_IMO but hides NID and ESPECIFICACIONES. IMO itself is not
                ' hidden, so the code is shown beside the description.
                Case "IMO"
                    Me.Text = "Cátalogo de IMOS"
                    Me.gcolRetorno.Add("IMO")
                    Me.gcolRetorno.Add("DESC_IMO")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ESPECIFICACIONES").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESC_IMO").Width = 450

                ' Returns four names. NIDIMO is hidden, and NIDIMODIVISION and DESCRIPCION get
                ' custom widths and header captions.
                Case "IMODIVISION"
                    Me.Text = "Cátalogo de IMOS"
                    Me.gcolRetorno.Add("IMO")
                    Me.gcolRetorno.Add("NIDIMO")
                    Me.gcolRetorno.Add("NIDIMODIVISION")
                    Me.gcolRetorno.Add("DESCRIPCION")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NIDIMO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ESPECIFICACIONES").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NIDIMODIVISION").Width = 80
                    ' Header.Caption changes only the displayed title. The key stays
                    ' NIDIMODIVISION, so lookups and the returned name are unaffected.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NIDIMODIVISION").Header.Caption = "Clasificación"
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCRIPCION").Width = 450
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCRIPCION").Header.Caption = "Descripción"
                ' Returns the hidden MARCA code and the visible DESC_MARCA at width 450.
                Case "MARCAS"
                    Me.Text = "Cátalogo de Marcas"
                    Me.gcolRetorno.Add("MARCA")
                    Me.gcolRetorno.Add("DESC_MARCA")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("MARCA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESC_MARCA").Width = 450

                ' Returns MUELLE and NOMBRE and hides MUELLE plus twelve other columns. NOMBRE
                ' keeps its default width because none is set here.
                Case "MUELLES"
                    Me.Text = "Cátalogo de Muelles"
                    Me.gcolRetorno.Add("MUELLE")
                    Me.gcolRetorno.Add("NOMBRE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("MUELLE").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("AREA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("EXCENTOATRAQUE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("EXCENTOCABOTAJE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("EXCENTOPUERTO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("EXCENTODESC").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("OBS").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("MUELLEREF").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("STATUS").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TIPOMUELLE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("COORD").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("INDICEMUELLE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CBAJA").Hidden = True

                ' Three names are returned. NAVIERA and SIP_NAVIERA are hidden, leaving
                ' NOM_NAVIERA at width 450 as the only returned column shown.
                Case "NAVIERAS"
                    Me.Text = "Cátalogo de Navieras"
                    Me.gcolRetorno.Add("NAVIERA")
                    Me.gcolRetorno.Add("NOM_NAVIERA")
                    Me.gcolRetorno.Add("SIP_NAVIERA")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NAVIERA").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("SIP_NAVIERA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOM_NAVIERA").Width = 450
                    ' SIP_NAVIERA is hidden and also given width 1. While it stays hidden, the
                    ' width takes no screen space.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("SIP_NAVIERA").Width = 1

                ' Returns the hidden PILOTO code and the visible NOMPILOTO at width 450.
                Case "PILOTOS"
                    Me.Text = "Cátalogo de Pilotos"
                    Me.gcolRetorno.Add("PILOTO")
                    Me.gcolRetorno.Add("NOMPILOTO")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PILOTO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMPILOTO").Width = 450
                ' Returns the hidden PRODUCTO code and the visible NOM_PRODUCTO at width 450.
                Case "PRODUCTOS"
                    Me.Text = "Cátalogo de Productos"
                    Me.gcolRetorno.Add("PRODUCTO")
                    Me.gcolRetorno.Add("NOM_PRODUCTO")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PRODUCTO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOM_PRODUCTO").Width = 450
                ' Returns PAIS and NOM_PAIS and hides PAIS and PAISM3. The user sees the 450-wide
                ' country name.
                Case "PAISES"
                    Me.Text = "Cátalogo de Paises"
                    Me.gcolRetorno.Add("PAIS")
                    Me.gcolRetorno.Add("NOM_PAIS")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAIS").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAISM3").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOM_PAIS").Width = 450
                ' Ports can be limited to one parent country through gstrFiltroParentID. The
                ' caller must set that field before this runs for the filter to take effect.
                Case "PUERTOS"
                    Me.Text = "Cátalogo de Puertos"
                    Me.gcolRetorno.Add("PUERTO")
                    Me.gcolRetorno.Add("NOM_PUERTO")

                    ' The filter is added only when gstrFiltroParentID is not the empty string.
                    ' Otherwise every port row stays visible.
                    If gstrFiltroParentID <> "" Then
                        ' Adds a Like condition on the PAIS column filter of band 0, so only rows
                        ' whose PAIS matches gstrFiltroParentID remain. FilterConditions.Add
                        ' appends, so running this method again stacks another condition on the
                        ' same column.
                        Me.gridCatalogo.DisplayLayout.Bands(0).ColumnFilters("PAIS").FilterConditions.Add(FilterComparisionOperator.[Like], gstrFiltroParentID)
                    End If

                    ' PAIS is hidden after the filter is set. The row filter still acts on the
                    ' hidden column, so the user sees only the filtered ports without the country
                    ' code.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PAIS").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PUERTO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("PUERTOM3").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOM_PUERTO").Width = 450
                ' Returns CLAVE, RAZONSOCIAL and NID in that order. CLAVE, ACRONIMO and NID are
                ' hidden, leaving RAZONSOCIAL at width 450 visible.
                Case "RECINTOS"
                    Me.Text = "Cátalogo de Recintos"
                    Me.gcolRetorno.Add("CLAVE")
                    Me.gcolRetorno.Add("RAZONSOCIAL")
                    Me.gcolRetorno.Add("NID")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CLAVE").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ACRONIMO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("RAZONSOCIAL").Width = 450
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                ' Returns the hidden REMOLCADOR code and the visible NOMREMOLCADOR at width 450.
                Case "REMOLCADORES"
                    Me.Text = "Cátalogo de Remolcadores"
                    Me.gcolRetorno.Add("REMOLCADOR")
                    Me.gcolRetorno.Add("NOMREMOLCADOR")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("REMOLCADOR").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NOMREMOLCADOR").Width = 450
                ' Returns the hidden CLAVE and the visible DESCRIPCION at width 450.
                Case "REGIMENES"
                    Me.Text = "Cátalogo de Regimenes"
                    Me.gcolRetorno.Add("CLAVE")
                    Me.gcolRetorno.Add("DESCRIPCION")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CLAVE").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCRIPCION").Width = 450

                ' Returns NID and NOMBRE. NID and CBAJA are hidden.
                Case "ROLESUSUARIO"
                    Me.Text = "Cátalogo de Roles de Usuario"
                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("NOMBRE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CBAJA").Hidden = True

                ' Same returned names and hidden columns as the user-role catalog. Only the
                ' caption differs.
                Case "ROLESEMPRESA"
                    Me.Text = "Cátalogo de Roles de Empresa"

                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("NOMBRE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CBAJA").Hidden = True


                ' Returns NID and NOMBRE. NID, CODIGO and CBAJA are hidden, and CODIGO is not
                ' returned.
                Case "TIPO_DOCUMENTOS"
                    Me.Text = "Cátalogo de Tipos de Documentos"
                    Me.gcolRetorno.Add("NID")
                    Me.gcolRetorno.Add("NOMBRE")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CODIGO").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CBAJA").Hidden = True

                ' Returns the hidden TIPOCARGA and the visible DESCTIPOCARGA. CVECLASIFICACION and
                ' CLASIFICACION are hidden without being returned.
                Case "TIPOS_CARGA"
                    Me.Text = "Cátalogo de Tipos de Carga"
                    Me.gcolRetorno.Add("TIPOCARGA")
                    Me.gcolRetorno.Add("DESCTIPOCARGA")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TIPOCARGA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CVECLASIFICACION").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("CLASIFICACION").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCTIPOCARGA").Width = 450

                ' Three names are returned. TIPOCONT is hidden and CAPACIDAD stays visible at
                ' default width. The two M3 columns are hidden and not returned.
                Case "TIPOS_CONTENEDOR"
                    Me.Text = "Cátalogo de Tipos de Contenedor"
                    Me.gcolRetorno.Add("TIPOCONT")
                    Me.gcolRetorno.Add("DESCTIPOCONT")
                    Me.gcolRetorno.Add("CAPACIDAD")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TIPOCONT").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("TIPOCONTM3").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCTIPOCONTM3").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCTIPOCONT").Width = 450

                ' Returns SID and IDENTIFICADOR. SID and NIDTRANSPORTE are hidden, and no width is
                ' set.
                Case "TRANSPORTES"
                    Me.Text = "Cátalogo de Transportes"
                    Me.gcolRetorno.Add("SID")
                    Me.gcolRetorno.Add("IDENTIFICADOR")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("SID").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("NIDTRANSPORTE").Hidden = True

                ' Returns the hidden DEMORA code and the visible DESCDEMORA at width 450.
                Case "DEMORAS"
                    Me.Text = "Cátalogo de Demoras"
                    Me.gcolRetorno.Add("DEMORA")
                    Me.gcolRetorno.Add("DESCDEMORA")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DEMORA").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCDEMORA").Width = 450

                ' Returns four names, beginning with DEMORA. DEMORA is also the parent column the
                ' filter below uses to limit events to one delay.
                Case "SUCESOS"
                    Me.Text = "Cátalogo de Sucesos"
                    Me.gcolRetorno.Add("DEMORA")
                    Me.gcolRetorno.Add("SUCESO")
                    Me.gcolRetorno.Add("DESCSUCESO")
                    Me.gcolRetorno.Add("DEDUCIBLE")

                    ' When gstrFiltroParentID is not empty, only rows whose DEMORA matches it
                    ' under the Like comparison remain. Otherwise all events are listed.
                    If gstrFiltroParentID <> "" Then
                        Me.gridCatalogo.DisplayLayout.Bands(0).ColumnFilters("DEMORA").FilterConditions.Add(FilterComparisionOperator.[Like], gstrFiltroParentID)
                    End If

                    ' DEMORA, SUCESO and DEDUCIBLE are all returned but hidden. DESCSUCESO at
                    ' width 450 is the only returned column shown.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DEMORA").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("SUCESO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCSUCESO").Width = 450
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DEDUCIBLE").Hidden = True

                ' Returns MARCA, MODELO and DESCMODELO. MARCA is the parent column the filter
                ' below uses to limit models to one brand.
                Case "MODELOS"
                    Me.Text = "Cátalogo de Modelos"
                    Me.gcolRetorno.Add("MARCA")
                    Me.gcolRetorno.Add("MODELO")
                    Me.gcolRetorno.Add("DESCMODELO")

                    ' Same filtering rule as the port and event catalogs, but applied to the MARCA
                    ' column. The condition is added before MARCA is hidden, and it keeps working
                    ' on the hidden column.
                    If gstrFiltroParentID <> "" Then
                        Me.gridCatalogo.DisplayLayout.Bands(0).ColumnFilters("MARCA").FilterConditions.Add(FilterComparisionOperator.[Like], gstrFiltroParentID)
                    End If

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("MODELO").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DESCMODELO").Width = 400
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("MARCA").Hidden = True
                ' Thirty names are returned, in this exact order. The hide statements below use
                ' lower-case keys, while the returned names are upper case.
                Case "MERCANCIAS"
                    Me.Text = "Mercancía"
                    Me.gcolRetorno.Add("VID")
                    Me.gcolRetorno.Add("ESTADO_FACT")
                    Me.gcolRetorno.Add("PESO_FACT")
                    Me.gcolRetorno.Add("CANTIDAD_FACT")
                    Me.gcolRetorno.Add("CAPACIDAD")
                    Me.gcolRetorno.Add("ESTADO")
                    Me.gcolRetorno.Add("SELLO")
                    Me.gcolRetorno.Add("NUM_CONT")
                    Me.gcolRetorno.Add("PTDA_CONT")
                    Me.gcolRetorno.Add("PESO")
                    Me.gcolRetorno.Add("CANTIDAD")
                    Me.gcolRetorno.Add("PTDA_MCIA")
                    Me.gcolRetorno.Add("DESC_EMBALAJE")
                    Me.gcolRetorno.Add("EMBALAJE")
                    Me.gcolRetorno.Add("DESC_MCIA")
                    Me.gcolRetorno.Add("MARCA")
                    Me.gcolRetorno.Add("H_ENTREGA")
                    Me.gcolRetorno.Add("F_ENTREGA")
                    Me.gcolRetorno.Add("H_ZARPE")
                    Me.gcolRetorno.Add("F_ZARPE")
                    Me.gcolRetorno.Add("RFC_CLIENTE")
                    Me.gcolRetorno.Add("CLIENTE_FACTURAR")
                    Me.gcolRetorno.Add("AG_ADUANAL")
                    Me.gcolRetorno.Add("NAVIERA")
                    Me.gcolRetorno.Add("ID_MCIA")
                    Me.gcolRetorno.Add("PUERTO")
                    Me.gcolRetorno.Add("TIPO_MANIOBRA")
                    Me.gcolRetorno.Add("NOMBRE_BUQUE")
                    Me.gcolRetorno.Add("BUQUE")
                    Me.gcolRetorno.Add("VID_EXPORTACION")

                    ' The seleccion column is hidden but not returned, so the bound data must
                    ' contain it.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("seleccion").Hidden = True

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("estado_fact").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("peso_fact").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("cantidad_fact").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ptda_cont").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ptda_mcia").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("embalaje").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("h_entrega").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("f_entrega").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("h_zarpe").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("f_zarpe").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("rfc_cliente").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("cliente_facturar").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ag_aduanal").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("naviera").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("puerto").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("tipo_maniobra").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("buque").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("vid_exportacion").Hidden = True

                ' The lower-case key "firmas" must match gstrCatalogo exactly. Four names are
                ' returned, including PASSWORD, and only the default column is hidden.
                Case "firmas"
                    Me.Text = "Configuración de Firmas y Certificados dígitales"
                    Me.gcolRetorno.Add("USUARIO")
                    Me.gcolRetorno.Add("CERTIFICADO")
                    Me.gcolRetorno.Add("PASSWORD")
                    Me.gcolRetorno.Add("DEFAULT")
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("default").Hidden = True

                ' Returns four names. descripcion and tipo_maniobra are hidden, leaving articulo
                ' at width 50 and nombre at width 400 visible.
                Case "TIPOS_ARTICULOS"
                    Me.Text = "Tipos de Artiuclos"
                    Me.gcolRetorno.Add("ARTICULO")
                    Me.gcolRetorno.Add("NOMBRE")
                    Me.gcolRetorno.Add("DESCRIPCION")
                    Me.gcolRetorno.Add("TIPO_MANIOBRA")

                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("descripcion").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("tipo_maniobra").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("articulo").Width = 50
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("nombre").Width = 400

                ' Three returned names keep the mixed-case spelling used for their grid keys. No
                ' column is hidden, only widths are set.
                Case "EMPLEADO_AA"
                    Me.Text = "Cátalogo de Empleados Aduanales"
                    Me.gcolRetorno.Add("DC")
                    Me.gcolRetorno.Add("Nombre")
                    Me.gcolRetorno.Add("Patente")
                    'Se reducen los tamaños de las columnas
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("DC").Width = 150
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("Nombre").Width = 200
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("Patente").Width = 150

                ' Five names are returned and none is hidden. Only Chofer and LineaTransportista
                ' are widened, each to 200.
                Case "CHOFERES"
                    Me.Text = "Cátalogo de Transportistas ( Choferes ) "
                    Me.gcolRetorno.Add("Licencia")
                    Me.gcolRetorno.Add("Chofer")
                    Me.gcolRetorno.Add("LineaTransportista")
                    Me.gcolRetorno.Add("NumeroEconomico")
                    Me.gcolRetorno.Add("Placas")
                    'SE REALIZA AJUSTE DE ANCHO DE COLUMNAS
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("Chofer").Width = 200
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("LineaTransportista").Width = 200

                ' Returns five names, starting with Cliente. Cliente is then hidden below, so the
                ' user picks by RFC, name, city and postal code while the caller still receives
                ' the client key.
                Case "ClienteFacturacion"
                    Me.Text = "Cátalogo de Clientes de Facturacion por Agente Aduanal"
                    Me.gcolRetorno.Add("Cliente")
                    Me.gcolRetorno.Add("Rfc")
                    Me.gcolRetorno.Add("Nombre")
                    Me.gcolRetorno.Add("Ciudad")
                    Me.gcolRetorno.Add("CP")

                    ' Thirty columns are hidden here. Each key must exist in the bound band, and
                    ' the first missing key skips the width settings that follow.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("activo").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("apellidomat").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("apellidopat").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("calle").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("clasificacion").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("cliente").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("colonia").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("comentarios").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("contaclave").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("contaclaveAnticipo").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("contaclaveComplemento").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("curp").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("delegacion").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("email").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("empresa").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("estado").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("extranjero").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("fechaalta").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("fechabaja").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("giro").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("nombrecte").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("numeroext").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("numeroint").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("pais").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("persona").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("sucursal").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("tipocliente").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("url").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("usamonedaext").Hidden = True
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("vendedor").Hidden = True

                    ' cliente was hidden above, so its width of 150 has no effect while it stays
                    ' hidden. The visible rfc, nombre, ciudad and cp widths add up to 150 + 350 +
                    ' 350 + 150 = 1000.
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("cliente").Width = 150
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("rfc").Width = 150
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("nombre").Width = 350
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("ciudad").Width = 350
                    Me.gridCatalogo.DisplayLayout.Bands(0).Columns("cp").Width = 150

            End Select
        Catch ex As Exception

        End Try
    End Sub

End Class
