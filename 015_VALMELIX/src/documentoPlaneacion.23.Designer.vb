Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart23()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook45 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook46 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'UltraTextEditor40
        '
        Me.UltraTextEditor40.Location = New System.Drawing.Point(102, 125)
        Me.UltraTextEditor40.Multiline = True
        Me.UltraTextEditor40.Name = "UltraTextEditor40"
        Me.UltraTextEditor40.Size = New System.Drawing.Size(132, 20)
        Me.UltraTextEditor40.TabIndex = 58
        Me.UltraTextEditor40.Tag = ""
        Me.UltraTextEditor40.Text = "ULTRATEXTEDITOR10"
        '
        'UltraLabel64
        '
        Appearance105.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel64.Appearance = Appearance105
        Me.UltraLabel64.Location = New System.Drawing.Point(7, 122)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(65, 23)
        Me.UltraLabel64.TabIndex = 57
        Me.UltraLabel64.Text = "Cantidad"
        '
        'UltraTextEditor41
        '
        Me.UltraTextEditor41.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.UltraTextEditor41.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor41.Location = New System.Drawing.Point(102, 96)
        Me.UltraTextEditor41.Multiline = True
        Me.UltraTextEditor41.Name = "UltraTextEditor41"
        Me.UltraTextEditor41.Size = New System.Drawing.Size(132, 20)
        Me.UltraTextEditor41.TabIndex = 56
        Me.UltraTextEditor41.Tag = ""
        Me.UltraTextEditor41.Text = "ULTRATEXTEDITOR10"
        '
        'TextBox22
        '
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(71, 62)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox22, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox22.TabIndex = 55
        Me.TextBox22.Visible = False
        '
        'TextBox23
        '
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(71, 36)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox23, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox23.TabIndex = 54
        Me.TextBox23.Visible = False
        '
        'TextBox24
        '
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(71, 9)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox24, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox24.TabIndex = 53
        Me.TextBox24.Visible = False
        '
        'UltraNumericEditor6
        '
        Me.UltraNumericEditor6.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraNumericEditor6.Location = New System.Drawing.Point(102, 151)
        Me.UltraNumericEditor6.MaskInput = "{double:9.2}"
        Me.UltraNumericEditor6.Name = "UltraNumericEditor6"
        Me.UltraNumericEditor6.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.UltraNumericEditor6.Size = New System.Drawing.Size(132, 21)
        Me.UltraNumericEditor6.TabIndex = 50
        Me.UltraNumericEditor6.Tag = ""
        '
        'UltraLabel65
        '
        Appearance106.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel65.Appearance = Appearance106
        Me.UltraLabel65.Location = New System.Drawing.Point(7, 151)
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(128, 19)
        Me.UltraLabel65.TabIndex = 52
        Me.UltraLabel65.Text = "Peso(Toneladas)"
        '
        'UltraLabel66
        '
        Appearance107.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel66.Appearance = Appearance107
        Me.UltraLabel66.Location = New System.Drawing.Point(7, 93)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(65, 23)
        Me.UltraLabel66.TabIndex = 51
        Me.UltraLabel66.Text = "Ganchos"
        '
        'UltraButton64
        '
        Appearance108.BackColor = System.Drawing.Color.Transparent
        Appearance108.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.UltraButton64.Appearance = Appearance108
        Me.UltraButton64.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton64.Location = New System.Drawing.Point(240, 66)
        Me.UltraButton64.Name = "UltraButton64"
        Me.UltraButton64.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton64.TabIndex = 45
        '
        'UltraLabel67
        '
        Appearance109.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel67.Appearance = Appearance109
        Me.UltraLabel67.Location = New System.Drawing.Point(7, 67)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel67.TabIndex = 44
        Me.UltraLabel67.Text = "Area"
        '
        'UltraTextEditor42
        '
        Me.UltraTextEditor42.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor42.Location = New System.Drawing.Point(102, 66)
        Me.UltraTextEditor42.Name = "UltraTextEditor42"
        Me.UltraTextEditor42.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor42.TabIndex = 43
        Me.UltraTextEditor42.Tag = ""
        Me.UltraTextEditor42.Text = "UltraTextEditor1"
        '
        'UltraButton65
        '
        Appearance110.BackColor = System.Drawing.Color.Transparent
        Appearance110.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.UltraButton65.Appearance = Appearance110
        Me.UltraButton65.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton65.Location = New System.Drawing.Point(240, 39)
        Me.UltraButton65.Name = "UltraButton65"
        Me.UltraButton65.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton65.TabIndex = 42
        '
        'UltraLabel68
        '
        Appearance111.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel68.Appearance = Appearance111
        Me.UltraLabel68.Location = New System.Drawing.Point(7, 40)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel68.TabIndex = 41
        Me.UltraLabel68.Text = "Embalaje"
        '
        'UltraTextEditor43
        '
        Me.UltraTextEditor43.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor43.Location = New System.Drawing.Point(102, 39)
        Me.UltraTextEditor43.Name = "UltraTextEditor43"
        Me.UltraTextEditor43.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor43.TabIndex = 40
        Me.UltraTextEditor43.Tag = ""
        Me.UltraTextEditor43.Text = "UltraTextEditor1"
        '
        'UltraButton66
        '
        Appearance112.BackColor = System.Drawing.Color.Transparent
        Appearance112.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.UltraButton66.Appearance = Appearance112
        Me.UltraButton66.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton66.Location = New System.Drawing.Point(240, 12)
        Me.UltraButton66.Name = "UltraButton66"
        Me.UltraButton66.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton66.TabIndex = 39
        '
        'UltraLabel69
        '
        Appearance113.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel69.Appearance = Appearance113
        Me.UltraLabel69.Location = New System.Drawing.Point(7, 13)
        Me.UltraLabel69.Name = "UltraLabel69"
        Me.UltraLabel69.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel69.TabIndex = 38
        Me.UltraLabel69.Text = "Producto"
        '
        'UltraTextEditor44
        '
        Me.UltraTextEditor44.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor44.Location = New System.Drawing.Point(102, 12)
        Me.UltraTextEditor44.Name = "UltraTextEditor44"
        Me.UltraTextEditor44.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor44.TabIndex = 37
        Me.UltraTextEditor44.Tag = ""
        Me.UltraTextEditor44.Text = "UltraTextEditor44"
        '
        'UltraTabPageControl30
        '
        Me.UltraTabPageControl30.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl30.Name = "UltraTabPageControl30"
        Me.UltraTabPageControl30.Size = New System.Drawing.Size(485, 349)
        '
        'UltraTabPageControl31
        '
        Me.UltraTabPageControl31.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl31.Name = "UltraTabPageControl31"
        Me.UltraTabPageControl31.Size = New System.Drawing.Size(485, 349)
        '
        'UltraButton85
        '
        Appearance114.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton85.Appearance = Appearance114
        Me.UltraButton85.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.UltraButton85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton85.Location = New System.Drawing.Point(294, 69)
        Me.UltraButton85.Name = "UltraButton85"
        Me.UltraButton85.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton85.TabIndex = 91
        Me.UltraButton85.Text = "Nuevo"
        '
        'UltraButton86
        '
        Appearance115.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton86.Appearance = Appearance115
        Me.UltraButton86.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.UltraButton86.Enabled = False
        Me.UltraButton86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton86.Location = New System.Drawing.Point(145, 69)
        Me.UltraButton86.Name = "UltraButton86"
        Me.UltraButton86.Size = New System.Drawing.Size(143, 23)
        Me.UltraButton86.TabIndex = 89
        Me.UltraButton86.Text = "Borrar"
        '
        'UltraGrid15
        '
        Appearance116.BackColor = System.Drawing.Color.White
        Appearance116.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance116.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance116.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid15.DisplayLayout.AddNewBox.Appearance = Appearance116
        Me.UltraGrid15.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance117.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance117.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance117.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance117.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid15.DisplayLayout.AddNewBox.ButtonAppearance = Appearance117
        Me.UltraGrid15.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid15.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Popup
        Appearance118.BackColor = System.Drawing.Color.White
        Me.UltraGrid15.DisplayLayout.Appearance = Appearance118
        Appearance119.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance119.FontData.Name = "Trebuchet MS"
        Appearance119.FontData.SizeInPoints = 9.0!
        Appearance119.ForeColor = System.Drawing.Color.White
        Appearance119.TextHAlignAsString = "Right"
        Me.UltraGrid15.DisplayLayout.CaptionAppearance = Appearance119
        Me.UltraGrid15.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("UltraGrid15.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.UltraGrid15.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("UltraGrid15.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.UltraGrid15.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("UltraGrid15.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.UltraGrid15.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("UltraGrid15.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance120.FontData.BoldAsString = "True"
        Appearance120.FontData.Name = "Trebuchet MS"
        Appearance120.FontData.SizeInPoints = 10.0!
        Appearance120.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance120.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance120.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid15.DisplayLayout.GroupByBox.Appearance = Appearance120
        Me.UltraGrid15.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid15.DisplayLayout.GroupByBox.Hidden = True
        Me.UltraGrid15.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid15.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGrid15.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid15.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid15.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid15.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.UltraGrid15.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid15.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid15.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid15.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid15.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Popup
        Appearance121.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid15.DisplayLayout.Override.CardAreaAppearance = Appearance121
        Appearance122.BorderColor = System.Drawing.Color.Transparent
        Appearance122.FontData.Name = "Verdana"
        Me.UltraGrid15.DisplayLayout.Override.CellAppearance = Appearance122
        Appearance123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance123.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance123.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid15.DisplayLayout.Override.CellButtonAppearance = Appearance123
        Me.UltraGrid15.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance124.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.UltraGrid15.DisplayLayout.Override.FilterCellAppearance = Appearance124
        Appearance125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance125.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.UltraGrid15.DisplayLayout.Override.FilterClearButtonAppearance = Appearance125
        Appearance126.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance126.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraGrid15.DisplayLayout.Override.FilterRowPromptAppearance = Appearance126
        Appearance127.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance127.FontData.BoldAsString = "True"
        Appearance127.FontData.Name = "Trebuchet MS"
        Appearance127.FontData.SizeInPoints = 10.0!
        Appearance127.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance127.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance127.TextHAlignAsString = "Left"
        Appearance127.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid15.DisplayLayout.Override.HeaderAppearance = Appearance127
        Me.UltraGrid15.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid15.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance128.BorderColor = System.Drawing.Color.Transparent
        Me.UltraGrid15.DisplayLayout.Override.RowAppearance = Appearance128
        Appearance129.BackColor = System.Drawing.Color.White
        Me.UltraGrid15.DisplayLayout.Override.RowSelectorAppearance = Appearance129
        Appearance130.BorderColor = System.Drawing.Color.Transparent
        Appearance130.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid15.DisplayLayout.Override.SelectedCellAppearance = Appearance130
        Appearance131.BorderColor = System.Drawing.Color.Transparent
        Appearance131.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance131.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance131.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid15.DisplayLayout.Override.SelectedRowAppearance = Appearance131
        Appearance132.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance132.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook45.Appearance = Appearance132
        Appearance133.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook45.AppearanceHorizontal = Appearance133
        Appearance134.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance134.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook45.AppearanceVertical = Appearance134
        Appearance135.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook45.TrackAppearanceHorizontal = Appearance135
        Appearance136.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance136.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook45.TrackAppearanceVertical = Appearance136
        Me.UltraGrid15.DisplayLayout.ScrollBarLook = ScrollBarLook45
        Me.UltraGrid15.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid15.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid15.DisplayLayout.UseFixedHeaders = True
        Me.UltraGrid15.Location = New System.Drawing.Point(-1, 98)
        Me.UltraGrid15.Name = "UltraGrid15"
        Me.UltraGrid15.Size = New System.Drawing.Size(469, 181)
        Me.UltraGrid15.TabIndex = 90
        Me.UltraGrid15.Text = "Grid Caption Area"
        Me.UltraGrid15.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton87
        '
        Appearance137.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton87.Appearance = Appearance137
        Me.UltraButton87.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.UltraButton87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton87.Location = New System.Drawing.Point(10, 69)
        Me.UltraButton87.Name = "UltraButton87"
        Me.UltraButton87.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton87.TabIndex = 88
        Me.UltraButton87.Text = "Anexar"
        '
        'UltraLabel88
        '
        Appearance138.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel88.Appearance = Appearance138
        Me.UltraLabel88.Location = New System.Drawing.Point(7, 22)
        Me.UltraLabel88.Name = "UltraLabel88"
        Me.UltraLabel88.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel88.TabIndex = 76
        Me.UltraLabel88.Text = "Naviera"
        '
        'UltraTextEditor60
        '
        Me.UltraTextEditor60.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor60.Location = New System.Drawing.Point(102, 21)
        Me.UltraTextEditor60.Name = "UltraTextEditor60"
        Me.UltraTextEditor60.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor60.TabIndex = 75
        Me.UltraTextEditor60.Tag = ""
        Me.UltraTextEditor60.Text = "UltraTextEditor60"
        '
        'UltraButton88
        '
        Appearance139.BackColor = System.Drawing.Color.Transparent
        Appearance139.Image = Global.VALMELIX.My.Resources.Resources.Buscar32
        Me.UltraButton88.Appearance = Appearance139
        Me.UltraButton88.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton88.Location = New System.Drawing.Point(240, 21)
        Me.UltraButton88.Name = "UltraButton88"
        Me.UltraButton88.Size = New System.Drawing.Size(28, 24)
        Me.UltraButton88.TabIndex = 77
        '
        'TextBox34
        '
        Me.TextBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox34.Location = New System.Drawing.Point(71, 18)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(17, 20)
        Me.InboxControlStyler1.SetStyleSettings(Me.TextBox34, New Infragistics.Win.AppStyling.Runtime.InboxControlStyleSettings("", Infragistics.Win.DefaultableBoolean.[Default]))
        Me.TextBox34.TabIndex = 78
        Me.TextBox34.Visible = False
        '
        'UltraButton89
        '
        Appearance140.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton89.Appearance = Appearance140
        Me.UltraButton89.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.UltraButton89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton89.Location = New System.Drawing.Point(294, 69)
        Me.UltraButton89.Name = "UltraButton89"
        Me.UltraButton89.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton89.TabIndex = 91
        Me.UltraButton89.Text = "Nuevo"
        '
        'UltraButton90
        '
        Appearance141.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton90.Appearance = Appearance141
        Me.UltraButton90.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.UltraButton90.Enabled = False
        Me.UltraButton90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton90.Location = New System.Drawing.Point(145, 69)
        Me.UltraButton90.Name = "UltraButton90"
        Me.UltraButton90.Size = New System.Drawing.Size(143, 23)
        Me.UltraButton90.TabIndex = 89
        Me.UltraButton90.Text = "Borrar"
        '
        'UltraGrid16
        '
        Appearance142.BackColor = System.Drawing.Color.White
        Appearance142.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance142.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance142.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid16.DisplayLayout.AddNewBox.Appearance = Appearance142
        Me.UltraGrid16.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance143.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance143.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance143.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance143.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid16.DisplayLayout.AddNewBox.ButtonAppearance = Appearance143
        Me.UltraGrid16.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.UltraGrid16.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Popup
        Appearance144.BackColor = System.Drawing.Color.White
        Me.UltraGrid16.DisplayLayout.Appearance = Appearance144
        Appearance145.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance145.FontData.Name = "Trebuchet MS"
        Appearance145.FontData.SizeInPoints = 9.0!
        Appearance145.ForeColor = System.Drawing.Color.White
        Appearance145.TextHAlignAsString = "Right"
        Me.UltraGrid16.DisplayLayout.CaptionAppearance = Appearance145
        Me.UltraGrid16.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("UltraGrid16.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.UltraGrid16.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("UltraGrid16.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.UltraGrid16.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("UltraGrid16.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.UltraGrid16.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("UltraGrid16.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance146.FontData.BoldAsString = "True"
        Appearance146.FontData.Name = "Trebuchet MS"
        Appearance146.FontData.SizeInPoints = 10.0!
        Appearance146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance146.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance146.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid16.DisplayLayout.GroupByBox.Appearance = Appearance146
        Me.UltraGrid16.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid16.DisplayLayout.GroupByBox.Hidden = True
        Me.UltraGrid16.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid16.DisplayLayout.MaxRowScrollRegions = 1
        Me.UltraGrid16.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.UltraGrid16.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid16.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid16.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.UltraGrid16.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid16.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid16.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid16.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraGrid16.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Popup
        Appearance147.BackColor = System.Drawing.Color.Transparent
        Me.UltraGrid16.DisplayLayout.Override.CardAreaAppearance = Appearance147
        Appearance148.BorderColor = System.Drawing.Color.Transparent
        Appearance148.FontData.Name = "Verdana"
        Me.UltraGrid16.DisplayLayout.Override.CellAppearance = Appearance148
        Appearance149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance149.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance149.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid16.DisplayLayout.Override.CellButtonAppearance = Appearance149
        Me.UltraGrid16.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance150.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.UltraGrid16.DisplayLayout.Override.FilterCellAppearance = Appearance150
        Appearance151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance151.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.UltraGrid16.DisplayLayout.Override.FilterClearButtonAppearance = Appearance151
        Appearance152.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance152.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.UltraGrid16.DisplayLayout.Override.FilterRowPromptAppearance = Appearance152
        Appearance153.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance153.FontData.BoldAsString = "True"
        Appearance153.FontData.Name = "Trebuchet MS"
        Appearance153.FontData.SizeInPoints = 10.0!
        Appearance153.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance153.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Centered
        Appearance153.TextHAlignAsString = "Left"
        Appearance153.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraGrid16.DisplayLayout.Override.HeaderAppearance = Appearance153
        Me.UltraGrid16.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid16.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance154.BorderColor = System.Drawing.Color.Transparent
        Me.UltraGrid16.DisplayLayout.Override.RowAppearance = Appearance154
        Appearance155.BackColor = System.Drawing.Color.White
        Me.UltraGrid16.DisplayLayout.Override.RowSelectorAppearance = Appearance155
        Appearance156.BorderColor = System.Drawing.Color.Transparent
        Appearance156.ForeColor = System.Drawing.Color.Black
        Me.UltraGrid16.DisplayLayout.Override.SelectedCellAppearance = Appearance156
        Appearance157.BorderColor = System.Drawing.Color.Transparent
        Appearance157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance157.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance157.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.UltraGrid16.DisplayLayout.Override.SelectedRowAppearance = Appearance157
        Appearance158.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance158.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook46.Appearance = Appearance158
        Appearance159.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook46.AppearanceHorizontal = Appearance159
        Appearance160.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance160.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook46.AppearanceVertical = Appearance160
        Appearance161.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook46.TrackAppearanceHorizontal = Appearance161
        Appearance162.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance162.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook46.TrackAppearanceVertical = Appearance162
        Me.UltraGrid16.DisplayLayout.ScrollBarLook = ScrollBarLook46
        Me.UltraGrid16.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.UltraGrid16.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid16.DisplayLayout.UseFixedHeaders = True
        Me.UltraGrid16.Location = New System.Drawing.Point(-1, 98)
        Me.UltraGrid16.Name = "UltraGrid16"
        Me.UltraGrid16.Size = New System.Drawing.Size(469, 181)
        Me.UltraGrid16.TabIndex = 90
        Me.UltraGrid16.Text = "Grid Caption Area"
        Me.UltraGrid16.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton91
        '
        Appearance163.BackColor = System.Drawing.Color.Gainsboro
        Me.UltraButton91.Appearance = Appearance163
        Me.UltraButton91.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.UltraButton91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton91.Location = New System.Drawing.Point(10, 69)
        Me.UltraButton91.Name = "UltraButton91"
        Me.UltraButton91.Size = New System.Drawing.Size(131, 23)
        Me.UltraButton91.TabIndex = 88
        Me.UltraButton91.Text = "Anexar"
        '
        'UltraLabel89
        '
        Appearance164.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel89.Appearance = Appearance164
        Me.UltraLabel89.Location = New System.Drawing.Point(7, 22)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(86, 17)
        Me.UltraLabel89.TabIndex = 76
        Me.UltraLabel89.Text = "Naviera"
        '
        'UltraTextEditor61
        '
        Me.UltraTextEditor61.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor61.Location = New System.Drawing.Point(102, 21)
        Me.UltraTextEditor61.Name = "UltraTextEditor61"
        Me.UltraTextEditor61.Size = New System.Drawing.Size(132, 21)
        Me.UltraTextEditor61.TabIndex = 75
        Me.UltraTextEditor61.Tag = ""
        Me.UltraTextEditor61.Text = "UltraTextEditor61"
        '
    End Sub

End Class
