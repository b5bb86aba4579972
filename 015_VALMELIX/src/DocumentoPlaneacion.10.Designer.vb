Partial Public Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo70 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo71 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance0 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo0 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand34 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("MANIOBRISTASEXPO", -1)
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim ScrollBarLook5 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo68 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand35 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("NAVIERAEXPO", -1)
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAVIERA")
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_NAVIERA")
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook6 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo72 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo73 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo74 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand36 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("AGADUANALEXPO", -1)
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAGADUANAL")
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOMBRE")
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        Me.GridEquiposCEnt.Size = New System.Drawing.Size(721, 180)
        Me.GridEquiposCEnt.TabIndex = 120
        Me.GridEquiposCEnt.Text = "Equipo y Maquinaria para carga y descarga"
        Me.GridEquiposCEnt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance65.BackColor = System.Drawing.Color.Gainsboro
        Appearance65.Image = My.Resources.Resources.boton_quitar_16
        Appearance65.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarEquiposCEnt.Appearance = Appearance65
        Me.btnBorrarEquiposCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnBorrarEquiposCEnt.Enabled = False
        Me.btnBorrarEquiposCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarEquiposCEnt.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarEquiposCEnt.Name = "btnBorrarEquiposCEnt"
        Me.btnBorrarEquiposCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarEquiposCEnt.TabIndex = 114
        UltraToolTipInfo70.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite B" & _
            "orrar un Renglón&edsp;</span>"
        UltraToolTipInfo70.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarEquiposCEnt, UltraToolTipInfo70)
        Appearance67.BackColor = System.Drawing.Color.Gainsboro
        Appearance67.Image = My.Resources.Resources.boton_agregar_16
        Appearance67.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarEquiposCEnt.Appearance = Appearance67
        Me.btnAgregarEquiposCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnAgregarEquiposCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarEquiposCEnt.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarEquiposCEnt.Name = "btnAgregarEquiposCEnt"
        Me.btnAgregarEquiposCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarEquiposCEnt.TabIndex = 113
        UltraToolTipInfo71.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_"">Permieta Agregar la relación de Equipo a u" & _
            "tilizar</span>"
        UltraToolTipInfo71.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarEquiposCEnt, UltraToolTipInfo71)
        Me.UltraTabPageControl52.Controls.Add(Me.btnEditarManiobristaCEnt)
        Me.UltraTabPageControl52.Controls.Add(Me.btnBorrarManiobristaCEnt)
        Me.UltraTabPageControl52.Controls.Add(Me.btnAgregarManiobristaCEnt)
        Me.UltraTabPageControl52.Controls.Add(Me.GridManiobristasCEnt)
        Me.UltraTabPageControl52.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl52.Name = "UltraTabPageControl52"
        Me.UltraTabPageControl52.Size = New System.Drawing.Size(721, 210)
        Me.btnEditarManiobristaCEnt.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarManiobristaCEnt.Name = "btnEditarManiobristaCEnt"
        Me.btnEditarManiobristaCEnt.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarManiobristaCEnt.TabIndex = 111
        Me.btnEditarManiobristaCEnt.Text = "Editar"
        Appearance0.BackColor = System.Drawing.Color.Gainsboro
        Appearance0.Image = My.Resources.Resources.boton_quitar_16
        Appearance0.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarManiobristaCEnt.Appearance = Appearance0
        Me.btnBorrarManiobristaCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnBorrarManiobristaCEnt.Enabled = False
        Me.btnBorrarManiobristaCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarManiobristaCEnt.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarManiobristaCEnt.Name = "btnBorrarManiobristaCEnt"
        Me.btnBorrarManiobristaCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarManiobristaCEnt.TabIndex = 110
        UltraToolTipInfo0.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite B" & _
            "orrar un Renglón&edsp;</span>"
        UltraToolTipInfo0.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarManiobristaCEnt, UltraToolTipInfo0)
        Appearance1.BackColor = System.Drawing.Color.Gainsboro
        Appearance1.Image = My.Resources.Resources.boton_agregar_16
        Appearance1.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarManiobristaCEnt.Appearance = Appearance1
        Me.btnAgregarManiobristaCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnAgregarManiobristaCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarManiobristaCEnt.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarManiobristaCEnt.Name = "btnAgregarManiobristaCEnt"
        Me.btnAgregarManiobristaCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarManiobristaCEnt.TabIndex = 109
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar una empresa Maniobrista</span>"
        UltraToolTipInfo1.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarManiobristaCEnt, UltraToolTipInfo1)
        Me.GridManiobristasCEnt.DataSource = Me.MANIOBRISTASEXPOBindingSource
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridManiobristasCEnt.DisplayLayout.AddNewBox.Appearance = Appearance2
        Me.GridManiobristasCEnt.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance3.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance3.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance3.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasCEnt.DisplayLayout.AddNewBox.ButtonAppearance = Appearance3
        Me.GridManiobristasCEnt.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridManiobristasCEnt.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance4.BackColor = System.Drawing.Color.White
        Me.GridManiobristasCEnt.DisplayLayout.Appearance = Appearance4
        UltraGridColumn279.Header.VisiblePosition = 0
        UltraGridColumn279.Hidden = True
        UltraGridColumn280.Header.VisiblePosition = 1
        UltraGridColumn280.Width = 315
        UltraGridBand34.Columns.AddRange(New Object() {UltraGridColumn279, UltraGridColumn280})
        Me.GridManiobristasCEnt.DisplayLayout.BandsSerializer.Add(UltraGridBand34)
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance5.FontData.Name = "Trebuchet MS"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.White
        Appearance5.TextHAlignAsString = "Right"
        Me.GridManiobristasCEnt.DisplayLayout.CaptionAppearance = Appearance5
        Me.GridManiobristasCEnt.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridManiobristasCEnt.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridManiobristasCEnt.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridManiobristasCEnt.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridManiobristasCEnt.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridManiobristasCEnt.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridManiobristasCEnt.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridManiobristasCEnt.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance6.FontData.BoldAsString = "True"
        Appearance6.FontData.Name = "Trebuchet MS"
        Appearance6.FontData.SizeInPoints = 10.0!
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance6.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance6.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasCEnt.DisplayLayout.GroupByBox.Appearance = Appearance6
        Me.GridManiobristasCEnt.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasCEnt.DisplayLayout.GroupByBox.Hidden = True
        Me.GridManiobristasCEnt.DisplayLayout.MaxColScrollRegions = 1
        Me.GridManiobristasCEnt.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridManiobristasCEnt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridManiobristasCEnt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasCEnt.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasCEnt.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridManiobristasCEnt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridManiobristasCEnt.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasCEnt.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasCEnt.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridManiobristasCEnt.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance7.BackColor = System.Drawing.Color.Transparent
        Me.GridManiobristasCEnt.DisplayLayout.Override.CardAreaAppearance = Appearance7
        Appearance8.BorderColor = System.Drawing.Color.Transparent
        Appearance8.FontData.Name = "Verdana"
        Me.GridManiobristasCEnt.DisplayLayout.Override.CellAppearance = Appearance8
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance9.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance9.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasCEnt.DisplayLayout.Override.CellButtonAppearance = Appearance9
        Me.GridManiobristasCEnt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridManiobristasCEnt.DisplayLayout.Override.FilterCellAppearance = Appearance10
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance11.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridManiobristasCEnt.DisplayLayout.Override.FilterClearButtonAppearance = Appearance11
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance12.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridManiobristasCEnt.DisplayLayout.Override.FilterRowPromptAppearance = Appearance12
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance13.FontData.BoldAsString = "True"
        Appearance13.FontData.Name = "Trebuchet MS"
        Appearance13.FontData.SizeInPoints = 10.0!
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance13.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridManiobristasCEnt.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.GridManiobristasCEnt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridManiobristasCEnt.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance14.BorderColor = System.Drawing.Color.Transparent
        Me.GridManiobristasCEnt.DisplayLayout.Override.RowAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.White
        Me.GridManiobristasCEnt.DisplayLayout.Override.RowSelectorAppearance = Appearance15
        Appearance16.BorderColor = System.Drawing.Color.Transparent
        Appearance16.ForeColor = System.Drawing.Color.Black
        Me.GridManiobristasCEnt.DisplayLayout.Override.SelectedCellAppearance = Appearance16
        Appearance17.BorderColor = System.Drawing.Color.Transparent
        Appearance17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance17.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridManiobristasCEnt.DisplayLayout.Override.SelectedRowAppearance = Appearance17
        Appearance18.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance18.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook5.Appearance = Appearance18
        Appearance19.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook5.AppearanceHorizontal = Appearance19
        Appearance20.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance20.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook5.AppearanceVertical = Appearance20
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook5.TrackAppearanceHorizontal = Appearance21
        Appearance22.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance22.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook5.TrackAppearanceVertical = Appearance22
        Me.GridManiobristasCEnt.DisplayLayout.ScrollBarLook = ScrollBarLook5
        Me.GridManiobristasCEnt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridManiobristasCEnt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridManiobristasCEnt.DisplayLayout.UseFixedHeaders = True
        Me.GridManiobristasCEnt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridManiobristasCEnt.Location = New System.Drawing.Point(0, 30)
        Me.GridManiobristasCEnt.Name = "GridManiobristasCEnt"
        Me.GridManiobristasCEnt.Size = New System.Drawing.Size(721, 180)
        Me.GridManiobristasCEnt.TabIndex = 104
        Me.GridManiobristasCEnt.Text = "Empresas Maniobristas"
        Me.GridManiobristasCEnt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraTabPageControl48.Controls.Add(Me.btnEditarNavieraCEnt)
        Me.UltraTabPageControl48.Controls.Add(Me.btnBorrrarNavieraCEnt)
        Me.UltraTabPageControl48.Controls.Add(Me.GridNavierasCEnt)
        Me.UltraTabPageControl48.Controls.Add(Me.btnAgregarNavieraCEnt)
        Me.UltraTabPageControl48.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl48.Name = "UltraTabPageControl48"
        Me.UltraTabPageControl48.Size = New System.Drawing.Size(721, 210)
        Me.btnEditarNavieraCEnt.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarNavieraCEnt.Name = "btnEditarNavieraCEnt"
        Me.btnEditarNavieraCEnt.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarNavieraCEnt.TabIndex = 99
        Me.btnEditarNavieraCEnt.Text = "Editar"
        Appearance63.BackColor = System.Drawing.Color.Gainsboro
        Appearance63.Image = My.Resources.Resources.boton_quitar_16
        Appearance63.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrrarNavieraCEnt.Appearance = Appearance63
        Me.btnBorrrarNavieraCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnBorrrarNavieraCEnt.Enabled = False
        Me.btnBorrrarNavieraCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrrarNavieraCEnt.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrrarNavieraCEnt.Name = "btnBorrrarNavieraCEnt"
        Me.btnBorrrarNavieraCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrrarNavieraCEnt.TabIndex = 89
        UltraToolTipInfo68.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite B" & _
            "orrar un Renglón&edsp;</span>"
        UltraToolTipInfo68.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrrarNavieraCEnt, UltraToolTipInfo68)
        Me.GridNavierasCEnt.DataSource = Me.NAVIERAEXPOBindingSource
        Appearance64.BackColor = System.Drawing.Color.White
        Appearance64.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridNavierasCEnt.DisplayLayout.AddNewBox.Appearance = Appearance64
        Me.GridNavierasCEnt.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance66.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance66.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance66.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasCEnt.DisplayLayout.AddNewBox.ButtonAppearance = Appearance66
        Me.GridNavierasCEnt.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridNavierasCEnt.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance68.BackColor = System.Drawing.Color.White
        Me.GridNavierasCEnt.DisplayLayout.Appearance = Appearance68
        UltraGridColumn281.Header.VisiblePosition = 0
        UltraGridColumn281.Hidden = True
        UltraGridColumn282.Header.VisiblePosition = 1
        UltraGridColumn282.Width = 350
        UltraGridBand35.Columns.AddRange(New Object() {UltraGridColumn281, UltraGridColumn282})
        Me.GridNavierasCEnt.DisplayLayout.BandsSerializer.Add(UltraGridBand35)
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance69.FontData.Name = "Trebuchet MS"
        Appearance69.FontData.SizeInPoints = 9.0!
        Appearance69.ForeColor = System.Drawing.Color.White
        Appearance69.TextHAlignAsString = "Right"
        Me.GridNavierasCEnt.DisplayLayout.CaptionAppearance = Appearance69
        Me.GridNavierasCEnt.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridNavierasCEnt.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridNavierasCEnt.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridNavierasCEnt.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridNavierasCEnt.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridNavierasCEnt.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridNavierasCEnt.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridNavierasCEnt.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance70.FontData.BoldAsString = "True"
        Appearance70.FontData.Name = "Trebuchet MS"
        Appearance70.FontData.SizeInPoints = 10.0!
        Appearance70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance70.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance70.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasCEnt.DisplayLayout.GroupByBox.Appearance = Appearance70
        Me.GridNavierasCEnt.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasCEnt.DisplayLayout.GroupByBox.Hidden = True
        Me.GridNavierasCEnt.DisplayLayout.MaxColScrollRegions = 1
        Me.GridNavierasCEnt.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridNavierasCEnt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridNavierasCEnt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasCEnt.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasCEnt.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridNavierasCEnt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridNavierasCEnt.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasCEnt.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasCEnt.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.GridNavierasCEnt.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance71.BackColor = System.Drawing.Color.Transparent
        Me.GridNavierasCEnt.DisplayLayout.Override.CardAreaAppearance = Appearance71
        Appearance72.BorderColor = System.Drawing.Color.Transparent
        Appearance72.FontData.Name = "Verdana"
        Me.GridNavierasCEnt.DisplayLayout.Override.CellAppearance = Appearance72
        Appearance73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance73.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance73.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasCEnt.DisplayLayout.Override.CellButtonAppearance = Appearance73
        Me.GridNavierasCEnt.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridNavierasCEnt.DisplayLayout.Override.FilterCellAppearance = Appearance74
        Appearance75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance75.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridNavierasCEnt.DisplayLayout.Override.FilterClearButtonAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance76.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.GridNavierasCEnt.DisplayLayout.Override.FilterRowPromptAppearance = Appearance76
        Appearance77.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance77.FontData.BoldAsString = "True"
        Appearance77.FontData.Name = "Trebuchet MS"
        Appearance77.FontData.SizeInPoints = 10.0!
        Appearance77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance77.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance77.TextHAlignAsString = "Left"
        Appearance77.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridNavierasCEnt.DisplayLayout.Override.HeaderAppearance = Appearance77
        Me.GridNavierasCEnt.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridNavierasCEnt.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance78.BorderColor = System.Drawing.Color.Transparent
        Me.GridNavierasCEnt.DisplayLayout.Override.RowAppearance = Appearance78
        Appearance79.BackColor = System.Drawing.Color.White
        Me.GridNavierasCEnt.DisplayLayout.Override.RowSelectorAppearance = Appearance79
        Appearance80.BorderColor = System.Drawing.Color.Transparent
        Appearance80.ForeColor = System.Drawing.Color.Black
        Me.GridNavierasCEnt.DisplayLayout.Override.SelectedCellAppearance = Appearance80
        Appearance81.BorderColor = System.Drawing.Color.Transparent
        Appearance81.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance81.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance81.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridNavierasCEnt.DisplayLayout.Override.SelectedRowAppearance = Appearance81
        Appearance82.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance82.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook6.Appearance = Appearance82
        Appearance83.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook6.AppearanceHorizontal = Appearance83
        Appearance84.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance84.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook6.AppearanceVertical = Appearance84
        Appearance85.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook6.TrackAppearanceHorizontal = Appearance85
        Appearance86.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance86.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook6.TrackAppearanceVertical = Appearance86
        Me.GridNavierasCEnt.DisplayLayout.ScrollBarLook = ScrollBarLook6
        Me.GridNavierasCEnt.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridNavierasCEnt.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridNavierasCEnt.DisplayLayout.UseFixedHeaders = True
        Me.GridNavierasCEnt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridNavierasCEnt.Location = New System.Drawing.Point(0, 30)
        Me.GridNavierasCEnt.Name = "GridNavierasCEnt"
        Me.GridNavierasCEnt.Size = New System.Drawing.Size(721, 180)
        Me.GridNavierasCEnt.TabIndex = 90
        Me.GridNavierasCEnt.Text = "Empresas Navieras"
        Me.GridNavierasCEnt.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance87.BackColor = System.Drawing.Color.Gainsboro
        Appearance87.Image = My.Resources.Resources.boton_agregar_16
        Appearance87.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarNavieraCEnt.Appearance = Appearance87
        Me.btnAgregarNavieraCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnAgregarNavieraCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarNavieraCEnt.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarNavieraCEnt.Name = "btnAgregarNavieraCEnt"
        Me.btnAgregarNavieraCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarNavieraCEnt.TabIndex = 88
        UltraToolTipInfo72.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar una nueva Naviera&edsp;</span>"
        UltraToolTipInfo72.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarNavieraCEnt, UltraToolTipInfo72)
        Me.UltraTabPageControl53.Controls.Add(Me.btnEditarAgAduanalCEnt)
        Me.UltraTabPageControl53.Controls.Add(Me.btnBorrarAgAduanalCEnt)
        Me.UltraTabPageControl53.Controls.Add(Me.btnAgregarAgAduanalCEnt)
        Me.UltraTabPageControl53.Controls.Add(Me.GridAgAduanalCEnt)
        Me.UltraTabPageControl53.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl53.Name = "UltraTabPageControl53"
        Me.UltraTabPageControl53.Size = New System.Drawing.Size(721, 210)
        Me.btnEditarAgAduanalCEnt.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarAgAduanalCEnt.Name = "btnEditarAgAduanalCEnt"
        Me.btnEditarAgAduanalCEnt.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarAgAduanalCEnt.TabIndex = 118
        Me.btnEditarAgAduanalCEnt.Text = "Editar"
        Appearance88.BackColor = System.Drawing.Color.Gainsboro
        Appearance88.Image = My.Resources.Resources.boton_quitar_16
        Appearance88.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarAgAduanalCEnt.Appearance = Appearance88
        Me.btnBorrarAgAduanalCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnBorrarAgAduanalCEnt.Enabled = False
        Me.btnBorrarAgAduanalCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarAgAduanalCEnt.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarAgAduanalCEnt.Name = "btnBorrarAgAduanalCEnt"
        Me.btnBorrarAgAduanalCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarAgAduanalCEnt.TabIndex = 117
        UltraToolTipInfo73.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite B" & _
            "orrar un Renglón&edsp;</span>"
        UltraToolTipInfo73.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarAgAduanalCEnt, UltraToolTipInfo73)
        Appearance89.BackColor = System.Drawing.Color.Gainsboro
        Appearance89.Image = My.Resources.Resources.boton_agregar_16
        Appearance89.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarAgAduanalCEnt.Appearance = Appearance89
        Me.btnAgregarAgAduanalCEnt.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2003ToolbarButton
        Me.btnAgregarAgAduanalCEnt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarAgAduanalCEnt.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarAgAduanalCEnt.Name = "btnAgregarAgAduanalCEnt"
        Me.btnAgregarAgAduanalCEnt.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarAgAduanalCEnt.TabIndex = 116
        UltraToolTipInfo74.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite A" & _
            "gregar un nuevo Agente Aduanal para revisión de planeación</span>"
        UltraToolTipInfo74.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarAgAduanalCEnt, UltraToolTipInfo74)
        Me.GridAgAduanalCEnt.DataSource = Me.AGADUANALEXPOBindingSource
        Appearance90.BackColor = System.Drawing.Color.White
        Appearance90.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance90.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridAgAduanalCEnt.DisplayLayout.AddNewBox.Appearance = Appearance90
        Me.GridAgAduanalCEnt.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance91.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance91.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance91.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalCEnt.DisplayLayout.AddNewBox.ButtonAppearance = Appearance91
        Me.GridAgAduanalCEnt.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridAgAduanalCEnt.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance92.BackColor = System.Drawing.Color.White
        Me.GridAgAduanalCEnt.DisplayLayout.Appearance = Appearance92
        UltraGridColumn283.Header.VisiblePosition = 0
        UltraGridColumn283.Hidden = True
        UltraGridColumn284.Header.VisiblePosition = 1
        UltraGridColumn284.Width = 350
        UltraGridBand36.Columns.AddRange(New Object() {UltraGridColumn283, UltraGridColumn284})
        Me.GridAgAduanalCEnt.DisplayLayout.BandsSerializer.Add(UltraGridBand36)
        Appearance93.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance93.FontData.Name = "Trebuchet MS"
        Appearance93.FontData.SizeInPoints = 9.0!
        Appearance93.ForeColor = System.Drawing.Color.White
        Appearance93.TextHAlignAsString = "Right"
        Me.GridAgAduanalCEnt.DisplayLayout.CaptionAppearance = Appearance93
        Me.GridAgAduanalCEnt.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridAgAduanalCEnt.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridAgAduanalCEnt.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridAgAduanalCEnt.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridAgAduanalCEnt.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridAgAduanalCEnt.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridAgAduanalCEnt.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridAgAduanalCEnt.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance94.FontData.BoldAsString = "True"
        Appearance94.FontData.Name = "Trebuchet MS"
        Appearance94.FontData.SizeInPoints = 10.0!
        Appearance94.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance94.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance94.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridAgAduanalCEnt.DisplayLayout.GroupByBox.Appearance = Appearance94
        Me.GridAgAduanalCEnt.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.GridAgAduanalCEnt.DisplayLayout.GroupByBox.Hidden = True
        Me.GridAgAduanalCEnt.DisplayLayout.MaxColScrollRegions = 1
        Me.GridAgAduanalCEnt.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridAgAduanalCEnt.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        Me.GridAgAduanalCEnt.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalCEnt.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridAgAduanalCEnt.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.GridAgAduanalCEnt.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
    End Sub

End Class
