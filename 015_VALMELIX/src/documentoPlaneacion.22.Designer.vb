Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart22()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem121 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem122 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem123 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem124 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraScrollBarLook17 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraScrollBarLook18 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl27.Controls.Add(Me.TextBox21)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraNumericEditor5)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel60)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel61)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel62)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraButton59)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraTextEditor38)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraButton60)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraLabel63)
        Me.UltraTabPageControl27.Controls.Add(Me.UltraTextEditor39)
        Me.UltraTabPageControl27.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl27.Name = "UltraTabPageControl27"
        Me.UltraTabPageControl27.Size = New System.Drawing.Size(479, 367)
        '
        'UltraButton56
        '
        Appearance74.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton56.Appearance = Appearance74
        Me.UltraButton56.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.UltraButton56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton56.Location = New System.Drawing.Point(303, 160)
        Me.UltraButton56.Name = "UltraButton56"
        Me.UltraButton56.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton56.TabIndex = 87
        Me.UltraButton56.Text = "Nuevo"
        '
        'UltraLabel57
        '
        Appearance75.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel57.Appearance = Appearance75
        Me.UltraLabel57.Location = New System.Drawing.Point(366, 63)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(65, 23)
        Me.UltraLabel57.TabIndex = 86
        Me.UltraLabel57.Text = "Capacidad"
        '
        'UltraLabel58
        '
        Appearance76.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel58.Appearance = Appearance76
        Me.UltraLabel58.Location = New System.Drawing.Point(253, 63)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(65, 23)
        Me.UltraLabel58.TabIndex = 85
        Me.UltraLabel58.Text = "Estado"
        '
        'UltraOptionSet5
        '
        Me.UltraOptionSet5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ValueListItem121.DataValue = "Default Item"
        ValueListItem121.DisplayText = "40"
        ValueListItem122.DataValue = "ValueListItem1"
        ValueListItem122.DisplayText = "20"
        Me.UltraOptionSet5.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem121, ValueListItem122})
        Me.UltraOptionSet5.Location = New System.Drawing.Point(366, 88)
        Me.UltraOptionSet5.Name = "UltraOptionSet5"
        Me.UltraOptionSet5.Size = New System.Drawing.Size(75, 34)
        Me.UltraOptionSet5.TabIndex = 84
        '
        'UltraOptionSet6
        '
        Me.UltraOptionSet6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                        Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ValueListItem123.DataValue = "Default Item"
        ValueListItem123.DisplayText = "Vacio"
        ValueListItem124.DataValue = "ValueListItem1"
        ValueListItem124.DisplayText = "LLeno"
        Me.UltraOptionSet6.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem123, ValueListItem124})
        Me.UltraOptionSet6.Location = New System.Drawing.Point(253, 86)
        Me.UltraOptionSet6.Name = "UltraOptionSet6"
        Me.UltraOptionSet6.Size = New System.Drawing.Size(75, 36)
        Me.UltraOptionSet6.TabIndex = 83
        '
        'UltraButton57
        '
        Appearance77.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton57.Appearance = Appearance77
        Me.UltraButton57.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.UltraButton57.Enabled = False
        Me.UltraButton57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton57.Location = New System.Drawing.Point(154, 160)
        Me.UltraButton57.Name = "UltraButton57"
        Me.UltraButton57.Size = New System.Drawing.Size(143, 23)
        Me.UltraButton57.TabIndex = 81
        Me.UltraButton57.Text = "Borrar"
        '
        'UltraGrid10
        '
        Appearance78.BackColor = System.Drawing.Color.White
        Appearance78.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance78.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid10.DisplayLayout.AddNewBox.Appearance = Appearance78
        Me.UltraGrid10.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance79.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance79.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance79.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid10.DisplayLayout.AddNewBox.ButtonAppearance = Appearance79
        Me.UltraGrid10.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid10.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorder3D
        Appearance80.BackColor = System.Drawing.Color.White
        Me.UltraGrid10.DisplayLayout.Appearance = Appearance80
        Appearance81.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance81.FontData.Name = "Trebuchet MS"
        Appearance81.FontData.SizeInPoints = 9.0!
        Appearance81.ForeColor = System.Drawing.Color.White
        Appearance81.TextHAlignAsString = "Right"
        Me.UltraGrid10.DisplayLayout.CaptionAppearance = Appearance81
        Me.UltraGrid10.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("UltraGrid10.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.UltraGrid10.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("UltraGrid10.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.UltraGrid10.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("UltraGrid10.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.UltraGrid10.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("UltraGrid10.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance82.FontData.BoldAsString = "True"
        Appearance82.FontData.Name = "Trebuchet MS"
        Appearance82.FontData.SizeInPoints = 10.0!
        Appearance82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance82.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance82.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid10.DisplayLayout.GroupByBox.Appearance = Appearance82
        Me.UltraGrid10.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid10.DisplayLayout.GroupByBox.Hidden = True
        Me.UltraGrid10.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid10.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGrid10.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid10.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid10.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid10.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.UltraGrid10.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid10.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid10.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid10.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid10.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorder3D
        Appearance83.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid10.DisplayLayout.Override.CardAreaAppearance = Appearance83
        Appearance84.BorderColor = System.Drawing.Color.Transparent
        Appearance84.FontData.Name = "Verdana"
        Me.UltraGrid10.DisplayLayout.Override.CellAppearance = Appearance84
        Appearance85.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance85.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance85.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid10.DisplayLayout.Override.CellButtonAppearance = Appearance85
        Me.UltraGrid10.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance86.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.UltraGrid10.DisplayLayout.Override.FilterCellAppearance = Appearance86
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance1.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.UltraGrid10.DisplayLayout.Override.FilterClearButtonAppearance = Appearance1
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance2.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraGrid10.DisplayLayout.Override.FilterRowPromptAppearance = Appearance2
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance3.FontData.BoldAsString = "True"
        Appearance3.FontData.Name = "Trebuchet MS"
        Appearance3.FontData.SizeInPoints = 10.0!
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance3.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid10.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.UltraGrid10.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid10.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance4.BorderColor = System.Drawing.Color.Transparent
        Me.UltraGrid10.DisplayLayout.Override.RowAppearance = Appearance4
        Appearance5.BackColor = System.Drawing.Color.White
        Me.UltraGrid10.DisplayLayout.Override.RowSelectorAppearance = Appearance5
        Appearance6.BorderColor = System.Drawing.Color.Transparent
        Appearance6.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid10.DisplayLayout.Override.SelectedCellAppearance = Appearance6
        Appearance7.BorderColor = System.Drawing.Color.Transparent
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance7.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance7.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid10.DisplayLayout.Override.SelectedRowAppearance = Appearance7
        Appearance8.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance8.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook17.Appearance = Appearance8
        Appearance9.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        UltraScrollBarLook17.AppearanceHorizontal = Appearance9
        Appearance10.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance10.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook17.AppearanceVertical = Appearance10
        Appearance11.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        UltraScrollBarLook17.TrackAppearanceHorizontal = Appearance11
        Appearance12.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance12.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook17.TrackAppearanceVertical = Appearance12
        Me.UltraGrid10.DisplayLayout.ScrollBarLook = UltraScrollBarLook17
        Me.UltraGrid10.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid10.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid10.DisplayLayout.UseFixedHeaders = True
        Me.UltraGrid10.Location = New System.Drawing.Point(8, 189)
        Me.UltraGrid10.Name = "UltraGrid10"
        Me.UltraGrid10.Size = New System.Drawing.Size(469, 126)
        Me.UltraGrid10.TabIndex = 82
        Me.UltraGrid10.Text = "Grid Caption Area"
        Me.UltraGrid10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton58
        '
        Appearance13.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton58.Appearance = Appearance13
        Me.UltraButton58.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.UltraButton58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton58.Location = New System.Drawing.Point(17, 160)
        Me.UltraButton58.Name = "UltraButton58"
        Me.UltraButton58.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton58.TabIndex = 80
        Me.UltraButton58.Text = "Anexar"
        '
        'UltraTextEditor36
        '
        Me.UltraTextEditor36.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UltraTextEditor36.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.UltraTextEditor36.Location = New System.Drawing.Point(103, 93)
        Me.UltraTextEditor36.Multiline = True
        Me.UltraTextEditor36.Name = "UltraTextEditor36"
        Me.UltraTextEditor36.Size = New System.Drawing.Size(132, 20)
        Me.UltraTextEditor36.TabIndex = 79
        Me.UltraTextEditor36.Tag = ""
        Me.UltraTextEditor36.Text = "ULTRATEXTEDITOR10"
        '
        'UltraLabel59
        '
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel59.Appearance = Appearance14
        Me.UltraLabel59.Location = New System.Drawing.Point(8, 90)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(65, 23)
        Me.UltraLabel59.TabIndex = 78
        Me.UltraLabel59.Text = "Cantidad"
        '
        'UltraTextEditor37
        '
        Me.UltraTextEditor37.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UltraTextEditor37.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.UltraTextEditor37.Location = New System.Drawing.Point(103, 61)
        Me.UltraTextEditor37.Multiline = True
        Me.UltraTextEditor37.Name = "UltraTextEditor37"
        Me.UltraTextEditor37.Size = New System.Drawing.Size(132, 20)
        Me.UltraTextEditor37.TabIndex = 77
        Me.UltraTextEditor37.Tag = ""
        Me.UltraTextEditor37.Text = "ULTRATEXTEDITOR10"
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(72, 31)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox20, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox20.TabIndex = 75
        Me.TextBox20.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(72, 4)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox21, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox21.TabIndex = 74
        Me.TextBox21.Visible = False
        '
        'UltraNumericEditor5
        '
        Me.UltraNumericEditor5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.UltraNumericEditor5.Location = New System.Drawing.Point(103, 121)
        Me.UltraNumericEditor5.MaskInput = "{double:9.2}"
        Me.UltraNumericEditor5.Name = "UltraNumericEditor5"
        Me.UltraNumericEditor5.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.UltraNumericEditor5.Size = New System.Drawing.Size(132, 21)
        Me.UltraNumericEditor5.TabIndex = 71
        Me.UltraNumericEditor5.Tag = ""
        '
        'UltraLabel60
        '
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel60.Appearance = Appearance15
        Me.UltraLabel60.Location = New System.Drawing.Point(8, 121)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(128, 19)
        Me.UltraLabel60.TabIndex = 73
        Me.UltraLabel60.Text = "Peso(Toneladas)"
        '
        'UltraLabel61
        '
        Appearance16.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel61.Appearance = Appearance16
        Me.UltraLabel61.Location = New System.Drawing.Point(8, 61)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(65, 23)
        Me.UltraLabel61.TabIndex = 72
        Me.UltraLabel61.Text = "Ganchos"
        '
        'UltraLabel62
        '
        Appearance17.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel62.Appearance = Appearance17
        Me.UltraLabel62.Location = New System.Drawing.Point(7, 34)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel62.TabIndex = 69
        Me.UltraLabel62.Text = "Area"
        '
        'UltraButton59
        '
        Appearance18.BackColor = System.Drawing.Color.Transparent
        Appearance18.Image = My.Resources.Resources.Buscar32
        Me.UltraButton59.Appearance = Appearance18
        Me.UltraButton59.ButtonStyle = Infragistics.Win.UIElementButtonStyle.SystemPaint
        Me.UltraButton59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton59.Location = New System.Drawing.Point(241, 34)
        Me.UltraButton59.Name = "UltraButton59"
        Me.UltraButton59.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton59.TabIndex = 67
        '
        'UltraTextEditor38
        '
        Me.UltraTextEditor38.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.UltraTextEditor38.Location = New System.Drawing.Point(103, 34)
        Me.UltraTextEditor38.Name = "UltraTextEditor38"
        Me.UltraTextEditor38.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor38.TabIndex = 65
        Me.UltraTextEditor38.Tag = ""
        Me.UltraTextEditor38.Text = "UltraTextEditor1"
        '
        'UltraButton60
        '
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Appearance19.Image = My.Resources.Resources.Buscar32
        Me.UltraButton60.Appearance = Appearance19
        Me.UltraButton60.ButtonStyle = Infragistics.Win.UIElementButtonStyle.SystemPaint
        Me.UltraButton60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton60.Location = New System.Drawing.Point(241, 7)
        Me.UltraButton60.Name = "UltraButton60"
        Me.UltraButton60.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton60.TabIndex = 64
        '
        'UltraLabel63
        '
        Appearance20.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel63.Appearance = Appearance20
        Me.UltraLabel63.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel63.TabIndex = 63
        Me.UltraLabel63.Text = "Producto"
        '
        'UltraTextEditor39
        '
        Me.UltraTextEditor39.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
        Me.UltraTextEditor39.Location = New System.Drawing.Point(103, 7)
        Me.UltraTextEditor39.Name = "UltraTextEditor39"
        Me.UltraTextEditor39.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor39.TabIndex = 62
        Me.UltraTextEditor39.Tag = ""
        Me.UltraTextEditor39.Text = "UltraTextEditor39"
        '
        'UltraTabPageControl28
        '
        Me.UltraTabPageControl28.Controls.Add(Me.UltraButton61)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraButton62)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraGrid11)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraButton63)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraTextEditor40)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel64)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraTextEditor41)
        Me.UltraTabPageControl28.Controls.Add(Me.TextBox22)
        Me.UltraTabPageControl28.Controls.Add(Me.TextBox23)
        Me.UltraTabPageControl28.Controls.Add(Me.TextBox24)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraNumericEditor6)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel65)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel66)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraButton64)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel67)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraTextEditor42)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraButton65)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel68)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraTextEditor43)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraButton66)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraLabel69)
        Me.UltraTabPageControl28.Controls.Add(Me.UltraTextEditor44)
        Me.UltraTabPageControl28.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl28.Name = "UltraTabPageControl28"
        Me.UltraTabPageControl28.Size = New System.Drawing.Size(479, 367)
        '
        'UltraButton61
        '
        Appearance21.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton61.Appearance = Appearance21
        Me.UltraButton61.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.UltraButton61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton61.Location = New System.Drawing.Point(300, 178)
        Me.UltraButton61.Name = "UltraButton61"
        Me.UltraButton61.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton61.TabIndex = 62
        Me.UltraButton61.Text = "Nuevo"
        '
        'UltraButton62
        '
        Appearance22.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton62.Appearance = Appearance22
        Me.UltraButton62.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.UltraButton62.Enabled = False
        Me.UltraButton62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton62.Location = New System.Drawing.Point(153, 178)
        Me.UltraButton62.Name = "UltraButton62"
        Me.UltraButton62.Size = New System.Drawing.Size(143, 23)
        Me.UltraButton62.TabIndex = 60
        Me.UltraButton62.Text = "Borrar"
        '
        'UltraGrid11
        '
        Appearance23.BackColor = System.Drawing.Color.White
        Appearance23.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance23.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid11.DisplayLayout.AddNewBox.Appearance = Appearance23
        Me.UltraGrid11.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance24.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance24.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance24.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid11.DisplayLayout.AddNewBox.ButtonAppearance = Appearance24
        Me.UltraGrid11.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid11.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorder3D
        Appearance25.BackColor = System.Drawing.Color.White
        Me.UltraGrid11.DisplayLayout.Appearance = Appearance25
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance26.FontData.Name = "Trebuchet MS"
        Appearance26.FontData.SizeInPoints = 9.0!
        Appearance26.ForeColor = System.Drawing.Color.White
        Appearance26.TextHAlignAsString = "Right"
        Me.UltraGrid11.DisplayLayout.CaptionAppearance = Appearance26
        Me.UltraGrid11.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("UltraGrid11.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.UltraGrid11.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("UltraGrid11.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.UltraGrid11.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("UltraGrid11.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.UltraGrid11.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("UltraGrid11.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance27.FontData.BoldAsString = "True"
        Appearance27.FontData.Name = "Trebuchet MS"
        Appearance27.FontData.SizeInPoints = 10.0!
        Appearance27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance27.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance27.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid11.DisplayLayout.GroupByBox.Appearance = Appearance27
        Me.UltraGrid11.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid11.DisplayLayout.GroupByBox.Hidden = True
        Me.UltraGrid11.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid11.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGrid11.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid11.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid11.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid11.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.UltraGrid11.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid11.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid11.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid11.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid11.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorder3D
        Appearance28.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid11.DisplayLayout.Override.CardAreaAppearance = Appearance28
        Appearance29.BorderColor = System.Drawing.Color.Transparent
        Appearance29.FontData.Name = "Verdana"
        Me.UltraGrid11.DisplayLayout.Override.CellAppearance = Appearance29
        Appearance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance30.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance30.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid11.DisplayLayout.Override.CellButtonAppearance = Appearance30
        Me.UltraGrid11.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.UltraGrid11.DisplayLayout.Override.FilterCellAppearance = Appearance31
        Appearance32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.UltraGrid11.DisplayLayout.Override.FilterClearButtonAppearance = Appearance32
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance33.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraGrid11.DisplayLayout.Override.FilterRowPromptAppearance = Appearance33
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.FontData.Name = "Trebuchet MS"
        Appearance34.FontData.SizeInPoints = 10.0!
        Appearance34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance34.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid11.DisplayLayout.Override.HeaderAppearance = Appearance34
        Me.UltraGrid11.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid11.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance35.BorderColor = System.Drawing.Color.Transparent
        Me.UltraGrid11.DisplayLayout.Override.RowAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.Color.White
        Me.UltraGrid11.DisplayLayout.Override.RowSelectorAppearance = Appearance36
        Appearance37.BorderColor = System.Drawing.Color.Transparent
        Appearance37.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid11.DisplayLayout.Override.SelectedCellAppearance = Appearance37
        Appearance38.BorderColor = System.Drawing.Color.Transparent
        Appearance38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance38.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance38.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid11.DisplayLayout.Override.SelectedRowAppearance = Appearance38
        Appearance39.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance39.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook18.Appearance = Appearance39
        Appearance40.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        UltraScrollBarLook18.AppearanceHorizontal = Appearance40
        Appearance41.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance41.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook18.AppearanceVertical = Appearance41
        Appearance42.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        UltraScrollBarLook18.TrackAppearanceHorizontal = Appearance42
        Appearance43.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance43.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraScrollBarLook18.TrackAppearanceVertical = Appearance43
        Me.UltraGrid11.DisplayLayout.ScrollBarLook = UltraScrollBarLook18
        Me.UltraGrid11.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid11.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid11.DisplayLayout.UseFixedHeaders = True
        Me.UltraGrid11.Location = New System.Drawing.Point(7, 207)
        Me.UltraGrid11.Name = "UltraGrid11"
        Me.UltraGrid11.Size = New System.Drawing.Size(469, 113)
        Me.UltraGrid11.TabIndex = 61
        Me.UltraGrid11.Text = "Grid Caption Area"
        Me.UltraGrid11.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton63
        '
        Appearance44.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton63.Appearance = Appearance44
        Me.UltraButton63.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button
        Me.UltraButton63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton63.Location = New System.Drawing.Point(16, 178)
        Me.UltraButton63.Name = "UltraButton63"
        Me.UltraButton63.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton63.TabIndex = 59
        Me.UltraButton63.Text = "Anexar"
        '
        'UltraTextEditor40
        '
        Me.UltraTextEditor40.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UltraTextEditor40.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Standard
    End Sub

End Class
