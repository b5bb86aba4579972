Partial Class documentoModProgramacion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim BUQUEOPERACION_SELECT_Band As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("BUQUEOPERACION_SELECT", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REQUIERE_MANIOBRISTA")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("BUQUESOPERACION", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Descending, False)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CBAJA")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("REQUIERE_MANIOBRISTA")
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim TabDatosOperacion As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Crear Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Deshacer cambios", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Copiar Documento, utilice para no escribir todo nuevamente", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento adelante", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Un documento atrás", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Autoasignar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Incidencias del Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rechazar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo11 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Imprimir Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo12 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Firmar Documento", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.gridTipoOperacionSeleccionada = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.gridTipoOperacion = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.BUQUESOPERACIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos()
        Me.btnOperDerecha = New Infragistics.Win.Misc.UltraButton()
        Me.btnOperIzquierda = New Infragistics.Win.Misc.UltraButton()
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox()
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.grpCuerpo = New Infragistics.Win.Misc.UltraGroupBox()
        Me.grpCuerpo2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.btnBuscarViajePorBuque = New Infragistics.Win.Misc.UltraButton()
        Me.btnBuscarBuque = New Infragistics.Win.Misc.UltraButton()
        Me.dtpFechaEstimadaPartida = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txtIdPiloto = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdRemolcador = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdMuelle = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtIdBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtComentarios = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnBuscarPilotos = New Infragistics.Win.Misc.UltraButton()
        Me.txtPilotos = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarRemolcadores = New Infragistics.Win.Misc.UltraButton()
        Me.txtRemolcadores = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnBuscarMuelle = New Infragistics.Win.Misc.UltraButton()
        Me.txtMuelle = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.dtpFechaEstimadaArribo = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCalado = New Infragistics.Win.UltraWinEditors.UltraNumericEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtViaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblViaje = New Infragistics.Win.Misc.UltraLabel()
        Me.txtBuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.cmbTipoDeOperacion = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.tlbarBtnNuevo = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton()
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox()
        Me.tlbarBtnDesHacer = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnCopiarDocumento = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnDer = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnIzq = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnAutoasignar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnIncidencias = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnRechazar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnImpresion = New Infragistics.Win.Misc.UltraButton()
        Me.tlbarBtnAprobar = New Infragistics.Win.Misc.UltraButton()
        Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.errorProviderModProg = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.BUQUEOPERACIONSELECTBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_AuxDoctoModProg = New VALMELIX.DS_AuxDoctoModProg()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.gridTipoOperacionSeleccionada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridTipoOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUQUESOPERACIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo.SuspendLayout()
        CType(Me.grpCuerpo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo2.SuspendLayout()
        CType(Me.dtpFechaEstimadaPartida, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdPiloto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdRemolcador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdMuelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPilotos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemolcadores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMuelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpFechaEstimadaArribo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoDeOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.errorProviderModProg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BUQUEOPERACIONSELECTBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AuxDoctoModProg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.gridTipoOperacionSeleccionada)
        Me.UltraTabPageControl1.Controls.Add(Me.gridTipoOperacion)
        Me.UltraTabPageControl1.Controls.Add(Me.btnOperDerecha)
        Me.UltraTabPageControl1.Controls.Add(Me.btnOperIzquierda)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(506, 108)
        '
        'gridTipoOperacionSeleccionada
        '
        Me.gridTipoOperacionSeleccionada.DataSource = Me.BUQUEOPERACIONSELECTBindingSource
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 178
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 3
        BUQUEOPERACION_SELECT_Band.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.gridTipoOperacionSeleccionada.DisplayLayout.BandsSerializer.Add(BUQUEOPERACION_SELECT_Band)
        Me.gridTipoOperacionSeleccionada.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridTipoOperacionSeleccionada.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.gridTipoOperacionSeleccionada.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridTipoOperacionSeleccionada.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
        Me.gridTipoOperacionSeleccionada.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance4.BackColor2 = System.Drawing.SystemColors.Control
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridTipoOperacionSeleccionada.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
        Me.gridTipoOperacionSeleccionada.DisplayLayout.MaxColScrollRegions = 1
        Me.gridTipoOperacionSeleccionada.DisplayLayout.MaxRowScrollRegions = 1
        Appearance5.BackColor = System.Drawing.SystemColors.Window
        Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.ActiveCellAppearance = Appearance5
        Appearance6.BackColor = System.Drawing.SystemColors.Highlight
        Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.ActiveRowAppearance = Appearance6
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.CellAppearance = Appearance8
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.CellPadding = 0
        Appearance9.BackColor = System.Drawing.SystemColors.Control
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.GroupByRowAppearance = Appearance9
        Appearance10.TextHAlignAsString = "Left"
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.HeaderAppearance = Appearance10
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.RowAppearance = Appearance11
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridTipoOperacionSeleccionada.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.gridTipoOperacionSeleccionada.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridTipoOperacionSeleccionada.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridTipoOperacionSeleccionada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridTipoOperacionSeleccionada.Location = New System.Drawing.Point(300, 3)
        Me.gridTipoOperacionSeleccionada.Name = "gridTipoOperacionSeleccionada"
        Me.gridTipoOperacionSeleccionada.Size = New System.Drawing.Size(195, 100)
        Me.gridTipoOperacionSeleccionada.TabIndex = 24
        Me.gridTipoOperacionSeleccionada.Text = "UltraGrid1"
        '
        'gridTipoOperacion
        '
        Me.gridTipoOperacion.DataSource = Me.BUQUESOPERACIONBindingSource
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Appearance13.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridTipoOperacion.DisplayLayout.Appearance = Appearance13
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.Width = 220
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8})
        Me.gridTipoOperacion.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridTipoOperacion.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridTipoOperacion.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance14.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.gridTipoOperacion.DisplayLayout.GroupByBox.Appearance = Appearance14
        Appearance15.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridTipoOperacion.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance15
        Me.gridTipoOperacion.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance16.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance16.BackColor2 = System.Drawing.SystemColors.Control
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridTipoOperacion.DisplayLayout.GroupByBox.PromptAppearance = Appearance16
        Me.gridTipoOperacion.DisplayLayout.MaxColScrollRegions = 1
        Me.gridTipoOperacion.DisplayLayout.MaxRowScrollRegions = 1
        Appearance17.BackColor = System.Drawing.SystemColors.Window
        Appearance17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridTipoOperacion.DisplayLayout.Override.ActiveCellAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.SystemColors.Highlight
        Appearance18.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridTipoOperacion.DisplayLayout.Override.ActiveRowAppearance = Appearance18
        Me.gridTipoOperacion.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridTipoOperacion.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance19.BackColor = System.Drawing.SystemColors.Window
        Me.gridTipoOperacion.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridTipoOperacion.DisplayLayout.Override.CellAppearance = Appearance20
        Me.gridTipoOperacion.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridTipoOperacion.DisplayLayout.Override.CellPadding = 0
        Appearance21.BackColor = System.Drawing.SystemColors.Control
        Appearance21.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance21.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.Elliptical
        Appearance21.BorderColor = System.Drawing.SystemColors.Window
        Me.gridTipoOperacion.DisplayLayout.Override.GroupByRowAppearance = Appearance21
        Appearance22.TextHAlignAsString = "Left"
        Me.gridTipoOperacion.DisplayLayout.Override.HeaderAppearance = Appearance22
        Me.gridTipoOperacion.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridTipoOperacion.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance23.BackColor = System.Drawing.SystemColors.Window
        Appearance23.BorderColor = System.Drawing.Color.Silver
        Me.gridTipoOperacion.DisplayLayout.Override.RowAppearance = Appearance23
        Me.gridTipoOperacion.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridTipoOperacion.DisplayLayout.Override.TemplateAddRowAppearance = Appearance24
        Me.gridTipoOperacion.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridTipoOperacion.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridTipoOperacion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridTipoOperacion.Location = New System.Drawing.Point(14, 3)
        Me.gridTipoOperacion.Name = "gridTipoOperacion"
        Me.gridTipoOperacion.Size = New System.Drawing.Size(195, 100)
        Me.gridTipoOperacion.TabIndex = 21
        Me.gridTipoOperacion.Text = "UltraGrid1"
        '
        'BUQUESOPERACIONBindingSource
        '
        Me.BUQUESOPERACIONBindingSource.DataMember = "BUQUESOPERACION"
        Me.BUQUESOPERACIONBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnOperDerecha
        '
        Me.btnOperDerecha.Location = New System.Drawing.Point(229, 22)
        Me.btnOperDerecha.Name = "btnOperDerecha"
        Me.btnOperDerecha.Size = New System.Drawing.Size(45, 25)
        Me.btnOperDerecha.TabIndex = 22
        Me.btnOperDerecha.Text = ">"
        '
        'btnOperIzquierda
        '
        Me.btnOperIzquierda.Location = New System.Drawing.Point(229, 53)
        Me.btnOperIzquierda.Name = "btnOperIzquierda"
        Me.btnOperIzquierda.Size = New System.Drawing.Size(45, 25)
        Me.btnOperIzquierda.TabIndex = 23
        Me.btnOperIzquierda.Text = "<"
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 45)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(508, 80)
        Me.grpEncabezado.TabIndex = 17
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 2
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 3
        Me.txtEstado.Text = "Elaboracion"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(9, 50)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(52, 25)
        Me.UltraLabel26.TabIndex = 7
        Me.UltraLabel26.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 4
        Me.txtEmisor.Text = "Juan Pérez"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(227, 50)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel27.TabIndex = 5
        Me.UltraLabel27.Text = "Emisor"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Location = New System.Drawing.Point(227, 25)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(89, 25)
        Me.UltraLabel28.TabIndex = 2
        Me.UltraLabel28.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(8, 25)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(53, 25)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = "Codigo"
        '
        'grpCuerpo
        '
        Me.grpCuerpo.Controls.Add(Me.grpCuerpo2)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarViajePorBuque)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarBuque)
        Me.grpCuerpo.Controls.Add(Me.dtpFechaEstimadaPartida)
        Me.grpCuerpo.Controls.Add(Me.txtIdPiloto)
        Me.grpCuerpo.Controls.Add(Me.txtIdRemolcador)
        Me.grpCuerpo.Controls.Add(Me.txtIdMuelle)
        Me.grpCuerpo.Controls.Add(Me.txtIdBuque)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel9)
        Me.grpCuerpo.Controls.Add(Me.txtComentarios)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarPilotos)
        Me.grpCuerpo.Controls.Add(Me.txtPilotos)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel8)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarRemolcadores)
        Me.grpCuerpo.Controls.Add(Me.txtRemolcadores)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel7)
        Me.grpCuerpo.Controls.Add(Me.btnBuscarMuelle)
        Me.grpCuerpo.Controls.Add(Me.txtMuelle)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel6)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel18)
        Me.grpCuerpo.Controls.Add(Me.dtpFechaEstimadaArribo)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel17)
        Me.grpCuerpo.Controls.Add(Me.txtCalado)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel4)
        Me.grpCuerpo.Controls.Add(Me.txtViaje)
        Me.grpCuerpo.Controls.Add(Me.lblViaje)
        Me.grpCuerpo.Controls.Add(Me.txtBuque)
        Me.grpCuerpo.Controls.Add(Me.lblBuque)
        Me.grpCuerpo.Controls.Add(Me.cmbTipoDeOperacion)
        Me.grpCuerpo.Controls.Add(Me.UltraLabel1)
        Me.grpCuerpo.Location = New System.Drawing.Point(12, 128)
        Me.grpCuerpo.Name = "grpCuerpo"
        Me.grpCuerpo.Size = New System.Drawing.Size(508, 418)
        Me.grpCuerpo.TabIndex = 22
        Me.grpCuerpo.Text = "Modificación a la Programación"
        Me.grpCuerpo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2007
        '
        'grpCuerpo2
        '
        Me.grpCuerpo2.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.grpCuerpo2.Controls.Add(Me.UltraTabPageControl1)
        Me.grpCuerpo2.Location = New System.Drawing.Point(0, 278)
        Me.grpCuerpo2.Name = "grpCuerpo2"
        Me.grpCuerpo2.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.grpCuerpo2.Size = New System.Drawing.Size(508, 131)
        Me.grpCuerpo2.TabIndex = 20
        TabDatosOperacion.TabPage = Me.UltraTabPageControl1
        TabDatosOperacion.Text = "Datos de la Operación"
        Me.grpCuerpo2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {TabDatosOperacion})
        Me.grpCuerpo2.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(506, 108)
        '
        'btnBuscarViajePorBuque
        '
        Me.btnBuscarViajePorBuque.Location = New System.Drawing.Point(399, 72)
        Me.btnBuscarViajePorBuque.Name = "btnBuscarViajePorBuque"
        Me.btnBuscarViajePorBuque.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarViajePorBuque.TabIndex = 6
        Me.btnBuscarViajePorBuque.Text = "?"
        '
        'btnBuscarBuque
        '
        Me.btnBuscarBuque.Location = New System.Drawing.Point(399, 45)
        Me.btnBuscarBuque.Name = "btnBuscarBuque"
        Me.btnBuscarBuque.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarBuque.TabIndex = 4
        Me.btnBuscarBuque.Text = "?"
        '
        'dtpFechaEstimadaPartida
        '
        Me.dtpFechaEstimadaPartida.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaEstimadaPartida.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaEstimadaPartida.FormatString = ""
        Me.dtpFechaEstimadaPartida.Location = New System.Drawing.Point(162, 143)
        Me.dtpFechaEstimadaPartida.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaEstimadaPartida.Name = "dtpFechaEstimadaPartida"
        Me.dtpFechaEstimadaPartida.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaEstimadaPartida.TabIndex = 9
        '
        'txtIdPiloto
        '
        Me.txtIdPiloto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdPiloto.Location = New System.Drawing.Point(162, 212)
        Me.txtIdPiloto.Name = "txtIdPiloto"
        Me.txtIdPiloto.Size = New System.Drawing.Size(30, 21)
        Me.txtIdPiloto.TabIndex = 16
        Me.txtIdPiloto.Text = "UltraTextEditor1"
        Me.txtIdPiloto.Visible = False
        '
        'txtIdRemolcador
        '
        Me.txtIdRemolcador.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdRemolcador.Location = New System.Drawing.Point(162, 190)
        Me.txtIdRemolcador.Name = "txtIdRemolcador"
        Me.txtIdRemolcador.Size = New System.Drawing.Size(30, 21)
        Me.txtIdRemolcador.TabIndex = 13
        Me.txtIdRemolcador.Text = "UltraTextEditor1"
        Me.txtIdRemolcador.Visible = False
        '
        'txtIdMuelle
        '
        Me.txtIdMuelle.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdMuelle.Location = New System.Drawing.Point(162, 167)
        Me.txtIdMuelle.Name = "txtIdMuelle"
        Me.txtIdMuelle.Size = New System.Drawing.Size(30, 21)
        Me.txtIdMuelle.TabIndex = 10
        Me.txtIdMuelle.Text = "UltraTextEditor1"
        Me.txtIdMuelle.Visible = False
        '
        'txtIdBuque
        '
        Me.txtIdBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdBuque.Location = New System.Drawing.Point(162, 45)
        Me.txtIdBuque.Name = "txtIdBuque"
        Me.txtIdBuque.Size = New System.Drawing.Size(32, 21)
        Me.txtIdBuque.TabIndex = 2
        Me.txtIdBuque.Text = "UltraTextEditor1"
        Me.txtIdBuque.Visible = False
        '
        'UltraLabel9
        '
        Appearance25.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel9.Appearance = Appearance25
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(18, 239)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(68, 14)
        Me.UltraLabel9.TabIndex = 25
        Me.UltraLabel9.Text = "Comentarios"
        '
        'txtComentarios
        '
        Me.txtComentarios.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtComentarios.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtComentarios.Location = New System.Drawing.Point(162, 235)
        Me.txtComentarios.Multiline = True
        Me.txtComentarios.Name = "txtComentarios"
        Me.txtComentarios.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComentarios.Size = New System.Drawing.Size(261, 39)
        Me.txtComentarios.TabIndex = 19
        Me.txtComentarios.Text = "ULTRATEXTEDITOR7"
        '
        'btnBuscarPilotos
        '
        Me.btnBuscarPilotos.Location = New System.Drawing.Point(399, 212)
        Me.btnBuscarPilotos.Name = "btnBuscarPilotos"
        Me.btnBuscarPilotos.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarPilotos.TabIndex = 18
        Me.btnBuscarPilotos.Text = "?"
        '
        'txtPilotos
        '
        Me.txtPilotos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPilotos.Location = New System.Drawing.Point(162, 212)
        Me.txtPilotos.Name = "txtPilotos"
        Me.txtPilotos.Size = New System.Drawing.Size(231, 21)
        Me.txtPilotos.TabIndex = 17
        Me.txtPilotos.Text = "UltraTextEditor6"
        '
        'UltraLabel8
        '
        Appearance26.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel8.Appearance = Appearance26
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(18, 216)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(87, 14)
        Me.UltraLabel8.TabIndex = 21
        Me.UltraLabel8.Text = "Empresa Pilotos"
        '
        'btnBuscarRemolcadores
        '
        Me.btnBuscarRemolcadores.Location = New System.Drawing.Point(399, 190)
        Me.btnBuscarRemolcadores.Name = "btnBuscarRemolcadores"
        Me.btnBuscarRemolcadores.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarRemolcadores.TabIndex = 15
        Me.btnBuscarRemolcadores.Text = "?"
        '
        'txtRemolcadores
        '
        Me.txtRemolcadores.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRemolcadores.Location = New System.Drawing.Point(162, 190)
        Me.txtRemolcadores.Name = "txtRemolcadores"
        Me.txtRemolcadores.Size = New System.Drawing.Size(231, 21)
        Me.txtRemolcadores.TabIndex = 14
        Me.txtRemolcadores.Text = "UltraTextEditor5"
        '
        'UltraLabel7
        '
        Appearance27.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel7.Appearance = Appearance27
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(18, 194)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(126, 14)
        Me.UltraLabel7.TabIndex = 18
        Me.UltraLabel7.Text = "Empresa Remolcadores"
        '
        'btnBuscarMuelle
        '
        Me.btnBuscarMuelle.Location = New System.Drawing.Point(399, 166)
        Me.btnBuscarMuelle.Name = "btnBuscarMuelle"
        Me.btnBuscarMuelle.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarMuelle.TabIndex = 12
        Me.btnBuscarMuelle.Text = "?"
        '
        'txtMuelle
        '
        Me.txtMuelle.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMuelle.Location = New System.Drawing.Point(162, 167)
        Me.txtMuelle.Name = "txtMuelle"
        Me.txtMuelle.Size = New System.Drawing.Size(231, 21)
        Me.txtMuelle.TabIndex = 11
        Me.txtMuelle.Text = "UltraTextEditor4"
        '
        'UltraLabel6
        '
        Appearance28.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel6.Appearance = Appearance28
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(18, 171)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(38, 14)
        Me.UltraLabel6.TabIndex = 15
        Me.UltraLabel6.Text = "Muelle"
        '
        'UltraLabel18
        '
        Appearance29.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel18.Appearance = Appearance29
        Me.UltraLabel18.Location = New System.Drawing.Point(18, 148)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(145, 19)
        Me.UltraLabel18.TabIndex = 11
        Me.UltraLabel18.Text = "Fecha Estimada de Partida"
        '
        'dtpFechaEstimadaArribo
        '
        Me.dtpFechaEstimadaArribo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaEstimadaArribo.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaEstimadaArribo.FormatString = ""
        Me.dtpFechaEstimadaArribo.Location = New System.Drawing.Point(162, 120)
        Me.dtpFechaEstimadaArribo.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaEstimadaArribo.Name = "dtpFechaEstimadaArribo"
        Me.dtpFechaEstimadaArribo.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaEstimadaArribo.TabIndex = 8
        '
        'UltraLabel17
        '
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel17.Appearance = Appearance30
        Me.UltraLabel17.Location = New System.Drawing.Point(18, 124)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(136, 19)
        Me.UltraLabel17.TabIndex = 9
        Me.UltraLabel17.Text = "Fecha Estimada de Arribo"
        '
        'txtCalado
        '
        Me.txtCalado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCalado.Location = New System.Drawing.Point(162, 96)
        Me.txtCalado.MaskInput = "{double:5.2}"
        Me.txtCalado.Name = "txtCalado"
        Me.txtCalado.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtCalado.Size = New System.Drawing.Size(100, 21)
        Me.txtCalado.TabIndex = 7
        '
        'UltraLabel4
        '
        Appearance31.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel4.Appearance = Appearance31
        Me.UltraLabel4.Location = New System.Drawing.Point(18, 101)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel4.TabIndex = 7
        Me.UltraLabel4.Text = "Calado"
        '
        'txtViaje
        '
        Me.txtViaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtViaje.Location = New System.Drawing.Point(162, 70)
        Me.txtViaje.Name = "txtViaje"
        Me.txtViaje.Size = New System.Drawing.Size(100, 21)
        Me.txtViaje.TabIndex = 5
        Me.txtViaje.Text = "UltraTextEditor2"
        '
        'lblViaje
        '
        Appearance32.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblViaje.Appearance = Appearance32
        Me.lblViaje.Location = New System.Drawing.Point(18, 70)
        Me.lblViaje.Name = "lblViaje"
        Me.lblViaje.Size = New System.Drawing.Size(100, 25)
        Me.lblViaje.TabIndex = 5
        Me.lblViaje.Text = "Viaje"
        '
        'txtBuque
        '
        Me.txtBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtBuque.Location = New System.Drawing.Point(162, 45)
        Me.txtBuque.Name = "txtBuque"
        Me.txtBuque.Size = New System.Drawing.Size(231, 21)
        Me.txtBuque.TabIndex = 3
        Me.txtBuque.Text = "UltraTextEditor1"
        '
        'lblBuque
        '
        Appearance33.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.lblBuque.Appearance = Appearance33
        Me.lblBuque.Location = New System.Drawing.Point(18, 45)
        Me.lblBuque.Name = "lblBuque"
        Me.lblBuque.Size = New System.Drawing.Size(100, 25)
        Me.lblBuque.TabIndex = 2
        Me.lblBuque.Text = "Buque"
        '
        'cmbTipoDeOperacion
        '
        Me.cmbTipoDeOperacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem1.DataValue = "1"
        ValueListItem1.DisplayText = "Modificación a la Fecha de Arribo"
        ValueListItem2.DataValue = "2"
        ValueListItem2.DisplayText = "No cumpl. alos Est. en el Act. de Plan de Op."
        ValueListItem3.DataValue = "3"
        ValueListItem3.DisplayText = "Razones Operativas del Puerto"
        ValueListItem4.DataValue = "4"
        ValueListItem4.DisplayText = "Solicitud por Escrito de la Agencia Naviera"
        Me.cmbTipoDeOperacion.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.cmbTipoDeOperacion.Location = New System.Drawing.Point(162, 19)
        Me.cmbTipoDeOperacion.Name = "cmbTipoDeOperacion"
        Me.cmbTipoDeOperacion.Size = New System.Drawing.Size(261, 21)
        Me.cmbTipoDeOperacion.TabIndex = 1
        Me.cmbTipoDeOperacion.Text = "UltraComboEditor1"
        '
        'UltraLabel1
        '
        Appearance34.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraLabel1.Appearance = Appearance34
        Me.UltraLabel1.Location = New System.Drawing.Point(18, 24)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel1.TabIndex = 0
        Me.UltraLabel1.Text = "Tipo de operación"
        '
        'tlbarBtnNuevo
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance35.ImageBackground = My.Resources.Resources.Nuevo32
        Appearance35.ImageBackgroundDisabled = My.Resources.Resources.NuevoDisable32
        Appearance35.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance35.ImageHAlign = Infragistics.Win.HAlign.Center
        Me.tlbarBtnNuevo.Appearance = Appearance35
        Me.tlbarBtnNuevo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnNuevo.Location = New System.Drawing.Point(3, 6)
        Me.tlbarBtnNuevo.Name = "tlbarBtnNuevo"
        Me.tlbarBtnNuevo.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnNuevo.TabIndex = 27
        Appearance36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Appearance36.BackColor2 = System.Drawing.Color.White
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        UltraToolTipInfo1.Appearance = Appearance36
        UltraToolTipInfo1.ToolTipText = "Crear Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnNuevo, UltraToolTipInfo1)
        Me.tlbarBtnNuevo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance37.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance37.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance37.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance37
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(42, 6)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        UltraToolTipInfo2.ToolTipText = "Guardar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnGrabar, UltraToolTipInfo2)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'grpBarraDeBotones
        '
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance38
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Tab
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDesHacer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCopiarDocumento)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnDer)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIzq)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAutoasignar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnIncidencias)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnRechazar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnImpresion)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnAprobar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnNuevo)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(524, 44)
        Me.grpBarraDeBotones.TabIndex = 29
        '
        'tlbarBtnDesHacer
        '
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance39.ImageBackground = My.Resources.Resources.actualizar32
        Appearance39.ImageBackgroundDisabled = My.Resources.Resources.actualizarDisable32
        Me.tlbarBtnDesHacer.Appearance = Appearance39
        Me.tlbarBtnDesHacer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnDesHacer.Enabled = False
        Me.tlbarBtnDesHacer.Location = New System.Drawing.Point(330, 6)
        Me.tlbarBtnDesHacer.Name = "tlbarBtnDesHacer"
        Me.tlbarBtnDesHacer.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnDesHacer.TabIndex = 45
        UltraToolTipInfo3.ToolTipText = "Deshacer cambios"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDesHacer, UltraToolTipInfo3)
        Me.tlbarBtnDesHacer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCopiarDocumento
        '
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance40.ImageBackground = My.Resources.Resources.editcopy
        Appearance40.ImageBackgroundDisabled = My.Resources.Resources.editcopyDisable
        Me.tlbarBtnCopiarDocumento.Appearance = Appearance40
        Me.tlbarBtnCopiarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnCopiarDocumento.Location = New System.Drawing.Point(287, 6)
        Me.tlbarBtnCopiarDocumento.Name = "tlbarBtnCopiarDocumento"
        Me.tlbarBtnCopiarDocumento.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnCopiarDocumento.TabIndex = 42
        UltraToolTipInfo4.ToolTipText = "Copiar Documento, utilice para no escribir todo nuevamente"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCopiarDocumento, UltraToolTipInfo4)
        Me.tlbarBtnCopiarDocumento.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnDer
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance41.ImageBackground = My.Resources.Resources.arrow_right
        Appearance41.ImageBackgroundDisabled = My.Resources.Resources.arrow_rightDisable
        Me.tlbarBtnDer.Appearance = Appearance41
        Me.tlbarBtnDer.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnDer.Location = New System.Drawing.Point(411, 12)
        Me.tlbarBtnDer.Name = "tlbarBtnDer"
        Me.tlbarBtnDer.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnDer.TabIndex = 40
        UltraToolTipInfo5.ToolTipText = "Un documento adelante"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnDer, UltraToolTipInfo5)
        Me.tlbarBtnDer.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIzq
        '
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance42.ImageBackground = My.Resources.Resources.arrow_left
        Appearance42.ImageBackgroundDisabled = My.Resources.Resources.arrow_leftDisable
        Me.tlbarBtnIzq.Appearance = Appearance42
        Me.tlbarBtnIzq.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnIzq.Location = New System.Drawing.Point(389, 12)
        Me.tlbarBtnIzq.Name = "tlbarBtnIzq"
        Me.tlbarBtnIzq.Size = New System.Drawing.Size(17, 25)
        Me.tlbarBtnIzq.TabIndex = 39
        UltraToolTipInfo6.ToolTipText = "Un documento atrás"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIzq, UltraToolTipInfo6)
        Me.tlbarBtnIzq.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAutoasignar
        '
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance43.ImageBackground = My.Resources.Resources.AutoAsignado32
        Appearance43.ImageBackgroundDisabled = My.Resources.Resources.AutoAsignadoDisable32
        Me.tlbarBtnAutoasignar.Appearance = Appearance43
        Me.tlbarBtnAutoasignar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnAutoasignar.Location = New System.Drawing.Point(246, 6)
        Me.tlbarBtnAutoasignar.Name = "tlbarBtnAutoasignar"
        Me.tlbarBtnAutoasignar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAutoasignar.TabIndex = 35
        UltraToolTipInfo7.ToolTipText = "Autoasignar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAutoasignar, UltraToolTipInfo7)
        Me.tlbarBtnAutoasignar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnIncidencias
        '
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance44.ImageBackground = My.Resources.Resources.lists32
        Appearance44.ImageBackgroundDisabled = My.Resources.Resources.listsDisable32
        Me.tlbarBtnIncidencias.Appearance = Appearance44
        Me.tlbarBtnIncidencias.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnIncidencias.Location = New System.Drawing.Point(204, 6)
        Me.tlbarBtnIncidencias.Name = "tlbarBtnIncidencias"
        Me.tlbarBtnIncidencias.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnIncidencias.TabIndex = 33
        UltraToolTipInfo8.ToolTipText = "Incidencias del Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnIncidencias, UltraToolTipInfo8)
        Me.tlbarBtnIncidencias.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnRechazar
        '
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance45.ImageBackground = My.Resources.Resources.Rechazar32
        Appearance45.ImageBackgroundDisabled = My.Resources.Resources.RechazarDisable32
        Me.tlbarBtnRechazar.Appearance = Appearance45
        Me.tlbarBtnRechazar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnRechazar.Location = New System.Drawing.Point(165, 6)
        Me.tlbarBtnRechazar.Name = "tlbarBtnRechazar"
        Me.tlbarBtnRechazar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnRechazar.TabIndex = 31
        UltraToolTipInfo9.ToolTipText = "Rechazar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnRechazar, UltraToolTipInfo9)
        Me.tlbarBtnRechazar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance46.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance46
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(489, 3)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        UltraToolTipInfo10.ToolTipText = "Cerrar/Salir"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo10)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnImpresion
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance47.ImageBackground = My.Resources.Resources.Imprimir32
        Appearance47.ImageBackgroundDisabled = My.Resources.Resources.ImprimirDisable32
        Me.tlbarBtnImpresion.Appearance = Appearance47
        Me.tlbarBtnImpresion.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnImpresion.Location = New System.Drawing.Point(84, 6)
        Me.tlbarBtnImpresion.Name = "tlbarBtnImpresion"
        Me.tlbarBtnImpresion.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnImpresion.TabIndex = 29
        UltraToolTipInfo11.ToolTipText = "Imprimir Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnImpresion, UltraToolTipInfo11)
        Me.tlbarBtnImpresion.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnAprobar
        '
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance48.ImageBackground = My.Resources.Resources.Aprobar32
        Appearance48.ImageBackgroundDisabled = My.Resources.Resources.AprobarDisable32
        Me.tlbarBtnAprobar.Appearance = Appearance48
        Me.tlbarBtnAprobar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ScaleBackground
        Me.tlbarBtnAprobar.Location = New System.Drawing.Point(126, 6)
        Me.tlbarBtnAprobar.Name = "tlbarBtnAprobar"
        Me.tlbarBtnAprobar.Size = New System.Drawing.Size(31, 34)
        Me.tlbarBtnAprobar.TabIndex = 30
        UltraToolTipInfo12.ToolTipText = "Firmar Documento"
        Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnAprobar, UltraToolTipInfo12)
        Me.tlbarBtnAprobar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tooTipGeneral
        '
        Me.tooTipGeneral.ContainingControl = Me
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(506, 99)
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(506, 99)
        '
        'errorProviderModProg
        '
        Me.errorProviderModProg.ContainerControl = Me
        '
        'BUQUEOPERACIONSELECTBindingSource
        '
        Me.BUQUEOPERACIONSELECTBindingSource.DataMember = "BUQUEOPERACION_SELECT"
        Me.BUQUEOPERACIONSELECTBindingSource.DataSource = Me.DS_AuxDoctoModProg
        '
        'DS_AuxDoctoModProg
        '
        Me.DS_AuxDoctoModProg.DataSetName = "DS_AuxDoctoModProg"
        Me.DS_AuxDoctoModProg.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'documentoModProgramacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(524, 549)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpo)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.Name = "documentoModProgramacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Documento Modificación a la Programación"
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.gridTipoOperacionSeleccionada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridTipoOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUQUESOPERACIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpCuerpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo.ResumeLayout(False)
        Me.grpCuerpo.PerformLayout()
        CType(Me.grpCuerpo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo2.ResumeLayout(False)
        CType(Me.dtpFechaEstimadaPartida, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdPiloto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdRemolcador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdMuelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIdBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComentarios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPilotos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemolcadores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMuelle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpFechaEstimadaArribo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoDeOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.errorProviderModProg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BUQUEOPERACIONSELECTBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AuxDoctoModProg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
