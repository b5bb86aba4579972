Partial Class documentoPlaneacion
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASUEXPO", -1)
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMBALAJE")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMBALAJE")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CARGASU_CARGASUIMO")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASU_CARGASUIMO", 0)
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook3 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo9 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo10 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.Default, "", Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CONTENEDORESEXPO", -1)
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CAPACIDAD")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESTADO")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCONTENEDOR")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CONTENEDORES_CONTENEDORESIMO")
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CONTENEDORES_CONTENEDORESIMO", 0)
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCONTENEDOR")
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook4 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoPlaneacion))
        CType(Me.UltraTextEditor9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl20.SuspendLayout()
        CType(Me.UltraTextEditor16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl24.SuspendLayout()
        CType(Me.UltraGrid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl25.SuspendLayout()
        CType(Me.UltraGrid8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl26.SuspendLayout()
        CType(Me.UltraTextEditor31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl27.SuspendLayout()
        CType(Me.UltraOptionSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraOptionSet6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl28.SuspendLayout()
        CType(Me.UltraGrid11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InboxControlStyler1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl19
        '
        Me.UltraTabPageControl19.Controls.Add(Me.btnEditarCargaExpo)
        Me.UltraTabPageControl19.Controls.Add(Me.btnAgregarCargaSuExpo)
        Me.UltraTabPageControl19.Controls.Add(Me.btnBorrarCargaSuExpo)
        Me.UltraTabPageControl19.Controls.Add(Me.GridCargaSuExpo)
        Me.UltraTabPageControl19.Location = New System.Drawing.Point(1, 22)
        Me.UltraTabPageControl19.Name = "UltraTabPageControl19"
        Me.UltraTabPageControl19.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarCargaExpo
        '
        Me.btnEditarCargaExpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarCargaExpo.Name = "btnEditarCargaExpo"
        Me.btnEditarCargaExpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarCargaExpo.TabIndex = 63
        Me.btnEditarCargaExpo.Text = "Editar"
        '
        'btnAgregarCargaSuExpo
        '
        Appearance1.BackColor = System.Drawing.Color.Gainsboro
        Appearance1.Image = My.Resources.Resources.boton_agregar_16
        Appearance1.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarCargaSuExpo.Appearance = Appearance1
        Me.btnAgregarCargaSuExpo.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnAgregarCargaSuExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarCargaSuExpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarCargaSuExpo.Name = "btnAgregarCargaSuExpo"
        Me.btnAgregarCargaSuExpo.Size = New System.Drawing.Size(28, 22)
        Me.btnAgregarCargaSuExpo.TabIndex = 62
        UltraToolTipInfo6.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Ins" & _
            "ertar un nuevo Tipo de Carga General</span>"
        UltraToolTipInfo6.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarCargaSuExpo, UltraToolTipInfo6)
        '
        'btnBorrarCargaSuExpo
        '
        Appearance2.BackColor = System.Drawing.Color.Gainsboro
        Appearance2.Image = My.Resources.Resources.boton_quitar_16
        Appearance2.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarCargaSuExpo.Appearance = Appearance2
        Me.btnBorrarCargaSuExpo.ButtonStyle = CType(11, Infragistics.Win.UIElementButtonStyle)
        Me.btnBorrarCargaSuExpo.Enabled = False
        Me.btnBorrarCargaSuExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarCargaSuExpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarCargaSuExpo.Name = "btnBorrarCargaSuExpo"
        Me.btnBorrarCargaSuExpo.Size = New System.Drawing.Size(28, 22)
        Me.btnBorrarCargaSuExpo.TabIndex = 60
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bor" & _
            "rar un Renglón&edsp;</span>"
        UltraToolTipInfo1.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarCargaSuExpo, UltraToolTipInfo1)
        '
        'GridCargaSuExpo
        '
        Me.GridCargaSuExpo.DataSource = Me.CARGASUBindingSource
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuExpo.DisplayLayout.AddNewBox.Appearance = Appearance3
        Me.GridCargaSuExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance4.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance4.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance4.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance4
        Me.GridCargaSuExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridCargaSuExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance6.BackColor = System.Drawing.Color.White
        Me.GridCargaSuExpo.DisplayLayout.Appearance = Appearance6
        UltraGridColumn45.Header.VisiblePosition = 4
        UltraGridColumn45.Hidden = True
        UltraGridColumn46.Header.VisiblePosition = 5
        UltraGridColumn46.Hidden = True
        UltraGridColumn47.Header.VisiblePosition = 6
        UltraGridColumn47.Hidden = True
        UltraGridColumn48.Header.VisiblePosition = 7
        UltraGridColumn48.Hidden = True
        UltraGridColumn49.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn49.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn49.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn49.Header.VisiblePosition = 8
        UltraGridColumn49.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn49.Width = 110
        UltraGridColumn50.Header.VisiblePosition = 10
        UltraGridColumn50.Width = 75
        UltraGridColumn52.Header.VisiblePosition = 9
        UltraGridColumn52.Width = 93
        UltraGridColumn53.Header.Fixed = True
        UltraGridColumn53.Header.VisiblePosition = 3
        UltraGridColumn53.Width = 111
        UltraGridColumn54.Header.Fixed = True
        UltraGridColumn54.Header.VisiblePosition = 1
        UltraGridColumn54.Width = 128
        UltraGridColumn55.Header.Fixed = True
        UltraGridColumn55.Header.VisiblePosition = 0
        UltraGridColumn55.Width = 110
        UltraGridColumn56.Header.VisiblePosition = 11
        UltraGridColumn58.Header.VisiblePosition = 12
        UltraGridColumn59.Header.VisiblePosition = 13
        UltraGridColumn59.Hidden = True
        UltraGridColumn60.Header.VisiblePosition = 14
        UltraGridColumn60.Hidden = True
        UltraGridColumn61.Header.Fixed = True
        UltraGridColumn61.Header.VisiblePosition = 2
        UltraGridColumn62.Header.VisiblePosition = 15
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62})
        UltraGridColumn34.Header.VisiblePosition = 0
        UltraGridColumn35.Header.VisiblePosition = 1
        UltraGridColumn36.Header.VisiblePosition = 2
        UltraGridColumn40.Header.VisiblePosition = 3
        UltraGridColumn51.Header.VisiblePosition = 4
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn40, UltraGridColumn51})
        Me.GridCargaSuExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.GridCargaSuExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance7.FontData.Name = "Trebuchet MS"
        Appearance7.FontData.SizeInPoints = 9.0!
        Appearance7.ForeColor = System.Drawing.Color.White
        Appearance7.TextHAlignAsString = "Right"
        Me.GridCargaSuExpo.DisplayLayout.CaptionAppearance = Appearance7
        Me.GridCargaSuExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridCargaSuExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridCargaSuExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridCargaSuExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridCargaSuExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridCargaSuExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridCargaSuExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridCargaSuExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.Name = "Trebuchet MS"
        Appearance8.FontData.SizeInPoints = 10.0!
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance8.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance8.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuExpo.DisplayLayout.GroupByBox.Appearance = Appearance8
        Me.GridCargaSuExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCargaSuExpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridCargaSuExpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridCargaSuExpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridCargaSuExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridCargaSuExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuExpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuExpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Me.GridCargaSuExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridCargaSuExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCargaSuExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCargaSuExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridCargaSuExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Me.GridCargaSuExpo.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Transparent
        Appearance10.FontData.Name = "Verdana"
        Me.GridCargaSuExpo.DisplayLayout.Override.CellAppearance = Appearance10
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance11.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance11.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuExpo.DisplayLayout.Override.CellButtonAppearance = Appearance11
        Me.GridCargaSuExpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridCargaSuExpo.DisplayLayout.Override.FilterCellAppearance = Appearance12
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance13.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridCargaSuExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance13
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance14.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridCargaSuExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance14
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.FontData.Name = "Trebuchet MS"
        Appearance15.FontData.SizeInPoints = 10.0!
        Appearance15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance15.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridCargaSuExpo.DisplayLayout.Override.HeaderAppearance = Appearance15
        Me.GridCargaSuExpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridCargaSuExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance17.BorderColor = System.Drawing.Color.Transparent
        Me.GridCargaSuExpo.DisplayLayout.Override.RowAppearance = Appearance17
        Appearance18.BackColor = System.Drawing.Color.White
        Me.GridCargaSuExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance18
        Appearance21.BorderColor = System.Drawing.Color.Transparent
        Appearance21.ForeColor = System.Drawing.Color.Black
        Me.GridCargaSuExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance21
        Appearance32.BackColor = System.Drawing.Color.Beige
        Appearance32.BorderColor = System.Drawing.Color.Transparent
        Appearance32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridCargaSuExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance32
        Appearance20.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance20.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.Appearance = Appearance20
        Appearance22.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook3.AppearanceHorizontal = Appearance22
        Appearance23.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance23.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.AppearanceVertical = Appearance23
        Appearance24.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook3.TrackAppearanceHorizontal = Appearance24
        Appearance25.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance25.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook3.TrackAppearanceVertical = Appearance25
        Me.GridCargaSuExpo.DisplayLayout.ScrollBarLook = ScrollBarLook3
        Me.GridCargaSuExpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridCargaSuExpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridCargaSuExpo.DisplayLayout.UseFixedHeaders = True
        Me.GridCargaSuExpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridCargaSuExpo.Location = New System.Drawing.Point(0, 30)
        Me.GridCargaSuExpo.Name = "GridCargaSuExpo"
        Me.GridCargaSuExpo.Size = New System.Drawing.Size(721, 180)
        Me.GridCargaSuExpo.TabIndex = 61
        Me.GridCargaSuExpo.Text = "Carga General"
        Me.GridCargaSuExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'CARGASUBindingSource
        '
        Me.CARGASUBindingSource.DataMember = "CARGASUEXPO"
        Me.CARGASUBindingSource.DataSource = Me.DS_Auxiliar
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl17
        '
        Me.UltraTabPageControl17.Controls.Add(Me.btnEditarContenedorExpo)
        Me.UltraTabPageControl17.Controls.Add(Me.btnAgregarContenedoresExpo)
        Me.UltraTabPageControl17.Controls.Add(Me.btnBorrarContenedoresExpo)
        Me.UltraTabPageControl17.Controls.Add(Me.GridContenedoresExpo)
        Me.UltraTabPageControl17.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl17.Name = "UltraTabPageControl17"
        Me.UltraTabPageControl17.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarContenedorExpo
        '
        Me.btnEditarContenedorExpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarContenedorExpo.Name = "btnEditarContenedorExpo"
        Me.btnEditarContenedorExpo.Size = New System.Drawing.Size(70, 22)
        Me.btnEditarContenedorExpo.TabIndex = 88
        Me.btnEditarContenedorExpo.Text = "Editar"
        '
        'btnAgregarContenedoresExpo
        '
        Appearance16.BackColor = System.Drawing.Color.Gainsboro
        Appearance16.Image = My.Resources.Resources.boton_agregar_16
        Appearance16.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregarContenedoresExpo.Appearance = Appearance16
        Me.btnAgregarContenedoresExpo.ButtonStyle = CType(11, Infragistics.Win.UIElementButtonStyle)
        Me.btnAgregarContenedoresExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarContenedoresExpo.Location = New System.Drawing.Point(8, 4)
        Me.btnAgregarContenedoresExpo.Name = "btnAgregarContenedoresExpo"
        Me.btnAgregarContenedoresExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnAgregarContenedoresExpo.TabIndex = 87
        UltraToolTipInfo9.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Ag" & _
            "regar un nuevo Tipo de Contenedor</span>"
        UltraToolTipInfo9.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregarContenedoresExpo, UltraToolTipInfo9)
        '
        'btnBorrarContenedoresExpo
        '
        Appearance28.BackColor = System.Drawing.Color.Gainsboro
        Appearance28.Image = My.Resources.Resources.boton_quitar_16
        Appearance28.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrarContenedoresExpo.Appearance = Appearance28
        Me.btnBorrarContenedoresExpo.ButtonStyle = CType(11, Infragistics.Win.UIElementButtonStyle)
        Me.btnBorrarContenedoresExpo.Enabled = False
        Me.btnBorrarContenedoresExpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrarContenedoresExpo.Location = New System.Drawing.Point(45, 4)
        Me.btnBorrarContenedoresExpo.Name = "btnBorrarContenedoresExpo"
        Me.btnBorrarContenedoresExpo.Size = New System.Drawing.Size(28, 25)
        Me.btnBorrarContenedoresExpo.TabIndex = 81
        UltraToolTipInfo10.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Bor" & _
            "rar un Renglón&edsp;</span>"
        UltraToolTipInfo10.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrarContenedoresExpo, UltraToolTipInfo10)
        '
        'GridContenedoresExpo
        '
        Me.GridContenedoresExpo.DataSource = Me.CONTENEDORESEXPOBindingSource
        Appearance29.BackColor = System.Drawing.Color.White
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance29.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridContenedoresExpo.DisplayLayout.AddNewBox.Appearance = Appearance29
        Me.GridContenedoresExpo.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance30.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance30.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance30.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresExpo.DisplayLayout.AddNewBox.ButtonAppearance = Appearance30
        Me.GridContenedoresExpo.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.GridContenedoresExpo.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance31.BackColor = System.Drawing.Color.White
        Me.GridContenedoresExpo.DisplayLayout.Appearance = Appearance31
        UltraGridColumn85.Header.VisiblePosition = 0
        UltraGridColumn85.Hidden = True
        UltraGridColumn87.Header.VisiblePosition = 1
        UltraGridColumn87.Hidden = True
        UltraGridColumn88.Header.VisiblePosition = 2
        UltraGridColumn88.Hidden = True
        UltraGridColumn90.Header.VisiblePosition = 6
        UltraGridColumn93.Header.VisiblePosition = 4
        UltraGridColumn95.Header.VisiblePosition = 8
        UltraGridColumn96.Header.VisiblePosition = 7
        UltraGridColumn97.Header.VisiblePosition = 5
        UltraGridColumn99.Header.VisiblePosition = 10
        UltraGridColumn100.Header.Caption = "Producto"
        UltraGridColumn100.Header.VisiblePosition = 3
        UltraGridColumn101.Header.VisiblePosition = 11
        UltraGridColumn102.Header.VisiblePosition = 12
        UltraGridColumn102.Hidden = True
        UltraGridColumn103.Header.VisiblePosition = 13
        UltraGridColumn103.Hidden = True
        UltraGridColumn104.Header.VisiblePosition = 14
        UltraGridColumn104.Hidden = True
        UltraGridColumn105.Header.VisiblePosition = 9
        UltraGridColumn106.Header.VisiblePosition = 15
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn85, UltraGridColumn87, UltraGridColumn88, UltraGridColumn90, UltraGridColumn93, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106})
        UltraGridColumn77.Header.VisiblePosition = 0
        UltraGridColumn78.Header.VisiblePosition = 1
        UltraGridColumn79.Header.VisiblePosition = 2
        UltraGridColumn80.Header.VisiblePosition = 3
        UltraGridColumn94.Header.VisiblePosition = 4
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn94})
        Me.GridContenedoresExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.GridContenedoresExpo.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Appearance33.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance33.FontData.Name = "Trebuchet MS"
        Appearance33.FontData.SizeInPoints = 9.0!
        Appearance33.ForeColor = System.Drawing.Color.White
        Appearance33.TextHAlignAsString = "Right"
        Me.GridContenedoresExpo.DisplayLayout.CaptionAppearance = Appearance33
        Me.GridContenedoresExpo.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("GridContenedoresExpo.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.GridContenedoresExpo.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("GridContenedoresExpo.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.GridContenedoresExpo.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("GridContenedoresExpo.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.GridContenedoresExpo.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("GridContenedoresExpo.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance34.FontData.BoldAsString = "True"
        Appearance34.FontData.Name = "Trebuchet MS"
        Appearance34.FontData.SizeInPoints = 10.0!
        Appearance34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance34.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance34.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresExpo.DisplayLayout.GroupByBox.Appearance = Appearance34
        Me.GridContenedoresExpo.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridContenedoresExpo.DisplayLayout.GroupByBox.Hidden = True
        Me.GridContenedoresExpo.DisplayLayout.MaxColScrollRegions = 1
        Me.GridContenedoresExpo.DisplayLayout.MaxRowScrollRegions = 1
        Me.GridContenedoresExpo.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.GridContenedoresExpo.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridContenedoresExpo.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridContenedoresExpo.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Me.GridContenedoresExpo.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.GridContenedoresExpo.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridContenedoresExpo.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridContenedoresExpo.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Solid
        Me.GridContenedoresExpo.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance35.BackColor = System.Drawing.Color.Transparent
        Me.GridContenedoresExpo.DisplayLayout.Override.CardAreaAppearance = Appearance35
        Appearance36.BorderColor = System.Drawing.Color.Transparent
        Appearance36.FontData.Name = "Verdana"
        Me.GridContenedoresExpo.DisplayLayout.Override.CellAppearance = Appearance36
        Appearance41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance41.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance41.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresExpo.DisplayLayout.Override.CellButtonAppearance = Appearance41
        Me.GridContenedoresExpo.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.GridContenedoresExpo.DisplayLayout.Override.FilterCellAppearance = Appearance44
        Appearance47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance47.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.GridContenedoresExpo.DisplayLayout.Override.FilterClearButtonAppearance = Appearance47
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance52.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.GridContenedoresExpo.DisplayLayout.Override.FilterRowPromptAppearance = Appearance52
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance55.FontData.BoldAsString = "True"
        Appearance55.FontData.Name = "Trebuchet MS"
        Appearance55.FontData.SizeInPoints = 10.0!
        Appearance55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance55.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance55.TextHAlignAsString = "Left"
        Appearance55.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.GridContenedoresExpo.DisplayLayout.Override.HeaderAppearance = Appearance55
        Me.GridContenedoresExpo.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.GridContenedoresExpo.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance58.BorderColor = System.Drawing.Color.Transparent
        Me.GridContenedoresExpo.DisplayLayout.Override.RowAppearance = Appearance58
        Appearance64.BackColor = System.Drawing.Color.White
        Me.GridContenedoresExpo.DisplayLayout.Override.RowSelectorAppearance = Appearance64
        Appearance46.BorderColor = System.Drawing.Color.Transparent
        Appearance46.ForeColor = System.Drawing.Color.Black
        Me.GridContenedoresExpo.DisplayLayout.Override.SelectedCellAppearance = Appearance46
        Appearance53.BorderColor = System.Drawing.Color.Transparent
        Appearance53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance53.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance53.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.GridContenedoresExpo.DisplayLayout.Override.SelectedRowAppearance = Appearance53
        Appearance59.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance59.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.Appearance = Appearance59
        Appearance63.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook4.AppearanceHorizontal = Appearance63
        Appearance65.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance65.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.AppearanceVertical = Appearance65
        Appearance66.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook4.TrackAppearanceHorizontal = Appearance66
        Appearance67.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance67.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook4.TrackAppearanceVertical = Appearance67
        Me.GridContenedoresExpo.DisplayLayout.ScrollBarLook = ScrollBarLook4
        Me.GridContenedoresExpo.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.GridContenedoresExpo.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.GridContenedoresExpo.DisplayLayout.UseFixedHeaders = True
        Me.GridContenedoresExpo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GridContenedoresExpo.Location = New System.Drawing.Point(0, 30)
        Me.GridContenedoresExpo.Name = "GridContenedoresExpo"
        Me.GridContenedoresExpo.Size = New System.Drawing.Size(721, 180)
        Me.GridContenedoresExpo.TabIndex = 82
        Me.GridContenedoresExpo.Text = "Carga Contenerizada"
        Me.GridContenedoresExpo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'CONTENEDORESEXPOBindingSource
        '
        Me.CONTENEDORESEXPOBindingSource.DataMember = "CONTENEDORESEXPO"
        Me.CONTENEDORESEXPOBindingSource.DataSource = Me.DS_Auxiliar
        '
        'UltraTabPageControl16
        '
        Me.UltraTabPageControl16.Controls.Add(Me.btnEditarVehiculoExpo)
        Me.UltraTabPageControl16.Controls.Add(Me.btnBorrarVehiculosExpo)
        Me.UltraTabPageControl16.Controls.Add(Me.GridVehiculosExpo)
        Me.UltraTabPageControl16.Controls.Add(Me.btnAgregarVehiculosExpo)
        Me.UltraTabPageControl16.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl16.Name = "UltraTabPageControl16"
        Me.UltraTabPageControl16.Size = New System.Drawing.Size(721, 210)
        '
        'btnEditarVehiculoExpo
        '
        Me.btnEditarVehiculoExpo.Location = New System.Drawing.Point(79, 4)
        Me.btnEditarVehiculoExpo.Name = "btnEditarVehiculoExpo"
    End Sub

End Class
