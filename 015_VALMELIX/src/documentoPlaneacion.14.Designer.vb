Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo56 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand42 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AGADUANALEXPO", -1)
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAGADUANAL")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook26 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo57 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo58 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand43 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOSEXPO", -1)
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance189 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance190 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance191 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook27 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Dim Appearance788 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand73 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TERMINO_CARGA", -1)
        Dim UltraGridColumn368 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn369 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'btnAgregarAgAduanalCSal
        '
        Appearance159.BackColor = System.Drawing.Color.Gainsboro
        Appearance159.Image = My.Resources.boton_agregar_16
        Appearance159.ImageBackgroundDisabled = My.Resources.boton_agregar_disabled16
        Me.btnAgregarAgAduanalCSal.Appearance = Appearance159
        Me.btnAgregarAgAduanalCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnAgregarAgAduanalCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarAgAduanalCSal.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarAgAduanalCSal.Name = "btnAgregarAgAduanalCSal"
        Me.btnAgregarAgAduanalCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarAgAduanalCSal.TabIndex = 116
        UltraToolTipInfo56.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Ag" & _
            "regar un nuevo Agente Aduanal para revisión de planeación</span>"
        UltraToolTipInfo56.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarAgAduanalCSal, UltraToolTipInfo56)
        '
        'GridAgAduanalCSal
        '
        Me.GridAgAduanalCSal.DataSource = Me.AGADUANALEXPOBindingSource
        Appearance160.BackColor = System.Drawing.Color.White
        Appearance160.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance160.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance160.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridAgAduanalCSal.DisplayLayout.AddNewBox.Appearance = Appearance160
        Me.GridAgAduanalCSal.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance161.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance161.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance161.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance161.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalCSal.DisplayLayout.AddNewBox.ButtonAppearance = Appearance161
        Me.GridAgAduanalCSal.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridAgAduanalCSal.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance162.BackColor = System.Drawing.Color.White
        Me.GridAgAduanalCSal.DisplayLayout.Appearance = Appearance162
        UltraGridColumn208.Header.VisiblePosition = 0
        UltraGridColumn208.Hidden = True
        UltraGridColumn209.Header.VisiblePosition = 1
        UltraGridColumn209.Width = 350
        UltraGridBand42.Columns.AddRange(New Object() {UltraGridColumn208, UltraGridColumn209})
        Me.GridAgAduanalCSal.DisplayLayout.BandsSerializer.Add(UltraGridBand42)
        Appearance163.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance163.FontData.Name = "Trebuchet MS"
        Appearance163.FontData.SizeInPoints = 9.0!
        Appearance163.ForeColor = System.Drawing.Color.White
        Appearance163.TextHAlignAsString = "Right"
        Me.GridAgAduanalCSal.DisplayLayout.CaptionAppearance = Appearance163
        Me.GridAgAduanalCSal.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridAgAduanalCSal.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridAgAduanalCSal.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridAgAduanalCSal.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridAgAduanalCSal.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridAgAduanalCSal.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridAgAduanalCSal.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridAgAduanalCSal.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance164.FontData.BoldAsString = "True"
        Appearance164.FontData.Name = "Trebuchet MS"
        Appearance164.FontData.SizeInPoints = 10.0!
        Appearance164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance164.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance164.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalCSal.DisplayLayout.GroupByBox.Appearance = Appearance164
        Me.GridAgAduanalCSal.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridAgAduanalCSal.DisplayLayout.GroupByBox.Hidden = True
        Me.GridAgAduanalCSal.DisplayLayout.MaxColScrollRegions = 1
        Me.GridAgAduanalCSal.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridAgAduanalCSal.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridAgAduanalCSal.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalCSal.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalCSal.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridAgAduanalCSal.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalCSal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridAgAduanalCSal.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridAgAduanalCSal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridAgAduanalCSal.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance165.BackColor = System.Drawing.Color.Transparent
        Me.GridAgAduanalCSal.DisplayLayout.Override.CardAreaAppearance = Appearance165
        Appearance166.BorderColor = System.Drawing.Color.Transparent
        Appearance166.FontData.Name = "Verdana"
        Me.GridAgAduanalCSal.DisplayLayout.Override.CellAppearance = Appearance166
        Appearance167.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance167.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance167.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalCSal.DisplayLayout.Override.CellButtonAppearance = Appearance167
        Me.GridAgAduanalCSal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance168.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridAgAduanalCSal.DisplayLayout.Override.FilterCellAppearance = Appearance168
        Appearance169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance169.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridAgAduanalCSal.DisplayLayout.Override.FilterClearButtonAppearance = Appearance169
        Appearance170.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance170.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridAgAduanalCSal.DisplayLayout.Override.FilterRowPromptAppearance = Appearance170
        Appearance171.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance171.FontData.BoldAsString = "True"
        Appearance171.FontData.Name = "Trebuchet MS"
        Appearance171.FontData.SizeInPoints = 10.0!
        Appearance171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance171.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance171.TextHAlignAsString = "Left"
        Appearance171.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridAgAduanalCSal.DisplayLayout.Override.HeaderAppearance = Appearance171
        Me.GridAgAduanalCSal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridAgAduanalCSal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance172.BorderColor = System.Drawing.Color.Transparent
        Me.GridAgAduanalCSal.DisplayLayout.Override.RowAppearance = Appearance172
        Appearance173.BackColor = System.Drawing.Color.White
        Me.GridAgAduanalCSal.DisplayLayout.Override.RowSelectorAppearance = Appearance173
        Appearance174.BorderColor = System.Drawing.Color.Transparent
        Appearance174.ForeColor = System.Drawing.Color.Black
        Me.GridAgAduanalCSal.DisplayLayout.Override.SelectedCellAppearance = Appearance174
        Appearance175.BorderColor = System.Drawing.Color.Transparent
        Appearance175.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance175.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance175.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalCSal.DisplayLayout.Override.SelectedRowAppearance = Appearance175
        Appearance176.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance176.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook26.Appearance = Appearance176
        Appearance177.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook26.AppearanceHorizontal = Appearance177
        Appearance178.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance178.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook26.AppearanceVertical = Appearance178
        Appearance179.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook26.TrackAppearanceHorizontal = Appearance179
        Appearance180.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance180.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook26.TrackAppearanceVertical = Appearance180
        Me.GridAgAduanalCSal.DisplayLayout.ScrollBarLook = ScrollBarLook26
        Me.GridAgAduanalCSal.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridAgAduanalCSal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridAgAduanalCSal.DisplayLayout.UseFixedHeaders = True
        Me.GridAgAduanalCSal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridAgAduanalCSal.Location = New System.Drawing.Point(0, 30)
        Me.GridAgAduanalCSal.Name = "GridAgAduanalCSal"
        Me.GridAgAduanalCSal.Size = New System.Drawing.Size(721, 180)
        Me.GridAgAduanalCSal.TabIndex = 111
        Me.GridAgAduanalCSal.Text = "Agentes Aduanales"
        Me.GridAgAduanalCSal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabPageControl64
        '
        Me.UltraTabPageControl64.Controls.Add(Me.btnEditarRecintoCSal)
        Me.UltraTabPageControl64.Controls.Add(Me.btnBorrarRecintosCSal)
        Me.UltraTabPageControl64.Controls.Add(Me.btnAgregarRecintosCSal)
        Me.UltraTabPageControl64.Controls.Add(Me.GridRecintosCSal)
        Me.UltraTabPageControl64.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl64.Name = "UltraTabPageControl64"
        Me.UltraTabPageControl64.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarRecintoCSal
        '
        Me.btnEditarRecintoCSal.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarRecintoCSal.Name = "btnEditarRecintoCSal"
        Me.btnEditarRecintoCSal.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarRecintoCSal.TabIndex = 120
        Me.btnEditarRecintoCSal.Text = "Editar"
        '
        'btnBorrarRecintosCSal
        '
        Appearance181.BackColor = System.Drawing.Color.Gainsboro
        Appearance181.Image = My.Resources.boton_quitar_16
        Appearance181.ImageBackgroundDisabled = My.Resources.boton_quitar_disabled16
        Me.btnBorrarRecintosCSal.Appearance = Appearance181
        Me.btnBorrarRecintosCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnBorrarRecintosCSal.Enabled = False
        Me.btnBorrarRecintosCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarRecintosCSal.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarRecintosCSal.Name = "btnBorrarRecintosCSal"
        Me.btnBorrarRecintosCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarRecintosCSal.TabIndex = 119
        UltraToolTipInfo57.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_""><span style=""font-weight:bold_x003B_"">Per" & _
            "mite Borrar un Renglón</span>&edsp;</span>"
        UltraToolTipInfo57.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarRecintosCSal, UltraToolTipInfo57)
        '
        'btnAgregarRecintosCSal
        '
        Appearance182.BackColor = System.Drawing.Color.Gainsboro
        Appearance182.Image = My.Resources.boton_agregar_16
        Appearance182.ImageBackgroundDisabled = My.Resources.boton_agregar_disabled16
        Me.btnAgregarRecintosCSal.Appearance = Appearance182
        Me.btnAgregarRecintosCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnAgregarRecintosCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarRecintosCSal.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarRecintosCSal.Name = "btnAgregarRecintosCSal"
        Me.btnAgregarRecintosCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarRecintosCSal.TabIndex = 118
        UltraToolTipInfo58.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Ag" & _
            "regar un nuevo Recinto para revisión de planeación</span>"
        UltraToolTipInfo58.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarRecintosCSal, UltraToolTipInfo58)
        '
        'GridRecintosCSal
        '
        Me.GridRecintosCSal.DataSource = Me.RECINTOSEXPOBindingSource
        Appearance183.BackColor = System.Drawing.Color.White
        Appearance183.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance183.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance183.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridRecintosCSal.DisplayLayout.AddNewBox.Appearance = Appearance183
        Me.GridRecintosCSal.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance184.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance184.ImageBackground = CType(resources.GetObject("Appearance803.ImageBackground"), System.Drawing.Image)
        Appearance184.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance184.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance184.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosCSal.DisplayLayout.AddNewBox.ButtonAppearance = Appearance184
        Me.GridRecintosCSal.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridRecintosCSal.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance185.BackColor = System.Drawing.Color.White
        Me.GridRecintosCSal.DisplayLayout.Appearance = Appearance185
        UltraGridColumn210.Header.VisiblePosition = 0
        UltraGridColumn210.Hidden = True
        UltraGridColumn211.Header.VisiblePosition = 1
        UltraGridColumn211.Width = 350
        UltraGridBand43.Columns.AddRange(New Object() {UltraGridColumn210, UltraGridColumn211})
        Me.GridRecintosCSal.DisplayLayout.BandsSerializer.Add(UltraGridBand43)
        Appearance186.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance186.FontData.Name = "Trebuchet MS"
        Appearance186.FontData.SizeInPoints = 9.0!
        Appearance186.ForeColor = System.Drawing.Color.White
        Appearance186.TextHAlignAsString = "Right"
        Me.GridRecintosCSal.DisplayLayout.CaptionAppearance = Appearance186
        Me.GridRecintosCSal.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridRecintosCSal.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridRecintosCSal.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridRecintosCSal.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridRecintosCSal.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridRecintosCSal.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridRecintosCSal.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridRecintosCSal.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance187.FontData.BoldAsString = "True"
        Appearance187.FontData.Name = "Trebuchet MS"
        Appearance187.FontData.SizeInPoints = 10.0!
        Appearance187.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance187.ImageBackground = CType(resources.GetObject("Appearance806.ImageBackground"), System.Drawing.Image)
        Appearance187.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance187.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosCSal.DisplayLayout.GroupByBox.Appearance = Appearance187
        Me.GridRecintosCSal.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridRecintosCSal.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridRecintosCSal.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridRecintosCSal.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridRecintosCSal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridRecintosCSal.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridRecintosCSal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.GridRecintosCSal.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance188.BackColor = System.Drawing.Color.Transparent
        Me.GridRecintosCSal.DisplayLayout.Override.CardAreaAppearance = Appearance188
        Appearance189.BorderColor = System.Drawing.Color.Transparent
        Appearance189.FontData.Name = "Verdana"
        Me.GridRecintosCSal.DisplayLayout.Override.CellAppearance = Appearance189
        Appearance190.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance190.ImageBackground = CType(resources.GetObject("Appearance809.ImageBackground"), System.Drawing.Image)
        Appearance190.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance190.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosCSal.DisplayLayout.Override.CellButtonAppearance = Appearance190
        Appearance191.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridRecintosCSal.DisplayLayout.Override.FilterCellAppearance = Appearance191
        Appearance192.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance192.ImageBackground = CType(resources.GetObject("Appearance811.ImageBackground"), System.Drawing.Image)
        Appearance192.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridRecintosCSal.DisplayLayout.Override.FilterClearButtonAppearance = Appearance192
        Appearance193.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance193.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridRecintosCSal.DisplayLayout.Override.FilterRowPromptAppearance = Appearance193
        Appearance194.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance194.FontData.BoldAsString = "True"
        Appearance194.FontData.Name = "Trebuchet MS"
        Appearance194.FontData.SizeInPoints = 10.0!
        Appearance194.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance194.ImageBackground = CType(resources.GetObject("Appearance813.ImageBackground"), System.Drawing.Image)
        Appearance194.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance194.TextHAlignAsString = "Left"
        Appearance194.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRecintosCSal.DisplayLayout.Override.HeaderAppearance = Appearance194
        Me.GridRecintosCSal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance195.BorderColor = System.Drawing.Color.Transparent
        Me.GridRecintosCSal.DisplayLayout.Override.RowAppearance = Appearance195
        Appearance196.BackColor = System.Drawing.Color.White
        Me.GridRecintosCSal.DisplayLayout.Override.RowSelectorAppearance = Appearance196
        Appearance197.BorderColor = System.Drawing.Color.Transparent
        Appearance197.ForeColor = System.Drawing.Color.Black
        Me.GridRecintosCSal.DisplayLayout.Override.SelectedCellAppearance = Appearance197
        Appearance198.BorderColor = System.Drawing.Color.Transparent
        Appearance198.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance198.ImageBackground = CType(resources.GetObject("Appearance817.ImageBackground"), System.Drawing.Image)
        Appearance198.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance198.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosCSal.DisplayLayout.Override.SelectedRowAppearance = Appearance198
        Appearance199.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance199.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook27.Appearance = Appearance199
        Appearance200.ImageBackground = CType(resources.GetObject("Appearance819.ImageBackground"), System.Drawing.Image)
        Appearance200.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook27.AppearanceHorizontal = Appearance200
        Appearance201.ImageBackground = CType(resources.GetObject("Appearance820.ImageBackground"), System.Drawing.Image)
        Appearance201.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance201.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook27.AppearanceVertical = Appearance201
        Appearance202.ImageBackground = CType(resources.GetObject("Appearance821.ImageBackground"), System.Drawing.Image)
        Appearance202.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook27.TrackAppearanceHorizontal = Appearance202
        Appearance203.ImageBackground = CType(resources.GetObject("Appearance822.ImageBackground"), System.Drawing.Image)
        Appearance203.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance203.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook27.TrackAppearanceVertical = Appearance203
        Me.GridRecintosCSal.DisplayLayout.ScrollBarLook = ScrollBarLook27
        Me.GridRecintosCSal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridRecintosCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridRecintosCSal.Location = New System.Drawing.Point(0, 30)
        Me.GridRecintosCSal.Name = "GridRecintosCSal"
        Me.GridRecintosCSal.Size = New System.Drawing.Size(721, 180)
        Me.GridRecintosCSal.TabIndex = 0
        Me.GridRecintosCSal.Text = "Grid Caption Area"
        Me.GridRecintosCSal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabPageControl63
        '
        Me.UltraTabPageControl63.Controls.Add(Me.txtObservacionesCSal)
        Me.UltraTabPageControl63.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl63.Name = "UltraTabPageControl63"
        Me.UltraTabPageControl63.Size = New System.Drawing.Size(721, 210)
        '
        'txtObservacionesCSal
        '
        Me.txtObservacionesCSal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservacionesCSal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtObservacionesCSal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtObservacionesCSal.Location = New System.Drawing.Point(0, 30)
        Me.txtObservacionesCSal.MaxLength = 1500
        Me.txtObservacionesCSal.Multiline = True
        Me.txtObservacionesCSal.Name = "txtObservacionesCSal"
        Me.txtObservacionesCSal.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacionesCSal.ShowOverflowIndicator = True
        Me.txtObservacionesCSal.Size = New System.Drawing.Size(721, 180)
        Me.txtObservacionesCSal.TabIndex = 13
        Me.txtObservacionesCSal.Tag = ""
        Me.txtObservacionesCSal.Text = "SIN COMENTARIOS"
        '
        'UltraTabPageControl40
        '
        Me.UltraTabPageControl40.Controls.Add(Me.lblTerminoExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.cmbTerminoCargaExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.UTabExportacionDatos)
        Me.UltraTabPageControl40.Controls.Add(Me.txtNumericPctAlmacenExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.txtNumericCantidadFFCCExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.txtnumericCantidadCamionesExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.txtNumericPTCFFCCExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.txtNumericPTCCamionesExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.txtNumericGanchosTotalesExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.txtNumericToneladasTotalExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.dtpFechaFinOperacionExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.dtpFechaDeIniOperacionExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblFechaFinOpExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblFechaInicioOpExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblTotTonExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblCamionesExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblFFCCExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblTotGanchosExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblAlmacenExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblPorcExpo)
        Me.UltraTabPageControl40.Controls.Add(Me.lblCantExpo)
        Me.UltraTabPageControl40.Location = New System.Drawing.Point(2, 24)
        Me.UltraTabPageControl40.Name = "UltraTabPageControl40"
        Me.UltraTabPageControl40.Size = New System.Drawing.Size(723, 340)
        '
        'lblTerminoExpo
        '
        Me.lblTerminoExpo.AutoSize = True
        Me.lblTerminoExpo.Location = New System.Drawing.Point(467, 30)
        Me.lblTerminoExpo.Name = "lblTerminoExpo"
        Me.lblTerminoExpo.Size = New System.Drawing.Size(46, 14)
        Me.lblTerminoExpo.TabIndex = 195
        Me.lblTerminoExpo.Text = "Termino"
        '
        'cmbTerminoCargaExpo
        '
        Me.cmbTerminoCargaExpo.AutoEdit = False
        Me.cmbTerminoCargaExpo.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbTerminoCargaExpo.DataSource = Me.TERMINOCARGABindingSource
        Appearance24.BackColor = System.Drawing.Color.White
        Appearance24.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbTerminoCargaExpo.DisplayLayout.AddNewBox.Appearance = Appearance24
        Me.cmbTerminoCargaExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance25.ImageBackground = CType(resources.GetObject("Appearance4.ImageBackground"), System.Drawing.Image)
        Appearance25.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance25.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance25.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance25
        Me.cmbTerminoCargaExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmbTerminoCargaExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance788.BackColor = System.Drawing.Color.White
        Me.cmbTerminoCargaExpo.DisplayLayout.Appearance = Appearance788
        UltraGridColumn368.Header.VisiblePosition = 0
        UltraGridColumn369.Header.VisiblePosition = 1
        UltraGridBand73.Columns.AddRange(New Object() {UltraGridColumn368, UltraGridColumn369})
        Me.cmbTerminoCargaExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand73)
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance1.FontData.Name = "Trebuchet MS"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.White
        Appearance1.TextHAlignAsString = "Right"
        Me.cmbTerminoCargaExpo.DisplayLayout.CaptionAppearance = Appearance1
        Me.cmbTerminoCargaExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmbTerminoCargaExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmbTerminoCargaExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmbTerminoCargaExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmbTerminoCargaExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmbTerminoCargaExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmbTerminoCargaExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmbTerminoCargaExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.Name = "Trebuchet MS"
        Appearance2.FontData.SizeInPoints = 10.0!
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance7.ImageBackground"), System.Drawing.Image)
        Appearance2.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance2.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaExpo.DisplayLayout.GroupByBox.Appearance = Appearance2
        Me.cmbTerminoCargaExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance3.BackColor = System.Drawing.Color.Transparent
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.CardAreaAppearance = Appearance3
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Appearance4.FontData.Name = "Verdana"
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.CellAppearance = Appearance4
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance5.ImageBackground = CType(resources.GetObject("Appearance10.ImageBackground"), System.Drawing.Image)
        Appearance5.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance5.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.CellButtonAppearance = Appearance5
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.ColumnAutoSizeMode = Infragistics.Win.UltraWinGrid.ColumnAutoSizeMode.AllRowsInBand
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.FilterCellAppearance = Appearance6
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance8.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance8.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance8
        Appearance121.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance121.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance121
        Appearance122.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance122.FontData.BoldAsString = "True"
        Appearance122.FontData.Name = "Trebuchet MS"
        Appearance122.FontData.SizeInPoints = 10.0!
        Appearance122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance122.ImageBackground = CType(resources.GetObject("Appearance14.ImageBackground"), System.Drawing.Image)
        Appearance122.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance122.TextHAlignAsString = "Left"
        Appearance122.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.HeaderAppearance = Appearance122
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance9.BorderColor = System.Drawing.Color.Transparent
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.RowAppearance = Appearance9
        Appearance10.BackColor = System.Drawing.Color.White
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Transparent
        Appearance11.ForeColor = System.Drawing.Color.Black
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance11
        Appearance12.BorderColor = System.Drawing.Color.Transparent
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance12.ImageBackground = CType(resources.GetObject("Appearance18.ImageBackground"), System.Drawing.Image)
        Appearance12.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance12.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance12
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.cmbTerminoCargaExpo.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
    End Sub

End Class
