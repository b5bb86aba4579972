Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook13 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand19 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("VEHICULOSIMPO", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDMARCA")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDMODELO")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NMARCA")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NMODELO")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook12 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.None, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.None, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.None, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand18 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("EQUIPOSIMPO", -1)
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEQUIPOS")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("OBSERVACIONES")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEQUIPO")
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook11 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        '
        'GridContenedoresImpo
        '
        Appearance99.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance99.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridContenedoresImpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance99
        Appearance100.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance100.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridContenedoresImpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance100
        Appearance101.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance101.FontData.BoldAsString = "True"
        Appearance101.FontData.Name = "Trebuchet MS"
        Appearance101.FontData.SizeInPoints = 10.0!
        Appearance101.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance101.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance101.TextHAlignAsString = "Left"
        Appearance101.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridContenedoresImpo.DisplayLayout.Override.HeaderAppearance = Appearance101
        Me.GridContenedoresImpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridContenedoresImpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance102.BorderColor = System.Drawing.Color.Transparent
        Me.GridContenedoresImpo.DisplayLayout.Override.RowAppearance = Appearance102
        Appearance103.BackColor = System.Drawing.Color.White
        Me.GridContenedoresImpo.DisplayLayout.Override.RowSelectorAppearance = Appearance103
        Appearance120.BorderColor = System.Drawing.Color.Transparent
        Appearance120.ForeColor = System.Drawing.Color.Black
        Me.GridContenedoresImpo.DisplayLayout.Override.SelectedCellAppearance = Appearance120
        Appearance121.BorderColor = System.Drawing.Color.Transparent
        Appearance121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance121.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance121.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresImpo.DisplayLayout.Override.SelectedRowAppearance = Appearance121
        Appearance122.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance122.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook13.Appearance = Appearance122
        Appearance123.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook13.AppearanceHorizontal = Appearance123
        Appearance124.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance124.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook13.AppearanceVertical = Appearance124
        Appearance125.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook13.TrackAppearanceHorizontal = Appearance125
        Appearance126.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance126.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook13.TrackAppearanceVertical = Appearance126
        Me.GridContenedoresImpo.DisplayLayout.ScrollBarLook = ScrollBarLook13
        Me.GridContenedoresImpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridContenedoresImpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridContenedoresImpo.DisplayLayout.UseFixedHeaders = True
        Me.GridContenedoresImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridContenedoresImpo.Location = New System.Drawing.Point(0, 30)
        Me.GridContenedoresImpo.Name = "GridContenedoresImpo"
        Me.GridContenedoresImpo.Size = New System.Drawing.Size(721, 180)
        Me.GridContenedoresImpo.TabIndex = 108
        Me.GridContenedoresImpo.Text = "Contenedores"
        Me.GridContenedoresImpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'CONTENEDORESIMPOBindingSource
        '
        Me.CONTENEDORESIMPOBindingSource.DataMember = "CONTENEDORESIMPO"
        Me.CONTENEDORESIMPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraButton73
        '
        Appearance127.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton73.Appearance = Appearance127
        Me.UltraButton73.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton73.Location = New System.Drawing.Point(302, 260)
        Me.UltraButton73.Name = "UltraButton73"
        Me.UltraButton73.Size = New System.Drawing.Size(131, 25)
        Me.UltraButton73.TabIndex = 106
        Me.UltraButton73.Text = "Anexar"
        '
        'UltraTabPageControl33
        '
        Me.UltraTabPageControl33.Controls.Add(Me.btnEditarVehiculoImpo)
        Me.UltraTabPageControl33.Controls.Add(Me.btnBorrarVehiculosImpo)
        Me.UltraTabPageControl33.Controls.Add(Me.GridVehiculosImpo)
        Me.UltraTabPageControl33.Controls.Add(Me.btnAgregarVehiculosImpo)
        Me.UltraTabPageControl33.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl33.Name = "UltraTabPageControl33"
        Me.UltraTabPageControl33.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarVehiculoImpo
        '
        Me.btnEditarVehiculoImpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarVehiculoImpo.Name = "btnEditarVehiculoImpo"
        Me.btnEditarVehiculoImpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarVehiculoImpo.TabIndex = 120
        Me.btnEditarVehiculoImpo.Text = "Editar"
        '
        'btnBorrarVehiculosImpo
        '
        Appearance144.BackColor = System.Drawing.Color.Gainsboro
        Appearance144.Image = My.Resources.Resources.boton_quitar_16
        Appearance144.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarVehiculosImpo.Appearance = Appearance144
        Me.btnBorrarVehiculosImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnBorrarVehiculosImpo.Enabled = False
        Me.btnBorrarVehiculosImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarVehiculosImpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarVehiculosImpo.Name = "btnBorrarVehiculosImpo"
        Me.btnBorrarVehiculosImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarVehiculosImpo.TabIndex = 118
        '
        'GridVehiculosImpo
        '
        Me.GridVehiculosImpo.DataSource = Me.VEHICULOSIMPOBindingSource
        Appearance145.BackColor = System.Drawing.Color.White
        Appearance145.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance145.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridVehiculosImpo.DisplayLayout.AddNewBox.Appearance = Appearance145
        Me.GridVehiculosImpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance128.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance128.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance128.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance128.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculosImpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance128
        Me.GridVehiculosImpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridVehiculosImpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance129.BackColor = System.Drawing.Color.White
        Me.GridVehiculosImpo.DisplayLayout.Appearance = Appearance129
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 9
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.Header.VisiblePosition = 10
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.Header.VisiblePosition = 11
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.Header.VisiblePosition = 12
        UltraGridColumn9.Hidden = True
        UltraGridColumn10.Header.VisiblePosition = 13
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.Header.VisiblePosition = 3
        UltraGridColumn12.Header.VisiblePosition = 6
        UltraGridColumn13.Header.VisiblePosition = 1
        UltraGridColumn14.Header.VisiblePosition = 8
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn18.Header.VisiblePosition = 7
        UltraGridColumn19.Header.VisiblePosition = 14
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 5
        UltraGridBand19.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        Me.GridVehiculosImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand19)
        Appearance104.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance104.FontData.Name = "Arial"
        Appearance104.FontData.SizeInPoints = 9.0!
        Appearance104.ForeColor = System.Drawing.Color.White
        Appearance104.TextHAlignAsString = "Right"
        Me.GridVehiculosImpo.DisplayLayout.CaptionAppearance = Appearance104
        Me.GridVehiculosImpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridVehiculosImpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridVehiculosImpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridVehiculosImpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridVehiculosImpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridVehiculosImpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridVehiculosImpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridVehiculosImpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance105.FontData.BoldAsString = "True"
        Appearance105.FontData.Name = "Trebuchet MS"
        Appearance105.FontData.SizeInPoints = 10.0!
        Appearance105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance105.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance105.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculosImpo.DisplayLayout.GroupByBox.Appearance = Appearance105
        Me.GridVehiculosImpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridVehiculosImpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridVehiculosImpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridVehiculosImpo.DisplayLayout.MaxRowScrollRegions = 1
        Appearance106.FontData.Name = "Arial"
        Me.GridVehiculosImpo.DisplayLayout.Override.ActiveRowAppearance = Appearance106
        Me.GridVehiculosImpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridVehiculosImpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridVehiculosImpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridVehiculosImpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridVehiculosImpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridVehiculosImpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridVehiculosImpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridVehiculosImpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridVehiculosImpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance107.BackColor = System.Drawing.Color.Transparent
        Me.GridVehiculosImpo.DisplayLayout.Override.CardAreaAppearance = Appearance107
        Appearance108.BorderColor = System.Drawing.Color.Transparent
        Appearance108.FontData.Name = "Verdana"
        Me.GridVehiculosImpo.DisplayLayout.Override.CellAppearance = Appearance108
        Appearance109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance109.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance109.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculosImpo.DisplayLayout.Override.CellButtonAppearance = Appearance109
        Me.GridVehiculosImpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance110.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridVehiculosImpo.DisplayLayout.Override.FilterCellAppearance = Appearance110
        Appearance111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance111.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridVehiculosImpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance111
        Appearance112.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance112.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridVehiculosImpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance112
        Appearance113.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance113.FontData.BoldAsString = "True"
        Appearance113.FontData.Name = "Arial"
        Appearance113.FontData.SizeInPoints = 10.0!
        Appearance113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance113.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance113.TextHAlignAsString = "Left"
        Appearance113.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridVehiculosImpo.DisplayLayout.Override.HeaderAppearance = Appearance113
        Me.GridVehiculosImpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridVehiculosImpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance114.BorderColor = System.Drawing.Color.Transparent
        Me.GridVehiculosImpo.DisplayLayout.Override.RowAppearance = Appearance114
        Appearance115.BackColor = System.Drawing.Color.White
        Me.GridVehiculosImpo.DisplayLayout.Override.RowSelectorAppearance = Appearance115
        Appearance116.BorderColor = System.Drawing.Color.Transparent
        Appearance116.ForeColor = System.Drawing.Color.Black
        Me.GridVehiculosImpo.DisplayLayout.Override.SelectedCellAppearance = Appearance116
        Appearance117.BorderColor = System.Drawing.Color.Transparent
        Appearance117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance117.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance117.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridVehiculosImpo.DisplayLayout.Override.SelectedRowAppearance = Appearance117
        Appearance118.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance118.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook12.Appearance = Appearance118
        Appearance119.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook12.AppearanceHorizontal = Appearance119
        Appearance130.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance130.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook12.AppearanceVertical = Appearance130
        Appearance131.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook12.TrackAppearanceHorizontal = Appearance131
        Appearance132.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance132.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook12.TrackAppearanceVertical = Appearance132
        Me.GridVehiculosImpo.DisplayLayout.ScrollBarLook = ScrollBarLook12
        Me.GridVehiculosImpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridVehiculosImpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridVehiculosImpo.DisplayLayout.UseFixedHeaders = True
        Me.GridVehiculosImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridVehiculosImpo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridVehiculosImpo.Location = New System.Drawing.Point(0, 30)
        Me.GridVehiculosImpo.Name = "GridVehiculosImpo"
        Me.GridVehiculosImpo.Size = New System.Drawing.Size(721, 180)
        Me.GridVehiculosImpo.TabIndex = 119
        Me.GridVehiculosImpo.Text = "Movimiento de Vehiculos"
        Me.GridVehiculosImpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'VEHICULOSIMPOBindingSource
        '
        Me.VEHICULOSIMPOBindingSource.DataMember = "VEHICULOSIMPO"
        Me.VEHICULOSIMPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'btnAgregarVehiculosImpo
        '
        Appearance133.BackColor = System.Drawing.Color.Gainsboro
        Appearance133.Image = My.Resources.Resources.boton_agregar_16
        Appearance133.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarVehiculosImpo.Appearance = Appearance133
        Me.btnAgregarVehiculosImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnAgregarVehiculosImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarVehiculosImpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarVehiculosImpo.Name = "btnAgregarVehiculosImpo"
        Me.btnAgregarVehiculosImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarVehiculosImpo.TabIndex = 117
        UltraToolTipInfo9.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_"">Permite Agregar la relación de Vehículos</sp" & _
            "an>"
        UltraToolTipInfo9.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarVehiculosImpo, UltraToolTipInfo9)
        '
        'UltraTabPageControl29
        '
        Me.UltraTabPageControl29.Controls.Add(Me.btnEditarEquipoImpo)
        Me.UltraTabPageControl29.Controls.Add(Me.btnBorrarEquiposImpo)
        Me.UltraTabPageControl29.Controls.Add(Me.btnAgregarEquiposImpo)
        Me.UltraTabPageControl29.Controls.Add(Me.GridEquiposImpo)
        Me.UltraTabPageControl29.Controls.Add(Me.UltraButton78)
        Me.UltraTabPageControl29.Controls.Add(Me.UltraButton97)
        Me.UltraTabPageControl29.Controls.Add(Me.UltraButton98)
        Me.UltraTabPageControl29.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl29.Name = "UltraTabPageControl29"
        Me.UltraTabPageControl29.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarEquipoImpo
        '
        Me.btnEditarEquipoImpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarEquipoImpo.Name = "btnEditarEquipoImpo"
        Me.btnEditarEquipoImpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarEquipoImpo.TabIndex = 135
        Me.btnEditarEquipoImpo.Text = "Editar"
        '
        'btnBorrarEquiposImpo
        '
        Appearance60.BackColor = System.Drawing.Color.Gainsboro
        Appearance60.Image = My.Resources.Resources.boton_quitar_16
        Appearance60.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarEquiposImpo.Appearance = Appearance60
        Me.btnBorrarEquiposImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnBorrarEquiposImpo.Enabled = False
        Me.btnBorrarEquiposImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarEquiposImpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarEquiposImpo.Name = "btnBorrarEquiposImpo"
        Me.btnBorrarEquiposImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarEquiposImpo.TabIndex = 134
        UltraToolTipInfo7.ToolTipTextFormatted = "Permite borrar un renglón"
        UltraToolTipInfo7.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarEquiposImpo, UltraToolTipInfo7)
        '
        'btnAgregarEquiposImpo
        '
        Appearance61.BackColor = System.Drawing.Color.Gainsboro
        Appearance61.Image = My.Resources.Resources.boton_agregar_16
        Appearance61.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarEquiposImpo.Appearance = Appearance61
        Me.btnAgregarEquiposImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnAgregarEquiposImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarEquiposImpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarEquiposImpo.Name = "btnAgregarEquiposImpo"
        Me.btnAgregarEquiposImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarEquiposImpo.TabIndex = 133
        UltraToolTipInfo8.ToolTipTextFormatted = "Permite Agregar la relación de Equipos"
        UltraToolTipInfo8.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarEquiposImpo, UltraToolTipInfo8)
        '
        'GridEquiposImpo
        '
        Me.GridEquiposImpo.DataSource = Me.EQUIPOSIMPOBindingSource
        Appearance63.BackColor = System.Drawing.Color.White
        Appearance63.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance63.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridEquiposImpo.DisplayLayout.AddNewBox.Appearance = Appearance63
        Me.GridEquiposImpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance64.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance64.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance64.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposImpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance64
        Me.GridEquiposImpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridEquiposImpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance65.BackColor = System.Drawing.Color.White
        Me.GridEquiposImpo.DisplayLayout.Appearance = Appearance65
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn1.Header.VisiblePosition = 3
        UltraGridColumn1.Width = 250
        UltraGridColumn15.Header.VisiblePosition = 0
        UltraGridColumn15.Width = 200
        UltraGridBand18.Columns.AddRange(New Object() {UltraGridColumn4, UltraGridColumn2, UltraGridColumn1, UltraGridColumn15})
        Me.GridEquiposImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand18)
        Appearance66.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance66.FontData.Name = "Trebuchet MS"
        Appearance66.FontData.SizeInPoints = 9.0!
        Appearance66.ForeColor = System.Drawing.Color.White
        Appearance66.TextHAlignAsString = "Right"
        Me.GridEquiposImpo.DisplayLayout.CaptionAppearance = Appearance66
        Me.GridEquiposImpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridEquiposImpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridEquiposImpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridEquiposImpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridEquiposImpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridEquiposImpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridEquiposImpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridEquiposImpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance67.FontData.BoldAsString = "True"
        Appearance67.FontData.Name = "Trebuchet MS"
        Appearance67.FontData.SizeInPoints = 10.0!
        Appearance67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance67.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance67.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposImpo.DisplayLayout.GroupByBox.Appearance = Appearance67
        Me.GridEquiposImpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridEquiposImpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridEquiposImpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridEquiposImpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridEquiposImpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridEquiposImpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEquiposImpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEquiposImpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridEquiposImpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridEquiposImpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridEquiposImpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridEquiposImpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridEquiposImpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3D
        Appearance68.BackColor = System.Drawing.Color.Transparent
        Me.GridEquiposImpo.DisplayLayout.Override.CardAreaAppearance = Appearance68
        Appearance69.BorderColor = System.Drawing.Color.Transparent
        Appearance69.FontData.Name = "Verdana"
        Me.GridEquiposImpo.DisplayLayout.Override.CellAppearance = Appearance69
        Appearance70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance70.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance70.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposImpo.DisplayLayout.Override.CellButtonAppearance = Appearance70
        Me.GridEquiposImpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridEquiposImpo.DisplayLayout.Override.FilterCellAppearance = Appearance71
        Appearance72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance72.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridEquiposImpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance72
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance75.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridEquiposImpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance75
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance77.FontData.BoldAsString = "True"
        Appearance77.FontData.Name = "Trebuchet MS"
        Appearance77.FontData.SizeInPoints = 10.0!
        Appearance77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance77.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance77.TextHAlignAsString = "Left"
        Appearance77.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridEquiposImpo.DisplayLayout.Override.HeaderAppearance = Appearance77
        Me.GridEquiposImpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridEquiposImpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance78.BorderColor = System.Drawing.Color.Transparent
        Me.GridEquiposImpo.DisplayLayout.Override.RowAppearance = Appearance78
        Appearance79.BackColor = System.Drawing.Color.White
        Me.GridEquiposImpo.DisplayLayout.Override.RowSelectorAppearance = Appearance79
        Appearance80.BorderColor = System.Drawing.Color.Transparent
        Appearance80.ForeColor = System.Drawing.Color.Black
        Me.GridEquiposImpo.DisplayLayout.Override.SelectedCellAppearance = Appearance80
        Appearance81.BorderColor = System.Drawing.Color.Transparent
        Appearance81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance81.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance81.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridEquiposImpo.DisplayLayout.Override.SelectedRowAppearance = Appearance81
        Appearance82.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance82.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook11.Appearance = Appearance82
        Appearance83.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook11.AppearanceHorizontal = Appearance83
        Appearance84.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance84.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook11.AppearanceVertical = Appearance84
        Appearance85.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook11.TrackAppearanceHorizontal = Appearance85
        Appearance86.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance86.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook11.TrackAppearanceVertical = Appearance86
        Me.GridEquiposImpo.DisplayLayout.ScrollBarLook = ScrollBarLook11
        Me.GridEquiposImpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridEquiposImpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridEquiposImpo.DisplayLayout.UseFixedHeaders = True
        Me.GridEquiposImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridEquiposImpo.Location = New System.Drawing.Point(0, 30)
        Me.GridEquiposImpo.Name = "GridEquiposImpo"
        Me.GridEquiposImpo.Size = New System.Drawing.Size(721, 180)
        Me.GridEquiposImpo.TabIndex = 132
        Me.GridEquiposImpo.Text = "Equipos"
        Me.GridEquiposImpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'EQUIPOSIMPOBindingSource
        '
        Me.EQUIPOSIMPOBindingSource.DataMember = "EQUIPOSIMPO"
        Me.EQUIPOSIMPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraButton78
        '
        Appearance87.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton78.Appearance = Appearance87
        Me.UltraButton78.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton78.Location = New System.Drawing.Point(312, 112)
        Me.UltraButton78.Name = "UltraButton78"
        Me.UltraButton78.Size = New System.Drawing.Size(131, 25)
        Me.UltraButton78.TabIndex = 131
        Me.UltraButton78.Text = "Nuevo"
        '
        'UltraButton97
        '
        Appearance88.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton97.Appearance = Appearance88
        Me.UltraButton97.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton97.Enabled = False
        Me.UltraButton97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton97.Location = New System.Drawing.Point(163, 112)
        Me.UltraButton97.Name = "UltraButton97"
        Me.UltraButton97.Size = New System.Drawing.Size(143, 25)
        Me.UltraButton97.TabIndex = 127
        Me.UltraButton97.Text = "Borrar"
        '
        'UltraButton98
        '
        Appearance89.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton98.Appearance = Appearance89
        Me.UltraButton98.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton98.Location = New System.Drawing.Point(26, 112)
        Me.UltraButton98.Name = "UltraButton98"
        Me.UltraButton98.Size = New System.Drawing.Size(131, 25)
        Me.UltraButton98.TabIndex = 126
        Me.UltraButton98.Text = "Anexar"
        '
        'UltraTabPageControl36
        '
        Me.UltraTabPageControl36.Controls.Add(Me.btnEditarManiobristaImpo)
        Me.UltraTabPageControl36.Controls.Add(Me.btnBorrarManiobristaImpo)
        Me.UltraTabPageControl36.Controls.Add(Me.BtnAgregarManiobristaImpo)
        Me.UltraTabPageControl36.Controls.Add(Me.GridManiobristasImpo)
        Me.UltraTabPageControl36.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl36.Name = "UltraTabPageControl36"
        Me.UltraTabPageControl36.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarManiobristaImpo
        '
        Me.btnEditarManiobristaImpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarManiobristaImpo.Name = "btnEditarManiobristaImpo"
        Me.btnEditarManiobristaImpo.Size = New System.Drawing.Size(70, 22)
    End Sub

End Class
