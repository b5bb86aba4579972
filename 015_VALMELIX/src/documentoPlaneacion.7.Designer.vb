Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand11 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MANIOBRISTASIMPO", -1)
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand10 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NAVIERAIMPO", -1)
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAVIERA")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_NAVIERA")
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand12 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AGADUANALIMPO", -1)
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAGADUANAL")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Me.btnEditarManiobristaImpo.TabIndex = 104
        Me.btnEditarManiobristaImpo.Text = "Editar"
        Appearance105.BackColor = System.Drawing.Color.Gainsboro
        Appearance105.Image = My.Resources.Resources.boton_quitar_16
        Appearance105.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarManiobristaImpo.Appearance = Appearance105
        Me.btnBorrarManiobristaImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnBorrarManiobristaImpo.Enabled = False
        Me.btnBorrarManiobristaImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarManiobristaImpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarManiobristaImpo.Name = "btnBorrarManiobristaImpo"
        Me.btnBorrarManiobristaImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarManiobristaImpo.TabIndex = 103
        Appearance83.BackColor = System.Drawing.Color.Gainsboro
        Appearance83.Image = My.Resources.Resources.boton_agregar_16
        Appearance83.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.BtnAgregarManiobristaImpo.Appearance = Appearance83
        Me.BtnAgregarManiobristaImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.BtnAgregarManiobristaImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAgregarManiobristaImpo.Location = New System.Drawing.Point(8, 4)
        Me.BtnAgregarManiobristaImpo.Name = "BtnAgregarManiobristaImpo"
        Me.BtnAgregarManiobristaImpo.Size = New System.Drawing.Size(28, 25)
        Me.BtnAgregarManiobristaImpo.TabIndex = 102
        UltraToolTipInfo7.ToolTipTextFormatted = "Permite Agregar la realción de Maniobristas"
        UltraToolTipInfo7.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.BtnAgregarManiobristaImpo, UltraToolTipInfo7)
        Me.GridManiobristasImpo.DataSource = Me.MANIOBRISTASIMPOBindingSource
        Appearance106.BackColor = System.Drawing.Color.White
        Appearance106.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance106.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridManiobristasImpo.DisplayLayout.AddNewBox.Appearance = Appearance106
        Me.GridManiobristasImpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance107.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance107.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance107.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasImpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance107
        Me.GridManiobristasImpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridManiobristasImpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance4.BackColor = System.Drawing.Color.White
        Me.GridManiobristasImpo.DisplayLayout.Appearance = Appearance4
        UltraGridColumn101.Header.VisiblePosition = 0
        UltraGridColumn101.Hidden = True
        UltraGridColumn102.Header.VisiblePosition = 1
        UltraGridColumn102.Width = 350
        UltraGridBand11.Columns.AddRange(New Object() {UltraGridColumn101, UltraGridColumn102})
        Me.GridManiobristasImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand11)
        Appearance108.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance108.FontData.Name = "Trebuchet MS"
        Appearance108.FontData.SizeInPoints = 9.0!
        Appearance108.ForeColor = System.Drawing.Color.White
        Appearance108.TextHAlignAsString = "Right"
        Me.GridManiobristasImpo.DisplayLayout.CaptionAppearance = Appearance108
        Me.GridManiobristasImpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridManiobristasImpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridManiobristasImpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridManiobristasImpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridManiobristasImpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridManiobristasImpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridManiobristasImpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridManiobristasImpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance109.FontData.BoldAsString = "True"
        Appearance109.FontData.Name = "Trebuchet MS"
        Appearance109.FontData.SizeInPoints = 10.0!
        Appearance109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance109.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance109.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasImpo.DisplayLayout.GroupByBox.Appearance = Appearance109
        Me.GridManiobristasImpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridManiobristasImpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridManiobristasImpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridManiobristasImpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridManiobristasImpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridManiobristasImpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasImpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasImpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Me.GridManiobristasImpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasImpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridManiobristasImpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridManiobristasImpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridManiobristasImpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance110.BackColor = System.Drawing.Color.Transparent
        Me.GridManiobristasImpo.DisplayLayout.Override.CardAreaAppearance = Appearance110
        Appearance111.BorderColor = System.Drawing.Color.Transparent
        Appearance111.FontData.Name = "Verdana"
        Me.GridManiobristasImpo.DisplayLayout.Override.CellAppearance = Appearance111
        Appearance112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance112.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance112.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasImpo.DisplayLayout.Override.CellButtonAppearance = Appearance112
        Me.GridManiobristasImpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Appearance113.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridManiobristasImpo.DisplayLayout.Override.FilterCellAppearance = Appearance113
        Appearance114.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance114.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridManiobristasImpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance114
        Appearance115.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance115.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridManiobristasImpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance115
        Appearance116.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance116.FontData.BoldAsString = "True"
        Appearance116.FontData.Name = "Trebuchet MS"
        Appearance116.FontData.SizeInPoints = 10.0!
        Appearance116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance116.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance116.TextHAlignAsString = "Left"
        Appearance116.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridManiobristasImpo.DisplayLayout.Override.HeaderAppearance = Appearance116
        Me.GridManiobristasImpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridManiobristasImpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance117.BorderColor = System.Drawing.Color.Transparent
        Me.GridManiobristasImpo.DisplayLayout.Override.RowAppearance = Appearance117
        Appearance118.BackColor = System.Drawing.Color.White
        Me.GridManiobristasImpo.DisplayLayout.Override.RowSelectorAppearance = Appearance118
        Appearance119.BorderColor = System.Drawing.Color.Transparent
        Appearance119.ForeColor = System.Drawing.Color.Black
        Me.GridManiobristasImpo.DisplayLayout.Override.SelectedCellAppearance = Appearance119
        Appearance120.BorderColor = System.Drawing.Color.Transparent
        Appearance120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance120.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance120.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasImpo.DisplayLayout.Override.SelectedRowAppearance = Appearance120
        Appearance121.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance121.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance121
        Appearance122.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance122
        Appearance123.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance123.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance123
        Appearance124.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance124
        Appearance125.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance125.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance125
        Me.GridManiobristasImpo.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.GridManiobristasImpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridManiobristasImpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridManiobristasImpo.DisplayLayout.UseFixedHeaders = True
        Me.GridManiobristasImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridManiobristasImpo.Location = New System.Drawing.Point(0, 30)
        Me.GridManiobristasImpo.Name = "GridManiobristasImpo"
        Me.GridManiobristasImpo.Size = New System.Drawing.Size(721, 180)
        Me.GridManiobristasImpo.TabIndex = 86
        Me.GridManiobristasImpo.Text = "Maniobristas"
        Me.GridManiobristasImpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'MANIOBRISTASIMPOBindingSource
        '
        Me.MANIOBRISTASIMPOBindingSource.DataMember = "MANIOBRISTASIMPO"
        Me.MANIOBRISTASIMPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraTabPageControl32
        '
        Me.UltraTabPageControl32.Controls.Add(Me.btnEditarNavieraImpo)
        Me.UltraTabPageControl32.Controls.Add(Me.btnBorrarNavieraImpo)
        Me.UltraTabPageControl32.Controls.Add(Me.GridNavierasImpo)
        Me.UltraTabPageControl32.Controls.Add(Me.btnAgregarNavieraImpo)
        Me.UltraTabPageControl32.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl32.Name = "UltraTabPageControl32"
        Me.UltraTabPageControl32.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarNavieraImpo
        '
        Me.btnEditarNavieraImpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarNavieraImpo.Name = "btnEditarNavieraImpo"
        Me.btnEditarNavieraImpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarNavieraImpo.TabIndex = 99
        Me.btnEditarNavieraImpo.Text = "Editar"
        '
        'btnBorrarNavieraImpo
        '
        Appearance84.BackColor = System.Drawing.Color.Gainsboro
        Appearance84.Image = My.Resources.Resources.boton_quitar_16
        Appearance84.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarNavieraImpo.Appearance = Appearance84
        Me.btnBorrarNavieraImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnBorrarNavieraImpo.Enabled = False
        Me.btnBorrarNavieraImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarNavieraImpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarNavieraImpo.Name = "btnBorrarNavieraImpo"
        Me.btnBorrarNavieraImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarNavieraImpo.TabIndex = 97
        '
        'GridNavierasImpo
        '
        Me.GridNavierasImpo.DataSource = Me.NAVIERAIMPOBindingSource
        Appearance85.BackColor = System.Drawing.Color.White
        Appearance85.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance85.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridNavierasImpo.DisplayLayout.AddNewBox.Appearance = Appearance85
        Me.GridNavierasImpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance86.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance86.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance86.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasImpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance86
        Me.GridNavierasImpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridNavierasImpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance87.BackColor = System.Drawing.Color.White
        Me.GridNavierasImpo.DisplayLayout.Appearance = Appearance87
        UltraGridColumn79.Header.VisiblePosition = 0
        UltraGridColumn79.Hidden = True
        UltraGridColumn80.Header.VisiblePosition = 1
        UltraGridColumn80.Width = 350
        UltraGridBand10.Columns.AddRange(New Object() {UltraGridColumn79, UltraGridColumn80})
        Me.GridNavierasImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand10)
        Appearance88.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance88.FontData.Name = "Trebuchet MS"
        Appearance88.FontData.SizeInPoints = 9.0!
        Appearance88.ForeColor = System.Drawing.Color.White
        Appearance88.TextHAlignAsString = "Right"
        Me.GridNavierasImpo.DisplayLayout.CaptionAppearance = Appearance88
        Me.GridNavierasImpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridNavierasImpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridNavierasImpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridNavierasImpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridNavierasImpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridNavierasImpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridNavierasImpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridNavierasImpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance89.FontData.BoldAsString = "True"
        Appearance89.FontData.Name = "Trebuchet MS"
        Appearance89.FontData.SizeInPoints = 10.0!
        Appearance89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance89.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance89.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasImpo.DisplayLayout.GroupByBox.Appearance = Appearance89
        Me.GridNavierasImpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridNavierasImpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridNavierasImpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridNavierasImpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridNavierasImpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridNavierasImpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasImpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasImpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Me.GridNavierasImpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasImpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridNavierasImpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridNavierasImpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridNavierasImpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance90.BackColor = System.Drawing.Color.Transparent
        Me.GridNavierasImpo.DisplayLayout.Override.CardAreaAppearance = Appearance90
        Appearance91.BorderColor = System.Drawing.Color.Transparent
        Appearance91.FontData.Name = "Verdana"
        Me.GridNavierasImpo.DisplayLayout.Override.CellAppearance = Appearance91
        Appearance92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance92.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance92.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasImpo.DisplayLayout.Override.CellButtonAppearance = Appearance92
        Me.GridNavierasImpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Appearance93.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridNavierasImpo.DisplayLayout.Override.FilterCellAppearance = Appearance93
        Appearance94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance94.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridNavierasImpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance94
        Appearance95.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance95.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridNavierasImpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance95
        Appearance96.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance96.FontData.BoldAsString = "True"
        Appearance96.FontData.Name = "Trebuchet MS"
        Appearance96.FontData.SizeInPoints = 10.0!
        Appearance96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance96.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance96.TextHAlignAsString = "Left"
        Appearance96.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridNavierasImpo.DisplayLayout.Override.HeaderAppearance = Appearance96
        Me.GridNavierasImpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridNavierasImpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance97.BorderColor = System.Drawing.Color.Transparent
        Me.GridNavierasImpo.DisplayLayout.Override.RowAppearance = Appearance97
        Appearance98.BackColor = System.Drawing.Color.White
        Me.GridNavierasImpo.DisplayLayout.Override.RowSelectorAppearance = Appearance98
        Appearance99.BorderColor = System.Drawing.Color.Transparent
        Appearance99.ForeColor = System.Drawing.Color.Black
        Me.GridNavierasImpo.DisplayLayout.Override.SelectedCellAppearance = Appearance99
        Appearance100.BorderColor = System.Drawing.Color.Transparent
        Appearance100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance100.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance100.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasImpo.DisplayLayout.Override.SelectedRowAppearance = Appearance100
        Appearance101.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance101.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.Appearance = Appearance101
        Appearance102.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook2.AppearanceHorizontal = Appearance102
        Appearance103.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance103.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.AppearanceVertical = Appearance103
        Appearance104.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook2.TrackAppearanceHorizontal = Appearance104
        Appearance126.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance126.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.TrackAppearanceVertical = Appearance126
        Me.GridNavierasImpo.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.GridNavierasImpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridNavierasImpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridNavierasImpo.DisplayLayout.UseFixedHeaders = True
        Me.GridNavierasImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridNavierasImpo.Location = New System.Drawing.Point(0, 30)
        Me.GridNavierasImpo.Name = "GridNavierasImpo"
        Me.GridNavierasImpo.Size = New System.Drawing.Size(721, 180)
        Me.GridNavierasImpo.TabIndex = 98
        Me.GridNavierasImpo.Text = "Navieras"
        Me.GridNavierasImpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'NAVIERAIMPOBindingSource
        '
        Me.NAVIERAIMPOBindingSource.DataMember = "NAVIERAIMPO"
        Me.NAVIERAIMPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'btnAgregarNavieraImpo
        '
        Appearance127.BackColor = System.Drawing.Color.Gainsboro
        Appearance127.Image = My.Resources.Resources.boton_agregar_16
        Appearance127.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarNavieraImpo.Appearance = Appearance127
        Me.btnAgregarNavieraImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnAgregarNavieraImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarNavieraImpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarNavieraImpo.Name = "btnAgregarNavieraImpo"
        Me.btnAgregarNavieraImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarNavieraImpo.TabIndex = 96
        '
        'UltraTabPageControl39
        '
        Me.UltraTabPageControl39.Controls.Add(Me.btnEditarAAImpo)
        Me.UltraTabPageControl39.Controls.Add(Me.btnBorrarAgAduanalImpo)
        Me.UltraTabPageControl39.Controls.Add(Me.btnAgregarAgAduanalImpo)
        Me.UltraTabPageControl39.Controls.Add(Me.GridAgAduanalImpo)
        Me.UltraTabPageControl39.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl39.Name = "UltraTabPageControl39"
        Me.UltraTabPageControl39.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarAAImpo
        '
        Me.btnEditarAAImpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarAAImpo.Name = "btnEditarAAImpo"
        Me.btnEditarAAImpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarAAImpo.TabIndex = 125
        Me.btnEditarAAImpo.Text = "Editar"
        '
        'btnBorrarAgAduanalImpo
        '
        Appearance128.BackColor = System.Drawing.Color.Gainsboro
        Appearance128.Image = My.Resources.Resources.boton_quitar_16
        Appearance128.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarAgAduanalImpo.Appearance = Appearance128
        Me.btnBorrarAgAduanalImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnBorrarAgAduanalImpo.Enabled = False
        Me.btnBorrarAgAduanalImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarAgAduanalImpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarAgAduanalImpo.Name = "btnBorrarAgAduanalImpo"
        Me.btnBorrarAgAduanalImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarAgAduanalImpo.TabIndex = 124
        '
        'btnAgregarAgAduanalImpo
        '
        Appearance129.BackColor = System.Drawing.Color.Gainsboro
        Appearance129.Image = My.Resources.Resources.boton_agregar_16
        Appearance129.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarAgAduanalImpo.Appearance = Appearance129
        Me.btnAgregarAgAduanalImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnAgregarAgAduanalImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarAgAduanalImpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarAgAduanalImpo.Name = "btnAgregarAgAduanalImpo"
        Me.btnAgregarAgAduanalImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarAgAduanalImpo.TabIndex = 123
        '
        'GridAgAduanalImpo
        '
        Me.GridAgAduanalImpo.DataSource = Me.AGADUANALIMPOBindingSource
        Appearance130.BackColor = System.Drawing.Color.White
        Appearance130.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance130.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance130.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridAgAduanalImpo.DisplayLayout.AddNewBox.Appearance = Appearance130
        Me.GridAgAduanalImpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance131.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance131.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance131.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance131.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalImpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance131
        Me.GridAgAduanalImpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridAgAduanalImpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance132.BackColor = System.Drawing.Color.White
        Me.GridAgAduanalImpo.DisplayLayout.Appearance = Appearance132
        UltraGridColumn103.Header.VisiblePosition = 0
        UltraGridColumn103.Hidden = True
        UltraGridColumn104.Header.VisiblePosition = 1
        UltraGridColumn104.Width = 350
        UltraGridBand12.Columns.AddRange(New Object() {UltraGridColumn103, UltraGridColumn104})
        Me.GridAgAduanalImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand12)
        Appearance133.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance133.FontData.Name = "Trebuchet MS"
        Appearance133.FontData.SizeInPoints = 9.0!
        Appearance133.ForeColor = System.Drawing.Color.White
        Appearance133.TextHAlignAsString = "Right"
        Me.GridAgAduanalImpo.DisplayLayout.CaptionAppearance = Appearance133
        Me.GridAgAduanalImpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridAgAduanalImpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridAgAduanalImpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridAgAduanalImpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridAgAduanalImpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridAgAduanalImpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridAgAduanalImpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridAgAduanalImpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance134.FontData.BoldAsString = "True"
        Appearance134.FontData.Name = "Trebuchet MS"
        Appearance134.FontData.SizeInPoints = 10.0!
        Appearance134.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance134.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance134.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalImpo.DisplayLayout.GroupByBox.Appearance = Appearance134
        Me.GridAgAduanalImpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridAgAduanalImpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridAgAduanalImpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridAgAduanalImpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridAgAduanalImpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridAgAduanalImpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalImpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalImpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Me.GridAgAduanalImpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalImpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridAgAduanalImpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridAgAduanalImpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridAgAduanalImpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance135.BackColor = System.Drawing.Color.Transparent
        Me.GridAgAduanalImpo.DisplayLayout.Override.CardAreaAppearance = Appearance135
        Appearance136.BorderColor = System.Drawing.Color.Transparent
        Appearance136.FontData.Name = "Verdana"
        Me.GridAgAduanalImpo.DisplayLayout.Override.CellAppearance = Appearance136
        Appearance137.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance137.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance137.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalImpo.DisplayLayout.Override.CellButtonAppearance = Appearance137
        Me.GridAgAduanalImpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Appearance138.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridAgAduanalImpo.DisplayLayout.Override.FilterCellAppearance = Appearance138
        Appearance139.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance139.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridAgAduanalImpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance139
        Appearance140.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance140.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridAgAduanalImpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance140
        Appearance141.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance141.FontData.BoldAsString = "True"
        Appearance141.FontData.Name = "Trebuchet MS"
        Appearance141.FontData.SizeInPoints = 10.0!
        Appearance141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance141.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance141.TextHAlignAsString = "Left"
        Appearance141.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridAgAduanalImpo.DisplayLayout.Override.HeaderAppearance = Appearance141
        Me.GridAgAduanalImpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridAgAduanalImpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance142.BorderColor = System.Drawing.Color.Transparent
        Me.GridAgAduanalImpo.DisplayLayout.Override.RowAppearance = Appearance142
        Appearance143.BackColor = System.Drawing.Color.White
        Me.GridAgAduanalImpo.DisplayLayout.Override.RowSelectorAppearance = Appearance143
        Appearance144.BorderColor = System.Drawing.Color.Transparent
        Appearance144.ForeColor = System.Drawing.Color.Black
        Me.GridAgAduanalImpo.DisplayLayout.Override.SelectedCellAppearance = Appearance144
        Appearance145.BorderColor = System.Drawing.Color.Transparent
        Appearance145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance145.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance145.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalImpo.DisplayLayout.Override.SelectedRowAppearance = Appearance145
        Appearance146.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance146.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.Appearance = Appearance146
        Appearance147.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook3.AppearanceHorizontal = Appearance147
        Appearance148.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance148.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.AppearanceVertical = Appearance148
        Appearance149.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook3.TrackAppearanceHorizontal = Appearance149
        Appearance150.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance150.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.TrackAppearanceVertical = Appearance150
        Me.GridAgAduanalImpo.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.GridAgAduanalImpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridAgAduanalImpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridAgAduanalImpo.DisplayLayout.UseFixedHeaders = True
        Me.GridAgAduanalImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridAgAduanalImpo.Location = New System.Drawing.Point(0, 30)
        Me.GridAgAduanalImpo.Name = "GridAgAduanalImpo"
    End Sub

End Class
