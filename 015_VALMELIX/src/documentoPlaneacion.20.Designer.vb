Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Dim Appearance383 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance384 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance385 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance386 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance387 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance388 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance389 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance390 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance391 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance392 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance393 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook18 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance394 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance395 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance409 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance410 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance411 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance412 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim ScrollBarLook19 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance423 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance424 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance425 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance426 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance427 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance428 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance429 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance430 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance431 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance432 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance433 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance434 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance435 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance436 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraGrid3.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid3.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid3.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid3.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance383.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid3.DisplayLayout.Override.CardAreaAppearance = Appearance383
        Appearance384.BorderColor = System.Drawing.Color.Transparent
        Appearance384.FontData.Name = "Verdana"
        Me.UltraGrid3.DisplayLayout.Override.CellAppearance = Appearance384
        Appearance385.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance385.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance385.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid3.DisplayLayout.Override.CellButtonAppearance = Appearance385
        Me.UltraGrid3.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance386.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.UltraGrid3.DisplayLayout.Override.FilterCellAppearance = Appearance386
        Appearance387.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance387.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.UltraGrid3.DisplayLayout.Override.FilterClearButtonAppearance = Appearance387
        Appearance388.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance388.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.UltraGrid3.DisplayLayout.Override.FilterRowPromptAppearance = Appearance388
        Appearance389.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance389.FontData.BoldAsString = "True"
        Appearance389.FontData.Name = "Trebuchet MS"
        Appearance389.FontData.SizeInPoints = 10.0!
        Appearance389.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance389.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance389.TextHAlignAsString = "Left"
        Appearance389.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid3.DisplayLayout.Override.HeaderAppearance = Appearance389
        Me.UltraGrid3.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid3.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance390.BorderColor = System.Drawing.Color.Transparent
        Me.UltraGrid3.DisplayLayout.Override.RowAppearance = Appearance390
        Appearance391.BackColor = System.Drawing.Color.White
        Me.UltraGrid3.DisplayLayout.Override.RowSelectorAppearance = Appearance391
        Appearance392.BorderColor = System.Drawing.Color.Transparent
        Appearance392.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid3.DisplayLayout.Override.SelectedCellAppearance = Appearance392
        Appearance393.BorderColor = System.Drawing.Color.Transparent
        Appearance393.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance393.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance393.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid3.DisplayLayout.Override.SelectedRowAppearance = Appearance393
        Appearance394.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance394.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook18.Appearance = Appearance394
        Appearance395.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook18.AppearanceHorizontal = Appearance395
        Appearance396.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance396.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook18.AppearanceVertical = Appearance396
        Appearance397.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook18.TrackAppearanceHorizontal = Appearance397
        Appearance398.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance398.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook18.TrackAppearanceVertical = Appearance398
        Me.UltraGrid3.DisplayLayout.ScrollBarLook = ScrollBarLook18
        Me.UltraGrid3.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid3.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid3.DisplayLayout.UseFixedHeaders = True
        Me.UltraGrid3.Location = New System.Drawing.Point(8, 202)
        Me.UltraGrid3.Name = "UltraGrid3"
        Me.UltraGrid3.Size = New System.Drawing.Size(469, 113)
        Me.UltraGrid3.TabIndex = 82
        Me.UltraGrid3.Text = "Grid Caption Area"
        Me.UltraGrid3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton22
        '
        Appearance399.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton22.Appearance = Appearance399
        Me.UltraButton22.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.UltraButton22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton22.Location = New System.Drawing.Point(17, 173)
        Me.UltraButton22.Name = "UltraButton22"
        Me.UltraButton22.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton22.TabIndex = 80
        Me.UltraButton22.Text = "Anexar"
        '
        'UltraLabel37
        '
        Appearance400.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel37.Appearance = Appearance400
        Me.UltraLabel37.Location = New System.Drawing.Point(7, 34)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel37.TabIndex = 69
        Me.UltraLabel37.Text = "Marca"
        '
        'UltraButton23
        '
        Appearance401.BackColor = System.Drawing.Color.Transparent
        Appearance401.Image = My.Resources.Resources.Buscar32
        Me.UltraButton23.Appearance = Appearance401
        Me.UltraButton23.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButtonFlat3D
        Me.UltraButton23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton23.Location = New System.Drawing.Point(241, 34)
        Me.UltraButton23.Name = "UltraButton23"
        Me.UltraButton23.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton23.TabIndex = 67
        '
        'UltraTextEditor17
        '
        Me.UltraTextEditor17.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.UltraTextEditor17.Location = New System.Drawing.Point(103, 34)
        Me.UltraTextEditor17.Name = "UltraTextEditor17"
        Me.UltraTextEditor17.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor17.TabIndex = 65
        Me.UltraTextEditor17.Tag = ""
        Me.UltraTextEditor17.Text = "UltraTextEditor1"
        '
        'UltraButton24
        '
        Appearance402.BackColor = System.Drawing.Color.Transparent
        Appearance402.Image = My.Resources.Resources.Buscar32
        Me.UltraButton24.Appearance = Appearance402
        Me.UltraButton24.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButtonFlat3D
        Me.UltraButton24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton24.Location = New System.Drawing.Point(241, 7)
        Me.UltraButton24.Name = "UltraButton24"
        Me.UltraButton24.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton24.TabIndex = 64
        '
        'UltraLabel38
        '
        Appearance403.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel38.Appearance = Appearance403
        Me.UltraLabel38.Location = New System.Drawing.Point(8, 8)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel38.TabIndex = 63
        Me.UltraLabel38.Text = "Producto"
        '
        'UltraTextEditor18
        '
        Me.UltraTextEditor18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.UltraTextEditor18.Location = New System.Drawing.Point(103, 7)
        Me.UltraTextEditor18.Name = "UltraTextEditor18"
        Me.UltraTextEditor18.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor18.TabIndex = 62
        Me.UltraTextEditor18.Tag = ""
        Me.UltraTextEditor18.Text = "UltraTextEditor18"
        '
        'TextBox7
        '
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(72, 31)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox7, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox7.TabIndex = 75
        Me.TextBox7.Visible = False
        '
        'TextBox8
        '
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(72, 4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox8, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox8.TabIndex = 74
        Me.TextBox8.Visible = False
        '
        'UltraTabPageControl20
        '
        Me.UltraTabPageControl20.Controls.Add(Me.TextBox9)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraButton25)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraTextEditor16)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraButton21)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraGrid3)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraButton22)
        Me.UltraTabPageControl20.Controls.Add(Me.TextBox7)
        Me.UltraTabPageControl20.Controls.Add(Me.TextBox8)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel37)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraButton23)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraTextEditor17)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraButton24)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraLabel38)
        Me.UltraTabPageControl20.Controls.Add(Me.UltraTextEditor18)
        Me.UltraTabPageControl20.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl20.Name = "UltraTabPageControl20"
        Me.UltraTabPageControl20.Size = New System.Drawing.Size(479, 367)
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(72, 58)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox9, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox9.TabIndex = 86
        Me.TextBox9.Visible = False
        '
        'UltraLabel34
        '
        Appearance404.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel34.Appearance = Appearance404
        Me.UltraLabel34.Location = New System.Drawing.Point(7, 61)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel34.TabIndex = 85
        Me.UltraLabel34.Text = "Area"
        '
        'UltraButton25
        '
        Appearance405.BackColor = System.Drawing.Color.Transparent
        Appearance405.Image = My.Resources.Resources.Buscar32
        Me.UltraButton25.Appearance = Appearance405
        Me.UltraButton25.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButtonFlat3D
        Me.UltraButton25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton25.Location = New System.Drawing.Point(241, 61)
        Me.UltraButton25.Name = "UltraButton25"
        Me.UltraButton25.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton25.TabIndex = 84
        '
        'UltraTextEditor16
        '
        Me.UltraTextEditor16.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.UltraTextEditor16.Location = New System.Drawing.Point(103, 61)
        Me.UltraTextEditor16.Name = "UltraTextEditor16"
        Me.UltraTextEditor16.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor16.TabIndex = 83
        Me.UltraTextEditor16.Tag = ""
        Me.UltraTextEditor16.Text = "UltraTextEditor1"
        '
        'UltraTabControl3
        '
        Appearance406.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraTabControl3.ActiveTabAppearance = Appearance406
        Me.UltraTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabControl3.Name = "UltraTabControl3"
        Me.UltraTabControl3.SharedControlsPage = Me.UltraTabSharedControlsPage5
        Me.UltraTabControl3.Size = New System.Drawing.Size(200, 100)
        Me.UltraTabControl3.TabIndex = 0
        '
        'UltraTabSharedControlsPage5
        '
        Me.UltraTabSharedControlsPage5.Location = New System.Drawing.Point(1, 20)
        Me.UltraTabSharedControlsPage5.Name = "UltraTabSharedControlsPage5"
        Me.UltraTabSharedControlsPage5.Size = New System.Drawing.Size(196, 77)
        '
        'UltraTabPageControl23
        '
        Me.UltraTabPageControl23.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl23.Name = "UltraTabPageControl23"
        Me.UltraTabPageControl23.Size = New System.Drawing.Size(482, 325)
        '
        'UltraTabPageControl22
        '
        Me.UltraTabPageControl22.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl22.Name = "UltraTabPageControl22"
        Me.UltraTabPageControl22.Size = New System.Drawing.Size(482, 325)
        '
        'UltraTabPageControl21
        '
        Me.UltraTabPageControl21.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl21.Name = "UltraTabPageControl21"
        Me.UltraTabPageControl21.Size = New System.Drawing.Size(482, 325)
        '
        'UltraTabSharedControlsPage7
        '
        Me.UltraTabSharedControlsPage7.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabSharedControlsPage7.Name = "UltraTabSharedControlsPage7"
        Me.UltraTabSharedControlsPage7.Size = New System.Drawing.Size(479, 367)
        '
        'UltraTabPageControl24
        '
        Me.UltraTabPageControl24.Controls.Add(Me.UltraGrid7)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraButton42)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraTextEditor27)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel47)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraTextEditor28)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel48)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraButton43)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraButton44)
        Me.UltraTabPageControl24.Controls.Add(Me.TextBox15)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraButton45)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraLabel49)
        Me.UltraTabPageControl24.Controls.Add(Me.UltraTextEditor29)
        Me.UltraTabPageControl24.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl24.Name = "UltraTabPageControl24"
        Me.UltraTabPageControl24.Size = New System.Drawing.Size(479, 367)
        '
        'UltraGrid7
        '
        Appearance407.BackColor = System.Drawing.Color.White
        Appearance407.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance407.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance407.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid7.DisplayLayout.AddNewBox.Appearance = Appearance407
        Me.UltraGrid7.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance408.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance408.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance408.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance408.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid7.DisplayLayout.AddNewBox.ButtonAppearance = Appearance408
        Me.UltraGrid7.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid7.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance409.BackColor = System.Drawing.Color.White
        Me.UltraGrid7.DisplayLayout.Appearance = Appearance409
        Appearance410.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance410.FontData.Name = "Trebuchet MS"
        Appearance410.FontData.SizeInPoints = 9.0!
        Appearance410.ForeColor = System.Drawing.Color.White
        Appearance410.TextHAlignAsString = "Right"
        Me.UltraGrid7.DisplayLayout.CaptionAppearance = Appearance410
        Me.UltraGrid7.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("UltraGrid7.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.UltraGrid7.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("UltraGrid7.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.UltraGrid7.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("UltraGrid7.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.UltraGrid7.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("UltraGrid7.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance411.FontData.BoldAsString = "True"
        Appearance411.FontData.Name = "Trebuchet MS"
        Appearance411.FontData.SizeInPoints = 10.0!
        Appearance411.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance411.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance411.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid7.DisplayLayout.GroupByBox.Appearance = Appearance411
        Me.UltraGrid7.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid7.DisplayLayout.GroupByBox.Hidden = True
        Me.UltraGrid7.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid7.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGrid7.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid7.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid7.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid7.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.UltraGrid7.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid7.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid7.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid7.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid7.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance412.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid7.DisplayLayout.Override.CardAreaAppearance = Appearance412
        Appearance413.BorderColor = System.Drawing.Color.Transparent
        Appearance413.FontData.Name = "Verdana"
        Me.UltraGrid7.DisplayLayout.Override.CellAppearance = Appearance413
        Appearance414.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance414.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance414.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid7.DisplayLayout.Override.CellButtonAppearance = Appearance414
        Me.UltraGrid7.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance415.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.UltraGrid7.DisplayLayout.Override.FilterCellAppearance = Appearance415
        Appearance416.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance416.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.UltraGrid7.DisplayLayout.Override.FilterClearButtonAppearance = Appearance416
        Appearance417.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance417.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.UltraGrid7.DisplayLayout.Override.FilterRowPromptAppearance = Appearance417
        Appearance418.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance418.FontData.BoldAsString = "True"
        Appearance418.FontData.Name = "Trebuchet MS"
        Appearance418.FontData.SizeInPoints = 10.0!
        Appearance418.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance418.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance418.TextHAlignAsString = "Left"
        Appearance418.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid7.DisplayLayout.Override.HeaderAppearance = Appearance418
        Me.UltraGrid7.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid7.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance419.BorderColor = System.Drawing.Color.Transparent
        Me.UltraGrid7.DisplayLayout.Override.RowAppearance = Appearance419
        Appearance420.BackColor = System.Drawing.Color.White
        Me.UltraGrid7.DisplayLayout.Override.RowSelectorAppearance = Appearance420
        Appearance421.BorderColor = System.Drawing.Color.Transparent
        Appearance421.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid7.DisplayLayout.Override.SelectedCellAppearance = Appearance421
        Appearance422.BorderColor = System.Drawing.Color.Transparent
        Appearance422.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance422.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance422.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid7.DisplayLayout.Override.SelectedRowAppearance = Appearance422
        Appearance423.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance423.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook19.Appearance = Appearance423
        Appearance424.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook19.AppearanceHorizontal = Appearance424
        Appearance425.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance425.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook19.AppearanceVertical = Appearance425
        Appearance426.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook19.TrackAppearanceHorizontal = Appearance426
        Appearance427.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance427.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook19.TrackAppearanceVertical = Appearance427
        Me.UltraGrid7.DisplayLayout.ScrollBarLook = ScrollBarLook19
        Me.UltraGrid7.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid7.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid7.DisplayLayout.UseFixedHeaders = True
        Me.UltraGrid7.Location = New System.Drawing.Point(8, 173)
        Me.UltraGrid7.Name = "UltraGrid7"
        Me.UltraGrid7.Size = New System.Drawing.Size(469, 142)
        Me.UltraGrid7.TabIndex = 120
        Me.UltraGrid7.Text = "Grid Caption Area"
        Me.UltraGrid7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton42
        '
        Appearance428.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton42.Appearance = Appearance428
        Me.UltraButton42.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.UltraButton42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton42.Location = New System.Drawing.Point(305, 138)
        Me.UltraButton42.Name = "UltraButton42"
        Me.UltraButton42.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton42.TabIndex = 119
        Me.UltraButton42.Text = "Nuevo"
        '
        'UltraTextEditor27
        '
        Me.UltraTextEditor27.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UltraTextEditor27.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.UltraTextEditor27.Location = New System.Drawing.Point(103, 79)
        Me.UltraTextEditor27.Multiline = True
        Me.UltraTextEditor27.Name = "UltraTextEditor27"
        Me.UltraTextEditor27.Size = New System.Drawing.Size(317, 53)
        Me.UltraTextEditor27.TabIndex = 118
        Me.UltraTextEditor27.Tag = ""
        Me.UltraTextEditor27.Text = "ULTRATEXTEDITOR10"
        '
        'UltraLabel47
        '
        Appearance429.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel47.Appearance = Appearance429
        Me.UltraLabel47.Location = New System.Drawing.Point(9, 39)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(65, 23)
        Me.UltraLabel47.TabIndex = 117
        Me.UltraLabel47.Text = "Cantidad"
        '
        'UltraTextEditor28
        '
        Me.UltraTextEditor28.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UltraTextEditor28.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.UltraTextEditor28.Location = New System.Drawing.Point(103, 42)
        Me.UltraTextEditor28.Multiline = True
        Me.UltraTextEditor28.Name = "UltraTextEditor28"
        Me.UltraTextEditor28.Size = New System.Drawing.Size(132, 20)
        Me.UltraTextEditor28.TabIndex = 116
        Me.UltraTextEditor28.Tag = ""
        Me.UltraTextEditor28.Text = "ULTRATEXTEDITOR10"
        '
        'UltraLabel48
        '
        Appearance430.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel48.Appearance = Appearance430
        Me.UltraLabel48.Location = New System.Drawing.Point(9, 79)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(88, 23)
        Me.UltraLabel48.TabIndex = 115
        Me.UltraLabel48.Text = "Observaciones"
        '
        'UltraButton43
        '
        Appearance431.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton43.Appearance = Appearance431
        Me.UltraButton43.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.UltraButton43.Enabled = False
        Me.UltraButton43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton43.Location = New System.Drawing.Point(156, 138)
        Me.UltraButton43.Name = "UltraButton43"
        Me.UltraButton43.Size = New System.Drawing.Size(143, 23)
        Me.UltraButton43.TabIndex = 114
        Me.UltraButton43.Text = "Borrar"
        '
        'UltraButton44
        '
        Appearance432.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton44.Appearance = Appearance432
        Me.UltraButton44.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.UltraButton44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton44.Location = New System.Drawing.Point(19, 138)
        Me.UltraButton44.Name = "UltraButton44"
        Me.UltraButton44.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton44.TabIndex = 113
        Me.UltraButton44.Text = "Anexar"
        '
        'TextBox15
        '
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(73, 12)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox15, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox15.TabIndex = 112
        Me.TextBox15.Visible = False
        '
        'UltraButton45
        '
        Appearance433.BackColor = System.Drawing.Color.Transparent
        Appearance433.Image = My.Resources.Resources.Buscar32
        Me.UltraButton45.Appearance = Appearance433
        Me.UltraButton45.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ToolbarButtonFlat3D
        Me.UltraButton45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton45.Location = New System.Drawing.Point(242, 15)
        Me.UltraButton45.Name = "UltraButton45"
        Me.UltraButton45.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton45.TabIndex = 111
        '
        'UltraLabel49
        '
        Appearance434.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel49.Appearance = Appearance434
        Me.UltraLabel49.Location = New System.Drawing.Point(9, 16)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel49.TabIndex = 110
        Me.UltraLabel49.Text = "Equipo"
        '
        'UltraTextEditor29
        '
        Me.UltraTextEditor29.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.VisualStudio2005
        Me.UltraTextEditor29.Location = New System.Drawing.Point(104, 15)
        Me.UltraTextEditor29.Name = "UltraTextEditor29"
        Me.UltraTextEditor29.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor29.TabIndex = 109
        Me.UltraTextEditor29.Tag = ""
        Me.UltraTextEditor29.Text = "UltraTextEditor29"
        '
        'UltraTabPageControl25
        '
        Me.UltraTabPageControl25.Controls.Add(Me.UltraButton46)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraButton47)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraGrid8)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraButton48)
        Me.UltraTabPageControl25.Controls.Add(Me.TextBox16)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraButton49)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraLabel50)
        Me.UltraTabPageControl25.Controls.Add(Me.UltraTextEditor30)
        Me.UltraTabPageControl25.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl25.Name = "UltraTabPageControl25"
        Me.UltraTabPageControl25.Size = New System.Drawing.Size(479, 367)
        '
        'UltraButton46
        '
        Appearance435.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton46.Appearance = Appearance435
        Me.UltraButton46.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.UltraButton46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton46.Location = New System.Drawing.Point(294, 69)
        Me.UltraButton46.Name = "UltraButton46"
        Me.UltraButton46.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton46.TabIndex = 91
        Me.UltraButton46.Text = "Nuevo"
        '
        'UltraButton47
        '
        Appearance436.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton47.Appearance = Appearance436
        Me.UltraButton47.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.UltraButton47.Enabled = False
        Me.UltraButton47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton47.Location = New System.Drawing.Point(145, 69)
        Me.UltraButton47.Name = "UltraButton47"
    End Sub
End Class
