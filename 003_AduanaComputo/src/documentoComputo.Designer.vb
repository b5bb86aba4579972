Partial Class documentoComputo
    Inherits MdlGeneralesEX.DefaultForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOS", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACRONIMO ")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RAZONSOCIAL")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoComputo))
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RelacionEquipo", -1)
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descripcion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marca")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Modelo")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Uso")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Factura", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.cmbRecinto = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.DS_Auxiliar1 = New AduanaComputo.DS_Auxiliar
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.txtResponsable = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UcVehiculos1 = New MdlGeneralesEX.ucVehiculos
        Me.gridRelacionEquipo = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtobservacionessupervisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCometariosRecinto = New Infragistics.Win.Misc.UltraLabel
        Me.txtReferenciaAduana = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtDescripcion = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblReferenciaAduana = New Infragistics.Win.Misc.UltraLabel
        Me.lblDescripcion = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UcArchivos1 = New MdlGeneralesEX.ucArchivos
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.lstCodigos = New System.Windows.Forms.ListView
        Me.codigo = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.GpoPeriodo = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtCodigoDocumentoEntrada = New Infragistics.Win.Misc.UltraLabel
        Me.txtNidDocEntrada = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmbTipoMovimiento = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnBuscarDocumento = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.fechaFin = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.fechaInicio = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraDataSource1 = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.ARCHIVOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RECINTOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RelacionVehiculosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RelacionEquipoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.cmbRecinto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResponsable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridRelacionEquipo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.GpoPeriodo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GpoPeriodo.SuspendLayout()
        CType(Me.txtNidDocEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fechaFin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fechaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelacionVehiculosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RelacionEquipoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(867, 42)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.cmbRecinto)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl1.Controls.Add(Me.txtResponsable)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl1.Controls.Add(Me.UcVehiculos1)
        Me.UltraTabPageControl1.Controls.Add(Me.gridRelacionEquipo)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(75, 1)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(791, 388)
        '
        'cmbRecinto
        '
        Me.cmbRecinto.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbRecinto.DataMember = "RECINTOS"
        Me.cmbRecinto.DataSource = Me.DS_Auxiliar1
        Appearance1.BackColor = System.Drawing.SystemColors.Window
        Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbRecinto.DisplayLayout.Appearance = Appearance1
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Width = 370
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4})
        Me.cmbRecinto.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cmbRecinto.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecinto.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecinto.DisplayLayout.GroupByBox.Appearance = Appearance2
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecinto.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance27
        Me.cmbRecinto.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance28.BackColor2 = System.Drawing.SystemColors.Control
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecinto.DisplayLayout.GroupByBox.PromptAppearance = Appearance28
        Me.cmbRecinto.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbRecinto.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbRecinto.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance3.BackColor = System.Drawing.SystemColors.Highlight
        Appearance3.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbRecinto.DisplayLayout.Override.ActiveRowAppearance = Appearance3
        Me.cmbRecinto.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecinto.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance4.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRecinto.DisplayLayout.Override.CardAreaAppearance = Appearance4
        Appearance5.BorderColor = System.Drawing.Color.Silver
        Appearance5.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbRecinto.DisplayLayout.Override.CellAppearance = Appearance5
        Me.cmbRecinto.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbRecinto.DisplayLayout.Override.CellPadding = 0
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecinto.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Appearance7.TextHAlignAsString = "Left"
        Me.cmbRecinto.DisplayLayout.Override.HeaderAppearance = Appearance7
        Me.cmbRecinto.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbRecinto.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Me.cmbRecinto.DisplayLayout.Override.RowAppearance = Appearance8
        Me.cmbRecinto.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbRecinto.DisplayLayout.Override.TemplateAddRowAppearance = Appearance9
        Me.cmbRecinto.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbRecinto.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbRecinto.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbRecinto.DisplayMember = "RAZONSOCIAL"
        Me.cmbRecinto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cmbRecinto.Enabled = False
        Me.cmbRecinto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRecinto.Location = New System.Drawing.Point(61, 15)
        Me.cmbRecinto.Name = "cmbRecinto"
        Me.cmbRecinto.Size = New System.Drawing.Size(280, 22)
        Me.cmbRecinto.TabIndex = 3
        Me.cmbRecinto.ValueMember = "NID"
        '
        'DS_Auxiliar1
        '
        Me.DS_Auxiliar1.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Location = New System.Drawing.Point(11, 19)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(49, 20)
        Me.UltraLabel2.TabIndex = 40
        Me.UltraLabel2.Text = "Destino:"
        '
        'txtResponsable
        '
        Me.txtResponsable.Enabled = False
        Me.txtResponsable.Location = New System.Drawing.Point(425, 15)
        Me.txtResponsable.Name = "txtResponsable"
        Me.txtResponsable.Size = New System.Drawing.Size(356, 21)
        Me.txtResponsable.TabIndex = 4
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(351, 19)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(77, 16)
        Me.UltraLabel1.TabIndex = 38
        Me.UltraLabel1.Text = "Responsable:"
        '
        'UcVehiculos1
        '
        Me.UcVehiculos1.BackColor = System.Drawing.Color.Transparent
        Me.UcVehiculos1.Location = New System.Drawing.Point(11, 232)
        Me.UcVehiculos1.Name = "UcVehiculos1"
        Me.UcVehiculos1.Size = New System.Drawing.Size(770, 151)
        Me.UcVehiculos1.TabIndex = 37
        '
        'gridRelacionEquipo
        '
        Me.gridRelacionEquipo.DataMember = "RelacionEquipo"
        Me.gridRelacionEquipo.DataSource = Me.DS_Auxiliar1
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridRelacionEquipo.DisplayLayout.AddNewBox.Appearance = Appearance10
        Me.gridRelacionEquipo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance11.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance11.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance11.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridRelacionEquipo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance11
        Me.gridRelacionEquipo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridRelacionEquipo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.gridRelacionEquipo.DisplayLayout.AddNewBox.Hidden = False
        Me.gridRelacionEquipo.DisplayLayout.AddNewBox.Prompt = "Nuevo..."
        Appearance12.BackColor = System.Drawing.Color.White
        Me.gridRelacionEquipo.DisplayLayout.Appearance = Appearance12
        UltraGridColumn5.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn5.AutoSizeEdit = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn5.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        UltraGridColumn5.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditing
        UltraGridColumn5.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn5.Header.VisiblePosition = 0
        UltraGridColumn5.MaxLength = 499
        UltraGridColumn5.NullText = "Obligatorio "
        UltraGridColumn5.Width = 200
        UltraGridColumn6.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn6.AutoSizeEdit = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn6.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        UltraGridColumn6.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditing
        UltraGridColumn6.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn6.Header.VisiblePosition = 1
        UltraGridColumn6.MaxLength = 100
        UltraGridColumn6.NullText = "Obligatorio "
        UltraGridColumn6.Width = 120
        UltraGridColumn7.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn7.AutoSizeEdit = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn7.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        UltraGridColumn7.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditing
        UltraGridColumn7.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn7.Header.VisiblePosition = 2
        UltraGridColumn7.MaxLength = 100
        UltraGridColumn7.NullText = "Obligatorio "
        UltraGridColumn7.Width = 120
        UltraGridColumn8.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn8.AutoSizeEdit = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn8.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        UltraGridColumn8.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditing
        UltraGridColumn8.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridColumn8.MaxLength = 50
        UltraGridColumn8.NullText = "Obligatorio "
        UltraGridColumn8.Width = 120
        UltraGridColumn9.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn9.AutoSizeEdit = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn9.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        UltraGridColumn9.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditing
        UltraGridColumn9.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn9.Header.VisiblePosition = 4
        UltraGridColumn9.MaxLength = 150
        UltraGridColumn9.NullText = "Obligatorio "
        UltraGridColumn9.Width = 200
        UltraGridColumn10.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn10.AutoSizeEdit = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn10.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        UltraGridColumn10.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditing
        UltraGridColumn10.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn10.Header.VisiblePosition = 5
        UltraGridColumn10.MaxLength = 15
        UltraGridColumn10.NullText = "Obligatorio "
        UltraGridColumn10.Width = 120
        UltraGridColumn11.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        UltraGridColumn11.AutoSizeEdit = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn11.AutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.VisibleRows
        UltraGridColumn11.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditing
        UltraGridColumn11.CellMultiLine = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridColumn11.Header.VisiblePosition = 6
        UltraGridColumn11.MaxLength = 1500
        UltraGridColumn11.NullText = "Obligatorio "
        UltraGridColumn11.Width = 200
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        Me.gridRelacionEquipo.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance13.FontData.Name = "Trebuchet MS"
        Appearance13.FontData.SizeInPoints = 9.0!
        Appearance13.ForeColor = System.Drawing.Color.White
        Appearance13.TextHAlignAsString = "Right"
        Me.gridRelacionEquipo.DisplayLayout.CaptionAppearance = Appearance13
        Appearance14.FontData.BoldAsString = "True"
        Appearance14.FontData.Name = "Trebuchet MS"
        Appearance14.FontData.SizeInPoints = 10.0!
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance14.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance14.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridRelacionEquipo.DisplayLayout.GroupByBox.Appearance = Appearance14
        Me.gridRelacionEquipo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.gridRelacionEquipo.DisplayLayout.MaxColScrollRegions = 1
        Me.gridRelacionEquipo.DisplayLayout.MaxRowScrollRegions = 1
        Me.gridRelacionEquipo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTop
        Me.gridRelacionEquipo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridRelacionEquipo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Me.gridRelacionEquipo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridRelacionEquipo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.gridRelacionEquipo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.gridRelacionEquipo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridRelacionEquipo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Me.gridRelacionEquipo.DisplayLayout.Override.CardAreaAppearance = Appearance15
        Appearance16.BorderColor = System.Drawing.Color.Transparent
        Appearance16.FontData.Name = "Verdana"
        Me.gridRelacionEquipo.DisplayLayout.Override.CellAppearance = Appearance16
        Appearance17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance17.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridRelacionEquipo.DisplayLayout.Override.CellButtonAppearance = Appearance17
        Me.gridRelacionEquipo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridRelacionEquipo.DisplayLayout.Override.FilterCellAppearance = Appearance18
        Appearance19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance19.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridRelacionEquipo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance19
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.gridRelacionEquipo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance20
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Trebuchet MS"
        Appearance21.FontData.SizeInPoints = 10.0!
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.gridRelacionEquipo.DisplayLayout.Override.HeaderAppearance = Appearance21
        Me.gridRelacionEquipo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridRelacionEquipo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance22.BackColorDisabled = System.Drawing.Color.Azure
        Me.gridRelacionEquipo.DisplayLayout.Override.RowAlternateAppearance = Appearance22
        Appearance23.BorderColor = System.Drawing.Color.Transparent
        Me.gridRelacionEquipo.DisplayLayout.Override.RowAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.White
        Me.gridRelacionEquipo.DisplayLayout.Override.RowSelectorAppearance = Appearance24
        Appearance25.BorderColor = System.Drawing.Color.Transparent
        Appearance25.ForeColor = System.Drawing.Color.Black
        Me.gridRelacionEquipo.DisplayLayout.Override.SelectedCellAppearance = Appearance25
        Appearance26.BorderColor = System.Drawing.Color.Transparent
        Appearance26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance26.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance26.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridRelacionEquipo.DisplayLayout.Override.SelectedRowAppearance = Appearance26
        Me.gridRelacionEquipo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Appearance30.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance30.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance30
        Appearance31.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance31
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance32
        Appearance33.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance33
        Appearance34.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance34.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance34
        Me.gridRelacionEquipo.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.gridRelacionEquipo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridRelacionEquipo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridRelacionEquipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridRelacionEquipo.Location = New System.Drawing.Point(11, 46)
        Me.gridRelacionEquipo.Name = "gridRelacionEquipo"
        Me.gridRelacionEquipo.Size = New System.Drawing.Size(770, 180)
        Me.gridRelacionEquipo.TabIndex = 5
        Me.gridRelacionEquipo.Text = "Relación de Equipo de Computo"
        Me.gridRelacionEquipo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtobservacionessupervisor)
        Me.UltraTabPageControl2.Controls.Add(Me.lblCometariosRecinto)
        Me.UltraTabPageControl2.Controls.Add(Me.txtReferenciaAduana)
        Me.UltraTabPageControl2.Controls.Add(Me.txtDescripcion)
        Me.UltraTabPageControl2.Controls.Add(Me.lblReferenciaAduana)
        Me.UltraTabPageControl2.Controls.Add(Me.lblDescripcion)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(791, 388)
        '
        'txtobservacionessupervisor
        '
        Appearance35.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtobservacionessupervisor.Appearance = Appearance35
        Me.txtobservacionessupervisor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtobservacionessupervisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtobservacionessupervisor.Enabled = False
        Me.txtobservacionessupervisor.Location = New System.Drawing.Point(32, 286)
        Me.txtobservacionessupervisor.MaxLength = 1000
        Me.txtobservacionessupervisor.Multiline = True
        Me.txtobservacionessupervisor.Name = "txtobservacionessupervisor"
        Me.txtobservacionessupervisor.NullText = "No hay Comentarios"
        Appearance36.AlphaLevel = CType(200, Short)
        Appearance36.BackColorDisabled = System.Drawing.Color.Beige
        Appearance36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance36.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtobservacionessupervisor.NullTextAppearance = Appearance36
        Me.txtobservacionessupervisor.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtobservacionessupervisor.Size = New System.Drawing.Size(496, 78)
        Me.txtobservacionessupervisor.TabIndex = 45
        '
        'lblCometariosRecinto
        '
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblCometariosRecinto.Appearance = Appearance37
        Me.lblCometariosRecinto.AutoSize = True
        Me.lblCometariosRecinto.Location = New System.Drawing.Point(31, 270)
        Me.lblCometariosRecinto.Name = "lblCometariosRecinto"
        Me.lblCometariosRecinto.Size = New System.Drawing.Size(159, 14)
        Me.lblCometariosRecinto.TabIndex = 46
        Me.lblCometariosRecinto.Text = "Comentarios de Fiscal Aduana"
        '
        'txtReferenciaAduana
        '
        Appearance38.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtReferenciaAduana.Appearance = Appearance38
        Me.txtReferenciaAduana.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtReferenciaAduana.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtReferenciaAduana.Enabled = False
        Me.txtReferenciaAduana.Location = New System.Drawing.Point(33, 167)
        Me.txtReferenciaAduana.MaxLength = 1000
        Me.txtReferenciaAduana.Multiline = True
        Me.txtReferenciaAduana.Name = "txtReferenciaAduana"
        Me.txtReferenciaAduana.NullText = "No hay Comentarios"
        Appearance39.AlphaLevel = CType(200, Short)
        Appearance39.BackColorDisabled = System.Drawing.Color.Beige
        Appearance39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance39.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtReferenciaAduana.NullTextAppearance = Appearance39
        Me.txtReferenciaAduana.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReferenciaAduana.Size = New System.Drawing.Size(496, 78)
        Me.txtReferenciaAduana.TabIndex = 14
        '
        'txtDescripcion
        '
        Appearance40.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDescripcion.Appearance = Appearance40
        Me.txtDescripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDescripcion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDescripcion.Location = New System.Drawing.Point(34, 49)
        Me.txtDescripcion.MaxLength = 1000
        Me.txtDescripcion.Multiline = True
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.NullText = "No hay Comentarios"
        Appearance41.AlphaLevel = CType(200, Short)
        Appearance41.BackColorDisabled = System.Drawing.Color.Beige
        Appearance41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance41.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDescripcion.NullTextAppearance = Appearance41
        Me.txtDescripcion.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescripcion.Size = New System.Drawing.Size(496, 78)
        Me.txtDescripcion.TabIndex = 15
        '
        'lblReferenciaAduana
        '
        Appearance42.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblReferenciaAduana.Appearance = Appearance42
        Me.lblReferenciaAduana.AutoSize = True
        Me.lblReferenciaAduana.Location = New System.Drawing.Point(32, 150)
        Me.lblReferenciaAduana.Name = "lblReferenciaAduana"
        Me.lblReferenciaAduana.Size = New System.Drawing.Size(111, 14)
        Me.lblReferenciaAduana.TabIndex = 34
        Me.lblReferenciaAduana.Text = "Comentarios Aduana"
        '
        'lblDescripcion
        '
        Appearance43.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.lblDescripcion.Appearance = Appearance43
        Me.lblDescripcion.AutoSize = True
        Me.lblDescripcion.Location = New System.Drawing.Point(33, 33)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(124, 14)
        Me.lblDescripcion.TabIndex = 25
        Me.lblDescripcion.Text = "Comentarios Solicitante"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UcArchivos1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(791, 388)
        '
        'UcArchivos1
        '
        Me.UcArchivos1.BackColor = System.Drawing.Color.Transparent
        Me.UcArchivos1.Location = New System.Drawing.Point(24, 18)
        Me.UcArchivos1.Name = "UcArchivos1"
        Me.UcArchivos1.Size = New System.Drawing.Size(471, 338)
        Me.UcArchivos1.TabIndex = 38
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.lstCodigos)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(6, 46)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(476, 78)
        Me.grpEncabezado.TabIndex = 36
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(173, 20)
        Me.lstCodigos.Name = "lstCodigos"
        Me.lstCodigos.Size = New System.Drawing.Size(45, 22)
        Me.lstCodigos.TabIndex = 26
        Me.lstCodigos.UseCompatibleStateImageBehavior = False
        Me.lstCodigos.Visible = False
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.ReadOnly = True
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 9
        Me.dtpFechaDeCreacion.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 8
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
        Me.txtEmisor.ReadOnly = True
        Me.txtEmisor.Size = New System.Drawing.Size(193, 21)
        Me.txtEmisor.TabIndex = 6
        Me.txtEmisor.Text = "Juan Perez"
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
        Me.txtCodigo.ReadOnly = True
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
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 155)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(867, 390)
        Me.UltraTabControl1.TabIndex = 39
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Detalle"
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Seguimiento"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Archivos"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        Me.UltraTabControl1.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(791, 388)
        '
        'GpoPeriodo
        '
        Appearance44.BackColor2 = System.Drawing.Color.White
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance44.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.GpoPeriodo.Appearance = Appearance44
        Me.GpoPeriodo.Controls.Add(Me.txtCodigoDocumentoEntrada)
        Me.GpoPeriodo.Controls.Add(Me.txtNidDocEntrada)
        Me.GpoPeriodo.Controls.Add(Me.cmbTipoMovimiento)
        Me.GpoPeriodo.Controls.Add(Me.btnBuscarDocumento)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel11)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel9)
        Me.GpoPeriodo.Controls.Add(Me.fechaFin)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel8)
        Me.GpoPeriodo.Controls.Add(Me.fechaInicio)
        Me.GpoPeriodo.Controls.Add(Me.UltraLabel10)
        Me.GpoPeriodo.Location = New System.Drawing.Point(491, 48)
        Me.GpoPeriodo.Name = "GpoPeriodo"
        Me.GpoPeriodo.Size = New System.Drawing.Size(364, 101)
        Me.GpoPeriodo.TabIndex = 37
        Me.GpoPeriodo.Text = "Tipo de Solicitud y Vigencia"
        '
        'txtCodigoDocumentoEntrada
        '
        Appearance45.BackColorDisabled = System.Drawing.Color.Beige
        Appearance45.BorderColor = System.Drawing.Color.DarkGray
        Appearance45.BorderColor3DBase = System.Drawing.Color.White
        Appearance45.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtCodigoDocumentoEntrada.Appearance = Appearance45
        Me.txtCodigoDocumentoEntrada.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtCodigoDocumentoEntrada.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtCodigoDocumentoEntrada.Location = New System.Drawing.Point(82, 70)
        Me.txtCodigoDocumentoEntrada.Name = "txtCodigoDocumentoEntrada"
        Me.txtCodigoDocumentoEntrada.Size = New System.Drawing.Size(144, 18)
        Me.txtCodigoDocumentoEntrada.TabIndex = 42
        '
        'txtNidDocEntrada
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtNidDocEntrada.Appearance = Appearance46
        Me.txtNidDocEntrada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNidDocEntrada.Enabled = False
        Me.txtNidDocEntrada.Location = New System.Drawing.Point(35, 74)
        Me.txtNidDocEntrada.Name = "txtNidDocEntrada"
        Me.txtNidDocEntrada.ReadOnly = True
        Me.txtNidDocEntrada.Size = New System.Drawing.Size(37, 21)
        Me.txtNidDocEntrada.TabIndex = 81
        Me.txtNidDocEntrada.Visible = False
        '
        'cmbTipoMovimiento
        '
        Me.cmbTipoMovimiento.AutoComplete = True
        Me.cmbTipoMovimiento.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbTipoMovimiento.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        Me.cmbTipoMovimiento.Enabled = False
        ValueListItem1.DataValue = CType(1, Decimal)
        ValueListItem1.DisplayText = "Entrada"
        ValueListItem2.DataValue = CType(2, Decimal)
        ValueListItem2.DisplayText = "Salida"
        ValueListItem3.DataValue = CType(3, Decimal)
        ValueListItem3.DisplayText = "Entrada-Salida"
        ValueListItem4.DataValue = "4"
        ValueListItem4.DisplayText = "Salida sin Entrada Registrada"
        Me.cmbTipoMovimiento.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4})
        Me.cmbTipoMovimiento.LimitToList = True
        Me.cmbTipoMovimiento.Location = New System.Drawing.Point(82, 43)
        Me.cmbTipoMovimiento.Name = "cmbTipoMovimiento"
        Me.cmbTipoMovimiento.ShowOverflowIndicator = True
        Me.cmbTipoMovimiento.Size = New System.Drawing.Size(144, 21)
        Me.cmbTipoMovimiento.TabIndex = 1
        '
        'btnBuscarDocumento
        '
        Appearance47.Image = My.Resources.Resources.Buscar32
        Appearance47.ImageBackground = My.Resources.Resources.Buscar32
        Me.btnBuscarDocumento.Appearance = Appearance47
        Me.btnBuscarDocumento.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnBuscarDocumento.Enabled = False
        Me.btnBuscarDocumento.Location = New System.Drawing.Point(234, 67)
        Me.btnBuscarDocumento.Name = "btnBuscarDocumento"
        Me.btnBuscarDocumento.Size = New System.Drawing.Size(28, 25)
        Me.btnBuscarDocumento.TabIndex = 2
        '
        'UltraLabel11
        '
        Me.UltraLabel11.AutoSize = True
        Me.UltraLabel11.Location = New System.Drawing.Point(6, 74)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(77, 14)
        Me.UltraLabel11.TabIndex = 79
        Me.UltraLabel11.Text = "Docto.Entrada"
        '
        'UltraLabel9
        '
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(6, 50)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(68, 14)
        Me.UltraLabel9.TabIndex = 78
        Me.UltraLabel9.Text = "Tipo Tramite"
        '
        'fechaFin
        '
        Me.fechaFin.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.fechaFin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.fechaFin.Enabled = False
        Me.fechaFin.Location = New System.Drawing.Point(205, 18)
        Me.fechaFin.Name = "fechaFin"
        Me.fechaFin.Size = New System.Drawing.Size(99, 21)
        Me.fechaFin.TabIndex = 0
        Me.fechaFin.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraLabel8
        '
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(186, 23)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(13, 14)
        Me.UltraLabel8.TabIndex = 10
        Me.UltraLabel8.Text = "al "
        '
        'fechaInicio
        '
        Me.fechaInicio.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.fechaInicio.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.fechaInicio.Enabled = False
        Me.fechaInicio.Location = New System.Drawing.Point(82, 18)
        Me.fechaInicio.Name = "fechaInicio"
        Me.fechaInicio.Size = New System.Drawing.Size(99, 21)
        Me.fechaInicio.TabIndex = 0
        Me.fechaInicio.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraLabel10
        '
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(6, 23)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(66, 14)
        Me.UltraLabel10.TabIndex = 2
        Me.UltraLabel10.Text = "Vigencia del "
        '
        'UltraDataSource1
        '
        Me.UltraDataSource1.Band.Key = "ENTRADA"
        '
        'RelacionVehiculosBindingSource
        '
        Me.RelacionVehiculosBindingSource.DataMember = "RelacionVehiculos"
        Me.RelacionVehiculosBindingSource.DataSource = Me.DS_Auxiliar1
        '
        'RelacionEquipoBindingSource
        '
        Me.RelacionEquipoBindingSource.DataMember = "RelacionEquipo"
        Me.RelacionEquipoBindingSource.DataSource = Me.DS_Auxiliar1
        '
        'documentoComputo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(867, 545)
        Me.Controls.Add(Me.GpoPeriodo)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Name = "documentoComputo"
        Me.Text = "Solicitud de Entrada Salida de Equipo de Computo"
        Me.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.grpEncabezado, 0)
        Me.Controls.SetChildIndex(Me.GpoPeriodo, 0)
        Me.Controls.SetChildIndex(Me.BarraSuperior1, 0)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.cmbRecinto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResponsable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridRelacionEquipo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.txtobservacionessupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenciaAduana, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.GpoPeriodo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GpoPeriodo.ResumeLayout(False)
        Me.GpoPeriodo.PerformLayout()
        CType(Me.txtNidDocEntrada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTipoMovimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fechaFin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fechaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ARCHIVOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RECINTOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelacionVehiculosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RelacionEquipoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
