Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance746 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo59 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand8 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VEHICULOSEXPO", -1)
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDMARCA")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDMODELO")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NMARCA")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NMODELO")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo60 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EQUIPOSEXPO", -1)
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEQUIPOS")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OBSERVACIONES")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEQUIPO")
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo61 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo62 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo63 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ToolTipInfo64 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MANIOBRISTASEXPO", -1)
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Me.btnEditarVehiculoExpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarVehiculoExpo.TabIndex = 98
        Me.btnEditarVehiculoExpo.Text = "Editar"
        '
        'btnBorrarVehiculosExpo
        '
        Appearance746.BackColor = System.Drawing.Color.Gainsboro
        Appearance746.Image = My.Resources.Resources.boton_quitar_16
        Appearance746.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarVehiculosExpo.Appearance = Appearance746
        Me.btnBorrarVehiculosExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnBorrarVehiculosExpo.Enabled = False
        Me.btnBorrarVehiculosExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarVehiculosExpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarVehiculosExpo.Name = "btnBorrarVehiculosExpo"
        Me.btnBorrarVehiculosExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarVehiculosExpo.TabIndex = 96
        ToolTipInfo59.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bo" & _
            "rrar un Renglón&edsp;</span>"
        ToolTipInfo59.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarVehiculosExpo, ToolTipInfo59)
        '
        'GridVehiculosExpo
        '
        Me.GridVehiculosExpo.DataSource = Me.VEHICULOSEXPOBindingSource
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridVehiculosExpo.DisplayLayout.AddNewBox.Appearance = Appearance17
        Me.GridVehiculosExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance18.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance18.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance18.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculosExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance18
        Me.GridVehiculosExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridVehiculosExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance19.BackColor = System.Drawing.Color.White
        Me.GridVehiculosExpo.DisplayLayout.Appearance = Appearance19
        UltraGridColumn153.Header.VisiblePosition = 0
        UltraGridColumn154.Header.VisiblePosition = 1
        UltraGridColumn155.Header.VisiblePosition = 2
        UltraGridColumn156.Header.VisiblePosition = 3
        UltraGridColumn157.Header.VisiblePosition = 4
        UltraGridColumn158.Header.VisiblePosition = 5
        UltraGridColumn159.Header.VisiblePosition = 6
        UltraGridColumn160.Header.VisiblePosition = 7
        UltraGridColumn161.Header.VisiblePosition = 8
        UltraGridColumn162.Header.VisiblePosition = 9
        UltraGridColumn163.Header.VisiblePosition = 10
        UltraGridColumn164.Header.VisiblePosition = 11
        UltraGridColumn165.Header.VisiblePosition = 12
        UltraGridColumn167.Header.VisiblePosition = 13
        UltraGridColumn168.Header.VisiblePosition = 14
        UltraGridBand8.Columns.AddRange(New Object() {UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn167, UltraGridColumn168})
        Me.GridVehiculosExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand8)
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance20.FontData.Name = "Arial"
        Appearance20.FontData.SizeInPoints = 9.0!
        Appearance20.ForeColor = System.Drawing.Color.White
        Appearance20.TextHAlignAsString = "Right"
        Me.GridVehiculosExpo.DisplayLayout.CaptionAppearance = Appearance20
        Me.GridVehiculosExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridVehiculosExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridVehiculosExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridVehiculosExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridVehiculosExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridVehiculosExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridVehiculosExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridVehiculosExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance21.FontData.BoldAsString = "True"
        Appearance21.FontData.Name = "Trebuchet MS"
        Appearance21.FontData.SizeInPoints = 10.0!
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculosExpo.DisplayLayout.GroupByBox.Appearance = Appearance21
        Me.GridVehiculosExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridVehiculosExpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridVehiculosExpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridVehiculosExpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridVehiculosExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridVehiculosExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridVehiculosExpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridVehiculosExpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridVehiculosExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridVehiculosExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridVehiculosExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridVehiculosExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridVehiculosExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance22.BackColor = System.Drawing.Color.Transparent
        Me.GridVehiculosExpo.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance23.BorderColor = System.Drawing.Color.Transparent
        Appearance23.FontData.Name = "Verdana"
        Me.GridVehiculosExpo.DisplayLayout.Override.CellAppearance = Appearance23
        Appearance24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance24.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance24.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculosExpo.DisplayLayout.Override.CellButtonAppearance = Appearance24
        Me.GridVehiculosExpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridVehiculosExpo.DisplayLayout.Override.FilterCellAppearance = Appearance25
        Appearance26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance26.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridVehiculosExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance27.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridVehiculosExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance27
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance28.FontData.BoldAsString = "True"
        Appearance28.FontData.Name = "Arial"
        Appearance28.FontData.SizeInPoints = 10.0!
        Appearance28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance28.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance28.TextHAlignAsString = "Left"
        Appearance28.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridVehiculosExpo.DisplayLayout.Override.HeaderAppearance = Appearance28
        Me.GridVehiculosExpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridVehiculosExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance29.BorderColor = System.Drawing.Color.Transparent
        Me.GridVehiculosExpo.DisplayLayout.Override.RowAppearance = Appearance29
        Appearance30.BackColor = System.Drawing.Color.White
        Me.GridVehiculosExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance30
        Appearance31.BorderColor = System.Drawing.Color.Transparent
        Appearance31.ForeColor = System.Drawing.Color.Black
        Me.GridVehiculosExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance31
        Appearance32.BorderColor = System.Drawing.Color.Transparent
        Appearance32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculosExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance32
        Appearance33.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance33.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.Appearance = Appearance33
        Appearance34.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook4.AppearanceHorizontal = Appearance34
        Appearance35.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance35.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.AppearanceVertical = Appearance35
        Appearance36.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook4.TrackAppearanceHorizontal = Appearance36
        Appearance37.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance37.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.TrackAppearanceVertical = Appearance37
        Me.GridVehiculosExpo.DisplayLayout.ScrollBarLook = ScrollBarLook4
        Me.GridVehiculosExpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridVehiculosExpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridVehiculosExpo.DisplayLayout.UseFixedHeaders = True
        Me.GridVehiculosExpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridVehiculosExpo.Location = New System.Drawing.Point(0, 30)
        Me.GridVehiculosExpo.Name = "GridVehiculosExpo"
        Me.GridVehiculosExpo.Size = New System.Drawing.Size(721, 180)
        Me.GridVehiculosExpo.TabIndex = 97
        Me.GridVehiculosExpo.Text = "Movimiento de Vehiculos"
        Me.GridVehiculosExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'VEHICULOSEXPOBindingSource
        '
        Me.VEHICULOSEXPOBindingSource.DataMember = "VEHICULOSEXPO"
        Me.VEHICULOSEXPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'btnAgregarVehiculosExpo
        '
        Appearance3.BackColor = System.Drawing.Color.Gainsboro
        Appearance3.Image = My.Resources.Resources.boton_agregar_16
        Appearance3.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarVehiculosExpo.Appearance = Appearance3
        Me.btnAgregarVehiculosExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnAgregarVehiculosExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarVehiculosExpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarVehiculosExpo.Name = "btnAgregarVehiculosExpo"
        Me.btnAgregarVehiculosExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarVehiculosExpo.TabIndex = 95
        ToolTipInfo60.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar Nuevo registro de Vehiculos</span>"
        ToolTipInfo60.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarVehiculosExpo, ToolTipInfo60)
        '
        'UltraTabPageControl14
        '
        Me.UltraTabPageControl14.Controls.Add(Me.btnEditarEquipoExpo)
        Me.UltraTabPageControl14.Controls.Add(Me.GridEquiposExpo)
        Me.UltraTabPageControl14.Controls.Add(Me.btnBorrarEquiposExpo)
        Me.UltraTabPageControl14.Controls.Add(Me.btnAgregarEquiposExpo)
        Me.UltraTabPageControl14.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl14.Name = "UltraTabPageControl14"
        Me.UltraTabPageControl14.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarEquipoExpo
        '
        Me.btnEditarEquipoExpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarEquipoExpo.Name = "btnEditarEquipoExpo"
        Me.btnEditarEquipoExpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarEquipoExpo.TabIndex = 121
        Me.btnEditarEquipoExpo.Text = "Editar"
        '
        'GridEquiposExpo
        '
        Me.GridEquiposExpo.DataSource = Me.EQUIPOSEXPOBindingSource
        Appearance47.BackColor = System.Drawing.Color.White
        Appearance47.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance47.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridEquiposExpo.DisplayLayout.AddNewBox.Appearance = Appearance47
        Me.GridEquiposExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance48.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance48.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance48.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance48
        Me.GridEquiposExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridEquiposExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance49.BackColor = System.Drawing.Color.White
        Me.GridEquiposExpo.DisplayLayout.Appearance = Appearance49
        UltraGridColumn180.Header.VisiblePosition = 2
        UltraGridColumn181.Header.VisiblePosition = 0
        UltraGridColumn181.Hidden = True
        UltraGridColumn182.Header.VisiblePosition = 3
        UltraGridColumn182.Width = 250
        UltraGridColumn183.Header.VisiblePosition = 1
        UltraGridColumn183.Width = 200
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183})
        Me.GridEquiposExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Appearance50.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance50.FontData.Name = "Trebuchet MS"
        Appearance50.FontData.SizeInPoints = 9.0!
        Appearance50.ForeColor = System.Drawing.Color.White
        Appearance50.TextHAlignAsString = "Right"
        Me.GridEquiposExpo.DisplayLayout.CaptionAppearance = Appearance50
        Me.GridEquiposExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridEquiposExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridEquiposExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridEquiposExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridEquiposExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridEquiposExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridEquiposExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridEquiposExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance51.FontData.BoldAsString = "True"
        Appearance51.FontData.Name = "Trebuchet MS"
        Appearance51.FontData.SizeInPoints = 10.0!
        Appearance51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance51.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance51.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposExpo.DisplayLayout.GroupByBox.Appearance = Appearance51
        Me.GridEquiposExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridEquiposExpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridEquiposExpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridEquiposExpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridEquiposExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridEquiposExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEquiposExpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEquiposExpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridEquiposExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEquiposExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridEquiposExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridEquiposExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridEquiposExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance52.BackColor = System.Drawing.Color.Transparent
        Me.GridEquiposExpo.DisplayLayout.Override.CardAreaAppearance = Appearance52
        Appearance53.BorderColor = System.Drawing.Color.Transparent
        Appearance53.FontData.Name = "Verdana"
        Me.GridEquiposExpo.DisplayLayout.Override.CellAppearance = Appearance53
        Appearance54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance54.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance54.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposExpo.DisplayLayout.Override.CellButtonAppearance = Appearance54
        Me.GridEquiposExpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridEquiposExpo.DisplayLayout.Override.FilterCellAppearance = Appearance55
        Appearance56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance56.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridEquiposExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance56
        Appearance57.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance57.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridEquiposExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance57
        Appearance58.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance58.FontData.BoldAsString = "True"
        Appearance58.FontData.Name = "Trebuchet MS"
        Appearance58.FontData.SizeInPoints = 10.0!
        Appearance58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance58.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance58.TextHAlignAsString = "Left"
        Appearance58.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridEquiposExpo.DisplayLayout.Override.HeaderAppearance = Appearance58
        Me.GridEquiposExpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridEquiposExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance59.BorderColor = System.Drawing.Color.Transparent
        Me.GridEquiposExpo.DisplayLayout.Override.RowAppearance = Appearance59
        Appearance60.BackColor = System.Drawing.Color.White
        Me.GridEquiposExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance60
        Appearance61.BorderColor = System.Drawing.Color.Transparent
        Appearance61.ForeColor = System.Drawing.Color.Black
        Me.GridEquiposExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance61
        Appearance62.BorderColor = System.Drawing.Color.Transparent
        Appearance62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance62.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance62.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance62
        Appearance63.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance63.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook5.Appearance = Appearance63
        Appearance64.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook5.AppearanceHorizontal = Appearance64
        Appearance65.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance65.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook5.AppearanceVertical = Appearance65
        Appearance66.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook5.TrackAppearanceHorizontal = Appearance66
        Appearance67.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance67.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook5.TrackAppearanceVertical = Appearance67
        Me.GridEquiposExpo.DisplayLayout.ScrollBarLook = ScrollBarLook5
        Me.GridEquiposExpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridEquiposExpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridEquiposExpo.DisplayLayout.UseFixedHeaders = True
        Me.GridEquiposExpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridEquiposExpo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEquiposExpo.Location = New System.Drawing.Point(0, 30)
        Me.GridEquiposExpo.Name = "GridEquiposExpo"
        Me.GridEquiposExpo.Size = New System.Drawing.Size(721, 180)
        Me.GridEquiposExpo.TabIndex = 120
        Me.GridEquiposExpo.Text = "Equipo y Maquinaria para carga y descarga"
        Me.GridEquiposExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'EQUIPOSEXPOBindingSource
        '
        Me.EQUIPOSEXPOBindingSource.DataMember = "EQUIPOSEXPO"
        Me.EQUIPOSEXPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'btnBorrarEquiposExpo
        '
        Appearance68.BackColor = System.Drawing.Color.Gainsboro
        Appearance68.Image = My.Resources.Resources.boton_quitar_16
        Appearance68.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarEquiposExpo.Appearance = Appearance68
        Me.btnBorrarEquiposExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnBorrarEquiposExpo.Enabled = False
        Me.btnBorrarEquiposExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarEquiposExpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarEquiposExpo.Name = "btnBorrarEquiposExpo"
        Me.btnBorrarEquiposExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarEquiposExpo.TabIndex = 114
        ToolTipInfo61.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bo" & _
            "rrar un Renglón&edsp;</span>"
        ToolTipInfo61.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarEquiposExpo, ToolTipInfo61)
        '
        'btnAgregarEquiposExpo
        '
        Appearance5.BackColor = System.Drawing.Color.Gainsboro
        Appearance5.Image = My.Resources.Resources.boton_agregar_16
        Appearance5.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarEquiposExpo.Appearance = Appearance5
        Me.btnAgregarEquiposExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnAgregarEquiposExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarEquiposExpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarEquiposExpo.Name = "btnAgregarEquiposExpo"
        Me.btnAgregarEquiposExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarEquiposExpo.TabIndex = 113
        ToolTipInfo62.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_"">Permieta Agregar la relación de Equipo a " & _
            "utilizar</span>"
        ToolTipInfo62.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarEquiposExpo, ToolTipInfo62)
        '
        'UltraTabPageControl37
        '
        Me.UltraTabPageControl37.Controls.Add(Me.btnEditarManiobristaExpo)
        Me.UltraTabPageControl37.Controls.Add(Me.btnBorrarManiobristaExpo)
        Me.UltraTabPageControl37.Controls.Add(Me.btnAgregarManiobristaExpo)
        Me.UltraTabPageControl37.Controls.Add(Me.GridManiobristasExpo)
        Me.UltraTabPageControl37.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl37.Name = "UltraTabPageControl37"
        Me.UltraTabPageControl37.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarManiobristaExpo
        '
        Me.btnEditarManiobristaExpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarManiobristaExpo.Name = "btnEditarManiobristaExpo"
        Me.btnEditarManiobristaExpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarManiobristaExpo.TabIndex = 111
        Me.btnEditarManiobristaExpo.Text = "Editar"
        '
        'btnBorrarManiobristaExpo
        '
        Appearance38.BackColor = System.Drawing.Color.Gainsboro
        Appearance38.Image = My.Resources.Resources.boton_quitar_16
        Appearance38.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarManiobristaExpo.Appearance = Appearance38
        Me.btnBorrarManiobristaExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnBorrarManiobristaExpo.Enabled = False
        Me.btnBorrarManiobristaExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarManiobristaExpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarManiobristaExpo.Name = "btnBorrarManiobristaExpo"
        Me.btnBorrarManiobristaExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarManiobristaExpo.TabIndex = 110
        ToolTipInfo63.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bo" & _
            "rrar un Renglón&edsp;</span>"
        ToolTipInfo63.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarManiobristaExpo, ToolTipInfo63)
        '
        'btnAgregarManiobristaExpo
        '
        Appearance39.BackColor = System.Drawing.Color.Gainsboro
        Appearance39.Image = My.Resources.Resources.boton_agregar_16
        Appearance39.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarManiobristaExpo.Appearance = Appearance39
        Me.btnAgregarManiobristaExpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnAgregarManiobristaExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarManiobristaExpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarManiobristaExpo.Name = "btnAgregarManiobristaExpo"
        Me.btnAgregarManiobristaExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarManiobristaExpo.TabIndex = 109
        ToolTipInfo64.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar una empresa Maniobrista</span>"
        ToolTipInfo64.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarManiobristaExpo, ToolTipInfo64)
        '
        'GridManiobristasExpo
        '
        Me.GridManiobristasExpo.DataSource = Me.MANIOBRISTASEXPOBindingSource
        Appearance40.BackColor = System.Drawing.Color.White
        Appearance40.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance40.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridManiobristasExpo.DisplayLayout.AddNewBox.Appearance = Appearance40
        Me.GridManiobristasExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance41.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance41.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance41.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance41
        Me.GridManiobristasExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridManiobristasExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance42.BackColor = System.Drawing.Color.White
        Me.GridManiobristasExpo.DisplayLayout.Appearance = Appearance42
        UltraGridColumn184.Header.VisiblePosition = 0
        UltraGridColumn184.Hidden = True
        UltraGridColumn185.Header.VisiblePosition = 1
        UltraGridColumn185.Width = 315
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn184, UltraGridColumn185})
        Me.GridManiobristasExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance43.FontData.Name = "Trebuchet MS"
        Appearance43.FontData.SizeInPoints = 9.0!
        Appearance43.ForeColor = System.Drawing.Color.White
        Appearance43.TextHAlignAsString = "Right"
        Me.GridManiobristasExpo.DisplayLayout.CaptionAppearance = Appearance43
        Me.GridManiobristasExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridManiobristasExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridManiobristasExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridManiobristasExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridManiobristasExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridManiobristasExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridManiobristasExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridManiobristasExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.Name = "Trebuchet MS"
        Appearance44.FontData.SizeInPoints = 10.0!
        Appearance44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance44.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance44.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasExpo.DisplayLayout.GroupByBox.Appearance = Appearance44
        Me.GridManiobristasExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasExpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridManiobristasExpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridManiobristasExpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridManiobristasExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridManiobristasExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasExpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasExpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridManiobristasExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Flat
        Appearance45.BackColor = System.Drawing.Color.Transparent
        Me.GridManiobristasExpo.DisplayLayout.Override.CardAreaAppearance = Appearance45
        Appearance46.BorderColor = System.Drawing.Color.Transparent
        Appearance46.FontData.Name = "Verdana"
        Me.GridManiobristasExpo.DisplayLayout.Override.CellAppearance = Appearance46
        Appearance69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance69.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance69.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasExpo.DisplayLayout.Override.CellButtonAppearance = Appearance69
        Me.GridManiobristasExpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridManiobristasExpo.DisplayLayout.Override.FilterCellAppearance = Appearance70
    End Sub
End Class
