Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance385 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance386 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance387 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand74 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOSIMPO", -1)
        Dim UltraGridColumn387 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn388 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance388 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance389 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance390 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance391 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance392 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance393 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance394 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance395 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance396 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance397 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance398 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance399 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance400 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook49 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance401 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance402 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance403 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance404 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance405 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance406 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance407 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance408 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo68 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance409 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo69 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance411 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance412 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand75 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASUEXPO", -1)
        Dim UltraGridColumn390 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn391 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMBALAJE")
        Dim UltraGridColumn392 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn393 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn394 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn395 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn397 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn398 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn399 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMBALAJE")
        Dim UltraGridColumn400 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn401 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn402 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO")
        Dim UltraGridColumn403 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim UltraGridColumn404 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn405 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim UltraGridColumn406 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CARGASU_CARGASUIMO")
        Dim UltraGridBand76 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASU_CARGASUIMO", 0)
        Dim UltraGridColumn407 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim UltraGridColumn408 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim UltraGridColumn409 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn410 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn411 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim Appearance413 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance414 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance415 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance416 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance417 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance418 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance419 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance420 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance421 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance422 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance423 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance424 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance425 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook50 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance426 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance427 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance428 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance429 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance430 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance431 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo70 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance432 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo71 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], "", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance433 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance434 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance435 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Me.GridAgAduanalImpo.Size = New System.Drawing.Size(721, 180)
        Me.GridAgAduanalImpo.TabIndex = 118
        Me.GridAgAduanalImpo.Text = "Agente Aduanal"
        Me.GridAgAduanalImpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'AGADUANALIMPOBindingSource
        '
        Me.AGADUANALIMPOBindingSource.DataMember = "AGADUANALIMPO"
        Me.AGADUANALIMPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.btnEditarRecintoImpo)
        Me.UltraTabPageControl2.Controls.Add(Me.GridRecintosImpo)
        Me.UltraTabPageControl2.Controls.Add(Me.btnBorrarRecintosImpo)
        Me.UltraTabPageControl2.Controls.Add(Me.btnAgregarRecintosImpo)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarRecintoImpo
        '
        Me.btnEditarRecintoImpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarRecintoImpo.Name = "btnEditarRecintoImpo"
        Me.btnEditarRecintoImpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarRecintoImpo.TabIndex = 128
        Me.btnEditarRecintoImpo.Text = "Editar"
        '
        'GridRecintosImpo
        '
        Me.GridRecintosImpo.DataSource = Me.RECINTOSIMPOBindingSource
        Appearance385.BackColor = System.Drawing.Color.White
        Appearance385.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance385.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance385.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridRecintosImpo.DisplayLayout.AddNewBox.Appearance = Appearance385
        Me.GridRecintosImpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance386.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance386.ImageBackground = CType(resources.GetObject("Appearance386.ImageBackground"), System.Drawing.Image)
        Appearance386.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance386.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance386.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosImpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance386
        Me.GridRecintosImpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridRecintosImpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance387.BackColor = System.Drawing.Color.White
        Me.GridRecintosImpo.DisplayLayout.Appearance = Appearance387
        UltraGridColumn387.Header.VisiblePosition = 0
        UltraGridColumn387.Hidden = True
        UltraGridColumn388.Header.VisiblePosition = 1
        UltraGridColumn388.Width = 350
        UltraGridBand74.Columns.AddRange(New Object() {UltraGridColumn387, UltraGridColumn388})
        Me.GridRecintosImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand74)
        Appearance388.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance388.FontData.Name = "Trebuchet MS"
        Appearance388.FontData.SizeInPoints = 9.0!
        Appearance388.ForeColor = System.Drawing.Color.White
        Appearance388.TextHAlignAsString = "Right"
        Me.GridRecintosImpo.DisplayLayout.CaptionAppearance = Appearance388
        Me.GridRecintosImpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridRecintosImpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridRecintosImpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridRecintosImpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridRecintosImpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridRecintosImpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridRecintosImpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridRecintosImpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance389.FontData.BoldAsString = "True"
        Appearance389.FontData.Name = "Trebuchet MS"
        Appearance389.FontData.SizeInPoints = 10.0!
        Appearance389.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance389.ImageBackground = CType(resources.GetObject("Appearance389.ImageBackground"), System.Drawing.Image)
        Appearance389.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance389.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosImpo.DisplayLayout.GroupByBox.Appearance = Appearance389
        Me.GridRecintosImpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosImpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridRecintosImpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridRecintosImpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridRecintosImpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosImpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosImpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosImpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance390.BackColor = System.Drawing.Color.Transparent
        Me.GridRecintosImpo.DisplayLayout.Override.CardAreaAppearance = Appearance390
        Appearance391.BorderColor = System.Drawing.Color.Transparent
        Appearance391.FontData.Name = "Verdana"
        Me.GridRecintosImpo.DisplayLayout.Override.CellAppearance = Appearance391
        Appearance392.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance392.ImageBackground = CType(resources.GetObject("Appearance392.ImageBackground"), System.Drawing.Image)
        Appearance392.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance392.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosImpo.DisplayLayout.Override.CellButtonAppearance = Appearance392
        Appearance393.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridRecintosImpo.DisplayLayout.Override.FilterCellAppearance = Appearance393
        Appearance394.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance394.ImageBackground = CType(resources.GetObject("Appearance394.ImageBackground"), System.Drawing.Image)
        Appearance394.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridRecintosImpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance394
        Appearance395.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance395.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridRecintosImpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance395
        Appearance396.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance396.FontData.BoldAsString = "True"
        Appearance396.FontData.Name = "Trebuchet MS"
        Appearance396.FontData.SizeInPoints = 10.0!
        Appearance396.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance396.ImageBackground = CType(resources.GetObject("Appearance396.ImageBackground"), System.Drawing.Image)
        Appearance396.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance396.TextHAlignAsString = "Left"
        Appearance396.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRecintosImpo.DisplayLayout.Override.HeaderAppearance = Appearance396
        Me.GridRecintosImpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Appearance397.BorderColor = System.Drawing.Color.Transparent
        Me.GridRecintosImpo.DisplayLayout.Override.RowAppearance = Appearance397
        Appearance398.BackColor = System.Drawing.Color.White
        Me.GridRecintosImpo.DisplayLayout.Override.RowSelectorAppearance = Appearance398
        Appearance399.BorderColor = System.Drawing.Color.Transparent
        Appearance399.ForeColor = System.Drawing.Color.Black
        Me.GridRecintosImpo.DisplayLayout.Override.SelectedCellAppearance = Appearance399
        Appearance400.BorderColor = System.Drawing.Color.Transparent
        Appearance400.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance400.ImageBackground = CType(resources.GetObject("Appearance400.ImageBackground"), System.Drawing.Image)
        Appearance400.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance400.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosImpo.DisplayLayout.Override.SelectedRowAppearance = Appearance400
        Appearance401.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance401.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook49.Appearance = Appearance401
        Appearance402.ImageBackground = CType(resources.GetObject("Appearance402.ImageBackground"), System.Drawing.Image)
        Appearance402.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook49.AppearanceHorizontal = Appearance402
        Appearance403.ImageBackground = CType(resources.GetObject("Appearance403.ImageBackground"), System.Drawing.Image)
        Appearance403.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance403.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook49.AppearanceVertical = Appearance403
        Appearance404.ImageBackground = CType(resources.GetObject("Appearance404.ImageBackground"), System.Drawing.Image)
        Appearance404.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook49.TrackAppearanceHorizontal = Appearance404
        Appearance405.ImageBackground = CType(resources.GetObject("Appearance405.ImageBackground"), System.Drawing.Image)
        Appearance405.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance405.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook49.TrackAppearanceVertical = Appearance405
        Me.GridRecintosImpo.DisplayLayout.ScrollBarLook = ScrollBarLook49
        Me.GridRecintosImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridRecintosImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridRecintosImpo.Location = New System.Drawing.Point(0, 30)
        Me.GridRecintosImpo.Name = "GridRecintosImpo"
        Me.GridRecintosImpo.Size = New System.Drawing.Size(721, 180)
        Me.GridRecintosImpo.TabIndex = 127
        Me.GridRecintosImpo.Text = "Grid Caption Area"
        Me.GridRecintosImpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'RECINTOSIMPOBindingSource
        '
        Me.RECINTOSIMPOBindingSource.DataMember = "RECINTOSIMPO"
        Me.RECINTOSIMPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'btnBorrarRecintosImpo
        '
        Appearance406.BackColor = System.Drawing.Color.Gainsboro
        Appearance406.Image = My.Resources.Resources.boton_quitar_16
        Appearance406.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarRecintosImpo.Appearance = Appearance406
        Me.btnBorrarRecintosImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnBorrarRecintosImpo.Enabled = False
        Me.btnBorrarRecintosImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarRecintosImpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarRecintosImpo.Name = "btnBorrarRecintosImpo"
        Me.btnBorrarRecintosImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarRecintosImpo.TabIndex = 126
        '
        'btnAgregarRecintosImpo
        '
        Appearance407.BackColor = System.Drawing.Color.Gainsboro
        Appearance407.Image = My.Resources.Resources.boton_agregar_16
        Appearance407.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarRecintosImpo.Appearance = Appearance407
        Me.btnAgregarRecintosImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnAgregarRecintosImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarRecintosImpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarRecintosImpo.Name = "btnAgregarRecintosImpo"
        Me.btnAgregarRecintosImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarRecintosImpo.TabIndex = 125
        '
        'UltraTabPageControl43
        '
        Me.UltraTabPageControl43.Controls.Add(Me.txtObservacionesImpo)
        Me.UltraTabPageControl43.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl43.Name = "UltraTabPageControl43"
        Me.UltraTabPageControl43.Size = New System.Drawing.Size(721, 210)
        '
        'txtObservacionesImpo
        '
        Me.txtObservacionesImpo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservacionesImpo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtObservacionesImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.txtObservacionesImpo.Location = New System.Drawing.Point(0, 30)
        Me.txtObservacionesImpo.MaxLength = 1500
        Me.txtObservacionesImpo.Multiline = True
        Me.txtObservacionesImpo.Name = "txtObservacionesImpo"
        Me.txtObservacionesImpo.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservacionesImpo.ShowOverflowIndicator = True
        Me.txtObservacionesImpo.Size = New System.Drawing.Size(721, 180)
        Me.txtObservacionesImpo.TabIndex = 14
        Me.txtObservacionesImpo.Tag = ""
        Me.txtObservacionesImpo.Text = "SIN COMENTARIOS"
        '
        'UltraTabPageControl51
        '
        Me.UltraTabPageControl51.Controls.Add(Me.btnEditarCargaCEnt)
        Me.UltraTabPageControl51.Controls.Add(Me.btnAgregarCargaSuCEnt)
        Me.UltraTabPageControl51.Controls.Add(Me.btnBorrarCargaSuCEnt)
        Me.UltraTabPageControl51.Controls.Add(Me.GridCargaSuCEnt)
        Me.UltraTabPageControl51.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl51.Name = "UltraTabPageControl51"
        Me.UltraTabPageControl51.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarCargaCEnt
        '
        Me.btnEditarCargaCEnt.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarCargaCEnt.Name = "btnEditarCargaCEnt"
        Me.btnEditarCargaCEnt.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarCargaCEnt.TabIndex = 63
        Me.btnEditarCargaCEnt.Text = "Editar"
        '
        'btnAgregarCargaSuCEnt
        '
        Appearance408.BackColor = System.Drawing.Color.Gainsboro
        Appearance408.Image = My.Resources.Resources.boton_agregar_16
        Appearance408.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarCargaSuCEnt.Appearance = Appearance408
        Me.btnAgregarCargaSuCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnAgregarCargaSuCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarCargaSuCEnt.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarCargaSuCEnt.Name = "btnAgregarCargaSuCEnt"
        Me.btnAgregarCargaSuCEnt.Size = New System.Drawing.Size(28, 22)
        Me.btnAgregarCargaSuCEnt.TabIndex = 62
        UltraToolTipInfo68.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Ins" & _
            "ertar un nuevo Tipo de Carga General</span>"
        UltraToolTipInfo68.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarCargaSuCEnt, UltraToolTipInfo68)
        '
        'btnBorrarCargaSuCEnt
        '
        Appearance409.BackColor = System.Drawing.Color.Gainsboro
        Appearance409.Image = My.Resources.Resources.boton_quitar_16
        Appearance409.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarCargaSuCEnt.Appearance = Appearance409
        Me.btnBorrarCargaSuCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnBorrarCargaSuCEnt.Enabled = False
        Me.btnBorrarCargaSuCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarCargaSuCEnt.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarCargaSuCEnt.Name = "btnBorrarCargaSuCEnt"
        Me.btnBorrarCargaSuCEnt.Size = New System.Drawing.Size(28, 22)
        Me.btnBorrarCargaSuCEnt.TabIndex = 60
        UltraToolTipInfo69.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bor" & _
            "rar un Renglón&edsp;</span>"
        UltraToolTipInfo69.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarCargaSuCEnt, UltraToolTipInfo69)
        '
        'GridCargaSuCEnt
        '
        Me.GridCargaSuCEnt.DataSource = Me.CARGASUBindingSource
        Appearance410.BackColor = System.Drawing.Color.White
        Appearance410.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance410.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance410.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuCEnt.DisplayLayout.AddNewBox.Appearance = Appearance410
        Me.GridCargaSuCEnt.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance411.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance411.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance411.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance411.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuCEnt.DisplayLayout.AddNewBox.ButtonAppearance = Appearance411
        Me.GridCargaSuCEnt.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuCEnt.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance412.BackColor = System.Drawing.Color.White
        Me.GridCargaSuCEnt.DisplayLayout.Appearance = Appearance412
        UltraGridColumn390.Header.VisiblePosition = 4
        UltraGridColumn390.Hidden = True
        UltraGridColumn391.Header.VisiblePosition = 5
        UltraGridColumn391.Hidden = True
        UltraGridColumn392.Header.VisiblePosition = 6
        UltraGridColumn392.Hidden = True
        UltraGridColumn393.Header.VisiblePosition = 7
        UltraGridColumn393.Hidden = True
        UltraGridColumn394.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn394.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn394.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn394.Header.VisiblePosition = 8
        UltraGridColumn394.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn394.Width = 110
        UltraGridColumn395.Header.VisiblePosition = 10
        UltraGridColumn395.Width = 75
        UltraGridColumn397.Header.VisiblePosition = 9
        UltraGridColumn397.Width = 93
        UltraGridColumn398.Header.Fixed = True
        UltraGridColumn398.Header.VisiblePosition = 3
        UltraGridColumn398.Width = 111
        UltraGridColumn399.Header.Fixed = True
        UltraGridColumn399.Header.VisiblePosition = 1
        UltraGridColumn399.Width = 128
        UltraGridColumn400.Header.Fixed = True
        UltraGridColumn400.Header.VisiblePosition = 0
        UltraGridColumn400.Width = 110
        UltraGridColumn401.Header.VisiblePosition = 11
        UltraGridColumn402.Header.VisiblePosition = 12
        UltraGridColumn403.Header.VisiblePosition = 13
        UltraGridColumn403.Hidden = True
        UltraGridColumn404.Header.VisiblePosition = 14
        UltraGridColumn404.Hidden = True
        UltraGridColumn405.Header.Fixed = True
        UltraGridColumn405.Header.VisiblePosition = 2
        UltraGridColumn406.Header.VisiblePosition = 15
        UltraGridBand75.Columns.AddRange(New Object() {UltraGridColumn390, UltraGridColumn391, UltraGridColumn392, UltraGridColumn393, UltraGridColumn394, UltraGridColumn395, UltraGridColumn397, UltraGridColumn398, UltraGridColumn399, UltraGridColumn400, UltraGridColumn401, UltraGridColumn402, UltraGridColumn403, UltraGridColumn404, UltraGridColumn405, UltraGridColumn406})
        UltraGridColumn407.Header.VisiblePosition = 0
        UltraGridColumn408.Header.VisiblePosition = 1
        UltraGridColumn409.Header.VisiblePosition = 2
        UltraGridColumn410.Header.VisiblePosition = 3
        UltraGridColumn411.Header.VisiblePosition = 4
        UltraGridBand76.Columns.AddRange(New Object() {UltraGridColumn407, UltraGridColumn408, UltraGridColumn409, UltraGridColumn410, UltraGridColumn411})
        Me.GridCargaSuCEnt.DisplayLayout.BandsSerializer.Add(UltraGridBand75)
        Me.GridCargaSuCEnt.DisplayLayout.BandsSerializer.Add(UltraGridBand76)
        Appearance413.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance413.FontData.Name = "Trebuchet MS"
        Appearance413.FontData.SizeInPoints = 9.0!
        Appearance413.ForeColor = System.Drawing.Color.White
        Appearance413.TextHAlignAsString = "Right"
        Me.GridCargaSuCEnt.DisplayLayout.CaptionAppearance = Appearance413
        Me.GridCargaSuCEnt.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridCargaSuCEnt.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridCargaSuCEnt.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridCargaSuCEnt.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridCargaSuCEnt.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridCargaSuCEnt.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridCargaSuCEnt.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridCargaSuCEnt.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance414.FontData.BoldAsString = "True"
        Appearance414.FontData.Name = "Trebuchet MS"
        Appearance414.FontData.SizeInPoints = 10.0!
        Appearance414.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance414.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance414.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuCEnt.DisplayLayout.GroupByBox.Appearance = Appearance414
        Me.GridCargaSuCEnt.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuCEnt.DisplayLayout.GroupByBox.Hidden = True
        Me.GridCargaSuCEnt.DisplayLayout.MaxColScrollRegions = 1
        Me.GridCargaSuCEnt.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridCargaSuCEnt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridCargaSuCEnt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuCEnt.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuCEnt.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridCargaSuCEnt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuCEnt.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuCEnt.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuCEnt.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuCEnt.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance415.BackColor = System.Drawing.Color.Transparent
        Me.GridCargaSuCEnt.DisplayLayout.Override.CardAreaAppearance = Appearance415
        Appearance416.BorderColor = System.Drawing.Color.Transparent
        Appearance416.FontData.Name = "Verdana"
        Me.GridCargaSuCEnt.DisplayLayout.Override.CellAppearance = Appearance416
        Appearance417.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance417.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance417.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuCEnt.DisplayLayout.Override.CellButtonAppearance = Appearance417
        Me.GridCargaSuCEnt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance418.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridCargaSuCEnt.DisplayLayout.Override.FilterCellAppearance = Appearance418
        Appearance419.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance419.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridCargaSuCEnt.DisplayLayout.Override.FilterClearButtonAppearance = Appearance419
        Appearance420.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance420.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridCargaSuCEnt.DisplayLayout.Override.FilterRowPromptAppearance = Appearance420
        Appearance421.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance421.FontData.BoldAsString = "True"
        Appearance421.FontData.Name = "Trebuchet MS"
        Appearance421.FontData.SizeInPoints = 10.0!
        Appearance421.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance421.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance421.TextHAlignAsString = "Left"
        Appearance421.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridCargaSuCEnt.DisplayLayout.Override.HeaderAppearance = Appearance421
        Me.GridCargaSuCEnt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridCargaSuCEnt.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.Standard
        Appearance422.BorderColor = System.Drawing.Color.Transparent
        Me.GridCargaSuCEnt.DisplayLayout.Override.RowAppearance = Appearance422
        Appearance423.BackColor = System.Drawing.Color.White
        Me.GridCargaSuCEnt.DisplayLayout.Override.RowSelectorAppearance = Appearance423
        Appearance424.BorderColor = System.Drawing.Color.Transparent
        Appearance424.ForeColor = System.Drawing.Color.Black
        Me.GridCargaSuCEnt.DisplayLayout.Override.SelectedCellAppearance = Appearance424
        Appearance425.BackColor = System.Drawing.Color.Beige
        Appearance425.BorderColor = System.Drawing.Color.Transparent
        Appearance425.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance425.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance425.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuCEnt.DisplayLayout.Override.SelectedRowAppearance = Appearance425
        Appearance426.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance426.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook50.Appearance = Appearance426
        Appearance427.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook50.AppearanceHorizontal = Appearance427
        Appearance428.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance428.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook50.AppearanceVertical = Appearance428
        Appearance429.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook50.TrackAppearanceHorizontal = Appearance429
        Appearance430.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance430.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook50.TrackAppearanceVertical = Appearance430
        Me.GridCargaSuCEnt.DisplayLayout.ScrollBarLook = ScrollBarLook50
        Me.GridCargaSuCEnt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridCargaSuCEnt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridCargaSuCEnt.DisplayLayout.UseFixedHeaders = True
        Me.GridCargaSuCEnt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridCargaSuCEnt.Location = New System.Drawing.Point(0, 30)
        Me.GridCargaSuCEnt.Name = "GridCargaSuCEnt"
        Me.GridCargaSuCEnt.Size = New System.Drawing.Size(721, 180)
        Me.GridCargaSuCEnt.TabIndex = 61
        Me.GridCargaSuCEnt.Text = "Carga General"
        Me.GridCargaSuCEnt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTabPageControl50
        '
        Me.UltraTabPageControl50.Controls.Add(Me.btnEditarContenedorCEnt)
        Me.UltraTabPageControl50.Controls.Add(Me.btnAgregarContenedoresCEnt)
        Me.UltraTabPageControl50.Controls.Add(Me.btnBorrarContenedoresCEnt)
        Me.UltraTabPageControl50.Controls.Add(Me.GridContenedoresCEnt)
        Me.UltraTabPageControl50.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl50.Name = "UltraTabPageControl50"
        Me.UltraTabPageControl50.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarContenedorCEnt
        '
        Me.btnEditarContenedorCEnt.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarContenedorCEnt.Name = "btnEditarContenedorCEnt"
        Me.btnEditarContenedorCEnt.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarContenedorCEnt.TabIndex = 88
        Me.btnEditarContenedorCEnt.Text = "Editar"
        '
        'btnAgregarContenedoresCEnt
        '
        Appearance431.BackColor = System.Drawing.Color.Gainsboro
        Appearance431.Image = My.Resources.Resources.boton_agregar_16
        Appearance431.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarContenedoresCEnt.Appearance = Appearance431
        Me.btnAgregarContenedoresCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnAgregarContenedoresCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarContenedoresCEnt.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarContenedoresCEnt.Name = "btnAgregarContenedoresCEnt"
        Me.btnAgregarContenedoresCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarContenedoresCEnt.TabIndex = 87
        UltraToolTipInfo70.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Agr" & _
            "egar un nuevo Tipo de Contenedor</span>"
        UltraToolTipInfo70.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarContenedoresCEnt, UltraToolTipInfo70)
        '
        'btnBorrarContenedoresCEnt
        '
        Appearance432.BackColor = System.Drawing.Color.Gainsboro
        Appearance432.Image = My.Resources.Resources.boton_quitar_16
        Appearance432.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarContenedoresCEnt.Appearance = Appearance432
        Me.btnBorrarContenedoresCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsXPCommandButton
        Me.btnBorrarContenedoresCEnt.Enabled = False
        Me.btnBorrarContenedoresCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarContenedoresCEnt.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarContenedoresCEnt.Name = "btnBorrarContenedoresCEnt"
        Me.btnBorrarContenedoresCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarContenedoresCEnt.TabIndex = 81
        UltraToolTipInfo71.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bor" & _
            "rar un Renglón&edsp;</span>"
        UltraToolTipInfo71.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarContenedoresCEnt, UltraToolTipInfo71)
        '
        'GridContenedoresCEnt
        '
        Me.GridContenedoresCEnt.DataSource = Me.CONTENEDORESEXPOBindingSource
        Appearance433.BackColor = System.Drawing.Color.White
        Appearance433.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance433.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance433.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridContenedoresCEnt.DisplayLayout.AddNewBox.Appearance = Appearance433
        Me.GridContenedoresCEnt.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance434.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance434.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance434.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance434.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresCEnt.DisplayLayout.AddNewBox.ButtonAppearance = Appearance434
        Me.GridContenedoresCEnt.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridContenedoresCEnt.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance435.BackColor = System.Drawing.Color.White
        Me.GridContenedoresCEnt.DisplayLayout.Appearance = Appearance435
    End Sub

End Class
