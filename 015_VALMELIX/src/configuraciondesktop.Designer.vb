<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class configuraciondesktop
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(configuraciondesktop))
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("widgets", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("widget")
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraWinScrollBar1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("widgets", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("widget")
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraWinScrollBar2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("widgets", -1)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("widget")
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraWinScrollBar3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("widgets", -1)
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("id")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("widget")
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraWinScrollBar4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.cmb11 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb10 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb01 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.cmb00 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.chkhabilitarinicio = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.StatusBar = New Infragistics.Win.UltraWinStatusBar.UltraStatusBar
        Me.WidgetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_configuracion = New VALMELIX.DS_configuracion
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.cmb11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmb00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.WidgetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_configuracion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(5, 73)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(398, 163)
        Me.UltraGroupBox1.TabIndex = 0
        Me.UltraGroupBox1.Text = "Configuración Desktop"
        Me.UltraGroupBox1.ViewStyle = CType(3, Infragistics.Win.Misc.GroupBoxViewStyle)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmb11, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmb10, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmb01, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmb00, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(392, 144)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'cmb11
        '
        Me.cmb11.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmb11.DataSource = Me.WidgetsBindingSource
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmb11.DisplayLayout.AddNewBox.Appearance = Appearance1
        Me.cmb11.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance2.ImageBackground = CType(resources.GetObject("Appearance2.ImageBackground"), System.Drawing.Image)
        Appearance2.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance2.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance2.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb11.DisplayLayout.AddNewBox.ButtonAppearance = Appearance2
        Me.cmb11.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmb11.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance3.BackColor = System.Drawing.Color.White
        Me.cmb11.DisplayLayout.Appearance = Appearance3
        UltraGridColumn1.Header.Caption = "ID"
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 72
        UltraGridColumn2.Header.Caption = "Gadget"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 181
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.cmb11.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.cmb11.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance4.FontData.Name = "Trebuchet MS"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Right"
        Me.cmb11.DisplayLayout.CaptionAppearance = Appearance4
        Me.cmb11.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmb11.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmb11.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmb11.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmb11.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmb11.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmb11.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmb11.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmb11.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Trebuchet MS"
        Appearance5.FontData.SizeInPoints = 10.0!
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance5.ImageBackground = CType(resources.GetObject("Appearance5.ImageBackground"), System.Drawing.Image)
        Appearance5.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance5.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb11.DisplayLayout.GroupByBox.Appearance = Appearance5
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb11.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance6
        Me.cmb11.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.cmb11.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance7.BackColor2 = System.Drawing.SystemColors.Control
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance7.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb11.DisplayLayout.GroupByBox.PromptAppearance = Appearance7
        Me.cmb11.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb11.DisplayLayout.MaxRowScrollRegions = 1
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb11.DisplayLayout.Override.ActiveCellAppearance = Appearance8
        Appearance9.BackColor = System.Drawing.SystemColors.Highlight
        Appearance9.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb11.DisplayLayout.Override.ActiveRowAppearance = Appearance9
        Me.cmb11.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cmb11.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb11.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb11.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb11.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance10.BackColor = System.Drawing.Color.Transparent
        Me.cmb11.DisplayLayout.Override.CardAreaAppearance = Appearance10
        Appearance11.BorderColor = System.Drawing.Color.Transparent
        Appearance11.FontData.Name = "Verdana"
        Me.cmb11.DisplayLayout.Override.CellAppearance = Appearance11
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance12.ImageBackground = CType(resources.GetObject("Appearance12.ImageBackground"), System.Drawing.Image)
        Appearance12.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance12.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb11.DisplayLayout.Override.CellButtonAppearance = Appearance12
        Me.cmb11.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmb11.DisplayLayout.Override.CellPadding = 0
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmb11.DisplayLayout.Override.FilterCellAppearance = Appearance13
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance14.ImageBackground = CType(resources.GetObject("Appearance14.ImageBackground"), System.Drawing.Image)
        Appearance14.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmb11.DisplayLayout.Override.FilterClearButtonAppearance = Appearance14
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance15.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.cmb11.DisplayLayout.Override.FilterRowPromptAppearance = Appearance15
        Appearance16.BackColor = System.Drawing.SystemColors.Control
        Appearance16.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance16.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance16.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb11.DisplayLayout.Override.GroupByRowAppearance = Appearance16
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.FontData.Name = "Trebuchet MS"
        Appearance17.FontData.SizeInPoints = 10.0!
        Appearance17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance17.ImageBackground = CType(resources.GetObject("Appearance17.ImageBackground"), System.Drawing.Image)
        Appearance17.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmb11.DisplayLayout.Override.HeaderAppearance = Appearance17
        Me.cmb11.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb11.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance18.BorderColor = System.Drawing.Color.Transparent
        Me.cmb11.DisplayLayout.Override.RowAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.Color.White
        Me.cmb11.DisplayLayout.Override.RowSelectorAppearance = Appearance19
        Me.cmb11.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BorderColor = System.Drawing.Color.Transparent
        Appearance20.ForeColor = System.Drawing.Color.Black
        Me.cmb11.DisplayLayout.Override.SelectedCellAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Transparent
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance21.ImageBackground = CType(resources.GetObject("Appearance21.ImageBackground"), System.Drawing.Image)
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb11.DisplayLayout.Override.SelectedRowAppearance = Appearance21
        Appearance22.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb11.DisplayLayout.Override.TemplateAddRowAppearance = Appearance22
        Appearance23.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance23.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar1.Appearance = Appearance23
        Appearance24.ImageBackground = CType(resources.GetObject("Appearance24.ImageBackground"), System.Drawing.Image)
        Appearance24.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        UltraWinScrollBar1.AppearanceHorizontal = Appearance24
        Appearance25.ImageBackground = CType(resources.GetObject("Appearance25.ImageBackground"), System.Drawing.Image)
        Appearance25.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance25.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar1.AppearanceVertical = Appearance25
        Appearance26.ImageBackground = CType(resources.GetObject("Appearance26.ImageBackground"), System.Drawing.Image)
        Appearance26.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        UltraWinScrollBar1.TrackAppearanceHorizontal = Appearance26
        Appearance27.ImageBackground = CType(resources.GetObject("Appearance27.ImageBackground"), System.Drawing.Image)
        Appearance27.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance27.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar1.TrackAppearanceVertical = Appearance27
        Me.cmb11.DisplayLayout.ScrollBarLook = UltraWinScrollBar1
        Me.cmb11.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cmb11.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb11.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb11.DisplayMember = "widget"
        Me.cmb11.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cmb11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmb11.Location = New System.Drawing.Point(200, 76)
        Me.cmb11.Name = "cmb11"
        Me.cmb11.Size = New System.Drawing.Size(182, 22)
        Me.cmb11.TabIndex = 3
        Me.cmb11.Text = "Grid Caption Area"
        Me.cmb11.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmb11.ValueMember = "id"
        '
        'cmb10
        '
        Me.cmb10.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmb10.DataSource = Me.WidgetsBindingSource
        Appearance28.BackColor = System.Drawing.Color.White
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmb10.DisplayLayout.AddNewBox.Appearance = Appearance28
        Me.cmb10.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance29.ImageBackground = CType(resources.GetObject("Appearance29.ImageBackground"), System.Drawing.Image)
        Appearance29.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance29.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance29.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb10.DisplayLayout.AddNewBox.ButtonAppearance = Appearance29
        Me.cmb10.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmb10.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance30.BackColor = System.Drawing.Color.White
        Me.cmb10.DisplayLayout.Appearance = Appearance30
        UltraGridColumn7.Header.Caption = "ID"
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Width = 72
        UltraGridColumn8.Header.Caption = "Gadget"
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Width = 181
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8})
        Me.cmb10.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.cmb10.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance31.FontData.Name = "Trebuchet MS"
        Appearance31.FontData.SizeInPoints = 9.0!
        Appearance31.ForeColor = System.Drawing.Color.White
        Appearance31.TextHAlignAsString = "Right"
        Me.cmb10.DisplayLayout.CaptionAppearance = Appearance31
        Me.cmb10.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmb10.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmb10.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmb10.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmb10.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmb10.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmb10.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmb10.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmb10.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance32.FontData.BoldAsString = "True"
        Appearance32.FontData.Name = "Trebuchet MS"
        Appearance32.FontData.SizeInPoints = 10.0!
        Appearance32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance32.ImageBackground = CType(resources.GetObject("Appearance32.ImageBackground"), System.Drawing.Image)
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb10.DisplayLayout.GroupByBox.Appearance = Appearance32
        Appearance33.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb10.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance33
        Me.cmb10.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.cmb10.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance34.BackColor2 = System.Drawing.SystemColors.Control
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance34.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb10.DisplayLayout.GroupByBox.PromptAppearance = Appearance34
        Me.cmb10.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb10.DisplayLayout.MaxRowScrollRegions = 1
        Appearance35.BackColor = System.Drawing.SystemColors.Window
        Appearance35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb10.DisplayLayout.Override.ActiveCellAppearance = Appearance35
        Appearance36.BackColor = System.Drawing.SystemColors.Highlight
        Appearance36.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb10.DisplayLayout.Override.ActiveRowAppearance = Appearance36
        Me.cmb10.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cmb10.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb10.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb10.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb10.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance37.BackColor = System.Drawing.Color.Transparent
        Me.cmb10.DisplayLayout.Override.CardAreaAppearance = Appearance37
        Appearance38.BorderColor = System.Drawing.Color.Transparent
        Appearance38.FontData.Name = "Verdana"
        Me.cmb10.DisplayLayout.Override.CellAppearance = Appearance38
        Appearance39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance39.ImageBackground = CType(resources.GetObject("Appearance39.ImageBackground"), System.Drawing.Image)
        Appearance39.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance39.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb10.DisplayLayout.Override.CellButtonAppearance = Appearance39
        Me.cmb10.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmb10.DisplayLayout.Override.CellPadding = 0
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmb10.DisplayLayout.Override.FilterCellAppearance = Appearance40
        Appearance41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance41.ImageBackground = CType(resources.GetObject("Appearance41.ImageBackground"), System.Drawing.Image)
        Appearance41.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmb10.DisplayLayout.Override.FilterClearButtonAppearance = Appearance41
        Appearance42.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance42.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.cmb10.DisplayLayout.Override.FilterRowPromptAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.SystemColors.Control
        Appearance43.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance43.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance43.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb10.DisplayLayout.Override.GroupByRowAppearance = Appearance43
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance44.FontData.BoldAsString = "True"
        Appearance44.FontData.Name = "Trebuchet MS"
        Appearance44.FontData.SizeInPoints = 10.0!
        Appearance44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance44.ImageBackground = CType(resources.GetObject("Appearance44.ImageBackground"), System.Drawing.Image)
        Appearance44.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance44.TextHAlignAsString = "Left"
        Appearance44.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmb10.DisplayLayout.Override.HeaderAppearance = Appearance44
        Me.cmb10.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb10.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance45.BorderColor = System.Drawing.Color.Transparent
        Me.cmb10.DisplayLayout.Override.RowAppearance = Appearance45
        Appearance46.BackColor = System.Drawing.Color.White
        Me.cmb10.DisplayLayout.Override.RowSelectorAppearance = Appearance46
        Me.cmb10.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance47.BorderColor = System.Drawing.Color.Transparent
        Appearance47.ForeColor = System.Drawing.Color.Black
        Me.cmb10.DisplayLayout.Override.SelectedCellAppearance = Appearance47
        Appearance48.BorderColor = System.Drawing.Color.Transparent
        Appearance48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance48.ImageBackground = CType(resources.GetObject("Appearance48.ImageBackground"), System.Drawing.Image)
        Appearance48.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance48.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb10.DisplayLayout.Override.SelectedRowAppearance = Appearance48
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb10.DisplayLayout.Override.TemplateAddRowAppearance = Appearance49
        Appearance50.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance50.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar2.Appearance = Appearance50
        Appearance51.ImageBackground = CType(resources.GetObject("Appearance51.ImageBackground"), System.Drawing.Image)
        Appearance51.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        UltraWinScrollBar2.AppearanceHorizontal = Appearance51
        Appearance52.ImageBackground = CType(resources.GetObject("Appearance52.ImageBackground"), System.Drawing.Image)
        Appearance52.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance52.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar2.AppearanceVertical = Appearance52
        Appearance53.ImageBackground = CType(resources.GetObject("Appearance53.ImageBackground"), System.Drawing.Image)
        Appearance53.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        UltraWinScrollBar2.TrackAppearanceHorizontal = Appearance53
        Appearance54.ImageBackground = CType(resources.GetObject("Appearance54.ImageBackground"), System.Drawing.Image)
        Appearance54.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance54.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar2.TrackAppearanceVertical = Appearance54
        Me.cmb10.DisplayLayout.ScrollBarLook = UltraWinScrollBar2
        Me.cmb10.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cmb10.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb10.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb10.DisplayMember = "widget"
        Me.cmb10.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cmb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmb10.Location = New System.Drawing.Point(5, 76)
        Me.cmb10.Name = "cmb10"
        Me.cmb10.Size = New System.Drawing.Size(182, 22)
        Me.cmb10.TabIndex = 2
        Me.cmb10.Text = "Grid Caption Area"
        Me.cmb10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmb10.ValueMember = "id"
        '
        'cmb01
        '
        Me.cmb01.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmb01.DataSource = Me.WidgetsBindingSource
        Appearance55.BackColor = System.Drawing.Color.White
        Appearance55.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmb01.DisplayLayout.AddNewBox.Appearance = Appearance55
        Me.cmb01.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance56.ImageBackground = CType(resources.GetObject("Appearance56.ImageBackground"), System.Drawing.Image)
        Appearance56.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance56.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance56.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb01.DisplayLayout.AddNewBox.ButtonAppearance = Appearance56
        Me.cmb01.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmb01.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance57.BackColor = System.Drawing.Color.White
        Me.cmb01.DisplayLayout.Appearance = Appearance57
        UltraGridColumn9.Header.Caption = "ID"
        UltraGridColumn9.Header.VisiblePosition = 0
        UltraGridColumn9.Width = 72
        UltraGridColumn10.Header.Caption = "Gadget"
        UltraGridColumn10.Header.VisiblePosition = 1
        UltraGridColumn10.Width = 181
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn9, UltraGridColumn10})
        Me.cmb01.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.cmb01.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance58.FontData.Name = "Trebuchet MS"
        Appearance58.FontData.SizeInPoints = 9.0!
        Appearance58.ForeColor = System.Drawing.Color.White
        Appearance58.TextHAlignAsString = "Right"
        Me.cmb01.DisplayLayout.CaptionAppearance = Appearance58
        Me.cmb01.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmb01.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmb01.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmb01.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmb01.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmb01.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmb01.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmb01.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmb01.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance59.FontData.BoldAsString = "True"
        Appearance59.FontData.Name = "Trebuchet MS"
        Appearance59.FontData.SizeInPoints = 10.0!
        Appearance59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance59.ImageBackground = CType(resources.GetObject("Appearance59.ImageBackground"), System.Drawing.Image)
        Appearance59.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance59.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb01.DisplayLayout.GroupByBox.Appearance = Appearance59
        Appearance60.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb01.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance60
        Me.cmb01.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.cmb01.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance61.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance61.BackColor2 = System.Drawing.SystemColors.Control
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance61.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb01.DisplayLayout.GroupByBox.PromptAppearance = Appearance61
        Me.cmb01.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb01.DisplayLayout.MaxRowScrollRegions = 1
        Appearance62.BackColor = System.Drawing.SystemColors.Window
        Appearance62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb01.DisplayLayout.Override.ActiveCellAppearance = Appearance62
        Appearance63.BackColor = System.Drawing.SystemColors.Highlight
        Appearance63.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb01.DisplayLayout.Override.ActiveRowAppearance = Appearance63
        Me.cmb01.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cmb01.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb01.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb01.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb01.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance64.BackColor = System.Drawing.Color.Transparent
        Me.cmb01.DisplayLayout.Override.CardAreaAppearance = Appearance64
        Appearance65.BorderColor = System.Drawing.Color.Transparent
        Appearance65.FontData.Name = "Verdana"
        Me.cmb01.DisplayLayout.Override.CellAppearance = Appearance65
        Appearance66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance66.ImageBackground = CType(resources.GetObject("Appearance66.ImageBackground"), System.Drawing.Image)
        Appearance66.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance66.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb01.DisplayLayout.Override.CellButtonAppearance = Appearance66
        Me.cmb01.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmb01.DisplayLayout.Override.CellPadding = 0
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmb01.DisplayLayout.Override.FilterCellAppearance = Appearance67
        Appearance68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance68.ImageBackground = CType(resources.GetObject("Appearance68.ImageBackground"), System.Drawing.Image)
        Appearance68.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmb01.DisplayLayout.Override.FilterClearButtonAppearance = Appearance68
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance69.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.cmb01.DisplayLayout.Override.FilterRowPromptAppearance = Appearance69
        Appearance70.BackColor = System.Drawing.SystemColors.Control
        Appearance70.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance70.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance70.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb01.DisplayLayout.Override.GroupByRowAppearance = Appearance70
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance71.FontData.BoldAsString = "True"
        Appearance71.FontData.Name = "Trebuchet MS"
        Appearance71.FontData.SizeInPoints = 10.0!
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance71.ImageBackground = CType(resources.GetObject("Appearance71.ImageBackground"), System.Drawing.Image)
        Appearance71.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance71.TextHAlignAsString = "Left"
        Appearance71.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmb01.DisplayLayout.Override.HeaderAppearance = Appearance71
        Me.cmb01.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb01.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance72.BorderColor = System.Drawing.Color.Transparent
        Me.cmb01.DisplayLayout.Override.RowAppearance = Appearance72
        Appearance73.BackColor = System.Drawing.Color.White
        Me.cmb01.DisplayLayout.Override.RowSelectorAppearance = Appearance73
        Me.cmb01.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance74.BorderColor = System.Drawing.Color.Transparent
        Appearance74.ForeColor = System.Drawing.Color.Black
        Me.cmb01.DisplayLayout.Override.SelectedCellAppearance = Appearance74
        Appearance75.BorderColor = System.Drawing.Color.Transparent
        Appearance75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance75.ImageBackground = CType(resources.GetObject("Appearance75.ImageBackground"), System.Drawing.Image)
        Appearance75.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance75.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb01.DisplayLayout.Override.SelectedRowAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb01.DisplayLayout.Override.TemplateAddRowAppearance = Appearance76
        Appearance77.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance77.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar3.Appearance = Appearance77
        Appearance78.ImageBackground = CType(resources.GetObject("Appearance78.ImageBackground"), System.Drawing.Image)
        Appearance78.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        UltraWinScrollBar3.AppearanceHorizontal = Appearance78
        Appearance79.ImageBackground = CType(resources.GetObject("Appearance79.ImageBackground"), System.Drawing.Image)
        Appearance79.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance79.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar3.AppearanceVertical = Appearance79
        Appearance80.ImageBackground = CType(resources.GetObject("Appearance80.ImageBackground"), System.Drawing.Image)
        Appearance80.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        UltraWinScrollBar3.TrackAppearanceHorizontal = Appearance80
        Appearance81.ImageBackground = CType(resources.GetObject("Appearance81.ImageBackground"), System.Drawing.Image)
        Appearance81.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance81.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar3.TrackAppearanceVertical = Appearance81
        Me.cmb01.DisplayLayout.ScrollBarLook = UltraWinScrollBar3
        Me.cmb01.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cmb01.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb01.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb01.DisplayMember = "widget"
        Me.cmb01.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cmb01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmb01.Location = New System.Drawing.Point(200, 5)
        Me.cmb01.Name = "cmb01"
        Me.cmb01.Size = New System.Drawing.Size(182, 22)
        Me.cmb01.TabIndex = 1
        Me.cmb01.Text = "Grid Caption Area"
        Me.cmb01.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmb01.ValueMember = "id"
        '
        'cmb00
        '
        Me.cmb00.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.cmb00.DataSource = Me.WidgetsBindingSource
        Appearance82.BackColor = System.Drawing.Color.White
        Appearance82.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance82.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmb00.DisplayLayout.AddNewBox.Appearance = Appearance82
        Me.cmb00.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance83.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance83.ImageBackground = CType(resources.GetObject("Appearance83.ImageBackground"), System.Drawing.Image)
        Appearance83.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance83.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance83.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb00.DisplayLayout.AddNewBox.ButtonAppearance = Appearance83
        Me.cmb00.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.cmb00.DisplayLayout.AddNewBox.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance84.BackColor = System.Drawing.Color.White
        Me.cmb00.DisplayLayout.Appearance = Appearance84
        UltraGridColumn11.Header.Caption = "ID"
        UltraGridColumn11.Header.VisiblePosition = 0
        UltraGridColumn11.Width = 72
        UltraGridColumn12.Header.Caption = "Gadget"
        UltraGridColumn12.Header.VisiblePosition = 1
        UltraGridColumn12.Width = 181
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn11, UltraGridColumn12})
        Me.cmb00.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.cmb00.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Appearance85.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance85.FontData.Name = "Trebuchet MS"
        Appearance85.FontData.SizeInPoints = 9.0!
        Appearance85.ForeColor = System.Drawing.Color.White
        Appearance85.TextHAlignAsString = "Right"
        Me.cmb00.DisplayLayout.CaptionAppearance = Appearance85
        Me.cmb00.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmb00.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("cmb00.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.cmb00.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("cmb00.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.cmb00.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("cmb00.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.cmb00.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("cmb00.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance86.FontData.BoldAsString = "True"
        Appearance86.FontData.Name = "Trebuchet MS"
        Appearance86.FontData.SizeInPoints = 10.0!
        Appearance86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance86.ImageBackground = CType(resources.GetObject("Appearance86.ImageBackground"), System.Drawing.Image)
        Appearance86.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance86.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb00.DisplayLayout.GroupByBox.Appearance = Appearance86
        Appearance87.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb00.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance87
        Me.cmb00.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.InsetSoft
        Me.cmb00.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance88.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance88.BackColor2 = System.Drawing.SystemColors.Control
        Appearance88.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance88.ForeColor = System.Drawing.SystemColors.GrayText
        Me.cmb00.DisplayLayout.GroupByBox.PromptAppearance = Appearance88
        Me.cmb00.DisplayLayout.MaxColScrollRegions = 1
        Me.cmb00.DisplayLayout.MaxRowScrollRegions = 1
        Appearance89.BackColor = System.Drawing.SystemColors.Window
        Appearance89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmb00.DisplayLayout.Override.ActiveCellAppearance = Appearance89
        Appearance90.BackColor = System.Drawing.SystemColors.Highlight
        Appearance90.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.cmb00.DisplayLayout.Override.ActiveRowAppearance = Appearance90
        Me.cmb00.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Me.cmb00.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb00.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb00.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.cmb00.DisplayLayout.Override.ButtonStyle = CType(4, Infragistics.Win.UIElementButtonStyle)
        Appearance91.BackColor = System.Drawing.Color.Transparent
        Me.cmb00.DisplayLayout.Override.CardAreaAppearance = Appearance91
        Appearance92.BorderColor = System.Drawing.Color.Transparent
        Appearance92.FontData.Name = "Verdana"
        Me.cmb00.DisplayLayout.Override.CellAppearance = Appearance92
        Appearance93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance93.ImageBackground = CType(resources.GetObject("Appearance93.ImageBackground"), System.Drawing.Image)
        Appearance93.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance93.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb00.DisplayLayout.Override.CellButtonAppearance = Appearance93
        Me.cmb00.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.cmb00.DisplayLayout.Override.CellPadding = 0
        Appearance94.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.cmb00.DisplayLayout.Override.FilterCellAppearance = Appearance94
        Appearance95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance95.ImageBackground = CType(resources.GetObject("Appearance95.ImageBackground"), System.Drawing.Image)
        Appearance95.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.cmb00.DisplayLayout.Override.FilterClearButtonAppearance = Appearance95
        Appearance96.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance96.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.cmb00.DisplayLayout.Override.FilterRowPromptAppearance = Appearance96
        Appearance97.BackColor = System.Drawing.SystemColors.Control
        Appearance97.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance97.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance97.BorderColor = System.Drawing.SystemColors.Window
        Me.cmb00.DisplayLayout.Override.GroupByRowAppearance = Appearance97
        Appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance98.FontData.BoldAsString = "True"
        Appearance98.FontData.Name = "Trebuchet MS"
        Appearance98.FontData.SizeInPoints = 10.0!
        Appearance98.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance98.ImageBackground = CType(resources.GetObject("Appearance98.ImageBackground"), System.Drawing.Image)
        Appearance98.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance98.TextHAlignAsString = "Left"
        Appearance98.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.cmb00.DisplayLayout.Override.HeaderAppearance = Appearance98
        Me.cmb00.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.cmb00.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance99.BorderColor = System.Drawing.Color.Transparent
        Me.cmb00.DisplayLayout.Override.RowAppearance = Appearance99
        Appearance100.BackColor = System.Drawing.Color.White
        Me.cmb00.DisplayLayout.Override.RowSelectorAppearance = Appearance100
        Me.cmb00.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance101.BorderColor = System.Drawing.Color.Transparent
        Appearance101.ForeColor = System.Drawing.Color.Black
        Me.cmb00.DisplayLayout.Override.SelectedCellAppearance = Appearance101
        Appearance102.BorderColor = System.Drawing.Color.Transparent
        Appearance102.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance102.ImageBackground = CType(resources.GetObject("Appearance102.ImageBackground"), System.Drawing.Image)
        Appearance102.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance102.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.cmb00.DisplayLayout.Override.SelectedRowAppearance = Appearance102
        Appearance103.BackColor = System.Drawing.SystemColors.ControlLight
        Me.cmb00.DisplayLayout.Override.TemplateAddRowAppearance = Appearance103
        Appearance104.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance104.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar4.Appearance = Appearance104
        Appearance105.ImageBackground = CType(resources.GetObject("Appearance105.ImageBackground"), System.Drawing.Image)
        Appearance105.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        UltraWinScrollBar4.AppearanceHorizontal = Appearance105
        Appearance106.ImageBackground = CType(resources.GetObject("Appearance106.ImageBackground"), System.Drawing.Image)
        Appearance106.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance106.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar4.AppearanceVertical = Appearance106
        Appearance107.ImageBackground = CType(resources.GetObject("Appearance107.ImageBackground"), System.Drawing.Image)
        Appearance107.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        UltraWinScrollBar4.TrackAppearanceHorizontal = Appearance107
        Appearance108.ImageBackground = CType(resources.GetObject("Appearance108.ImageBackground"), System.Drawing.Image)
        Appearance108.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance108.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        UltraWinScrollBar4.TrackAppearanceVertical = Appearance108
        Me.cmb00.DisplayLayout.ScrollBarLook = UltraWinScrollBar4
        Me.cmb00.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.cmb00.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.cmb00.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.cmb00.DisplayMember = "widget"
        Me.cmb00.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.[Default]
        Me.cmb00.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.cmb00.Location = New System.Drawing.Point(5, 5)
        Me.cmb00.Name = "cmb00"
        Me.cmb00.Size = New System.Drawing.Size(182, 22)
        Me.cmb00.TabIndex = 0
        Me.cmb00.Text = "Grid Caption Area"
        Me.cmb00.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.cmb00.ValueMember = "id"
        '
        'grpBarraDeBotones
        '
        Appearance109.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance109
        Me.grpBarraDeBotones.BorderStyle = CType(4, Infragistics.Win.Misc.GroupBoxBorderStyle)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(409, 44)
        Me.grpBarraDeBotones.TabIndex = 31
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance110.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance110.ImageBackground = My.Resources.Resources.Salir32
        Me.tlbarBtnCerrar.Appearance = Appearance110
        Me.tlbarBtnCerrar.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(374, 5)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance111.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance111.ImageBackground = My.Resources.Resources.GuardarA32
        Me.tlbarBtnGrabar.Appearance = Appearance111
        Me.tlbarBtnGrabar.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(7, 5)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'chkhabilitarinicio
        '
        Me.chkhabilitarinicio.Location = New System.Drawing.Point(9, 47)
        Me.chkhabilitarinicio.Name = "chkhabilitarinicio"
        Me.chkhabilitarinicio.Size = New System.Drawing.Size(120, 22)
        Me.chkhabilitarinicio.TabIndex = 32
        Me.chkhabilitarinicio.Text = "Habilitar al Inicio"
        '
        'StatusBar
        '
        Me.StatusBar.Location = New System.Drawing.Point(0, 242)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(409, 25)
        Me.StatusBar.TabIndex = 33
        Me.StatusBar.ViewStyle = Infragistics.Win.UltraWinStatusBar.ViewStyle.Office2007
        '
        'WidgetsBindingSource
        '
        Me.WidgetsBindingSource.DataMember = "widgets"
        Me.WidgetsBindingSource.DataSource = Me.DS_configuracion
        '
        'DS_configuracion
        '
        Me.DS_configuracion.DataSetName = "DS_configuracion"
        Me.DS_configuracion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'configuraciondesktop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(409, 267)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.chkhabilitarinicio)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.UltraGroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "configuraciondesktop"
        Me.Text = "Configuración de Escritorio"
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.cmb11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmb00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.WidgetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_configuracion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents tlbarBtnGrabar As Infragistics.Win.Misc.UltraButton
    Friend WithEvents cmb00 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents DS_configuracion As VALMELIX.DS_configuracion
    Friend WithEvents WidgetsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents cmb11 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb10 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents cmb01 As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents chkhabilitarinicio As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents StatusBar As Infragistics.Win.UltraWinStatusBar.UltraStatusBar
End Class
