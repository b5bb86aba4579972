Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook20 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand17 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NAVIERAEXPO", -1)
        Dim UltraGridColumn585 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAVIERA")
        Dim UltraGridColumn586 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_NAVIERA")
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook21 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand18 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AGADUANALEXPO", -1)
        Dim UltraGridColumn717 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAGADUANAL")
        Dim UltraGridColumn440 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook22 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOSEXPO", -1)
        Dim UltraGridColumn587 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn588 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        '
        'Appearance166
        '
        Appearance166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance166.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridManiobristasExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance166
        '
        'Appearance167
        '
        Appearance167.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance167.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridManiobristasExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance167
        '
        'Appearance168
        '
        Appearance168.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance168.FontData.BoldAsString = "True"
        Appearance168.FontData.Name = "Trebuchet MS"
        Appearance168.FontData.SizeInPoints = 10.0!
        Appearance168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance168.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance168.TextHAlignAsString = "Left"
        Appearance168.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridManiobristasExpo.DisplayLayout.Override.HeaderAppearance = Appearance168
        Me.GridManiobristasExpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridManiobristasExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        '
        'Appearance169
        '
        Appearance169.BorderColor = System.Drawing.Color.Transparent
        Me.GridManiobristasExpo.DisplayLayout.Override.RowAppearance = Appearance169
        '
        'Appearance170
        '
        Appearance170.BackColor = System.Drawing.Color.White
        Me.GridManiobristasExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance170
        '
        'Appearance171
        '
        Appearance171.BorderColor = System.Drawing.Color.Transparent
        Appearance171.ForeColor = System.Drawing.Color.Black
        Me.GridManiobristasExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance171
        '
        'Appearance172
        '
        Appearance172.BorderColor = System.Drawing.Color.Transparent
        Appearance172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance172.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance172.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance172
        '
        'Appearance173
        '
        Appearance173.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance173.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook20.Appearance = Appearance173
        Appearance174.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook20.AppearanceHorizontal = Appearance174
        Appearance175.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance175.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook20.AppearanceVertical = Appearance175
        Appearance176.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook20.TrackAppearanceHorizontal = Appearance176
        Appearance177.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance177.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook20.TrackAppearanceVertical = Appearance177
        Me.GridManiobristasExpo.DisplayLayout.ScrollBarLook = ScrollBarLook20
        Me.GridManiobristasExpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridManiobristasExpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridManiobristasExpo.DisplayLayout.UseFixedHeaders = True
        Me.GridManiobristasExpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridManiobristasExpo.Location = New System.Drawing.Point(0, 30)
        Me.GridManiobristasExpo.Name = "GridManiobristasExpo"
        Me.GridManiobristasExpo.Size = New System.Drawing.Size(721, 180)
        Me.GridManiobristasExpo.TabIndex = 104
        Me.GridManiobristasExpo.Text = "Empresas Maniobristas"
        Me.GridManiobristasExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'MANIOBRISTASEXPOBindingSource
        '
        Me.MANIOBRISTASEXPOBindingSource.DataMember = "MANIOBRISTASEXPO"
        Me.MANIOBRISTASEXPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraTabPageControl15
        '
        Me.UltraTabPageControl15.Controls.Add(Me.btnEditarNavieraExpo)
        Me.UltraTabPageControl15.Controls.Add(Me.btnBorrrarNavieraExpo)
        Me.UltraTabPageControl15.Controls.Add(Me.GridNavierasExpo)
        Me.UltraTabPageControl15.Controls.Add(Me.btnAgregarNavieraExpo)
        Me.UltraTabPageControl15.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl15.Name = "UltraTabPageControl15"
        Me.UltraTabPageControl15.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarNavieraExpo
        '
        Me.btnEditarNavieraExpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarNavieraExpo.Name = "btnEditarNavieraExpo"
        Me.btnEditarNavieraExpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarNavieraExpo.TabIndex = 99
        Me.btnEditarNavieraExpo.Text = "Editar"
        '
        'btnBorrrarNavieraExpo
        '
        Appearance122.BackColor = System.Drawing.Color.Gainsboro
        Appearance122.Image = My.Resources.Resources.boton_quitar_16
        Appearance122.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrrarNavieraExpo.Appearance = Appearance122
        Me.btnBorrrarNavieraExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.btnBorrrarNavieraExpo.Enabled = False
        Me.btnBorrrarNavieraExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrrarNavieraExpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrrarNavieraExpo.Name = "btnBorrrarNavieraExpo"
        Me.btnBorrrarNavieraExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrrarNavieraExpo.TabIndex = 89
        UltraToolTipInfo3.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite B" & _
            "orrar un Renglón&edsp;</span>"
        UltraToolTipInfo3.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrrarNavieraExpo, UltraToolTipInfo3)
        '
        'GridNavierasExpo
        '
        Me.GridNavierasExpo.DataSource = Me.NAVIERAEXPOBindingSource
        Appearance90.BackColor = System.Drawing.Color.White
        Appearance90.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridNavierasExpo.DisplayLayout.AddNewBox.Appearance = Appearance90
        Me.GridNavierasExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance109.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance109.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance109.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance109
        Me.GridNavierasExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridNavierasExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance149.BackColor = System.Drawing.Color.White
        Me.GridNavierasExpo.DisplayLayout.Appearance = Appearance149
        UltraGridColumn585.Header.VisiblePosition = 0
        UltraGridColumn585.Hidden = True
        UltraGridColumn586.Header.VisiblePosition = 1
        UltraGridColumn586.Width = 350
        UltraGridBand17.Columns.AddRange(New Object() {UltraGridColumn585, UltraGridColumn586})
        Me.GridNavierasExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand17)
        Appearance178.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance178.FontData.Name = "Trebuchet MS"
        Appearance178.FontData.SizeInPoints = 9.0!
        Appearance178.ForeColor = System.Drawing.Color.White
        Appearance178.TextHAlignAsString = "Right"
        Me.GridNavierasExpo.DisplayLayout.CaptionAppearance = Appearance178
        Me.GridNavierasExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridNavierasExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridNavierasExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridNavierasExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridNavierasExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridNavierasExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridNavierasExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridNavierasExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance179.FontData.BoldAsString = "True"
        Appearance179.FontData.Name = "Trebuchet MS"
        Appearance179.FontData.SizeInPoints = 10.0!
        Appearance179.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance179.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance179.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasExpo.DisplayLayout.GroupByBox.Appearance = Appearance179
        Me.GridNavierasExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasExpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridNavierasExpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridNavierasExpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridNavierasExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridNavierasExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasExpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasExpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridNavierasExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance180.BackColor = System.Drawing.Color.Transparent
        Me.GridNavierasExpo.DisplayLayout.Override.CardAreaAppearance = Appearance180
        Appearance181.BorderColor = System.Drawing.Color.Transparent
        Appearance181.FontData.Name = "Verdana"
        Me.GridNavierasExpo.DisplayLayout.Override.CellAppearance = Appearance181
        Appearance182.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance182.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance182.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasExpo.DisplayLayout.Override.CellButtonAppearance = Appearance182
        Me.GridNavierasExpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance183.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridNavierasExpo.DisplayLayout.Override.FilterCellAppearance = Appearance183
        Appearance184.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance184.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridNavierasExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance184
        Appearance185.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance185.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridNavierasExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance185
        Appearance186.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance186.FontData.BoldAsString = "True"
        Appearance186.FontData.Name = "Trebuchet MS"
        Appearance186.FontData.SizeInPoints = 10.0!
        Appearance186.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance186.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance186.TextHAlignAsString = "Left"
        Appearance186.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridNavierasExpo.DisplayLayout.Override.HeaderAppearance = Appearance186
        Me.GridNavierasExpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridNavierasExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance187.BorderColor = System.Drawing.Color.Transparent
        Me.GridNavierasExpo.DisplayLayout.Override.RowAppearance = Appearance187
        Appearance188.BackColor = System.Drawing.Color.White
        Me.GridNavierasExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance188
        Appearance189.BorderColor = System.Drawing.Color.Transparent
        Appearance189.ForeColor = System.Drawing.Color.Black
        Me.GridNavierasExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance189
        Appearance190.BorderColor = System.Drawing.Color.Transparent
        Appearance190.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance190.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance190.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance190
        Appearance191.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance191.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook21.Appearance = Appearance191
        Appearance192.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook21.AppearanceHorizontal = Appearance192
        Appearance193.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance193.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook21.AppearanceVertical = Appearance193
        Appearance194.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook21.TrackAppearanceHorizontal = Appearance194
        Appearance195.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance195.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook21.TrackAppearanceVertical = Appearance195
        Me.GridNavierasExpo.DisplayLayout.ScrollBarLook = ScrollBarLook21
        Me.GridNavierasExpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridNavierasExpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridNavierasExpo.DisplayLayout.UseFixedHeaders = True
        Me.GridNavierasExpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridNavierasExpo.Location = New System.Drawing.Point(0, 30)
        Me.GridNavierasExpo.Name = "GridNavierasExpo"
        Me.GridNavierasExpo.Size = New System.Drawing.Size(721, 180)
        Me.GridNavierasExpo.TabIndex = 90
        Me.GridNavierasExpo.Text = "Empresas Navieras"
        Me.GridNavierasExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'NAVIERAEXPOBindingSource
        '
        Me.NAVIERAEXPOBindingSource.DataMember = "NAVIERAEXPO"
        Me.NAVIERAEXPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'btnAgregarNavieraExpo
        '
        Appearance153.BackColor = System.Drawing.Color.Gainsboro
        Appearance153.Image = My.Resources.Resources.boton_agregar_16
        Appearance153.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarNavieraExpo.Appearance = Appearance153
        Me.btnAgregarNavieraExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.btnAgregarNavieraExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarNavieraExpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarNavieraExpo.Name = "btnAgregarNavieraExpo"
        Me.btnAgregarNavieraExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarNavieraExpo.TabIndex = 88
        UltraToolTipInfo4.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar una nueva Naviera&edsp;</span>"
        UltraToolTipInfo4.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarNavieraExpo, UltraToolTipInfo4)
        '
        'UltraTabPageControl38
        '
        Me.UltraTabPageControl38.Controls.Add(Me.btnEditarAAExpo)
        Me.UltraTabPageControl38.Controls.Add(Me.btnBorrarAgAduanal)
        Me.UltraTabPageControl38.Controls.Add(Me.btnAgregarAgAduanal)
        Me.UltraTabPageControl38.Controls.Add(Me.GridAgAduanalExpo)
        Me.UltraTabPageControl38.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl38.Name = "UltraTabPageControl38"
        Me.UltraTabPageControl38.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarAAExpo
        '
        Me.btnEditarAAExpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarAAExpo.Name = "btnEditarAAExpo"
        Me.btnEditarAAExpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarAAExpo.TabIndex = 118
        Me.btnEditarAAExpo.Text = "Editar"
        '
        'btnBorrarAgAduanal
        '
        Appearance80.BackColor = System.Drawing.Color.Gainsboro
        Appearance80.Image = My.Resources.Resources.boton_quitar_16
        Appearance80.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarAgAduanal.Appearance = Appearance80
        Me.btnBorrarAgAduanal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.btnBorrarAgAduanal.Enabled = False
        Me.btnBorrarAgAduanal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarAgAduanal.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarAgAduanal.Name = "btnBorrarAgAduanal"
        Me.btnBorrarAgAduanal.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarAgAduanal.TabIndex = 117
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite B" & _
            "orrar un Renglón&edsp;</span>"
        UltraToolTipInfo1.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarAgAduanal, UltraToolTipInfo1)
        '
        'btnAgregarAgAduanal
        '
        Appearance81.BackColor = System.Drawing.Color.Gainsboro
        Appearance81.Image = My.Resources.Resources.boton_agregar_16
        Appearance81.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarAgAduanal.Appearance = Appearance81
        Me.btnAgregarAgAduanal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.btnAgregarAgAduanal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarAgAduanal.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarAgAduanal.Name = "btnAgregarAgAduanal"
        Me.btnAgregarAgAduanal.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarAgAduanal.TabIndex = 116
        UltraToolTipInfo2.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar un nuevo Agente Aduanal para revisión de planeación</span>"
        UltraToolTipInfo2.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarAgAduanal, UltraToolTipInfo2)
        '
        'GridAgAduanalExpo
        '
        Me.GridAgAduanalExpo.DataSource = Me.AGADUANALEXPOBindingSource
        Appearance82.BackColor = System.Drawing.Color.White
        Appearance82.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridAgAduanalExpo.DisplayLayout.AddNewBox.Appearance = Appearance82
        Me.GridAgAduanalExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance83.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance83.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance83.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance83
        Me.GridAgAduanalExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridAgAduanalExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance84.BackColor = System.Drawing.Color.White
        Me.GridAgAduanalExpo.DisplayLayout.Appearance = Appearance84
        UltraGridColumn717.Header.VisiblePosition = 0
        UltraGridColumn717.Hidden = True
        UltraGridColumn440.Header.VisiblePosition = 1
        UltraGridColumn440.Width = 350
        UltraGridBand18.Columns.AddRange(New Object() {UltraGridColumn717, UltraGridColumn440})
        Me.GridAgAduanalExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand18)
        Appearance85.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance85.FontData.Name = "Trebuchet MS"
        Appearance85.FontData.SizeInPoints = 9.0!
        Appearance85.ForeColor = System.Drawing.Color.White
        Appearance85.TextHAlignAsString = "Right"
        Me.GridAgAduanalExpo.DisplayLayout.CaptionAppearance = Appearance85
        Me.GridAgAduanalExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridAgAduanalExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridAgAduanalExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridAgAduanalExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridAgAduanalExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridAgAduanalExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridAgAduanalExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridAgAduanalExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance86.FontData.BoldAsString = "True"
        Appearance86.FontData.Name = "Trebuchet MS"
        Appearance86.FontData.SizeInPoints = 10.0!
        Appearance86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance86.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance86.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalExpo.DisplayLayout.GroupByBox.Appearance = Appearance86
        Me.GridAgAduanalExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridAgAduanalExpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridAgAduanalExpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridAgAduanalExpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridAgAduanalExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridAgAduanalExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalExpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalExpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridAgAduanalExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridAgAduanalExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridAgAduanalExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridAgAduanalExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance87.BackColor = System.Drawing.Color.Transparent
        Me.GridAgAduanalExpo.DisplayLayout.Override.CardAreaAppearance = Appearance87
        Appearance88.BorderColor = System.Drawing.Color.Transparent
        Appearance88.FontData.Name = "Verdana"
        Me.GridAgAduanalExpo.DisplayLayout.Override.CellAppearance = Appearance88
        Appearance89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance89.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance89.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalExpo.DisplayLayout.Override.CellButtonAppearance = Appearance89
        Me.GridAgAduanalExpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance91.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridAgAduanalExpo.DisplayLayout.Override.FilterCellAppearance = Appearance91
        Appearance92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance92.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridAgAduanalExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance92
        Appearance93.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance93.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridAgAduanalExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance93
        Appearance94.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance94.FontData.BoldAsString = "True"
        Appearance94.FontData.Name = "Trebuchet MS"
        Appearance94.FontData.SizeInPoints = 10.0!
        Appearance94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance94.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance94.TextHAlignAsString = "Left"
        Appearance94.ThemedElementAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridAgAduanalExpo.DisplayLayout.Override.HeaderAppearance = Appearance94
        Me.GridAgAduanalExpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridAgAduanalExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance95.BorderColor = System.Drawing.Color.Transparent
        Me.GridAgAduanalExpo.DisplayLayout.Override.RowAppearance = Appearance95
        Appearance96.BackColor = System.Drawing.Color.White
        Me.GridAgAduanalExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance96
        Appearance97.BorderColor = System.Drawing.Color.Transparent
        Appearance97.ForeColor = System.Drawing.Color.Black
        Me.GridAgAduanalExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance97
        Appearance98.BorderColor = System.Drawing.Color.Transparent
        Appearance98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance98.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance98.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance98
        Appearance99.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance99.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook22.Appearance = Appearance99
        Appearance100.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook22.AppearanceHorizontal = Appearance100
        Appearance101.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance101.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook22.AppearanceVertical = Appearance101
        Appearance102.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook22.TrackAppearanceHorizontal = Appearance102
        Appearance103.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance103.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook22.TrackAppearanceVertical = Appearance103
        Me.GridAgAduanalExpo.DisplayLayout.ScrollBarLook = ScrollBarLook22
        Me.GridAgAduanalExpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridAgAduanalExpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridAgAduanalExpo.DisplayLayout.UseFixedHeaders = True
        Me.GridAgAduanalExpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridAgAduanalExpo.Location = New System.Drawing.Point(0, 30)
        Me.GridAgAduanalExpo.Name = "GridAgAduanalExpo"
        Me.GridAgAduanalExpo.Size = New System.Drawing.Size(721, 180)
        Me.GridAgAduanalExpo.TabIndex = 111
        Me.GridAgAduanalExpo.Text = "Agentes Aduanales"
        Me.GridAgAduanalExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'AGADUANALEXPOBindingSource
        '
        Me.AGADUANALEXPOBindingSource.DataMember = "AGADUANALEXPO"
        Me.AGADUANALEXPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraTabPageControl44
        '
        Me.UltraTabPageControl44.Controls.Add(Me.btnEditarRecintoExpo)
        Me.UltraTabPageControl44.Controls.Add(Me.btnBorrarRecintosExpo)
        Me.UltraTabPageControl44.Controls.Add(Me.btnAgregarRecintosExpo)
        Me.UltraTabPageControl44.Controls.Add(Me.GridRecintosExpo)
        Me.UltraTabPageControl44.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl44.Name = "UltraTabPageControl44"
        Me.UltraTabPageControl44.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarRecintoExpo
        '
        Me.btnEditarRecintoExpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarRecintoExpo.Name = "btnEditarRecintoExpo"
        Me.btnEditarRecintoExpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarRecintoExpo.TabIndex = 120
        Me.btnEditarRecintoExpo.Text = "Editar"
        '
        'btnBorrarRecintosExpo
        '
        Appearance104.BackColor = System.Drawing.Color.Gainsboro
        Appearance104.Image = My.Resources.Resources.boton_quitar_16
        Appearance104.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarRecintosExpo.Appearance = Appearance104
        Me.btnBorrarRecintosExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.btnBorrarRecintosExpo.Enabled = False
        Me.btnBorrarRecintosExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarRecintosExpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarRecintosExpo.Name = "btnBorrarRecintosExpo"
        Me.btnBorrarRecintosExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarRecintosExpo.TabIndex = 119
        UltraToolTipInfo5.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_""><span style=""font-weight:bold_x003B_""" & _
            ">Permite Borrar un Renglón</span>&edsp;</span>"
        UltraToolTipInfo5.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarRecintosExpo, UltraToolTipInfo5)
        '
        'btnAgregarRecintosExpo
        '
        Appearance105.BackColor = System.Drawing.Color.Gainsboro
        Appearance105.Image = My.Resources.Resources.boton_agregar_16
        Appearance105.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarRecintosExpo.Appearance = Appearance105
        Me.btnAgregarRecintosExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.btnAgregarRecintosExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarRecintosExpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarRecintosExpo.Name = "btnAgregarRecintosExpo"
        Me.btnAgregarRecintosExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarRecintosExpo.TabIndex = 118
        UltraToolTipInfo6.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar un nuevo Recinto para revisión de planeación</span>"
        UltraToolTipInfo6.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarRecintosExpo, UltraToolTipInfo6)
        '
        'GridRecintosExpo
        '
        Me.GridRecintosExpo.DataSource = Me.RECINTOSEXPOBindingSource
        Appearance106.BackColor = System.Drawing.Color.White
        Appearance106.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance106.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridRecintosExpo.DisplayLayout.AddNewBox.Appearance = Appearance106
        Me.GridRecintosExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance107.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance107.ImageBackground = CType(resources.GetObject("Appearance166.ImageBackground"), System.Drawing.Image)
        Appearance107.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance107.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance107.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance107
        Me.GridRecintosExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridRecintosExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance108.BackColor = System.Drawing.Color.White
        Me.GridRecintosExpo.DisplayLayout.Appearance = Appearance108
        UltraGridColumn587.Header.VisiblePosition = 0
        UltraGridColumn587.Hidden = True
        UltraGridColumn588.Header.VisiblePosition = 1
        UltraGridColumn588.Width = 350
        UltraGridBand19.Columns.AddRange(New Object() {UltraGridColumn587, UltraGridColumn588})
        Me.GridRecintosExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand19)
        Appearance110.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance110.FontData.Name = "Trebuchet MS"
        Appearance110.FontData.SizeInPoints = 9.0!
        Appearance110.ForeColor = System.Drawing.Color.White
        Appearance110.TextHAlignAsString = "Right"
        Me.GridRecintosExpo.DisplayLayout.CaptionAppearance = Appearance110
        Me.GridRecintosExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridRecintosExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridRecintosExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridRecintosExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
    End Sub

End Class
