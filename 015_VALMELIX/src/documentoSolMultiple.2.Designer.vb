Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Partial Class documentoSolMultiple
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim UltraGridBand26 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOS", -1)
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACRONIMO")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RAZONSOCIAL")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand25 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("RECINTOS", -1)
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CLAVE")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ACRONIMO")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RAZONSOCIAL")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Localice y seleccione su Representante", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre del Empleado Aduanal", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo8 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Localice y seleccione su Empleado Aduanal", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo7 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("DC del Empleado Aduanal (Númerico)", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Número de Patente", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Dirección del Cliente", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Nombre dle Cliente", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Rfc del Cliente", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand23 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOLMULTIPLEALMACEN", -1)
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NidPadre")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ptda")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Mov")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cve_Concepto")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Mov")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Almacen")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Area")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Muelle")
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Maniobrista")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Almacen")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Area")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Muelle")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Maniobrista")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Procesado")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraGridColumn86
        '
        UltraGridColumn86.Header.VisiblePosition = 0
        UltraGridColumn86.Hidden = True
        UltraGridColumn86.Width = 42
        '
        'UltraGridColumn87
        '
        UltraGridColumn87.Header.VisiblePosition = 1
        UltraGridColumn87.Hidden = True
        UltraGridColumn87.Width = 80
        '
        'UltraGridColumn88
        '
        UltraGridColumn88.Header.VisiblePosition = 2
        UltraGridColumn88.Width = 340
        '
        'UltraGridColumn89
        '
        UltraGridColumn89.Header.VisiblePosition = 3
        UltraGridColumn89.Hidden = True
        UltraGridBand26.Columns.AddRange(New Object() {UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89})
        Me.cmbRecintoDestino.DisplayLayout.BandsSerializer.Add(UltraGridBand26)
        Me.cmbRecintoDestino.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintoDestino.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance25.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance25.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoDestino.DisplayLayout.GroupByBox.Appearance = Appearance25
        Appearance26.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecintoDestino.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance26
        Me.cmbRecintoDestino.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance27.BackColor2 = System.Drawing.SystemColors.Control
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecintoDestino.DisplayLayout.GroupByBox.PromptAppearance = Appearance27
        Me.cmbRecintoDestino.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbRecintoDestino.DisplayLayout.MaxRowScrollRegions = 1
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbRecintoDestino.DisplayLayout.Override.ActiveCellAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.SystemColors.Highlight
        Appearance29.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbRecintoDestino.DisplayLayout.Override.ActiveRowAppearance = Appearance29
        Me.cmbRecintoDestino.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintoDestino.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance30.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoDestino.DisplayLayout.Override.CardAreaAppearance = Appearance30
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Appearance31.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbRecintoDestino.DisplayLayout.Override.CellAppearance = Appearance31
        Me.cmbRecintoDestino.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbRecintoDestino.DisplayLayout.Override.CellPadding = 0
        Appearance32.BackColor = System.Drawing.SystemColors.Control
        Appearance32.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance32.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance32.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoDestino.DisplayLayout.Override.GroupByRowAppearance = Appearance32
        Appearance33.TextHAlignAsString = "Left"
        Me.cmbRecintoDestino.DisplayLayout.Override.HeaderAppearance = Appearance33
        Me.cmbRecintoDestino.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbRecintoDestino.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance34.BackColor = System.Drawing.SystemColors.Window
        Appearance34.BorderColor = System.Drawing.Color.Silver
        Me.cmbRecintoDestino.DisplayLayout.Override.RowAppearance = Appearance34
        Me.cmbRecintoDestino.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance35.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbRecintoDestino.DisplayLayout.Override.TemplateAddRowAppearance = Appearance35
        Me.cmbRecintoDestino.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbRecintoDestino.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbRecintoDestino.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbRecintoDestino.DisplayMember = "RAZONSOCIAL"
        Me.cmbRecintoDestino.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.cmbRecintoDestino.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRecintoDestino.Location = New System.Drawing.Point(139, 88)
        Me.cmbRecintoDestino.Name = "cmbRecintoDestino"
        Me.cmbRecintoDestino.Size = New System.Drawing.Size(352, 22)
        Me.cmbRecintoDestino.TabIndex = 1
        Me.cmbRecintoDestino.ValueMember = "CLAVE"
        '
        'RECINTOSBindingSource
        '
        Me.RECINTOSBindingSource.DataMember = "RECINTOS"
        Me.RECINTOSBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbRecintoOrigen
        '
        Me.cmbRecintoOrigen.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmbRecintoOrigen.DataSource = Me.RECINTOSBindingSource
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.cmbRecintoOrigen.DisplayLayout.Appearance = Appearance24
        '
        'UltraGridColumn82
        '
        UltraGridColumn82.Header.VisiblePosition = 0
        UltraGridColumn82.Hidden = True
        UltraGridColumn82.Width = 42
        '
        'UltraGridColumn83
        '
        UltraGridColumn83.Header.VisiblePosition = 1
        UltraGridColumn83.Hidden = True
        UltraGridColumn83.Width = 80
        '
        'UltraGridColumn84
        '
        UltraGridColumn84.Header.VisiblePosition = 2
        UltraGridColumn84.Width = 340
        '
        'UltraGridColumn85
        '
        UltraGridColumn85.Header.VisiblePosition = 3
        UltraGridColumn85.Hidden = True
        UltraGridBand25.Columns.AddRange(New Object() {UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85})
        Me.cmbRecintoOrigen.DisplayLayout.BandsSerializer.Add(UltraGridBand25)
        Me.cmbRecintoOrigen.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.cmbRecintoOrigen.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance9.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance9.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoOrigen.DisplayLayout.GroupByBox.Appearance = Appearance9
        Appearance10.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecintoOrigen.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance10
        Me.cmbRecintoOrigen.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance11.BackColor2 = System.Drawing.SystemColors.Control
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmbRecintoOrigen.DisplayLayout.GroupByBox.PromptAppearance = Appearance11
        Me.cmbRecintoOrigen.DisplayLayout.MaxColScrollRegions = 1
        Me.cmbRecintoOrigen.DisplayLayout.MaxRowScrollRegions = 1
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmbRecintoOrigen.DisplayLayout.Override.ActiveCellAppearance = Appearance12
        Appearance13.BackColor = System.Drawing.SystemColors.Highlight
        Appearance13.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmbRecintoOrigen.DisplayLayout.Override.ActiveRowAppearance = Appearance13
        Me.cmbRecintoOrigen.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.cmbRecintoOrigen.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoOrigen.DisplayLayout.Override.CardAreaAppearance = Appearance14
        Appearance15.BorderColor = System.Drawing.Color.Silver
        Appearance15.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.cmbRecintoOrigen.DisplayLayout.Override.CellAppearance = Appearance15
        Me.cmbRecintoOrigen.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.cmbRecintoOrigen.DisplayLayout.Override.CellPadding = 0
        Appearance16.BackColor = System.Drawing.SystemColors.Control
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.cmbRecintoOrigen.DisplayLayout.Override.GroupByRowAppearance = Appearance16
        Appearance17.TextHAlignAsString = "Left"
        Me.cmbRecintoOrigen.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.cmbRecintoOrigen.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmbRecintoOrigen.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Me.cmbRecintoOrigen.DisplayLayout.Override.RowAppearance = Appearance18
        Me.cmbRecintoOrigen.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmbRecintoOrigen.DisplayLayout.Override.TemplateAddRowAppearance = Appearance19
        Me.cmbRecintoOrigen.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.cmbRecintoOrigen.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmbRecintoOrigen.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmbRecintoOrigen.DisplayMember = "RAZONSOCIAL"
        Me.cmbRecintoOrigen.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.cmbRecintoOrigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRecintoOrigen.Location = New System.Drawing.Point(139, 40)
        Me.cmbRecintoOrigen.Name = "cmbRecintoOrigen"
        Me.cmbRecintoOrigen.Size = New System.Drawing.Size(352, 22)
        Me.cmbRecintoOrigen.TabIndex = 0
        Me.cmbRecintoOrigen.ValueMember = "CLAVE"
        '
        'lblRecintoOrigen
        '
        Me.lblRecintoOrigen.BackColor = System.Drawing.Color.Transparent
        Me.lblRecintoOrigen.Location = New System.Drawing.Point(40, 40)
        Me.lblRecintoOrigen.Name = "lblRecintoOrigen"
        Me.lblRecintoOrigen.Size = New System.Drawing.Size(83, 14)
        Me.lblRecintoOrigen.TabIndex = 117
        Me.lblRecintoOrigen.Text = "Recinto Origen"
        '
        'utabResponsable
        '
        Me.utabResponsable.Controls.Add(Me.btnBuscarRepresentanteAduanal)
        Me.utabResponsable.Controls.Add(Me.lblDCNomEmpAd)
        Me.utabResponsable.Controls.Add(Me.txtNombreEmpAduanal)
        Me.utabResponsable.Controls.Add(Me.btnBuscarEmpAduanal)
        Me.utabResponsable.Controls.Add(Me.txtDCEmpAduanal)
        Me.utabResponsable.Controls.Add(Me.lblPatente)
        Me.utabResponsable.Controls.Add(Me.txtPatente)
        Me.utabResponsable.Controls.Add(Me.txtRepresentanteResponsable)
        Me.utabResponsable.Controls.Add(Me.lblRepresentante)
        Me.utabResponsable.Controls.Add(Me.lblRfcNombreResponsable)
        Me.utabResponsable.Controls.Add(Me.txtNombreResponsable)
        Me.utabResponsable.Controls.Add(Me.txtRFCResponsable)
        Me.utabResponsable.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabResponsable.Name = "utabResponsable"
        Me.utabResponsable.Size = New System.Drawing.Size(516, 164)
        '
        'btnBuscarRepresentanteAduanal
        '
        Me.btnBuscarRepresentanteAduanal.Location = New System.Drawing.Point(222, 77)
        Me.btnBuscarRepresentanteAduanal.Name = "btnBuscarRepresentanteAduanal"
        Me.btnBuscarRepresentanteAduanal.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarRepresentanteAduanal.TabIndex = 121
        Me.btnBuscarRepresentanteAduanal.Text = "?"
        UltraToolTipInfo10.ToolTipText = "Localice y seleccione su Representante"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarRepresentanteAduanal, UltraToolTipInfo10)
        '
        'lblDCNomEmpAd
        '
        Me.lblDCNomEmpAd.BackColor = System.Drawing.Color.Transparent
        Me.lblDCNomEmpAd.Location = New System.Drawing.Point(22, 24)
        Me.lblDCNomEmpAd.Name = "lblDCNomEmpAd"
        Me.lblDCNomEmpAd.Size = New System.Drawing.Size(89, 14)
        Me.lblDCNomEmpAd.TabIndex = 120
        Me.lblDCNomEmpAd.Text = "DC Nombre Emp"
        '
        'txtNombreEmpAduanal
        '
        Appearance1.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtNombreEmpAduanal.Appearance = Appearance1
        Me.txtNombreEmpAduanal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreEmpAduanal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtNombreEmpAduanal.Location = New System.Drawing.Point(255, 22)
        Me.txtNombreEmpAduanal.MaxLength = 60
        Me.txtNombreEmpAduanal.Name = "txtNombreEmpAduanal"
        Me.txtNombreEmpAduanal.Size = New System.Drawing.Size(249, 21)
        Me.txtNombreEmpAduanal.TabIndex = 118
        Me.txtNombreEmpAduanal.Tag = "REQUERIDO"
        Me.txtNombreEmpAduanal.Text = "EMPLEADO ADUANAL"
        UltraToolTipInfo9.ToolTipText = "Nombre del Empleado Aduanal"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtNombreEmpAduanal, UltraToolTipInfo9)
        '
        'btnBuscarEmpAduanal
        '
        Me.btnBuscarEmpAduanal.Location = New System.Drawing.Point(222, 22)
        Me.btnBuscarEmpAduanal.Name = "btnBuscarEmpAduanal"
        Me.btnBuscarEmpAduanal.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarEmpAduanal.TabIndex = 119
        Me.btnBuscarEmpAduanal.Text = "?"
        UltraToolTipInfo8.ToolTipText = "Localice y seleccione su Empleado Aduanal"
        Me.tooTipGeneral.SetUltraToolTip(Me.btnBuscarEmpAduanal, UltraToolTipInfo8)
        '
        'txtDCEmpAduanal
        '
        Appearance2.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtDCEmpAduanal.Appearance = Appearance2
        Me.txtDCEmpAduanal.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDCEmpAduanal.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtDCEmpAduanal.Location = New System.Drawing.Point(117, 22)
        Me.txtDCEmpAduanal.MaxLength = 10
        Me.txtDCEmpAduanal.Name = "txtDCEmpAduanal"
        Me.txtDCEmpAduanal.Size = New System.Drawing.Size(100, 21)
        Me.txtDCEmpAduanal.TabIndex = 117
        Me.txtDCEmpAduanal.Tag = "REQUERIDO"
        Me.txtDCEmpAduanal.Text = "DC EMP ADUANAL"
        UltraToolTipInfo7.ToolTipText = "DC del Empleado Aduanal (Númerico)"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtDCEmpAduanal, UltraToolTipInfo7)
        '
        'lblPatente
        '
        Me.lblPatente.BackColor = System.Drawing.Color.Transparent
        Me.lblPatente.Location = New System.Drawing.Point(22, 50)
        Me.lblPatente.Name = "lblPatente"
        Me.lblPatente.Size = New System.Drawing.Size(49, 14)
        Me.lblPatente.TabIndex = 110
        Me.lblPatente.Text = "Patente"
        '
        'txtPatente
        '
        Appearance3.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtPatente.Appearance = Appearance3
        Me.txtPatente.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtPatente.Location = New System.Drawing.Point(117, 49)
        Me.txtPatente.MaxLength = 4
        Me.txtPatente.Name = "txtPatente"
        Me.txtPatente.Size = New System.Drawing.Size(100, 21)
        Me.txtPatente.TabIndex = 109
        Me.txtPatente.Tag = "REQUERIDO"
        Me.txtPatente.Text = "Patente"
        UltraToolTipInfo6.ToolTipText = "Número de Patente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtPatente, UltraToolTipInfo6)
        '
        'txtRepresentanteResponsable
        '
        Appearance4.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtRepresentanteResponsable.Appearance = Appearance4
        Me.txtRepresentanteResponsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRepresentanteResponsable.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtRepresentanteResponsable.Location = New System.Drawing.Point(117, 104)
        Me.txtRepresentanteResponsable.MaxLength = 125
        Me.txtRepresentanteResponsable.Name = "txtRepresentanteResponsable"
        Me.txtRepresentanteResponsable.Size = New System.Drawing.Size(387, 21)
        Me.txtRepresentanteResponsable.TabIndex = 85
        Me.txtRepresentanteResponsable.Tag = "REQUERIDO"
        Me.txtRepresentanteResponsable.Text = "NOMBRE REPRESENTANTE"
        UltraToolTipInfo5.ToolTipText = "Dirección del Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtRepresentanteResponsable, UltraToolTipInfo5)
        '
        'lblRepresentante
        '
        Me.lblRepresentante.BackColor = System.Drawing.Color.Transparent
        Me.lblRepresentante.Location = New System.Drawing.Point(22, 106)
        Me.lblRepresentante.Name = "lblRepresentante"
        Me.lblRepresentante.Size = New System.Drawing.Size(83, 14)
        Me.lblRepresentante.TabIndex = 87
        Me.lblRepresentante.Text = "Representante"
        '
        'lblRfcNombreResponsable
        '
        Me.lblRfcNombreResponsable.BackColor = System.Drawing.Color.Transparent
        Me.lblRfcNombreResponsable.Location = New System.Drawing.Point(22, 81)
        Me.lblRfcNombreResponsable.Name = "lblRfcNombreResponsable"
        Me.lblRfcNombreResponsable.Size = New System.Drawing.Size(83, 14)
        Me.lblRfcNombreResponsable.TabIndex = 86
        Me.lblRfcNombreResponsable.Text = "RFC/Nombre"
        '
        'txtNombreResponsable
        '
        Appearance5.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtNombreResponsable.Appearance = Appearance5
        Me.txtNombreResponsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombreResponsable.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtNombreResponsable.Location = New System.Drawing.Point(255, 77)
        Me.txtNombreResponsable.MaxLength = 250
        Me.txtNombreResponsable.Name = "txtNombreResponsable"
        Me.txtNombreResponsable.Size = New System.Drawing.Size(249, 21)
        Me.txtNombreResponsable.TabIndex = 83
        Me.txtNombreResponsable.Tag = "REQUERIDO"
        Me.txtNombreResponsable.Text = "NOMBRE RESPONSABLE"
        UltraToolTipInfo3.ToolTipText = "Nombre dle Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtNombreResponsable, UltraToolTipInfo3)
        '
        'txtRFCResponsable
        '
        Me.txtRFCResponsable.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtRFCResponsable.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtRFCResponsable.Location = New System.Drawing.Point(117, 77)
        Me.txtRFCResponsable.MaxLength = 18
        Me.txtRFCResponsable.Name = "txtRFCResponsable"
        Me.txtRFCResponsable.Size = New System.Drawing.Size(100, 21)
        Me.txtRFCResponsable.TabIndex = 82
        Me.txtRFCResponsable.Tag = "REQUERIDO"
        Me.txtRFCResponsable.Text = "RFC"
        UltraToolTipInfo2.ToolTipText = "Rfc del Cliente"
        Me.tooTipGeneral.SetUltraToolTip(Me.txtRFCResponsable, UltraToolTipInfo2)
        '
        'utabAlmacen
        '
        Me.utabAlmacen.Controls.Add(Me.btnEditarAlmacen)
        Me.utabAlmacen.Controls.Add(Me.gridMovAlmacenes)
        Me.utabAlmacen.Controls.Add(Me.lblFechaProgramacion)
        Me.utabAlmacen.Controls.Add(Me.lblFolioProgramacion)
        Me.utabAlmacen.Controls.Add(Me.dtpFechaProgramacion)
        Me.utabAlmacen.Controls.Add(Me.txtFolioProgramacion)
        Me.utabAlmacen.Location = New System.Drawing.Point(-10000, -10000)
        Me.utabAlmacen.Name = "utabAlmacen"
        Me.utabAlmacen.Size = New System.Drawing.Size(516, 164)
        '
        'btnEditarAlmacen
        '
        Me.btnEditarAlmacen.Location = New System.Drawing.Point(6, 7)
        Me.btnEditarAlmacen.Name = "btnEditarAlmacen"
        Me.btnEditarAlmacen.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarAlmacen.TabIndex = 0
        Me.btnEditarAlmacen.Text = "Editar"
        '
        'gridMovAlmacenes
        '
        Me.gridMovAlmacenes.DataSource = Me.SOLMULTIPLEALMACENBindingSource
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.gridMovAlmacenes.DisplayLayout.Appearance = Appearance6
        '
        'UltraGridColumn78
        '
        UltraGridColumn78.Header.VisiblePosition = 0
        UltraGridColumn78.Hidden = True
        '
        'UltraGridColumn79
        '
        UltraGridColumn79.Header.VisiblePosition = 1
        UltraGridColumn79.Hidden = True
        '
        'UltraGridColumn80
        '
        UltraGridColumn80.Header.VisiblePosition = 2
        UltraGridColumn80.Hidden = True
        '
        'UltraGridColumn81
        '
        UltraGridColumn81.Header.VisiblePosition = 3
        UltraGridColumn81.Hidden = True
        '
        'UltraGridColumn74
        '
        UltraGridColumn74.Header.VisiblePosition = 4
        '
        'UltraGridColumn75
        '
        UltraGridColumn75.Header.VisiblePosition = 5
        '
        'UltraGridColumn76
        '
        UltraGridColumn76.Header.VisiblePosition = 6
        '
        'UltraGridColumn77
        '
        UltraGridColumn77.Header.VisiblePosition = 7
        '
        'UltraGridColumn5
        '
        UltraGridColumn5.Header.VisiblePosition = 8
        UltraGridColumn5.Hidden = True
        '
        'UltraGridColumn4
        '
        UltraGridColumn4.Header.VisiblePosition = 9
        UltraGridColumn4.Hidden = True
        '
        'UltraGridColumn1
        '
        UltraGridColumn1.Header.VisiblePosition = 10
        UltraGridColumn1.Hidden = True
        '
        'UltraGridColumn30
        '
        UltraGridColumn30.Header.VisiblePosition = 11
        '
        'UltraGridColumn7
        '
        UltraGridColumn7.Header.VisiblePosition = 12
        '
        'UltraGridColumn8
        '
        UltraGridColumn8.Header.VisiblePosition = 13
        '
        'UltraGridColumn9
        '
        UltraGridColumn9.Header.VisiblePosition = 14
        '
        'UltraGridColumn32
        '
        UltraGridColumn32.Header.VisiblePosition = 15
        UltraGridColumn32.Hidden = True
        UltraGridBand23.Columns.AddRange(New Object() {UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn5, UltraGridColumn4, UltraGridColumn1, UltraGridColumn30, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn32})
        Me.gridMovAlmacenes.DisplayLayout.BandsSerializer.Add(UltraGridBand23)
        Me.gridMovAlmacenes.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.gridMovAlmacenes.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance7.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance7.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMovAlmacenes.DisplayLayout.GroupByBox.Appearance = Appearance7
        Appearance8.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMovAlmacenes.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance8
        Me.gridMovAlmacenes.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance37.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance37.BackColor2 = System.Drawing.SystemColors.Control
        Appearance37.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
        Me.gridMovAlmacenes.DisplayLayout.GroupByBox.PromptAppearance = Appearance37
        Me.gridMovAlmacenes.DisplayLayout.MaxColScrollRegions = 1
        Me.gridMovAlmacenes.DisplayLayout.MaxRowScrollRegions = 1
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.gridMovAlmacenes.DisplayLayout.Override.ActiveCellAppearance = Appearance38
        Appearance39.BackColor = System.Drawing.SystemColors.Highlight
        Appearance39.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.gridMovAlmacenes.DisplayLayout.Override.ActiveRowAppearance = Appearance39
        Me.gridMovAlmacenes.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.gridMovAlmacenes.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance40.BackColor = System.Drawing.SystemColors.Window
        Me.gridMovAlmacenes.DisplayLayout.Override.CardAreaAppearance = Appearance40
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Appearance41.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.gridMovAlmacenes.DisplayLayout.Override.CellAppearance = Appearance41
        Me.gridMovAlmacenes.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.gridMovAlmacenes.DisplayLayout.Override.CellPadding = 0
        Appearance42.BackColor = System.Drawing.SystemColors.Control
        Appearance42.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance42.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance42.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance42.BorderColor = System.Drawing.SystemColors.Window
        Me.gridMovAlmacenes.DisplayLayout.Override.GroupByRowAppearance = Appearance42
        Appearance43.TextHAlignAsString = "Left"
        Me.gridMovAlmacenes.DisplayLayout.Override.HeaderAppearance = Appearance43
        Me.gridMovAlmacenes.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridMovAlmacenes.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Me.gridMovAlmacenes.DisplayLayout.Override.RowAppearance = Appearance44
        Me.gridMovAlmacenes.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gridMovAlmacenes.DisplayLayout.Override.TemplateAddRowAppearance = Appearance45
        Me.gridMovAlmacenes.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridMovAlmacenes.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridMovAlmacenes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gridMovAlmacenes.Location = New System.Drawing.Point(7, 35)
        Me.gridMovAlmacenes.Name = "gridMovAlmacenes"
        Me.gridMovAlmacenes.Size = New System.Drawing.Size(497, 123)
        Me.gridMovAlmacenes.TabIndex = 3
        Me.gridMovAlmacenes.Text = "Datos de la Operación"
        '
        'SOLMULTIPLEALMACENBindingSource
        '
        Me.SOLMULTIPLEALMACENBindingSource.DataMember = "SOLMULTIPLEALMACEN"
        Me.SOLMULTIPLEALMACENBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
        '
        'lblFechaProgramacion
        '
        Me.lblFechaProgramacion.BackColor = System.Drawing.Color.Transparent
        Me.lblFechaProgramacion.Location = New System.Drawing.Point(291, 12)
        Me.lblFechaProgramacion.Name = "lblFechaProgramacion"
        Me.lblFechaProgramacion.Size = New System.Drawing.Size(73, 14)
        Me.lblFechaProgramacion.TabIndex = 125
        Me.lblFechaProgramacion.Text = "Fecha Prog."
        '
        'lblFolioProgramacion
        '
        Me.lblFolioProgramacion.BackColor = System.Drawing.Color.Transparent
        Me.lblFolioProgramacion.Location = New System.Drawing.Point(115, 12)
        Me.lblFolioProgramacion.Name = "lblFolioProgramacion"
        Me.lblFolioProgramacion.Size = New System.Drawing.Size(66, 14)
        Me.lblFolioProgramacion.TabIndex = 124
        Me.lblFolioProgramacion.Text = "Folio Prog."
        '
        'dtpFechaProgramacion
        '
        Me.dtpFechaProgramacion.DateTime = New Date(2008, 10, 10, 0, 0, 0, 0)
        Me.dtpFechaProgramacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.dtpFechaProgramacion.Enabled = False
        Me.dtpFechaProgramacion.FormatProvider = New System.Globalization.CultureInfo("es-MX")
        Me.dtpFechaProgramacion.FormatString = ""
        Me.dtpFechaProgramacion.Location = New System.Drawing.Point(370, 8)
        Me.dtpFechaProgramacion.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.dtpFechaProgramacion.Name = "dtpFechaProgramacion"
        Me.dtpFechaProgramacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaProgramacion.TabIndex = 2
        Me.dtpFechaProgramacion.Tag = ""
        Me.dtpFechaProgramacion.Value = New Date(2008, 10, 10, 0, 0, 0, 0)
        '
        'txtFolioProgramacion
        '
        Me.txtFolioProgramacion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtFolioProgramacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtFolioProgramacion.Enabled = False
        Me.txtFolioProgramacion.Location = New System.Drawing.Point(185, 8)
        Me.txtFolioProgramacion.Name = "txtFolioProgramacion"
        Me.txtFolioProgramacion.Size = New System.Drawing.Size(100, 21)
        Me.txtFolioProgramacion.TabIndex = 1
        Me.txtFolioProgramacion.Tag = ""
        Me.txtFolioProgramacion.Text = "FOLIO DE PROGRAMACION"
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.btnBuscarChofer)
        Me.UltraTabPageControl1.Controls.Add(Me.txtPlacas)
        Me.UltraTabPageControl1.Controls.Add(Me.lblPlacas)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNumeroEconomico)
        Me.UltraTabPageControl1.Controls.Add(Me.lblNumeroEconomico)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNumeroLicencia)
        Me.UltraTabPageControl1.Controls.Add(Me.lblNumeroLicencia)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNombreChofer)
        Me.UltraTabPageControl1.Controls.Add(Me.lblNombreChofer)
        Me.UltraTabPageControl1.Controls.Add(Me.txtLineaTransportista)
        Me.UltraTabPageControl1.Controls.Add(Me.lblLineaTransportista)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(516, 164)
        '
        'btnBuscarChofer
        '
        Me.btnBuscarChofer.Location = New System.Drawing.Point(467, 12)
        Me.btnBuscarChofer.Name = "btnBuscarChofer"
        Me.btnBuscarChofer.Size = New System.Drawing.Size(24, 22)
        Me.btnBuscarChofer.TabIndex = 1
        Me.btnBuscarChofer.Text = "?"
        '
        'txtPlacas
        '
        Me.txtPlacas.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPlacas.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtPlacas.Location = New System.Drawing.Point(139, 122)
        Me.txtPlacas.MaxLength = 25
        Me.txtPlacas.Name = "txtPlacas"
        Me.txtPlacas.Size = New System.Drawing.Size(175, 21)
        Me.txtPlacas.TabIndex = 5
        Me.txtPlacas.Tag = ""
        Me.txtPlacas.Text = "PLACAS"
        '
        'lblPlacas
        '
        Me.lblPlacas.BackColor = System.Drawing.Color.Transparent
        Me.lblPlacas.Location = New System.Drawing.Point(24, 122)
        Me.lblPlacas.Name = "lblPlacas"
        Me.lblPlacas.Size = New System.Drawing.Size(104, 14)
        Me.lblPlacas.TabIndex = 91
        Me.lblPlacas.Text = "Placas"
        '
        'txtNumeroEconomico
        '
        Me.txtNumeroEconomico.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroEconomico.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtNumeroEconomico.Location = New System.Drawing.Point(139, 95)
        Me.txtNumeroEconomico.MaxLength = 25
        Me.txtNumeroEconomico.Name = "txtNumeroEconomico"
        Me.txtNumeroEconomico.Size = New System.Drawing.Size(175, 21)
        Me.txtNumeroEconomico.TabIndex = 4
        Me.txtNumeroEconomico.Tag = ""
        Me.txtNumeroEconomico.Text = "NUMERO ECONOMICO"
        '
        'lblNumeroEconomico
        '
        Me.lblNumeroEconomico.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroEconomico.Location = New System.Drawing.Point(24, 99)
        Me.lblNumeroEconomico.Name = "lblNumeroEconomico"
        Me.lblNumeroEconomico.Size = New System.Drawing.Size(104, 14)
        Me.lblNumeroEconomico.TabIndex = 89
        Me.lblNumeroEconomico.Text = "Número Economico"
        '
        'txtNumeroLicencia
        '
        Me.txtNumeroLicencia.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNumeroLicencia.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
    End Sub
End Class
