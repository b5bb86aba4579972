Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance572 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance577 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance578 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance579 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance580 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance581 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance582 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance583 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance584 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance585 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance586 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook99 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance587 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance588 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance589 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance590 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance591 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance592 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo74 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance593 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo75 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance594 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance595 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance596 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand41 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOSEXPO", -1)
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance597 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance598 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance599 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance600 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance601 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance602 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance603 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance604 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance605 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance606 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance607 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance608 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance609 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook100 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance610 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance611 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance612 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance613 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance614 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance358 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo76 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance359 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo77 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance360 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance361 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance362 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand50 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASUEXPO", -1)
        Dim UltraGridColumn376 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn377 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMBALAJE")
        Dim UltraGridColumn378 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn379 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn380 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn381 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn382 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn383 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn384 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMBALAJE")
        Dim UltraGridColumn385 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn386 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn387 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO")
        Dim UltraGridColumn388 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim UltraGridColumn389 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn390 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim UltraGridColumn392 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CARGASU_CARGASUIMO")
        Dim UltraGridBand51 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASU_CARGASUIMO", 0)
        Dim UltraGridColumn393 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim UltraGridColumn394 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim UltraGridColumn395 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn396 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn397 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim Appearance363 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance364 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance365 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance366 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance367 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance368 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance369 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance370 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance371 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance372 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance373 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance374 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance375 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook101 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance376 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance377 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance378 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance379 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance380 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        '
        'GridAgAduanalCEnt
        '
        Me.GridAgAduanalCEnt.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridAgAduanalCEnt.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridAgAduanalCEnt.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridAgAduanalCEnt.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance572.BackColor = System.Drawing.Color.Transparent
        Me.GridAgAduanalCEnt.DisplayLayout.Override.CardAreaAppearance = Appearance572
        Appearance577.BorderColor = System.Drawing.Color.Transparent
        Appearance577.FontData.Name = "Verdana"
        Me.GridAgAduanalCEnt.DisplayLayout.Override.CellAppearance = Appearance577
        Appearance578.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance578.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance578.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalCEnt.DisplayLayout.Override.CellButtonAppearance = Appearance578
        Me.GridAgAduanalCEnt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance579.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridAgAduanalCEnt.DisplayLayout.Override.FilterCellAppearance = Appearance579
        Appearance580.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance580.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridAgAduanalCEnt.DisplayLayout.Override.FilterClearButtonAppearance = Appearance580
        Appearance581.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance581.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridAgAduanalCEnt.DisplayLayout.Override.FilterRowPromptAppearance = Appearance581
        Appearance582.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance582.FontData.BoldAsString = "True"
        Appearance582.FontData.Name = "Trebuchet MS"
        Appearance582.FontData.SizeInPoints = 10.0!
        Appearance582.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance582.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance582.TextHAlignAsString = "Left"
        Appearance582.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridAgAduanalCEnt.DisplayLayout.Override.HeaderAppearance = Appearance582
        Me.GridAgAduanalCEnt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridAgAduanalCEnt.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance583.BorderColor = System.Drawing.Color.Transparent
        Me.GridAgAduanalCEnt.DisplayLayout.Override.RowAppearance = Appearance583
        Appearance584.BackColor = System.Drawing.Color.White
        Me.GridAgAduanalCEnt.DisplayLayout.Override.RowSelectorAppearance = Appearance584
        Appearance585.BorderColor = System.Drawing.Color.Transparent
        Appearance585.ForeColor = System.Drawing.Color.Black
        Me.GridAgAduanalCEnt.DisplayLayout.Override.SelectedCellAppearance = Appearance585
        Appearance586.BorderColor = System.Drawing.Color.Transparent
        Appearance586.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance586.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance586.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalCEnt.DisplayLayout.Override.SelectedRowAppearance = Appearance586
        Appearance587.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance587.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook99.Appearance = Appearance587
        Appearance588.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook99.AppearanceHorizontal = Appearance588
        Appearance589.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance589.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook99.AppearanceVertical = Appearance589
        Appearance590.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook99.TrackAppearanceHorizontal = Appearance590
        Appearance591.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance591.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook99.TrackAppearanceVertical = Appearance591
        Me.GridAgAduanalCEnt.DisplayLayout.ScrollBarLook = ScrollBarLook99
        Me.GridAgAduanalCEnt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridAgAduanalCEnt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridAgAduanalCEnt.DisplayLayout.UseFixedHeaders = True
        Me.GridAgAduanalCEnt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridAgAduanalCEnt.Location = New System.Drawing.Point(0, 30)
        Me.GridAgAduanalCEnt.Name = "GridAgAduanalCEnt"
        Me.GridAgAduanalCEnt.Size = New System.Drawing.Size(721, 180)
        Me.GridAgAduanalCEnt.TabIndex = 111
        Me.GridAgAduanalCEnt.Text = "Agentes Aduanales"
        Me.GridAgAduanalCEnt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabPageControl55
        '
        Me.UltraTabPageControl55.Controls.Add(Me.btnEditarRecintoCEnt)
        Me.UltraTabPageControl55.Controls.Add(Me.btnBorrarRecintosCEnt)
        Me.UltraTabPageControl55.Controls.Add(Me.btnAgregarRecintosCEnt)
        Me.UltraTabPageControl55.Controls.Add(Me.GridRecintosCEnt)
        Me.UltraTabPageControl55.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl55.Name = "UltraTabPageControl55"
        Me.UltraTabPageControl55.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarRecintoCEnt
        '
        Me.btnEditarRecintoCEnt.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarRecintoCEnt.Name = "btnEditarRecintoCEnt"
        Me.btnEditarRecintoCEnt.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarRecintoCEnt.TabIndex = 120
        Me.btnEditarRecintoCEnt.Text = "Editar"
        '
        'btnBorrarRecintosCEnt
        '
        Appearance592.BackColor = System.Drawing.Color.Gainsboro
        Appearance592.Image = My.Resources.Resources.boton_quitar_16
        Appearance592.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarRecintosCEnt.Appearance = Appearance592
        Me.btnBorrarRecintosCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnBorrarRecintosCEnt.Enabled = False
        Me.btnBorrarRecintosCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarRecintosCEnt.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarRecintosCEnt.Name = "btnBorrarRecintosCEnt"
        Me.btnBorrarRecintosCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarRecintosCEnt.TabIndex = 119
        UltraToolTipInfo74.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_""><span style=""font-weight:bold_x003B_"">Permi" & _
            "te Borrar un Renglón</span>&edsp;</span>"
        UltraToolTipInfo74.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarRecintosCEnt, UltraToolTipInfo74)
        '
        'btnAgregarRecintosCEnt
        '
        Appearance593.BackColor = System.Drawing.Color.Gainsboro
        Appearance593.Image = My.Resources.Resources.boton_agregar_16
        Appearance593.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarRecintosCEnt.Appearance = Appearance593
        Me.btnAgregarRecintosCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnAgregarRecintosCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarRecintosCEnt.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarRecintosCEnt.Name = "btnAgregarRecintosCEnt"
        Me.btnAgregarRecintosCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarRecintosCEnt.TabIndex = 118
        UltraToolTipInfo75.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Agregar u" & _
            "n nuevo Recinto para revisión de planeación</span>"
        UltraToolTipInfo75.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarRecintosCEnt, UltraToolTipInfo75)
        '
        'GridRecintosCEnt
        '
        Me.GridRecintosCEnt.DataSource = Me.RECINTOSEXPOBindingSource
        Appearance594.BackColor = System.Drawing.Color.White
        Appearance594.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance594.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance594.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridRecintosCEnt.DisplayLayout.AddNewBox.Appearance = Appearance594
        Me.GridRecintosCEnt.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance595.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance595.ImageBackground = CType(resources.GetObject("Appearance586.ImageBackground"), System.Drawing.Image)
        Appearance595.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance595.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance595.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosCEnt.DisplayLayout.AddNewBox.ButtonAppearance = Appearance595
        Me.GridRecintosCEnt.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridRecintosCEnt.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance596.BackColor = System.Drawing.Color.White
        Me.GridRecintosCEnt.DisplayLayout.Appearance = Appearance596
        UltraGridColumn287.Header.VisiblePosition = 0
        UltraGridColumn287.Hidden = True
        UltraGridColumn288.Header.VisiblePosition = 1
        UltraGridColumn288.Width = 350
        UltraGridBand41.Columns.AddRange(New Object() {UltraGridColumn287, UltraGridColumn288})
        Me.GridRecintosCEnt.DisplayLayout.BandsSerializer.Add(UltraGridBand41)
        Appearance597.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance597.FontData.Name = "Trebuchet MS"
        Appearance597.FontData.SizeInPoints = 9.0!
        Appearance597.ForeColor = System.Drawing.Color.White
        Appearance597.TextHAlignAsString = "Right"
        Me.GridRecintosCEnt.DisplayLayout.CaptionAppearance = Appearance597
        Me.GridRecintosCEnt.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridRecintosCEnt.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridRecintosCEnt.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridRecintosCEnt.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridRecintosCEnt.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridRecintosCEnt.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridRecintosCEnt.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridRecintosCEnt.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance598.FontData.BoldAsString = "True"
        Appearance598.FontData.Name = "Trebuchet MS"
        Appearance598.FontData.SizeInPoints = 10.0!
        Appearance598.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance598.ImageBackground = CType(resources.GetObject("Appearance589.ImageBackground"), System.Drawing.Image)
        Appearance598.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance598.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosCEnt.DisplayLayout.GroupByBox.Appearance = Appearance598
        Me.GridRecintosCEnt.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosCEnt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridRecintosCEnt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridRecintosCEnt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridRecintosCEnt.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosCEnt.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosCEnt.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosCEnt.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance599.BackColor = System.Drawing.Color.Transparent
        Me.GridRecintosCEnt.DisplayLayout.Override.CardAreaAppearance = Appearance599
        Appearance600.BorderColor = System.Drawing.Color.Transparent
        Appearance600.FontData.Name = "Verdana"
        Me.GridRecintosCEnt.DisplayLayout.Override.CellAppearance = Appearance600
        Appearance601.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance601.ImageBackground = CType(resources.GetObject("Appearance592.ImageBackground"), System.Drawing.Image)
        Appearance601.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance601.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosCEnt.DisplayLayout.Override.CellButtonAppearance = Appearance601
        Appearance602.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridRecintosCEnt.DisplayLayout.Override.FilterCellAppearance = Appearance602
        Appearance603.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance603.ImageBackground = CType(resources.GetObject("Appearance594.ImageBackground"), System.Drawing.Image)
        Appearance603.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridRecintosCEnt.DisplayLayout.Override.FilterClearButtonAppearance = Appearance603
        Appearance604.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance604.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridRecintosCEnt.DisplayLayout.Override.FilterRowPromptAppearance = Appearance604
        Appearance605.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance605.FontData.BoldAsString = "True"
        Appearance605.FontData.Name = "Trebuchet MS"
        Appearance605.FontData.SizeInPoints = 10.0!
        Appearance605.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance605.ImageBackground = CType(resources.GetObject("Appearance596.ImageBackground"), System.Drawing.Image)
        Appearance605.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance605.TextHAlignAsString = "Left"
        Appearance605.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRecintosCEnt.DisplayLayout.Override.HeaderAppearance = Appearance605
        Me.GridRecintosCEnt.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance606.BorderColor = System.Drawing.Color.Transparent
        Me.GridRecintosCEnt.DisplayLayout.Override.RowAppearance = Appearance606
        Appearance607.BackColor = System.Drawing.Color.White
        Me.GridRecintosCEnt.DisplayLayout.Override.RowSelectorAppearance = Appearance607
        Appearance608.BorderColor = System.Drawing.Color.Transparent
        Appearance608.ForeColor = System.Drawing.Color.Black
        Me.GridRecintosCEnt.DisplayLayout.Override.SelectedCellAppearance = Appearance608
        Appearance609.BorderColor = System.Drawing.Color.Transparent
        Appearance609.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance609.ImageBackground = CType(resources.GetObject("Appearance600.ImageBackground"), System.Drawing.Image)
        Appearance609.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance609.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosCEnt.DisplayLayout.Override.SelectedRowAppearance = Appearance609
        Appearance610.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance610.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook100.Appearance = Appearance610
        Appearance611.ImageBackground = CType(resources.GetObject("Appearance602.ImageBackground"), System.Drawing.Image)
        Appearance611.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook100.AppearanceHorizontal = Appearance611
        Appearance612.ImageBackground = CType(resources.GetObject("Appearance603.ImageBackground"), System.Drawing.Image)
        Appearance612.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance612.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook100.AppearanceVertical = Appearance612
        Appearance613.ImageBackground = CType(resources.GetObject("Appearance604.ImageBackground"), System.Drawing.Image)
        Appearance613.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook100.TrackAppearanceHorizontal = Appearance613
        Appearance614.ImageBackground = CType(resources.GetObject("Appearance605.ImageBackground"), System.Drawing.Image)
        Appearance614.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance614.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook100.TrackAppearanceVertical = Appearance614
        Me.GridRecintosCEnt.DisplayLayout.ScrollBarLook = ScrollBarLook100
        Me.GridRecintosCEnt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridRecintosCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridRecintosCEnt.Location = New System.Drawing.Point(0, 30)
        Me.GridRecintosCEnt.Name = "GridRecintosCEnt"
        Me.GridRecintosCEnt.Size = New System.Drawing.Size(721, 180)
        Me.GridRecintosCEnt.TabIndex = 0
        Me.GridRecintosCEnt.Text = "Grid Caption Area"
        Me.GridRecintosCEnt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabPageControl54
        '
        Me.UltraTabPageControl54.Controls.Add(Me.txtObservacionesCEnt)
        Me.UltraTabPageControl54.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl54.Name = "UltraTabPageControl54"
        Me.UltraTabPageControl54.Size = New System.Drawing.Size(721, 210)
        '
        'txtObservacionesCEnt
        '
        Me.txtObservacionesCEnt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservacionesCEnt.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.txtObservacionesCEnt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtObservacionesCEnt.Location = New System.Drawing.Point(0, 30)
        Me.txtObservacionesCEnt.MaxLength = 1500
        Me.txtObservacionesCEnt.Multiline = True
        Me.txtObservacionesCEnt.Name = "txtObservacionesCEnt"
        Me.txtObservacionesCEnt.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacionesCEnt.ShowOverflowIndicator = True
        Me.txtObservacionesCEnt.Size = New System.Drawing.Size(721, 180)
        Me.txtObservacionesCEnt.TabIndex = 13
        Me.txtObservacionesCEnt.Tag = ""
        Me.txtObservacionesCEnt.Text = "SIN COMENTARIOS"
        '
        'UltraTabPageControl60
        '
        Me.UltraTabPageControl60.Controls.Add(Me.btnEditarCargaCSal)
        Me.UltraTabPageControl60.Controls.Add(Me.btnAgregarCargaSuCSal)
        Me.UltraTabPageControl60.Controls.Add(Me.btnBorrarCargaSuCSal)
        Me.UltraTabPageControl60.Controls.Add(Me.GridCargaSuCSal)
        Me.UltraTabPageControl60.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl60.Name = "UltraTabPageControl60"
        Me.UltraTabPageControl60.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarCargaCSal
        '
        Me.btnEditarCargaCSal.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarCargaCSal.Name = "btnEditarCargaCSal"
        Me.btnEditarCargaCSal.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarCargaCSal.TabIndex = 63
        Me.btnEditarCargaCSal.Text = "Editar"
        '
        'btnAgregarCargaSuCSal
        '
        Appearance358.BackColor = System.Drawing.Color.Gainsboro
        Appearance358.Image = My.Resources.Resources.boton_agregar_16
        Appearance358.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarCargaSuCSal.Appearance = Appearance358
        Me.btnAgregarCargaSuCSal.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnAgregarCargaSuCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarCargaSuCSal.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarCargaSuCSal.Name = "btnAgregarCargaSuCSal"
        Me.btnAgregarCargaSuCSal.Size = New System.Drawing.Size(28, 22)
        Me.btnAgregarCargaSuCSal.TabIndex = 62
        UltraToolTipInfo76.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Insertar " & _
            "un nuevo Tipo de Carga General</span>"
        UltraToolTipInfo76.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarCargaSuCSal, UltraToolTipInfo76)
        '
        'btnBorrarCargaSuCSal
        '
        Appearance359.BackColor = System.Drawing.Color.Gainsboro
        Appearance359.Image = My.Resources.Resources.boton_quitar_16
        Appearance359.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarCargaSuCSal.Appearance = Appearance359
        Me.btnBorrarCargaSuCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.btnBorrarCargaSuCSal.Enabled = False
        Me.btnBorrarCargaSuCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarCargaSuCSal.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarCargaSuCSal.Name = "btnBorrarCargaSuCSal"
        Me.btnBorrarCargaSuCSal.Size = New System.Drawing.Size(28, 22)
        Me.btnBorrarCargaSuCSal.TabIndex = 60
        UltraToolTipInfo77.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Borrar un" & _
            " Renglón&edsp;</span>"
        UltraToolTipInfo77.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarCargaSuCSal, UltraToolTipInfo77)
        '
        'GridCargaSuCSal
        '
        Me.GridCargaSuCSal.DataSource = Me.CARGASUBindingSource
        Appearance360.BackColor = System.Drawing.Color.White
        Appearance360.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance360.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance360.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuCSal.DisplayLayout.AddNewBox.Appearance = Appearance360
        Me.GridCargaSuCSal.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance361.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance361.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance361.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance361.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuCSal.DisplayLayout.AddNewBox.ButtonAppearance = Appearance361
        Me.GridCargaSuCSal.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuCSal.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance362.BackColor = System.Drawing.Color.White
        Me.GridCargaSuCSal.DisplayLayout.Appearance = Appearance362
        UltraGridColumn376.Header.VisiblePosition = 4
        UltraGridColumn376.Hidden = True
        UltraGridColumn377.Header.VisiblePosition = 5
        UltraGridColumn377.Hidden = True
        UltraGridColumn378.Header.VisiblePosition = 6
        UltraGridColumn378.Hidden = True
        UltraGridColumn379.Header.VisiblePosition = 7
        UltraGridColumn379.Hidden = True
        UltraGridColumn380.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn380.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn380.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn380.Header.VisiblePosition = 8
        UltraGridColumn380.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn380.Width = 110
        UltraGridColumn381.Header.VisiblePosition = 10
        UltraGridColumn381.Width = 75
        UltraGridColumn382.Header.VisiblePosition = 9
        UltraGridColumn382.Width = 93
        UltraGridColumn383.Header.Fixed = True
        UltraGridColumn383.Header.VisiblePosition = 3
        UltraGridColumn383.Width = 111
        UltraGridColumn384.Header.Fixed = True
        UltraGridColumn384.Header.VisiblePosition = 1
        UltraGridColumn384.Width = 128
        UltraGridColumn385.Header.Fixed = True
        UltraGridColumn385.Header.VisiblePosition = 0
        UltraGridColumn385.Width = 110
        UltraGridColumn386.Header.VisiblePosition = 11
        UltraGridColumn387.Header.VisiblePosition = 12
        UltraGridColumn388.Header.VisiblePosition = 13
        UltraGridColumn388.Hidden = True
        UltraGridColumn389.Header.VisiblePosition = 14
        UltraGridColumn389.Hidden = True
        UltraGridColumn390.Header.Fixed = True
        UltraGridColumn390.Header.VisiblePosition = 2
        UltraGridColumn392.Header.VisiblePosition = 15
        UltraGridBand50.Columns.AddRange(New Object() {UltraGridColumn376, UltraGridColumn377, UltraGridColumn378, UltraGridColumn379, UltraGridColumn380, UltraGridColumn381, UltraGridColumn382, UltraGridColumn383, UltraGridColumn384, UltraGridColumn385, UltraGridColumn386, UltraGridColumn387, UltraGridColumn388, UltraGridColumn389, UltraGridColumn390, UltraGridColumn392})
        UltraGridColumn393.Header.VisiblePosition = 0
        UltraGridColumn394.Header.VisiblePosition = 1
        UltraGridColumn395.Header.VisiblePosition = 2
        UltraGridColumn396.Header.VisiblePosition = 3
        UltraGridColumn397.Header.VisiblePosition = 4
        UltraGridBand51.Columns.AddRange(New Object() {UltraGridColumn393, UltraGridColumn394, UltraGridColumn395, UltraGridColumn396, UltraGridColumn397})
        Me.GridCargaSuCSal.DisplayLayout.BandsSerializer.Add(UltraGridBand50)
        Me.GridCargaSuCSal.DisplayLayout.BandsSerializer.Add(UltraGridBand51)
        Appearance363.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance363.FontData.Name = "Trebuchet MS"
        Appearance363.FontData.SizeInPoints = 9.0!
        Appearance363.ForeColor = System.Drawing.Color.White
        Appearance363.TextHAlignAsString = "Right"
        Me.GridCargaSuCSal.DisplayLayout.CaptionAppearance = Appearance363
        Me.GridCargaSuCSal.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridCargaSuCSal.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridCargaSuCSal.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridCargaSuCSal.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridCargaSuCSal.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridCargaSuCSal.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridCargaSuCSal.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridCargaSuCSal.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance364.FontData.BoldAsString = "True"
        Appearance364.FontData.Name = "Trebuchet MS"
        Appearance364.FontData.SizeInPoints = 10.0!
        Appearance364.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance364.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance364.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuCSal.DisplayLayout.GroupByBox.Appearance = Appearance364
        Me.GridCargaSuCSal.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuCSal.DisplayLayout.GroupByBox.Hidden = True
        Me.GridCargaSuCSal.DisplayLayout.MaxColScrollRegions = 1
        Me.GridCargaSuCSal.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridCargaSuCSal.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridCargaSuCSal.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuCSal.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuCSal.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridCargaSuCSal.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuCSal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuCSal.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuCSal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuCSal.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance365.BackColor = System.Drawing.Color.Transparent
        Me.GridCargaSuCSal.DisplayLayout.Override.CardAreaAppearance = Appearance365
        Appearance366.BorderColor = System.Drawing.Color.Transparent
        Appearance366.FontData.Name = "Verdana"
        Me.GridCargaSuCSal.DisplayLayout.Override.CellAppearance = Appearance366
        Appearance367.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance367.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance367.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuCSal.DisplayLayout.Override.CellButtonAppearance = Appearance367
        Me.GridCargaSuCSal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance368.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridCargaSuCSal.DisplayLayout.Override.FilterCellAppearance = Appearance368
        Appearance369.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance369.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridCargaSuCSal.DisplayLayout.Override.FilterClearButtonAppearance = Appearance369
        Appearance370.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance370.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridCargaSuCSal.DisplayLayout.Override.FilterRowPromptAppearance = Appearance370
        Appearance371.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance371.FontData.BoldAsString = "True"
        Appearance371.FontData.Name = "Trebuchet MS"
        Appearance371.FontData.SizeInPoints = 10.0!
        Appearance371.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance371.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance371.TextHAlignAsString = "Left"
        Appearance371.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridCargaSuCSal.DisplayLayout.Override.HeaderAppearance = Appearance371
        Me.GridCargaSuCSal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Me.GridCargaSuCSal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance372.BorderColor = System.Drawing.Color.Transparent
        Me.GridCargaSuCSal.DisplayLayout.Override.RowAppearance = Appearance372
        Appearance373.BackColor = System.Drawing.Color.White
        Me.GridCargaSuCSal.DisplayLayout.Override.RowSelectorAppearance = Appearance373
        Appearance374.BorderColor = System.Drawing.Color.Transparent
        Appearance374.ForeColor = System.Drawing.Color.Black
        Me.GridCargaSuCSal.DisplayLayout.Override.SelectedCellAppearance = Appearance374
        Appearance375.BackColor = System.Drawing.Color.Beige
        Appearance375.BorderColor = System.Drawing.Color.Transparent
        Appearance375.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance375.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance375.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuCSal.DisplayLayout.Override.SelectedRowAppearance = Appearance375
        Appearance376.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance376.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook101.Appearance = Appearance376
        Appearance377.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook101.AppearanceHorizontal = Appearance377
        Appearance378.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance378.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook101.AppearanceVertical = Appearance378
        Appearance379.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook101.TrackAppearanceHorizontal = Appearance379
        Appearance380.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance380.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook101.TrackAppearanceVertical = Appearance380
        Me.GridCargaSuCSal.DisplayLayout.ScrollBarLook = ScrollBarLook101
        Me.GridCargaSuCSal.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridCargaSuCSal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridCargaSuCSal.DisplayLayout.UseFixedHeaders = True
        Me.GridCargaSuCSal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridCargaSuCSal.Location = New System.Drawing.Point(0, 30)
        Me.GridCargaSuCSal.Name = "GridCargaSuCSal"
        Me.GridCargaSuCSal.Size = New System.Drawing.Size(721, 180)
        Me.GridCargaSuCSal.TabIndex = 61
        Me.GridCargaSuCSal.Text = "Carga General"
        Me.GridCargaSuCSal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabPageControl59
        '
        Me.UltraTabPageControl59.Controls.Add(Me.btnEditarContenedorCSal)
        Me.UltraTabPageControl59.Controls.Add(Me.btnAgregarContenedoresCSal)
    End Sub

End Class
