Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
        Dim Appearance373 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance391 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance374 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance375 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance376 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance377 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance378 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance379 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance380 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance381 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance382 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook12 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance383 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance384 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance385 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance386 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance387 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance394 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo17 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance414 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo18 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance389 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo20 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance390 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo21 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance470 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance471 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance472 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand80 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MANIOBRISTASEXPO", -1)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance473 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance474 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance475 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance476 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance477 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance478 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance479 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance480 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance481 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance482 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance483 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance489 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance490 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook13 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance484 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance485 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance486 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance487 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance488 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance392 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo22 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance393 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance415 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance395 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand81 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NAVIERAEXPO", -1)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAVIERA")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_NAVIERA")
        Dim Appearance396 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance397 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance398 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance399 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance400 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance401 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance402 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance403 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance404 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance405 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance406 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance407 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance408 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook14 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance409 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance411 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance412 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance413 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance372 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo19 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance388 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo23 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        '
        'Appearance373
        '
        Appearance373.BackColor = System.Drawing.Color.Transparent
        Me.GridEquiposCSal.DisplayLayout.Override.CardAreaAppearance = Appearance373
        '
        'Appearance391
        '
        Appearance391.BorderColor = System.Drawing.Color.Transparent
        Appearance391.FontData.Name = "Verdana"
        Me.GridEquiposCSal.DisplayLayout.Override.CellAppearance = Appearance391
        '
        'Appearance374
        '
        Appearance374.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance374.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance374.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposCSal.DisplayLayout.Override.CellButtonAppearance = Appearance374
        Me.GridEquiposCSal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        '
        'Appearance375
        '
        Appearance375.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridEquiposCSal.DisplayLayout.Override.FilterCellAppearance = Appearance375
        '
        'Appearance376
        '
        Appearance376.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance376.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridEquiposCSal.DisplayLayout.Override.FilterClearButtonAppearance = Appearance376
        '
        'Appearance377
        '
        Appearance377.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance377.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridEquiposCSal.DisplayLayout.Override.FilterRowPromptAppearance = Appearance377
        '
        'Appearance378
        '
        Appearance378.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance378.FontData.BoldAsString = "True"
        Appearance378.FontData.Name = "Trebuchet MS"
        Appearance378.FontData.SizeInPoints = 10.0!
        Appearance378.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance378.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance378.TextHAlignAsString = "Left"
        Appearance378.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridEquiposCSal.DisplayLayout.Override.HeaderAppearance = Appearance378
        Me.GridEquiposCSal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridEquiposCSal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        '
        'Appearance379
        '
        Appearance379.BorderColor = System.Drawing.Color.Transparent
        Me.GridEquiposCSal.DisplayLayout.Override.RowAppearance = Appearance379
        '
        'Appearance380
        '
        Appearance380.BackColor = System.Drawing.Color.White
        Me.GridEquiposCSal.DisplayLayout.Override.RowSelectorAppearance = Appearance380
        '
        'Appearance381
        '
        Appearance381.BorderColor = System.Drawing.Color.Transparent
        Appearance381.ForeColor = System.Drawing.Color.Black
        Me.GridEquiposCSal.DisplayLayout.Override.SelectedCellAppearance = Appearance381
        '
        'Appearance382
        '
        Appearance382.BorderColor = System.Drawing.Color.Transparent
        Appearance382.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance382.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance382.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposCSal.DisplayLayout.Override.SelectedRowAppearance = Appearance382
        '
        'Appearance383
        '
        Appearance383.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance383.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook12.Appearance = Appearance383
        '
        'Appearance384
        '
        Appearance384.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook12.AppearanceHorizontal = Appearance384
        '
        'Appearance385
        '
        Appearance385.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance385.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook12.AppearanceVertical = Appearance385
        '
        'Appearance386
        '
        Appearance386.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook12.TrackAppearanceHorizontal = Appearance386
        '
        'Appearance387
        '
        Appearance387.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance387.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook12.TrackAppearanceVertical = Appearance387
        Me.GridEquiposCSal.DisplayLayout.ScrollBarLook = ScrollBarLook12
        Me.GridEquiposCSal.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridEquiposCSal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridEquiposCSal.DisplayLayout.UseFixedHeaders = True
        Me.GridEquiposCSal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridEquiposCSal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridEquiposCSal.Location = New System.Drawing.Point(0, 30)
        Me.GridEquiposCSal.Name = "GridEquiposCSal"
        Me.GridEquiposCSal.Size = New System.Drawing.Size(721, 180)
        Me.GridEquiposCSal.TabIndex = 120
        Me.GridEquiposCSal.Text = "Equipo y Maquinaria para carga y descarga"
        Me.GridEquiposCSal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnBorrarEquiposCSal
        '
        Appearance394.BackColor = System.Drawing.Color.Gainsboro
        Appearance394.Image = My.Resources.Resources.boton_quitar_16
        Appearance394.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarEquiposCSal.Appearance = Appearance394
        Me.btnBorrarEquiposCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnBorrarEquiposCSal.Enabled = False
        Me.btnBorrarEquiposCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarEquiposCSal.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarEquiposCSal.Name = "btnBorrarEquiposCSal"
        Me.btnBorrarEquiposCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarEquiposCSal.TabIndex = 114
        UltraToolTipInfo17.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bo" & _
            "rrar un Renglón&edsp;</span>"
        UltraToolTipInfo17.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarEquiposCSal, UltraToolTipInfo17)
        '
        'btnAgregarEquiposCSal
        '
        Appearance414.BackColor = System.Drawing.Color.Gainsboro
        Appearance414.Image = My.Resources.Resources.boton_agregar_16
        Appearance414.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarEquiposCSal.Appearance = Appearance414
        Me.btnAgregarEquiposCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnAgregarEquiposCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarEquiposCSal.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarEquiposCSal.Name = "btnAgregarEquiposCSal"
        Me.btnAgregarEquiposCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarEquiposCSal.TabIndex = 113
        UltraToolTipInfo18.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_"">Permieta Agregar la relación de Equipo a " & _
            "utilizar</span>"
        UltraToolTipInfo18.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarEquiposCSal, UltraToolTipInfo18)
        '
        'UltraTabPageControl61
        '
        Me.UltraTabPageControl61.Controls.Add(Me.btnEditarManiobristaCSal)
        Me.UltraTabPageControl61.Controls.Add(Me.btnBorrarManiobristaCSal)
        Me.UltraTabPageControl61.Controls.Add(Me.btnAgregarManiobristaCSal)
        Me.UltraTabPageControl61.Controls.Add(Me.GridManiobristasCSal)
        Me.UltraTabPageControl61.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl61.Name = "UltraTabPageControl61"
        Me.UltraTabPageControl61.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarManiobristaCSal
        '
        Me.btnEditarManiobristaCSal.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarManiobristaCSal.Name = "btnEditarManiobristaCSal"
        Me.btnEditarManiobristaCSal.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarManiobristaCSal.TabIndex = 111
        Me.btnEditarManiobristaCSal.Text = "Editar"
        '
        'btnBorrarManiobristaCSal
        '
        Appearance389.BackColor = System.Drawing.Color.Gainsboro
        Appearance389.Image = My.Resources.Resources.boton_quitar_16
        Appearance389.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarManiobristaCSal.Appearance = Appearance389
        Me.btnBorrarManiobristaCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnBorrarManiobristaCSal.Enabled = False
        Me.btnBorrarManiobristaCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarManiobristaCSal.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarManiobristaCSal.Name = "btnBorrarManiobristaCSal"
        Me.btnBorrarManiobristaCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarManiobristaCSal.TabIndex = 110
        UltraToolTipInfo20.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bo" & _
            "rrar un Renglón&edsp;</span>"
        UltraToolTipInfo20.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarManiobristaCSal, UltraToolTipInfo20)
        '
        'btnAgregarManiobristaCSal
        '
        Appearance390.BackColor = System.Drawing.Color.Gainsboro
        Appearance390.Image = My.Resources.Resources.boton_agregar_16
        Appearance390.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarManiobristaCSal.Appearance = Appearance390
        Me.btnAgregarManiobristaCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnAgregarManiobristaCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarManiobristaCSal.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarManiobristaCSal.Name = "btnAgregarManiobristaCSal"
        Me.btnAgregarManiobristaCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarManiobristaCSal.TabIndex = 109
        UltraToolTipInfo21.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar una empresa Maniobrista</span>"
        UltraToolTipInfo21.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarManiobristaCSal, UltraToolTipInfo21)
        '
        'GridManiobristasCSal
        '
        Me.GridManiobristasCSal.DataSource = Me.MANIOBRISTASEXPOBindingSource
        Appearance470.BackColor = System.Drawing.Color.White
        Appearance470.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance470.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance470.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridManiobristasCSal.DisplayLayout.AddNewBox.Appearance = Appearance470
        Me.GridManiobristasCSal.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance471.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance471.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance471.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance471.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasCSal.DisplayLayout.AddNewBox.ButtonAppearance = Appearance471
        Me.GridManiobristasCSal.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridManiobristasCSal.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        Appearance472.BackColor = System.Drawing.Color.White
        Me.GridManiobristasCSal.DisplayLayout.Appearance = Appearance472
        UltraGridColumn18.Header.VisiblePosition = 0
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.Header.VisiblePosition = 1
        UltraGridColumn19.Width = 315
        UltraGridBand80.Columns.AddRange(New Object() {UltraGridColumn18, UltraGridColumn19})
        Me.GridManiobristasCSal.DisplayLayout.BandsSerializer.Add(UltraGridBand80)
        Appearance473.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance473.FontData.Name = "Trebuchet MS"
        Appearance473.FontData.SizeInPoints = 9.0!
        Appearance473.ForeColor = System.Drawing.Color.White
        Appearance473.TextHAlignAsString = "Right"
        Me.GridManiobristasCSal.DisplayLayout.CaptionAppearance = Appearance473
        Me.GridManiobristasCSal.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridManiobristasCSal.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridManiobristasCSal.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridManiobristasCSal.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridManiobristasCSal.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridManiobristasCSal.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridManiobristasCSal.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridManiobristasCSal.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance474.FontData.BoldAsString = "True"
        Appearance474.FontData.Name = "Trebuchet MS"
        Appearance474.FontData.SizeInPoints = 10.0!
        Appearance474.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance474.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance474.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasCSal.DisplayLayout.GroupByBox.Appearance = Appearance474
        Me.GridManiobristasCSal.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasCSal.DisplayLayout.GroupByBox.Hidden = True
        Me.GridManiobristasCSal.DisplayLayout.MaxColScrollRegions = 1
        Me.GridManiobristasCSal.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridManiobristasCSal.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridManiobristasCSal.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasCSal.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasCSal.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridManiobristasCSal.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasCSal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasCSal.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasCSal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasCSal.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        Appearance475.BackColor = System.Drawing.Color.Transparent
        Me.GridManiobristasCSal.DisplayLayout.Override.CardAreaAppearance = Appearance475
        Appearance476.BorderColor = System.Drawing.Color.Transparent
        Appearance476.FontData.Name = "Verdana"
        Me.GridManiobristasCSal.DisplayLayout.Override.CellAppearance = Appearance476
        Appearance477.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance477.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance477.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasCSal.DisplayLayout.Override.CellButtonAppearance = Appearance477
        Me.GridManiobristasCSal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance478.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridManiobristasCSal.DisplayLayout.Override.FilterCellAppearance = Appearance478
        Appearance479.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance479.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridManiobristasCSal.DisplayLayout.Override.FilterClearButtonAppearance = Appearance479
        Appearance480.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance480.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridManiobristasCSal.DisplayLayout.Override.FilterRowPromptAppearance = Appearance480
        Appearance481.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance481.FontData.BoldAsString = "True"
        Appearance481.FontData.Name = "Trebuchet MS"
        Appearance481.FontData.SizeInPoints = 10.0!
        Appearance481.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance481.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance481.TextHAlignAsString = "Left"
        Appearance481.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridManiobristasCSal.DisplayLayout.Override.HeaderAppearance = Appearance481
        Me.GridManiobristasCSal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridManiobristasCSal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance482.BorderColor = System.Drawing.Color.Transparent
        Me.GridManiobristasCSal.DisplayLayout.Override.RowAppearance = Appearance482
        Appearance483.BackColor = System.Drawing.Color.White
        Me.GridManiobristasCSal.DisplayLayout.Override.RowSelectorAppearance = Appearance483
        Appearance489.BorderColor = System.Drawing.Color.Transparent
        Appearance489.ForeColor = System.Drawing.Color.Black
        Me.GridManiobristasCSal.DisplayLayout.Override.SelectedCellAppearance = Appearance489
        Appearance490.BorderColor = System.Drawing.Color.Transparent
        Appearance490.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance490.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance490.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasCSal.DisplayLayout.Override.SelectedRowAppearance = Appearance490
        Appearance484.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance484.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook13.Appearance = Appearance484
        Appearance485.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook13.AppearanceHorizontal = Appearance485
        Appearance486.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance486.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook13.AppearanceVertical = Appearance486
        Appearance487.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook13.TrackAppearanceHorizontal = Appearance487
        Appearance488.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance488.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook13.TrackAppearanceVertical = Appearance488
        Me.GridManiobristasCSal.DisplayLayout.ScrollBarLook = ScrollBarLook13
        Me.GridManiobristasCSal.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridManiobristasCSal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridManiobristasCSal.DisplayLayout.UseFixedHeaders = True
        Me.GridManiobristasCSal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridManiobristasCSal.Location = New System.Drawing.Point(0, 30)
        Me.GridManiobristasCSal.Name = "GridManiobristasCSal"
        Me.GridManiobristasCSal.Size = New System.Drawing.Size(721, 180)
        Me.GridManiobristasCSal.TabIndex = 104
        Me.GridManiobristasCSal.Text = "Empresas Maniobristas"
        Me.GridManiobristasCSal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabPageControl57
        '
        Me.UltraTabPageControl57.Controls.Add(Me.btnEditarNavieraCSal)
        Me.UltraTabPageControl57.Controls.Add(Me.btnBorrrarNavieraCSal)
        Me.UltraTabPageControl57.Controls.Add(Me.GridNavierasCSal)
        Me.UltraTabPageControl57.Controls.Add(Me.btnAgregarNavieraCSal)
        Me.UltraTabPageControl57.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl57.Name = "UltraTabPageControl57"
        Me.UltraTabPageControl57.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarNavieraCSal
        '
        Me.btnEditarNavieraCSal.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarNavieraCSal.Name = "btnEditarNavieraCSal"
        Me.btnEditarNavieraCSal.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarNavieraCSal.TabIndex = 99
        Me.btnEditarNavieraCSal.Text = "Editar"
        '
        'btnBorrrarNavieraCSal
        '
        Appearance392.BackColor = System.Drawing.Color.Gainsboro
        Appearance392.Image = My.Resources.Resources.boton_quitar_16
        Appearance392.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrrarNavieraCSal.Appearance = Appearance392
        Me.btnBorrrarNavieraCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnBorrrarNavieraCSal.Enabled = False
        Me.btnBorrrarNavieraCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrrarNavieraCSal.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrrarNavieraCSal.Name = "btnBorrrarNavieraCSal"
        Me.btnBorrrarNavieraCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrrarNavieraCSal.TabIndex = 89
        UltraToolTipInfo22.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bo" & _
            "rrar un Renglón&edsp;</span>"
        UltraToolTipInfo22.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrrarNavieraCSal, UltraToolTipInfo22)
        '
        'GridNavierasCSal
        '
        Me.GridNavierasCSal.DataSource = Me.NAVIERAEXPOBindingSource
        Appearance393.BackColor = System.Drawing.Color.White
        Appearance393.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance393.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance393.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridNavierasCSal.DisplayLayout.AddNewBox.Appearance = Appearance393
        Me.GridNavierasCSal.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance415.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance415.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance415.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance415.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasCSal.DisplayLayout.AddNewBox.ButtonAppearance = Appearance415
        Me.GridNavierasCSal.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridNavierasCSal.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        Appearance395.BackColor = System.Drawing.Color.White
        Me.GridNavierasCSal.DisplayLayout.Appearance = Appearance395
        UltraGridColumn20.Header.VisiblePosition = 0
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.Header.VisiblePosition = 1
        UltraGridColumn21.Width = 350
        UltraGridBand81.Columns.AddRange(New Object() {UltraGridColumn20, UltraGridColumn21})
        Me.GridNavierasCSal.DisplayLayout.BandsSerializer.Add(UltraGridBand81)
        Appearance396.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance396.FontData.Name = "Trebuchet MS"
        Appearance396.FontData.SizeInPoints = 9.0!
        Appearance396.ForeColor = System.Drawing.Color.White
        Appearance396.TextHAlignAsString = "Right"
        Me.GridNavierasCSal.DisplayLayout.CaptionAppearance = Appearance396
        Me.GridNavierasCSal.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridNavierasCSal.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridNavierasCSal.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridNavierasCSal.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridNavierasCSal.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridNavierasCSal.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridNavierasCSal.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridNavierasCSal.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance397.FontData.BoldAsString = "True"
        Appearance397.FontData.Name = "Trebuchet MS"
        Appearance397.FontData.SizeInPoints = 10.0!
        Appearance397.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance397.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance397.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasCSal.DisplayLayout.GroupByBox.Appearance = Appearance397
        Me.GridNavierasCSal.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasCSal.DisplayLayout.GroupByBox.Hidden = True
        Me.GridNavierasCSal.DisplayLayout.MaxColScrollRegions = 1
        Me.GridNavierasCSal.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridNavierasCSal.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridNavierasCSal.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasCSal.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasCSal.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridNavierasCSal.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasCSal.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasCSal.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasCSal.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasCSal.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPButton
        Appearance398.BackColor = System.Drawing.Color.Transparent
        Me.GridNavierasCSal.DisplayLayout.Override.CardAreaAppearance = Appearance398
        Appearance399.BorderColor = System.Drawing.Color.Transparent
        Appearance399.FontData.Name = "Verdana"
        Me.GridNavierasCSal.DisplayLayout.Override.CellAppearance = Appearance399
        Appearance400.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance400.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance400.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasCSal.DisplayLayout.Override.CellButtonAppearance = Appearance400
        Me.GridNavierasCSal.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance401.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridNavierasCSal.DisplayLayout.Override.FilterCellAppearance = Appearance401
        Appearance402.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance402.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridNavierasCSal.DisplayLayout.Override.FilterClearButtonAppearance = Appearance402
        Appearance403.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance403.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridNavierasCSal.DisplayLayout.Override.FilterRowPromptAppearance = Appearance403
        Appearance404.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance404.FontData.BoldAsString = "True"
        Appearance404.FontData.Name = "Trebuchet MS"
        Appearance404.FontData.SizeInPoints = 10.0!
        Appearance404.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance404.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance404.TextHAlignAsString = "Left"
        Appearance404.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridNavierasCSal.DisplayLayout.Override.HeaderAppearance = Appearance404
        Me.GridNavierasCSal.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridNavierasCSal.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance405.BorderColor = System.Drawing.Color.Transparent
        Me.GridNavierasCSal.DisplayLayout.Override.RowAppearance = Appearance405
        Appearance406.BackColor = System.Drawing.Color.White
        Me.GridNavierasCSal.DisplayLayout.Override.RowSelectorAppearance = Appearance406
        Appearance407.BorderColor = System.Drawing.Color.Transparent
        Appearance407.ForeColor = System.Drawing.Color.Black
        Me.GridNavierasCSal.DisplayLayout.Override.SelectedCellAppearance = Appearance407
        Appearance408.BorderColor = System.Drawing.Color.Transparent
        Appearance408.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance408.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance408.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasCSal.DisplayLayout.Override.SelectedRowAppearance = Appearance408
        Appearance409.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance409.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook14.Appearance = Appearance409
        Appearance410.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook14.AppearanceHorizontal = Appearance410
        Appearance411.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance411.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook14.AppearanceVertical = Appearance411
        Appearance412.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook14.TrackAppearanceHorizontal = Appearance412
        Appearance413.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance413.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook14.TrackAppearanceVertical = Appearance413
        Me.GridNavierasCSal.DisplayLayout.ScrollBarLook = ScrollBarLook14
        Me.GridNavierasCSal.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridNavierasCSal.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridNavierasCSal.DisplayLayout.UseFixedHeaders = True
        Me.GridNavierasCSal.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridNavierasCSal.Location = New System.Drawing.Point(0, 30)
        Me.GridNavierasCSal.Name = "GridNavierasCSal"
        Me.GridNavierasCSal.Size = New System.Drawing.Size(721, 180)
        Me.GridNavierasCSal.TabIndex = 90
        Me.GridNavierasCSal.Text = "Empresas Navieras"
        Me.GridNavierasCSal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnAgregarNavieraCSal
        '
        Appearance372.BackColor = System.Drawing.Color.Gainsboro
        Appearance372.Image = My.Resources.Resources.boton_agregar_16
        Appearance372.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarNavieraCSal.Appearance = Appearance372
        Me.btnAgregarNavieraCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnAgregarNavieraCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarNavieraCSal.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarNavieraCSal.Name = "btnAgregarNavieraCSal"
        Me.btnAgregarNavieraCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarNavieraCSal.TabIndex = 88
        UltraToolTipInfo19.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar una nueva Naviera&edsp;</span>"
        UltraToolTipInfo19.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarNavieraCSal, UltraToolTipInfo19)
        '
        'UltraTabPageControl62
        '
        Me.UltraTabPageControl62.Controls.Add(Me.btnEditarAgAduanalCSal)
        Me.UltraTabPageControl62.Controls.Add(Me.btnBorrarAgAduanalCSal)
        Me.UltraTabPageControl62.Controls.Add(Me.btnAgregarAgAduanalCSal)
        Me.UltraTabPageControl62.Controls.Add(Me.GridAgAduanalCSal)
        Me.UltraTabPageControl62.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl62.Name = "UltraTabPageControl62"
        Me.UltraTabPageControl62.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarAgAduanalCSal
        '
        Me.btnEditarAgAduanalCSal.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarAgAduanalCSal.Name = "btnEditarAgAduanalCSal"
        Me.btnEditarAgAduanalCSal.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarAgAduanalCSal.TabIndex = 118
        Me.btnEditarAgAduanalCSal.Text = "Editar"
        '
        'btnBorrarAgAduanalCSal
        '
        Appearance388.BackColor = System.Drawing.Color.Gainsboro
        Appearance388.Image = My.Resources.Resources.boton_quitar_16
        Appearance388.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarAgAduanalCSal.Appearance = Appearance388
        Me.btnBorrarAgAduanalCSal.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnBorrarAgAduanalCSal.Enabled = False
        Me.btnBorrarAgAduanalCSal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarAgAduanalCSal.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarAgAduanalCSal.Name = "btnBorrarAgAduanalCSal"
        Me.btnBorrarAgAduanalCSal.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarAgAduanalCSal.TabIndex = 117
        UltraToolTipInfo23.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bo" & _
            "rrar un Renglón&edsp;</span>"
        UltraToolTipInfo23.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarAgAduanalCSal, UltraToolTipInfo23)

    End Sub
End Class
