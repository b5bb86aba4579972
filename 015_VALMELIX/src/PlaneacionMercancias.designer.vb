Partial Class PlaneacionMercancias
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("IMODIVISION", -1)
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESPECIFICACIONES")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CHECKBOX")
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
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ScrollBarLook2 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo3 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Limpiar Pantalla", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo4 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Salir", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo5 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Guardar Información", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASUIMPO", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDAREA")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMBALAJE")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPRODUCTO")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CANTIDAD")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PESO")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NAREA", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMBALAJE")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPRODUCTO")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NPUERTO")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("IMO")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDEMPRESA")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NEMPRESA")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CARGASUIMPO_CARGASUIMPOIMO")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("CARGASUIMPO_CARGASUIMPOIMO", 0)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMO")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDIMODIVISION")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDCARGA")
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PlaneacionMercancias))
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
        Dim ScrollBarLook1 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.grpCuerpo1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.idmaniobrista = New System.Windows.Forms.TextBox
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.txtObservaciones = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarManiobrista = New Infragistics.Win.Misc.UltraButton
        Me.txtmaniobrista = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblimo = New Infragistics.Win.Misc.UltraLabel
        Me.txtEquipo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.cmbCapacidad = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.cmdEstado = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblequipos2 = New Infragistics.Win.Misc.UltraLabel
        Me.LObservaciones = New Infragistics.Win.Misc.UltraLabel
        Me.lblEstado = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarEquipo = New Infragistics.Win.Misc.UltraButton
        Me.lblCapacidad = New Infragistics.Win.Misc.UltraLabel
        Me.IdEquipo = New System.Windows.Forms.TextBox
        Me.IdEmbalaje = New System.Windows.Forms.TextBox
        Me.lblEmbalaje = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarEmbalaje = New Infragistics.Win.Misc.UltraButton
        Me.txtEmbalaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtNumericCantidad = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtNumericGanchos = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.IdModelo = New System.Windows.Forms.TextBox
        Me.LblModelo = New Infragistics.Win.Misc.UltraLabel
        Me.Modelo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblCantidad = New Infragistics.Win.Misc.UltraLabel
        Me.txtNumericPeso = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.lblPeso = New Infragistics.Win.Misc.UltraLabel
        Me.LblGanchos = New Infragistics.Win.Misc.UltraLabel
        Me.IdPuerto = New System.Windows.Forms.TextBox
        Me.LblPuerto = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarPuerto = New Infragistics.Win.Misc.UltraButton
        Me.txtPuerto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.IdArea = New System.Windows.Forms.TextBox
        Me.LblArea = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarArea = New Infragistics.Win.Misc.UltraButton
        Me.txtArea = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.IdMarca = New System.Windows.Forms.TextBox
        Me.IdProducto = New System.Windows.Forms.TextBox
        Me.lblMarca = New Infragistics.Win.Misc.UltraLabel
        Me.btnBuscarMarca = New Infragistics.Win.Misc.UltraButton
        Me.txtMarca = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnBuscarProducto = New Infragistics.Win.Misc.UltraButton
        Me.LblProducto = New Infragistics.Win.Misc.UltraLabel
        Me.txtProducto = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.DGIMOS = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.IMODIVISIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Catalogos = New VALMELIX.Catalogos
        Me.grpBarraDeBotones = New Infragistics.Win.Misc.UltraGroupBox
        Me.btnAgregar = New Infragistics.Win.Misc.UltraButton
        Me.btnBorrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbLimpiar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnCerrar = New Infragistics.Win.Misc.UltraButton
        Me.tlbarBtnGrabar = New Infragistics.Win.Misc.UltraButton
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.DS_DocPlaAux = New VALMELIX.DS_Auxiliar
        Me.CatalogosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridMercancia = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.MercanciaPlanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_Auxiliar = New VALMELIX.DS_Auxiliar
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpCuerpo1.SuspendLayout()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmaniobrista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbCapacidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmbalaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumericCantidad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumericGanchos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Modelo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumericPeso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPuerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMarca, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGIMOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IMODIVISIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarraDeBotones.SuspendLayout()
        CType(Me.DS_DocPlaAux, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CatalogosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridMercancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MercanciaPlanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpCuerpo1
        '
        Me.grpCuerpo1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpCuerpo1.Controls.Add(Me.idmaniobrista)
        Me.grpCuerpo1.Controls.Add(Me.UltraLabel1)
        Me.grpCuerpo1.Controls.Add(Me.txtObservaciones)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarManiobrista)
        Me.grpCuerpo1.Controls.Add(Me.txtmaniobrista)
        Me.grpCuerpo1.Controls.Add(Me.lblimo)
        Me.grpCuerpo1.Controls.Add(Me.txtEquipo)
        Me.grpCuerpo1.Controls.Add(Me.cmbCapacidad)
        Me.grpCuerpo1.Controls.Add(Me.cmdEstado)
        Me.grpCuerpo1.Controls.Add(Me.lblequipos2)
        Me.grpCuerpo1.Controls.Add(Me.LObservaciones)
        Me.grpCuerpo1.Controls.Add(Me.lblEstado)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarEquipo)
        Me.grpCuerpo1.Controls.Add(Me.lblCapacidad)
        Me.grpCuerpo1.Controls.Add(Me.IdEquipo)
        Me.grpCuerpo1.Controls.Add(Me.IdEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.lblEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.txtEmbalaje)
        Me.grpCuerpo1.Controls.Add(Me.txtNumericCantidad)
        Me.grpCuerpo1.Controls.Add(Me.txtNumericGanchos)
        Me.grpCuerpo1.Controls.Add(Me.IdModelo)
        Me.grpCuerpo1.Controls.Add(Me.LblModelo)
        Me.grpCuerpo1.Controls.Add(Me.Modelo)
        Me.grpCuerpo1.Controls.Add(Me.lblCantidad)
        Me.grpCuerpo1.Controls.Add(Me.txtNumericPeso)
        Me.grpCuerpo1.Controls.Add(Me.lblPeso)
        Me.grpCuerpo1.Controls.Add(Me.LblGanchos)
        Me.grpCuerpo1.Controls.Add(Me.IdPuerto)
        Me.grpCuerpo1.Controls.Add(Me.LblPuerto)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarPuerto)
        Me.grpCuerpo1.Controls.Add(Me.txtPuerto)
        Me.grpCuerpo1.Controls.Add(Me.IdArea)
        Me.grpCuerpo1.Controls.Add(Me.LblArea)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarArea)
        Me.grpCuerpo1.Controls.Add(Me.txtArea)
        Me.grpCuerpo1.Controls.Add(Me.IdMarca)
        Me.grpCuerpo1.Controls.Add(Me.IdProducto)
        Me.grpCuerpo1.Controls.Add(Me.lblMarca)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarMarca)
        Me.grpCuerpo1.Controls.Add(Me.txtMarca)
        Me.grpCuerpo1.Controls.Add(Me.btnBuscarProducto)
        Me.grpCuerpo1.Controls.Add(Me.LblProducto)
        Me.grpCuerpo1.Controls.Add(Me.txtProducto)
        Me.grpCuerpo1.Controls.Add(Me.DGIMOS)
        Me.grpCuerpo1.Location = New System.Drawing.Point(7, 47)
        Me.grpCuerpo1.Name = "grpCuerpo1"
        Me.grpCuerpo1.Size = New System.Drawing.Size(323, 418)
        Me.grpCuerpo1.TabIndex = 39
        Me.grpCuerpo1.Text = "Vehiculos"
        Me.grpCuerpo1.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'idmaniobrista
        '
        Me.idmaniobrista.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idmaniobrista.Location = New System.Drawing.Point(86, 101)
        Me.idmaniobrista.Name = "idmaniobrista"
        Me.idmaniobrista.Size = New System.Drawing.Size(17, 20)
        Me.idmaniobrista.TabIndex = 200
        Me.idmaniobrista.Visible = False
        '
        'UltraLabel1
        '
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance1.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.UltraLabel1.Appearance = Appearance1
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(13, 104)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel1.TabIndex = 199
        Me.UltraLabel1.Text = "Recinto"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtObservaciones.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtObservaciones.Location = New System.Drawing.Point(75, 324)
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(205, 48)
        Me.txtObservaciones.TabIndex = 190
        Me.txtObservaciones.Tag = ""
        Me.txtObservaciones.Text = "ULTRATEXTEDITOR10"
        Me.txtObservaciones.Visible = False
        '
        'btnBuscarManiobrista
        '
        Appearance2.BackColor = System.Drawing.Color.Transparent
        Appearance2.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarManiobrista.Appearance = Appearance2
        Me.btnBuscarManiobrista.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnBuscarManiobrista.Enabled = False
        Me.btnBuscarManiobrista.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarManiobrista.Location = New System.Drawing.Point(289, 98)
        Me.btnBuscarManiobrista.Name = "btnBuscarManiobrista"
        Me.btnBuscarManiobrista.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarManiobrista.TabIndex = 197
        '
        'txtmaniobrista
        '
        Appearance3.BackColorDisabled = System.Drawing.Color.Beige
        Appearance3.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtmaniobrista.Appearance = Appearance3
        Me.txtmaniobrista.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtmaniobrista.Enabled = False
        Me.txtmaniobrista.Location = New System.Drawing.Point(111, 101)
        Me.txtmaniobrista.Name = "txtmaniobrista"
        Me.txtmaniobrista.ShowOverflowIndicator = True
        Me.txtmaniobrista.Size = New System.Drawing.Size(169, 21)
        Me.txtmaniobrista.TabIndex = 198
        Me.txtmaniobrista.Tag = ""
        Me.txtmaniobrista.Text = "UltraTextEditor4"
        '
        'lblimo
        '
        Appearance4.BackColor = System.Drawing.Color.Transparent
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance4.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.lblimo.Appearance = Appearance4
        Me.lblimo.AutoSize = True
        Me.lblimo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblimo.Location = New System.Drawing.Point(13, 293)
        Me.lblimo.Name = "lblimo"
        Me.lblimo.Size = New System.Drawing.Size(267, 14)
        Me.lblimo.TabIndex = 195
        Me.lblimo.Text = "Describa los IMO y UN de Mercancias Peligrosas"
        '
        'txtEquipo
        '
        Appearance5.BackColorDisabled = System.Drawing.Color.Beige
        Appearance5.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtEquipo.Appearance = Appearance5
        Me.txtEquipo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEquipo.Enabled = False
        Me.txtEquipo.Location = New System.Drawing.Point(111, 266)
        Me.txtEquipo.Name = "txtEquipo"
        Me.txtEquipo.Size = New System.Drawing.Size(169, 21)
        Me.txtEquipo.TabIndex = 188
        Me.txtEquipo.Tag = ""
        Me.txtEquipo.Text = "UltraTextEditor1"
        Me.txtEquipo.Visible = False
        '
        'cmbCapacidad
        '
        Me.cmbCapacidad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmbCapacidad.Enabled = False
        ValueListItem1.DataValue = "ValueListItem0"
        ValueListItem1.DisplayText = "40"
        ValueListItem2.DataValue = "ValueListItem1"
        ValueListItem2.DisplayText = "20"
        Me.cmbCapacidad.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.cmbCapacidad.LimitToList = True
        Me.cmbCapacidad.Location = New System.Drawing.Point(111, 176)
        Me.cmbCapacidad.Name = "cmbCapacidad"
        Me.cmbCapacidad.Nullable = False
        Me.cmbCapacidad.Size = New System.Drawing.Size(74, 21)
        Me.cmbCapacidad.TabIndex = 6
        Me.cmbCapacidad.Text = "40"
        '
        'cmdEstado
        '
        Me.cmdEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.cmdEstado.Enabled = False
        ValueListItem3.DataValue = "L"
        ValueListItem3.DisplayText = "Lleno"
        ValueListItem4.DataValue = "V"
        ValueListItem4.DisplayText = "Vacio"
        Me.cmdEstado.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem3, ValueListItem4})
        Me.cmdEstado.LimitToList = True
        Me.cmdEstado.Location = New System.Drawing.Point(242, 176)
        Me.cmdEstado.Name = "cmdEstado"
        Me.cmdEstado.Nullable = False
        Me.cmdEstado.Size = New System.Drawing.Size(74, 21)
        Me.cmdEstado.TabIndex = 7
        Me.cmdEstado.Text = "Lleno"
        '
        'lblequipos2
        '
        Appearance6.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance6.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.lblequipos2.Appearance = Appearance6
        Me.lblequipos2.AutoSize = True
        Me.lblequipos2.Location = New System.Drawing.Point(13, 269)
        Me.lblequipos2.Name = "lblequipos2"
        Me.lblequipos2.Size = New System.Drawing.Size(45, 14)
        Me.lblequipos2.TabIndex = 191
        Me.lblequipos2.Text = "Equipos"
        Me.lblequipos2.Visible = False
        '
        'LObservaciones
        '
        Appearance7.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.LObservaciones.Appearance = Appearance7
        Me.LObservaciones.AutoSize = True
        Me.LObservaciones.Location = New System.Drawing.Point(13, 293)
        Me.LObservaciones.Name = "LObservaciones"
        Me.LObservaciones.Size = New System.Drawing.Size(80, 14)
        Me.LObservaciones.TabIndex = 189
        Me.LObservaciones.Text = "Observaciones"
        Me.LObservaciones.Visible = False
        '
        'lblEstado
        '
        Appearance8.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance8.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.lblEstado.Appearance = Appearance8
        Me.lblEstado.Location = New System.Drawing.Point(190, 179)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(43, 17)
        Me.lblEstado.TabIndex = 182
        Me.lblEstado.Text = "Estado"
        '
        'btnBuscarEquipo
        '
        Appearance9.BackColor = System.Drawing.Color.Transparent
        Appearance9.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarEquipo.Appearance = Appearance9
        Me.btnBuscarEquipo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnBuscarEquipo.Enabled = False
        Me.btnBuscarEquipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarEquipo.Location = New System.Drawing.Point(289, 260)
        Me.btnBuscarEquipo.Name = "btnBuscarEquipo"
        Me.btnBuscarEquipo.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarEquipo.TabIndex = 4
        Me.btnBuscarEquipo.Visible = False
        '
        'lblCapacidad
        '
        Appearance10.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance10.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.lblCapacidad.Appearance = Appearance10
        Me.lblCapacidad.Location = New System.Drawing.Point(13, 179)
        Me.lblCapacidad.Name = "lblCapacidad"
        Me.lblCapacidad.Size = New System.Drawing.Size(65, 15)
        Me.lblCapacidad.TabIndex = 183
        Me.lblCapacidad.Text = "Capacidad"
        '
        'IdEquipo
        '
        Me.IdEquipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdEquipo.Location = New System.Drawing.Point(86, 266)
        Me.IdEquipo.Name = "IdEquipo"
        Me.IdEquipo.Size = New System.Drawing.Size(17, 20)
        Me.IdEquipo.TabIndex = 187
        Me.IdEquipo.Visible = False
        '
        'IdEmbalaje
        '
        Me.IdEmbalaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdEmbalaje.Location = New System.Drawing.Point(86, 22)
        Me.IdEmbalaje.Name = "IdEmbalaje"
        Me.IdEmbalaje.Size = New System.Drawing.Size(17, 20)
        Me.IdEmbalaje.TabIndex = 172
        Me.IdEmbalaje.Visible = False
        '
        'lblEmbalaje
        '
        Appearance11.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance11.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.lblEmbalaje.Appearance = Appearance11
        Me.lblEmbalaje.AutoSize = True
        Me.lblEmbalaje.Location = New System.Drawing.Point(13, 25)
        Me.lblEmbalaje.Name = "lblEmbalaje"
        Me.lblEmbalaje.Size = New System.Drawing.Size(51, 14)
        Me.lblEmbalaje.TabIndex = 171
        Me.lblEmbalaje.Text = "Embalaje"
        '
        'btnBuscarEmbalaje
        '
        Appearance12.BackColor = System.Drawing.Color.Transparent
        Appearance12.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarEmbalaje.Appearance = Appearance12
        Me.btnBuscarEmbalaje.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnBuscarEmbalaje.Enabled = False
        Me.btnBuscarEmbalaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarEmbalaje.Location = New System.Drawing.Point(289, 19)
        Me.btnBuscarEmbalaje.Name = "btnBuscarEmbalaje"
        Me.btnBuscarEmbalaje.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarEmbalaje.TabIndex = 0
        '
        'txtEmbalaje
        '
        Appearance13.BackColorDisabled = System.Drawing.Color.Beige
        Appearance13.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtEmbalaje.Appearance = Appearance13
        Me.txtEmbalaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmbalaje.Enabled = False
        Me.txtEmbalaje.Location = New System.Drawing.Point(111, 22)
        Me.txtEmbalaje.Name = "txtEmbalaje"
        Me.txtEmbalaje.ShowOverflowIndicator = True
        Me.txtEmbalaje.Size = New System.Drawing.Size(169, 21)
        Me.txtEmbalaje.TabIndex = 169
        Me.txtEmbalaje.Tag = ""
        Me.txtEmbalaje.Text = "UltraTextEditor3"
        '
        'txtNumericCantidad
        '
        Me.txtNumericCantidad.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericCantidad.Enabled = False
        Me.txtNumericCantidad.Location = New System.Drawing.Point(111, 220)
        Me.txtNumericCantidad.MaskInput = "nnnnnn"
        Me.txtNumericCantidad.Name = "txtNumericCantidad"
        Me.txtNumericCantidad.Size = New System.Drawing.Size(92, 21)
        Me.txtNumericCantidad.TabIndex = 9
        Me.txtNumericCantidad.Tag = ""
        UltraToolTipInfo6.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_"">Ingresar solo la cantidad de mercancía, <br/>" & _
            "<span style=""color:Red_x003B__x0020_font-weight:bold_x003B_"">no ingrese la cantidad en " & _
            "TONELADAS</span>.</span>"
        UltraToolTipInfo6.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtNumericCantidad, UltraToolTipInfo6)
        '
        'txtNumericGanchos
        '
        Me.txtNumericGanchos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericGanchos.Enabled = False
        Me.txtNumericGanchos.Location = New System.Drawing.Point(111, 197)
        Me.txtNumericGanchos.MaskInput = "nnn"
        Me.txtNumericGanchos.Name = "txtNumericGanchos"
        Me.txtNumericGanchos.Size = New System.Drawing.Size(92, 21)
        Me.txtNumericGanchos.TabIndex = 8
        Me.txtNumericGanchos.Tag = ""
        '
        'IdModelo
        '
        Me.IdModelo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdModelo.Location = New System.Drawing.Point(99, 392)
        Me.IdModelo.Name = "IdModelo"
        Me.IdModelo.Size = New System.Drawing.Size(17, 20)
        Me.IdModelo.TabIndex = 166
        Me.IdModelo.Visible = False
        '
        'LblModelo
        '
        Appearance41.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.LblModelo.Appearance = Appearance41
        Me.LblModelo.AutoSize = True
        Me.LblModelo.Location = New System.Drawing.Point(59, 395)
        Me.LblModelo.Name = "LblModelo"
        Me.LblModelo.Size = New System.Drawing.Size(41, 14)
        Me.LblModelo.TabIndex = 165
        Me.LblModelo.Text = "Modelo"
        Me.LblModelo.Visible = False
        '
        'Modelo
        '
        Me.Modelo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.Modelo.Location = New System.Drawing.Point(122, 392)
        Me.Modelo.Name = "Modelo"
        Me.Modelo.Size = New System.Drawing.Size(132, 21)
        Me.Modelo.TabIndex = 163
        Me.Modelo.Tag = ""
        Me.Modelo.Text = "UltraTextEditor7"
        Me.Modelo.Visible = False
        '
        'lblCantidad
        '
        Appearance42.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance42.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.lblCantidad.Appearance = Appearance42
        Me.lblCantidad.AutoSize = True
        Me.lblCantidad.Location = New System.Drawing.Point(13, 227)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(50, 14)
        Me.lblCantidad.TabIndex = 159
        Me.lblCantidad.Text = "Cantidad"
        '
        'txtNumericPeso
        '
        Me.txtNumericPeso.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNumericPeso.Enabled = False
        Me.txtNumericPeso.Location = New System.Drawing.Point(111, 244)
        Me.txtNumericPeso.MaskInput = "{double:9.2}"
        Me.txtNumericPeso.Name = "txtNumericPeso"
        Me.txtNumericPeso.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtNumericPeso.Size = New System.Drawing.Size(92, 21)
        Me.txtNumericPeso.TabIndex = 10
        Me.txtNumericPeso.Tag = ""
        '
        'lblPeso
        '
        Appearance43.BackColor = System.Drawing.Color.Transparent
        Appearance43.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.lblPeso.Appearance = Appearance43
        Me.lblPeso.AutoSize = True
        Me.lblPeso.Location = New System.Drawing.Point(13, 251)
        Me.lblPeso.Name = "lblPeso"
        Me.lblPeso.Size = New System.Drawing.Size(90, 14)
        Me.lblPeso.TabIndex = 157
        Me.lblPeso.Text = "Peso(Toneladas)"
        '
        'LblGanchos
        '
        Appearance44.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance44.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.LblGanchos.Appearance = Appearance44
        Me.LblGanchos.AutoSize = True
        Me.LblGanchos.Location = New System.Drawing.Point(13, 204)
        Me.LblGanchos.Name = "LblGanchos"
        Me.LblGanchos.Size = New System.Drawing.Size(50, 14)
        Me.LblGanchos.TabIndex = 156
        Me.LblGanchos.Text = "Ganchos"
        '
        'IdPuerto
        '
        Me.IdPuerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdPuerto.Location = New System.Drawing.Point(86, 126)
        Me.IdPuerto.Name = "IdPuerto"
        Me.IdPuerto.Size = New System.Drawing.Size(17, 20)
        Me.IdPuerto.TabIndex = 154
        Me.IdPuerto.Visible = False
        '
        'LblPuerto
        '
        Appearance45.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance45.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.LblPuerto.Appearance = Appearance45
        Me.LblPuerto.AutoSize = True
        Me.LblPuerto.Location = New System.Drawing.Point(13, 129)
        Me.LblPuerto.Name = "LblPuerto"
        Me.LblPuerto.Size = New System.Drawing.Size(38, 14)
        Me.LblPuerto.TabIndex = 153
        Me.LblPuerto.Text = "Puerto"
        '
        'btnBuscarPuerto
        '
        Appearance46.BackColor = System.Drawing.Color.Transparent
        Appearance46.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarPuerto.Appearance = Appearance46
        Me.btnBuscarPuerto.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnBuscarPuerto.Enabled = False
        Me.btnBuscarPuerto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarPuerto.Location = New System.Drawing.Point(289, 124)
        Me.btnBuscarPuerto.Name = "btnBuscarPuerto"
        Me.btnBuscarPuerto.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarPuerto.TabIndex = 3
        '
        'txtPuerto
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Beige
        Appearance47.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtPuerto.Appearance = Appearance47
        Me.txtPuerto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPuerto.Enabled = False
        Me.txtPuerto.Location = New System.Drawing.Point(111, 126)
        Me.txtPuerto.Name = "txtPuerto"
        Me.txtPuerto.ShowOverflowIndicator = True
        Me.txtPuerto.Size = New System.Drawing.Size(169, 21)
        Me.txtPuerto.TabIndex = 151
        Me.txtPuerto.Tag = ""
        Me.txtPuerto.Text = "UltraTextEditor4"
        '
        'IdArea
        '
        Me.IdArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdArea.Location = New System.Drawing.Point(86, 75)
        Me.IdArea.Name = "IdArea"
        Me.IdArea.Size = New System.Drawing.Size(17, 20)
        Me.IdArea.TabIndex = 150
        Me.IdArea.Visible = False
        '
        'LblArea
        '
        Appearance48.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance48.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.LblArea.Appearance = Appearance48
        Me.LblArea.AutoSize = True
        Me.LblArea.Location = New System.Drawing.Point(13, 78)
        Me.LblArea.Name = "LblArea"
        Me.LblArea.Size = New System.Drawing.Size(28, 14)
        Me.LblArea.TabIndex = 149
        Me.LblArea.Text = "Area"
        '
        'btnBuscarArea
        '
        Appearance49.BackColor = System.Drawing.Color.Transparent
        Appearance49.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarArea.Appearance = Appearance49
        Me.btnBuscarArea.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnBuscarArea.Enabled = False
        Me.btnBuscarArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarArea.Location = New System.Drawing.Point(289, 72)
        Me.btnBuscarArea.Name = "btnBuscarArea"
        Me.btnBuscarArea.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarArea.TabIndex = 2
        '
        'txtArea
        '
        Appearance50.BackColorDisabled = System.Drawing.Color.Beige
        Appearance50.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtArea.Appearance = Appearance50
        Me.txtArea.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtArea.Enabled = False
        Me.txtArea.Location = New System.Drawing.Point(111, 75)
        Me.txtArea.Name = "txtArea"
        Me.txtArea.ShowOverflowIndicator = True
        Me.txtArea.Size = New System.Drawing.Size(169, 21)
        Me.txtArea.TabIndex = 147
        Me.txtArea.Tag = ""
        Me.txtArea.Text = "UltraTextEditor3"
        '
        'IdMarca
        '
        Me.IdMarca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdMarca.Location = New System.Drawing.Point(86, 152)
        Me.IdMarca.Name = "IdMarca"
        Me.IdMarca.Size = New System.Drawing.Size(17, 20)
        Me.IdMarca.TabIndex = 146
        Me.IdMarca.Visible = False
        '
        'IdProducto
        '
        Me.IdProducto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IdProducto.Location = New System.Drawing.Point(85, 49)
        Me.IdProducto.Name = "IdProducto"
        Me.IdProducto.Size = New System.Drawing.Size(17, 20)
        Me.IdProducto.TabIndex = 145
        Me.IdProducto.Visible = False
        '
        'lblMarca
        '
        Appearance51.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance51.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.lblMarca.Appearance = Appearance51
        Me.lblMarca.AutoSize = True
        Me.lblMarca.Location = New System.Drawing.Point(13, 155)
        Me.lblMarca.Name = "lblMarca"
        Me.lblMarca.Size = New System.Drawing.Size(36, 14)
        Me.lblMarca.TabIndex = 144
        Me.lblMarca.Text = "Marca"
        '
        'btnBuscarMarca
        '
        Appearance52.BackColor = System.Drawing.Color.Transparent
        Appearance52.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarMarca.Appearance = Appearance52
        Me.btnBuscarMarca.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnBuscarMarca.Enabled = False
        Me.btnBuscarMarca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarMarca.Location = New System.Drawing.Point(289, 150)
        Me.btnBuscarMarca.Name = "btnBuscarMarca"
        Me.btnBuscarMarca.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarMarca.TabIndex = 5
        '
        'txtMarca
        '
        Appearance53.BackColorDisabled = System.Drawing.Color.Beige
        Appearance53.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtMarca.Appearance = Appearance53
        Me.txtMarca.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtMarca.Enabled = False
        Me.txtMarca.Location = New System.Drawing.Point(111, 152)
        Me.txtMarca.Name = "txtMarca"
        Me.txtMarca.ShowOverflowIndicator = True
        Me.txtMarca.Size = New System.Drawing.Size(169, 21)
        Me.txtMarca.TabIndex = 142
        Me.txtMarca.Tag = ""
        Me.txtMarca.Text = "UltraTextEditor2"
        '
        'btnBuscarProducto
        '
        Appearance54.BackColor = System.Drawing.Color.Transparent
        Appearance54.Image = My.Resources.Resources.Buscar32
        Me.btnBuscarProducto.Appearance = Appearance54
        Me.btnBuscarProducto.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnBuscarProducto.Enabled = False
        Me.btnBuscarProducto.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscarProducto.Location = New System.Drawing.Point(289, 46)
        Me.btnBuscarProducto.Name = "btnBuscarProducto"
        Me.btnBuscarProducto.Size = New System.Drawing.Size(28, 26)
        Me.btnBuscarProducto.TabIndex = 1
        '
        'LblProducto
        '
        Appearance55.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance55.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.LblProducto.Appearance = Appearance55
        Me.LblProducto.AutoSize = True
        Me.LblProducto.Location = New System.Drawing.Point(13, 52)
        Me.LblProducto.Name = "LblProducto"
        Me.LblProducto.Size = New System.Drawing.Size(50, 14)
        Me.LblProducto.TabIndex = 140
        Me.LblProducto.Text = "Producto"
        '
        'txtProducto
        '
        Appearance56.BackColorDisabled = System.Drawing.Color.Beige
        Appearance56.BackColorDisabled2 = System.Drawing.Color.LemonChiffon
        Appearance56.ForeColorDisabled = System.Drawing.Color.Gray
        Me.txtProducto.Appearance = Appearance56
        Me.txtProducto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtProducto.Enabled = False
        Me.txtProducto.Location = New System.Drawing.Point(111, 49)
        Me.txtProducto.Name = "txtProducto"
        Me.txtProducto.ShowOverflowIndicator = True
        Me.txtProducto.Size = New System.Drawing.Size(169, 21)
        Me.txtProducto.TabIndex = 139
        Me.txtProducto.Tag = ""
        Me.txtProducto.Text = "UltraTextEditor1"
        '
        'DGIMOS
        '
        Me.DGIMOS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGIMOS.DataSource = Me.IMODIVISIONBindingSource
        Appearance57.BackColor = System.Drawing.Color.White
        Appearance57.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance57.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.DGIMOS.DisplayLayout.AddNewBox.Appearance = Appearance57
        Me.DGIMOS.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance58.ImageBackground = CType(resources.GetObject("Appearance58.ImageBackground"), System.Drawing.Image)
        Appearance58.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance58.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance58.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.DGIMOS.DisplayLayout.AddNewBox.ButtonAppearance = Appearance58
        Me.DGIMOS.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.DGIMOS.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance59.BackColor = System.Drawing.Color.White
        Me.DGIMOS.DisplayLayout.Appearance = Appearance59
        UltraGridColumn22.Header.VisiblePosition = 1
        UltraGridColumn22.Hidden = True
        UltraGridColumn22.Width = 50
        UltraGridColumn23.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn23.Header.VisiblePosition = 2
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.AutoEdit = False
        UltraGridColumn24.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn24.Header.Caption = "Clase"
        UltraGridColumn24.Header.VisiblePosition = 3
        UltraGridColumn24.Width = 62
        UltraGridColumn25.AutoEdit = False
        UltraGridColumn25.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn25.Header.Caption = "Descripción"
        UltraGridColumn25.Header.VisiblePosition = 4
        UltraGridColumn25.Width = 230
        UltraGridColumn26.AutoEdit = False
        UltraGridColumn26.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn26.Header.VisiblePosition = 5
        UltraGridColumn26.Hidden = True
        UltraGridColumn27.Header.Caption = ""
        UltraGridColumn27.Header.VisiblePosition = 0
        UltraGridColumn27.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn27.Width = 20
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27})
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance60.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance60.TextHAlignAsString = "Center"
        UltraGridBand3.Header.Appearance = Appearance60
        UltraGridBand3.Header.Caption = "Selección de IMOS"
        UltraGridBand3.HeaderVisible = True
        Me.DGIMOS.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.DGIMOS.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance61.FontData.Name = "Trebuchet MS"
        Appearance61.FontData.SizeInPoints = 9.0!
        Appearance61.ForeColor = System.Drawing.Color.White
        Appearance61.TextHAlignAsString = "Right"
        Me.DGIMOS.DisplayLayout.CaptionAppearance = Appearance61
        Me.DGIMOS.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Me.DGIMOS.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("DGIMOS.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.DGIMOS.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("DGIMOS.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.DGIMOS.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("DGIMOS.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.DGIMOS.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("DGIMOS.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance62.FontData.BoldAsString = "True"
        Appearance62.FontData.Name = "Trebuchet MS"
        Appearance62.FontData.SizeInPoints = 10.0!
        Appearance62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance62.ImageBackground = CType(resources.GetObject("Appearance62.ImageBackground"), System.Drawing.Image)
        Appearance62.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance62.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.DGIMOS.DisplayLayout.GroupByBox.Appearance = Appearance62
        Appearance63.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DGIMOS.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance63
        Me.DGIMOS.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.DGIMOS.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance64.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance64.BackColor2 = System.Drawing.SystemColors.Control
        Appearance64.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance64.ForeColor = System.Drawing.SystemColors.GrayText
        Me.DGIMOS.DisplayLayout.GroupByBox.PromptAppearance = Appearance64
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DGIMOS.DisplayLayout.Override.ActiveCellAppearance = Appearance65
        Appearance66.BackColor = System.Drawing.SystemColors.Highlight
        Appearance66.ForeColor = System.Drawing.Color.Black
        Me.DGIMOS.DisplayLayout.Override.ActiveRowAppearance = Appearance66
        Me.DGIMOS.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.FixedAddRowOnTop
        Me.DGIMOS.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.DGIMOS.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.DGIMOS.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.DGIMOS.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.DGIMOS.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.DGIMOS.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance67.BackColor = System.Drawing.Color.Transparent
        Me.DGIMOS.DisplayLayout.Override.CardAreaAppearance = Appearance67
        Appearance68.BorderColor = System.Drawing.Color.Transparent
        Appearance68.FontData.Name = "Verdana"
        Me.DGIMOS.DisplayLayout.Override.CellAppearance = Appearance68
        Appearance69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance69.ImageBackground = CType(resources.GetObject("Appearance69.ImageBackground"), System.Drawing.Image)
        Appearance69.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance69.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.DGIMOS.DisplayLayout.Override.CellButtonAppearance = Appearance69
        Me.DGIMOS.DisplayLayout.Override.CellPadding = 0
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.DGIMOS.DisplayLayout.Override.FilterCellAppearance = Appearance70
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance71.ImageBackground = CType(resources.GetObject("Appearance71.ImageBackground"), System.Drawing.Image)
        Appearance71.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.DGIMOS.DisplayLayout.Override.FilterClearButtonAppearance = Appearance71
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance72.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.DGIMOS.DisplayLayout.Override.FilterRowPromptAppearance = Appearance72
        Appearance73.BackColor = System.Drawing.SystemColors.Control
        Appearance73.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance73.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance73.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance73.BorderColor = System.Drawing.SystemColors.Window
        Me.DGIMOS.DisplayLayout.Override.GroupByRowAppearance = Appearance73
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance74.FontData.BoldAsString = "True"
        Appearance74.FontData.Name = "Trebuchet MS"
        Appearance74.FontData.SizeInPoints = 10.0!
        Appearance74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance74.ImageBackground = CType(resources.GetObject("Appearance74.ImageBackground"), System.Drawing.Image)
        Appearance74.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance74.TextHAlignAsString = "Left"
        Appearance74.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.DGIMOS.DisplayLayout.Override.HeaderAppearance = Appearance74
        Me.DGIMOS.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance75.BorderColor = System.Drawing.Color.Transparent
        Me.DGIMOS.DisplayLayout.Override.RowAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.Color.White
        Me.DGIMOS.DisplayLayout.Override.RowSelectorAppearance = Appearance76
        Me.DGIMOS.DisplayLayout.Override.RowSelectorHeaderStyle = Infragistics.Win.UltraWinGrid.RowSelectorHeaderStyle.SeparateElement
        Appearance77.BorderColor = System.Drawing.Color.Transparent
        Appearance77.ForeColor = System.Drawing.Color.Black
        Me.DGIMOS.DisplayLayout.Override.SelectedCellAppearance = Appearance77
        Appearance78.BorderColor = System.Drawing.Color.Transparent
        Appearance78.ForeColor = System.Drawing.Color.Black
        Appearance78.ImageBackground = CType(resources.GetObject("Appearance78.ImageBackground"), System.Drawing.Image)
        Appearance78.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance78.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.DGIMOS.DisplayLayout.Override.SelectedRowAppearance = Appearance78
        Appearance79.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DGIMOS.DisplayLayout.Override.TemplateAddRowAppearance = Appearance79
        Appearance80.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance80.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.Appearance = Appearance80
        Appearance81.ImageBackground = CType(resources.GetObject("Appearance81.ImageBackground"), System.Drawing.Image)
        Appearance81.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook2.AppearanceHorizontal = Appearance81
        Appearance82.ImageBackground = CType(resources.GetObject("Appearance82.ImageBackground"), System.Drawing.Image)
        Appearance82.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance82.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.AppearanceVertical = Appearance82
        Appearance83.ImageBackground = CType(resources.GetObject("Appearance83.ImageBackground"), System.Drawing.Image)
        Appearance83.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook2.TrackAppearanceHorizontal = Appearance83
        Appearance84.ImageBackground = CType(resources.GetObject("Appearance84.ImageBackground"), System.Drawing.Image)
        Appearance84.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance84.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook2.TrackAppearanceVertical = Appearance84
        Me.DGIMOS.DisplayLayout.ScrollBarLook = ScrollBarLook2
        Me.DGIMOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.DGIMOS.Location = New System.Drawing.Point(10, 313)
        Me.DGIMOS.Name = "DGIMOS"
        Me.DGIMOS.Size = New System.Drawing.Size(307, 100)
        Me.DGIMOS.TabIndex = 196
        Me.DGIMOS.Text = "Grid Caption Area"
        '
        'IMODIVISIONBindingSource
        '
        Me.IMODIVISIONBindingSource.DataMember = "IMODIVISION"
        Me.IMODIVISIONBindingSource.DataSource = Me.Catalogos
        '
        'Catalogos
        '
        Me.Catalogos.DataSetName = "Catalogos"
        Me.Catalogos.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grpBarraDeBotones
        '
        Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpBarraDeBotones.Appearance = Appearance35
        Me.grpBarraDeBotones.BorderStyle = Infragistics.Win.Misc.GroupBoxBorderStyle.RectangularSolid
        Me.grpBarraDeBotones.Controls.Add(Me.btnAgregar)
        Me.grpBarraDeBotones.Controls.Add(Me.btnBorrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbLimpiar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnCerrar)
        Me.grpBarraDeBotones.Controls.Add(Me.tlbarBtnGrabar)
        Me.grpBarraDeBotones.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarraDeBotones.Location = New System.Drawing.Point(0, 0)
        Me.grpBarraDeBotones.Name = "grpBarraDeBotones"
        Me.grpBarraDeBotones.Size = New System.Drawing.Size(334, 44)
        Me.grpBarraDeBotones.TabIndex = 40
        '
        'btnAgregar
        '
        Appearance36.BackColor = System.Drawing.Color.Gainsboro
        Appearance36.Image = My.Resources.Resources.boton_agregar_16
        Appearance36.ImageBackgroundDisabled = My.Resources.Resources.boton_agregar_disabled16
        Me.btnAgregar.Appearance = Appearance36
        Me.btnAgregar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnAgregar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.Location = New System.Drawing.Point(6, 12)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(28, 22)
        Me.btnAgregar.TabIndex = 64
        UltraToolTipInfo1.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Inse" & _
            "rtar un nuevo Tipo de Carga General</span>"
        UltraToolTipInfo1.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnAgregar, UltraToolTipInfo1)
        '
        'btnBorrar
        '
        Appearance37.BackColor = System.Drawing.Color.Gainsboro
        Appearance37.Image = My.Resources.Resources.boton_quitar_16
        Appearance37.ImageBackgroundDisabled = My.Resources.Resources.boton_quitar_disabled16
        Me.btnBorrar.Appearance = Appearance37
        Me.btnBorrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Button3DOld
        Me.btnBorrar.Enabled = False
        Me.btnBorrar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBorrar.Location = New System.Drawing.Point(43, 12)
        Me.btnBorrar.Name = "btnBorrar"
        Me.btnBorrar.Size = New System.Drawing.Size(28, 22)
        Me.btnBorrar.TabIndex = 63
        UltraToolTipInfo2.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B__x0020_font-weight:normal_x003B_"">Permite Borr" & _
            "ar un Renglón&edsp;</span>"
        UltraToolTipInfo2.ToolTipTextStyle = Infragistics.Win.ToolTipTextStyle.Formatted
        Me.UltraToolTipManager1.SetUltraToolTip(Me.btnBorrar, UltraToolTipInfo2)
        '
        'tlbLimpiar
        '
        Appearance38.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance38.ImageBackground = My.Resources.Resources.boton_limpiar32
        Appearance38.ImageBackgroundDisabled = My.Resources.Resources.boton_limpiar_disable32
        Me.tlbLimpiar.Appearance = Appearance38
        Me.tlbLimpiar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.tlbLimpiar.Location = New System.Drawing.Point(129, 7)
        Me.tlbLimpiar.Name = "tlbLimpiar"
        Me.tlbLimpiar.Size = New System.Drawing.Size(32, 34)
        Me.tlbLimpiar.TabIndex = 38
        UltraToolTipInfo3.ToolTipText = "Limpiar Pantalla"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbLimpiar, UltraToolTipInfo3)
        Me.tlbLimpiar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnCerrar
        '
        Me.tlbarBtnCerrar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance39.ImageBackground = My.Resources.Resources.Salir32
        Appearance39.ImageBackgroundDisabled = My.Resources.Resources.SalirDisable32
        Me.tlbarBtnCerrar.Appearance = Appearance39
        Me.tlbarBtnCerrar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.tlbarBtnCerrar.Location = New System.Drawing.Point(298, 4)
        Me.tlbarBtnCerrar.Name = "tlbarBtnCerrar"
        Me.tlbarBtnCerrar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnCerrar.TabIndex = 32
        UltraToolTipInfo4.ToolTipText = "Salir"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnCerrar, UltraToolTipInfo4)
        Me.tlbarBtnCerrar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'tlbarBtnGrabar
        '
        Appearance40.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(255, Byte), Integer))
        Appearance40.ImageBackground = My.Resources.Resources.GuardarA32
        Appearance40.ImageBackgroundDisabled = My.Resources.Resources.GuardarADisable32
        Me.tlbarBtnGrabar.Appearance = Appearance40
        Me.tlbarBtnGrabar.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.tlbarBtnGrabar.Location = New System.Drawing.Point(178, 7)
        Me.tlbarBtnGrabar.Name = "tlbarBtnGrabar"
        Me.tlbarBtnGrabar.Size = New System.Drawing.Size(32, 34)
        Me.tlbarBtnGrabar.TabIndex = 28
        UltraToolTipInfo5.ToolTipText = "Guardar Información"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.tlbarBtnGrabar, UltraToolTipInfo5)
        Me.tlbarBtnGrabar.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'DS_DocPlaAux
        '
        Me.DS_DocPlaAux.DataSetName = "DS_DocPlaAux"
        Me.DS_DocPlaAux.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CatalogosBindingSource
        '
        Me.CatalogosBindingSource.DataSource = Me.Catalogos
        Me.CatalogosBindingSource.Position = 0
        '
        'gridMercancia
        '
        Me.gridMercancia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridMercancia.DataSource = Me.MercanciaPlanBindingSource
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridMercancia.DisplayLayout.AddNewBox.Appearance = Appearance14
        Me.gridMercancia.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance15.ImageBackgroundAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance15.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance15.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridMercancia.DisplayLayout.AddNewBox.ButtonAppearance = Appearance15
        Me.gridMercancia.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridMercancia.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance16.BackColor = System.Drawing.Color.White
        Me.gridMercancia.DisplayLayout.Appearance = Appearance16
        UltraGridColumn1.Header.VisiblePosition = 4
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 5
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 6
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.Header.VisiblePosition = 7
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.AllowGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn5.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn5.Header.VisiblePosition = 8
        UltraGridColumn5.SortIndicator = Infragistics.Win.UltraWinGrid.SortIndicator.Disabled
        UltraGridColumn5.Width = 110
        UltraGridColumn6.Header.VisiblePosition = 10
        UltraGridColumn6.Width = 75
        UltraGridColumn7.Header.VisiblePosition = 9
        UltraGridColumn7.Width = 93
        UltraGridColumn8.Header.Fixed = True
        UltraGridColumn8.Header.VisiblePosition = 3
        UltraGridColumn8.Width = 111
        UltraGridColumn9.Header.Fixed = True
        UltraGridColumn9.Header.VisiblePosition = 1
        UltraGridColumn9.Width = 128
        UltraGridColumn10.Header.Fixed = True
        UltraGridColumn10.Header.VisiblePosition = 0
        UltraGridColumn10.Width = 110
        UltraGridColumn11.Header.VisiblePosition = 11
        UltraGridColumn12.Header.VisiblePosition = 12
        UltraGridColumn13.Header.VisiblePosition = 13
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.Header.VisiblePosition = 14
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.Header.Fixed = True
        UltraGridColumn15.Header.VisiblePosition = 2
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16})
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn18.Header.VisiblePosition = 1
        UltraGridColumn19.Header.VisiblePosition = 2
        UltraGridColumn20.Header.VisiblePosition = 3
        UltraGridColumn21.Header.VisiblePosition = 4
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21})
        Me.gridMercancia.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.gridMercancia.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance17.FontData.Name = "Trebuchet MS"
        Appearance17.FontData.SizeInPoints = 9.0!
        Appearance17.ForeColor = System.Drawing.Color.White
        Appearance17.TextHAlignAsString = "Right"
        Me.gridMercancia.DisplayLayout.CaptionAppearance = Appearance17
        Me.gridMercancia.DisplayLayout.FixedHeaderOffImage = CType(resources.GetObject("gridMercancia.DisplayLayout.FixedHeaderOffImage"), System.Drawing.Image)
        Me.gridMercancia.DisplayLayout.FixedHeaderOnImage = CType(resources.GetObject("gridMercancia.DisplayLayout.FixedHeaderOnImage"), System.Drawing.Image)
        Me.gridMercancia.DisplayLayout.FixedRowOffImage = CType(resources.GetObject("gridMercancia.DisplayLayout.FixedRowOffImage"), System.Drawing.Image)
        Me.gridMercancia.DisplayLayout.FixedRowOnImage = CType(resources.GetObject("gridMercancia.DisplayLayout.FixedRowOnImage"), System.Drawing.Image)
        Appearance18.FontData.BoldAsString = "True"
        Appearance18.FontData.Name = "Trebuchet MS"
        Appearance18.FontData.SizeInPoints = 10.0!
        Appearance18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance18.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance18.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridMercancia.DisplayLayout.GroupByBox.Appearance = Appearance18
        Me.gridMercancia.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.gridMercancia.DisplayLayout.GroupByBox.Hidden = True
        Me.gridMercancia.DisplayLayout.MaxColScrollRegions = 1
        Me.gridMercancia.DisplayLayout.MaxRowScrollRegions = 1
        Me.gridMercancia.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.gridMercancia.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridMercancia.DisplayLayout.Override.AllowRowFiltering = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridMercancia.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[True]
        Me.gridMercancia.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.gridMercancia.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.gridMercancia.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.gridMercancia.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridMercancia.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borderless
        Appearance19.BackColor = System.Drawing.Color.Transparent
        Me.gridMercancia.DisplayLayout.Override.CardAreaAppearance = Appearance19
        Appearance20.BorderColor = System.Drawing.Color.Transparent
        Appearance20.FontData.Name = "Verdana"
        Me.gridMercancia.DisplayLayout.Override.CellAppearance = Appearance20
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance21.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance21.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridMercancia.DisplayLayout.Override.CellButtonAppearance = Appearance21
        Me.gridMercancia.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridMercancia.DisplayLayout.Override.FilterCellAppearance = Appearance22
        Appearance23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance23.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridMercancia.DisplayLayout.Override.FilterClearButtonAppearance = Appearance23
        Appearance24.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance24.BackColorAlpha = Infragistics.Win.Alpha.Opaque
        Me.gridMercancia.DisplayLayout.Override.FilterRowPromptAppearance = Appearance24
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance25.FontData.BoldAsString = "True"
        Appearance25.FontData.Name = "Trebuchet MS"
        Appearance25.FontData.SizeInPoints = 10.0!
        Appearance25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance25.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.gridMercancia.DisplayLayout.Override.HeaderAppearance = Appearance25
        Me.gridMercancia.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridMercancia.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance26.BorderColor = System.Drawing.Color.Transparent
        Me.gridMercancia.DisplayLayout.Override.RowAppearance = Appearance26
        Appearance27.BackColor = System.Drawing.Color.White
        Me.gridMercancia.DisplayLayout.Override.RowSelectorAppearance = Appearance27
        Appearance28.BorderColor = System.Drawing.Color.Transparent
        Appearance28.ForeColor = System.Drawing.Color.Black
        Me.gridMercancia.DisplayLayout.Override.SelectedCellAppearance = Appearance28
        Appearance29.BackColor = System.Drawing.Color.Beige
        Appearance29.BorderColor = System.Drawing.Color.Transparent
        Appearance29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance29.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance29.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridMercancia.DisplayLayout.Override.SelectedRowAppearance = Appearance29
        Appearance30.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance30.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.Appearance = Appearance30
        Appearance31.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook1.AppearanceHorizontal = Appearance31
        Appearance32.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance32.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.AppearanceVertical = Appearance32
        Appearance33.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook1.TrackAppearanceHorizontal = Appearance33
        Appearance34.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance34.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook1.TrackAppearanceVertical = Appearance34
        Me.gridMercancia.DisplayLayout.ScrollBarLook = ScrollBarLook1
        Me.gridMercancia.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToLastItem
        Me.gridMercancia.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridMercancia.DisplayLayout.UseFixedHeaders = True
        Me.gridMercancia.Location = New System.Drawing.Point(8, 465)
        Me.gridMercancia.Name = "gridMercancia"
        Me.gridMercancia.Size = New System.Drawing.Size(316, 151)
        Me.gridMercancia.TabIndex = 62
        Me.gridMercancia.Text = "Carga General"
        Me.gridMercancia.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'MercanciaPlanBindingSource
        '
        Me.MercanciaPlanBindingSource.DataMember = "CARGASUIMPO"
        Me.MercanciaPlanBindingSource.DataSource = Me.DS_Auxiliar
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PlaneacionMercancias
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(334, 619)
        Me.Controls.Add(Me.gridMercancia)
        Me.Controls.Add(Me.grpBarraDeBotones)
        Me.Controls.Add(Me.grpCuerpo1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PlaneacionMercancias"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Planeación de buques"
        CType(Me.grpCuerpo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpCuerpo1.ResumeLayout(False)
        Me.grpCuerpo1.PerformLayout()
        CType(Me.txtObservaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtmaniobrista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEquipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbCapacidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmbalaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericCantidad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericGanchos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Modelo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumericPeso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPuerto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtArea, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarca, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProducto, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGIMOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IMODIVISIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Catalogos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarraDeBotones, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarraDeBotones.ResumeLayout(False)
        CType(Me.DS_DocPlaAux, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CatalogosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridMercancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MercanciaPlanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
