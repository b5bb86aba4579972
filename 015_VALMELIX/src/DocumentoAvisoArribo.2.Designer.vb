Partial Class documentoAvisoArribo
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand52 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NAVIERAS", -1)
        Dim UltraGridColumn301 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAVIERA")
        Dim UltraGridColumn302 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_NAVIERA", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn303 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SIP_NAVIERA")
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand53 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NAVIERAS_SELECT", -1)
        Dim UltraGridColumn304 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAVIERA")
        Dim UltraGridColumn305 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_NAVIERA", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn306 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SIP_NAVIERA")
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand54 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ARCHIVOS_SELECT", -1)
        Dim UltraGridColumn307 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn308 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim UltraGridColumn309 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPO")
        Dim UltraGridColumn310 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn311 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ARCHIVO")
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo28 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Agregar Certificado del Buque", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim UltraToolTipInfo29 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Agregar Manifiesto de Carga", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim UltraToolTipInfo30 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Agregar Shipparticulars del Buque", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.Default)
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gridSeleccion_Maniobrista.DisplayLayout.MaxColScrollRegions = 1
        Me.gridSeleccion_Maniobrista.DisplayLayout.MaxRowScrollRegions = 1
        Appearance104.BackColor = System.Drawing.SystemColors.Window
        Appearance104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.ActiveCellAppearance = Appearance104
        Appearance106.BackColor = System.Drawing.SystemColors.Highlight
        Appearance106.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.ActiveRowAppearance = Appearance106
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance107.BackColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.CardAreaAppearance = Appearance107
        Appearance100.BorderColor = System.Drawing.Color.Silver
        Appearance100.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.CellAppearance = Appearance100
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.CellPadding = 0
        Appearance103.BackColor = System.Drawing.SystemColors.Control
        Appearance103.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance103.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance103.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance103.BorderColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.GroupByRowAppearance = Appearance103
        Appearance101.TextHAlignAsString = "Left"
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.HeaderAppearance = Appearance101
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance102.BackColor = System.Drawing.SystemColors.Window
        Appearance102.BorderColor = System.Drawing.Color.Silver
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.RowAppearance = Appearance102
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance105.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridSeleccion_Maniobrista.DisplayLayout.Override.TemplateAddRowAppearance = Appearance105
        Me.gridSeleccion_Maniobrista.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridSeleccion_Maniobrista.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridSeleccion_Maniobrista.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridSeleccion_Maniobrista.Location = New System.Drawing.Point(301, 3)
        Me.gridSeleccion_Maniobrista.Name = "gridSeleccion_Maniobrista"
        Me.gridSeleccion_Maniobrista.Size = New System.Drawing.Size(192, 113)
        Me.gridSeleccion_Maniobrista.TabIndex = 3
        Me.gridSeleccion_Maniobrista.Tag = ""
        Me.gridSeleccion_Maniobrista.Text = "Maniobrista"
        '
        'MANSELECTBindingSource
        '
        Me.MANSELECTBindingSource.DataMember = "MAN_SELECT"
        Me.MANSELECTBindingSource.DataSource = Me.DS_AuxDoctoAvisoArribo
        '
        'btnManIzquierda
        '
        Me.btnManIzquierda.Location = New System.Drawing.Point(227, 53)
        Me.btnManIzquierda.Name = "btnManIzquierda"
        Me.btnManIzquierda.Size = New System.Drawing.Size(45, 25)
        Me.btnManIzquierda.TabIndex = 2
        Me.btnManIzquierda.Text = "<"
        '
        'btnManDerecha
        '
        Me.btnManDerecha.Location = New System.Drawing.Point(227, 22)
        Me.btnManDerecha.Name = "btnManDerecha"
        Me.btnManDerecha.Size = New System.Drawing.Size(45, 25)
        Me.btnManDerecha.TabIndex = 1
        Me.btnManDerecha.Text = ">"
        '
        'tabPageNavieras
        '
        Me.tabPageNavieras.Controls.Add(Me.gridNaviera)
        Me.tabPageNavieras.Controls.Add(Me.gridSeleccion_Naviera)
        Me.tabPageNavieras.Controls.Add(Me.btnNavIzquierda)
        Me.tabPageNavieras.Controls.Add(Me.btnNavDerecha)
        Me.tabPageNavieras.Location = New System.Drawing.Point(1, 22)
        Me.tabPageNavieras.Name = "tabPageNavieras"
        Me.tabPageNavieras.Size = New System.Drawing.Size(506, 119)
        '
        'gridNaviera
        '
        Me.gridNaviera.DataSource = Me.NAVIERASBindingSource
        Appearance89.BackColor = System.Drawing.SystemColors.Window
        Appearance89.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridNaviera.DisplayLayout.Appearance = Appearance89
        UltraGridColumn301.Header.VisiblePosition = 0
        UltraGridColumn301.Hidden = True
        UltraGridColumn302.Header.VisiblePosition = 1
        UltraGridColumn302.Width = 184
        UltraGridColumn303.Header.VisiblePosition = 2
        UltraGridColumn303.Hidden = True
        UltraGridBand52.Columns.AddRange(New Object() {UltraGridColumn301, UltraGridColumn302, UltraGridColumn303})
        Me.gridNaviera.DisplayLayout.BandsSerializer.Add(UltraGridBand52)
        Me.gridNaviera.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridNaviera.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance117.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance117.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance117.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance117.BorderColor = System.Drawing.SystemColors.Window
        Me.gridNaviera.DisplayLayout.GroupByBox.Appearance = Appearance117
        Appearance118.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridNaviera.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance118
        Me.gridNaviera.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance119.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance119.BackColor2 = System.Drawing.SystemColors.Control
        Appearance119.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance119.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridNaviera.DisplayLayout.GroupByBox.PromptAppearance = Appearance119
        Me.gridNaviera.DisplayLayout.MaxColScrollRegions = 1
        Me.gridNaviera.DisplayLayout.MaxRowScrollRegions = 1
        Appearance120.BackColor = System.Drawing.SystemColors.Window
        Appearance120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridNaviera.DisplayLayout.Override.ActiveCellAppearance = Appearance120
        Appearance121.BackColor = System.Drawing.SystemColors.Highlight
        Appearance121.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridNaviera.DisplayLayout.Override.ActiveRowAppearance = Appearance121
        Me.gridNaviera.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridNaviera.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridNaviera.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance122.BackColor = System.Drawing.SystemColors.Window
        Me.gridNaviera.DisplayLayout.Override.CardAreaAppearance = Appearance122
        Appearance123.BorderColor = System.Drawing.Color.Silver
        Appearance123.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridNaviera.DisplayLayout.Override.CellAppearance = Appearance123
        Me.gridNaviera.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridNaviera.DisplayLayout.Override.CellPadding = 0
        Me.gridNaviera.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance124.BackColor = System.Drawing.SystemColors.Control
        Appearance124.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance124.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance124.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance124.BorderColor = System.Drawing.SystemColors.Window
        Me.gridNaviera.DisplayLayout.Override.GroupByRowAppearance = Appearance124
        Appearance125.TextHAlignAsString = "Left"
        Me.gridNaviera.DisplayLayout.Override.HeaderAppearance = Appearance125
        Me.gridNaviera.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridNaviera.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance126.BackColor = System.Drawing.SystemColors.Window
        Appearance126.BorderColor = System.Drawing.Color.Silver
        Me.gridNaviera.DisplayLayout.Override.RowAppearance = Appearance126
        Me.gridNaviera.DisplayLayout.Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand
        Me.gridNaviera.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance127.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridNaviera.DisplayLayout.Override.TemplateAddRowAppearance = Appearance127
        Me.gridNaviera.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridNaviera.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridNaviera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridNaviera.Location = New System.Drawing.Point(10, 3)
        Me.gridNaviera.Name = "gridNaviera"
        Me.gridNaviera.Size = New System.Drawing.Size(192, 113)
        Me.gridNaviera.TabIndex = 0
        Me.gridNaviera.Text = "Maniobrista"
        '
        'NAVIERASBindingSource
        '
        Me.NAVIERASBindingSource.DataMember = "NAVIERAS"
        Me.NAVIERASBindingSource.DataSource = Me.Catalogos
        Me.NAVIERASBindingSource.Filter = "SIP_NAVIERA <> 0"
        '
        'gridSeleccion_Naviera
        '
        Me.gridSeleccion_Naviera.DataSource = Me.NAVIERASSELECTBindingSource
        Appearance140.BackColor = System.Drawing.SystemColors.Window
        Appearance140.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridSeleccion_Naviera.DisplayLayout.Appearance = Appearance140
        UltraGridColumn304.Header.VisiblePosition = 0
        UltraGridColumn304.Hidden = True
        UltraGridColumn305.Header.VisiblePosition = 1
        UltraGridColumn305.Width = 186
        UltraGridColumn306.Header.VisiblePosition = 2
        UltraGridColumn306.Hidden = True
        UltraGridBand53.Columns.AddRange(New Object() {UltraGridColumn304, UltraGridColumn305, UltraGridColumn306})
        Me.gridSeleccion_Naviera.DisplayLayout.BandsSerializer.Add(UltraGridBand53)
        Me.gridSeleccion_Naviera.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridSeleccion_Naviera.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance141.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance141.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance141.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance141.BorderColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Naviera.DisplayLayout.GroupByBox.Appearance = Appearance141
        Appearance142.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridSeleccion_Naviera.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance142
        Me.gridSeleccion_Naviera.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance143.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance143.BackColor2 = System.Drawing.SystemColors.Control
        Appearance143.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance143.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridSeleccion_Naviera.DisplayLayout.GroupByBox.PromptAppearance = Appearance143
        Me.gridSeleccion_Naviera.DisplayLayout.MaxColScrollRegions = 1
        Me.gridSeleccion_Naviera.DisplayLayout.MaxRowScrollRegions = 1
        Appearance144.BackColor = System.Drawing.SystemColors.Window
        Appearance144.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridSeleccion_Naviera.DisplayLayout.Override.ActiveCellAppearance = Appearance144
        Appearance145.BackColor = System.Drawing.SystemColors.Highlight
        Appearance145.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridSeleccion_Naviera.DisplayLayout.Override.ActiveRowAppearance = Appearance145
        Me.gridSeleccion_Naviera.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridSeleccion_Naviera.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance146.BackColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Naviera.DisplayLayout.Override.CardAreaAppearance = Appearance146
        Appearance147.BorderColor = System.Drawing.Color.Silver
        Appearance147.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridSeleccion_Naviera.DisplayLayout.Override.CellAppearance = Appearance147
        Me.gridSeleccion_Naviera.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridSeleccion_Naviera.DisplayLayout.Override.CellPadding = 0
        Appearance148.BackColor = System.Drawing.SystemColors.Control
        Appearance148.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance148.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance148.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance148.BorderColor = System.Drawing.SystemColors.Window
        Me.gridSeleccion_Naviera.DisplayLayout.Override.GroupByRowAppearance = Appearance148
        Appearance149.TextHAlignAsString = "Left"
        Me.gridSeleccion_Naviera.DisplayLayout.Override.HeaderAppearance = Appearance149
        Me.gridSeleccion_Naviera.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridSeleccion_Naviera.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance150.BackColor = System.Drawing.SystemColors.Window
        Appearance150.BorderColor = System.Drawing.Color.Silver
        Me.gridSeleccion_Naviera.DisplayLayout.Override.RowAppearance = Appearance150
        Me.gridSeleccion_Naviera.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance151.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridSeleccion_Naviera.DisplayLayout.Override.TemplateAddRowAppearance = Appearance151
        Me.gridSeleccion_Naviera.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridSeleccion_Naviera.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridSeleccion_Naviera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridSeleccion_Naviera.Location = New System.Drawing.Point(301, 3)
        Me.gridSeleccion_Naviera.Name = "gridSeleccion_Naviera"
        Me.gridSeleccion_Naviera.Size = New System.Drawing.Size(192, 113)
        Me.gridSeleccion_Naviera.TabIndex = 3
        Me.gridSeleccion_Naviera.Tag = ""
        Me.gridSeleccion_Naviera.Text = "Maniobrista"
        '
        'NAVIERASSELECTBindingSource
        '
        Me.NAVIERASSELECTBindingSource.DataMember = "NAVIERAS_SELECT"
        Me.NAVIERASSELECTBindingSource.DataSource = Me.DS_AuxDoctoAvisoArribo
        '
        'btnNavIzquierda
        '
        Me.btnNavIzquierda.Location = New System.Drawing.Point(227, 53)
        Me.btnNavIzquierda.Name = "btnNavIzquierda"
        Me.btnNavIzquierda.Size = New System.Drawing.Size(45, 25)
        Me.btnNavIzquierda.TabIndex = 2
        Me.btnNavIzquierda.Text = "<"
        '
        'btnNavDerecha
        '
        Me.btnNavDerecha.Location = New System.Drawing.Point(227, 22)
        Me.btnNavDerecha.Name = "btnNavDerecha"
        Me.btnNavDerecha.Size = New System.Drawing.Size(45, 25)
        Me.btnNavDerecha.TabIndex = 1
        Me.btnNavDerecha.Text = ">"
        '
        'tabPageAnexos
        '
        Me.tabPageAnexos.Controls.Add(Me.gridArchivos)
        Me.tabPageAnexos.Controls.Add(Me.btnLocalizarArchivoCertificado)
        Me.tabPageAnexos.Controls.Add(Me.btnBorrarArchivo)
        Me.tabPageAnexos.Controls.Add(Me.btnLocalizarArchivoSamm3)
        Me.tabPageAnexos.Controls.Add(Me.btnLocalizarArchivoShipParticulars)
        Me.tabPageAnexos.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabPageAnexos.Name = "tabPageAnexos"
        Me.tabPageAnexos.Size = New System.Drawing.Size(506, 119)
        '
        'gridArchivos
        '
        Me.gridArchivos.DataSource = Me.ARCHIVOSSELECTBindingSource
        Appearance155.BackColor = System.Drawing.SystemColors.Window
        Appearance155.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridArchivos.DisplayLayout.Appearance = Appearance155
        UltraGridColumn307.Header.VisiblePosition = 0
        UltraGridColumn307.Hidden = True
        UltraGridColumn308.Header.VisiblePosition = 1
        UltraGridColumn308.Width = 255
        UltraGridColumn309.Header.VisiblePosition = 3
        UltraGridColumn309.Hidden = True
        UltraGridColumn310.Header.VisiblePosition = 2
        UltraGridColumn310.Width = 127
        UltraGridColumn311.Header.VisiblePosition = 4
        UltraGridColumn311.Hidden = True
        UltraGridBand54.Columns.AddRange(New Object() {UltraGridColumn307, UltraGridColumn308, UltraGridColumn309, UltraGridColumn310, UltraGridColumn311})
        Me.gridArchivos.DisplayLayout.BandsSerializer.Add(UltraGridBand54)
        Me.gridArchivos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridArchivos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance152.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance152.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance152.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance152.BorderColor = System.Drawing.SystemColors.Window
        Me.gridArchivos.DisplayLayout.GroupByBox.Appearance = Appearance152
        Appearance153.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridArchivos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance153
        Me.gridArchivos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance154.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance154.BackColor2 = System.Drawing.SystemColors.Control
        Appearance154.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance154.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridArchivos.DisplayLayout.GroupByBox.PromptAppearance = Appearance154
        Me.gridArchivos.DisplayLayout.MaxColScrollRegions = 1
        Me.gridArchivos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance156.BackColor = System.Drawing.SystemColors.Window
        Appearance156.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridArchivos.DisplayLayout.Override.ActiveCellAppearance = Appearance156
        Appearance157.BackColor = System.Drawing.SystemColors.Highlight
        Appearance157.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridArchivos.DisplayLayout.Override.ActiveRowAppearance = Appearance157
        Me.gridArchivos.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridArchivos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridArchivos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance158.BackColor = System.Drawing.SystemColors.Window
        Me.gridArchivos.DisplayLayout.Override.CardAreaAppearance = Appearance158
        Appearance159.BorderColor = System.Drawing.Color.Silver
        Appearance159.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridArchivos.DisplayLayout.Override.CellAppearance = Appearance159
        Me.gridArchivos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridArchivos.DisplayLayout.Override.CellPadding = 0
        Me.gridArchivos.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
        Appearance160.BackColor = System.Drawing.SystemColors.Control
        Appearance160.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance160.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance160.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance160.BorderColor = System.Drawing.SystemColors.Window
        Me.gridArchivos.DisplayLayout.Override.GroupByRowAppearance = Appearance160
        Appearance161.TextHAlignAsString = "Left"
        Me.gridArchivos.DisplayLayout.Override.HeaderAppearance = Appearance161
        Me.gridArchivos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridArchivos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance162.BackColor = System.Drawing.SystemColors.Window
        Appearance162.BorderColor = System.Drawing.Color.Silver
        Me.gridArchivos.DisplayLayout.Override.RowAppearance = Appearance162
        Me.gridArchivos.DisplayLayout.Override.RowFilterMode = Infragistics.Win.UltraWinGrid.RowFilterMode.AllRowsInBand
        Me.gridArchivos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance163.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridArchivos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance163
        Me.gridArchivos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridArchivos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridArchivos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridArchivos.Location = New System.Drawing.Point(10, 3)
        Me.gridArchivos.Name = "gridArchivos"
        Me.gridArchivos.Size = New System.Drawing.Size(388, 113)
        Me.gridArchivos.TabIndex = 5
        Me.gridArchivos.Text = "Datos de la Operación"
        '
        'ARCHIVOSSELECTBindingSource
        '
        Me.ARCHIVOSSELECTBindingSource.DataMember = "ARCHIVOS_SELECT"
        Me.ARCHIVOSSELECTBindingSource.DataSource = Me.DS_AuxDoctoAvisoArribo
        '
        'btnLocalizarArchivoCertificado
        '
        Me.btnLocalizarArchivoCertificado.Location = New System.Drawing.Point(404, 35)
        Me.btnLocalizarArchivoCertificado.Name = "btnLocalizarArchivoCertificado"
        Me.btnLocalizarArchivoCertificado.Size = New System.Drawing.Size(97, 25)
        Me.btnLocalizarArchivoCertificado.TabIndex = 2
        Me.btnLocalizarArchivoCertificado.Text = "Agregar Cert"
        UltraToolTipInfo28.ToolTipText = "Agregar Certificado del Buque"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnLocalizarArchivoCertificado, UltraToolTipInfo28)
        '
        'btnBorrarArchivo
        '
        Me.btnBorrarArchivo.Location = New System.Drawing.Point(404, 92)
        Me.btnBorrarArchivo.Name = "btnBorrarArchivo"
        Me.btnBorrarArchivo.Size = New System.Drawing.Size(97, 25)
        Me.btnBorrarArchivo.TabIndex = 4
        Me.btnBorrarArchivo.Text = "Eliminar Archivo"
        '
        'btnLocalizarArchivoSamm3
        '
        Me.btnLocalizarArchivoSamm3.Location = New System.Drawing.Point(404, 64)
        Me.btnLocalizarArchivoSamm3.Name = "btnLocalizarArchivoSamm3"
        Me.btnLocalizarArchivoSamm3.Size = New System.Drawing.Size(97, 25)
        Me.btnLocalizarArchivoSamm3.TabIndex = 3
        Me.btnLocalizarArchivoSamm3.Text = "Agregar Samm3"
        UltraToolTipInfo29.ToolTipText = "Agregar Manifiesto de Carga"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnLocalizarArchivoSamm3, UltraToolTipInfo29)
        '
        'btnLocalizarArchivoShipParticulars
        '
        Me.btnLocalizarArchivoShipParticulars.Location = New System.Drawing.Point(404, 7)
        Me.btnLocalizarArchivoShipParticulars.Name = "btnLocalizarArchivoShipParticulars"
        Me.btnLocalizarArchivoShipParticulars.Size = New System.Drawing.Size(97, 25)
        Me.btnLocalizarArchivoShipParticulars.TabIndex = 1
        Me.btnLocalizarArchivoShipParticulars.Text = "Agregar Shipp"
        UltraToolTipInfo30.ToolTipText = "Agregar Shipparticulars del Buque"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnLocalizarArchivoShipParticulars, UltraToolTipInfo30)
        '
        'tabPageRemolquePilotoObs
        '
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.lblComentariosGenerales)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.lblPilotos)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.lblRemolcadores)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.txtIdPiloto)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.txtIdRemolcador)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.txtObservaciones)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.btnBuscarPilotos)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.txtNombrePilotos)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.btnBuscarRemolcadores)
        Me.tabPageRemolquePilotoObs.Controls.Add(Me.txtNombreRemolcador)
        Me.tabPageRemolquePilotoObs.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabPageRemolquePilotoObs.Name = "tabPageRemolquePilotoObs"
        Me.tabPageRemolquePilotoObs.Size = New System.Drawing.Size(506, 119)
        '
        'lblComentariosGenerales
        '
        Appearance59.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblComentariosGenerales.Appearance = Appearance59
        Me.lblComentariosGenerales.AutoSize = True
        Me.lblComentariosGenerales.Location = New System.Drawing.Point(24, 67)
        Me.lblComentariosGenerales.Name = "lblComentariosGenerales"
        Me.lblComentariosGenerales.Size = New System.Drawing.Size(68, 14)
        Me.lblComentariosGenerales.TabIndex = 29
        Me.lblComentariosGenerales.Text = "Comentarios"
        '
        'lblPilotos
        '
        Appearance60.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblPilotos.Appearance = Appearance60
        Me.lblPilotos.AutoSize = True
        Me.lblPilotos.Location = New System.Drawing.Point(24, 44)
        Me.lblPilotos.Name = "lblPilotos"
        Me.lblPilotos.Size = New System.Drawing.Size(87, 14)
        Me.lblPilotos.TabIndex = 28
        Me.lblPilotos.Text = "Empresa Pilotos"
        '
        'lblRemolcadores
        '
        Appearance61.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblRemolcadores.Appearance = Appearance61
        Me.lblRemolcadores.AutoSize = True
        Me.lblRemolcadores.Location = New System.Drawing.Point(24, 22)
        Me.lblRemolcadores.Name = "lblRemolcadores"
        Me.lblRemolcadores.Size = New System.Drawing.Size(126, 14)
        Me.lblRemolcadores.TabIndex = 27
        Me.lblRemolcadores.Text = "Empresa Remolcadores"
        '
        'txtIdPiloto
        '
        Me.txtIdPiloto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdPiloto.Location = New System.Drawing.Point(161, 37)
        Me.txtIdPiloto.Name = "txtIdPiloto"
        Me.txtIdPiloto.Size = New System.Drawing.Size(30, 21)
        Me.txtIdPiloto.TabIndex = 2
        Me.txtIdPiloto.Text = "UltraTextEditor1"
        Me.txtIdPiloto.Visible = False
        '
        'txtIdRemolcador
        '
        Me.txtIdRemolcador.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIdRemolcador.Location = New System.Drawing.Point(161, 15)
        Me.txtIdRemolcador.Name = "txtIdRemolcador"
        Me.txtIdRemolcador.Size = New System.Drawing.Size(30, 21)
        Me.txtIdRemolcador.TabIndex = 0
        Me.txtIdRemolcador.Text = "UltraTextEditor1"
        Me.txtIdRemolcador.Visible = False
        '
        'txtObservaciones
        '
        Me.txtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservaciones.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtObservaciones.Location = New System.Drawing.Point(161, 60)
        Me.txtObservaciones.MaxLength = 500
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtObservaciones.Size = New System.Drawing.Size(261, 39)
        Me.txtObservaciones.TabIndex = 7
        Me.txtObservaciones.Text = "ULTRATEXTEDITOR7"
        '
        'btnBuscarPilotos
        '
        Me.btnBuscarPilotos.Location = New System.Drawing.Point(398, 37)
        Me.btnBuscarPilotos.Name = "btnBuscarPilotos"
        Me.btnBuscarPilotos.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarPilotos.TabIndex = 6
        Me.btnBuscarPilotos.Text = "?"
        '
        'txtNombrePilotos
        '
        Me.txtNombrePilotos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombrePilotos.Location = New System.Drawing.Point(161, 37)
        Me.txtNombrePilotos.Name = "txtNombrePilotos"
        Me.txtNombrePilotos.Size = New System.Drawing.Size(231, 21)
        Me.txtNombrePilotos.TabIndex = 5
        Me.txtNombrePilotos.Text = "UltraTextEditor6"
        '
        'btnBuscarRemolcadores
        '
        Me.btnBuscarRemolcadores.Location = New System.Drawing.Point(398, 15)
        Me.btnBuscarRemolcadores.Name = "btnBuscarRemolcadores"
        Me.btnBuscarRemolcadores.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarRemolcadores.TabIndex = 3
        Me.btnBuscarRemolcadores.Text = "?"
        '
        'txtNombreRemolcador
        '
        Me.txtNombreRemolcador.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombreRemolcador.Location = New System.Drawing.Point(161, 15)
        Me.txtNombreRemolcador.Name = "txtNombreRemolcador"
        Me.txtNombreRemolcador.Size = New System.Drawing.Size(231, 21)
        Me.txtNombreRemolcador.TabIndex = 1
        Me.txtNombreRemolcador.Text = "UltraTextEditor5"
        '
        'tabPageMotivoCancelacion
        '
        Me.tabPageMotivoCancelacion.Controls.Add(Me.lblWarningMessage)
        Me.tabPageMotivoCancelacion.Controls.Add(Me.lblMotivoDeCancelacion)
        Me.tabPageMotivoCancelacion.Controls.Add(Me.txtMotivoDeCancelacion)
        Me.tabPageMotivoCancelacion.Location = New System.Drawing.Point(-10000, -10000)
        Me.tabPageMotivoCancelacion.Name = "tabPageMotivoCancelacion"
        Me.tabPageMotivoCancelacion.Size = New System.Drawing.Size(506, 119)
        '
        'lblWarningMessage
        '
        Me.lblWarningMessage.Anchor = System.Windows.Forms.AnchorStyles.None
        Appearance62.BackColor = System.Drawing.Color.Transparent
        Appearance62.BackColor2 = System.Drawing.Color.White
        Appearance62.ForeColor = System.Drawing.Color.Gray
        Me.lblWarningMessage.Appearance = Appearance62
        Me.lblWarningMessage.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.lblWarningMessage.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.RaisedSoft
        Me.lblWarningMessage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance63.BackColor = System.Drawing.Color.GreenYellow
        Appearance63.FontData.ItalicAsString = "True"
        Appearance63.ForeColor = System.Drawing.Color.Red
        Me.lblWarningMessage.HotTrackAppearance = Appearance63
        Me.lblWarningMessage.Location = New System.Drawing.Point(6, 93)
        Me.lblWarningMessage.Name = "lblWarningMessage"
        Me.lblWarningMessage.Size = New System.Drawing.Size(487, 19)
        Me.lblWarningMessage.TabIndex = 38
        Me.lblWarningMessage.Text = "!"
        Me.lblWarningMessage.Visible = False
        '
        'lblMotivoDeCancelacion
        '
        Appearance64.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.lblMotivoDeCancelacion.Appearance = Appearance64
        Me.lblMotivoDeCancelacion.Location = New System.Drawing.Point(6, 26)
        Me.lblMotivoDeCancelacion.Name = "lblMotivoDeCancelacion"
        Me.lblMotivoDeCancelacion.Size = New System.Drawing.Size(128, 29)
        Me.lblMotivoDeCancelacion.TabIndex = 31
        Me.lblMotivoDeCancelacion.Text = "Motivo de Cancelación del Buque"
        '
        'txtMotivoDeCancelacion
        '
        Me.txtMotivoDeCancelacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtMotivoDeCancelacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMotivoDeCancelacion.Location = New System.Drawing.Point(140, 15)
        Me.txtMotivoDeCancelacion.MaxLength = 500
        Me.txtMotivoDeCancelacion.Multiline = True
        Me.txtMotivoDeCancelacion.Name = "txtMotivoDeCancelacion"
        Me.txtMotivoDeCancelacion.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMotivoDeCancelacion.Size = New System.Drawing.Size(353, 72)
        Me.txtMotivoDeCancelacion.TabIndex = 30
        Me.txtMotivoDeCancelacion.Text = "ULTRATEXTEDITOR7"
    End Sub

End Class
