Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook15 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance192 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo13 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.None, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance193 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance194 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance195 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance196 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand56 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASUIMPO", -1)
        Dim UltraGridColumn992 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn993 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMBALAJE")
        Dim UltraGridColumn994 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn995 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn996 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMBALAJE")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CARGASUIMPO_CARGASUIMPOIMO")
        Dim UltraGridBand57 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASUIMPO_CARGASUIMPOIMO", 0)
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim Appearance197 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance198 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance199 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance205 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance206 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance207 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance208 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance209 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook16 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance210 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraToolTipInfo15 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.None, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand52 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CONTENEDORESIMPO", -1)
        Dim UltraGridColumn899 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn900 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn901 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn902 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn903 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CAPACIDAD")
        Dim UltraGridColumn904 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn906 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESTADO")
        Dim UltraGridColumn907 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn908 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA")
        Dim UltraGridColumn909 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn910 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn911 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO")
        Dim UltraGridColumn912 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCONTENEDOR")
        Dim UltraGridColumn913 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn914 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim UltraGridColumn915 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CONTENEDORESIMPO_CONTENEDORESIMPOIMO")
        Dim UltraGridBand51 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CONTENEDORESIMPO_CONTENEDORESIMPOIMO", 0)
        Dim ColumnHeader2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim ColumnHeader3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim ColumnHeader4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn916 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn917 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCONTENEDOR")
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Me.GridRecintosExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridRecintosExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridRecintosExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridRecintosExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance169.FontData.BoldAsString = "True"
        Appearance169.FontData.Name = "Trebuchet MS"
        Appearance169.FontData.SizeInPoints = 10.0!
        Appearance169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance169.ImageBackground = CType(resources.GetObject("Appearance169.ImageBackground"), System.Drawing.Image)
        Appearance169.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance169.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosExpo.DisplayLayout.GroupByBox.Appearance = Appearance169
        Me.GridRecintosExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridRecintosExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridRecintosExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridRecintosExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridRecintosExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance170.BackColor = System.Drawing.Color.Transparent
        Me.GridRecintosExpo.DisplayLayout.Override.CardAreaAppearance = Appearance170
        Appearance171.BorderColor = System.Drawing.Color.Transparent
        Appearance171.FontData.Name = "Verdana"
        Me.GridRecintosExpo.DisplayLayout.Override.CellAppearance = Appearance171
        Appearance172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance172.ImageBackground = CType(resources.GetObject("Appearance172.ImageBackground"), System.Drawing.Image)
        Appearance172.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance172.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosExpo.DisplayLayout.Override.CellButtonAppearance = Appearance172
        Appearance173.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridRecintosExpo.DisplayLayout.Override.FilterCellAppearance = Appearance173
        Appearance174.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance174.ImageBackground = CType(resources.GetObject("Appearance174.ImageBackground"), System.Drawing.Image)
        Appearance174.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridRecintosExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance174
        Appearance175.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance175.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridRecintosExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance175
        Appearance176.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance176.FontData.BoldAsString = "True"
        Appearance176.FontData.Name = "Trebuchet MS"
        Appearance176.FontData.SizeInPoints = 10.0!
        Appearance176.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance176.ImageBackground = CType(resources.GetObject("Appearance176.ImageBackground"), System.Drawing.Image)
        Appearance176.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance176.TextHAlignAsString = "Left"
        Appearance176.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridRecintosExpo.DisplayLayout.Override.HeaderAppearance = Appearance176
        Me.GridRecintosExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance177.BorderColor = System.Drawing.Color.Transparent
        Me.GridRecintosExpo.DisplayLayout.Override.RowAppearance = Appearance177
        Appearance178.BackColor = System.Drawing.Color.White
        Me.GridRecintosExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance178
        Appearance179.BorderColor = System.Drawing.Color.Transparent
        Appearance179.ForeColor = System.Drawing.Color.Black
        Me.GridRecintosExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance179
        Appearance180.BorderColor = System.Drawing.Color.Transparent
        Appearance180.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance180.ImageBackground = CType(resources.GetObject("Appearance180.ImageBackground"), System.Drawing.Image)
        Appearance180.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance180.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridRecintosExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance180
        Appearance181.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance181.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook15.Appearance = Appearance181
        Appearance182.ImageBackground = CType(resources.GetObject("Appearance182.ImageBackground"), System.Drawing.Image)
        Appearance182.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook15.AppearanceHorizontal = Appearance182
        Appearance183.ImageBackground = CType(resources.GetObject("Appearance183.ImageBackground"), System.Drawing.Image)
        Appearance183.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance183.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook15.AppearanceVertical = Appearance183
        Appearance184.ImageBackground = CType(resources.GetObject("Appearance184.ImageBackground"), System.Drawing.Image)
        Appearance184.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook15.TrackAppearanceHorizontal = Appearance184
        Appearance185.ImageBackground = CType(resources.GetObject("Appearance185.ImageBackground"), System.Drawing.Image)
        Appearance185.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance185.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook15.TrackAppearanceVertical = Appearance185
        Me.GridRecintosExpo.DisplayLayout.ScrollBarLook = ScrollBarLook15
        Me.GridRecintosExpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridRecintosExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.GridRecintosExpo.Location = New System.Drawing.Point(0, 30)
        Me.GridRecintosExpo.Name = "GridRecintosExpo"
        Me.GridRecintosExpo.Size = New System.Drawing.Size(721, 180)
        Me.GridRecintosExpo.TabIndex = 0
        Me.GridRecintosExpo.Text = "Grid Caption Area"
        Me.GridRecintosExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'RECINTOSEXPOBindingSource
        '
        Me.RECINTOSEXPOBindingSource.DataMember = "RECINTOSEXPO"
        Me.RECINTOSEXPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraTabPageControl42
        '
        Me.UltraTabPageControl42.Controls.Add(Me.Observaciones)
        Me.UltraTabPageControl42.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl42.Name = "UltraTabPageControl42"
        Me.UltraTabPageControl42.Size = New System.Drawing.Size(721, 210)
        '
        'Observaciones
        '
        Me.Observaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Observaciones.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.Observaciones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Observaciones.Location = New System.Drawing.Point(0, 30)
        Me.Observaciones.MaxLength = 1500
        Me.Observaciones.Multiline = True
        Me.Observaciones.Name = "Observaciones"
        Me.Observaciones.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.Observaciones.ShowOverflowIndicator = True
        Me.Observaciones.Size = New System.Drawing.Size(721, 180)
        Me.Observaciones.TabIndex = 13
        Me.Observaciones.Tag = ""
        Me.Observaciones.Text = "SIN COMENTARIOS"
        '
        'UltraTabPageControl35
        '
        Me.UltraTabPageControl35.Controls.Add(Me.btnEditarCargaImpo)
        Me.UltraTabPageControl35.Controls.Add(Me.btnAgregarCargaSuImpo)
        Me.UltraTabPageControl35.Controls.Add(Me.btnBorrarCargaSuImpo)
        Me.UltraTabPageControl35.Controls.Add(Me.GridCargaSuImpo)
        Me.UltraTabPageControl35.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl35.Name = "UltraTabPageControl35"
        Me.UltraTabPageControl35.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarCargaImpo
        '
        Me.btnEditarCargaImpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarCargaImpo.Name = "btnEditarCargaImpo"
        Me.btnEditarCargaImpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarCargaImpo.TabIndex = 85
        Me.btnEditarCargaImpo.Text = "Editar"
        '
        'btnAgregarCargaSuImpo
        '
        Appearance192.BackColor = System.Drawing.Color.Gainsboro
        Appearance192.Image = My.Resources.Resources.boton_agregar_16
        Appearance192.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarCargaSuImpo.Appearance = Appearance192
        Me.btnAgregarCargaSuImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopupSoftBorderless
        Me.btnAgregarCargaSuImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarCargaSuImpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarCargaSuImpo.Name = "btnAgregarCargaSuImpo"
        Me.btnAgregarCargaSuImpo.Size = New System.Drawing.Size(28, 22)
        Me.btnAgregarCargaSuImpo.TabIndex = 84
        UltraToolTipInfo13.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Ag" & _
    "regar datos de Carga General</span>"
        UltraToolTipInfo13.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarCargaSuImpo, UltraToolTipInfo13)
        '
        'btnBorrarCargaSuImpo
        '
        Appearance193.BackColor = System.Drawing.Color.Gainsboro
        Appearance193.Image = My.Resources.Resources.boton_quitar_16
        Appearance193.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarCargaSuImpo.Appearance = Appearance193
        Me.btnBorrarCargaSuImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopupSoftBorderless
        Me.btnBorrarCargaSuImpo.Enabled = False
        Me.btnBorrarCargaSuImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarCargaSuImpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarCargaSuImpo.Name = "btnBorrarCargaSuImpo"
        Me.btnBorrarCargaSuImpo.Size = New System.Drawing.Size(28, 22)
        Me.btnBorrarCargaSuImpo.TabIndex = 82
        '
        'GridCargaSuImpo
        '
        Me.GridCargaSuImpo.DataSource = Me.CARGASUIMPOBindingSource
        Appearance194.BackColor = System.Drawing.Color.White
        Appearance194.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance194.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance194.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuImpo.DisplayLayout.AddNewBox.Appearance = Appearance194
        Me.GridCargaSuImpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance195.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance195.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance195.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance195.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuImpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance195
        Me.GridCargaSuImpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuImpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance196.BackColor = System.Drawing.Color.White
        Me.GridCargaSuImpo.DisplayLayout.Appearance = Appearance196
        UltraGridColumn992.Header.VisiblePosition = 8
        UltraGridColumn992.Hidden = True
        UltraGridColumn993.Header.VisiblePosition = 9
        UltraGridColumn993.Hidden = True
        UltraGridColumn994.Header.VisiblePosition = 10
        UltraGridColumn994.Hidden = True
        UltraGridColumn995.Header.VisiblePosition = 11
        UltraGridColumn995.Hidden = True
        UltraGridColumn996.Header.VisiblePosition = 4
        UltraGridColumn71.Header.VisiblePosition = 6
        UltraGridColumn72.Header.VisiblePosition = 5
        UltraGridColumn73.Header.VisiblePosition = 3
        UltraGridColumn74.Header.VisiblePosition = 1
        UltraGridColumn75.Header.VisiblePosition = 0
        UltraGridColumn76.Header.VisiblePosition = 7
        UltraGridColumn77.Header.VisiblePosition = 12
        UltraGridColumn78.Header.VisiblePosition = 13
        UltraGridColumn79.Header.VisiblePosition = 14
        UltraGridColumn79.Hidden = True
        UltraGridColumn80.Header.VisiblePosition = 2
        UltraGridColumn81.Header.VisiblePosition = 15
        UltraGridBand56.Columns.AddRange(New Object() {UltraGridColumn992, UltraGridColumn993, UltraGridColumn994, UltraGridColumn995, UltraGridColumn996, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81})
        UltraGridColumn82.Header.VisiblePosition = 0
        UltraGridColumn83.Header.VisiblePosition = 1
        UltraGridColumn84.Header.VisiblePosition = 2
        UltraGridColumn85.Header.VisiblePosition = 3
        UltraGridColumn86.Header.VisiblePosition = 4
        UltraGridBand57.Columns.AddRange(New Object() {UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86})
        Me.GridCargaSuImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand56)
        Me.GridCargaSuImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand57)
        Appearance197.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance197.FontData.Name = "Trebuchet MS"
        Appearance197.FontData.SizeInPoints = 9.0!
        Appearance197.ForeColor = System.Drawing.Color.White
        Appearance197.TextHAlignAsString = "Right"
        Me.GridCargaSuImpo.DisplayLayout.CaptionAppearance = Appearance197
        Me.GridCargaSuImpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridCargaSuImpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridCargaSuImpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridCargaSuImpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridCargaSuImpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridCargaSuImpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridCargaSuImpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridCargaSuImpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance198.FontData.BoldAsString = "True"
        Appearance198.FontData.Name = "Trebuchet MS"
        Appearance198.FontData.SizeInPoints = 10.0!
        Appearance198.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance198.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance198.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuImpo.DisplayLayout.GroupByBox.Appearance = Appearance198
        Me.GridCargaSuImpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuImpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridCargaSuImpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridCargaSuImpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridCargaSuImpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridCargaSuImpo.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
        Me.GridCargaSuImpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuImpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuImpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridCargaSuImpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuImpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuImpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuImpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridCargaSuImpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance199.BackColor = System.Drawing.Color.Transparent
        Me.GridCargaSuImpo.DisplayLayout.Override.CardAreaAppearance = Appearance199
        Appearance200.BorderColor = System.Drawing.Color.Transparent
        Appearance200.FontData.Name = "Verdana"
        Me.GridCargaSuImpo.DisplayLayout.Override.CellAppearance = Appearance200
        Appearance201.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance201.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance201.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuImpo.DisplayLayout.Override.CellButtonAppearance = Appearance201
        Me.GridCargaSuImpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance202.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridCargaSuImpo.DisplayLayout.Override.FilterCellAppearance = Appearance202
        Appearance203.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance203.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridCargaSuImpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance203
        Appearance204.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance204.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridCargaSuImpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance204
        Appearance205.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance205.FontData.BoldAsString = "True"
        Appearance205.FontData.Name = "Trebuchet MS"
        Appearance205.FontData.SizeInPoints = 10.0!
        Appearance205.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance205.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance205.TextHAlignAsString = "Left"
        Appearance205.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridCargaSuImpo.DisplayLayout.Override.HeaderAppearance = Appearance205
        Me.GridCargaSuImpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridCargaSuImpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance206.BorderColor = System.Drawing.Color.Transparent
        Me.GridCargaSuImpo.DisplayLayout.Override.RowAppearance = Appearance206
        Appearance207.BackColor = System.Drawing.Color.White
        Me.GridCargaSuImpo.DisplayLayout.Override.RowSelectorAppearance = Appearance207
        Appearance208.BorderColor = System.Drawing.Color.Transparent
        Appearance208.ForeColor = System.Drawing.Color.Black
        Me.GridCargaSuImpo.DisplayLayout.Override.SelectedCellAppearance = Appearance208
        Appearance209.BorderColor = System.Drawing.Color.Transparent
        Appearance209.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance209.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance209.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuImpo.DisplayLayout.Override.SelectedRowAppearance = Appearance209
        Appearance210.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance210.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook16.Appearance = Appearance210
        Appearance211.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook16.AppearanceHorizontal = Appearance211
        Appearance212.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance212.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook16.AppearanceVertical = Appearance212
        Appearance213.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook16.TrackAppearanceHorizontal = Appearance213
        Appearance214.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance214.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook16.TrackAppearanceVertical = Appearance214
        Me.GridCargaSuImpo.DisplayLayout.ScrollBarLook = ScrollBarLook16
        Me.GridCargaSuImpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridCargaSuImpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridCargaSuImpo.DisplayLayout.UseFixedHeaders = True
        Me.GridCargaSuImpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridCargaSuImpo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridCargaSuImpo.Location = New System.Drawing.Point(0, 30)
        Me.GridCargaSuImpo.Name = "GridCargaSuImpo"
        Me.GridCargaSuImpo.Size = New System.Drawing.Size(721, 180)
        Me.GridCargaSuImpo.TabIndex = 83
        Me.GridCargaSuImpo.Text = "Carga General"
        Me.GridCargaSuImpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'CARGASUIMPOBindingSource
        '
        Me.CARGASUIMPOBindingSource.DataMember = "CARGASUIMPO"
        Me.CARGASUIMPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraTabPageControl34
        '
        Me.UltraTabPageControl34.Controls.Add(Me.btnEditarContenedorImpo)
        Me.UltraTabPageControl34.Controls.Add(Me.btnAgregarContenedoresImpo)
        Me.UltraTabPageControl34.Controls.Add(Me.btnBorrarContenedoresImpo)
        Me.UltraTabPageControl34.Controls.Add(Me.UltraButton8)
        Me.UltraTabPageControl34.Controls.Add(Me.GridContenedoresImpo)
        Me.UltraTabPageControl34.Controls.Add(Me.UltraButton73)
        Me.UltraTabPageControl34.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl34.Name = "UltraTabPageControl34"
        Me.UltraTabPageControl34.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarContenedorImpo
        '
        Me.btnEditarContenedorImpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarContenedorImpo.Name = "btnEditarContenedorImpo"
        Me.btnEditarContenedorImpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarContenedorImpo.TabIndex = 111
        Me.btnEditarContenedorImpo.Text = "Editar"
        '
        'btnAgregarContenedoresImpo
        '
        Appearance148.BackColor = System.Drawing.Color.Gainsboro
        Appearance148.Image = My.Resources.Resources.boton_agregar_16
        Appearance148.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarContenedoresImpo.Appearance = Appearance148
        Me.btnAgregarContenedoresImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopupSoftBorderless
        Me.btnAgregarContenedoresImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarContenedoresImpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarContenedoresImpo.Name = "btnAgregarContenedoresImpo"
        Me.btnAgregarContenedoresImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarContenedoresImpo.TabIndex = 110
        UltraToolTipInfo15.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_"">Permite Agregar la relación de Contenedore" & _
    "s</span>"
        UltraToolTipInfo15.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarContenedoresImpo, UltraToolTipInfo15)
        '
        'btnBorrarContenedoresImpo
        '
        Appearance149.BackColor = System.Drawing.Color.Gainsboro
        Appearance149.Image = My.Resources.Resources.boton_quitar_16
        Appearance149.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarContenedoresImpo.Appearance = Appearance149
        Me.btnBorrarContenedoresImpo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopupSoftBorderless
        Me.btnBorrarContenedoresImpo.Enabled = False
        Me.btnBorrarContenedoresImpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarContenedoresImpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarContenedoresImpo.Name = "btnBorrarContenedoresImpo"
        Me.btnBorrarContenedoresImpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarContenedoresImpo.TabIndex = 109
        '
        'UltraButton8
        '
        Appearance150.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton8.Appearance = Appearance150
        Me.UltraButton8.ButtonStyle = Infragistics.Win.UIElementButtonStyle.PopupSoftBorderless
        Me.UltraButton8.Enabled = False
        Me.UltraButton8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton8.Location = New System.Drawing.Point(439, 260)
        Me.UltraButton8.Name = "UltraButton8"
        Me.UltraButton8.Size = New System.Drawing.Size(143, 25)
        Me.UltraButton8.TabIndex = 107
        Me.UltraButton8.Text = "Borrar"
        '
        'GridContenedoresImpo
        '
        Me.GridContenedoresImpo.DataSource = Me.CONTENEDORESIMPOBindingSource
        Appearance151.BackColor = System.Drawing.Color.White
        Appearance151.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance151.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridContenedoresImpo.DisplayLayout.AddNewBox.Appearance = Appearance151
        Me.GridContenedoresImpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance152.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance152.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance152.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance152.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresImpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance152
        Me.GridContenedoresImpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridContenedoresImpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance153.BackColor = System.Drawing.Color.White
        Me.GridContenedoresImpo.DisplayLayout.Appearance = Appearance153
        UltraGridColumn899.Header.VisiblePosition = 0
        UltraGridColumn899.Hidden = True
        UltraGridColumn900.Header.VisiblePosition = 1
        UltraGridColumn900.Hidden = True
        UltraGridColumn901.Header.VisiblePosition = 2
        UltraGridColumn901.Hidden = True
        UltraGridColumn902.Header.VisiblePosition = 6
        UltraGridColumn903.Header.VisiblePosition = 4
        UltraGridColumn904.Header.VisiblePosition = 8
        UltraGridColumn906.Header.VisiblePosition = 7
        UltraGridColumn907.Header.VisiblePosition = 5
        UltraGridColumn908.Header.VisiblePosition = 10
        UltraGridColumn909.Header.VisiblePosition = 3
        UltraGridColumn910.Header.VisiblePosition = 11
        UltraGridColumn911.Header.VisiblePosition = 12
        UltraGridColumn911.Hidden = True
        UltraGridColumn912.Header.VisiblePosition = 13
        UltraGridColumn912.Hidden = True
        UltraGridColumn913.Header.VisiblePosition = 14
        UltraGridColumn913.Hidden = True
        UltraGridColumn914.Header.VisiblePosition = 9
        UltraGridColumn915.Header.VisiblePosition = 15
        UltraGridBand52.Columns.AddRange(New Object() {UltraGridColumn899, UltraGridColumn900, UltraGridColumn901, UltraGridColumn902, UltraGridColumn903, UltraGridColumn904, UltraGridColumn906, UltraGridColumn907, UltraGridColumn908, UltraGridColumn909, UltraGridColumn910, UltraGridColumn911, UltraGridColumn912, UltraGridColumn913, UltraGridColumn914, UltraGridColumn915})
        ColumnHeader2.Header.VisiblePosition = 0
        ColumnHeader3.Header.VisiblePosition = 1
        ColumnHeader4.Header.VisiblePosition = 2
        UltraGridColumn916.Header.VisiblePosition = 3
        UltraGridColumn917.Header.VisiblePosition = 4
        UltraGridBand51.Columns.AddRange(New Object() {ColumnHeader2, ColumnHeader3, ColumnHeader4, UltraGridColumn916, UltraGridColumn917})
        Me.GridContenedoresImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand52)
        Me.GridContenedoresImpo.DisplayLayout.BandsSerializer.Add(UltraGridBand51)
        Appearance154.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance154.FontData.Name = "Trebuchet MS"
        Appearance154.FontData.SizeInPoints = 9.0!
        Appearance154.ForeColor = System.Drawing.Color.White
        Appearance154.TextHAlignAsString = "Right"
        Me.GridContenedoresImpo.DisplayLayout.CaptionAppearance = Appearance154
        Me.GridContenedoresImpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridContenedoresImpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridContenedoresImpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridContenedoresImpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridContenedoresImpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridContenedoresImpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridContenedoresImpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridContenedoresImpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance155.FontData.BoldAsString = "True"
        Appearance155.FontData.Name = "Trebuchet MS"
        Appearance155.FontData.SizeInPoints = 10.0!
        Appearance155.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance155.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance155.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresImpo.DisplayLayout.GroupByBox.Appearance = Appearance155
        Me.GridContenedoresImpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridContenedoresImpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridContenedoresImpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridContenedoresImpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridContenedoresImpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridContenedoresImpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridContenedoresImpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridContenedoresImpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridContenedoresImpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridContenedoresImpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridContenedoresImpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridContenedoresImpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridContenedoresImpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance156.BackColor = System.Drawing.Color.Transparent
        Me.GridContenedoresImpo.DisplayLayout.Override.CardAreaAppearance = Appearance156
        Appearance157.BorderColor = System.Drawing.Color.Transparent
        Appearance157.FontData.Name = "Verdana"
        Me.GridContenedoresImpo.DisplayLayout.Override.CellAppearance = Appearance157
        Appearance158.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance158.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance158.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresImpo.DisplayLayout.Override.CellButtonAppearance = Appearance158
        Me.GridContenedoresImpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance159.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridContenedoresImpo.DisplayLayout.Override.FilterCellAppearance = Appearance159
    End Sub

End Class
