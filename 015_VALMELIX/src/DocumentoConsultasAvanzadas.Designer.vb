Partial Class documentoConsultasAvanzadas
    Inherits System.Windows.Forms.Form

#Region "Codigo generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EJBDocumentos", -1)
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Secuencia")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Buque")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Buque")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Eta")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vid")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Folio_Entrada")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Asunto")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Creacion", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid_Empresa")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid_Usuario")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoDocumento")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Tipo_Documento")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Empresa")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Usuario")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Usuario")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Password")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid_Estado_Proceso")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Estado_Doc")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid_Empresa_Flujo")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Empresa_Estado")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid_Autoasignado")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Autoasignado")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid_RolFlujo")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_RolFlujo")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nid_Especifico")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AduanaTipoMovimiento")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Marcas Y Numeros de Contenedor", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Si conoce el Viaje del Buque Programado localicelo", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Folio de Articulo 23 tramitado con el Recinto NORTEMAR", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Folio de Articulo 23 tramitado con el Recinto NORTEMAR", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim DateButton5 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim DateButton4 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gridConsulta = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.mnuAccionesDocumento = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuItemCopiar = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuItemGeneraSalida = New System.Windows.Forms.ToolStripMenuItem()
        Me.ugpInformacion = New Infragistics.Win.Misc.UltraGroupBox()
        Me.ugpFiltros = New Infragistics.Win.Misc.UltraGroupBox()
        Me.lblMarcasYNumeros = New Infragistics.Win.Misc.UltraLabel()
        Me.txtMarcasYNumeros = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarViaje = New Infragistics.Win.Misc.UltraButton()
        Me.lblClaveNombreBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblViaje = New Infragistics.Win.Misc.UltraLabel()
        Me.txtViaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtNombre_Buque = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarBuque = New Infragistics.Win.Misc.UltraButton()
        Me.txtFolioSolicitudFin = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtFolioSolicitudInicio = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblFolioSolicitud = New Infragistics.Win.Misc.UltraLabel()
        Me.chkVerComoAdministrador = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.btnLimpiarLista = New System.Windows.Forms.Button()
        Me.txtEmpresa = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarEmpresa = New Infragistics.Win.Misc.UltraButton()
        Me.rbtnOpcionSal = New System.Windows.Forms.RadioButton()
        Me.rbtnOpcionEnt = New System.Windows.Forms.RadioButton()
        Me.cmbEstadoDocumento = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.cmbTipoDeDocumento = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.lblEmpresa = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblCodigoDeDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEstadosDeDocumento = New Infragistics.Win.Misc.UltraLabel()
        Me.dtpFechaDeTermino = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaDeTermino = New Infragistics.Win.Misc.UltraLabel()
        Me.dtpFechaDeInicio = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.lblFechaDeInicio = New Infragistics.Win.Misc.UltraLabel()
        Me.lblTipoDeDocumentos = New Infragistics.Win.Misc.UltraLabel()
        Me.lblContador = New Infragistics.Win.Misc.UltraLabel()
        Me.pbarProgreso = New Infragistics.Win.UltraWinProgressBar.UltraProgressBar()
        Me.UltraGridExcelExporter1 = New Infragistics.Win.UltraWinGrid.ExcelExport.UltraGridExcelExporter(Me.components)
        Me.UltraGridPrintDocument1 = New Infragistics.Win.UltraWinGrid.UltraGridPrintDocument(Me.components)
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox()
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnBuscar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnSeguimiento = New Infragistics.Win.Misc.UltraButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.statusbar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar()
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.TIPODOCUMENTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos()
        Me.EJBDocumentosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_EdiControl = New VALMELIX.DS_EdiControl()
        CType(Me.gridConsulta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuAccionesDocumento.SuspendLayout()
        CType(Me.ugpInformacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugpInformacion.SuspendLayout()
        CType(Me.ugpFiltros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ugpFiltros.SuspendLayout()
        CType(Me.txtMarcasYNumeros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre_Buque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolioSolicitudFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFolioSolicitudInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbEstadoDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoDeDocumento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeTermino, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.TIPODOCUMENTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EJBDocumentosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_EdiControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridConsulta
        '
        Me.gridConsulta.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridConsulta.ContextMenuStrip = Me.mnuAccionesDocumento
        Me.gridConsulta.DataSource = Me.EJBDocumentosBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridConsulta.DisplayLayout.Appearance = Appearance1
        UltraGridColumn12.Header.VisiblePosition = 0
        UltraGridColumn12.Hidden = True
        UltraGridColumn1.Header.VisiblePosition = 1
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 7
        UltraGridColumn3.Header.Caption = "ETA"
        UltraGridColumn3.Header.VisiblePosition = 9
        UltraGridColumn3.Width = 70
        UltraGridColumn4.Header.VisiblePosition = 8
        UltraGridColumn4.Width = 70
        UltraGridColumn6.Header.VisiblePosition = 10
        UltraGridColumn6.Width = 70
        UltraGridColumn7.Header.VisiblePosition = 12
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridColumn8.Width = 144
        UltraGridColumn9.Header.VisiblePosition = 13
        UltraGridColumn9.Hidden = True
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.Width = 134
        UltraGridColumn5.Header.VisiblePosition = 14
        UltraGridColumn5.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 15
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 16
        UltraGridColumn11.Hidden = True
        UltraGridColumn13.Header.VisiblePosition = 17
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 4
        UltraGridColumn14.Width = 186
        UltraGridColumn15.Header.VisiblePosition = 18
        UltraGridColumn16.Header.VisiblePosition = 19
        UltraGridColumn17.Header.VisiblePosition = 20
        UltraGridColumn17.Hidden = True
        UltraGridColumn28.Header.VisiblePosition = 21
        UltraGridColumn28.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 22
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 5
        UltraGridColumn20.Width = 300
        UltraGridColumn21.Header.VisiblePosition = 23
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 24
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.Header.VisiblePosition = 25
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.Header.VisiblePosition = 11
        UltraGridColumn25.Header.VisiblePosition = 26
        UltraGridColumn25.Hidden = True
        UltraGridColumn26.Header.VisiblePosition = 27
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.VisiblePosition = 28
        UltraGridColumn27.Hidden = True
        UltraGridColumn29.Header.Caption = "Tipo Movimiento"
        UltraGridColumn29.Header.VisiblePosition = 6
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn12, UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn18, UltraGridColumn5, UltraGridColumn10, UltraGridColumn11, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn28, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn29})
        Me.gridConsulta.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridConsulta.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridConsulta.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.gridConsulta.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridConsulta.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.gridConsulta.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridConsulta.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.gridConsulta.DisplayLayout.MaxColScrollRegions = 1
        Me.gridConsulta.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridConsulta.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridConsulta.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.gridConsulta.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.gridConsulta.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridConsulta.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridConsulta.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridConsulta.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridConsulta.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.gridConsulta.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridConsulta.DisplayLayout.Override.CellAppearance = Appearance8
        Me.gridConsulta.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridConsulta.DisplayLayout.Override.CellPadding = 0
        Me.gridConsulta.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.gridConsulta.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Left"
        Me.gridConsulta.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.gridConsulta.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridConsulta.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.gridConsulta.DisplayLayout.Override.RowAppearance = Appearance11
        Me.gridConsulta.DisplayLayout.Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand
        Me.gridConsulta.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridConsulta.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.gridConsulta.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridConsulta.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridConsulta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridConsulta.Location = New System.Drawing.Point(11, 19)
        Me.gridConsulta.Name = "gridConsulta"
        Me.gridConsulta.Size = New System.Drawing.Size(862, 209)
        Me.gridConsulta.TabIndex = 4
        Me.gridConsulta.Text = "UltraGrid1"
        '
        'mnuAccionesDocumento
        '
        Me.mnuAccionesDocumento.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuItemCopiar, Me.mnuItemGeneraSalida})
        Me.mnuAccionesDocumento.Name = "mnuAccionesDocumento"
        Me.mnuAccionesDocumento.Size = New System.Drawing.Size(176, 48)
        '
        'mnuItemCopiar
        '
        Me.mnuItemCopiar.Name = "mnuItemCopiar"
        Me.mnuItemCopiar.Size = New System.Drawing.Size(175, 22)
        Me.mnuItemCopiar.Text = "Copiar Documento"
        '
        'mnuItemGeneraSalida
        '
        Me.mnuItemGeneraSalida.Name = "mnuItemGeneraSalida"
        Me.mnuItemGeneraSalida.Size = New System.Drawing.Size(175, 22)
        Me.mnuItemGeneraSalida.Text = "Generar Salida"
        '
        'ugpInformacion
        '
        Me.ugpInformacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ugpInformacion.Controls.Add(Me.gridConsulta)
        Me.ugpInformacion.Location = New System.Drawing.Point(12, 213)
        Me.ugpInformacion.Name = "ugpInformacion"
        Me.ugpInformacion.Size = New System.Drawing.Size(884, 234)
        Me.ugpInformacion.TabIndex = 2
        Me.ugpInformacion.Text = "Documentos En Proceso"
        Me.ugpInformacion.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'ugpFiltros
        '
        Me.ugpFiltros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ugpFiltros.Controls.Add(Me.lblMarcasYNumeros)
        Me.ugpFiltros.Controls.Add(Me.txtMarcasYNumeros)
        Me.ugpFiltros.Controls.Add(Me.UltraLabel1)
        Me.ugpFiltros.Controls.Add(Me.btnBuscarViaje)
        Me.ugpFiltros.Controls.Add(Me.lblClaveNombreBuque)
        Me.ugpFiltros.Controls.Add(Me.lblViaje)
        Me.ugpFiltros.Controls.Add(Me.txtViaje)
        Me.ugpFiltros.Controls.Add(Me.txtIdBuque)
        Me.ugpFiltros.Controls.Add(Me.txtNombre_Buque)
        Me.ugpFiltros.Controls.Add(Me.btnBuscarBuque)
        Me.ugpFiltros.Controls.Add(Me.txtFolioSolicitudFin)
        Me.ugpFiltros.Controls.Add(Me.txtFolioSolicitudInicio)
        Me.ugpFiltros.Controls.Add(Me.lblFolioSolicitud)
        Me.ugpFiltros.Controls.Add(Me.chkVerComoAdministrador)
        Me.ugpFiltros.Controls.Add(Me.btnLimpiarLista)
        Me.ugpFiltros.Controls.Add(Me.txtEmpresa)
        Me.ugpFiltros.Controls.Add(Me.btnBuscarEmpresa)
        Me.ugpFiltros.Controls.Add(Me.rbtnOpcionSal)
        Me.ugpFiltros.Controls.Add(Me.rbtnOpcionEnt)
        Me.ugpFiltros.Controls.Add(Me.cmbEstadoDocumento)
        Me.ugpFiltros.Controls.Add(Me.cmbTipoDeDocumento)
        Me.ugpFiltros.Controls.Add(Me.lblEmpresa)
        Me.ugpFiltros.Controls.Add(Me.txtCodigo)
        Me.ugpFiltros.Controls.Add(Me.lblCodigoDeDocumento)
        Me.ugpFiltros.Controls.Add(Me.lblEstadosDeDocumento)
        Me.ugpFiltros.Controls.Add(Me.dtpFechaDeTermino)
        Me.ugpFiltros.Controls.Add(Me.lblFechaDeTermino)
        Me.ugpFiltros.Controls.Add(Me.dtpFechaDeInicio)
        Me.ugpFiltros.Controls.Add(Me.lblFechaDeInicio)
        Me.ugpFiltros.Controls.Add(Me.lblTipoDeDocumentos)
        Me.ugpFiltros.Location = New System.Drawing.Point(12, 46)
        Me.ugpFiltros.Name = "ugpFiltros"
        Me.ugpFiltros.Size = New System.Drawing.Size(884, 164)
        Me.ugpFiltros.TabIndex = 1
        Me.ugpFiltros.Text = "Filtro de Consulta"
        '
        'lblMarcasYNumeros
        '
        Me.lblMarcasYNumeros.AutoSize = True
        Me.lblMarcasYNumeros.Location = New System.Drawing.Point(490, 141)
        Me.lblMarcasYNumeros.Name = "lblMarcasYNumeros"
        Me.lblMarcasYNumeros.Size = New System.Drawing.Size(104, 14)
        Me.lblMarcasYNumeros.TabIndex = 52
        Me.lblMarcasYNumeros.Text = "Marcas Contenedor"
        '
        'txtMarcasYNumeros
        '
        Me.txtMarcasYNumeros.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMarcasYNumeros.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMarcasYNumeros.Location = New System.Drawing.Point(595, 137)
        Me.txtMarcasYNumeros.Name = "txtMarcasYNumeros"
        Me.txtMarcasYNumeros.Size = New System.Drawing.Size(136, 21)
        Me.txtMarcasYNumeros.TabIndex = 13
        Me.txtMarcasYNumeros.Tag = ""
        Me.txtMarcasYNumeros.Text = "MARCAS DE CONTENEDOR"
        UltraToolTipInfo2.ToolTipText = "Marcas Y Numeros de Contenedor"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtMarcasYNumeros, UltraToolTipInfo2)
        '
        'UltraLabel1
        '
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(285, 141)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(37, 14)
        Me.UltraLabel1.TabIndex = 50
        Me.UltraLabel1.Text = "al folio"
        '
        'btnBuscarViaje
        '
        Appearance13.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.btnBuscarViaje.Appearance = Appearance13
        Me.btnBuscarViaje.Location = New System.Drawing.Point(595, 104)
        Me.btnBuscarViaje.Name = "btnBuscarViaje"
        Me.btnBuscarViaje.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarViaje.TabIndex = 10
        UltraToolTipInfo4.ToolTipText = "Si conoce el Viaje del Buque Programado localicelo"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarViaje, UltraToolTipInfo4)
        '
        'lblClaveNombreBuque
        '
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblClaveNombreBuque.Appearance = Appearance14
        Me.lblClaveNombreBuque.AutoSize = True
        Me.lblClaveNombreBuque.Location = New System.Drawing.Point(17, 112)
        Me.lblClaveNombreBuque.Name = "lblClaveNombreBuque"
        Me.lblClaveNombreBuque.Size = New System.Drawing.Size(128, 14)
        Me.lblClaveNombreBuque.TabIndex = 48
        Me.lblClaveNombreBuque.Text = "Clave/Nombre de Buque"
        '
        'lblViaje
        '
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblViaje.Appearance = Appearance15
        Me.lblViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblViaje.Location = New System.Drawing.Point(471, 110)
        Me.lblViaje.Name = "lblViaje"
        Me.lblViaje.Size = New System.Drawing.Size(54, 15)
        Me.lblViaje.TabIndex = 47
        Me.lblViaje.Text = "No. Viaje"
        '
        'txtViaje
        '
        Me.txtViaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtViaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtViaje.Location = New System.Drawing.Point(531, 107)
        Me.txtViaje.Name = "txtViaje"
        Me.txtViaje.Size = New System.Drawing.Size(62, 21)
        Me.txtViaje.TabIndex = 9
        Me.txtViaje.Tag = ""
        '
        'txtIdBuque
        '
        Appearance16.BackColor = System.Drawing.Color.Beige
        Appearance16.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIdBuque.Appearance = Appearance16
        Me.txtIdBuque.BackColor = System.Drawing.Color.Beige
        Me.txtIdBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdBuque.Enabled = False
        Me.txtIdBuque.Location = New System.Drawing.Point(145, 107)
        Me.txtIdBuque.Name = "txtIdBuque"
        Me.txtIdBuque.Size = New System.Drawing.Size(62, 21)
        Me.txtIdBuque.TabIndex = 43
        Me.txtIdBuque.Tag = ""
        '
        'txtNombre_Buque
        '
        Appearance17.BackColor = System.Drawing.Color.Beige
        Appearance17.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNombre_Buque.Appearance = Appearance17
        Me.txtNombre_Buque.BackColor = System.Drawing.Color.Beige
        Me.txtNombre_Buque.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre_Buque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombre_Buque.Enabled = False
        Me.txtNombre_Buque.Location = New System.Drawing.Point(240, 107)
        Me.txtNombre_Buque.Name = "txtNombre_Buque"
        Me.txtNombre_Buque.ShowOverflowIndicator = True
        Me.txtNombre_Buque.Size = New System.Drawing.Size(219, 21)
        Me.txtNombre_Buque.TabIndex = 45
        Me.txtNombre_Buque.Tag = "REQUERIDO"
        '
        'btnBuscarBuque
        '
        Appearance18.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Appearance18.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance18.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnBuscarBuque.Appearance = Appearance18
        Me.btnBuscarBuque.Location = New System.Drawing.Point(210, 104)
        Me.btnBuscarBuque.Name = "btnBuscarBuque"
        Me.btnBuscarBuque.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarBuque.TabIndex = 8
        '
        'txtFolioSolicitudFin
        '
        Me.txtFolioSolicitudFin.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolioSolicitudFin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtFolioSolicitudFin.Location = New System.Drawing.Point(326, 137)
        Me.txtFolioSolicitudFin.Name = "txtFolioSolicitudFin"
        Me.txtFolioSolicitudFin.Size = New System.Drawing.Size(136, 21)
        Me.txtFolioSolicitudFin.TabIndex = 12
        Me.txtFolioSolicitudFin.Tag = ""
        Me.txtFolioSolicitudFin.Text = "FOLIO ART. 23"
        UltraToolTipInfo3.ToolTipText = "Folio de Articulo 23 tramitado con el Recinto NORTEMAR"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtFolioSolicitudFin, UltraToolTipInfo3)
        '
        'txtFolioSolicitudInicio
        '
        Me.txtFolioSolicitudInicio.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolioSolicitudInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtFolioSolicitudInicio.Location = New System.Drawing.Point(143, 137)
        Me.txtFolioSolicitudInicio.Name = "txtFolioSolicitudInicio"
        Me.txtFolioSolicitudInicio.Size = New System.Drawing.Size(136, 21)
        Me.txtFolioSolicitudInicio.TabIndex = 11
        Me.txtFolioSolicitudInicio.Tag = ""
        Me.txtFolioSolicitudInicio.Text = "FOLIO ART. 23"
        UltraToolTipInfo1.ToolTipText = "Folio de Articulo 23 tramitado con el Recinto NORTEMAR"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtFolioSolicitudInicio, UltraToolTipInfo1)
        '
        'lblFolioSolicitud
        '
        Appearance19.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblFolioSolicitud.Appearance = Appearance19
        Me.lblFolioSolicitud.AutoSize = True
        Me.lblFolioSolicitud.Location = New System.Drawing.Point(17, 141)
        Me.lblFolioSolicitud.Name = "lblFolioSolicitud"
        Me.lblFolioSolicitud.Size = New System.Drawing.Size(117, 14)
        Me.lblFolioSolicitud.TabIndex = 40
        Me.lblFolioSolicitud.Text = "Folio Art. 23,   del folio"
        '
        'chkVerComoAdministrador
        '
        Me.chkVerComoAdministrador.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.chkVerComoAdministrador.Location = New System.Drawing.Point(718, 20)
        Me.chkVerComoAdministrador.Name = "chkVerComoAdministrador"
        Me.chkVerComoAdministrador.Size = New System.Drawing.Size(79, 17)
        Me.chkVerComoAdministrador.TabIndex = 37
        Me.chkVerComoAdministrador.Text = "Ver Todo"
        '
        'btnLimpiarLista
        '
        Me.btnLimpiarLista.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpiarLista.Location = New System.Drawing.Point(803, 16)
        Me.btnLimpiarLista.Name = "btnLimpiarLista"
        Me.btnLimpiarLista.Size = New System.Drawing.Size(75, 25)
        Me.btnLimpiarLista.TabIndex = 35
        Me.btnLimpiarLista.Text = "Limpiar Lista"
        Me.btnLimpiarLista.UseVisualStyleBackColor = True
        '
        'txtEmpresa
        '
        Appearance20.BackColor = System.Drawing.Color.Beige
        Appearance20.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtEmpresa.Appearance = Appearance20
        Me.txtEmpresa.BackColor = System.Drawing.Color.Beige
        Me.txtEmpresa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmpresa.Location = New System.Drawing.Point(630, 79)
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.ShowOverflowIndicator = True
        Me.txtEmpresa.Size = New System.Drawing.Size(217, 21)
        Me.txtEmpresa.TabIndex = 10
        Me.txtEmpresa.Visible = False
        '
        'btnBuscarEmpresa
        '
        Appearance21.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.btnBuscarEmpresa.Appearance = Appearance21
        Me.btnBuscarEmpresa.Location = New System.Drawing.Point(849, 76)
        Me.btnBuscarEmpresa.Name = "btnBuscarEmpresa"
        Me.btnBuscarEmpresa.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarEmpresa.TabIndex = 7
        Me.btnBuscarEmpresa.Visible = False
        '
        'rbtnOpcionSal
        '
        Me.rbtnOpcionSal.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnOpcionSal.AutoSize = True
        Me.rbtnOpcionSal.Checked = True
        Me.rbtnOpcionSal.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbtnOpcionSal.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbtnOpcionSal.Location = New System.Drawing.Point(144, 19)
        Me.rbtnOpcionSal.Name = "rbtnOpcionSal"
        Me.rbtnOpcionSal.Size = New System.Drawing.Size(124, 24)
        Me.rbtnOpcionSal.TabIndex = 1
        Me.rbtnOpcionSal.TabStop = True
        Me.rbtnOpcionSal.Text = "Documentos Enviados"
        Me.rbtnOpcionSal.UseVisualStyleBackColor = True
        '
        'rbtnOpcionEnt
        '
        Me.rbtnOpcionEnt.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtnOpcionEnt.AutoSize = True
        Me.rbtnOpcionEnt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbtnOpcionEnt.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbtnOpcionEnt.Location = New System.Drawing.Point(11, 19)
        Me.rbtnOpcionEnt.Name = "rbtnOpcionEnt"
        Me.rbtnOpcionEnt.Size = New System.Drawing.Size(124, 24)
        Me.rbtnOpcionEnt.TabIndex = 0
        Me.rbtnOpcionEnt.Text = "Documentos recibidos"
        Me.rbtnOpcionEnt.UseVisualStyleBackColor = True
        '
        'cmbEstadoDocumento
        '
        Me.cmbEstadoDocumento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem1.DataValue = "1"
        ValueListItem1.DisplayText = "Rechazo"
        ValueListItem2.DataValue = "2"
        ValueListItem2.DisplayText = "Pendiente Aprobación"
        ValueListItem3.DataValue = "3"
        ValueListItem3.DisplayText = "Aprobado"
        ValueListItem4.DataValue = "4"
        ValueListItem4.DisplayText = "Terminado"
        ValueListItem5.DataValue = "6"
        ValueListItem5.DisplayText = "En Proceso"
        ValueListItem6.DataValue = "9"
        ValueListItem6.DisplayText = "Creacion"
        Me.cmbEstadoDocumento.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem5, ValueListItem6})
        Me.cmbEstadoDocumento.Location = New System.Drawing.Point(118, 79)
        Me.cmbEstadoDocumento.Name = "cmbEstadoDocumento"
        Me.cmbEstadoDocumento.Size = New System.Drawing.Size(250, 21)
        Me.cmbEstadoDocumento.TabIndex = 5
        Me.cmbEstadoDocumento.Text = "Estado"
        '
        'cmbTipoDeDocumento
        '
        Me.cmbTipoDeDocumento.DataSource = Me.TIPODOCUMENTOSBindingSource
        Me.cmbTipoDeDocumento.DisplayMember = "NOMBRE"
        Me.cmbTipoDeDocumento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoDeDocumento.Location = New System.Drawing.Point(118, 52)
        Me.cmbTipoDeDocumento.Name = "cmbTipoDeDocumento"
        Me.cmbTipoDeDocumento.Size = New System.Drawing.Size(250, 21)
        Me.cmbTipoDeDocumento.TabIndex = 2
        Me.cmbTipoDeDocumento.Text = "Documentos"
        Me.cmbTipoDeDocumento.ValueMember = "NID"
        '
        'lblEmpresa
        '
        Me.lblEmpresa.Location = New System.Drawing.Point(574, 82)
        Me.lblEmpresa.Name = "lblEmpresa"
        Me.lblEmpresa.Size = New System.Drawing.Size(50, 14)
        Me.lblEmpresa.TabIndex = 10
        Me.lblEmpresa.Text = "Empresa"
        Me.lblEmpresa.Visible = False
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Location = New System.Drawing.Point(681, 52)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(166, 21)
        Me.txtCodigo.TabIndex = 4
        '
        'lblCodigoDeDocumento
        '
        Me.lblCodigoDeDocumento.Location = New System.Drawing.Point(574, 56)
        Me.lblCodigoDeDocumento.Name = "lblCodigoDeDocumento"
        Me.lblCodigoDeDocumento.Size = New System.Drawing.Size(103, 14)
        Me.lblCodigoDeDocumento.TabIndex = 8
        Me.lblCodigoDeDocumento.Text = "Codigo Documento"
        '
        'lblEstadosDeDocumento
        '
        Me.lblEstadosDeDocumento.Location = New System.Drawing.Point(17, 83)
        Me.lblEstadosDeDocumento.Name = "lblEstadosDeDocumento"
        Me.lblEstadosDeDocumento.Size = New System.Drawing.Size(103, 14)
        Me.lblEstadosDeDocumento.TabIndex = 6
        Me.lblEstadosDeDocumento.Text = "Estado Docto."
        '
        'dtpFechaDeTermino
        '
        Me.dtpFechaDeTermino.BackColor = System.Drawing.SystemColors.Window
        Me.dtpFechaDeTermino.DateButtons.Add(DateButton5)
        Me.dtpFechaDeTermino.Location = New System.Drawing.Point(469, 79)
        Me.dtpFechaDeTermino.Name = "dtpFechaDeTermino"
        Me.dtpFechaDeTermino.NonAutoSizeHeight = 21
        Me.dtpFechaDeTermino.Size = New System.Drawing.Size(92, 21)
        Me.dtpFechaDeTermino.TabIndex = 6
        Me.dtpFechaDeTermino.Value = New Date(2008, 3, 17, 0, 0, 0, 0)
        '
        'lblFechaDeTermino
        '
        Me.lblFechaDeTermino.Location = New System.Drawing.Point(374, 83)
        Me.lblFechaDeTermino.Name = "lblFechaDeTermino"
        Me.lblFechaDeTermino.Size = New System.Drawing.Size(103, 14)
        Me.lblFechaDeTermino.TabIndex = 4
        Me.lblFechaDeTermino.Text = "Fecha de Termino"
        '
        'dtpFechaDeInicio
        '
        Me.dtpFechaDeInicio.BackColor = System.Drawing.SystemColors.Window
        Me.dtpFechaDeInicio.DateButtons.Add(DateButton4)
        Me.dtpFechaDeInicio.Location = New System.Drawing.Point(469, 52)
        Me.dtpFechaDeInicio.Name = "dtpFechaDeInicio"
        Me.dtpFechaDeInicio.NonAutoSizeHeight = 21
        Me.dtpFechaDeInicio.Size = New System.Drawing.Size(92, 21)
        Me.dtpFechaDeInicio.TabIndex = 3
        Me.dtpFechaDeInicio.Value = New Date(2008, 3, 17, 0, 0, 0, 0)
        '
        'lblFechaDeInicio
        '
        Me.lblFechaDeInicio.Location = New System.Drawing.Point(374, 56)
        Me.lblFechaDeInicio.Name = "lblFechaDeInicio"
        Me.lblFechaDeInicio.Size = New System.Drawing.Size(103, 14)
        Me.lblFechaDeInicio.TabIndex = 2
        Me.lblFechaDeInicio.Text = "Fecha de Inicio"
        '
        'lblTipoDeDocumentos
        '
        Me.lblTipoDeDocumentos.Location = New System.Drawing.Point(17, 56)
        Me.lblTipoDeDocumentos.Name = "lblTipoDeDocumentos"
        Me.lblTipoDeDocumentos.Size = New System.Drawing.Size(103, 14)
        Me.lblTipoDeDocumentos.TabIndex = 0
        Me.lblTipoDeDocumentos.Text = "Tipo de Documento"
        '
        'lblContador
        '
        Me.lblContador.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblContador.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblContador.Location = New System.Drawing.Point(724, 451)
        Me.lblContador.Name = "lblContador"
        Me.lblContador.Size = New System.Drawing.Size(166, 25)
        Me.lblContador.TabIndex = 50
        Me.lblContador.Text = "Documentos :"
        Me.lblContador.Visible = False
        '
        'pbarProgreso
        '
        Me.pbarProgreso.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbarProgreso.Location = New System.Drawing.Point(12, 453)
        Me.pbarProgreso.Maximum = 16
        Me.pbarProgreso.Name = "pbarProgreso"
        Me.pbarProgreso.Size = New System.Drawing.Size(339, 25)
        Me.pbarProgreso.Step = 1
        Me.pbarProgreso.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Continuous
        Me.pbarProgreso.TabIndex = 3
        Me.pbarProgreso.Text = "[Formatted]"
        '
        'grpBarraDeBotones
        '
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance22
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Rounded
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnBuscar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnSeguimiento)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(899, 44)
        Me.grpBarraDeBotones.TabIndex = 0
        '
        'tlbarBtnImpresion
        '
        Appearance23.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance23.ImageBackground = Global.VALMELIX.My.Resources.Resources.Imprimir32
        Me.tlbarBtnImpresion.Appearance = Appearance23
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(59, 5)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnImpresion.TabIndex = 35
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnBuscar
        '
        Appearance24.BackColor = System.Drawing.Color.Transparent
        Appearance24.ImageBackground = Global.VALMELIX.My.Resources.Resources.Buscar32
        Appearance24.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.BuscarDisable32
        Me.tlbarBtnBuscar.Appearance = Appearance24
        Me.tlbarBtnBuscar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.tlbarBtnBuscar.Location = New System.Drawing.Point(9, 4)
        Me.tlbarBtnBuscar.Name = "tlbarBtnBuscar"
        Me.tlbarBtnBuscar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnBuscar.TabIndex = 34
        Me.tlbarBtnBuscar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance25.ImageBackground = Global.VALMELIX.My.Resources.Resources.Salir32
        Appearance25.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance25
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(863, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnSeguimiento
        '
        Appearance26.BackColor = System.Drawing.Color.Transparent
        Appearance26.ImageBackground = Global.VALMELIX.My.Resources.Resources.seguimiento32
        Appearance26.ImageBackgroundDisabled = Global.VALMELIX.My.Resources.Resources.seguimientoDisable32
        Me.tlbarBtnSeguimiento.Appearance = Appearance26
        Me.tlbarBtnSeguimiento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.tlbarBtnSeguimiento.Location = New System.Drawing.Point(110, 4)
        Me.tlbarBtnSeguimiento.Name = "tlbarBtnSeguimiento"
        Me.tlbarBtnSeguimiento.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnSeguimiento.TabIndex = 28
        Me.tlbarBtnSeguimiento.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'statusbar
        '
        Me.statusbar.Location = New System.Drawing.Point(0, 482)
        Me.statusbar.Name = "statusbar"
        Me.statusbar.Size = New System.Drawing.Size(899, 25)
        Me.statusbar.TabIndex = 4
        Me.statusbar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'tooTipGeneral
        '
        Me.tooTipGeneral.ContainingControl = Me
        '
        'TIPODOCUMENTOSBindingSource
        '
        Me.TIPODOCUMENTOSBindingSource.DataMember = "TIPO_DOCUMENTOS"
        Me.TIPODOCUMENTOSBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EJBDocumentosBindingSource
        '
        Me.EJBDocumentosBindingSource.DataMember = "EJBDocumentos"
        Me.EJBDocumentosBindingSource.DataSource = Me.DS_EdiControl
        '
        'DS_EdiControl
        '
        Me.DS_EdiControl.DataSetName = "DS_EdiControl"
        Me.DS_EdiControl.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'documentoConsultasAvanzadas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(899, 507)
        Me.Controls.Add(Me.statusbar)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.ugpFiltros)
        Me.Controls.Add(Me.pbarProgreso)
        Me.Controls.Add(Me.ugpInformacion)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Name = "documentoConsultasAvanzadas"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consulta Avanzada de Documentos"
        Me.TopMost = True
        CType(Me.gridConsulta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuAccionesDocumento.ResumeLayout(False)
        CType(Me.ugpInformacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugpInformacion.ResumeLayout(False)
        CType(Me.ugpFiltros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ugpFiltros.ResumeLayout(False)
        Me.ugpFiltros.PerformLayout()
        CType(Me.txtMarcasYNumeros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre_Buque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolioSolicitudFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFolioSolicitudInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbEstadoDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoDeDocumento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeTermino, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaDeInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.TIPODOCUMENTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EJBDocumentosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_EdiControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
