<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class documentoSolMultipleFrecuente
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOLMULTIPLE_FRECUENTE", -1)
    Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TipoManiobra")
    Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Estado")
    Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
    Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoDestino")
    Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombrePuertoDestino")
    Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PuertoDescarga")
    Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombrePuertoDescarga")
    Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Buque")
    Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreBuque")
    Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Patente")
    Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedimento")
    Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Regimen")
    Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Booking")
    Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Vid")
    Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Conocimiento")
    Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Registro")
    Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente")
    Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Rfc")
    Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
    Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ciudad")
    Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CP")
    Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecintoOrigen")
    Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreRecintoOrigen")
    Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RecintoDestino")
    Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreRecintoDestino")
    Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("LineaTransportista")
    Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Chofer")
    Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Placas")
    Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoEconomico")
    Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoLicencia")
    Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DCEmpAduanal")
    Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreEmpAduanal")
    Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RFCResponsable")
    Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NombreResponsable")
    Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
    Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Embalaje")
    Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescEmbalaje")
    Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Marcas")
    Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DescMercancia")
    Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cantidad")
    Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Peso")
    Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imo")
    Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Voluminoso")
    Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Un")
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Cerrar/Salir", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
    Me.gridSolicitudesFrencuentes = New Infragistics.Win.UltraWinGrid.UltraGrid()
    Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox()
    Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton()
    Me.tooTipGeneral = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
    Me.statCatSelec = New System.Windows.Forms.StatusStrip()
    Me.tStripProgBar = New System.Windows.Forms.ToolStripProgressBar()
    Me.SOLMULTIPLEFRECUENTEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DS_AuxDoctoSolicitudMultiple = New VALMELIX.DS_AuxDoctoSolicitudMultiple()
    CType(Me.gridSolicitudesFrencuentes, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.grpBarraDeBotones.SuspendLayout()
    Me.statCatSelec.SuspendLayout()
    CType(Me.SOLMULTIPLEFRECUENTEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DS_AuxDoctoSolicitudMultiple, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'gridSolicitudesFrencuentes
    '
    Me.gridSolicitudesFrencuentes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gridSolicitudesFrencuentes.DataSource = Me.SOLMULTIPLEFRECUENTEBindingSource
    Appearance1.BackColor = System.Drawing.SystemColors.Window
    Appearance1.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.gridSolicitudesFrencuentes.DisplayLayout.Appearance = Appearance1
    UltraGridColumn20.Header.VisiblePosition = 0
    UltraGridColumn20.Hidden = True
    UltraGridColumn22.Header.VisiblePosition = 1
    UltraGridColumn22.Hidden = True
    UltraGridColumn24.Header.VisiblePosition = 2
    UltraGridColumn24.Hidden = True
    UltraGridColumn26.Header.VisiblePosition = 3
    UltraGridColumn26.Hidden = True
    UltraGridColumn28.Header.VisiblePosition = 4
    UltraGridColumn29.Header.VisiblePosition = 5
    UltraGridColumn29.Hidden = True
    UltraGridColumn30.Header.VisiblePosition = 6
    UltraGridColumn31.Header.VisiblePosition = 7
    UltraGridColumn31.Hidden = True
    UltraGridColumn32.Header.VisiblePosition = 8
    UltraGridColumn32.Hidden = True
    UltraGridColumn11.Header.VisiblePosition = 9
    UltraGridColumn11.Hidden = True
    UltraGridColumn12.Header.VisiblePosition = 10
    UltraGridColumn12.Hidden = True
    UltraGridColumn13.Header.VisiblePosition = 11
    UltraGridColumn13.Hidden = True
    UltraGridColumn14.Header.VisiblePosition = 12
    UltraGridColumn14.Hidden = True
    UltraGridColumn15.Header.VisiblePosition = 13
    UltraGridColumn15.Hidden = True
    UltraGridColumn16.Header.VisiblePosition = 14
    UltraGridColumn16.Hidden = True
    UltraGridColumn17.Header.VisiblePosition = 15
    UltraGridColumn18.Header.VisiblePosition = 16
    UltraGridColumn19.Header.VisiblePosition = 17
    UltraGridColumn21.Header.VisiblePosition = 18
    UltraGridColumn23.Header.VisiblePosition = 19
    UltraGridColumn25.Header.VisiblePosition = 20
    UltraGridColumn27.Header.VisiblePosition = 21
    UltraGridColumn27.Hidden = True
    UltraGridColumn33.Header.VisiblePosition = 22
    UltraGridColumn34.Header.VisiblePosition = 23
    UltraGridColumn34.Hidden = True
    UltraGridColumn35.Header.VisiblePosition = 24
    UltraGridColumn36.Header.VisiblePosition = 25
    UltraGridColumn37.Header.VisiblePosition = 26
    UltraGridColumn37.Hidden = True
    UltraGridColumn38.Header.VisiblePosition = 27
    UltraGridColumn38.Hidden = True
    UltraGridColumn39.Header.VisiblePosition = 28
    UltraGridColumn39.Hidden = True
    UltraGridColumn40.Header.VisiblePosition = 29
    UltraGridColumn40.Hidden = True
    UltraGridColumn41.Header.VisiblePosition = 30
    UltraGridColumn41.Hidden = True
    UltraGridColumn42.Header.VisiblePosition = 31
    UltraGridColumn42.Hidden = True
    UltraGridColumn43.Header.VisiblePosition = 32
    UltraGridColumn43.Hidden = True
    UltraGridColumn44.Header.VisiblePosition = 33
    UltraGridColumn44.Hidden = True
    UltraGridColumn45.Header.VisiblePosition = 34
    UltraGridColumn45.Hidden = True
    UltraGridColumn46.Header.VisiblePosition = 35
    UltraGridColumn46.Hidden = True
    UltraGridColumn47.Header.VisiblePosition = 36
    UltraGridColumn48.Header.VisiblePosition = 37
    UltraGridColumn49.Header.VisiblePosition = 38
    UltraGridColumn50.Header.VisiblePosition = 39
    UltraGridColumn50.Hidden = True
    UltraGridColumn51.Header.VisiblePosition = 40
    UltraGridColumn51.Hidden = True
    UltraGridColumn52.Header.VisiblePosition = 41
    UltraGridColumn52.Hidden = True
    UltraGridColumn53.Header.VisiblePosition = 42
    UltraGridColumn53.Hidden = True
    UltraGridColumn54.Header.VisiblePosition = 43
    UltraGridColumn54.Hidden = True
    UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn20, UltraGridColumn22, UltraGridColumn24, UltraGridColumn26, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn21, UltraGridColumn23, UltraGridColumn25, UltraGridColumn27, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54})
    Me.gridSolicitudesFrencuentes.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
    Me.gridSolicitudesFrencuentes.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.gridSolicitudesFrencuentes.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance2.BorderColor = System.Drawing.SystemColors.Window
    Me.gridSolicitudesFrencuentes.DisplayLayout.GroupByBox.Appearance = Appearance2
    Appearance3.ForeColor = System.Drawing.SystemColors.GrayText
    Me.gridSolicitudesFrencuentes.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3
    Me.gridSolicitudesFrencuentes.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance4.BackColor2 = System.Drawing.SystemColors.Control
    Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
    Me.gridSolicitudesFrencuentes.DisplayLayout.GroupByBox.PromptAppearance = Appearance4
    Appearance5.BackColor = System.Drawing.SystemColors.Window
    Appearance5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.ActiveCellAppearance = Appearance5
    Appearance6.BackColor = System.Drawing.SystemColors.Highlight
    Appearance6.ForeColor = System.Drawing.SystemColors.HighlightText
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.ActiveRowAppearance = Appearance6
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[True]
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance7.BackColor = System.Drawing.SystemColors.Window
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.CardAreaAppearance = Appearance7
    Appearance8.BorderColor = System.Drawing.Color.Silver
    Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.CellAppearance = Appearance8
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.CellPadding = 0
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.FilterOperatorDefaultValue = Infragistics.Win.UltraWinGrid.FilterOperatorDefaultValue.Contains
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.FilterUIType = Infragistics.Win.UltraWinGrid.FilterUIType.FilterRow
    Appearance9.BackColor = System.Drawing.SystemColors.Control
    Appearance9.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance9.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance9.BorderColor = System.Drawing.SystemColors.Window
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.GroupByRowAppearance = Appearance9
    Appearance10.TextHAlignAsString = "Left"
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.HeaderAppearance = Appearance10
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance11.BackColor = System.Drawing.SystemColors.Window
    Appearance11.BorderColor = System.Drawing.Color.Silver
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.RowAppearance = Appearance11
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.AutoFree
    Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
    Me.gridSolicitudesFrencuentes.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
    Me.gridSolicitudesFrencuentes.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
    Me.gridSolicitudesFrencuentes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.gridSolicitudesFrencuentes.Location = New System.Drawing.Point(2, 43)
    Me.gridSolicitudesFrencuentes.Name = "gridSolicitudesFrencuentes"
    Me.gridSolicitudesFrencuentes.Size = New System.Drawing.Size(575, 238)
    Me.gridSolicitudesFrencuentes.TabIndex = 0
    '
    'grpBarraDeBotones
    '
    Me.grpBarraDeBotones.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.grpBarraDeBotones.Appearance = Appearance13
    Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.Office2003
    Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
    Me.grpBarraDeBotones.Location = New System.Drawing.Point(1, 1)
    Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
    Me.grpBarraDeBotones.Size = New System.Drawing.Size(576, 40)
    Me.grpBarraDeBotones.TabIndex = 35
    '
    'tlbarBtnCerrar
    '
    Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
    Appearance14.ImageBackground = My.Resources.Resources.Salir32
    Me.tlbarBtnCerrar.Appearance = Appearance14
    Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
    Me.tlbarBtnCerrar.Location = New System.Drawing.Point(540, 4)
    Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
    Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 32)
    Me.tlbarBtnCerrar.TabIndex = 35
    UltraToolTipInfo1.ToolTipText = "Cerrar/Salir"
    Me.tooTipGeneral.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo1)
    Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
    '
    'tooTipGeneral
    '
    Me.tooTipGeneral.ContainingControl = Me
    '
    'statCatSelec
    '
    Me.statCatSelec.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tStripProgBar})
    Me.statCatSelec.Location = New System.Drawing.Point(0, 284)
    Me.statCatSelec.Name = "statCatSelec"
    Me.statCatSelec.Size = New System.Drawing.Size(578, 22)
    Me.statCatSelec.TabIndex = 36
    Me.statCatSelec.Text = "StatusStrip1"
    '
    'tStripProgBar
    '
    Me.tStripProgBar.Name = "tStripProgBar"
    Me.tStripProgBar.Size = New System.Drawing.Size(100, 16)
    '
    'SOLMULTIPLEFRECUENTEBindingSource
    '
    Me.SOLMULTIPLEFRECUENTEBindingSource.DataMember = "SOLMULTIPLE_FRECUENTE"
    Me.SOLMULTIPLEFRECUENTEBindingSource.DataSource = Me.DS_AuxDoctoSolicitudMultiple
    '
    'DS_AuxDoctoSolicitudMultiple
    '
    Me.DS_AuxDoctoSolicitudMultiple.DataSetName = "DS_AuxDoctoSolicitudMultiple"
    Me.DS_AuxDoctoSolicitudMultiple.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'documentoSolMultipleFrecuente
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(578, 306)
    Me.Controls.Add(Me.statCatSelec)
    Me.Controls.Add(Me.grpBarraDeBotones)
    Me.Controls.Add(Me.gridSolicitudesFrencuentes)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "documentoSolMultipleFrecuente"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Seleccion de Solicitudes"
    CType(Me.gridSolicitudesFrencuentes, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
    Me.grpBarraDeBotones.ResumeLayout(False)
    Me.statCatSelec.ResumeLayout(False)
    Me.statCatSelec.PerformLayout()
    CType(Me.SOLMULTIPLEFRECUENTEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DS_AuxDoctoSolicitudMultiple, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
    Friend WithEvents gridSolicitudesFrencuentes As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents grpBarraDeBotones As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents tooTipGeneral As Infragistics.Win.UltraWinToolTip.UltraToolTipManager
    Friend WithEvents tlbarBtnCerrar As Infragistics.Win.Misc.UltraButton
  Friend WithEvents statCatSelec As System.Windows.Forms.StatusStrip
  Friend WithEvents tStripProgBar As System.Windows.Forms.ToolStripProgressBar
  Friend WithEvents SOLMULTIPLEFRECUENTEBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents DS_AuxDoctoSolicitudMultiple As VALMELIX.DS_AuxDoctoSolicitudMultiple
End Class
